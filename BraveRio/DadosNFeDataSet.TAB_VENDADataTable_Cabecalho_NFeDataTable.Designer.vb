Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDADataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAB_VENDARowDeletedEvent) Is Nothing) Then
                RaiseEvent TAB_VENDARowDeleted(Me, New TAB_VENDARowChangeEvent(CType(e.Row,TAB_VENDARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAB_VENDARowDeletingEvent) Is Nothing) Then
                RaiseEvent TAB_VENDARowDeleting(Me, New TAB_VENDARowChangeEvent(CType(e.Row,TAB_VENDARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_VENDARow(ByVal row As TAB_VENDARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DadosNFeDataSet = New DadosNFeDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TAB_VENDADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Cabecalho_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cabecalho_NFeRow)
        
        Private columnControleNFeCab As Global.System.Data.DataColumn
        
        Private columnInfNFeVersaoNFeCab As Global.System.Data.DataColumn
        
        Private columnIdNFeCab As Global.System.Data.DataColumn
        
        Private columnCodUfNFeCab As Global.System.Data.DataColumn
        
        Private columnCodNfNFeCab As Global.System.Data.DataColumn
        
        Private columnNatOperacNFeCab As Global.System.Data.DataColumn
        
        Private columnIndicadorPagNFeCab As Global.System.Data.DataColumn
        
        Private columnModNFeCab As Global.System.Data.DataColumn
        
        Private columnNumeroNFeCab As Global.System.Data.DataColumn
        
        Private columnDhEmissaoNFeCab As Global.System.Data.DataColumn
        
        Private columnDhSaidaEntNFeCab As Global.System.Data.DataColumn
        
        Private columnTpNFNfeCab As Global.System.Data.DataColumn
        
        Private columnIdDestNFeCab As Global.System.Data.DataColumn
        
        Private columnCodMunFGNFeCab As Global.System.Data.DataColumn
        
        Private columnTipoImpressNFeCab As Global.System.Data.DataColumn
        
        Private columnTipoEmissaoNFeCab As Global.System.Data.DataColumn
        
        Private columnCDVerificadorNFeCab As Global.System.Data.DataColumn
        
        Private columnTipoAmbienteNFeCab As Global.System.Data.DataColumn
        
        Private columnFinalidadeNFeCab As Global.System.Data.DataColumn
        
        Private columnIndConsFinalNFeCab As Global.System.Data.DataColumn
        
        Private columnIndPresencaNFeCab As Global.System.Data.DataColumn
        
        Private columnProcEmissaoNFeCab As Global.System.Data.DataColumn
        
        Private columnVersaoProcNFeCab As Global.System.Data.DataColumn
        
        Private columnReferenciaNFeCab As Global.System.Data.DataColumn
        
        Private columnCNPJDestNFeCab As Global.System.Data.DataColumn
        
        Private columnNomeDestNFeCab As Global.System.Data.DataColumn
        
        Private columnLogradouroDestNFeCab As Global.System.Data.DataColumn
        
        Private columnNumeroDestNFeCab As Global.System.Data.DataColumn
        
        Private columnComplementoDestNFeCab As Global.System.Data.DataColumn
        
        Private columnBairroDestNFeCab As Global.System.Data.DataColumn
        
        Private columnCodMunDestNFeCab As Global.System.Data.DataColumn
        
        Private columnMunicipioDestNFeCab As Global.System.Data.DataColumn
        
        Private columnUFDestNFeCab As Global.System.Data.DataColumn
        
        Private columnCepDestNFeCab As Global.System.Data.DataColumn
        
        Private columnCodPaisDestNFeCab As Global.System.Data.DataColumn
        
        Private columnNomePaisDestNFeCab As Global.System.Data.DataColumn
        
        Private columnFoneDestNFeCab As Global.System.Data.DataColumn
        
        Private columnIndInscEstadualDestNFeCab As Global.System.Data.DataColumn
        
        Private columnInscricaoEstadualSufDestNFeCab As Global.System.Data.DataColumn
        
        Private columnEmailDestNFeCab As Global.System.Data.DataColumn
        
        Private columnvBaseCalcNFeCab As Global.System.Data.DataColumn
        
        Private columnvICMSNFeCab As Global.System.Data.DataColumn
        
        Private columnvICMSDesonNFeCab As Global.System.Data.DataColumn
        
        Private columnvBCSTNFeCab As Global.System.Data.DataColumn
        
        Private columnvSubsTribNFeCab As Global.System.Data.DataColumn
        
        Private columnvProdutosNFeCab As Global.System.Data.DataColumn
        
        Private columnvFreteNFeCab As Global.System.Data.DataColumn
        
        Private columnvSeguroNFeCab As Global.System.Data.DataColumn
        
        Private columnvDescontoNFeCab As Global.System.Data.DataColumn
        
        Private columnvIINFeCab As Global.System.Data.DataColumn
        
        Private columnvIPINFeCab As Global.System.Data.DataColumn
        
        Private columnvPISNFeCab As Global.System.Data.DataColumn
        
        Private columnvConfinsNFeCab As Global.System.Data.DataColumn
        
        Private columnvOutroNFeCab As Global.System.Data.DataColumn
        
        Private columnvNotaFiscalNFeCab As Global.System.Data.DataColumn
        
        Private columnvTotalTributosNFeCab As Global.System.Data.DataColumn
        
        Private columnModFreteTranspNFeCab As Global.System.Data.DataColumn
        
        Private columnCnpjTransportaNFeCab As Global.System.Data.DataColumn
        
        Private columnNomeTransportaNFeCab As Global.System.Data.DataColumn
        
        Private columnEnderecoTransportaNFeCab As Global.System.Data.DataColumn
        
        Private columnMunicipioTransportaNFeCab As Global.System.Data.DataColumn
        
        Private columnUFTransportaNFeCab As Global.System.Data.DataColumn
        
        Private columnPlacaVeicNFeCab As Global.System.Data.DataColumn
        
        Private columnUFVeicNFeCab As Global.System.Data.DataColumn
        
        Private columnRNTCVeicNFeCab As Global.System.Data.DataColumn
        
        Private columnqVolumesVolNFeCab As Global.System.Data.DataColumn
        
        Private columnEspecieVolNFeCab As Global.System.Data.DataColumn
        
        Private columnMarcaVolNFeCab As Global.System.Data.DataColumn
        
        Private columnnVolumesVolNFeCab As Global.System.Data.DataColumn
        
        Private columnPesoLiqVolNFeCab As Global.System.Data.DataColumn
        
        Private columnPesoBrutoVolNFeCab As Global.System.Data.DataColumn
        
        Private columnInfComplementarNFeCab As Global.System.Data.DataColumn
        
        Private columnInfAdicionalFiscal As Global.System.Data.DataColumn
        
        Private columnPendenteNFeCab As Global.System.Data.DataColumn
        
        Private columnSemRetornoNFeCab As Global.System.Data.DataColumn
        
        Private columnAutorizadaNFeCab As Global.System.Data.DataColumn
        
        Private columnDenegadaNFeCab As Global.System.Data.DataColumn
        
        Private columnRejeitadaNFeCab As Global.System.Data.DataColumn
        
        Private columnCanceladaNFeCab As Global.System.Data.DataColumn
        
        Private columnInultilizadaNFeCab As Global.System.Data.DataColumn
        
        Private columnDataCanceladaNFeCab As Global.System.Data.DataColumn
        
        Private columnControleEmitNFeCab As Global.System.Data.DataColumn
        
        Private columnNomeEmitNFeCab As Global.System.Data.DataColumn
        
        Private columnCodBarraChaveAcesso As Global.System.Data.DataColumn
        
        Private columnInscricaoEstadualCadDest As Global.System.Data.DataColumn
        
        Private columnIdEmpresaCabNFe As Global.System.Data.DataColumn
        
        Private columnInscEstadualTransportaNFeCab As Global.System.Data.DataColumn
        
        Private columnSerieNFeCab As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Cabecalho_NFe"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InfNFeVersaoNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfNFeVersaoNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodUfNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodUfNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodNfNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodNfNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NatOperacNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNatOperacNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndicadorPagNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndicadorPagNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DhEmissaoNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDhEmissaoNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DhSaidaEntNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDhSaidaEntNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TpNFNfeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpNFNfeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodMunFGNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodMunFGNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoImpressNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoImpressNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoEmissaoNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoEmissaoNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CDVerificadorNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCDVerificadorNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoAmbienteNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAmbienteNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FinalidadeNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalidadeNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndConsFinalNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndConsFinalNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndPresencaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndPresencaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcEmissaoNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcEmissaoNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VersaoProcNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersaoProcNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReferenciaNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenciaNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CNPJDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNPJDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LogradouroDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogradouroDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplementoDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplementoDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BairroDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBairroDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodMunDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodMunDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MunicipioDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipioDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UFDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CepDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCepDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodPaisDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPaisDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomePaisDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomePaisDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FoneDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoneDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndInscEstadualDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndInscEstadualDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InscricaoEstadualSufDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInscricaoEstadualSufDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailDestNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailDestNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSDesonNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSDesonNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBCSTNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBCSTNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vSubsTribNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvSubsTribNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vProdutosNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvProdutosNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vFreteNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvFreteNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vSeguroNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvSeguroNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vDescontoNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvDescontoNFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vIINFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvIINFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vIPINFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvIPINFeCab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vPISNFeCabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvPISNFeCab
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Cabecalho_NFeRowChanging As Cabecalho_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Cabecalho_NFeRowChanged As Cabecalho_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Cabecalho_NFeRowDeleting As Cabecalho_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Cabecalho_NFeRowDeleted As Cabecalho_NFeRowChangeEventHandler
        
        Private Sub Cabecalho_NFeDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.IndicadorPagNFeCabColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
End Class
