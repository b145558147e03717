Namespace Global.RM.MontarXml

    ''' <summary>
    ''' Issuer (emit). A text left Nothing or empty among the optional elements is not written.
    ''' </summary>
    Public Class emit
        Public Property CNPJ As String
        Public Property xNome As String
        Public Property xFant As String
        Public Property enderEmit As enderEmit
        Public Property IE As String
        Public Property IEST As String
        Public Property IM As String
        Public Property CRT As String

        Public Function ShouldSerializexFant() As Boolean
            Return Not String.IsNullOrEmpty(xFant)
        End Function

        Public Function ShouldSerializeIEST() As Boolean
            Return Not String.IsNullOrEmpty(IEST)
        End Function

        Public Function ShouldSerializeIM() As Boolean
            Return Not String.IsNullOrEmpty(IM)
        End Function
    End Class

    ''' <summary>
    ''' Issuer address. xCpl and fone are optional and left out while Nothing or empty.
    ''' </summary>
    Public Class enderEmit
        Public Property xLgr As String
        Public Property nro As String
        Public Property xCpl As String
        Public Property xBairro As String
        Public Property cMun As String
        Public Property xMun As String
        Public Property UF As String
        Public Property CEP As String
        Public Property cPais As String
        Public Property xPais As String
        Public Property fone As String

        Public Function ShouldSerializexCpl() As Boolean
            Return Not String.IsNullOrEmpty(xCpl)
        End Function

        Public Function ShouldSerializefone() As Boolean
            Return Not String.IsNullOrEmpty(fone)
        End Function
    End Class

    ''' <summary>
    ''' Recipient (dest). CNPJ or CPF, whichever is set; IE and email are left out while empty.
    ''' </summary>
    Public Class dest
        Public Property CNPJ As String
        Public Property CPF As String
        Public Property xNome As String
        Public Property enderDest As enderDest
        Public Property indIEDest As String
        Public Property IE As String
        Public Property email As String

        Public Function ShouldSerializeIE() As Boolean
            Return Not String.IsNullOrEmpty(IE)
        End Function

        Public Function ShouldSerializeemail() As Boolean
            Return Not String.IsNullOrEmpty(email)
        End Function
    End Class

    ''' <summary>
    ''' Recipient address. xCpl and fone are optional and left out while Nothing or empty.
    ''' </summary>
    Public Class enderDest
        Public Property xLgr As String
        Public Property nro As String
        Public Property xCpl As String
        Public Property xBairro As String
        Public Property cMun As String
        Public Property xMun As String
        Public Property UF As String
        Public Property CEP As String
        Public Property cPais As String
        Public Property xPais As String
        Public Property fone As String

        Public Function ShouldSerializexCpl() As Boolean
            Return Not String.IsNullOrEmpty(xCpl)
        End Function

        Public Function ShouldSerializefone() As Boolean
            Return Not String.IsNullOrEmpty(fone)
        End Function
    End Class

End Namespace
