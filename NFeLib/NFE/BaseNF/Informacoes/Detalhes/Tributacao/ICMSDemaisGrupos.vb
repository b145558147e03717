' Holds the ICMS tax-group data for one invoice item, one class per group, as plain objects that a
' serializer turns into elements. Every numeric value in the ICMS51 and ICMS60 classes passes
' through FunctionNFe.RoundDecimal on assignment, and some on read as well, so callers can assign
' raw computed values. Optional elements are suppressed in two ways: ShouldSerialize methods,
' which XmlSerializer calls by naming convention, and read-only Specified flags. Both test only
' whether the nullable value is set. The ICMSComb, ICMSCons, ICMSInter and ICMSSN102 classes are
' simple holders with no rounding or suppression logic.
Imports NFeLib.NFE.Utils

Namespace NFE.BaseNF.Informacoes.Detalhes.Tributacao

    ''' <summary>
    ''' Group for CST 40, carrying only the origin and CST codes. Neither has a ShouldSerialize
    ''' method, so both are emitted whenever the object is.
    ''' </summary>
    Public Class ICMS40

        Private _vIcmsDeson As Decimal?
        Private m_orig As String
        Private m_CST As String

        ''' <summary>
        ''' Origem da mercadoria: 0 - Nacional
        ''' </summary>
        Public Property orig As String
            Get
                Return m_orig
            End Get
            Set(ByVal value As String)
                m_orig = value
            End Set
        End Property

        ''' <summary>
        ''' Tributação pelo ICMS 40 - Não tributada
        ''' </summary>
        Public Property CST As String
            Get
                Return m_CST
            End Get
            Set(ByVal value As String)
                m_CST = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Group for CST 51, where part of the tax may be deferred. Each optional numeric element is
    ''' emitted only when its nullable value is set, so leaving a property as Nothing removes the
    ''' element rather than writing zero.
    ''' </summary>
    Public Class ICMS51

        ''' <summary>
        ''' Backing fields stay Nothing until assigned. The ShouldSerialize and Specified members
        ''' test this state, so assigning 0 still emits an element.
        ''' </summary>
        Private _pRedBc As Decimal?
        Private _vBc As Decimal?
        Private _pIcms As Decimal?
        Private _vIcmsOp As Decimal?
        Private _pDif As Decimal?
        Private _vIcmsDif As Decimal?
        Private _vIcms As Decimal?
        Private _vBcfcp As Decimal?
        Private _pFcp As Decimal?
        Private _vFcp As Decimal?
        Private m_orig As String
        Private m_CST As String
        Private m_modBC As String

        ''' <summary>
        ''' 0 – Nacional
        ''' </summary>
        Public Property orig As String
            Get
                Return m_orig
            End Get
            Set(ByVal value As String)
                m_orig = value
            End Set
        End Property

        ''' <summary>
        ''' 51 - Tributada
        ''' </summary>
        Public Property CST As String
            Get
                Return m_CST
            End Get
            Set(ByVal value As String)
                m_CST = value
            End Set
        End Property

        ''' <summary>
        ''' Modalidade de determinação da BC do ICMS
        ''' 3 - Valor da Operação
        ''' </summary>
        Public Property modBC As String
            Get
                Return m_modBC
            End Get
            Set(ByVal value As String)
                m_modBC = value
            End Set
        End Property

        ''' <summary>
        ''' Percentual da Redução de BC
        ''' </summary>
        Public Property pRedBC As Decimal?
            Get
                Return _pRedBc
            End Get
            Set(value As Decimal?)
                ' Percentages here are passed to RoundDecimal with precision 4, while monetary
                ' values use 2. pDif is the exception among percentages and uses 2.
                _pRedBc = FunctionNFe.RoundDecimal(value, 4)
            End Set
        End Property

        ''' <summary>
        ''' Valor da BC do ICMS
        ''' </summary>
        Public Property vBC As Decimal?
            Get
                Return _vBc
            End Get
            Set(value As Decimal?)
                _vBc = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Alíquota do imposto (EX: 18.00%)
        ''' </summary>
        Public Property pICMS As Decimal?
            Get
                Return _pIcms
            End Get
            Set(value As Decimal?)
                _pIcms = FunctionNFe.RoundDecimal(value, 4)
            End Set
        End Property

        ''' <summary>
        ''' Valor do ICMS da Operação
        ''' </summary>
        Public Property vICMSOp As Decimal?
            Get
                Return _vIcmsOp
            End Get
            Set(value As Decimal?)
                _vIcmsOp = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Percentual de Diferimento
        ''' </summary>
        Public Property pDif As Decimal?
            Get
                Return _pDif
            End Get
            Set(value As Decimal?)
                ' pDif uses precision 2, unlike pRedBC and pICMS, which use 4.
                _pDif = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Valor do ICMS diferido
        ''' </summary>
        Public Property vICMSDif As Decimal?
            Get
                Return _vIcmsDif
            End Get
            Set(value As Decimal?)
                _vIcmsDif = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Valor do ICMS
        ''' </summary>
        Public Property vICMS As Decimal?
            Get
                Return _vIcms
            End Get
            Set(value As Decimal?)
                _vIcms = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Valor da BC FCP. Ex.: 803.49
        ''' Informar o valor da base de cálculo do ICMS antes da redução, 
        ''' bem como o percentual, de redução de base de cálculo.
        ''' </summary>
        Public Property vBCFCP As Decimal?
            Get
                ' Unlike the earlier properties, the FCP properties call RoundDecimal on read too.
                ' A value written straight to the backing field therefore still reaches the
                ' serializer with the same precision as one set through the setter.
                Return FunctionNFe.RoundDecimal(_vBcfcp, 2)
            End Get
            Set
                ' This setter uses the implicit Value parameter, which VB supplies when the Set
                ' block declares no parameter list.
                _vBcfcp = FunctionNFe.RoundDecimal(Value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag named by the Specified convention. A serializer that honors it omits
        ''' vBCFCP when this is False. Because it reads through the property getter, it reflects the
        ''' rounded value's HasValue, which matches the backing field.
        ''' </summary>
        Public ReadOnly Property vBCFCPSpecified As Boolean
            Get
                Return Me.vBCFCP.HasValue
            End Get
        End Property

        ''' <summary>
        ''' Alíquota do FCP. Ex.: 2.00%
        ''' </summary>
        Public Property pFCP As Decimal?
            Get
                Return FunctionNFe.RoundDecimal(_pFcp, 4)
            End Get
            Set
                _pFcp = FunctionNFe.RoundDecimal(Value, 4)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as vBCFCPSpecified. pFCP is omitted while it has no value.
        ''' </summary>
        Public ReadOnly Property pFCPSpecified As Boolean
            Get
                Return Me.pFCP.HasValue
            End Get
        End Property

        ''' <summary>
        ''' Valor do ICMS relativo ao Fundo de Combate à pobreza.
        ''' </summary>
        Public Property vFCP As Decimal?
            Get
                Return FunctionNFe.RoundDecimal(_vFcp, 2)
            End Get
            Set
                _vFcp = FunctionNFe.RoundDecimal(Value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for vFCP. All three FCP fields are optional independently, so nothing here
        ''' forces them to be set together.
        ''' </summary>
        Public ReadOnly Property vFCPSpecified As Boolean
            Get
                Return Me.vFCP.HasValue
            End Get
        End Property

        ''' <summary>
        ''' Returns False both for Nothing and for an empty string, so clearing modBC with "" also
        ''' drops the element.
        ''' </summary>
        Public Function ShouldSerializemodBC() As Boolean
            Return Not String.IsNullOrEmpty(Me.modBC)
        End Function

        ''' <summary>
        ''' These ShouldSerialize methods suppress the element only for Nothing. A zero value is
        ''' still written, so callers must leave a field unset to omit it.
        ''' </summary>
        Public Function ShouldSerializepRedBC() As Boolean
            Return Me.pRedBC.HasValue
        End Function

        Public Function ShouldSerializevBC() As Boolean
            Return Me.vBC.HasValue
        End Function

        Public Function ShouldSerializepICMS() As Boolean
            Return Me.pICMS.HasValue
        End Function

        Public Function ShouldSerializevICMSOp() As Boolean
            Return Me.vICMSOp.HasValue
        End Function

        Public Function ShouldSerializepDif() As Boolean
            Return Me.pDif.HasValue
        End Function

        Public Function ShouldSerializevICMSDif() As Boolean
            Return Me.vICMSDif.HasValue
        End Function

        Public Function ShouldSerializevICMS() As Boolean
            Return Me.vICMS.HasValue
        End Function

    End Class

    ''' <summary>
    ''' Group for CST 60, where ST was charged earlier in the chain. The retained-ST values use
    ''' ShouldSerialize methods, and the retained-FCP values use Specified flags that read through
    ''' rounding getters.
    ''' </summary>
    Public Class ICMS60

        Private _vBcstRet As Decimal?
        Private _vIcmsstRet As Decimal?
        Private _pST As Decimal?
        Private m_orig As String
        Private m_CST As String

        ''' <summary>
        ''' 0 – Nacional.
        ''' </summary>
        Public Property orig As String
            Get
                Return m_orig
            End Get
            Set(ByVal value As String)
                m_orig = value
            End Set
        End Property

        ''' <summary>
        ''' 60 – ICMS cobrado anteriormente por substituição tributária.
        ''' </summary>
        Public Property CST As String
            Get
                Return m_CST
            End Get
            Set(ByVal value As String)
                m_CST = value
            End Set
        End Property

        ''' <summary>
        ''' Valor da BC do ICMS ST retido 
        ''' </summary>
        Public Property vBCSTRet As Decimal?
            Get
                Return _vBcstRet
            End Get
            Set(value As Decimal?)
                _vBcstRet = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Alíquota suportada pelo Consumidor Final
        ''' </summary>
        Public Property pST As Decimal?
            Get
                Return _pST
            End Get
            Set(value As Decimal?)
                ' pST is passed to RoundDecimal with precision 2. pFCPSTRet below uses precision
                ' 4.
                _pST = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Valor do ICMS ST retido 
        ''' </summary>
        Public Property vICMSSTRet() As Decimal?
            Get
                Return _vIcmsstRet
            End Get
            Set(value As Decimal?)
                _vIcmsstRet = FunctionNFe.RoundDecimal(value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Valor da BC do FCP retido anteriormente
        ''' </summary>
        Public Property vBCFCPSTRet As Decimal?
            Get
                ' Reads _vBcfcpstRet, which is declared further down. VB allows fields to be
                ' declared after the members that use them.
                Return FunctionNFe.RoundDecimal(_vBcfcpstRet, 2)
            End Get
            Set
                _vBcfcpstRet = FunctionNFe.RoundDecimal(Value, 2)
            End Set
        End Property

        Public ReadOnly Property vBCFCPSTRetSpecified As Boolean
            Get
                ' The If expression returns exactly HasValue, so the result is False only when the
                ' value is Nothing.
                Return If(Me.vBCFCPSTRet.HasValue, True, False)
            End Get
        End Property

        Private _vBcfcpstRet As Decimal?

        ''' <summary>
        ''' Percentual do FCP retido anteriormente
        ''' </summary>
        Public Property pFCPSTRet As Decimal?
            Get
                ' Percentage, so precision 4 is applied on both read and write.
                Return FunctionNFe.RoundDecimal(_pFcpstRet, 4)
            End Get
            Set
                _pFcpstRet = FunctionNFe.RoundDecimal(Value, 4)
            End Set
        End Property

        Public ReadOnly Property pFCPSTRetSpecified As Boolean
            Get
                Return Me.pFCPSTRet.HasValue
            End Get
        End Property

        Private _pFcpstRet As Decimal?

        ''' <summary>
        ''' Valor do FCP retido anteriormente
        ''' </summary>
        Public Property vFCPSTRet As Decimal?
            Get
                Return FunctionNFe.RoundDecimal(_vFcpstRet, 2)
            End Get
            Set
                _vFcpstRet = FunctionNFe.RoundDecimal(Value, 2)
            End Set
        End Property

        Public ReadOnly Property vFCPSTRetSpecified As Boolean
            Get
                Return Me.vFCPSTRet.HasValue
            End Get
        End Property

        Private _vFcpstRet As Decimal?

        ''' <summary>
        ''' The three ShouldSerialize methods cover only the retained-ST and pST values. The FCP
        ''' retention values rely on their Specified flags instead.
        ''' </summary>
        Public Function ShouldSerializevBCSTRet() As Boolean
            Return Me.vBCSTRet.HasValue
        End Function

        Public Function ShouldSerializevICMSSTRet() As Boolean
            Return Me.vICMSSTRet.HasValue
        End Function

        Public Function ShouldSerializepST() As Boolean
            Return Me.pST.HasValue
        End Function

    End Class

    ''' <summary>
    ''' Holds fuel-related ICMS bases and amounts as non-nullable Decimals stored without rounding.
    ''' An unset value reads as 0, and no member suppresses its element.
    ''' </summary>
    Public Class ICMSComb

        Private m_vBCICMS As Decimal
        Private m_vICMS As Decimal
        Private m_vBCICMSST As Decimal
        Private m_vICMSST As Decimal

        Public Property vBCICMS() As Decimal
            Get
                Return m_vBCICMS
            End Get
            Set(ByVal value As Decimal)
                m_vBCICMS = value
            End Set
        End Property

        Public Property vICMS() As Decimal
            Get
                Return m_vICMS
            End Get
            Set(ByVal value As Decimal)
                m_vICMS = value
            End Set
        End Property

        Public Property vBCICMSST() As Decimal
            Get
                Return m_vBCICMSST
            End Get
            Set(ByVal value As Decimal)
                m_vBCICMSST = value
            End Set
        End Property

        Public Property vICMSST() As Decimal
            Get
                Return m_vICMSST
            End Get
            Set(ByVal value As Decimal)
                m_vICMSST = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds ST base, amount and state for consumption. The decimals are stored as given and
    ''' default to 0, and UFcons defaults to Nothing.
    ''' </summary>
    Public Class ICMSCons

        Private m_vBCICMSSTCons As Decimal
        Private m_vICMSSTCons As Decimal
        Private m_UFcons As String

        Public Property vBCICMSSTCons() As Decimal
            Get
                Return m_vBCICMSSTCons
            End Get
            Set(ByVal value As Decimal)
                m_vBCICMSSTCons = value
            End Set
        End Property

        Public Property vICMSSTCons() As Decimal
            Get
                Return m_vICMSSTCons
            End Get
            Set(ByVal value As Decimal)
                m_vICMSSTCons = value
            End Set
        End Property

        Public Property UFcons() As String
            Get
                Return m_UFcons
            End Get
            Set(ByVal value As String)
                m_UFcons = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the ST base and amount for the destination state as plain non-nullable Decimals. No
    ''' rounding is applied, and they default to 0.
    ''' </summary>
    Public Class ICMSInter

        Private m_vBCICMSSTDest As Decimal
        Private m_vICMSSTDest As Decimal

        Public Property vBCICMSSTDest() As Decimal
            Get
                Return m_vBCICMSSTDest
            End Get
            Set(ByVal value As Decimal)
                m_vBCICMSSTDest = value
            End Set
        End Property

        Public Property vICMSSTDest() As Decimal
            Get
                Return m_vICMSSTDest
            End Get
            Set(ByVal value As Decimal)
                m_vICMSSTDest = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Simples Nacional group carrying only origin and CSOSN as free strings. Neither setter
    ''' validates the code, so any string assigned is kept unchanged.
    ''' </summary>
    Public Class ICMSSN102

        Private m_orig As String
        Private m_CSOSN As String

        ''' <summary>
        ''' Origem da mercadoria: Nacional
        ''' </summary>
        Public Property orig As String
            Get
                Return m_orig
            End Get
            Set(ByVal value As String)
                m_orig = value
            End Set
        End Property

        ''' <summary>
        ''' Código de Situação da Operação – Simples Nacional. Ex.: 102 
        ''' </summary>
        Public Property CSOSN() As String
            Get
                Return m_CSOSN
            End Get
            Set(ByVal value As String)
                m_CSOSN = value
            End Set
        End Property
    End Class

End Namespace
