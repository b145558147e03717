' Models an item's product data. Each decimal setter rounds through FunctionNFe.RoundDecimal, to 4
' places for quantities, 10 for unit prices and 2 for money values. Optional elements are switched
' off through ShouldSerialize methods that XmlSerializer calls by name, so freight, insurance,
' discount and other charges are written only when above 0, and the CEST group only when CEST has
' text. Repeated groups are list properties marked with XmlElement, so their items appear directly
' inside the product element with no wrapping element.
Imports System.Xml.Serialization
Imports NFeLib.NFE.Utils

Namespace NFE.BaseNF.Informacoes.Detalhes

    Public Class prod ' Produto
        ''' <summary>
        ''' Backing fields written only by the rounding setters. The getters return them unchanged,
        ''' unlike ICMS10, which rounds again on read.
        ''' </summary>
        Private _qcom, _vUnCom, _vprod, _qtrib, _vUnTrib, _vFrete, _vSeg, _vDesc, _vOutro As Decimal
        Public Property cProd As String
        Public Property cEAN As String
        Public Property xProd As String
        Public Property NCM As String
        Public Property CEST As String

        Public Function ShouldSerializeCEST() As Boolean
            Return (Not String.IsNullOrEmpty(CEST))
        End Function

        ''' <summary>
        ''' indEscala belongs to the CEST group of the layout, so it is written only with a CEST.
        ''' </summary>
        Public Property indEscala As String

        ''' <summary>
        ''' Ties indEscala to CEST. With CEST empty and indEscala "S" this returns False, so neither
        ''' is written; both must have text for it to return True.
        ''' </summary>
        Public Function ShouldSerializeindEscala() As Boolean
            Return ShouldSerializeCEST() AndAlso Not String.IsNullOrEmpty(indEscala)
        End Function

        Public Property EXTIPI As String
        Public Property genero As String
        Public Property CFOP As String
        Public Property uCom As String

        Public Property qCom As Decimal
            Set(value As Decimal)
                _qcom = FunctionNFe.RoundDecimal(value, 4)
            End Set
            Get
                Return _qcom
            End Get
        End Property

        ''' <summary>
        ''' Unit prices keep 10 places while vProd keeps 2, so qCom times vUnCom need not equal
        ''' vProd exactly. Nothing here derives or checks one from the others.
        ''' </summary>
        Public Property vUnCom As Decimal
            Set(value As Decimal)
                _vUnCom = FunctionNFe.RoundDecimal(value, 10)
            End Set
            Get
                Return _vUnCom
            End Get
        End Property

        Public Property vProd As Decimal

            Set(value As Decimal)
                _vprod = FunctionNFe.RoundDecimal(value, 2)
            End Set
            Get
                Return _vprod
            End Get
        End Property

        Public Property cEANTrib As String
        Public Property uTrib As String

        Public Property qTrib As Decimal
            Set(value As Decimal)
                _qtrib = FunctionNFe.RoundDecimal(value, 4)
            End Set
            Get
                Return _qtrib
            End Get
        End Property

        Public Property vUnTrib As Decimal
            Set(value As Decimal)
                _vUnTrib = FunctionNFe.RoundDecimal(value, 10)
            End Set
            Get
                Return _vUnTrib
            End Get
        End Property

        Public Property vFrete As Decimal
            Set(value As Decimal)
                _vFrete = FunctionNFe.RoundDecimal(value, 2)
            End Set
            Get
                Return _vFrete
            End Get
        End Property

        ''' <summary>
        ''' The test is greater than 0, so a zero or negative vFrete is left out. The same test
        ''' guards vSeg, vDesc and vOutro below.
        ''' </summary>
        Public Function ShouldSerializevFrete() As Boolean
            Return vFrete > 0
        End Function


        Public Property vSeg As Decimal
            Set(value As Decimal)
                _vSeg = FunctionNFe.RoundDecimal(value, 2)
            End Set
            Get
                Return _vSeg
            End Get
        End Property

        Public Function ShouldSerializevSeg() As Boolean
            Return vSeg > 0
        End Function


        Public Property vDesc As Decimal

            Set(value As Decimal)
                _vDesc = FunctionNFe.RoundDecimal(value, 2)
            End Set
            Get
                Return _vDesc
            End Get
        End Property

        Public Function ShouldSerializevDesc() As Boolean
            Return vDesc > 0
        End Function


        Public Property vOutro As Decimal
            Set(value As Decimal)
                _vOutro = FunctionNFe.RoundDecimal(value, 2)
            End Set
            Get
                Return _vOutro
            End Get
        End Property

        Public Function ShouldSerializevOutro() As Boolean
            Return vOutro > 0
        End Function


        Public Property indTot As String

        ''' <summary>
        ''' XmlElement on the list writes each item as its own DI element straight under prod. This
        ''' list and detExport start as Nothing, unlike rastro and med.
        ''' </summary>
        <XmlElement("DI")>
        Public Property DI As List(Of DI)

        <XmlElement("detExport")>
        Public Property detExport As List(Of detExport)

        Public Property xPed As String

        Public Property nItemPed As Nullable(Of Integer)

        ''' <summary>
        ''' Omits nItemPed when it is Nothing or not positive: 0 or -1 give False, and 1 gives True.
        ''' </summary>
        Public Function ShouldSerializenItemPed() As Boolean

            Return Not (nItemPed Is Nothing OrElse nItemPed <= 0)
        End Function


        Public Property nFCI As String

        ''' <summary>
        ''' Starts empty like med, so the DANFE can list the batches without a null check.
        ''' </summary>
        <XmlElement("rastro")>
        Public Property rastro As New List(Of rastro)

        Public Property veicProd As Informacoes.TranspVolumes.veicProd

        ''' <summary>
        ''' An empty element name falls back to the property name, so each entry is written as its
        ''' own med element directly under prod.
        ''' </summary>
        <XmlElement("")>
        Public Property med As New List(Of med)

        Public Property arma As arma
        Public Property comb As comb
    End Class
End Namespace
