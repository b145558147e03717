''' <summary>
''' Each ShouldSerialize method lets XmlSerializer leave out the matching element, so a null
''' property writes no tag.
''' </summary>
Public Class transporta
    Public Property CNPJ As String
    ''' <summary>
    ''' Usado para verificar se a propriedade deve ser serializada.
    ''' </summary>
    Public Function ShouldSerializeCNPJ() As Boolean
        ' CNPJ and CPF each have their own check, so setting only one of them emits only that one.
        Return (CNPJ IsNot Nothing)
    End Function

    Public Property CPF As String
    ''' <summary>
    ''' Usado para verificar se a propriedade deve ser serializada.
    ''' </summary>
    Public Function ShouldSerializeCPF() As Boolean
        Return (CPF IsNot Nothing)
    End Function

    Public Property xNome As String
    ''' <summary>
    ''' Usado para verificar se a propriedade deve ser serializada.
    ''' </summary>
    Public Function ShouldSerializexNome() As Boolean
        Return (xNome IsNot Nothing)
    End Function

    Public Property IE As String
    ''' <summary>
    ''' Usado para verificar se a propriedade deve ser serializada.
    ''' </summary>
    Public Function ShouldSerializeIE() As Boolean
        ' Only IE also skips the empty string, so IE = "" writes no tag while the other fields
        ' write an empty one.
        Return (IE IsNot Nothing) AndAlso (IE <> String.Empty)
    End Function

    Public Property xEnder As String
    ''' <summary>
    ''' Usado para verificar se a propriedade deve ser serializada.
    ''' </summary>
    Public Function ShouldSerializexEnder() As Boolean
        Return (xEnder IsNot Nothing)
    End Function

    Public Property xMun As String

    ''' <summary>
    ''' Usado para verificar se a propriedade deve ser serializada.
    ''' </summary>
    Public Function ShouldSerializexMun() As Boolean
        Return (xMun IsNot Nothing)
    End Function

    Public Property UF As String

    ''' <summary>
    ''' Usado para verificar se a propriedade deve ser serializada.
    ''' </summary>
    Public Function ShouldSerializeUF() As Boolean
        Return (UF IsNot Nothing)
    End Function
End Class
