Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDADataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_VENDARow(ByVal row As TAB_VENDARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_VENDARow( _
                    ByVal ComputadorVenda As String,  _
                    ByVal VendedorVenda As String,  _
                    ByVal ItemVenda As Integer,  _
                    ByVal DataVenda As Date,  _
                    ByVal NomeCliVenda As String,  _
                    ByVal CPFCNPJVenda As String,  _
                    ByVal EnderecoVenda As String,  _
                    ByVal BairroVenda As String,  _
                    ByVal CidadeVenda As String,  _
                    ByVal UFVenda As String,  _
                    ByVal TelefoneVenda As String,  _
                    ByVal DocRGVenda As String,  _
                    ByVal ObsVenda As String,  _
                    ByVal TipoVenda As String,  _
                    ByVal StatusVendaOrcPreVenda As String,  _
                    ByVal HoraVenda As System.TimeSpan,  _
                    ByVal ServicosVenda As Double,  _
                    ByVal AtendentesVenda As String,  _
                    ByVal VolumesVenda As Integer,  _
                    ByVal CaixaVenda As String,  _
                    ByVal UsuarioVenda As String,  _
                    ByVal ParcelasVendas As Integer,  _
                    ByVal FormasPagVenda As String,  _
                    ByVal ImpostosVenda As Double,  _
                    ByVal ImagemCliVenda() As Byte,  _
                    ByVal TipoDePrazoVenda As String,  _
                    ByVal ControleCaixa1Venda As Integer,  _
                    ByVal CodNomeCliVenda As String,  _
                    ByVal SubTotalVenda As Decimal,  _
                    ByVal DescontoVenda As Decimal,  _
                    ByVal AcrescimoVenda As Decimal,  _
                    ByVal TotalComDescVenda As Decimal,  _
                    ByVal AVistaVenda As Decimal,  _
                    ByVal ValorPagoVenda As Decimal,  _
                    ByVal APrazoVenda As Decimal,  _
                    ByVal TrocoVenda As Decimal,  _
                    ByVal ContratoFichaVenda As String,  _
                    ByVal TributosVenda As Decimal,  _
                    ByVal DescPercentualVenda As Decimal,  _
                    ByVal PercComissaoVenda As Decimal,  _
                    ByVal ValorComissaoVenda As Decimal,  _
                    ByVal ID_ChaveNFeVenda As String,  _
                    ByVal ModNFeVenda As String,  _
                    ByVal IndPagtoNFeVenda As String,  _
                    ByVal SerieNFeVenda As String,  _
                    ByVal NumNFeVenda As String,  _
                    ByVal TipoAmbNFeVenda As String,  _
                    ByVal nProtNFeVenda As String,  _
                    ByVal ImageQrCodeNFCeVenda() As Byte,  _
                    ByVal SeriePlacaVenda As String,  _
                    ByVal EquipamentoVeiculoVenda As String) As TAB_VENDARow
            Dim rowTAB_VENDARow As TAB_VENDARow = CType(Me.NewRow,TAB_VENDARow)
            Dim columnValuesArray() As Object = New Object() {ComputadorVenda, VendedorVenda, ItemVenda, DataVenda, NomeCliVenda, CPFCNPJVenda, EnderecoVenda, BairroVenda, CidadeVenda, UFVenda, TelefoneVenda, DocRGVenda, ObsVenda, TipoVenda, StatusVendaOrcPreVenda, HoraVenda, ServicosVenda, AtendentesVenda, VolumesVenda, CaixaVenda, UsuarioVenda, ParcelasVendas, FormasPagVenda, ImpostosVenda, ImagemCliVenda, TipoDePrazoVenda, ControleCaixa1Venda, Nothing, CodNomeCliVenda, SubTotalVenda, DescontoVenda, AcrescimoVenda, TotalComDescVenda, AVistaVenda, ValorPagoVenda, APrazoVenda, TrocoVenda, ContratoFichaVenda, TributosVenda, DescPercentualVenda, PercComissaoVenda, ValorComissaoVenda, ID_ChaveNFeVenda, ModNFeVenda, IndPagtoNFeVenda, SerieNFeVenda, NumNFeVenda, TipoAmbNFeVenda, nProtNFeVenda, ImageQrCodeNFCeVenda, SeriePlacaVenda, EquipamentoVeiculoVenda}
            rowTAB_VENDARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_VENDARow)
            Return rowTAB_VENDARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPedidoVenda(ByVal PedidoVenda As Integer) As TAB_VENDARow
            Return CType(Me.Rows.Find(New Object() {PedidoVenda}),TAB_VENDARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_VENDADataTable = CType(MyBase.Clone,TAB_VENDADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_VENDADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnComputadorVenda = MyBase.Columns("ComputadorVenda")
            Me.columnVendedorVenda = MyBase.Columns("VendedorVenda")
            Me.columnItemVenda = MyBase.Columns("ItemVenda")
            Me.columnDataVenda = MyBase.Columns("DataVenda")
            Me.columnNomeCliVenda = MyBase.Columns("NomeCliVenda")
            Me.columnCPFCNPJVenda = MyBase.Columns("CPFCNPJVenda")
            Me.columnEnderecoVenda = MyBase.Columns("EnderecoVenda")
            Me.columnBairroVenda = MyBase.Columns("BairroVenda")
            Me.columnCidadeVenda = MyBase.Columns("CidadeVenda")
            Me.columnUFVenda = MyBase.Columns("UFVenda")
            Me.columnTelefoneVenda = MyBase.Columns("TelefoneVenda")
            Me.columnDocRGVenda = MyBase.Columns("DocRGVenda")
            Me.columnObsVenda = MyBase.Columns("ObsVenda")
            Me.columnTipoVenda = MyBase.Columns("TipoVenda")
            Me.columnStatusVendaOrcPreVenda = MyBase.Columns("StatusVendaOrcPreVenda")
            Me.columnHoraVenda = MyBase.Columns("HoraVenda")
            Me.columnServicosVenda = MyBase.Columns("ServicosVenda")
            Me.columnAtendentesVenda = MyBase.Columns("AtendentesVenda")
            Me.columnVolumesVenda = MyBase.Columns("VolumesVenda")
            Me.columnCaixaVenda = MyBase.Columns("CaixaVenda")
            Me.columnUsuarioVenda = MyBase.Columns("UsuarioVenda")
            Me.columnParcelasVendas = MyBase.Columns("ParcelasVendas")
            Me.columnFormasPagVenda = MyBase.Columns("FormasPagVenda")
            Me.columnImpostosVenda = MyBase.Columns("ImpostosVenda")
            Me.columnImagemCliVenda = MyBase.Columns("ImagemCliVenda")
            Me.columnTipoDePrazoVenda = MyBase.Columns("TipoDePrazoVenda")
            Me.columnControleCaixa1Venda = MyBase.Columns("ControleCaixa1Venda")
            Me.columnPedidoVenda = MyBase.Columns("PedidoVenda")
            Me.columnCodNomeCliVenda = MyBase.Columns("CodNomeCliVenda")
            Me.columnSubTotalVenda = MyBase.Columns("SubTotalVenda")
            Me.columnDescontoVenda = MyBase.Columns("DescontoVenda")
            Me.columnAcrescimoVenda = MyBase.Columns("AcrescimoVenda")
            Me.columnTotalComDescVenda = MyBase.Columns("TotalComDescVenda")
            Me.columnAVistaVenda = MyBase.Columns("AVistaVenda")
            Me.columnValorPagoVenda = MyBase.Columns("ValorPagoVenda")
            Me.columnAPrazoVenda = MyBase.Columns("APrazoVenda")
            Me.columnTrocoVenda = MyBase.Columns("TrocoVenda")
            Me.columnContratoFichaVenda = MyBase.Columns("ContratoFichaVenda")
            Me.columnTributosVenda = MyBase.Columns("TributosVenda")
            Me.columnDescPercentualVenda = MyBase.Columns("DescPercentualVenda")
            Me.columnPercComissaoVenda = MyBase.Columns("PercComissaoVenda")
            Me.columnValorComissaoVenda = MyBase.Columns("ValorComissaoVenda")
            Me.columnID_ChaveNFeVenda = MyBase.Columns("ID_ChaveNFeVenda")
            Me.columnModNFeVenda = MyBase.Columns("ModNFeVenda")
            Me.columnIndPagtoNFeVenda = MyBase.Columns("IndPagtoNFeVenda")
            Me.columnSerieNFeVenda = MyBase.Columns("SerieNFeVenda")
            Me.columnNumNFeVenda = MyBase.Columns("NumNFeVenda")
            Me.columnTipoAmbNFeVenda = MyBase.Columns("TipoAmbNFeVenda")
            Me.columnnProtNFeVenda = MyBase.Columns("nProtNFeVenda")
            Me.columnImageQrCodeNFCeVenda = MyBase.Columns("ImageQrCodeNFCeVenda")
            Me.columnSeriePlacaVenda = MyBase.Columns("SeriePlacaVenda")
            Me.columnEquipamentoVeiculoVenda = MyBase.Columns("EquipamentoVeiculoVenda")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnComputadorVenda = New Global.System.Data.DataColumn("ComputadorVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputadorVenda)
            Me.columnVendedorVenda = New Global.System.Data.DataColumn("VendedorVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorVenda)
            Me.columnItemVenda = New Global.System.Data.DataColumn("ItemVenda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemVenda)
            Me.columnDataVenda = New Global.System.Data.DataColumn("DataVenda", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataVenda)
            Me.columnNomeCliVenda = New Global.System.Data.DataColumn("NomeCliVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeCliVenda)
            Me.columnCPFCNPJVenda = New Global.System.Data.DataColumn("CPFCNPJVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPFCNPJVenda)
            Me.columnEnderecoVenda = New Global.System.Data.DataColumn("EnderecoVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnderecoVenda)
            Me.columnBairroVenda = New Global.System.Data.DataColumn("BairroVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairroVenda)
            Me.columnCidadeVenda = New Global.System.Data.DataColumn("CidadeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidadeVenda)
            Me.columnUFVenda = New Global.System.Data.DataColumn("UFVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFVenda)
            Me.columnTelefoneVenda = New Global.System.Data.DataColumn("TelefoneVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefoneVenda)
            Me.columnDocRGVenda = New Global.System.Data.DataColumn("DocRGVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocRGVenda)
            Me.columnObsVenda = New Global.System.Data.DataColumn("ObsVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsVenda)
            Me.columnTipoVenda = New Global.System.Data.DataColumn("TipoVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoVenda)
            Me.columnStatusVendaOrcPreVenda = New Global.System.Data.DataColumn("StatusVendaOrcPreVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusVendaOrcPreVenda)
            Me.columnHoraVenda = New Global.System.Data.DataColumn("HoraVenda", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraVenda)
            Me.columnServicosVenda = New Global.System.Data.DataColumn("ServicosVenda", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicosVenda)
            Me.columnAtendentesVenda = New Global.System.Data.DataColumn("AtendentesVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAtendentesVenda)
            Me.columnVolumesVenda = New Global.System.Data.DataColumn("VolumesVenda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolumesVenda)
            Me.columnCaixaVenda = New Global.System.Data.DataColumn("CaixaVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixaVenda)
            Me.columnUsuarioVenda = New Global.System.Data.DataColumn("UsuarioVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioVenda)
            Me.columnParcelasVendas = New Global.System.Data.DataColumn("ParcelasVendas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelasVendas)
            Me.columnFormasPagVenda = New Global.System.Data.DataColumn("FormasPagVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormasPagVenda)
            Me.columnImpostosVenda = New Global.System.Data.DataColumn("ImpostosVenda", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostosVenda)
            Me.columnImagemCliVenda = New Global.System.Data.DataColumn("ImagemCliVenda", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagemCliVenda)
            Me.columnTipoDePrazoVenda = New Global.System.Data.DataColumn("TipoDePrazoVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDePrazoVenda)
            Me.columnControleCaixa1Venda = New Global.System.Data.DataColumn("ControleCaixa1Venda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleCaixa1Venda)
            Me.columnPedidoVenda = New Global.System.Data.DataColumn("PedidoVenda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoVenda)
            Me.columnCodNomeCliVenda = New Global.System.Data.DataColumn("CodNomeCliVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodNomeCliVenda)
            Me.columnSubTotalVenda = New Global.System.Data.DataColumn("SubTotalVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotalVenda)
            Me.columnDescontoVenda = New Global.System.Data.DataColumn("DescontoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoVenda)
            Me.columnAcrescimoVenda = New Global.System.Data.DataColumn("AcrescimoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcrescimoVenda)
            Me.columnTotalComDescVenda = New Global.System.Data.DataColumn("TotalComDescVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalComDescVenda)
            Me.columnAVistaVenda = New Global.System.Data.DataColumn("AVistaVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVistaVenda)
            Me.columnValorPagoVenda = New Global.System.Data.DataColumn("ValorPagoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorPagoVenda)
            Me.columnAPrazoVenda = New Global.System.Data.DataColumn("APrazoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPrazoVenda)
            Me.columnTrocoVenda = New Global.System.Data.DataColumn("TrocoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrocoVenda)
            Me.columnContratoFichaVenda = New Global.System.Data.DataColumn("ContratoFichaVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContratoFichaVenda)
            Me.columnTributosVenda = New Global.System.Data.DataColumn("TributosVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTributosVenda)
            Me.columnDescPercentualVenda = New Global.System.Data.DataColumn("DescPercentualVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescPercentualVenda)
            Me.columnPercComissaoVenda = New Global.System.Data.DataColumn("PercComissaoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercComissaoVenda)
            Me.columnValorComissaoVenda = New Global.System.Data.DataColumn("ValorComissaoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorComissaoVenda)
            Me.columnID_ChaveNFeVenda = New Global.System.Data.DataColumn("ID_ChaveNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ChaveNFeVenda)
            Me.columnModNFeVenda = New Global.System.Data.DataColumn("ModNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModNFeVenda)
            Me.columnIndPagtoNFeVenda = New Global.System.Data.DataColumn("IndPagtoNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndPagtoNFeVenda)
            Me.columnSerieNFeVenda = New Global.System.Data.DataColumn("SerieNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieNFeVenda)
            Me.columnNumNFeVenda = New Global.System.Data.DataColumn("NumNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumNFeVenda)
            Me.columnTipoAmbNFeVenda = New Global.System.Data.DataColumn("TipoAmbNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAmbNFeVenda)
            Me.columnnProtNFeVenda = New Global.System.Data.DataColumn("nProtNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnProtNFeVenda)
            Me.columnImageQrCodeNFCeVenda = New Global.System.Data.DataColumn("ImageQrCodeNFCeVenda", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageQrCodeNFCeVenda)
            Me.columnSeriePlacaVenda = New Global.System.Data.DataColumn("SeriePlacaVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeriePlacaVenda)
            Me.columnEquipamentoVeiculoVenda = New Global.System.Data.DataColumn("EquipamentoVeiculoVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipamentoVeiculoVenda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPedidoVenda}, true))
            Me.columnComputadorVenda.MaxLength = 100
            Me.columnVendedorVenda.MaxLength = 100
            Me.columnNomeCliVenda.MaxLength = 100
            Me.columnCPFCNPJVenda.MaxLength = 100
            Me.columnEnderecoVenda.MaxLength = 100
            Me.columnBairroVenda.MaxLength = 100
            Me.columnCidadeVenda.MaxLength = 100
            Me.columnUFVenda.MaxLength = 100
            Me.columnTelefoneVenda.MaxLength = 50
            Me.columnDocRGVenda.MaxLength = 50
            Me.columnObsVenda.MaxLength = 50
            Me.columnTipoVenda.MaxLength = 50
            Me.columnStatusVendaOrcPreVenda.MaxLength = 50
            Me.columnAtendentesVenda.MaxLength = 50
            Me.columnCaixaVenda.MaxLength = 50
            Me.columnUsuarioVenda.MaxLength = 50
            Me.columnFormasPagVenda.MaxLength = 50
            Me.columnTipoDePrazoVenda.MaxLength = 50
            Me.columnPedidoVenda.AutoIncrement = true
            Me.columnPedidoVenda.AutoIncrementSeed = -1
            Me.columnPedidoVenda.AutoIncrementStep = -1
            Me.columnPedidoVenda.AllowDBNull = false
            Me.columnPedidoVenda.ReadOnly = true
            Me.columnPedidoVenda.Unique = true
            Me.columnCodNomeCliVenda.MaxLength = 50
            Me.columnContratoFichaVenda.MaxLength = 20
            Me.columnID_ChaveNFeVenda.MaxLength = 50
            Me.columnModNFeVenda.MaxLength = 2
            Me.columnIndPagtoNFeVenda.MaxLength = 50
            Me.columnSerieNFeVenda.MaxLength = 2
            Me.columnNumNFeVenda.MaxLength = 2
            Me.columnTipoAmbNFeVenda.MaxLength = 50
            Me.columnnProtNFeVenda.MaxLength = 200
            Me.columnSeriePlacaVenda.MaxLength = 200
            Me.columnEquipamentoVeiculoVenda.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_VENDARow() As TAB_VENDARow
            Return CType(Me.NewRow,TAB_VENDARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_VENDARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_VENDARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAB_VENDARowChanged(Me, New TAB_VENDARowChangeEvent(CType(e.Row,TAB_VENDARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TAB_VENDARowChanging(Me, New TAB_VENDARowChangeEvent(CType(e.Row,TAB_VENDARow), e.Action))
        End Sub
        
    End Class
    
End Class
