Namespace Global.RM.MontarXml

    ''' <summary>
    ''' ICMS totals of the invoice (total/ICMSTot), in the order of the 4.00 layout. vFCP,
    ''' vFCPSTRet and vIPIDevol are required by the layout, so they are always written, 0 when
    ''' nobody sets them. vTotTrib is optional and written only once set.
    ''' </summary>
    Public Class ICMSTot
        Public Property vBC As Decimal
        Public Property vICMS As Decimal
        Public Property vICMSDeson As Decimal
        Public Property vFCP As Decimal
        Public Property vBCST As Decimal
        Public Property vST As Decimal
        Public Property vFCPST As Decimal
        Public Property vFCPSTRet As Decimal
        Public Property vProd As Decimal
        Public Property vFrete As Decimal
        Public Property vSeg As Decimal
        Public Property vDesc As Decimal
        Public Property vII As Decimal
        Public Property vIPI As Decimal
        Public Property vIPIDevol As Decimal
        Public Property vPIS As Decimal
        Public Property vCOFINS As Decimal
        Public Property vOutro As Decimal
        Public Property vNF As Decimal
        Public Property vTotTrib As Decimal?

        Public Function ShouldSerializevTotTrib() As Boolean
            Return vTotTrib.HasValue
        End Function
    End Class

    ''' <summary>
    ''' ISSQN totals (total/ISSQNtot): the DANFE prints the service value, base and ISS.
    ''' </summary>
    Public Class ISSQNtot
        Public Property vServ As Decimal
        Public Property vBC As Decimal
        Public Property vISS As Decimal
    End Class

    ''' <summary>
    ''' Retained taxes (total/retTrib). total holds a place for it; nothing in the program fills it.
    ''' </summary>
    Public Class retTrib
    End Class

End Namespace
