Imports System.Xml.Serialization
Imports NFeLib.NFE.BaseNF.Informacoes.Detalhes
Imports NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao
Imports NFeLib.NFE.Utils

Namespace Global.RM.MontarXml

    ''' <summary>
    ''' One invoice item: its number, product, taxes and the item's additional text.
    ''' </summary>
    Public Class det
        <XmlAttribute> Public Property nItem As String
        Public Property prod As prod
        Public Property imposto As imposto
        Public Property infAdProd As String

        Public Function ShouldSerializeinfAdProd() As Boolean
            Return Not String.IsNullOrEmpty(infAdProd)
        End Function
    End Class

    ''' <summary>
    ''' Taxes of an item. The ICMS and COFINS containers are NFeLib's; a group left Nothing is not
    ''' written.
    ''' </summary>
    Public Class imposto
        Private _vTotTrib As Decimal

        ''' <summary>
        ''' The program hands in a Double; it is kept to 2 decimals, as the layout writes it.
        ''' </summary>
        Public Property vTotTrib As Decimal
            Get
                Return _vTotTrib
            End Get
            Set(value As Decimal)
                _vTotTrib = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        Public Property ICMS As ICMS
        Public Property IPI As IPI
        Public Property PIS As PIS
        Public Property COFINS As COFINS
        Public Property ICMSUFDest As ICMSUFDest
        Public Property IBSCBS As IBSCBS
    End Class

    ''' <summary>
    ''' IPI group: seal, framing code and the taxed variant.
    ''' </summary>
    Public Class IPI
        Public Property cSelo As String
        Public Property qSelo As String
        Public Property cEnq As String
        Public Property IPITrib As IPITrib
    End Class

    ''' <summary>
    ''' IPI by rate. Base, rate and value are required by the layout and always written.
    ''' </summary>
    Public Class IPITrib
        Public Property CST As String
        Public Property vBC As Decimal
        Public Property pIPI As Decimal
        Public Property vIPI As Decimal
    End Class

    ''' <summary>
    ''' PIS container: only the variant that is set is written.
    ''' </summary>
    Public Class PIS
        Public Property PISAliq As PISAliq
        Public Property PISNT As PISNT
        Public Property PISOutr As PISOutr
    End Class

    ''' <summary>
    ''' PIS by rate. All four elements are required by the layout and always written.
    ''' </summary>
    Public Class PISAliq
        Public Property CST As String
        Public Property vBC As Decimal
        Public Property pPIS As Decimal
        Public Property vPIS As Decimal
    End Class

    ''' <summary>
    ''' PIS not taxed: the code only.
    ''' </summary>
    Public Class PISNT
        Public Property CST As String
    End Class

    ''' <summary>
    ''' PIS for other operations, by rate; all four elements are always written.
    ''' </summary>
    Public Class PISOutr
        Public Property CST As String
        Public Property vBC As Decimal
        Public Property pPIS As Decimal
        Public Property vPIS As Decimal
    End Class

    ''' <summary>
    ''' ICMS shared with the recipient's state (sale to a final consumer in another state).
    ''' vBCUFDest is required by the layout, so it is always written, 0 when nobody sets it.
    ''' </summary>
    Public Class ICMSUFDest
        Public Property vBCUFDest As Decimal
        Public Property vBCFCPUFDest As Decimal
        Public Property pFCPUFDest As Decimal
        Public Property pICMSUFDest As Decimal
        Public Property pICMSInter As Decimal
        Public Property pICMSInterPart As Decimal
        Public Property vFCPUFDest As Decimal
        Public Property vICMSUFDest As Decimal
        Public Property vICMSUFRemet As Decimal
    End Class

    ''' <summary>
    ''' IBS/CBS group of the tax reform: situation code, tax class and the values.
    ''' </summary>
    Public Class IBSCBS
        Public Property CST As String
        Public Property cClassTrib As String
        Public Property gIBSCBS As gIBSCBS
    End Class

    ''' <summary>
    ''' IBS/CBS values. Amounts are text, written as the caller formatted them; rates are numbers.
    ''' </summary>
    Public Class gIBSCBS
        Public Property vBC As String
        Public Property gIBSUF As gIBSUF
        Public Property gIBSMun As gIBSMun
        Public Property vIBS As String
        Public Property gCBS As gCBS
    End Class

    ''' <summary>
    ''' State share of the IBS.
    ''' </summary>
    Public Class gIBSUF
        Public Property pIBSUF As Decimal
        Public Property vIBSUF As String
    End Class

    ''' <summary>
    ''' Municipal share of the IBS.
    ''' </summary>
    Public Class gIBSMun
        Public Property pIBSMun As Decimal
        Public Property vIBSMun As String
    End Class

    ''' <summary>
    ''' The CBS.
    ''' </summary>
    Public Class gCBS
        Public Property pCBS As Decimal
        Public Property vCBS As String
    End Class

End Namespace
