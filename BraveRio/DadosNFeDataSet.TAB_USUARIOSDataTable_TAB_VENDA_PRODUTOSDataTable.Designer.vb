Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_USUARIOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_USUARIOSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_USUARIOSDataTable = CType(MyBase.Clone,TAB_USUARIOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_USUARIOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleUsuario = MyBase.Columns("ControleUsuario")
            Me.columnNivel = MyBase.Columns("Nivel")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnSenha = MyBase.Columns("Senha")
            Me.columnImagem = MyBase.Columns("Imagem")
            Me.columnDataAcessoUlt = MyBase.Columns("DataAcessoUlt")
            Me.columnHoraAcessoUlt = MyBase.Columns("HoraAcessoUlt")
            Me.columnAcessoEmpresa = MyBase.Columns("AcessoEmpresa")
            Me.columnAcessoFornecedor = MyBase.Columns("AcessoFornecedor")
            Me.columnAcessoClientes = MyBase.Columns("AcessoClientes")
            Me.columnAcessoCompras = MyBase.Columns("AcessoCompras")
            Me.columnAcessoEstoque = MyBase.Columns("AcessoEstoque")
            Me.columnAcessoVendas = MyBase.Columns("AcessoVendas")
            Me.columnAcessoReceber = MyBase.Columns("AcessoReceber")
            Me.columnAcessoPagar = MyBase.Columns("AcessoPagar")
            Me.columnAcessoConfig = MyBase.Columns("AcessoConfig")
            Me.columnAcessoLogin = MyBase.Columns("AcessoLogin")
            Me.columnAcessoCaixa = MyBase.Columns("AcessoCaixa")
            Me.columnAcessoWeb = MyBase.Columns("AcessoWeb")
            Me.columnAcessoAjuda = MyBase.Columns("AcessoAjuda")
            Me.columnAcessoSair = MyBase.Columns("AcessoSair")
            Me.columnAcessoAtualizarSistema = MyBase.Columns("AcessoAtualizarSistema")
            Me.columnAcessoLogAcessos = MyBase.Columns("AcessoLogAcessos")
            Me.columnAcessoCadVendedores = MyBase.Columns("AcessoCadVendedores")
            Me.columnMarcarTodos = MyBase.Columns("MarcarTodos")
            Me.columnDesmarcarTodos = MyBase.Columns("DesmarcarTodos")
            Me.columnCaixaUsuario = MyBase.Columns("CaixaUsuario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleUsuario = New Global.System.Data.DataColumn("ControleUsuario", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleUsuario)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnSenha = New Global.System.Data.DataColumn("Senha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSenha)
            Me.columnImagem = New Global.System.Data.DataColumn("Imagem", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagem)
            Me.columnDataAcessoUlt = New Global.System.Data.DataColumn("DataAcessoUlt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataAcessoUlt)
            Me.columnHoraAcessoUlt = New Global.System.Data.DataColumn("HoraAcessoUlt", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraAcessoUlt)
            Me.columnAcessoEmpresa = New Global.System.Data.DataColumn("AcessoEmpresa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoEmpresa)
            Me.columnAcessoFornecedor = New Global.System.Data.DataColumn("AcessoFornecedor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoFornecedor)
            Me.columnAcessoClientes = New Global.System.Data.DataColumn("AcessoClientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoClientes)
            Me.columnAcessoCompras = New Global.System.Data.DataColumn("AcessoCompras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoCompras)
            Me.columnAcessoEstoque = New Global.System.Data.DataColumn("AcessoEstoque", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoEstoque)
            Me.columnAcessoVendas = New Global.System.Data.DataColumn("AcessoVendas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoVendas)
            Me.columnAcessoReceber = New Global.System.Data.DataColumn("AcessoReceber", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoReceber)
            Me.columnAcessoPagar = New Global.System.Data.DataColumn("AcessoPagar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoPagar)
            Me.columnAcessoConfig = New Global.System.Data.DataColumn("AcessoConfig", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoConfig)
            Me.columnAcessoLogin = New Global.System.Data.DataColumn("AcessoLogin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoLogin)
            Me.columnAcessoCaixa = New Global.System.Data.DataColumn("AcessoCaixa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoCaixa)
            Me.columnAcessoWeb = New Global.System.Data.DataColumn("AcessoWeb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoWeb)
            Me.columnAcessoAjuda = New Global.System.Data.DataColumn("AcessoAjuda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoAjuda)
            Me.columnAcessoSair = New Global.System.Data.DataColumn("AcessoSair", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoSair)
            Me.columnAcessoAtualizarSistema = New Global.System.Data.DataColumn("AcessoAtualizarSistema", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoAtualizarSistema)
            Me.columnAcessoLogAcessos = New Global.System.Data.DataColumn("AcessoLogAcessos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoLogAcessos)
            Me.columnAcessoCadVendedores = New Global.System.Data.DataColumn("AcessoCadVendedores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcessoCadVendedores)
            Me.columnMarcarTodos = New Global.System.Data.DataColumn("MarcarTodos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcarTodos)
            Me.columnDesmarcarTodos = New Global.System.Data.DataColumn("DesmarcarTodos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesmarcarTodos)
            Me.columnCaixaUsuario = New Global.System.Data.DataColumn("CaixaUsuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixaUsuario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleUsuario}, true))
            Me.columnControleUsuario.AutoIncrement = true
            Me.columnControleUsuario.AutoIncrementSeed = -1
            Me.columnControleUsuario.AutoIncrementStep = -1
            Me.columnControleUsuario.AllowDBNull = false
            Me.columnControleUsuario.ReadOnly = true
            Me.columnControleUsuario.Unique = true
            Me.columnUsuario.MaxLength = 50
            Me.columnSenha.MaxLength = 50
            Me.columnCaixaUsuario.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_USUARIOSRow() As TAB_USUARIOSRow
            Return CType(Me.NewRow,TAB_USUARIOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_USUARIOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_USUARIOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAB_USUARIOSRowChanged(Me, New TAB_USUARIOSRowChangeEvent(CType(e.Row,TAB_USUARIOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TAB_USUARIOSRowChanging(Me, New TAB_USUARIOSRowChangeEvent(CType(e.Row,TAB_USUARIOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TAB_USUARIOSRowDeleted(Me, New TAB_USUARIOSRowChangeEvent(CType(e.Row,TAB_USUARIOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TAB_USUARIOSRowDeleting(Me, New TAB_USUARIOSRowChangeEvent(CType(e.Row,TAB_USUARIOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_USUARIOSRow(ByVal row As TAB_USUARIOSRow)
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
            attribute2.FixedValue = "TAB_USUARIOSDataTable"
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
    Partial Public Class TAB_VENDA_PRODUTOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDA_PRODUTOSRow)
        
        Private columnCodigoBarrasProd As Global.System.Data.DataColumn
        
        Private columnProdutoProd As Global.System.Data.DataColumn
        
        Private columnUNProd As Global.System.Data.DataColumn
        
        Private columnVendedorProd As Global.System.Data.DataColumn
        
        Private columnMarcaProd As Global.System.Data.DataColumn
        
        Private columnCorProd As Global.System.Data.DataColumn
        
        Private columnTamanhoProd As Global.System.Data.DataColumn
        
        Private columnPesoProd As Global.System.Data.DataColumn
        
        Private columnLocalizacaoProd As Global.System.Data.DataColumn
        
        Private columnQuantVarejoProd As Global.System.Data.DataColumn
        
        Private columnQuantDepositoProd As Global.System.Data.DataColumn
        
        Private columnDescPercentualItemProd As Global.System.Data.DataColumn
        
        Private columnTipoDeQuantidadeProd As Global.System.Data.DataColumn
        
        Private columnCasasDecimaisProd As Global.System.Data.DataColumn
        
        Private columnCaixaProd As Global.System.Data.DataColumn
        
        Private columnFormaPagProd As Global.System.Data.DataColumn
        
        Private columnUsuarioProd As Global.System.Data.DataColumn
        
        Private columnTipoPrazoProd As Global.System.Data.DataColumn
        
        Private columnStatusProd As Global.System.Data.DataColumn
        
        Private columnDataCancelProd As Global.System.Data.DataColumn
        
        Private columnTipoVendaProd As Global.System.Data.DataColumn
        
        Private columnnItemProd As Global.System.Data.DataColumn
        
        Private columnCodCliProd As Global.System.Data.DataColumn
        
        Private columnPreSaldoProd As Global.System.Data.DataColumn
        
        Private columnVolumesVendaProd As Global.System.Data.DataColumn
        
        Private columnPedidoVendaProduto As Global.System.Data.DataColumn
        
        Private columnControleProduto As Global.System.Data.DataColumn
        
        Private columnQuantidadeProd As Global.System.Data.DataColumn
        
        Private columnPrecoUntProd As Global.System.Data.DataColumn
        
        Private columnPrecoTotalProd As Global.System.Data.DataColumn
        
        Private columnDescontoProd As Global.System.Data.DataColumn
        
        Private columnDataProd As Global.System.Data.DataColumn
        
        Private columnAliquotaProd As Global.System.Data.DataColumn
        
        Private columnTributosProd As Global.System.Data.DataColumn
        
        Private columnImpostosProd As Global.System.Data.DataColumn
        
        Private columnQtdAtualEstoqueProd As Global.System.Data.DataColumn
        
        Private columnValorLiquidoProd As Global.System.Data.DataColumn
        
        Private columnCustoMedioEstoqueProd As Global.System.Data.DataColumn
        
        Private columnMargemMediaLucroEstoqueProd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_VENDA_PRODUTOS"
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
        Public ReadOnly Property CodigoBarrasProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoBarrasProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProdutoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdutoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VendedorProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarcaProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcaProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CorProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TamanhoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanhoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PesoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalizacaoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalizacaoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantVarejoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantVarejoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantDepositoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantDepositoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescPercentualItemProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescPercentualItemProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoDeQuantidadeProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeQuantidadeProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CasasDecimaisProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCasasDecimaisProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaixaProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaixaProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FormaPagProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UsuarioProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoPrazoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPrazoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataCancelProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCancelProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoVendaProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoVendaProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nItemProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItemProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodCliProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCliProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreSaldoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreSaldoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VolumesVendaProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVolumesVendaProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedidoVendaProdutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoVendaProduto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleProdutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleProduto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantidadeProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantidadeProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecoUntProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecoUntProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecoTotalProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecoTotalProd
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PRODUTOSRowChanging As TAB_VENDA_PRODUTOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PRODUTOSRowChanged As TAB_VENDA_PRODUTOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PRODUTOSRowDeleting As TAB_VENDA_PRODUTOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PRODUTOSRowDeleted As TAB_VENDA_PRODUTOSRowChangeEventHandler
        
    End Class
    
End Class
