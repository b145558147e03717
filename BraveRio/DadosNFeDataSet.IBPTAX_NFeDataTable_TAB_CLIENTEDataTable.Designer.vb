Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IBPTAX_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of IBPTAX_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IBPTAX_NFeRowDeleting(Me, New IBPTAX_NFeRowChangeEvent(CType(e.Row,IBPTAX_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveIBPTAX_NFeRow(ByVal row As IBPTAX_NFeRow)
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
            attribute2.FixedValue = "IBPTAX_NFeDataTable"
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
    Partial Public Class TAB_CLIENTEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_CLIENTERow)
        
        Private columnControleCliente As Global.System.Data.DataColumn
        
        Private columnCodigoCliente As Global.System.Data.DataColumn
        
        Private columnEnderecoCliente As Global.System.Data.DataColumn
        
        Private columnBairroCliente As Global.System.Data.DataColumn
        
        Private columnCidadeCliente As Global.System.Data.DataColumn
        
        Private columnEstadoCliente As Global.System.Data.DataColumn
        
        Private columnCepCliente As Global.System.Data.DataColumn
        
        Private columnTelefoneCliente As Global.System.Data.DataColumn
        
        Private columnRefBanCliente As Global.System.Data.DataColumn
        
        Private columnDataCadastroCliente As Global.System.Data.DataColumn
        
        Private columnTipoCliente As Global.System.Data.DataColumn
        
        Private columnVendedorCliente As Global.System.Data.DataColumn
        
        Private columnObsCliente As Global.System.Data.DataColumn
        
        Private columneMailCliente As Global.System.Data.DataColumn
        
        Private columnNumCartaoCliente As Global.System.Data.DataColumn
        
        Private columnValidadeCliente As Global.System.Data.DataColumn
        
        Private columnCGCCliente As Global.System.Data.DataColumn
        
        Private columnLimiteCredCliente As Global.System.Data.DataColumn
        
        Private columnContatoCliente As Global.System.Data.DataColumn
        
        Private columnInscricaoEstadCliente As Global.System.Data.DataColumn
        
        Private columnAtividadeCliente As Global.System.Data.DataColumn
        
        Private columnFaxCliente As Global.System.Data.DataColumn
        
        Private columnFisicaCliente As Global.System.Data.DataColumn
        
        Private columnJuridicaCliente As Global.System.Data.DataColumn
        
        Private columnIdentidadeCliente As Global.System.Data.DataColumn
        
        Private columnCpfCliente As Global.System.Data.DataColumn
        
        Private columnNascimentoCliente As Global.System.Data.DataColumn
        
        Private columnFiliacaoCliente As Global.System.Data.DataColumn
        
        Private columnProfissaoCliente As Global.System.Data.DataColumn
        
        Private columnFantasiaApelidoCliente As Global.System.Data.DataColumn
        
        Private columnUlTvendaCliente As Global.System.Data.DataColumn
        
        Private columnInativoCliente As Global.System.Data.DataColumn
        
        Private columnRdMensalCliente As Global.System.Data.DataColumn
        
        Private columnEmpresaCliente As Global.System.Data.DataColumn
        
        Private columnDataCobrancaCliente As Global.System.Data.DataColumn
        
        Private columnComplementoCliente As Global.System.Data.DataColumn
        
        Private columnCodRegimeTribCliente As Global.System.Data.DataColumn
        
        Private columnRegimeTributarioCliente As Global.System.Data.DataColumn
        
        Private columnCelularCliente As Global.System.Data.DataColumn
        
        Private columnCodMunicipioCliente As Global.System.Data.DataColumn
        
        Private columnNumeroCliente As Global.System.Data.DataColumn
        
        Private columnTipoPrecoCliente As Global.System.Data.DataColumn
        
        Private columnCodPaisCliente As Global.System.Data.DataColumn
        
        Private columnMatriculaConvenioCliente As Global.System.Data.DataColumn
        
        Private columnTipoDocCliente As Global.System.Data.DataColumn
        
        Private columnDataUltFaturaCliente As Global.System.Data.DataColumn
        
        Private columnLimiteCliente As Global.System.Data.DataColumn
        
        Private columnSaldoLimite As Global.System.Data.DataColumn
        
        Private columnReceberCliente As Global.System.Data.DataColumn
        
        Private columnRecebidasCliente As Global.System.Data.DataColumn
        
        Private columnVencidasCliente As Global.System.Data.DataColumn
        
        Private columnUltimaVendaCliente As Global.System.Data.DataColumn
        
        Private columnDiaPagamentoCliente As Global.System.Data.DataColumn
        
        Private columnTipoPrazoCliente As Global.System.Data.DataColumn
        
        Private columnCaixaCliente As Global.System.Data.DataColumn
        
        Private columnUsuarioCliente As Global.System.Data.DataColumn
        
        Private columnDividaCliente As Global.System.Data.DataColumn
        
        Private columnJurosCliente As Global.System.Data.DataColumn
        
        Private columnApagarCliente As Global.System.Data.DataColumn
        
        Private columnRecebimentoEmCliente As Global.System.Data.DataColumn
        
        Private columnEmitirReciboCliente As Global.System.Data.DataColumn
        
        Private columnBancoCliente As Global.System.Data.DataColumn
        
        Private columnAgenciaCliente As Global.System.Data.DataColumn
        
        Private columnContaCliente As Global.System.Data.DataColumn
        
        Private columnnChequeCliente As Global.System.Data.DataColumn
        
        Private columnEmitenteCliente As Global.System.Data.DataColumn
        
        Private columnDepositoCliente As Global.System.Data.DataColumn
        
        Private columnDevolucao1Cliente As Global.System.Data.DataColumn
        
        Private columnDevolucao2Cliente As Global.System.Data.DataColumn
        
        Private columnRepresentacaoCliente As Global.System.Data.DataColumn
        
        Private columnImagemCliente As Global.System.Data.DataColumn
        
        Private columnLiberadoCliente As Global.System.Data.DataColumn
        
        Private columnBloqueadoPorAtrazoCliente As Global.System.Data.DataColumn
        
        Private columnBloqueadoPorAnalizeDeCreditoCliente As Global.System.Data.DataColumn
        
        Private columnBloqueadoPorCriterioDaGerenciaCliente As Global.System.Data.DataColumn
        
        Private columnDiasPagMensalCliente As Global.System.Data.DataColumn
        
        Private columnDiasPagVencimentoCliente As Global.System.Data.DataColumn
        
        Private columnCaminhoDaImagemCliente As Global.System.Data.DataColumn
        
        Private columnConjugueSocioCliente As Global.System.Data.DataColumn
        
        Private columnPedidoVendaCliente As Global.System.Data.DataColumn
        
        Private columnContratoFichaCliente As Global.System.Data.DataColumn
        
        Private columnValorVencidoCliente As Global.System.Data.DataColumn
        
        Private columnMarcCliente As Global.System.Data.DataColumn
        
        Private columnIdEmpresaCliente As Global.System.Data.DataColumn
        
        Private columnNomeCliente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_CLIENTE"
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
        Public ReadOnly Property ControleClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnderecoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnderecoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BairroClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBairroCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CidadeClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCidadeCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EstadoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CepClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCepCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelefoneClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefoneCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefBanClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefBanCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataCadastroClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCadastroCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VendedorClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ObsClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property eMailClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumCartaoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCartaoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidadeClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidadeCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CGCClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGCCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimiteCredClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimiteCredCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContatoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InscricaoEstadClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInscricaoEstadCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AtividadeClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAtividadeCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaxClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FisicaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFisicaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JuridicaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuridicaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdentidadeClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentidadeCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpfClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpfCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NascimentoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNascimentoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FiliacaoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiliacaoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProfissaoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfissaoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FantasiaApelidoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFantasiaApelidoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UlTvendaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlTvendaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InativoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInativoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RdMensalClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRdMensalCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmpresaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataCobrancaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCobrancaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplementoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplementoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodRegimeTribClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodRegimeTribCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegimeTributarioClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimeTributarioCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CelularClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelularCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodMunicipioClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodMunicipioCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoPrecoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPrecoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodPaisClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPaisCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MatriculaConvenioClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatriculaConvenioCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoDocClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataUltFaturaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataUltFaturaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimiteClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimiteCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoLimiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoLimite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReceberClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceberCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecebidasClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecebidasCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VencidasClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVencidasCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UltimaVendaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimaVendaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiaPagamentoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaPagamentoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoPrazoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPrazoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaixaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaixaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UsuarioClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DividaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDividaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JurosClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJurosCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApagarClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApagarCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecebimentoEmClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecebimentoEmCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmitirReciboClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmitirReciboCliente
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CLIENTERowChanging As TAB_CLIENTERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CLIENTERowChanged As TAB_CLIENTERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CLIENTERowDeleting As TAB_CLIENTERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CLIENTERowDeleted As TAB_CLIENTERowChangeEventHandler
        
    End Class
    
End Class
