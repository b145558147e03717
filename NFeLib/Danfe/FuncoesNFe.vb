Imports System.Globalization
Imports System.Runtime.CompilerServices
Imports RM.MontarXml

''' <summary>
''' Helpers the DANFE uses: the pt-BR culture of its numbers, reading the NF-e XML back into the
''' document model, and the ICMS values of an item whatever ICMS group it carries.
''' </summary>
Public Module FuncoesNFe

    Public ReadOnly ptBR As New CultureInfo("pt-BR")

    ''' <summary>
    ''' Reads an NF-e XML text (nfeProc, NFe, ...) back into the class T: the library's own
    ''' FunctionNFe.DeserializarNFe, under the name the DANFE uses.
    ''' </summary>
    Public Function DeserializarNFe(Of T As {Class, New})(xml As String) As T
        Return NFE.Utils.FunctionNFe.DeserializarNFe(Of T)(xml)
    End Function

    ''' <summary>
    ''' Fills the DANFE's ICMS columns from the one ICMS group the item carries: origin and CST (or
    ''' CSOSN when the issuer is in the Simples Nacional, CRT 1), and the base, value, rate and
    ''' substitution values the group has, in pt-BR format. A value the group lacks stays as given.
    ''' </summary>
    Public Sub GetIcms(crt As String, produto As det, ByRef cst As String, ByRef vBC As String, ByRef vICMS As String,
                       ByRef pICMS As String, ByRef vBCST As String, ByRef vICMSST As String)
        If produto.imposto Is Nothing OrElse produto.imposto.ICMS Is Nothing Then Return
        For Each grupo In produto.imposto.ICMS.GetType().GetProperties()
            Dim icms As Object = grupo.GetValue(produto.imposto.ICMS, Nothing)
            If icms Is Nothing Then Continue For
            Dim codigo As String = If(crt = "1", Valor(icms, "CSOSN"), Valor(icms, "CST"))
            cst = Valor(icms, "orig") & If(codigo, Valor(icms, "CST") & Valor(icms, "CSOSN"))
            vBC = If(Valor(icms, "vBC"), vBC)
            vICMS = If(Valor(icms, "vICMS"), vICMS)
            pICMS = If(Valor(icms, "pICMS"), pICMS)
            vBCST = If(Valor(icms, "vBCST"), vBCST)
            vICMSST = If(Valor(icms, "vICMSST"), vICMSST)
            Exit For
        Next
    End Sub

    ''' <summary>
    ''' The group's member as text, numbers in pt-BR with 2 decimals; Nothing when the group has no
    ''' such member or it is not set.
    ''' </summary>
    Private Function Valor(icms As Object, nome As String) As String
        Dim membro = icms.GetType().GetProperty(nome)
        Dim v As Object = If(membro Is Nothing, Nothing, membro.GetValue(icms, Nothing))
        If TypeOf v Is Decimal Then Return DirectCast(v, Decimal).ToString("N", ptBR)
        Return If(v Is Nothing, Nothing, v.ToString())
    End Function

End Module

''' <summary>
''' Text helper of the DANFE.
''' </summary>
Public Module DanfeTexto

    ''' <summary>
    ''' Breaks the text into lines of at most the given length, between words (a longer word gets a
    ''' line of its own).
    ''' </summary>
    <Extension>
    Public Function QuebrarString(texto As String, tamanho As Integer) As String
        If String.IsNullOrEmpty(texto) Then Return texto
        Dim linhas As New List(Of String)
        Dim linha As String = String.Empty
        For Each palavra In texto.Split(" "c)
            If linha <> String.Empty AndAlso linha.Length + 1 + palavra.Length > tamanho Then
                linhas.Add(linha)
                linha = palavra
            Else
                linha = If(linha = String.Empty, palavra, linha & " " & palavra)
            End If
        Next
        linhas.Add(linha)
        Return String.Join(Environment.NewLine, linhas)
    End Function

End Module
