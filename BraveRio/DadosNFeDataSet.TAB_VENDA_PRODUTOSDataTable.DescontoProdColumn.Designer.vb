Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDA_PRODUTOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDA_PRODUTOSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AliquotaProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquotaProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TributosProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTributosProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImpostosProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpostosProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdAtualEstoqueProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdAtualEstoqueProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorLiquidoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorLiquidoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustoMedioEstoqueProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustoMedioEstoqueProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MargemMediaLucroEstoqueProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargemMediaLucroEstoqueProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_VENDA_PRODUTOSRow
            Get
                Return CType(Me.Rows(index),TAB_VENDA_PRODUTOSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_VENDA_PRODUTOSRow(ByVal row As TAB_VENDA_PRODUTOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_VENDA_PRODUTOSRow( _
                    ByVal CodigoBarrasProd As String,  _
                    ByVal ProdutoProd As String,  _
                    ByVal UNProd As String,  _
                    ByVal VendedorProd As String,  _
                    ByVal MarcaProd As String,  _
                    ByVal CorProd As String,  _
                    ByVal TamanhoProd As String,  _
                    ByVal PesoProd As String,  _
                    ByVal LocalizacaoProd As String,  _
                    ByVal QuantVarejoProd As Double,  _
                    ByVal QuantDepositoProd As Double,  _
                    ByVal DescPercentualItemProd As Double,  _
                    ByVal TipoDeQuantidadeProd As String,  _
                    ByVal CasasDecimaisProd As Integer,  _
                    ByVal CaixaProd As String,  _
                    ByVal FormaPagProd As String,  _
                    ByVal UsuarioProd As String,  _
                    ByVal TipoPrazoProd As String,  _
                    ByVal StatusProd As String,  _
                    ByVal DataCancelProd As Date,  _
                    ByVal TipoVendaProd As String,  _
                    ByVal nItemProd As Integer,  _
                    ByVal CodCliProd As String,  _
                    ByVal PreSaldoProd As Double,  _
                    ByVal VolumesVendaProd As Double,  _
                    ByVal parentTAB_VENDARowByTAB_VENDA_TAB_VENDA_PRODUTOS As TAB_VENDARow,  _
                    ByVal QuantidadeProd As Double,  _
                    ByVal PrecoUntProd As Decimal,  _
                    ByVal PrecoTotalProd As Decimal,  _
                    ByVal DescontoProd As Decimal,  _
                    ByVal DataProd As Date,  _
                    ByVal AliquotaProd As Double,  _
                    ByVal TributosProd As Decimal,  _
                    ByVal ImpostosProd As Decimal,  _
                    ByVal QtdAtualEstoqueProd As Decimal,  _
                    ByVal ValorLiquidoProd As Decimal,  _
                    ByVal CustoMedioEstoqueProd As Decimal,  _
                    ByVal MargemMediaLucroEstoqueProd As Decimal) As TAB_VENDA_PRODUTOSRow
            Dim rowTAB_VENDA_PRODUTOSRow As TAB_VENDA_PRODUTOSRow = CType(Me.NewRow,TAB_VENDA_PRODUTOSRow)
            Dim columnValuesArray() As Object = New Object() {CodigoBarrasProd, ProdutoProd, UNProd, VendedorProd, MarcaProd, CorProd, TamanhoProd, PesoProd, LocalizacaoProd, QuantVarejoProd, QuantDepositoProd, DescPercentualItemProd, TipoDeQuantidadeProd, CasasDecimaisProd, CaixaProd, FormaPagProd, UsuarioProd, TipoPrazoProd, StatusProd, DataCancelProd, TipoVendaProd, nItemProd, CodCliProd, PreSaldoProd, VolumesVendaProd, Nothing, Nothing, QuantidadeProd, PrecoUntProd, PrecoTotalProd, DescontoProd, DataProd, AliquotaProd, TributosProd, ImpostosProd, QtdAtualEstoqueProd, ValorLiquidoProd, CustoMedioEstoqueProd, MargemMediaLucroEstoqueProd}
            If (Not (parentTAB_VENDARowByTAB_VENDA_TAB_VENDA_PRODUTOS) Is Nothing) Then
                columnValuesArray(25) = parentTAB_VENDARowByTAB_VENDA_TAB_VENDA_PRODUTOS(27)
            End If
            rowTAB_VENDA_PRODUTOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_VENDA_PRODUTOSRow)
            Return rowTAB_VENDA_PRODUTOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleProduto(ByVal ControleProduto As Integer) As TAB_VENDA_PRODUTOSRow
            Return CType(Me.Rows.Find(New Object() {ControleProduto}),TAB_VENDA_PRODUTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_VENDA_PRODUTOSDataTable = CType(MyBase.Clone,TAB_VENDA_PRODUTOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_VENDA_PRODUTOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigoBarrasProd = MyBase.Columns("CodigoBarrasProd")
            Me.columnProdutoProd = MyBase.Columns("ProdutoProd")
            Me.columnUNProd = MyBase.Columns("UNProd")
            Me.columnVendedorProd = MyBase.Columns("VendedorProd")
            Me.columnMarcaProd = MyBase.Columns("MarcaProd")
            Me.columnCorProd = MyBase.Columns("CorProd")
            Me.columnTamanhoProd = MyBase.Columns("TamanhoProd")
            Me.columnPesoProd = MyBase.Columns("PesoProd")
            Me.columnLocalizacaoProd = MyBase.Columns("LocalizacaoProd")
            Me.columnQuantVarejoProd = MyBase.Columns("QuantVarejoProd")
            Me.columnQuantDepositoProd = MyBase.Columns("QuantDepositoProd")
            Me.columnDescPercentualItemProd = MyBase.Columns("DescPercentualItemProd")
            Me.columnTipoDeQuantidadeProd = MyBase.Columns("TipoDeQuantidadeProd")
            Me.columnCasasDecimaisProd = MyBase.Columns("CasasDecimaisProd")
            Me.columnCaixaProd = MyBase.Columns("CaixaProd")
            Me.columnFormaPagProd = MyBase.Columns("FormaPagProd")
            Me.columnUsuarioProd = MyBase.Columns("UsuarioProd")
            Me.columnTipoPrazoProd = MyBase.Columns("TipoPrazoProd")
            Me.columnStatusProd = MyBase.Columns("StatusProd")
            Me.columnDataCancelProd = MyBase.Columns("DataCancelProd")
            Me.columnTipoVendaProd = MyBase.Columns("TipoVendaProd")
            Me.columnnItemProd = MyBase.Columns("nItemProd")
            Me.columnCodCliProd = MyBase.Columns("CodCliProd")
            Me.columnPreSaldoProd = MyBase.Columns("PreSaldoProd")
            Me.columnVolumesVendaProd = MyBase.Columns("VolumesVendaProd")
            Me.columnPedidoVendaProduto = MyBase.Columns("PedidoVendaProduto")
            Me.columnControleProduto = MyBase.Columns("ControleProduto")
            Me.columnQuantidadeProd = MyBase.Columns("QuantidadeProd")
            Me.columnPrecoUntProd = MyBase.Columns("PrecoUntProd")
            Me.columnPrecoTotalProd = MyBase.Columns("PrecoTotalProd")
            Me.columnDescontoProd = MyBase.Columns("DescontoProd")
            Me.columnDataProd = MyBase.Columns("DataProd")
            Me.columnAliquotaProd = MyBase.Columns("AliquotaProd")
            Me.columnTributosProd = MyBase.Columns("TributosProd")
            Me.columnImpostosProd = MyBase.Columns("ImpostosProd")
            Me.columnQtdAtualEstoqueProd = MyBase.Columns("QtdAtualEstoqueProd")
            Me.columnValorLiquidoProd = MyBase.Columns("ValorLiquidoProd")
            Me.columnCustoMedioEstoqueProd = MyBase.Columns("CustoMedioEstoqueProd")
            Me.columnMargemMediaLucroEstoqueProd = MyBase.Columns("MargemMediaLucroEstoqueProd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigoBarrasProd = New Global.System.Data.DataColumn("CodigoBarrasProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBarrasProd)
            Me.columnProdutoProd = New Global.System.Data.DataColumn("ProdutoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdutoProd)
            Me.columnUNProd = New Global.System.Data.DataColumn("UNProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNProd)
            Me.columnVendedorProd = New Global.System.Data.DataColumn("VendedorProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorProd)
            Me.columnMarcaProd = New Global.System.Data.DataColumn("MarcaProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcaProd)
            Me.columnCorProd = New Global.System.Data.DataColumn("CorProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorProd)
            Me.columnTamanhoProd = New Global.System.Data.DataColumn("TamanhoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanhoProd)
            Me.columnPesoProd = New Global.System.Data.DataColumn("PesoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoProd)
            Me.columnLocalizacaoProd = New Global.System.Data.DataColumn("LocalizacaoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalizacaoProd)
            Me.columnQuantVarejoProd = New Global.System.Data.DataColumn("QuantVarejoProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantVarejoProd)
            Me.columnQuantDepositoProd = New Global.System.Data.DataColumn("QuantDepositoProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantDepositoProd)
            Me.columnDescPercentualItemProd = New Global.System.Data.DataColumn("DescPercentualItemProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescPercentualItemProd)
            Me.columnTipoDeQuantidadeProd = New Global.System.Data.DataColumn("TipoDeQuantidadeProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeQuantidadeProd)
            Me.columnCasasDecimaisProd = New Global.System.Data.DataColumn("CasasDecimaisProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCasasDecimaisProd)
            Me.columnCaixaProd = New Global.System.Data.DataColumn("CaixaProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixaProd)
            Me.columnFormaPagProd = New Global.System.Data.DataColumn("FormaPagProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagProd)
            Me.columnUsuarioProd = New Global.System.Data.DataColumn("UsuarioProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioProd)
            Me.columnTipoPrazoProd = New Global.System.Data.DataColumn("TipoPrazoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrazoProd)
            Me.columnStatusProd = New Global.System.Data.DataColumn("StatusProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusProd)
            Me.columnDataCancelProd = New Global.System.Data.DataColumn("DataCancelProd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCancelProd)
            Me.columnTipoVendaProd = New Global.System.Data.DataColumn("TipoVendaProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoVendaProd)
            Me.columnnItemProd = New Global.System.Data.DataColumn("nItemProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItemProd)
            Me.columnCodCliProd = New Global.System.Data.DataColumn("CodCliProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCliProd)
            Me.columnPreSaldoProd = New Global.System.Data.DataColumn("PreSaldoProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreSaldoProd)
            Me.columnVolumesVendaProd = New Global.System.Data.DataColumn("VolumesVendaProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolumesVendaProd)
            Me.columnPedidoVendaProduto = New Global.System.Data.DataColumn("PedidoVendaProduto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoVendaProduto)
            Me.columnControleProduto = New Global.System.Data.DataColumn("ControleProduto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleProduto)
            Me.columnQuantidadeProd = New Global.System.Data.DataColumn("QuantidadeProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantidadeProd)
            Me.columnPrecoUntProd = New Global.System.Data.DataColumn("PrecoUntProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecoUntProd)
            Me.columnPrecoTotalProd = New Global.System.Data.DataColumn("PrecoTotalProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecoTotalProd)
            Me.columnDescontoProd = New Global.System.Data.DataColumn("DescontoProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoProd)
            Me.columnDataProd = New Global.System.Data.DataColumn("DataProd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataProd)
            Me.columnAliquotaProd = New Global.System.Data.DataColumn("AliquotaProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliquotaProd)
            Me.columnTributosProd = New Global.System.Data.DataColumn("TributosProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTributosProd)
            Me.columnImpostosProd = New Global.System.Data.DataColumn("ImpostosProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostosProd)
            Me.columnQtdAtualEstoqueProd = New Global.System.Data.DataColumn("QtdAtualEstoqueProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtdAtualEstoqueProd)
            Me.columnValorLiquidoProd = New Global.System.Data.DataColumn("ValorLiquidoProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorLiquidoProd)
            Me.columnCustoMedioEstoqueProd = New Global.System.Data.DataColumn("CustoMedioEstoqueProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustoMedioEstoqueProd)
            Me.columnMargemMediaLucroEstoqueProd = New Global.System.Data.DataColumn("MargemMediaLucroEstoqueProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargemMediaLucroEstoqueProd)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleProduto}, true))
            Me.columnCodigoBarrasProd.MaxLength = 100
            Me.columnProdutoProd.MaxLength = 100
            Me.columnUNProd.MaxLength = 8
            Me.columnVendedorProd.MaxLength = 100
            Me.columnMarcaProd.MaxLength = 100
            Me.columnCorProd.MaxLength = 100
            Me.columnTamanhoProd.MaxLength = 100
            Me.columnPesoProd.MaxLength = 100
            Me.columnLocalizacaoProd.MaxLength = 100
            Me.columnTipoDeQuantidadeProd.MaxLength = 50
            Me.columnCaixaProd.MaxLength = 50
            Me.columnFormaPagProd.MaxLength = 50
            Me.columnUsuarioProd.MaxLength = 50
            Me.columnTipoPrazoProd.MaxLength = 50
            Me.columnStatusProd.MaxLength = 50
            Me.columnTipoVendaProd.MaxLength = 50
            Me.columnCodCliProd.MaxLength = 50
            Me.columnControleProduto.AutoIncrement = true
            Me.columnControleProduto.AutoIncrementSeed = -1
            Me.columnControleProduto.AutoIncrementStep = -1
            Me.columnControleProduto.AllowDBNull = false
            Me.columnControleProduto.ReadOnly = true
            Me.columnControleProduto.Unique = true
            Me.columnQuantidadeProd.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_VENDA_PRODUTOSRow() As TAB_VENDA_PRODUTOSRow
            Return CType(Me.NewRow,TAB_VENDA_PRODUTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_VENDA_PRODUTOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_VENDA_PRODUTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAB_VENDA_PRODUTOSRowChanged(Me, New TAB_VENDA_PRODUTOSRowChangeEvent(CType(e.Row,TAB_VENDA_PRODUTOSRow), e.Action))
        End Sub
        
    End Class
    
End Class
