' Models the ICMS10 tax group of an item with rounding built into each decimal property: every
' setter passes the value through FunctionNFe.RoundDecimal and every getter rounds the stored
' field again, with 2 places for base and amount values and 4 for rates. The nullable FCP fields
' are paired with read-only Specified flags that follow the XmlSerializer naming convention, so
' each is written only when it holds a value, even a zero. pMVAST and pRedBCST use ShouldSerialize
' methods instead, and these also drop a zero. The base, rate and amount fields that are not
' nullable have neither switch and default to 0.
Imports NFeLib.NFE.Utils

Namespace NFE.BaseNF.Informacoes.Detalhes.Tributacao

    Public Class ICMS10
        Public Property orig As String
        Public Property CST As String
        Public Property modBC As String

        ''' <summary>
        ''' Backing fields for vBC, pICMS and vICMS. They only receive values that have passed
        ''' through the setters' rounding, apart from their default of 0.
        ''' </summary>
        Private _vBc, _pIcms, _vIcms As Decimal
        Public Property vBC As Decimal
            Get
                Return FunctionNFe.RoundDecimal(_vBc, 2)
            End Get
            Set(value As Decimal)
                _vBc = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        Private _vBcfcp As Nullable(Of Decimal)
        Public Property vBCFCP As Nullable(Of Decimal)
            Get
                Return FunctionNFe.RoundDecimal(_vBcfcp, 2)
            End Get
            Set(value As Nullable(Of Decimal))
                _vBcfcp = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property
        ''' <summary>
        ''' The serializer reads this flag by name: vBCFCP is written only when it is True. So
        ''' Nothing leaves the element out, while 0 is still written as a value.
        ''' </summary>
        Public ReadOnly Property vBCFCPSpecified As Boolean
            Get
                Return vBCFCP.HasValue
            End Get
        End Property

        ''' <summary>
        ''' Rounded to 4 places like the other rate fields, whereas the FCP base and value use 2.
        ''' </summary>
        Private _pFcp As Nullable(Of Decimal)
        Public Property pFCP As Nullable(Of Decimal)
            Get
                Return FunctionNFe.RoundDecimal(_pFcp, 4)
            End Get
            Set(value As Nullable(Of Decimal))
                _pFcp = FunctionNFe.RoundDecimal(value, 4)
            End Set
        End Property
        Public ReadOnly Property pFCPSpecified As Boolean
            Get
                Return pFCP.HasValue
            End Get
        End Property

        Private _vFcp As Nullable(Of Decimal)
        Public Property vFCP As Nullable(Of Decimal)
            Get
                Return FunctionNFe.RoundDecimal(_vFcp, 2)
            End Get
            Set(value As Nullable(Of Decimal))
                _vFcp = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property
        Public ReadOnly Property vFCPSpecified As Boolean
            Get
                Return vFCP.HasValue
            End Get
        End Property

        Public Property pICMS As Decimal
            Get
                Return FunctionNFe.RoundDecimal(_pIcms, 4)
            End Get
            Set(value As Decimal)
                _pIcms = FunctionNFe.RoundDecimal(value, 4)
            End Set
        End Property

        Public Property vICMS As Decimal
            Get
                Return FunctionNFe.RoundDecimal(_vIcms, 2)
            End Get
            Set(value As Decimal)
                _vIcms = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        Public Property modBCST As String
        Private _pRedBcst As Nullable(Of Decimal)
        Private _pMvast As Nullable(Of Decimal)
        Public Property pMVAST As Nullable(Of Decimal)
            Get
                Return FunctionNFe.RoundDecimal(_pMvast, 4)
            End Get
            Set(value As Nullable(Of Decimal))
                _pMvast = FunctionNFe.RoundDecimal(value, 4)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the FCP fields, whose Specified flags still write a 0, pMVAST is left out both
        ''' when it is Nothing and when it is zero. Nothing or 0 gives False, while 40 gives True.
        ''' </summary>
        Public Function ShouldSerializepMVAST() As Boolean
            Return Not (pMVAST Is Nothing OrElse pMVAST = 0)
        End Function

        Public Property pRedBCST As Nullable(Of Decimal)
            Get
                Return FunctionNFe.RoundDecimal(_pRedBcst, 4)
            End Get
            Set(value As Nullable(Of Decimal))
                _pRedBcst = FunctionNFe.RoundDecimal(value, 4)
            End Set
        End Property

        ''' <summary>
        ''' Same rule as ShouldSerializepMVAST: a pRedBCST of Nothing or 0 is omitted, and any other
        ''' value, including a negative one, is written.
        ''' </summary>
        Public Function ShouldSerializepRedBCST() As Boolean
            Return Not (pRedBCST Is Nothing OrElse pRedBCST = 0)
        End Function

        ''' <summary>
        ''' The ST base, rate and amount are not nullable. Unlike the FCP-ST fields below, they have
        ''' no switch to leave them out, and they default to 0.
        ''' </summary>
        Private _vBcst, _pIcmsst, _vIcmsst As Decimal
        Public Property vBCST As Decimal
            Get
                Return FunctionNFe.RoundDecimal(_vBcst, 2)
            End Get
            Set(value As Decimal)
                _vBcst = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        Public Property pICMSST As Decimal
            Get
                Return FunctionNFe.RoundDecimal(_pIcmsst, 4)
            End Get
            Set(value As Decimal)
                _pIcmsst = FunctionNFe.RoundDecimal(value, 4)
            End Set
        End Property

        Public Property vICMSST As Decimal
            Get
                Return FunctionNFe.RoundDecimal(_vIcmsst, 2)
            End Get
            Set(value As Decimal)
                _vIcmsst = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        Private _vBcfcpst As Nullable(Of Decimal)
        Public Property vBCFCPST As Nullable(Of Decimal)
            Get
                Return FunctionNFe.RoundDecimal(_vBcfcpst, 2)
            End Get
            Set(value As Nullable(Of Decimal))
                _vBcfcpst = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property
        ''' <summary>
        ''' The FCP-ST flags repeat the FCP pattern: each nullable field is written only when
        ''' HasValue is True, and a stored 0 still counts as a value.
        ''' </summary>
        Public ReadOnly Property vBCFCPSTSpecified As Boolean
            Get
                Return vBCFCPST.HasValue
            End Get
        End Property

        Private _pFcpst As Nullable(Of Decimal)
        Public Property pFCPST As Nullable(Of Decimal)
            Get
                Return FunctionNFe.RoundDecimal(_pFcpst, 4)
            End Get
            Set(value As Nullable(Of Decimal))
                _pFcpst = FunctionNFe.RoundDecimal(value, 4)
            End Set
        End Property
        Public ReadOnly Property pFCPSTSpecified As Boolean
            Get
                Return pFCPST.HasValue
            End Get
        End Property

        ''' <summary>
        ''' vFCPST is rounded to 2 decimals, like the other FCP fields.
        ''' </summary>
        Private _vFcpst As Nullable(Of Decimal)
        Public Property vFCPST As Nullable(Of Decimal)
            Get
                Return FunctionNFe.RoundDecimal(_vFcpst, 2)
            End Get
            Set(value As Nullable(Of Decimal))
                _vFcpst = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property
        ''' <summary>
        ''' Like the other flags, this reads the property getter rather than the field, so the flag
        ''' and the written value both see the same rounded result.
        ''' </summary>
        Public ReadOnly Property vFCPSTSpecified As Boolean
            Get
                Return vFCPST.HasValue
            End Get
        End Property

    End Class


End Namespace
