Imports System.Globalization
Imports System.Runtime.CompilerServices
Imports System.Text

''' <summary>
''' Text helpers used on form values before they go into the NF-e.
''' </summary>
Public Module Extension

    ''' <summary>
    ''' Reads the text as a number in the current culture; an empty text is 0.
    ''' </summary>
    <Extension()>
    Public Function ToDecimal(valor As String) As Decimal
        If String.IsNullOrWhiteSpace(valor) Then Return 0D
        Return Convert.ToDecimal(valor.Trim())
    End Function

    <Extension()>
    Public Function ToDecimal(valor As Double) As Decimal
        Return Convert.ToDecimal(valor)
    End Function

    ''' <summary>
    ''' Drops accents and the characters the NF-e text fields do not take (&amp; &lt; &gt; quotes and
    ''' control characters), and joins repeated spaces.
    ''' </summary>
    <Extension()>
    Public Function LimparTexto(texto As String) As String
        If texto Is Nothing Then Return String.Empty
        Dim sb As New StringBuilder()
        For Each c As Char In texto.Normalize(NormalizationForm.FormD)
            If CharUnicodeInfo.GetUnicodeCategory(c) = UnicodeCategory.NonSpacingMark Then Continue For
            If "&<>""'".IndexOf(c) >= 0 OrElse Char.IsControl(c) Then Continue For
            If c = " "c AndAlso sb.Length > 0 AndAlso sb(sb.Length - 1) = " "c Then Continue For
            sb.Append(c)
        Next
        Return sb.ToString().Normalize(NormalizationForm.FormC).Trim()
    End Function

    ''' <summary>
    ''' The first tamanho characters (the whole text when it is shorter).
    ''' </summary>
    <Extension()>
    Public Function Left(texto As String, tamanho As Integer) As String
        If texto Is Nothing Then Return String.Empty
        Return If(texto.Length > tamanho, texto.Substring(0, tamanho), texto)
    End Function

    ''' <summary>
    ''' Only the digits of the text.
    ''' </summary>
    Public Function ValuesNumeric(texto As String) As String
        If texto Is Nothing Then Return String.Empty
        Return New String(texto.Where(Function(c) Char.IsDigit(c)).ToArray())
    End Function

    ''' <summary>
    ''' Two digits with a zero on the left: "2" becomes "02".
    ''' </summary>
    Public Function ZeroaEsquerda(texto As String) As String
        Return texto.PadLeft(2, "0"c)
    End Function

    ''' <summary>
    ''' Checks the CNPJ's two check digits; an invalid one is reported to the user.
    ''' </summary>
    Public Function ValidadeCnpj(cnpj As String) As Boolean
        Dim numeros As String = ValuesNumeric(cnpj)
        Dim valido As Boolean = numeros.Length = 14 AndAlso numeros.Distinct().Count() > 1 AndAlso
            numeros.Substring(12) = DigitosVerificadores(numeros.Substring(0, 12), {5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}, {6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2})
        If Not valido Then MessageBox.Show("CNPJ inválido", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return valido
    End Function

    ''' <summary>
    ''' Checks the CPF's two check digits; an invalid one is reported to the user.
    ''' </summary>
    Public Function ValidadeCpf(cpf As String) As Boolean
        Dim numeros As String = ValuesNumeric(cpf)
        Dim valido As Boolean = numeros.Length = 11 AndAlso numeros.Distinct().Count() > 1 AndAlso
            numeros.Substring(9) = DigitosVerificadores(numeros.Substring(0, 9), {10, 9, 8, 7, 6, 5, 4, 3, 2}, {11, 10, 9, 8, 7, 6, 5, 4, 3, 2})
        If Not valido Then MessageBox.Show("CPF inválido", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return valido
    End Function

    ''' <summary>
    ''' The two modulo-11 check digits of base (remainder below 2 gives 0).
    ''' </summary>
    Private Function DigitosVerificadores(base As String, pesos1 As Integer(), pesos2 As Integer()) As String
        Dim d1 As Integer = Digito(base, pesos1)
        Dim d2 As Integer = Digito(base & d1, pesos2)
        Return d1.ToString() & d2.ToString()
    End Function

    Private Function Digito(numeros As String, pesos As Integer()) As Integer
        Dim soma As Integer = 0
        For i As Integer = 0 To pesos.Length - 1
            soma += (AscW(numeros(i)) - 48) * pesos(i)
        Next
        Dim resto As Integer = soma Mod 11
        Return If(resto < 2, 0, 11 - resto)
    End Function

End Module
