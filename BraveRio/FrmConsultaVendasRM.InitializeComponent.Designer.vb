Partial Class FrmConsultaVendasRM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ComputadorVendaLabel As System.Windows.Forms.Label
        Dim VendedorVendaLabel As System.Windows.Forms.Label
        Dim ItemVendaLabel As System.Windows.Forms.Label
        Dim DataVendaLabel As System.Windows.Forms.Label
        Dim NomeCliVendaLabel As System.Windows.Forms.Label
        Dim CPFCNPJVendaLabel As System.Windows.Forms.Label
        Dim EnderecoVendaLabel As System.Windows.Forms.Label
        Dim BairroVendaLabel As System.Windows.Forms.Label
        Dim CidadeVendaLabel As System.Windows.Forms.Label
        Dim UFVendaLabel As System.Windows.Forms.Label
        Dim TelefoneVendaLabel As System.Windows.Forms.Label
        Dim DocRGVendaLabel As System.Windows.Forms.Label
        Dim ObsVendaLabel As System.Windows.Forms.Label
        Dim TipoVendaLabel As System.Windows.Forms.Label
        Dim StatusVendaOrcPreVendaLabel As System.Windows.Forms.Label
        Dim HoraVendaLabel As System.Windows.Forms.Label
        Dim ServicosVendaLabel As System.Windows.Forms.Label
        Dim AtendentesVendaLabel As System.Windows.Forms.Label
        Dim VolumesVendaLabel As System.Windows.Forms.Label
        Dim CaixaVendaLabel As System.Windows.Forms.Label
        Dim UsuarioVendaLabel As System.Windows.Forms.Label
        Dim ParcelasVendasLabel As System.Windows.Forms.Label
        Dim FormasPagVendaLabel As System.Windows.Forms.Label
        Dim ImpostosVendaLabel As System.Windows.Forms.Label
        Dim ImagemCliVendaLabel As System.Windows.Forms.Label
        Dim TipoDePrazoVendaLabel As System.Windows.Forms.Label
        Dim ControleCaixa1VendaLabel As System.Windows.Forms.Label
        Dim PedidoVendaLabel As System.Windows.Forms.Label
        Dim CodNomeCliVendaLabel As System.Windows.Forms.Label
        Dim SubTotalVendaLabel As System.Windows.Forms.Label
        Dim DescontoVendaLabel As System.Windows.Forms.Label
        Dim AcrescimoVendaLabel As System.Windows.Forms.Label
        Dim TotalComDescVendaLabel As System.Windows.Forms.Label
        Dim AVistaVendaLabel As System.Windows.Forms.Label
        Dim ValorPagoVendaLabel As System.Windows.Forms.Label
        Dim APrazoVendaLabel As System.Windows.Forms.Label
        Dim TrocoVendaLabel As System.Windows.Forms.Label
        Dim ContratoFichaVendaLabel As System.Windows.Forms.Label
        Dim TributosVendaLabel As System.Windows.Forms.Label
        Dim DescPercentualVendaLabel As System.Windows.Forms.Label
        Dim PercComissaoVendaLabel As System.Windows.Forms.Label
        Dim ValorComissaoVendaLabel As System.Windows.Forms.Label
        Dim ID_ChaveNFeVendaLabel As System.Windows.Forms.Label
        Dim ModNFeVendaLabel As System.Windows.Forms.Label
        Dim IndPagtoNFeVendaLabel As System.Windows.Forms.Label
        Dim SerieNFeVendaLabel As System.Windows.Forms.Label
        Dim NumNFeVendaLabel As System.Windows.Forms.Label
        Dim TipoAmbNFeVendaLabel As System.Windows.Forms.Label
        Dim NProtNFeVendaLabel As System.Windows.Forms.Label
        Dim SeriePlacaVendaLabel As System.Windows.Forms.Label
        Dim EquipamentoVeiculoVendaLabel As System.Windows.Forms.Label
        Dim CodigoBarrasProdLabel As System.Windows.Forms.Label
        Dim ProdutoProdLabel As System.Windows.Forms.Label
        Dim UNProdLabel As System.Windows.Forms.Label
        Dim VendedorProdLabel As System.Windows.Forms.Label
        Dim MarcaProdLabel As System.Windows.Forms.Label
        Dim CorProdLabel As System.Windows.Forms.Label
        Dim TamanhoProdLabel As System.Windows.Forms.Label
        Dim PesoProdLabel As System.Windows.Forms.Label
        Dim LocalizacaoProdLabel As System.Windows.Forms.Label
        Dim QuantVarejoProdLabel As System.Windows.Forms.Label
        Dim QuantDepositoProdLabel As System.Windows.Forms.Label
        Dim DescPercentualItemProdLabel As System.Windows.Forms.Label
        Dim TipoDeQuantidadeProdLabel As System.Windows.Forms.Label
        Dim CasasDecimaisProdLabel As System.Windows.Forms.Label
        Dim CaixaProdLabel As System.Windows.Forms.Label
        Dim FormaPagProdLabel As System.Windows.Forms.Label
        Dim UsuarioProdLabel As System.Windows.Forms.Label
        Dim TipoPrazoProdLabel As System.Windows.Forms.Label
        Dim StatusProdLabel As System.Windows.Forms.Label
        Dim DataCancelProdLabel As System.Windows.Forms.Label
        Dim TipoVendaProdLabel As System.Windows.Forms.Label
        Dim NItemProdLabel As System.Windows.Forms.Label
        Dim CodCliProdLabel As System.Windows.Forms.Label
        Dim PreSaldoProdLabel As System.Windows.Forms.Label
        Dim VolumesVendaProdLabel As System.Windows.Forms.Label
        Dim PedidoVendaProdutoLabel As System.Windows.Forms.Label
        Dim ControleProdutoLabel As System.Windows.Forms.Label
        Dim QuantidadeProdLabel As System.Windows.Forms.Label
        Dim PrecoUntProdLabel As System.Windows.Forms.Label
        Dim PrecoTotalProdLabel As System.Windows.Forms.Label
        Dim DescontoProdLabel As System.Windows.Forms.Label
        Dim DataProdLabel As System.Windows.Forms.Label
        Dim AliquotaProdLabel As System.Windows.Forms.Label
        Dim TributosProdLabel As System.Windows.Forms.Label
        Dim ImpostosProdLabel As System.Windows.Forms.Label
        Dim QtdAtualEstoqueProdLabel As System.Windows.Forms.Label
        Dim ValorLiquidoProdLabel As System.Windows.Forms.Label
        Dim CustoMedioEstoqueProdLabel As System.Windows.Forms.Label
        Dim MargemMediaLucroEstoqueProdLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.BtnNovo = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComputadorVendaTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.VendedorVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ItemVendaTextBox = New System.Windows.Forms.TextBox()
        Me.DataVendaMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.NomeCliVendaTextBox = New System.Windows.Forms.TextBox()
        Me.CPFCNPJVendaTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.BairroVendaTextBox = New System.Windows.Forms.TextBox()
        Me.CidadeVendaTextBox = New System.Windows.Forms.TextBox()
        Me.UFVendaTextBox = New System.Windows.Forms.TextBox()
        Me.TelefoneVendaTextBox = New System.Windows.Forms.TextBox()
        Me.DocRGVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ObsVendaTextBox = New System.Windows.Forms.TextBox()
        Me.TipoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.StatusVendaOrcPreVendaTextBox = New System.Windows.Forms.TextBox()
        Me.HoraVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ServicosVendaTextBox = New System.Windows.Forms.TextBox()
        Me.AtendentesVendaTextBox = New System.Windows.Forms.TextBox()
        Me.VolumesVendaTextBox = New System.Windows.Forms.TextBox()
        Me.CaixaVendaTextBox = New System.Windows.Forms.TextBox()
        Me.UsuarioVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ParcelasVendasTextBox = New System.Windows.Forms.TextBox()
        Me.FormasPagVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ImpostosVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ImagemCliVendaPictureBox = New System.Windows.Forms.PictureBox()
        Me.TipoDePrazoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ControleCaixa1VendaTextBox = New System.Windows.Forms.TextBox()
        Me.PedidoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.CodNomeCliVendaTextBox = New System.Windows.Forms.TextBox()
        Me.SubTotalVendaTextBox = New System.Windows.Forms.TextBox()
        Me.DescontoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.AcrescimoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.TotalComDescVendaTextBox = New System.Windows.Forms.TextBox()
        Me.AVistaVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ValorPagoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.APrazoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.TrocoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ContratoFichaVendaTextBox = New System.Windows.Forms.TextBox()
        Me.TributosVendaTextBox = New System.Windows.Forms.TextBox()
        Me.DescPercentualVendaTextBox = New System.Windows.Forms.TextBox()
        Me.PercComissaoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ValorComissaoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ID_ChaveNFeVendaTextBox = New System.Windows.Forms.TextBox()
        Me.ModNFeVendaTextBox = New System.Windows.Forms.TextBox()
        Me.IndPagtoNFeVendaTextBox = New System.Windows.Forms.TextBox()
        Me.SerieNFeVendaTextBox = New System.Windows.Forms.TextBox()
        Me.NumNFeVendaTextBox = New System.Windows.Forms.TextBox()
        Me.TipoAmbNFeVendaTextBox = New System.Windows.Forms.TextBox()
        Me.NProtNFeVendaTextBox = New System.Windows.Forms.TextBox()
        Me.SeriePlacaVendaTextBox = New System.Windows.Forms.TextBox()
        Me.EquipamentoVeiculoVendaTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CodigoBarrasProdTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDA_PRODUTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProdutoProdTextBox = New System.Windows.Forms.TextBox()
        Me.UNProdTextBox = New System.Windows.Forms.TextBox()
        Me.VendedorProdTextBox = New System.Windows.Forms.TextBox()
        Me.MarcaProdTextBox = New System.Windows.Forms.TextBox()
        Me.CorProdTextBox = New System.Windows.Forms.TextBox()
        Me.TamanhoProdTextBox = New System.Windows.Forms.TextBox()
        Me.PesoProdTextBox = New System.Windows.Forms.TextBox()
        Me.LocalizacaoProdTextBox = New System.Windows.Forms.TextBox()
        Me.QuantVarejoProdTextBox = New System.Windows.Forms.TextBox()
        Me.QuantDepositoProdTextBox = New System.Windows.Forms.TextBox()
        Me.DescPercentualItemProdTextBox = New System.Windows.Forms.TextBox()
        Me.TipoDeQuantidadeProdTextBox = New System.Windows.Forms.TextBox()
        Me.CasasDecimaisProdTextBox = New System.Windows.Forms.TextBox()
        Me.CaixaProdTextBox = New System.Windows.Forms.TextBox()
        Me.FormaPagProdTextBox = New System.Windows.Forms.TextBox()
        Me.UsuarioProdTextBox = New System.Windows.Forms.TextBox()
        Me.TipoPrazoProdTextBox = New System.Windows.Forms.TextBox()
        Me.StatusProdTextBox = New System.Windows.Forms.TextBox()
        Me.DataCancelProdMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.TipoVendaProdTextBox = New System.Windows.Forms.TextBox()
        Me.NItemProdTextBox = New System.Windows.Forms.TextBox()
        Me.CodCliProdTextBox = New System.Windows.Forms.TextBox()
        Me.PreSaldoProdTextBox = New System.Windows.Forms.TextBox()
        Me.VolumesVendaProdTextBox = New System.Windows.Forms.TextBox()
        Me.PedidoVendaProdutoTextBox = New System.Windows.Forms.TextBox()
        Me.ControleProdutoTextBox = New System.Windows.Forms.TextBox()
        Me.QuantidadeProdTextBox = New System.Windows.Forms.TextBox()
        Me.PrecoUntProdTextBox = New System.Windows.Forms.TextBox()
        Me.PrecoTotalProdTextBox = New System.Windows.Forms.TextBox()
        Me.DescontoProdTextBox = New System.Windows.Forms.TextBox()
        Me.DataProdDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AliquotaProdTextBox = New System.Windows.Forms.TextBox()
        Me.TributosProdTextBox = New System.Windows.Forms.TextBox()
        Me.ImpostosProdTextBox = New System.Windows.Forms.TextBox()
        Me.QtdAtualEstoqueProdTextBox = New System.Windows.Forms.TextBox()
        Me.ValorLiquidoProdTextBox = New System.Windows.Forms.TextBox()
        Me.CustoMedioEstoqueProdTextBox = New System.Windows.Forms.TextBox()
        Me.MargemMediaLucroEstoqueProdTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_VENDATableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.TAB_VENDATableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.TAB_VENDA_PRODUTOSTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.TAB_VENDA_PRODUTOSTableAdapter()
        Me.TAB_VENDA_PRODUTOSDataGridView = New System.Windows.Forms.DataGridView()
        Me.nItemProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorLiquidoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaixaProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormaPagProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsuarioProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoPrazoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataCancelProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoVendaProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodCliProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreSaldoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServicoVendaProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrUnitCustoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrTotalCustoProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MargemLucroProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LucroRealProd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_VENDADataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PercComissaoVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValorComissaoVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerieNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoAmbNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID_ChaveNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nProtNFeVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelecVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TentativaCupomVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CEPVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XmlVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VencimentosSegVenda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        ComputadorVendaLabel = New System.Windows.Forms.Label()
        VendedorVendaLabel = New System.Windows.Forms.Label()
        ItemVendaLabel = New System.Windows.Forms.Label()
        DataVendaLabel = New System.Windows.Forms.Label()
        NomeCliVendaLabel = New System.Windows.Forms.Label()
        CPFCNPJVendaLabel = New System.Windows.Forms.Label()
        EnderecoVendaLabel = New System.Windows.Forms.Label()
        BairroVendaLabel = New System.Windows.Forms.Label()
        CidadeVendaLabel = New System.Windows.Forms.Label()
        UFVendaLabel = New System.Windows.Forms.Label()
        TelefoneVendaLabel = New System.Windows.Forms.Label()
        DocRGVendaLabel = New System.Windows.Forms.Label()
        ObsVendaLabel = New System.Windows.Forms.Label()
        TipoVendaLabel = New System.Windows.Forms.Label()
        StatusVendaOrcPreVendaLabel = New System.Windows.Forms.Label()
        HoraVendaLabel = New System.Windows.Forms.Label()
        ServicosVendaLabel = New System.Windows.Forms.Label()
        AtendentesVendaLabel = New System.Windows.Forms.Label()
        VolumesVendaLabel = New System.Windows.Forms.Label()
        CaixaVendaLabel = New System.Windows.Forms.Label()
        UsuarioVendaLabel = New System.Windows.Forms.Label()
        ParcelasVendasLabel = New System.Windows.Forms.Label()
        FormasPagVendaLabel = New System.Windows.Forms.Label()
        ImpostosVendaLabel = New System.Windows.Forms.Label()
        ImagemCliVendaLabel = New System.Windows.Forms.Label()
        TipoDePrazoVendaLabel = New System.Windows.Forms.Label()
        ControleCaixa1VendaLabel = New System.Windows.Forms.Label()
        PedidoVendaLabel = New System.Windows.Forms.Label()
        CodNomeCliVendaLabel = New System.Windows.Forms.Label()
        SubTotalVendaLabel = New System.Windows.Forms.Label()
        DescontoVendaLabel = New System.Windows.Forms.Label()
        AcrescimoVendaLabel = New System.Windows.Forms.Label()
        TotalComDescVendaLabel = New System.Windows.Forms.Label()
        AVistaVendaLabel = New System.Windows.Forms.Label()
        ValorPagoVendaLabel = New System.Windows.Forms.Label()
        APrazoVendaLabel = New System.Windows.Forms.Label()
        TrocoVendaLabel = New System.Windows.Forms.Label()
        ContratoFichaVendaLabel = New System.Windows.Forms.Label()
        TributosVendaLabel = New System.Windows.Forms.Label()
        DescPercentualVendaLabel = New System.Windows.Forms.Label()
        PercComissaoVendaLabel = New System.Windows.Forms.Label()
        ValorComissaoVendaLabel = New System.Windows.Forms.Label()
        ID_ChaveNFeVendaLabel = New System.Windows.Forms.Label()
        ModNFeVendaLabel = New System.Windows.Forms.Label()
        IndPagtoNFeVendaLabel = New System.Windows.Forms.Label()
        SerieNFeVendaLabel = New System.Windows.Forms.Label()
        NumNFeVendaLabel = New System.Windows.Forms.Label()
        TipoAmbNFeVendaLabel = New System.Windows.Forms.Label()
        NProtNFeVendaLabel = New System.Windows.Forms.Label()
        SeriePlacaVendaLabel = New System.Windows.Forms.Label()
        EquipamentoVeiculoVendaLabel = New System.Windows.Forms.Label()
        CodigoBarrasProdLabel = New System.Windows.Forms.Label()
        ProdutoProdLabel = New System.Windows.Forms.Label()
        UNProdLabel = New System.Windows.Forms.Label()
        VendedorProdLabel = New System.Windows.Forms.Label()
        MarcaProdLabel = New System.Windows.Forms.Label()
        CorProdLabel = New System.Windows.Forms.Label()
        TamanhoProdLabel = New System.Windows.Forms.Label()
        PesoProdLabel = New System.Windows.Forms.Label()
        LocalizacaoProdLabel = New System.Windows.Forms.Label()
        QuantVarejoProdLabel = New System.Windows.Forms.Label()
        QuantDepositoProdLabel = New System.Windows.Forms.Label()
        DescPercentualItemProdLabel = New System.Windows.Forms.Label()
        TipoDeQuantidadeProdLabel = New System.Windows.Forms.Label()
        CasasDecimaisProdLabel = New System.Windows.Forms.Label()
        CaixaProdLabel = New System.Windows.Forms.Label()
        FormaPagProdLabel = New System.Windows.Forms.Label()
        UsuarioProdLabel = New System.Windows.Forms.Label()
        TipoPrazoProdLabel = New System.Windows.Forms.Label()
        StatusProdLabel = New System.Windows.Forms.Label()
        DataCancelProdLabel = New System.Windows.Forms.Label()
        TipoVendaProdLabel = New System.Windows.Forms.Label()
        NItemProdLabel = New System.Windows.Forms.Label()
        CodCliProdLabel = New System.Windows.Forms.Label()
        PreSaldoProdLabel = New System.Windows.Forms.Label()
        VolumesVendaProdLabel = New System.Windows.Forms.Label()
        PedidoVendaProdutoLabel = New System.Windows.Forms.Label()
        ControleProdutoLabel = New System.Windows.Forms.Label()
        QuantidadeProdLabel = New System.Windows.Forms.Label()
        PrecoUntProdLabel = New System.Windows.Forms.Label()
        PrecoTotalProdLabel = New System.Windows.Forms.Label()
        DescontoProdLabel = New System.Windows.Forms.Label()
        DataProdLabel = New System.Windows.Forms.Label()
        AliquotaProdLabel = New System.Windows.Forms.Label()
        TributosProdLabel = New System.Windows.Forms.Label()
        ImpostosProdLabel = New System.Windows.Forms.Label()
        QtdAtualEstoqueProdLabel = New System.Windows.Forms.Label()
        ValorLiquidoProdLabel = New System.Windows.Forms.Label()
        CustoMedioEstoqueProdLabel = New System.Windows.Forms.Label()
        MargemMediaLucroEstoqueProdLabel = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TAB_VENDABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagemCliVendaPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TAB_VENDA_PRODUTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDA_PRODUTOSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_VENDADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComputadorVendaLabel
        '
        ComputadorVendaLabel.AutoSize = True
        ComputadorVendaLabel.Location = New System.Drawing.Point(22, 26)
        ComputadorVendaLabel.Name = "ComputadorVendaLabel"
        ComputadorVendaLabel.Size = New System.Drawing.Size(116, 15)
        ComputadorVendaLabel.TabIndex = 0
        ComputadorVendaLabel.Text = "Computador Venda:"
        '
        'VendedorVendaLabel
        '
        VendedorVendaLabel.AutoSize = True
        VendedorVendaLabel.Location = New System.Drawing.Point(22, 55)
        VendedorVendaLabel.Name = "VendedorVendaLabel"
        VendedorVendaLabel.Size = New System.Drawing.Size(101, 15)
        VendedorVendaLabel.TabIndex = 2
        VendedorVendaLabel.Text = "Vendedor Venda:"
        '
        'ItemVendaLabel
        '
        ItemVendaLabel.AutoSize = True
        ItemVendaLabel.Location = New System.Drawing.Point(22, 84)
        ItemVendaLabel.Name = "ItemVendaLabel"
        ItemVendaLabel.Size = New System.Drawing.Size(74, 15)
        ItemVendaLabel.TabIndex = 4
        ItemVendaLabel.Text = "Item Venda:"
        '
        'DataVendaLabel
        '
        DataVendaLabel.AutoSize = True
        DataVendaLabel.Location = New System.Drawing.Point(22, 113)
        DataVendaLabel.Name = "DataVendaLabel"
        DataVendaLabel.Size = New System.Drawing.Size(73, 15)
        DataVendaLabel.TabIndex = 6
        DataVendaLabel.Text = "Data Venda:"
        '
        'NomeCliVendaLabel
        '
        NomeCliVendaLabel.AutoSize = True
        NomeCliVendaLabel.Location = New System.Drawing.Point(22, 142)
        NomeCliVendaLabel.Name = "NomeCliVendaLabel"
        NomeCliVendaLabel.Size = New System.Drawing.Size(97, 15)
        NomeCliVendaLabel.TabIndex = 8
        NomeCliVendaLabel.Text = "Nome Cli Venda:"
        '
        'CPFCNPJVendaLabel
        '
        CPFCNPJVendaLabel.AutoSize = True
        CPFCNPJVendaLabel.Location = New System.Drawing.Point(22, 171)
        CPFCNPJVendaLabel.Name = "CPFCNPJVendaLabel"
        CPFCNPJVendaLabel.Size = New System.Drawing.Size(91, 15)
        CPFCNPJVendaLabel.TabIndex = 10
        CPFCNPJVendaLabel.Text = "CPFCNPJVenda:"
        '
        'EnderecoVendaLabel
        '
        EnderecoVendaLabel.AutoSize = True
        EnderecoVendaLabel.Location = New System.Drawing.Point(22, 200)
        EnderecoVendaLabel.Name = "EnderecoVendaLabel"
        EnderecoVendaLabel.Size = New System.Drawing.Size(99, 15)
        EnderecoVendaLabel.TabIndex = 12
        EnderecoVendaLabel.Text = "Endereco Venda:"
        '
        'BairroVendaLabel
        '
        BairroVendaLabel.AutoSize = True
        BairroVendaLabel.Location = New System.Drawing.Point(22, 229)
        BairroVendaLabel.Name = "BairroVendaLabel"
        BairroVendaLabel.Size = New System.Drawing.Size(81, 15)
        BairroVendaLabel.TabIndex = 14
        BairroVendaLabel.Text = "Bairro Venda:"
        '
        'CidadeVendaLabel
        '
        CidadeVendaLabel.AutoSize = True
        CidadeVendaLabel.Location = New System.Drawing.Point(22, 258)
        CidadeVendaLabel.Name = "CidadeVendaLabel"
        CidadeVendaLabel.Size = New System.Drawing.Size(84, 15)
        CidadeVendaLabel.TabIndex = 16
        CidadeVendaLabel.Text = "Cidade Venda:"
        '
        'UFVendaLabel
        '
        UFVendaLabel.AutoSize = True
        UFVendaLabel.Location = New System.Drawing.Point(22, 287)
        UFVendaLabel.Name = "UFVendaLabel"
        UFVendaLabel.Size = New System.Drawing.Size(59, 15)
        UFVendaLabel.TabIndex = 18
        UFVendaLabel.Text = "UFVenda:"
        '
        'TelefoneVendaLabel
        '
        TelefoneVendaLabel.AutoSize = True
        TelefoneVendaLabel.Location = New System.Drawing.Point(22, 316)
        TelefoneVendaLabel.Name = "TelefoneVendaLabel"
        TelefoneVendaLabel.Size = New System.Drawing.Size(96, 15)
        TelefoneVendaLabel.TabIndex = 20
        TelefoneVendaLabel.Text = "Telefone Venda:"
        '
        'DocRGVendaLabel
        '
        DocRGVendaLabel.AutoSize = True
        DocRGVendaLabel.Location = New System.Drawing.Point(22, 345)
        DocRGVendaLabel.Name = "DocRGVendaLabel"
        DocRGVendaLabel.Size = New System.Drawing.Size(86, 15)
        DocRGVendaLabel.TabIndex = 22
        DocRGVendaLabel.Text = "Doc RGVenda:"
        '
        'ObsVendaLabel
        '
        ObsVendaLabel.AutoSize = True
        ObsVendaLabel.Location = New System.Drawing.Point(22, 374)
        ObsVendaLabel.Name = "ObsVendaLabel"
        ObsVendaLabel.Size = New System.Drawing.Size(68, 15)
        ObsVendaLabel.TabIndex = 24
        ObsVendaLabel.Text = "Obs Venda:"
        '
        'TipoVendaLabel
        '
        TipoVendaLabel.AutoSize = True
        TipoVendaLabel.Location = New System.Drawing.Point(22, 403)
        TipoVendaLabel.Name = "TipoVendaLabel"
        TipoVendaLabel.Size = New System.Drawing.Size(71, 15)
        TipoVendaLabel.TabIndex = 26
        TipoVendaLabel.Text = "Tipo Venda:"
        '
        'StatusVendaOrcPreVendaLabel
        '
        StatusVendaOrcPreVendaLabel.AutoSize = True
        StatusVendaOrcPreVendaLabel.Location = New System.Drawing.Point(22, 432)
        StatusVendaOrcPreVendaLabel.Name = "StatusVendaOrcPreVendaLabel"
        StatusVendaOrcPreVendaLabel.Size = New System.Drawing.Size(164, 15)
        StatusVendaOrcPreVendaLabel.TabIndex = 28
        StatusVendaOrcPreVendaLabel.Text = "Status Venda Orc Pre Venda:"
        '
        'HoraVendaLabel
        '
        HoraVendaLabel.AutoSize = True
        HoraVendaLabel.Location = New System.Drawing.Point(22, 461)
        HoraVendaLabel.Name = "HoraVendaLabel"
        HoraVendaLabel.Size = New System.Drawing.Size(74, 15)
        HoraVendaLabel.TabIndex = 30
        HoraVendaLabel.Text = "Hora Venda:"
        '
        'ServicosVendaLabel
        '
        ServicosVendaLabel.AutoSize = True
        ServicosVendaLabel.Location = New System.Drawing.Point(22, 490)
        ServicosVendaLabel.Name = "ServicosVendaLabel"
        ServicosVendaLabel.Size = New System.Drawing.Size(94, 15)
        ServicosVendaLabel.TabIndex = 32
        ServicosVendaLabel.Text = "Servicos Venda:"
        '
        'AtendentesVendaLabel
        '
        AtendentesVendaLabel.AutoSize = True
        AtendentesVendaLabel.Location = New System.Drawing.Point(22, 519)
        AtendentesVendaLabel.Name = "AtendentesVendaLabel"
        AtendentesVendaLabel.Size = New System.Drawing.Size(112, 15)
        AtendentesVendaLabel.TabIndex = 34
        AtendentesVendaLabel.Text = "Atendentes Venda:"
        '
        'VolumesVendaLabel
        '
        VolumesVendaLabel.AutoSize = True
        VolumesVendaLabel.Location = New System.Drawing.Point(22, 548)
        VolumesVendaLabel.Name = "VolumesVendaLabel"
        VolumesVendaLabel.Size = New System.Drawing.Size(94, 15)
        VolumesVendaLabel.TabIndex = 36
        VolumesVendaLabel.Text = "Volumes Venda:"
        '
        'CaixaVendaLabel
        '
        CaixaVendaLabel.AutoSize = True
        CaixaVendaLabel.Location = New System.Drawing.Point(22, 577)
        CaixaVendaLabel.Name = "CaixaVendaLabel"
        CaixaVendaLabel.Size = New System.Drawing.Size(76, 15)
        CaixaVendaLabel.TabIndex = 38
        CaixaVendaLabel.Text = "Caixa Venda:"
        '
        'UsuarioVendaLabel
        '
        UsuarioVendaLabel.AutoSize = True
        UsuarioVendaLabel.Location = New System.Drawing.Point(22, 606)
        UsuarioVendaLabel.Name = "UsuarioVendaLabel"
        UsuarioVendaLabel.Size = New System.Drawing.Size(89, 15)
        UsuarioVendaLabel.TabIndex = 40
        UsuarioVendaLabel.Text = "Usuario Venda:"
        '
        'ParcelasVendasLabel
        '
        ParcelasVendasLabel.AutoSize = True
        ParcelasVendasLabel.Location = New System.Drawing.Point(22, 635)
        ParcelasVendasLabel.Name = "ParcelasVendasLabel"
        ParcelasVendasLabel.Size = New System.Drawing.Size(97, 15)
        ParcelasVendasLabel.TabIndex = 42
        ParcelasVendasLabel.Text = "Parcelas Vendas:"
        '
        'FormasPagVendaLabel
        '
        FormasPagVendaLabel.AutoSize = True
        FormasPagVendaLabel.Location = New System.Drawing.Point(22, 664)
        FormasPagVendaLabel.Name = "FormasPagVendaLabel"
        FormasPagVendaLabel.Size = New System.Drawing.Size(110, 15)
        FormasPagVendaLabel.TabIndex = 44
        FormasPagVendaLabel.Text = "Formas Pag Venda:"
        '
        'ImpostosVendaLabel
        '
        ImpostosVendaLabel.AutoSize = True
        ImpostosVendaLabel.Location = New System.Drawing.Point(22, 693)
        ImpostosVendaLabel.Name = "ImpostosVendaLabel"
        ImpostosVendaLabel.Size = New System.Drawing.Size(98, 15)
        ImpostosVendaLabel.TabIndex = 46
        ImpostosVendaLabel.Text = "Impostos Venda:"
        '
        'ImagemCliVendaLabel
        '
        ImagemCliVendaLabel.AutoSize = True
        ImagemCliVendaLabel.Location = New System.Drawing.Point(22, 719)
        ImagemCliVendaLabel.Name = "ImagemCliVendaLabel"
        ImagemCliVendaLabel.Size = New System.Drawing.Size(109, 15)
        ImagemCliVendaLabel.TabIndex = 48
        ImagemCliVendaLabel.Text = "Imagem Cli Venda:"
        '
        'TipoDePrazoVendaLabel
        '
        TipoDePrazoVendaLabel.AutoSize = True
        TipoDePrazoVendaLabel.Location = New System.Drawing.Point(22, 778)
        TipoDePrazoVendaLabel.Name = "TipoDePrazoVendaLabel"
        TipoDePrazoVendaLabel.Size = New System.Drawing.Size(124, 15)
        TipoDePrazoVendaLabel.TabIndex = 50
        TipoDePrazoVendaLabel.Text = "Tipo De Prazo Venda:"
        '
        'ControleCaixa1VendaLabel
        '
        ControleCaixa1VendaLabel.AutoSize = True
        ControleCaixa1VendaLabel.Location = New System.Drawing.Point(22, 807)
        ControleCaixa1VendaLabel.Name = "ControleCaixa1VendaLabel"
        ControleCaixa1VendaLabel.Size = New System.Drawing.Size(131, 15)
        ControleCaixa1VendaLabel.TabIndex = 52
        ControleCaixa1VendaLabel.Text = "Controle Caixa1Venda:"
        '
        'PedidoVendaLabel
        '
        PedidoVendaLabel.AutoSize = True
        PedidoVendaLabel.Location = New System.Drawing.Point(22, 836)
        PedidoVendaLabel.Name = "PedidoVendaLabel"
        PedidoVendaLabel.Size = New System.Drawing.Size(85, 15)
        PedidoVendaLabel.TabIndex = 54
        PedidoVendaLabel.Text = "Pedido Venda:"
        '
        'CodNomeCliVendaLabel
        '
        CodNomeCliVendaLabel.AutoSize = True
        CodNomeCliVendaLabel.Location = New System.Drawing.Point(22, 865)
        CodNomeCliVendaLabel.Name = "CodNomeCliVendaLabel"
        CodNomeCliVendaLabel.Size = New System.Drawing.Size(121, 15)
        CodNomeCliVendaLabel.TabIndex = 56
        CodNomeCliVendaLabel.Text = "Cod Nome Cli Venda:"
        '
        'SubTotalVendaLabel
        '
        SubTotalVendaLabel.AutoSize = True
        SubTotalVendaLabel.Location = New System.Drawing.Point(22, 894)
        SubTotalVendaLabel.Name = "SubTotalVendaLabel"
        SubTotalVendaLabel.Size = New System.Drawing.Size(98, 15)
        SubTotalVendaLabel.TabIndex = 58
        SubTotalVendaLabel.Text = "Sub Total Venda:"
        '
        'DescontoVendaLabel
        '
        DescontoVendaLabel.AutoSize = True
        DescontoVendaLabel.Location = New System.Drawing.Point(22, 923)
        DescontoVendaLabel.Name = "DescontoVendaLabel"
        DescontoVendaLabel.Size = New System.Drawing.Size(100, 15)
        DescontoVendaLabel.TabIndex = 60
        DescontoVendaLabel.Text = "Desconto Venda:"
        '
        'AcrescimoVendaLabel
        '
        AcrescimoVendaLabel.AutoSize = True
        AcrescimoVendaLabel.Location = New System.Drawing.Point(22, 952)
        AcrescimoVendaLabel.Name = "AcrescimoVendaLabel"
        AcrescimoVendaLabel.Size = New System.Drawing.Size(105, 15)
        AcrescimoVendaLabel.TabIndex = 62
        AcrescimoVendaLabel.Text = "Acrescimo Venda:"
        '
        'TotalComDescVendaLabel
        '
        TotalComDescVendaLabel.AutoSize = True
        TotalComDescVendaLabel.Location = New System.Drawing.Point(22, 981)
        TotalComDescVendaLabel.Name = "TotalComDescVendaLabel"
        TotalComDescVendaLabel.Size = New System.Drawing.Size(132, 15)
        TotalComDescVendaLabel.TabIndex = 64
        TotalComDescVendaLabel.Text = "Total Com Desc Venda:"
        '
        'AVistaVendaLabel
        '
        AVistaVendaLabel.AutoSize = True
        AVistaVendaLabel.Location = New System.Drawing.Point(22, 1010)
        AVistaVendaLabel.Name = "AVistaVendaLabel"
        AVistaVendaLabel.Size = New System.Drawing.Size(81, 15)
        AVistaVendaLabel.TabIndex = 66
        AVistaVendaLabel.Text = "AVista Venda:"
        '
        'ValorPagoVendaLabel
        '
        ValorPagoVendaLabel.AutoSize = True
        ValorPagoVendaLabel.Location = New System.Drawing.Point(22, 1039)
        ValorPagoVendaLabel.Name = "ValorPagoVendaLabel"
        ValorPagoVendaLabel.Size = New System.Drawing.Size(105, 15)
        ValorPagoVendaLabel.TabIndex = 68
        ValorPagoVendaLabel.Text = "Valor Pago Venda:"
        '
        'APrazoVendaLabel
        '
        APrazoVendaLabel.AutoSize = True
        APrazoVendaLabel.Location = New System.Drawing.Point(22, 1068)
        APrazoVendaLabel.Name = "APrazoVendaLabel"
        APrazoVendaLabel.Size = New System.Drawing.Size(86, 15)
        APrazoVendaLabel.TabIndex = 70
        APrazoVendaLabel.Text = "APrazo Venda:"
        '
        'TrocoVendaLabel
        '
        TrocoVendaLabel.AutoSize = True
        TrocoVendaLabel.Location = New System.Drawing.Point(22, 1097)
        TrocoVendaLabel.Name = "TrocoVendaLabel"
        TrocoVendaLabel.Size = New System.Drawing.Size(78, 15)
        TrocoVendaLabel.TabIndex = 72
        TrocoVendaLabel.Text = "Troco Venda:"
        '
        'ContratoFichaVendaLabel
        '
        ContratoFichaVendaLabel.AutoSize = True
        ContratoFichaVendaLabel.Location = New System.Drawing.Point(22, 1126)
        ContratoFichaVendaLabel.Name = "ContratoFichaVendaLabel"
        ContratoFichaVendaLabel.Size = New System.Drawing.Size(127, 15)
        ContratoFichaVendaLabel.TabIndex = 74
        ContratoFichaVendaLabel.Text = "Contrato Ficha Venda:"
        '
        'TributosVendaLabel
        '
        TributosVendaLabel.AutoSize = True
        TributosVendaLabel.Location = New System.Drawing.Point(22, 1155)
        TributosVendaLabel.Name = "TributosVendaLabel"
        TributosVendaLabel.Size = New System.Drawing.Size(92, 15)
        TributosVendaLabel.TabIndex = 76
        TributosVendaLabel.Text = "Tributos Venda:"
        '
        'DescPercentualVendaLabel
        '
        DescPercentualVendaLabel.AutoSize = True
        DescPercentualVendaLabel.Location = New System.Drawing.Point(22, 1184)
        DescPercentualVendaLabel.Name = "DescPercentualVendaLabel"
        DescPercentualVendaLabel.Size = New System.Drawing.Size(137, 15)
        DescPercentualVendaLabel.TabIndex = 78
        DescPercentualVendaLabel.Text = "Desc Percentual Venda:"
        '
        'PercComissaoVendaLabel
        '
        PercComissaoVendaLabel.AutoSize = True
        PercComissaoVendaLabel.Location = New System.Drawing.Point(22, 1213)
        PercComissaoVendaLabel.Name = "PercComissaoVendaLabel"
        PercComissaoVendaLabel.Size = New System.Drawing.Size(126, 15)
        PercComissaoVendaLabel.TabIndex = 80
        PercComissaoVendaLabel.Text = "Perc Comissao Venda:"
        '
        'ValorComissaoVendaLabel
        '
        ValorComissaoVendaLabel.AutoSize = True
        ValorComissaoVendaLabel.Location = New System.Drawing.Point(22, 1242)
        ValorComissaoVendaLabel.Name = "ValorComissaoVendaLabel"
        ValorComissaoVendaLabel.Size = New System.Drawing.Size(129, 15)
        ValorComissaoVendaLabel.TabIndex = 82
        ValorComissaoVendaLabel.Text = "Valor Comissao Venda:"
        '
        'ID_ChaveNFeVendaLabel
        '
        ID_ChaveNFeVendaLabel.AutoSize = True
        ID_ChaveNFeVendaLabel.Location = New System.Drawing.Point(22, 1271)
        ID_ChaveNFeVendaLabel.Name = "ID_ChaveNFeVendaLabel"
        ID_ChaveNFeVendaLabel.Size = New System.Drawing.Size(122, 15)
        ID_ChaveNFeVendaLabel.TabIndex = 84
        ID_ChaveNFeVendaLabel.Text = "ID Chave NFe Venda:"
        '
        'ModNFeVendaLabel
        '
        ModNFeVendaLabel.AutoSize = True
        ModNFeVendaLabel.Location = New System.Drawing.Point(22, 1300)
        ModNFeVendaLabel.Name = "ModNFeVendaLabel"
        ModNFeVendaLabel.Size = New System.Drawing.Size(97, 15)
        ModNFeVendaLabel.TabIndex = 86
        ModNFeVendaLabel.Text = "Mod NFe Venda:"
        '
        'IndPagtoNFeVendaLabel
        '
        IndPagtoNFeVendaLabel.AutoSize = True
        IndPagtoNFeVendaLabel.Location = New System.Drawing.Point(22, 1329)
        IndPagtoNFeVendaLabel.Name = "IndPagtoNFeVendaLabel"
        IndPagtoNFeVendaLabel.Size = New System.Drawing.Size(125, 15)
        IndPagtoNFeVendaLabel.TabIndex = 88
        IndPagtoNFeVendaLabel.Text = "Ind Pagto NFe Venda:"
        '
        'SerieNFeVendaLabel
        '
        SerieNFeVendaLabel.AutoSize = True
        SerieNFeVendaLabel.Location = New System.Drawing.Point(22, 1358)
        SerieNFeVendaLabel.Name = "SerieNFeVendaLabel"
        SerieNFeVendaLabel.Size = New System.Drawing.Size(101, 15)
        SerieNFeVendaLabel.TabIndex = 90
        SerieNFeVendaLabel.Text = "Serie NFe Venda:"
        '
        'NumNFeVendaLabel
        '
        NumNFeVendaLabel.AutoSize = True
        NumNFeVendaLabel.Location = New System.Drawing.Point(22, 1387)
        NumNFeVendaLabel.Name = "NumNFeVendaLabel"
        NumNFeVendaLabel.Size = New System.Drawing.Size(99, 15)
        NumNFeVendaLabel.TabIndex = 92
        NumNFeVendaLabel.Text = "Num NFe Venda:"
        '
        'TipoAmbNFeVendaLabel
        '
        TipoAmbNFeVendaLabel.AutoSize = True
        TipoAmbNFeVendaLabel.Location = New System.Drawing.Point(22, 1416)
        TipoAmbNFeVendaLabel.Name = "TipoAmbNFeVendaLabel"
        TipoAmbNFeVendaLabel.Size = New System.Drawing.Size(125, 15)
        TipoAmbNFeVendaLabel.TabIndex = 94
        TipoAmbNFeVendaLabel.Text = "Tipo Amb NFe Venda:"
        '
        'NProtNFeVendaLabel
        '
        NProtNFeVendaLabel.AutoSize = True
        NProtNFeVendaLabel.Location = New System.Drawing.Point(22, 1445)
        NProtNFeVendaLabel.Name = "NProtNFeVendaLabel"
        NProtNFeVendaLabel.Size = New System.Drawing.Size(106, 15)
        NProtNFeVendaLabel.TabIndex = 96
        NProtNFeVendaLabel.Text = "n Prot NFe Venda:"
        '
        'SeriePlacaVendaLabel
        '
        SeriePlacaVendaLabel.AutoSize = True
        SeriePlacaVendaLabel.Location = New System.Drawing.Point(22, 1474)
        SeriePlacaVendaLabel.Name = "SeriePlacaVendaLabel"
        SeriePlacaVendaLabel.Size = New System.Drawing.Size(107, 15)
        SeriePlacaVendaLabel.TabIndex = 98
        SeriePlacaVendaLabel.Text = "Serie Placa Venda:"
        '
        'EquipamentoVeiculoVendaLabel
        '
        EquipamentoVeiculoVendaLabel.AutoSize = True
        EquipamentoVeiculoVendaLabel.Location = New System.Drawing.Point(22, 1503)
        EquipamentoVeiculoVendaLabel.Name = "EquipamentoVeiculoVendaLabel"
        EquipamentoVeiculoVendaLabel.Size = New System.Drawing.Size(163, 15)
        EquipamentoVeiculoVendaLabel.TabIndex = 100
        EquipamentoVeiculoVendaLabel.Text = "Equipamento Veiculo Venda:"
        '
        'CodigoBarrasProdLabel
        '
        CodigoBarrasProdLabel.AutoSize = True
        CodigoBarrasProdLabel.Location = New System.Drawing.Point(22, 29)
        CodigoBarrasProdLabel.Name = "CodigoBarrasProdLabel"
        CodigoBarrasProdLabel.Size = New System.Drawing.Size(115, 15)
        CodigoBarrasProdLabel.TabIndex = 0
        CodigoBarrasProdLabel.Text = "Codigo Barras Prod:"
        '
        'ProdutoProdLabel
        '
        ProdutoProdLabel.AutoSize = True
        ProdutoProdLabel.Location = New System.Drawing.Point(22, 58)
        ProdutoProdLabel.Name = "ProdutoProdLabel"
        ProdutoProdLabel.Size = New System.Drawing.Size(84, 15)
        ProdutoProdLabel.TabIndex = 2
        ProdutoProdLabel.Text = "Produto Prod:"
        '
        'UNProdLabel
        '
        UNProdLabel.AutoSize = True
        UNProdLabel.Location = New System.Drawing.Point(22, 87)
        UNProdLabel.Name = "UNProdLabel"
        UNProdLabel.Size = New System.Drawing.Size(54, 15)
        UNProdLabel.TabIndex = 4
        UNProdLabel.Text = "UNProd:"
        '
        'VendedorProdLabel
        '
        VendedorProdLabel.AutoSize = True
        VendedorProdLabel.Location = New System.Drawing.Point(22, 116)
        VendedorProdLabel.Name = "VendedorProdLabel"
        VendedorProdLabel.Size = New System.Drawing.Size(93, 15)
        VendedorProdLabel.TabIndex = 6
        VendedorProdLabel.Text = "Vendedor Prod:"
        '
        'MarcaProdLabel
        '
        MarcaProdLabel.AutoSize = True
        MarcaProdLabel.Location = New System.Drawing.Point(22, 145)
        MarcaProdLabel.Name = "MarcaProdLabel"
        MarcaProdLabel.Size = New System.Drawing.Size(73, 15)
        MarcaProdLabel.TabIndex = 8
        MarcaProdLabel.Text = "Marca Prod:"
        '
        'CorProdLabel
        '
        CorProdLabel.AutoSize = True
        CorProdLabel.Location = New System.Drawing.Point(22, 174)
        CorProdLabel.Name = "CorProdLabel"
        CorProdLabel.Size = New System.Drawing.Size(58, 15)
        CorProdLabel.TabIndex = 10
        CorProdLabel.Text = "Cor Prod:"
        '
        'TamanhoProdLabel
        '
        TamanhoProdLabel.AutoSize = True
        TamanhoProdLabel.Location = New System.Drawing.Point(22, 203)
        TamanhoProdLabel.Name = "TamanhoProdLabel"
        TamanhoProdLabel.Size = New System.Drawing.Size(89, 15)
        TamanhoProdLabel.TabIndex = 12
        TamanhoProdLabel.Text = "Tamanho Prod:"
        '
        'PesoProdLabel
        '
        PesoProdLabel.AutoSize = True
        PesoProdLabel.Location = New System.Drawing.Point(22, 232)
        PesoProdLabel.Name = "PesoProdLabel"
        PesoProdLabel.Size = New System.Drawing.Size(65, 15)
        PesoProdLabel.TabIndex = 14
        PesoProdLabel.Text = "Peso Prod:"
        '
        'LocalizacaoProdLabel
        '
        LocalizacaoProdLabel.AutoSize = True
        LocalizacaoProdLabel.Location = New System.Drawing.Point(22, 261)
        LocalizacaoProdLabel.Name = "LocalizacaoProdLabel"
        LocalizacaoProdLabel.Size = New System.Drawing.Size(101, 15)
        LocalizacaoProdLabel.TabIndex = 16
        LocalizacaoProdLabel.Text = "Localizacao Prod:"
        '
        'QuantVarejoProdLabel
        '
        QuantVarejoProdLabel.AutoSize = True
        QuantVarejoProdLabel.Location = New System.Drawing.Point(22, 290)
        QuantVarejoProdLabel.Name = "QuantVarejoProdLabel"
        QuantVarejoProdLabel.Size = New System.Drawing.Size(111, 15)
        QuantVarejoProdLabel.TabIndex = 18
        QuantVarejoProdLabel.Text = "Quant Varejo Prod:"
        '
        'QuantDepositoProdLabel
        '
        QuantDepositoProdLabel.AutoSize = True
        QuantDepositoProdLabel.Location = New System.Drawing.Point(22, 319)
        QuantDepositoProdLabel.Name = "QuantDepositoProdLabel"
        QuantDepositoProdLabel.Size = New System.Drawing.Size(126, 15)
        QuantDepositoProdLabel.TabIndex = 20
        QuantDepositoProdLabel.Text = "Quant Deposito Prod:"
        '
        'DescPercentualItemProdLabel
        '
        DescPercentualItemProdLabel.AutoSize = True
        DescPercentualItemProdLabel.Location = New System.Drawing.Point(22, 348)
        DescPercentualItemProdLabel.Name = "DescPercentualItemProdLabel"
        DescPercentualItemProdLabel.Size = New System.Drawing.Size(159, 15)
        DescPercentualItemProdLabel.TabIndex = 22
        DescPercentualItemProdLabel.Text = "Desc Percentual Item Prod:"
        '
        'TipoDeQuantidadeProdLabel
        '
        TipoDeQuantidadeProdLabel.AutoSize = True
        TipoDeQuantidadeProdLabel.Location = New System.Drawing.Point(22, 377)
        TipoDeQuantidadeProdLabel.Name = "TipoDeQuantidadeProdLabel"
        TipoDeQuantidadeProdLabel.Size = New System.Drawing.Size(149, 15)
        TipoDeQuantidadeProdLabel.TabIndex = 24
        TipoDeQuantidadeProdLabel.Text = "Tipo De Quantidade Prod:"
        '
        'CasasDecimaisProdLabel
        '
        CasasDecimaisProdLabel.AutoSize = True
        CasasDecimaisProdLabel.Location = New System.Drawing.Point(22, 406)
        CasasDecimaisProdLabel.Name = "CasasDecimaisProdLabel"
        CasasDecimaisProdLabel.Size = New System.Drawing.Size(121, 15)
        CasasDecimaisProdLabel.TabIndex = 26
        CasasDecimaisProdLabel.Text = "Casas Decimais Prod:"
        '
        'CaixaProdLabel
        '
        CaixaProdLabel.AutoSize = True
        CaixaProdLabel.Location = New System.Drawing.Point(22, 435)
        CaixaProdLabel.Name = "CaixaProdLabel"
        CaixaProdLabel.Size = New System.Drawing.Size(68, 15)
        CaixaProdLabel.TabIndex = 28
        CaixaProdLabel.Text = "Caixa Prod:"
        '
        'FormaPagProdLabel
        '
        FormaPagProdLabel.AutoSize = True
        FormaPagProdLabel.Location = New System.Drawing.Point(22, 464)
        FormaPagProdLabel.Name = "FormaPagProdLabel"
        FormaPagProdLabel.Size = New System.Drawing.Size(97, 15)
        FormaPagProdLabel.TabIndex = 30
        FormaPagProdLabel.Text = "Forma Pag Prod:"
        '
        'UsuarioProdLabel
        '
        UsuarioProdLabel.AutoSize = True
        UsuarioProdLabel.Location = New System.Drawing.Point(22, 493)
        UsuarioProdLabel.Name = "UsuarioProdLabel"
        UsuarioProdLabel.Size = New System.Drawing.Size(81, 15)
        UsuarioProdLabel.TabIndex = 32
        UsuarioProdLabel.Text = "Usuario Prod:"
        '
        'TipoPrazoProdLabel
        '
        TipoPrazoProdLabel.AutoSize = True
        TipoPrazoProdLabel.Location = New System.Drawing.Point(22, 522)
        TipoPrazoProdLabel.Name = "TipoPrazoProdLabel"
        TipoPrazoProdLabel.Size = New System.Drawing.Size(97, 15)
        TipoPrazoProdLabel.TabIndex = 34
        TipoPrazoProdLabel.Text = "Tipo Prazo Prod:"
        '
        'StatusProdLabel
        '
        StatusProdLabel.AutoSize = True
        StatusProdLabel.Location = New System.Drawing.Point(22, 551)
        StatusProdLabel.Name = "StatusProdLabel"
        StatusProdLabel.Size = New System.Drawing.Size(74, 15)
        StatusProdLabel.TabIndex = 36
        StatusProdLabel.Text = "Status Prod:"
        '
        'DataCancelProdLabel
        '
        DataCancelProdLabel.AutoSize = True
        DataCancelProdLabel.Location = New System.Drawing.Point(22, 580)
        DataCancelProdLabel.Name = "DataCancelProdLabel"
        DataCancelProdLabel.Size = New System.Drawing.Size(104, 15)
        DataCancelProdLabel.TabIndex = 38
        DataCancelProdLabel.Text = "Data Cancel Prod:"
        '
        'TipoVendaProdLabel
        '
        TipoVendaProdLabel.AutoSize = True
        TipoVendaProdLabel.Location = New System.Drawing.Point(22, 609)
        TipoVendaProdLabel.Name = "TipoVendaProdLabel"
        TipoVendaProdLabel.Size = New System.Drawing.Size(100, 15)
        TipoVendaProdLabel.TabIndex = 40
        TipoVendaProdLabel.Text = "Tipo Venda Prod:"
        '
        'NItemProdLabel
        '
        NItemProdLabel.AutoSize = True
        NItemProdLabel.Location = New System.Drawing.Point(22, 638)
        NItemProdLabel.Name = "NItemProdLabel"
        NItemProdLabel.Size = New System.Drawing.Size(76, 15)
        NItemProdLabel.TabIndex = 42
        NItemProdLabel.Text = "n Item Prod:"
        '
        'CodCliProdLabel
        '
        CodCliProdLabel.AutoSize = True
        CodCliProdLabel.Location = New System.Drawing.Point(22, 667)
        CodCliProdLabel.Name = "CodCliProdLabel"
        CodCliProdLabel.Size = New System.Drawing.Size(76, 15)
        CodCliProdLabel.TabIndex = 44
        CodCliProdLabel.Text = "Cod Cli Prod:"
        '
        'PreSaldoProdLabel
        '
        PreSaldoProdLabel.AutoSize = True
        PreSaldoProdLabel.Location = New System.Drawing.Point(22, 696)
        PreSaldoProdLabel.Name = "PreSaldoProdLabel"
        PreSaldoProdLabel.Size = New System.Drawing.Size(91, 15)
        PreSaldoProdLabel.TabIndex = 46
        PreSaldoProdLabel.Text = "Pre Saldo Prod:"
        '
        'VolumesVendaProdLabel
        '
        VolumesVendaProdLabel.AutoSize = True
        VolumesVendaProdLabel.Location = New System.Drawing.Point(22, 725)
        VolumesVendaProdLabel.Name = "VolumesVendaProdLabel"
        VolumesVendaProdLabel.Size = New System.Drawing.Size(123, 15)
        VolumesVendaProdLabel.TabIndex = 48
        VolumesVendaProdLabel.Text = "Volumes Venda Prod:"
        '
        'PedidoVendaProdutoLabel
        '
        PedidoVendaProdutoLabel.AutoSize = True
        PedidoVendaProdutoLabel.Location = New System.Drawing.Point(22, 754)
        PedidoVendaProdutoLabel.Name = "PedidoVendaProdutoLabel"
        PedidoVendaProdutoLabel.Size = New System.Drawing.Size(133, 15)
        PedidoVendaProdutoLabel.TabIndex = 50
        PedidoVendaProdutoLabel.Text = "Pedido Venda Produto:"
        '
        'ControleProdutoLabel
        '
        ControleProdutoLabel.AutoSize = True
        ControleProdutoLabel.Location = New System.Drawing.Point(22, 783)
        ControleProdutoLabel.Name = "ControleProdutoLabel"
        ControleProdutoLabel.Size = New System.Drawing.Size(106, 15)
        ControleProdutoLabel.TabIndex = 52
        ControleProdutoLabel.Text = "Controle Produto:"
        '
        'QuantidadeProdLabel
        '
        QuantidadeProdLabel.AutoSize = True
        QuantidadeProdLabel.Location = New System.Drawing.Point(22, 812)
        QuantidadeProdLabel.Name = "QuantidadeProdLabel"
        QuantidadeProdLabel.Size = New System.Drawing.Size(103, 15)
        QuantidadeProdLabel.TabIndex = 54
        QuantidadeProdLabel.Text = "Quantidade Prod:"
        '
        'PrecoUntProdLabel
        '
        PrecoUntProdLabel.AutoSize = True
        PrecoUntProdLabel.Location = New System.Drawing.Point(22, 841)
        PrecoUntProdLabel.Name = "PrecoUntProdLabel"
        PrecoUntProdLabel.Size = New System.Drawing.Size(95, 15)
        PrecoUntProdLabel.TabIndex = 56
        PrecoUntProdLabel.Text = "Preco Unt Prod:"
        '
        'PrecoTotalProdLabel
        '
        PrecoTotalProdLabel.AutoSize = True
        PrecoTotalProdLabel.Location = New System.Drawing.Point(22, 870)
        PrecoTotalProdLabel.Name = "PrecoTotalProdLabel"
        PrecoTotalProdLabel.Size = New System.Drawing.Size(101, 15)
        PrecoTotalProdLabel.TabIndex = 58
        PrecoTotalProdLabel.Text = "Preco Total Prod:"
        '
        'DescontoProdLabel
        '
        DescontoProdLabel.AutoSize = True
        DescontoProdLabel.Location = New System.Drawing.Point(22, 899)
        DescontoProdLabel.Name = "DescontoProdLabel"
        DescontoProdLabel.Size = New System.Drawing.Size(92, 15)
        DescontoProdLabel.TabIndex = 60
        DescontoProdLabel.Text = "Desconto Prod:"
        '
        'DataProdLabel
        '
        DataProdLabel.AutoSize = True
        DataProdLabel.Location = New System.Drawing.Point(22, 929)
        DataProdLabel.Name = "DataProdLabel"
        DataProdLabel.Size = New System.Drawing.Size(65, 15)
        DataProdLabel.TabIndex = 62
        DataProdLabel.Text = "Data Prod:"
        '
        'AliquotaProdLabel
        '
        AliquotaProdLabel.AutoSize = True
        AliquotaProdLabel.Location = New System.Drawing.Point(22, 957)
        AliquotaProdLabel.Name = "AliquotaProdLabel"
        AliquotaProdLabel.Size = New System.Drawing.Size(85, 15)
        AliquotaProdLabel.TabIndex = 64
        AliquotaProdLabel.Text = "Aliquota Prod:"
        '
        'TributosProdLabel
        '
        TributosProdLabel.AutoSize = True
        TributosProdLabel.Location = New System.Drawing.Point(22, 986)
        TributosProdLabel.Name = "TributosProdLabel"
        TributosProdLabel.Size = New System.Drawing.Size(84, 15)
        TributosProdLabel.TabIndex = 66
        TributosProdLabel.Text = "Tributos Prod:"
        '
        'ImpostosProdLabel
        '
        ImpostosProdLabel.AutoSize = True
        ImpostosProdLabel.Location = New System.Drawing.Point(22, 1015)
        ImpostosProdLabel.Name = "ImpostosProdLabel"
        ImpostosProdLabel.Size = New System.Drawing.Size(90, 15)
        ImpostosProdLabel.TabIndex = 68
        ImpostosProdLabel.Text = "Impostos Prod:"
        '
        'QtdAtualEstoqueProdLabel
        '
        QtdAtualEstoqueProdLabel.AutoSize = True
        QtdAtualEstoqueProdLabel.Location = New System.Drawing.Point(22, 1044)
        QtdAtualEstoqueProdLabel.Name = "QtdAtualEstoqueProdLabel"
        QtdAtualEstoqueProdLabel.Size = New System.Drawing.Size(139, 15)
        QtdAtualEstoqueProdLabel.TabIndex = 70
        QtdAtualEstoqueProdLabel.Text = "Qtd Atual Estoque Prod:"
        '
        'ValorLiquidoProdLabel
        '
        ValorLiquidoProdLabel.AutoSize = True
        ValorLiquidoProdLabel.Location = New System.Drawing.Point(22, 1073)
        ValorLiquidoProdLabel.Name = "ValorLiquidoProdLabel"
        ValorLiquidoProdLabel.Size = New System.Drawing.Size(110, 15)
        ValorLiquidoProdLabel.TabIndex = 72
        ValorLiquidoProdLabel.Text = "Valor Liquido Prod:"
        '
        'CustoMedioEstoqueProdLabel
        '
        CustoMedioEstoqueProdLabel.AutoSize = True
        CustoMedioEstoqueProdLabel.Location = New System.Drawing.Point(22, 1102)
        CustoMedioEstoqueProdLabel.Name = "CustoMedioEstoqueProdLabel"
        CustoMedioEstoqueProdLabel.Size = New System.Drawing.Size(155, 15)
        CustoMedioEstoqueProdLabel.TabIndex = 74
        CustoMedioEstoqueProdLabel.Text = "Custo Medio Estoque Prod:"
        '
        'MargemMediaLucroEstoqueProdLabel
        '
        MargemMediaLucroEstoqueProdLabel.AutoSize = True
        MargemMediaLucroEstoqueProdLabel.Location = New System.Drawing.Point(22, 1131)
        MargemMediaLucroEstoqueProdLabel.Name = "MargemMediaLucroEstoqueProdLabel"
        MargemMediaLucroEstoqueProdLabel.Size = New System.Drawing.Size(204, 15)
        MargemMediaLucroEstoqueProdLabel.TabIndex = 76
        MargemMediaLucroEstoqueProdLabel.Text = "Margem Media Lucro Estoque Prod:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(593, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(139, 44)
        Me.Button1.TabIndex = 78
        Me.Button1.Text = "&Pesquisa"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(577, 32)
        Me.TextBox1.TabIndex = 77
        '
        'BtnNovo
        '
        Me.BtnNovo.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnNovo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNovo.ForeColor = System.Drawing.Color.White
        Me.BtnNovo.Location = New System.Drawing.Point(749, 22)
        Me.BtnNovo.Name = "BtnNovo"
        Me.BtnNovo.Size = New System.Drawing.Size(154, 43)
        Me.BtnNovo.TabIndex = 75
        Me.BtnNovo.Text = "&Seleciona"
        Me.BtnNovo.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1018, 71)
        Me.Panel4.TabIndex = 76
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label1.Location = New System.Drawing.Point(257, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(486, 41)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "&Buscar Vendas e Emitir NF-e"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1018, 24)
        Me.MenuStrip1.TabIndex = 74
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ARQUIVOToolStripMenuItem
        '
        Me.ARQUIVOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SairToolStripMenuItem})
        Me.ARQUIVOToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.ARQUIVOToolStripMenuItem.Text = "&ARQUIVO"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.SairToolStripMenuItem.Text = "&Sair"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(977, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(41, 23)
        Me.Button2.TabIndex = 79
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(246, 25)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "Pedido Venda/Nome Cliente"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(ComputadorVendaLabel)
        Me.Panel1.Controls.Add(Me.ComputadorVendaTextBox)
        Me.Panel1.Controls.Add(VendedorVendaLabel)
        Me.Panel1.Controls.Add(Me.VendedorVendaTextBox)
        Me.Panel1.Controls.Add(ItemVendaLabel)
        Me.Panel1.Controls.Add(Me.ItemVendaTextBox)
        Me.Panel1.Controls.Add(DataVendaLabel)
        Me.Panel1.Controls.Add(Me.DataVendaMaskedTextBox)
        Me.Panel1.Controls.Add(NomeCliVendaLabel)
        Me.Panel1.Controls.Add(Me.NomeCliVendaTextBox)
        Me.Panel1.Controls.Add(CPFCNPJVendaLabel)
        Me.Panel1.Controls.Add(Me.CPFCNPJVendaTextBox)
        Me.Panel1.Controls.Add(EnderecoVendaLabel)
        Me.Panel1.Controls.Add(Me.EnderecoVendaTextBox)
        Me.Panel1.Controls.Add(BairroVendaLabel)
        Me.Panel1.Controls.Add(Me.BairroVendaTextBox)
        Me.Panel1.Controls.Add(CidadeVendaLabel)
        Me.Panel1.Controls.Add(Me.CidadeVendaTextBox)
        Me.Panel1.Controls.Add(UFVendaLabel)
        Me.Panel1.Controls.Add(Me.UFVendaTextBox)
        Me.Panel1.Controls.Add(TelefoneVendaLabel)
        Me.Panel1.Controls.Add(Me.TelefoneVendaTextBox)
        Me.Panel1.Controls.Add(DocRGVendaLabel)
        Me.Panel1.Controls.Add(Me.DocRGVendaTextBox)
        Me.Panel1.Controls.Add(ObsVendaLabel)
        Me.Panel1.Controls.Add(Me.ObsVendaTextBox)
        Me.Panel1.Controls.Add(TipoVendaLabel)
        Me.Panel1.Controls.Add(Me.TipoVendaTextBox)
        Me.Panel1.Controls.Add(StatusVendaOrcPreVendaLabel)
        Me.Panel1.Controls.Add(Me.StatusVendaOrcPreVendaTextBox)
        Me.Panel1.Controls.Add(HoraVendaLabel)
        Me.Panel1.Controls.Add(Me.HoraVendaTextBox)
        Me.Panel1.Controls.Add(ServicosVendaLabel)
        Me.Panel1.Controls.Add(Me.ServicosVendaTextBox)
        Me.Panel1.Controls.Add(AtendentesVendaLabel)
        Me.Panel1.Controls.Add(Me.AtendentesVendaTextBox)
        Me.Panel1.Controls.Add(VolumesVendaLabel)
        Me.Panel1.Controls.Add(Me.VolumesVendaTextBox)
        Me.Panel1.Controls.Add(CaixaVendaLabel)
        Me.Panel1.Controls.Add(Me.CaixaVendaTextBox)
        Me.Panel1.Controls.Add(UsuarioVendaLabel)
        Me.Panel1.Controls.Add(Me.UsuarioVendaTextBox)
        Me.Panel1.Controls.Add(ParcelasVendasLabel)
        Me.Panel1.Controls.Add(Me.ParcelasVendasTextBox)
        Me.Panel1.Controls.Add(FormasPagVendaLabel)
        Me.Panel1.Controls.Add(Me.FormasPagVendaTextBox)
        Me.Panel1.Controls.Add(ImpostosVendaLabel)
        Me.Panel1.Controls.Add(Me.ImpostosVendaTextBox)
        Me.Panel1.Controls.Add(ImagemCliVendaLabel)
        Me.Panel1.Controls.Add(Me.ImagemCliVendaPictureBox)
        Me.Panel1.Controls.Add(TipoDePrazoVendaLabel)
        Me.Panel1.Controls.Add(Me.TipoDePrazoVendaTextBox)
        Me.Panel1.Controls.Add(ControleCaixa1VendaLabel)
        Me.Panel1.Controls.Add(Me.ControleCaixa1VendaTextBox)
        Me.Panel1.Controls.Add(PedidoVendaLabel)
        Me.Panel1.Controls.Add(Me.PedidoVendaTextBox)
        Me.Panel1.Controls.Add(CodNomeCliVendaLabel)
        Me.Panel1.Controls.Add(Me.CodNomeCliVendaTextBox)
        Me.Panel1.Controls.Add(SubTotalVendaLabel)
        Me.Panel1.Controls.Add(Me.SubTotalVendaTextBox)
        Me.Panel1.Controls.Add(DescontoVendaLabel)
        Me.Panel1.Controls.Add(Me.DescontoVendaTextBox)
        Me.Panel1.Controls.Add(AcrescimoVendaLabel)
        Me.Panel1.Controls.Add(Me.AcrescimoVendaTextBox)
        Me.Panel1.Controls.Add(TotalComDescVendaLabel)
        Me.Panel1.Controls.Add(Me.TotalComDescVendaTextBox)
        Me.Panel1.Controls.Add(AVistaVendaLabel)
        Me.Panel1.Controls.Add(Me.AVistaVendaTextBox)
        Me.Panel1.Controls.Add(ValorPagoVendaLabel)
        Me.Panel1.Controls.Add(Me.ValorPagoVendaTextBox)
        Me.Panel1.Controls.Add(APrazoVendaLabel)
        Me.Panel1.Controls.Add(Me.APrazoVendaTextBox)
        Me.Panel1.Controls.Add(TrocoVendaLabel)
        Me.Panel1.Controls.Add(Me.TrocoVendaTextBox)
        Me.Panel1.Controls.Add(ContratoFichaVendaLabel)
        Me.Panel1.Controls.Add(Me.ContratoFichaVendaTextBox)
        Me.Panel1.Controls.Add(TributosVendaLabel)
        Me.Panel1.Controls.Add(Me.TributosVendaTextBox)
        Me.Panel1.Controls.Add(DescPercentualVendaLabel)
        Me.Panel1.Controls.Add(Me.DescPercentualVendaTextBox)
        Me.Panel1.Controls.Add(PercComissaoVendaLabel)
        Me.Panel1.Controls.Add(Me.PercComissaoVendaTextBox)
        Me.Panel1.Controls.Add(ValorComissaoVendaLabel)
        Me.Panel1.Controls.Add(Me.ValorComissaoVendaTextBox)
        Me.Panel1.Controls.Add(ID_ChaveNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.ID_ChaveNFeVendaTextBox)
        Me.Panel1.Controls.Add(ModNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.ModNFeVendaTextBox)
        Me.Panel1.Controls.Add(IndPagtoNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.IndPagtoNFeVendaTextBox)
        Me.Panel1.Controls.Add(SerieNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.SerieNFeVendaTextBox)
        Me.Panel1.Controls.Add(NumNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.NumNFeVendaTextBox)
        Me.Panel1.Controls.Add(TipoAmbNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.TipoAmbNFeVendaTextBox)
        Me.Panel1.Controls.Add(NProtNFeVendaLabel)
        Me.Panel1.Controls.Add(Me.NProtNFeVendaTextBox)
        Me.Panel1.Controls.Add(SeriePlacaVendaLabel)
        Me.Panel1.Controls.Add(Me.SeriePlacaVendaTextBox)
        Me.Panel1.Controls.Add(EquipamentoVeiculoVendaLabel)
        Me.Panel1.Controls.Add(Me.EquipamentoVeiculoVendaTextBox)
        Me.Panel1.Location = New System.Drawing.Point(185, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(355, 10)
        Me.Panel1.TabIndex = 81
        '
        'ComputadorVendaTextBox
        '
        Me.ComputadorVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ComputadorVenda", True))
        Me.ComputadorVendaTextBox.Location = New System.Drawing.Point(192, 23)
        Me.ComputadorVendaTextBox.Name = "ComputadorVendaTextBox"
        Me.ComputadorVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ComputadorVendaTextBox.TabIndex = 1
        '
        'TAB_VENDABindingSource
        '
        Me.TAB_VENDABindingSource.DataMember = "TAB_VENDA"
        Me.TAB_VENDABindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Mono's Close validates every bound box, disabled ones too, and a blank number or date box cancels it: the number and date boxes a record may leave blank are bound through DataBindings.Add(..., formattingEnabled, OnPropertyChanged) (Mono's Binding constructor drops formattingEnabled), so a blank is left unparsed; the picture and the date picker are bound through DataBindings.Add(..., formattingEnabled) as well, so a sale without an image or an item without a date shows empty instead of throwing.
        '
        'VendedorVendaTextBox
        '
        Me.VendedorVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "VendedorVenda", True))
        Me.VendedorVendaTextBox.Location = New System.Drawing.Point(192, 52)
        Me.VendedorVendaTextBox.Name = "VendedorVendaTextBox"
        Me.VendedorVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VendedorVendaTextBox.TabIndex = 3
        '
        'ItemVendaTextBox
        '
        Me.ItemVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "ItemVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ItemVendaTextBox.Location = New System.Drawing.Point(192, 81)
        Me.ItemVendaTextBox.Name = "ItemVendaTextBox"
        Me.ItemVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ItemVendaTextBox.TabIndex = 5
        '
        'DataVendaMaskedTextBox
        '
        Me.DataVendaMaskedTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "DataVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DataVendaMaskedTextBox.Location = New System.Drawing.Point(192, 110)
        Me.DataVendaMaskedTextBox.Name = "DataVendaMaskedTextBox"
        Me.DataVendaMaskedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DataVendaMaskedTextBox.TabIndex = 7
        '
        'NomeCliVendaTextBox
        '
        Me.NomeCliVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "NomeCliVenda", True))
        Me.NomeCliVendaTextBox.Location = New System.Drawing.Point(192, 139)
        Me.NomeCliVendaTextBox.Name = "NomeCliVendaTextBox"
        Me.NomeCliVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NomeCliVendaTextBox.TabIndex = 9
        '
        'CPFCNPJVendaTextBox
        '
        Me.CPFCNPJVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "CPFCNPJVenda", True))
        Me.CPFCNPJVendaTextBox.Location = New System.Drawing.Point(192, 168)
        Me.CPFCNPJVendaTextBox.Name = "CPFCNPJVendaTextBox"
        Me.CPFCNPJVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CPFCNPJVendaTextBox.TabIndex = 11
        '
        'EnderecoVendaTextBox
        '
        Me.EnderecoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "EnderecoVenda", True))
        Me.EnderecoVendaTextBox.Location = New System.Drawing.Point(192, 197)
        Me.EnderecoVendaTextBox.Name = "EnderecoVendaTextBox"
        Me.EnderecoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EnderecoVendaTextBox.TabIndex = 13
        '
        'BairroVendaTextBox
        '
        Me.BairroVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "BairroVenda", True))
        Me.BairroVendaTextBox.Location = New System.Drawing.Point(192, 226)
        Me.BairroVendaTextBox.Name = "BairroVendaTextBox"
        Me.BairroVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.BairroVendaTextBox.TabIndex = 15
        '
        'CidadeVendaTextBox
        '
        Me.CidadeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "CidadeVenda", True))
        Me.CidadeVendaTextBox.Location = New System.Drawing.Point(192, 255)
        Me.CidadeVendaTextBox.Name = "CidadeVendaTextBox"
        Me.CidadeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CidadeVendaTextBox.TabIndex = 17
        '
        'UFVendaTextBox
        '
        Me.UFVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "UFVenda", True))
        Me.UFVendaTextBox.Location = New System.Drawing.Point(192, 284)
        Me.UFVendaTextBox.Name = "UFVendaTextBox"
        Me.UFVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.UFVendaTextBox.TabIndex = 19
        '
        'TelefoneVendaTextBox
        '
        Me.TelefoneVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TelefoneVenda", True))
        Me.TelefoneVendaTextBox.Location = New System.Drawing.Point(192, 313)
        Me.TelefoneVendaTextBox.Name = "TelefoneVendaTextBox"
        Me.TelefoneVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TelefoneVendaTextBox.TabIndex = 21
        '
        'DocRGVendaTextBox
        '
        Me.DocRGVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "DocRGVenda", True))
        Me.DocRGVendaTextBox.Location = New System.Drawing.Point(192, 342)
        Me.DocRGVendaTextBox.Name = "DocRGVendaTextBox"
        Me.DocRGVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DocRGVendaTextBox.TabIndex = 23
        '
        'ObsVendaTextBox
        '
        Me.ObsVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ObsVenda", True))
        Me.ObsVendaTextBox.Location = New System.Drawing.Point(192, 371)
        Me.ObsVendaTextBox.Name = "ObsVendaTextBox"
        Me.ObsVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ObsVendaTextBox.TabIndex = 25
        '
        'TipoVendaTextBox
        '
        Me.TipoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TipoVenda", True))
        Me.TipoVendaTextBox.Location = New System.Drawing.Point(192, 400)
        Me.TipoVendaTextBox.Name = "TipoVendaTextBox"
        Me.TipoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoVendaTextBox.TabIndex = 27
        '
        'StatusVendaOrcPreVendaTextBox
        '
        Me.StatusVendaOrcPreVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "StatusVendaOrcPreVenda", True))
        Me.StatusVendaOrcPreVendaTextBox.Location = New System.Drawing.Point(192, 429)
        Me.StatusVendaOrcPreVendaTextBox.Name = "StatusVendaOrcPreVendaTextBox"
        Me.StatusVendaOrcPreVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.StatusVendaOrcPreVendaTextBox.TabIndex = 29
        '
        'HoraVendaTextBox
        '
        Me.HoraVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "HoraVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.HoraVendaTextBox.Location = New System.Drawing.Point(192, 458)
        Me.HoraVendaTextBox.Name = "HoraVendaTextBox"
        Me.HoraVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.HoraVendaTextBox.TabIndex = 31
        '
        'ServicosVendaTextBox
        '
        Me.ServicosVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "ServicosVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ServicosVendaTextBox.Location = New System.Drawing.Point(192, 487)
        Me.ServicosVendaTextBox.Name = "ServicosVendaTextBox"
        Me.ServicosVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ServicosVendaTextBox.TabIndex = 33
        '
        'AtendentesVendaTextBox
        '
        Me.AtendentesVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "AtendentesVenda", True))
        Me.AtendentesVendaTextBox.Location = New System.Drawing.Point(192, 516)
        Me.AtendentesVendaTextBox.Name = "AtendentesVendaTextBox"
        Me.AtendentesVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AtendentesVendaTextBox.TabIndex = 35
        '
        'VolumesVendaTextBox
        '
        Me.VolumesVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "VolumesVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VolumesVendaTextBox.Location = New System.Drawing.Point(192, 545)
        Me.VolumesVendaTextBox.Name = "VolumesVendaTextBox"
        Me.VolumesVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VolumesVendaTextBox.TabIndex = 37
        '
        'CaixaVendaTextBox
        '
        Me.CaixaVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "CaixaVenda", True))
        Me.CaixaVendaTextBox.Location = New System.Drawing.Point(192, 574)
        Me.CaixaVendaTextBox.Name = "CaixaVendaTextBox"
        Me.CaixaVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CaixaVendaTextBox.TabIndex = 39
        '
        'UsuarioVendaTextBox
        '
        Me.UsuarioVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "UsuarioVenda", True))
        Me.UsuarioVendaTextBox.Location = New System.Drawing.Point(192, 603)
        Me.UsuarioVendaTextBox.Name = "UsuarioVendaTextBox"
        Me.UsuarioVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.UsuarioVendaTextBox.TabIndex = 41
        '
        'ParcelasVendasTextBox
        '
        Me.ParcelasVendasTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "ParcelasVendas", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ParcelasVendasTextBox.Location = New System.Drawing.Point(192, 632)
        Me.ParcelasVendasTextBox.Name = "ParcelasVendasTextBox"
        Me.ParcelasVendasTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ParcelasVendasTextBox.TabIndex = 43
        '
        'FormasPagVendaTextBox
        '
        Me.FormasPagVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "FormasPagVenda", True))
        Me.FormasPagVendaTextBox.Location = New System.Drawing.Point(192, 661)
        Me.FormasPagVendaTextBox.Name = "FormasPagVendaTextBox"
        Me.FormasPagVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.FormasPagVendaTextBox.TabIndex = 45
        '
        'ImpostosVendaTextBox
        '
        Me.ImpostosVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "ImpostosVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ImpostosVendaTextBox.Location = New System.Drawing.Point(192, 690)
        Me.ImpostosVendaTextBox.Name = "ImpostosVendaTextBox"
        Me.ImpostosVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ImpostosVendaTextBox.TabIndex = 47
        '
        'ImagemCliVendaPictureBox
        '
        Me.ImagemCliVendaPictureBox.DataBindings.Add("Image", Me.TAB_VENDABindingSource, "ImagemCliVenda", True)
        Me.ImagemCliVendaPictureBox.Location = New System.Drawing.Point(192, 719)
        Me.ImagemCliVendaPictureBox.Name = "ImagemCliVendaPictureBox"
        Me.ImagemCliVendaPictureBox.Size = New System.Drawing.Size(100, 50)
        Me.ImagemCliVendaPictureBox.TabIndex = 49
        Me.ImagemCliVendaPictureBox.TabStop = False
        '
        'TipoDePrazoVendaTextBox
        '
        Me.TipoDePrazoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TipoDePrazoVenda", True))
        Me.TipoDePrazoVendaTextBox.Location = New System.Drawing.Point(192, 775)
        Me.TipoDePrazoVendaTextBox.Name = "TipoDePrazoVendaTextBox"
        Me.TipoDePrazoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoDePrazoVendaTextBox.TabIndex = 51
        '
        'ControleCaixa1VendaTextBox
        '
        Me.ControleCaixa1VendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "ControleCaixa1Venda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleCaixa1VendaTextBox.Location = New System.Drawing.Point(192, 804)
        Me.ControleCaixa1VendaTextBox.Name = "ControleCaixa1VendaTextBox"
        Me.ControleCaixa1VendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ControleCaixa1VendaTextBox.TabIndex = 53
        '
        'PedidoVendaTextBox
        '
        Me.PedidoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "PedidoVenda", True))
        Me.PedidoVendaTextBox.Location = New System.Drawing.Point(192, 833)
        Me.PedidoVendaTextBox.Name = "PedidoVendaTextBox"
        Me.PedidoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PedidoVendaTextBox.TabIndex = 55
        '
        'CodNomeCliVendaTextBox
        '
        Me.CodNomeCliVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "CodNomeCliVenda", True))
        Me.CodNomeCliVendaTextBox.Location = New System.Drawing.Point(192, 862)
        Me.CodNomeCliVendaTextBox.Name = "CodNomeCliVendaTextBox"
        Me.CodNomeCliVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodNomeCliVendaTextBox.TabIndex = 57
        '
        'SubTotalVendaTextBox
        '
        Me.SubTotalVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "SubTotalVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.SubTotalVendaTextBox.Location = New System.Drawing.Point(192, 891)
        Me.SubTotalVendaTextBox.Name = "SubTotalVendaTextBox"
        Me.SubTotalVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SubTotalVendaTextBox.TabIndex = 59
        '
        'DescontoVendaTextBox
        '
        Me.DescontoVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "DescontoVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DescontoVendaTextBox.Location = New System.Drawing.Point(192, 920)
        Me.DescontoVendaTextBox.Name = "DescontoVendaTextBox"
        Me.DescontoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DescontoVendaTextBox.TabIndex = 61
        '
        'AcrescimoVendaTextBox
        '
        Me.AcrescimoVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "AcrescimoVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.AcrescimoVendaTextBox.Location = New System.Drawing.Point(192, 949)
        Me.AcrescimoVendaTextBox.Name = "AcrescimoVendaTextBox"
        Me.AcrescimoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AcrescimoVendaTextBox.TabIndex = 63
        '
        'TotalComDescVendaTextBox
        '
        Me.TotalComDescVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "TotalComDescVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TotalComDescVendaTextBox.Location = New System.Drawing.Point(192, 978)
        Me.TotalComDescVendaTextBox.Name = "TotalComDescVendaTextBox"
        Me.TotalComDescVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TotalComDescVendaTextBox.TabIndex = 65
        '
        'AVistaVendaTextBox
        '
        Me.AVistaVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "AVistaVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.AVistaVendaTextBox.Location = New System.Drawing.Point(192, 1007)
        Me.AVistaVendaTextBox.Name = "AVistaVendaTextBox"
        Me.AVistaVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AVistaVendaTextBox.TabIndex = 67
        '
        'ValorPagoVendaTextBox
        '
        Me.ValorPagoVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "ValorPagoVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ValorPagoVendaTextBox.Location = New System.Drawing.Point(192, 1036)
        Me.ValorPagoVendaTextBox.Name = "ValorPagoVendaTextBox"
        Me.ValorPagoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ValorPagoVendaTextBox.TabIndex = 69
        '
        'APrazoVendaTextBox
        '
        Me.APrazoVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "APrazoVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.APrazoVendaTextBox.Location = New System.Drawing.Point(192, 1065)
        Me.APrazoVendaTextBox.Name = "APrazoVendaTextBox"
        Me.APrazoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.APrazoVendaTextBox.TabIndex = 71
        '
        'TrocoVendaTextBox
        '
        Me.TrocoVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "TrocoVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TrocoVendaTextBox.Location = New System.Drawing.Point(192, 1094)
        Me.TrocoVendaTextBox.Name = "TrocoVendaTextBox"
        Me.TrocoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TrocoVendaTextBox.TabIndex = 73
        '
        'ContratoFichaVendaTextBox
        '
        Me.ContratoFichaVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ContratoFichaVenda", True))
        Me.ContratoFichaVendaTextBox.Location = New System.Drawing.Point(192, 1123)
        Me.ContratoFichaVendaTextBox.Name = "ContratoFichaVendaTextBox"
        Me.ContratoFichaVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ContratoFichaVendaTextBox.TabIndex = 75
        '
        'TributosVendaTextBox
        '
        Me.TributosVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "TributosVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TributosVendaTextBox.Location = New System.Drawing.Point(192, 1152)
        Me.TributosVendaTextBox.Name = "TributosVendaTextBox"
        Me.TributosVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TributosVendaTextBox.TabIndex = 77
        '
        'DescPercentualVendaTextBox
        '
        Me.DescPercentualVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "DescPercentualVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DescPercentualVendaTextBox.Location = New System.Drawing.Point(192, 1181)
        Me.DescPercentualVendaTextBox.Name = "DescPercentualVendaTextBox"
        Me.DescPercentualVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DescPercentualVendaTextBox.TabIndex = 79
        '
        'PercComissaoVendaTextBox
        '
        Me.PercComissaoVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "PercComissaoVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PercComissaoVendaTextBox.Location = New System.Drawing.Point(192, 1210)
        Me.PercComissaoVendaTextBox.Name = "PercComissaoVendaTextBox"
        Me.PercComissaoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PercComissaoVendaTextBox.TabIndex = 81
        '
        'ValorComissaoVendaTextBox
        '
        Me.ValorComissaoVendaTextBox.DataBindings.Add("Text", Me.TAB_VENDABindingSource, "ValorComissaoVenda", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ValorComissaoVendaTextBox.Location = New System.Drawing.Point(192, 1239)
        Me.ValorComissaoVendaTextBox.Name = "ValorComissaoVendaTextBox"
        Me.ValorComissaoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ValorComissaoVendaTextBox.TabIndex = 83
        '
        'ID_ChaveNFeVendaTextBox
        '
        Me.ID_ChaveNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ID_ChaveNFeVenda", True))
        Me.ID_ChaveNFeVendaTextBox.Location = New System.Drawing.Point(192, 1268)
        Me.ID_ChaveNFeVendaTextBox.Name = "ID_ChaveNFeVendaTextBox"
        Me.ID_ChaveNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ID_ChaveNFeVendaTextBox.TabIndex = 85
        '
        'ModNFeVendaTextBox
        '
        Me.ModNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "ModNFeVenda", True))
        Me.ModNFeVendaTextBox.Location = New System.Drawing.Point(192, 1297)
        Me.ModNFeVendaTextBox.Name = "ModNFeVendaTextBox"
        Me.ModNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ModNFeVendaTextBox.TabIndex = 87
        '
        'IndPagtoNFeVendaTextBox
        '
        Me.IndPagtoNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "IndPagtoNFeVenda", True))
        Me.IndPagtoNFeVendaTextBox.Location = New System.Drawing.Point(192, 1326)
        Me.IndPagtoNFeVendaTextBox.Name = "IndPagtoNFeVendaTextBox"
        Me.IndPagtoNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IndPagtoNFeVendaTextBox.TabIndex = 89
        '
        'SerieNFeVendaTextBox
        '
        Me.SerieNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "SerieNFeVenda", True))
        Me.SerieNFeVendaTextBox.Location = New System.Drawing.Point(192, 1355)
        Me.SerieNFeVendaTextBox.Name = "SerieNFeVendaTextBox"
        Me.SerieNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SerieNFeVendaTextBox.TabIndex = 91
        '
        'NumNFeVendaTextBox
        '
        Me.NumNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "NumNFeVenda", True))
        Me.NumNFeVendaTextBox.Location = New System.Drawing.Point(192, 1384)
        Me.NumNFeVendaTextBox.Name = "NumNFeVendaTextBox"
        Me.NumNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NumNFeVendaTextBox.TabIndex = 93
        '
        'TipoAmbNFeVendaTextBox
        '
        Me.TipoAmbNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "TipoAmbNFeVenda", True))
        Me.TipoAmbNFeVendaTextBox.Location = New System.Drawing.Point(192, 1413)
        Me.TipoAmbNFeVendaTextBox.Name = "TipoAmbNFeVendaTextBox"
        Me.TipoAmbNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoAmbNFeVendaTextBox.TabIndex = 95
        '
        'NProtNFeVendaTextBox
        '
        Me.NProtNFeVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "nProtNFeVenda", True))
        Me.NProtNFeVendaTextBox.Location = New System.Drawing.Point(192, 1442)
        Me.NProtNFeVendaTextBox.Name = "NProtNFeVendaTextBox"
        Me.NProtNFeVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NProtNFeVendaTextBox.TabIndex = 97
        '
        'SeriePlacaVendaTextBox
        '
        Me.SeriePlacaVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "SeriePlacaVenda", True))
        Me.SeriePlacaVendaTextBox.Location = New System.Drawing.Point(192, 1471)
        Me.SeriePlacaVendaTextBox.Name = "SeriePlacaVendaTextBox"
        Me.SeriePlacaVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SeriePlacaVendaTextBox.TabIndex = 99
        '
        'EquipamentoVeiculoVendaTextBox
        '
        Me.EquipamentoVeiculoVendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDABindingSource, "EquipamentoVeiculoVenda", True))
        Me.EquipamentoVeiculoVendaTextBox.Location = New System.Drawing.Point(192, 1500)
        Me.EquipamentoVeiculoVendaTextBox.Name = "EquipamentoVeiculoVendaTextBox"
        Me.EquipamentoVeiculoVendaTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EquipamentoVeiculoVendaTextBox.TabIndex = 101
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(CodigoBarrasProdLabel)
        Me.Panel2.Controls.Add(Me.CodigoBarrasProdTextBox)
        Me.Panel2.Controls.Add(ProdutoProdLabel)
        Me.Panel2.Controls.Add(Me.ProdutoProdTextBox)
        Me.Panel2.Controls.Add(UNProdLabel)
        Me.Panel2.Controls.Add(Me.UNProdTextBox)
        Me.Panel2.Controls.Add(VendedorProdLabel)
        Me.Panel2.Controls.Add(Me.VendedorProdTextBox)
        Me.Panel2.Controls.Add(MarcaProdLabel)
        Me.Panel2.Controls.Add(Me.MarcaProdTextBox)
        Me.Panel2.Controls.Add(CorProdLabel)
        Me.Panel2.Controls.Add(Me.CorProdTextBox)
        Me.Panel2.Controls.Add(TamanhoProdLabel)
        Me.Panel2.Controls.Add(Me.TamanhoProdTextBox)
        Me.Panel2.Controls.Add(PesoProdLabel)
        Me.Panel2.Controls.Add(Me.PesoProdTextBox)
        Me.Panel2.Controls.Add(LocalizacaoProdLabel)
        Me.Panel2.Controls.Add(Me.LocalizacaoProdTextBox)
        Me.Panel2.Controls.Add(QuantVarejoProdLabel)
        Me.Panel2.Controls.Add(Me.QuantVarejoProdTextBox)
        Me.Panel2.Controls.Add(QuantDepositoProdLabel)
        Me.Panel2.Controls.Add(Me.QuantDepositoProdTextBox)
        Me.Panel2.Controls.Add(DescPercentualItemProdLabel)
        Me.Panel2.Controls.Add(Me.DescPercentualItemProdTextBox)
        Me.Panel2.Controls.Add(TipoDeQuantidadeProdLabel)
        Me.Panel2.Controls.Add(Me.TipoDeQuantidadeProdTextBox)
        Me.Panel2.Controls.Add(CasasDecimaisProdLabel)
        Me.Panel2.Controls.Add(Me.CasasDecimaisProdTextBox)
        Me.Panel2.Controls.Add(CaixaProdLabel)
        Me.Panel2.Controls.Add(Me.CaixaProdTextBox)
        Me.Panel2.Controls.Add(FormaPagProdLabel)
        Me.Panel2.Controls.Add(Me.FormaPagProdTextBox)
        Me.Panel2.Controls.Add(UsuarioProdLabel)
        Me.Panel2.Controls.Add(Me.UsuarioProdTextBox)
        Me.Panel2.Controls.Add(TipoPrazoProdLabel)
        Me.Panel2.Controls.Add(Me.TipoPrazoProdTextBox)
        Me.Panel2.Controls.Add(StatusProdLabel)
        Me.Panel2.Controls.Add(Me.StatusProdTextBox)
        Me.Panel2.Controls.Add(DataCancelProdLabel)
        Me.Panel2.Controls.Add(Me.DataCancelProdMaskedTextBox)
        Me.Panel2.Controls.Add(TipoVendaProdLabel)
        Me.Panel2.Controls.Add(Me.TipoVendaProdTextBox)
        Me.Panel2.Controls.Add(NItemProdLabel)
        Me.Panel2.Controls.Add(Me.NItemProdTextBox)
        Me.Panel2.Controls.Add(CodCliProdLabel)
        Me.Panel2.Controls.Add(Me.CodCliProdTextBox)
        Me.Panel2.Controls.Add(PreSaldoProdLabel)
        Me.Panel2.Controls.Add(Me.PreSaldoProdTextBox)
        Me.Panel2.Controls.Add(VolumesVendaProdLabel)
        Me.Panel2.Controls.Add(Me.VolumesVendaProdTextBox)
        Me.Panel2.Controls.Add(PedidoVendaProdutoLabel)
        Me.Panel2.Controls.Add(Me.PedidoVendaProdutoTextBox)
        Me.Panel2.Controls.Add(ControleProdutoLabel)
        Me.Panel2.Controls.Add(Me.ControleProdutoTextBox)
        Me.Panel2.Controls.Add(QuantidadeProdLabel)
        Me.Panel2.Controls.Add(Me.QuantidadeProdTextBox)
        Me.Panel2.Controls.Add(PrecoUntProdLabel)
        Me.Panel2.Controls.Add(Me.PrecoUntProdTextBox)
        Me.Panel2.Controls.Add(PrecoTotalProdLabel)
        Me.Panel2.Controls.Add(Me.PrecoTotalProdTextBox)
        Me.Panel2.Controls.Add(DescontoProdLabel)
        Me.Panel2.Controls.Add(Me.DescontoProdTextBox)
        Me.Panel2.Controls.Add(DataProdLabel)
        Me.Panel2.Controls.Add(Me.DataProdDateTimePicker)
        Me.Panel2.Controls.Add(AliquotaProdLabel)
        Me.Panel2.Controls.Add(Me.AliquotaProdTextBox)
        Me.Panel2.Controls.Add(TributosProdLabel)
        Me.Panel2.Controls.Add(Me.TributosProdTextBox)
        Me.Panel2.Controls.Add(ImpostosProdLabel)
        Me.Panel2.Controls.Add(Me.ImpostosProdTextBox)
        Me.Panel2.Controls.Add(QtdAtualEstoqueProdLabel)
        Me.Panel2.Controls.Add(Me.QtdAtualEstoqueProdTextBox)
        Me.Panel2.Controls.Add(ValorLiquidoProdLabel)
        Me.Panel2.Controls.Add(Me.ValorLiquidoProdTextBox)
        Me.Panel2.Controls.Add(CustoMedioEstoqueProdLabel)
        Me.Panel2.Controls.Add(Me.CustoMedioEstoqueProdTextBox)
        Me.Panel2.Controls.Add(MargemMediaLucroEstoqueProdLabel)
        Me.Panel2.Controls.Add(Me.MargemMediaLucroEstoqueProdTextBox)
        Me.Panel2.Location = New System.Drawing.Point(563, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 10)
        Me.Panel2.TabIndex = 82
        '
        'CodigoBarrasProdTextBox
        '
        Me.CodigoBarrasProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CodigoBarrasProd", True))
        Me.CodigoBarrasProdTextBox.Location = New System.Drawing.Point(232, 26)
        Me.CodigoBarrasProdTextBox.Name = "CodigoBarrasProdTextBox"
        Me.CodigoBarrasProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CodigoBarrasProdTextBox.TabIndex = 1
        '
        'TAB_VENDA_PRODUTOSBindingSource
        '
        Me.TAB_VENDA_PRODUTOSBindingSource.DataMember = "TAB_VENDA_TAB_VENDA_PRODUTOS"
        Me.TAB_VENDA_PRODUTOSBindingSource.DataSource = Me.TAB_VENDABindingSource
        '
        'ProdutoProdTextBox
        '
        Me.ProdutoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ProdutoProd", True))
        Me.ProdutoProdTextBox.Location = New System.Drawing.Point(232, 55)
        Me.ProdutoProdTextBox.Name = "ProdutoProdTextBox"
        Me.ProdutoProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ProdutoProdTextBox.TabIndex = 3
        '
        'UNProdTextBox
        '
        Me.UNProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "UNProd", True))
        Me.UNProdTextBox.Location = New System.Drawing.Point(232, 84)
        Me.UNProdTextBox.Name = "UNProdTextBox"
        Me.UNProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.UNProdTextBox.TabIndex = 5
        '
        'VendedorProdTextBox
        '
        Me.VendedorProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "VendedorProd", True))
        Me.VendedorProdTextBox.Location = New System.Drawing.Point(232, 113)
        Me.VendedorProdTextBox.Name = "VendedorProdTextBox"
        Me.VendedorProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.VendedorProdTextBox.TabIndex = 7
        '
        'MarcaProdTextBox
        '
        Me.MarcaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "MarcaProd", True))
        Me.MarcaProdTextBox.Location = New System.Drawing.Point(232, 142)
        Me.MarcaProdTextBox.Name = "MarcaProdTextBox"
        Me.MarcaProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.MarcaProdTextBox.TabIndex = 9
        '
        'CorProdTextBox
        '
        Me.CorProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CorProd", True))
        Me.CorProdTextBox.Location = New System.Drawing.Point(232, 171)
        Me.CorProdTextBox.Name = "CorProdTextBox"
        Me.CorProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CorProdTextBox.TabIndex = 11
        '
        'TamanhoProdTextBox
        '
        Me.TamanhoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TamanhoProd", True))
        Me.TamanhoProdTextBox.Location = New System.Drawing.Point(232, 200)
        Me.TamanhoProdTextBox.Name = "TamanhoProdTextBox"
        Me.TamanhoProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.TamanhoProdTextBox.TabIndex = 13
        '
        'PesoProdTextBox
        '
        Me.PesoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PesoProd", True))
        Me.PesoProdTextBox.Location = New System.Drawing.Point(232, 229)
        Me.PesoProdTextBox.Name = "PesoProdTextBox"
        Me.PesoProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.PesoProdTextBox.TabIndex = 15
        '
        'LocalizacaoProdTextBox
        '
        Me.LocalizacaoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "LocalizacaoProd", True))
        Me.LocalizacaoProdTextBox.Location = New System.Drawing.Point(232, 258)
        Me.LocalizacaoProdTextBox.Name = "LocalizacaoProdTextBox"
        Me.LocalizacaoProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.LocalizacaoProdTextBox.TabIndex = 17
        '
        'QuantVarejoProdTextBox
        '
        Me.QuantVarejoProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QuantVarejoProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QuantVarejoProdTextBox.Location = New System.Drawing.Point(232, 287)
        Me.QuantVarejoProdTextBox.Name = "QuantVarejoProdTextBox"
        Me.QuantVarejoProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.QuantVarejoProdTextBox.TabIndex = 19
        '
        'QuantDepositoProdTextBox
        '
        Me.QuantDepositoProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QuantDepositoProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QuantDepositoProdTextBox.Location = New System.Drawing.Point(232, 316)
        Me.QuantDepositoProdTextBox.Name = "QuantDepositoProdTextBox"
        Me.QuantDepositoProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.QuantDepositoProdTextBox.TabIndex = 21
        '
        'DescPercentualItemProdTextBox
        '
        Me.DescPercentualItemProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "DescPercentualItemProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DescPercentualItemProdTextBox.Location = New System.Drawing.Point(232, 345)
        Me.DescPercentualItemProdTextBox.Name = "DescPercentualItemProdTextBox"
        Me.DescPercentualItemProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DescPercentualItemProdTextBox.TabIndex = 23
        '
        'TipoDeQuantidadeProdTextBox
        '
        Me.TipoDeQuantidadeProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TipoDeQuantidadeProd", True))
        Me.TipoDeQuantidadeProdTextBox.Location = New System.Drawing.Point(232, 374)
        Me.TipoDeQuantidadeProdTextBox.Name = "TipoDeQuantidadeProdTextBox"
        Me.TipoDeQuantidadeProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.TipoDeQuantidadeProdTextBox.TabIndex = 25
        '
        'CasasDecimaisProdTextBox
        '
        Me.CasasDecimaisProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CasasDecimaisProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CasasDecimaisProdTextBox.Location = New System.Drawing.Point(232, 403)
        Me.CasasDecimaisProdTextBox.Name = "CasasDecimaisProdTextBox"
        Me.CasasDecimaisProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CasasDecimaisProdTextBox.TabIndex = 27
        '
        'CaixaProdTextBox
        '
        Me.CaixaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CaixaProd", True))
        Me.CaixaProdTextBox.Location = New System.Drawing.Point(232, 432)
        Me.CaixaProdTextBox.Name = "CaixaProdTextBox"
        Me.CaixaProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CaixaProdTextBox.TabIndex = 29
        '
        'FormaPagProdTextBox
        '
        Me.FormaPagProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "FormaPagProd", True))
        Me.FormaPagProdTextBox.Location = New System.Drawing.Point(232, 461)
        Me.FormaPagProdTextBox.Name = "FormaPagProdTextBox"
        Me.FormaPagProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.FormaPagProdTextBox.TabIndex = 31
        '
        'UsuarioProdTextBox
        '
        Me.UsuarioProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "UsuarioProd", True))
        Me.UsuarioProdTextBox.Location = New System.Drawing.Point(232, 490)
        Me.UsuarioProdTextBox.Name = "UsuarioProdTextBox"
        Me.UsuarioProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.UsuarioProdTextBox.TabIndex = 33
        '
        'TipoPrazoProdTextBox
        '
        Me.TipoPrazoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TipoPrazoProd", True))
        Me.TipoPrazoProdTextBox.Location = New System.Drawing.Point(232, 519)
        Me.TipoPrazoProdTextBox.Name = "TipoPrazoProdTextBox"
        Me.TipoPrazoProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.TipoPrazoProdTextBox.TabIndex = 35
        '
        'StatusProdTextBox
        '
        Me.StatusProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "StatusProd", True))
        Me.StatusProdTextBox.Location = New System.Drawing.Point(232, 548)
        Me.StatusProdTextBox.Name = "StatusProdTextBox"
        Me.StatusProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.StatusProdTextBox.TabIndex = 37
        '
        'DataCancelProdMaskedTextBox
        '
        Me.DataCancelProdMaskedTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "DataCancelProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DataCancelProdMaskedTextBox.Location = New System.Drawing.Point(232, 577)
        Me.DataCancelProdMaskedTextBox.Name = "DataCancelProdMaskedTextBox"
        Me.DataCancelProdMaskedTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DataCancelProdMaskedTextBox.TabIndex = 39
        '
        'TipoVendaProdTextBox
        '
        Me.TipoVendaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TipoVendaProd", True))
        Me.TipoVendaProdTextBox.Location = New System.Drawing.Point(232, 606)
        Me.TipoVendaProdTextBox.Name = "TipoVendaProdTextBox"
        Me.TipoVendaProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.TipoVendaProdTextBox.TabIndex = 41
        '
        'NItemProdTextBox
        '
        Me.NItemProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "nItemProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NItemProdTextBox.Location = New System.Drawing.Point(232, 635)
        Me.NItemProdTextBox.Name = "NItemProdTextBox"
        Me.NItemProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.NItemProdTextBox.TabIndex = 43
        '
        'CodCliProdTextBox
        '
        Me.CodCliProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CodCliProd", True))
        Me.CodCliProdTextBox.Location = New System.Drawing.Point(232, 664)
        Me.CodCliProdTextBox.Name = "CodCliProdTextBox"
        Me.CodCliProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CodCliProdTextBox.TabIndex = 45
        '
        'PreSaldoProdTextBox
        '
        Me.PreSaldoProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PreSaldoProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PreSaldoProdTextBox.Location = New System.Drawing.Point(232, 693)
        Me.PreSaldoProdTextBox.Name = "PreSaldoProdTextBox"
        Me.PreSaldoProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.PreSaldoProdTextBox.TabIndex = 47
        '
        'VolumesVendaProdTextBox
        '
        Me.VolumesVendaProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "VolumesVendaProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VolumesVendaProdTextBox.Location = New System.Drawing.Point(232, 722)
        Me.VolumesVendaProdTextBox.Name = "VolumesVendaProdTextBox"
        Me.VolumesVendaProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.VolumesVendaProdTextBox.TabIndex = 49
        '
        'PedidoVendaProdutoTextBox
        '
        Me.PedidoVendaProdutoTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PedidoVendaProduto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PedidoVendaProdutoTextBox.Location = New System.Drawing.Point(232, 751)
        Me.PedidoVendaProdutoTextBox.Name = "PedidoVendaProdutoTextBox"
        Me.PedidoVendaProdutoTextBox.Size = New System.Drawing.Size(200, 23)
        Me.PedidoVendaProdutoTextBox.TabIndex = 51
        '
        'ControleProdutoTextBox
        '
        Me.ControleProdutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ControleProduto", True))
        Me.ControleProdutoTextBox.Location = New System.Drawing.Point(232, 780)
        Me.ControleProdutoTextBox.Name = "ControleProdutoTextBox"
        Me.ControleProdutoTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ControleProdutoTextBox.TabIndex = 53
        '
        'QuantidadeProdTextBox
        '
        Me.QuantidadeProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QuantidadeProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QuantidadeProdTextBox.Location = New System.Drawing.Point(232, 809)
        Me.QuantidadeProdTextBox.Name = "QuantidadeProdTextBox"
        Me.QuantidadeProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.QuantidadeProdTextBox.TabIndex = 55
        '
        'PrecoUntProdTextBox
        '
        Me.PrecoUntProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PrecoUntProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PrecoUntProdTextBox.Location = New System.Drawing.Point(232, 838)
        Me.PrecoUntProdTextBox.Name = "PrecoUntProdTextBox"
        Me.PrecoUntProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.PrecoUntProdTextBox.TabIndex = 57
        '
        'PrecoTotalProdTextBox
        '
        Me.PrecoTotalProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PrecoTotalProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PrecoTotalProdTextBox.Location = New System.Drawing.Point(232, 867)
        Me.PrecoTotalProdTextBox.Name = "PrecoTotalProdTextBox"
        Me.PrecoTotalProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.PrecoTotalProdTextBox.TabIndex = 59
        '
        'DescontoProdTextBox
        '
        Me.DescontoProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "DescontoProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DescontoProdTextBox.Location = New System.Drawing.Point(232, 896)
        Me.DescontoProdTextBox.Name = "DescontoProdTextBox"
        Me.DescontoProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.DescontoProdTextBox.TabIndex = 61
        '
        'DataProdDateTimePicker
        '
        Me.DataProdDateTimePicker.DataBindings.Add("Value", Me.TAB_VENDA_PRODUTOSBindingSource, "DataProd", True)
        Me.DataProdDateTimePicker.Location = New System.Drawing.Point(232, 925)
        Me.DataProdDateTimePicker.Name = "DataProdDateTimePicker"
        Me.DataProdDateTimePicker.Size = New System.Drawing.Size(200, 23)
        Me.DataProdDateTimePicker.TabIndex = 63
        '
        'AliquotaProdTextBox
        '
        Me.AliquotaProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "AliquotaProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.AliquotaProdTextBox.Location = New System.Drawing.Point(232, 954)
        Me.AliquotaProdTextBox.Name = "AliquotaProdTextBox"
        Me.AliquotaProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.AliquotaProdTextBox.TabIndex = 65
        '
        'TributosProdTextBox
        '
        Me.TributosProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TributosProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TributosProdTextBox.Location = New System.Drawing.Point(232, 983)
        Me.TributosProdTextBox.Name = "TributosProdTextBox"
        Me.TributosProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.TributosProdTextBox.TabIndex = 67
        '
        'ImpostosProdTextBox
        '
        Me.ImpostosProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ImpostosProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ImpostosProdTextBox.Location = New System.Drawing.Point(232, 1012)
        Me.ImpostosProdTextBox.Name = "ImpostosProdTextBox"
        Me.ImpostosProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ImpostosProdTextBox.TabIndex = 69
        '
        'QtdAtualEstoqueProdTextBox
        '
        Me.QtdAtualEstoqueProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QtdAtualEstoqueProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QtdAtualEstoqueProdTextBox.Location = New System.Drawing.Point(232, 1041)
        Me.QtdAtualEstoqueProdTextBox.Name = "QtdAtualEstoqueProdTextBox"
        Me.QtdAtualEstoqueProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.QtdAtualEstoqueProdTextBox.TabIndex = 71
        '
        'ValorLiquidoProdTextBox
        '
        Me.ValorLiquidoProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ValorLiquidoProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ValorLiquidoProdTextBox.Location = New System.Drawing.Point(232, 1070)
        Me.ValorLiquidoProdTextBox.Name = "ValorLiquidoProdTextBox"
        Me.ValorLiquidoProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.ValorLiquidoProdTextBox.TabIndex = 73
        '
        'CustoMedioEstoqueProdTextBox
        '
        Me.CustoMedioEstoqueProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CustoMedioEstoqueProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CustoMedioEstoqueProdTextBox.Location = New System.Drawing.Point(232, 1099)
        Me.CustoMedioEstoqueProdTextBox.Name = "CustoMedioEstoqueProdTextBox"
        Me.CustoMedioEstoqueProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.CustoMedioEstoqueProdTextBox.TabIndex = 75
        '
        'MargemMediaLucroEstoqueProdTextBox
        '
        Me.MargemMediaLucroEstoqueProdTextBox.DataBindings.Add("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "MargemMediaLucroEstoqueProd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.MargemMediaLucroEstoqueProdTextBox.Location = New System.Drawing.Point(232, 1128)
        Me.MargemMediaLucroEstoqueProdTextBox.Name = "MargemMediaLucroEstoqueProdTextBox"
        Me.MargemMediaLucroEstoqueProdTextBox.Size = New System.Drawing.Size(200, 23)
        Me.MargemMediaLucroEstoqueProdTextBox.TabIndex = 77
        '
        'TAB_VENDATableAdapter
        '
        Me.TAB_VENDATableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Cabecalho_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Cad_Cidade_IBGETableAdapter = Nothing
        Me.TableAdapterManager.CadastroItens_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CCe_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CFOP_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CST_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Destinatario_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Duplicatas_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Emitente_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Fatura_NFeTableAdapter = Nothing
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Inultilzacao_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Itens_NFeTableAdapter = Nothing
        Me.TableAdapterManager.StatusInfoProt_NFeTableAdapter = Nothing
        Me.TableAdapterManager.TAB_CLIENTETableAdapter = Nothing
        Me.TableAdapterManager.TAB_ESTOQUETableAdapter = Nothing
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Me.TAB_VENDA_PRODUTOSTableAdapter
        Me.TableAdapterManager.TAB_VENDATableAdapter = Me.TAB_VENDATableAdapter
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.Transportadora_NFeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Xml_NFeTableAdapter = Nothing
        '
        'TAB_VENDA_PRODUTOSTableAdapter
        '
        Me.TAB_VENDA_PRODUTOSTableAdapter.ClearBeforeFill = True
        '
        'TAB_VENDA_PRODUTOSDataGridView
        '
        Me.TAB_VENDA_PRODUTOSDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.TAB_VENDA_PRODUTOSDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TAB_VENDA_PRODUTOSDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_VENDA_PRODUTOSDataGridView.AutoGenerateColumns = False
        Me.TAB_VENDA_PRODUTOSDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TAB_VENDA_PRODUTOSDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.TAB_VENDA_PRODUTOSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDA_PRODUTOSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nItemProd, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn48, Me.ValorLiquidoProd, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.CaixaProd, Me.FormaPagProd, Me.UsuarioProd, Me.TipoPrazoProd, Me.StatusProd, Me.DataCancelProd, Me.TipoVendaProd, Me.CodCliProd, Me.PreSaldoProd, Me.ServicoVendaProd, Me.DataGridViewTextBoxColumn63, Me.PrUnitCustoProd, Me.PrTotalCustoProd, Me.MargemLucroProd, Me.LucroRealProd, Me.DataGridViewTextBoxColumn64})
        Me.TAB_VENDA_PRODUTOSDataGridView.DataSource = Me.TAB_VENDA_PRODUTOSBindingSource
        Me.TAB_VENDA_PRODUTOSDataGridView.GridColor = System.Drawing.SystemColors.MenuHighlight
        Me.TAB_VENDA_PRODUTOSDataGridView.Location = New System.Drawing.Point(5, 486)
        Me.TAB_VENDA_PRODUTOSDataGridView.Name = "TAB_VENDA_PRODUTOSDataGridView"
        Me.TAB_VENDA_PRODUTOSDataGridView.ReadOnly = True
        Me.TAB_VENDA_PRODUTOSDataGridView.Size = New System.Drawing.Size(1006, 133)
        Me.TAB_VENDA_PRODUTOSDataGridView.TabIndex = 247
        '
        'nItemProd
        '
        Me.nItemProd.DataPropertyName = "nItemProd"
        Me.nItemProd.HeaderText = "Nº Item"
        Me.nItemProd.Name = "nItemProd"
        Me.nItemProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "CodigoBarrasProd"
        Me.DataGridViewTextBoxColumn40.FillWeight = 130.0!
        Me.DataGridViewTextBoxColumn40.HeaderText = "Cód. Barras"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Width = 130
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "ProdutoProd"
        Me.DataGridViewTextBoxColumn41.FillWeight = 380.0!
        Me.DataGridViewTextBoxColumn41.HeaderText = "Produto/Desc."
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Width = 380
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "UNProd"
        Me.DataGridViewTextBoxColumn42.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn42.HeaderText = "UN"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Width = 40
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "QuantidadeProd"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn43.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn43.HeaderText = "Qtd"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 60
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "PrecoUntProd"
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn44.HeaderText = "Pr. Unit."
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "DescontoProd"
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn50.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn50.HeaderText = "Desconto"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "PrecoTotalProd"
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn45.HeaderText = "Pr. Total"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "VendedorProd"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Vendedor"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MarcaProd"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Marca/Fabr."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "CorProd"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Cor"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'ValorLiquidoProd
        '
        Me.ValorLiquidoProd.DataPropertyName = "ValorLiquidoProd"
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.ValorLiquidoProd.DefaultCellStyle = DataGridViewCellStyle7
        Me.ValorLiquidoProd.HeaderText = "Valor Liquido"
        Me.ValorLiquidoProd.Name = "ValorLiquidoProd"
        Me.ValorLiquidoProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TamanhoProd"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tamanho"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PesoProd"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Peso"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LocalizacaoProd"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Localizacao"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "QuantVarejoProd"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Quant.Varejo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "QuantDepositoProd"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Quant. Depos."
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DataProd"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "DescPercentualItemProd"
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn9.HeaderText = "Desc.%"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "TipoDeQuantidadeProd"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Tipo Qtd"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "CasasDecimaisProd"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Casas Dec."
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "AliquotaProd"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Aliquota"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "TributosProd"
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn61.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn61.HeaderText = "Tributos"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "ImpostosProd"
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn62.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn62.HeaderText = "Impostos"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'CaixaProd
        '
        Me.CaixaProd.DataPropertyName = "CaixaProd"
        Me.CaixaProd.HeaderText = "Caixa"
        Me.CaixaProd.Name = "CaixaProd"
        Me.CaixaProd.ReadOnly = True
        '
        'FormaPagProd
        '
        Me.FormaPagProd.DataPropertyName = "FormaPagProd"
        Me.FormaPagProd.HeaderText = "Forma Pag"
        Me.FormaPagProd.Name = "FormaPagProd"
        Me.FormaPagProd.ReadOnly = True
        '
        'UsuarioProd
        '
        Me.UsuarioProd.DataPropertyName = "UsuarioProd"
        Me.UsuarioProd.HeaderText = "Usuário"
        Me.UsuarioProd.Name = "UsuarioProd"
        Me.UsuarioProd.ReadOnly = True
        '
        'TipoPrazoProd
        '
        Me.TipoPrazoProd.DataPropertyName = "TipoPrazoProd"
        Me.TipoPrazoProd.HeaderText = "Tipo Prazo"
        Me.TipoPrazoProd.Name = "TipoPrazoProd"
        Me.TipoPrazoProd.ReadOnly = True
        '
        'StatusProd
        '
        Me.StatusProd.DataPropertyName = "StatusProd"
        Me.StatusProd.HeaderText = "Status"
        Me.StatusProd.Name = "StatusProd"
        Me.StatusProd.ReadOnly = True
        '
        'DataCancelProd
        '
        Me.DataCancelProd.DataPropertyName = "DataCancelProd"
        Me.DataCancelProd.HeaderText = "Data Cancel"
        Me.DataCancelProd.Name = "DataCancelProd"
        Me.DataCancelProd.ReadOnly = True
        '
        'TipoVendaProd
        '
        Me.TipoVendaProd.DataPropertyName = "TipoVendaProd"
        Me.TipoVendaProd.HeaderText = "Tipo Venda"
        Me.TipoVendaProd.Name = "TipoVendaProd"
        Me.TipoVendaProd.ReadOnly = True
        '
        'CodCliProd
        '
        Me.CodCliProd.DataPropertyName = "CodCliProd"
        Me.CodCliProd.HeaderText = "Código Cliente"
        Me.CodCliProd.Name = "CodCliProd"
        Me.CodCliProd.ReadOnly = True
        '
        'PreSaldoProd
        '
        Me.PreSaldoProd.DataPropertyName = "PreSaldoProd"
        Me.PreSaldoProd.HeaderText = "Pré Saldo"
        Me.PreSaldoProd.Name = "PreSaldoProd"
        Me.PreSaldoProd.ReadOnly = True
        '
        'ServicoVendaProd
        '
        Me.ServicoVendaProd.DataPropertyName = "ServicoVendaProd"
        Me.ServicoVendaProd.HeaderText = "Servicos"
        Me.ServicoVendaProd.Name = "ServicoVendaProd"
        Me.ServicoVendaProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "PedidoVendaProduto"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Pedido"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'PrUnitCustoProd
        '
        Me.PrUnitCustoProd.DataPropertyName = "PrUnitCustoProd"
        Me.PrUnitCustoProd.HeaderText = "PrUnitCustoProd"
        Me.PrUnitCustoProd.Name = "PrUnitCustoProd"
        Me.PrUnitCustoProd.ReadOnly = True
        '
        'PrTotalCustoProd
        '
        Me.PrTotalCustoProd.DataPropertyName = "PrTotalCustoProd"
        Me.PrTotalCustoProd.HeaderText = "PrTotalCustoProd"
        Me.PrTotalCustoProd.Name = "PrTotalCustoProd"
        Me.PrTotalCustoProd.ReadOnly = True
        '
        'MargemLucroProd
        '
        Me.MargemLucroProd.DataPropertyName = "MargemLucroProd"
        Me.MargemLucroProd.HeaderText = "MargemLucroProd"
        Me.MargemLucroProd.Name = "MargemLucroProd"
        Me.MargemLucroProd.ReadOnly = True
        '
        'LucroRealProd
        '
        Me.LucroRealProd.DataPropertyName = "LucroRealProd"
        Me.LucroRealProd.HeaderText = "LucroRealProd"
        Me.LucroRealProd.Name = "LucroRealProd"
        Me.LucroRealProd.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "ControleProduto"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'TAB_VENDADataGridView
        '
        Me.TAB_VENDADataGridView.AllowUserToAddRows = False
        Me.TAB_VENDADataGridView.AllowUserToDeleteRows = False
        Me.TAB_VENDADataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_VENDADataGridView.AutoGenerateColumns = False
        Me.TAB_VENDADataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.TAB_VENDADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_VENDADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.PercComissaoVenda, Me.ValorComissaoVenda, Me.SerieNFeVenda, Me.NumNFeVenda, Me.TipoAmbNFeVenda, Me.ModNFeVenda, Me.ID_ChaveNFeVenda, Me.nProtNFeVenda, Me.SelecVenda, Me.TentativaCupomVenda, Me.CEPVenda, Me.XmlVenda, Me.VencimentosSegVenda})
        Me.TAB_VENDADataGridView.DataSource = Me.TAB_VENDABindingSource
        Me.TAB_VENDADataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TAB_VENDADataGridView.Location = New System.Drawing.Point(5, 179)
        Me.TAB_VENDADataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TAB_VENDADataGridView.Name = "TAB_VENDADataGridView"
        Me.TAB_VENDADataGridView.ReadOnly = True
        Me.TAB_VENDADataGridView.Size = New System.Drawing.Size(1006, 304)
        Me.TAB_VENDADataGridView.TabIndex = 246
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "TipoVenda"
        Me.DataGridViewTextBoxColumn23.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn23.HeaderText = "TIPO"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 120
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "StatusVendaOrcPreVenda"
        Me.DataGridViewTextBoxColumn24.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn24.HeaderText = "STATUS"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 120
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "PedidoVenda"
        Me.DataGridViewTextBoxColumn56.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn56.HeaderText = "PEDIDO"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Width = 70
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "DataVenda"
        Me.DataGridViewTextBoxColumn58.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn58.HeaderText = "DATA"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Width = 90
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "HoraVenda"
        Me.DataGridViewTextBoxColumn32.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn32.HeaderText = "HORA"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "NomeCliVenda"
        Me.DataGridViewTextBoxColumn6.FillWeight = 370.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "CLIENTE"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 370
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SubTotalVenda"
        DataGridViewCellStyle11.Format = "c2"
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn33.HeaderText = "SUBTOTAL"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "DescontoVenda"
        DataGridViewCellStyle12.Format = "c2"
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn34.HeaderText = "DESCONTO"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "AcrescimoVenda"
        DataGridViewCellStyle13.Format = "c2"
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn35.HeaderText = "ACRÉSCIMO"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "TotalComDescVenda"
        DataGridViewCellStyle14.Format = "c2"
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn36.HeaderText = "TOTAL"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "AVistaVenda"
        DataGridViewCellStyle15.Format = "c2"
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn37.HeaderText = "A VISTA"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "ValorPagoVenda"
        DataGridViewCellStyle16.Format = "c2"
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn57.HeaderText = "VL. PAGO"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "TrocoVenda"
        DataGridViewCellStyle17.Format = "c2"
        Me.DataGridViewTextBoxColumn59.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn59.HeaderText = "TROCO"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "APrazoVenda"
        DataGridViewCellStyle18.Format = "c2"
        Me.DataGridViewTextBoxColumn60.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn60.HeaderText = "A PRAZO"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "VendedorVenda"
        Me.DataGridViewTextBoxColumn2.HeaderText = "VENDEDOR"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "DescPercentualVenda"
        DataGridViewCellStyle19.Format = "c2"
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn47.HeaderText = "DESC%"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "CaixaVenda"
        Me.DataGridViewTextBoxColumn51.HeaderText = "CAIXA"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "UsuarioVenda"
        Me.DataGridViewTextBoxColumn52.HeaderText = "USUÁRIO"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "ParcelasVendas"
        Me.DataGridViewTextBoxColumn53.HeaderText = "PARC/"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "FormasPagVenda"
        Me.DataGridViewTextBoxColumn54.HeaderText = "FORMA PAG."
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'PercComissaoVenda
        '
        Me.PercComissaoVenda.DataPropertyName = "PercComissaoVenda"
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = "0,00"
        Me.PercComissaoVenda.DefaultCellStyle = DataGridViewCellStyle20
        Me.PercComissaoVenda.HeaderText = "%COMISSÃO"
        Me.PercComissaoVenda.Name = "PercComissaoVenda"
        Me.PercComissaoVenda.ReadOnly = True
        '
        'ValorComissaoVenda
        '
        Me.ValorComissaoVenda.DataPropertyName = "ValorComissaoVenda"
        DataGridViewCellStyle21.Format = "C2"
        DataGridViewCellStyle21.NullValue = "0,00"
        Me.ValorComissaoVenda.DefaultCellStyle = DataGridViewCellStyle21
        Me.ValorComissaoVenda.HeaderText = "R$COMISSÃO"
        Me.ValorComissaoVenda.Name = "ValorComissaoVenda"
        Me.ValorComissaoVenda.ReadOnly = True
        '
        'SerieNFeVenda
        '
        Me.SerieNFeVenda.DataPropertyName = "SerieNFeVenda"
        Me.SerieNFeVenda.HeaderText = "Série"
        Me.SerieNFeVenda.Name = "SerieNFeVenda"
        Me.SerieNFeVenda.ReadOnly = True
        '
        'NumNFeVenda
        '
        Me.NumNFeVenda.DataPropertyName = "NumNFeVenda"
        Me.NumNFeVenda.HeaderText = "Nº NFC-e"
        Me.NumNFeVenda.Name = "NumNFeVenda"
        Me.NumNFeVenda.ReadOnly = True
        '
        'TipoAmbNFeVenda
        '
        Me.TipoAmbNFeVenda.DataPropertyName = "TipoAmbNFeVenda"
        Me.TipoAmbNFeVenda.HeaderText = "Ambiente"
        Me.TipoAmbNFeVenda.Name = "TipoAmbNFeVenda"
        Me.TipoAmbNFeVenda.ReadOnly = True
        '
        'ModNFeVenda
        '
        Me.ModNFeVenda.DataPropertyName = "ModNFeVenda"
        Me.ModNFeVenda.HeaderText = "Modelo"
        Me.ModNFeVenda.Name = "ModNFeVenda"
        Me.ModNFeVenda.ReadOnly = True
        '
        'ID_ChaveNFeVenda
        '
        Me.ID_ChaveNFeVenda.DataPropertyName = "ID_ChaveNFeVenda"
        Me.ID_ChaveNFeVenda.HeaderText = "ID_Chave"
        Me.ID_ChaveNFeVenda.Name = "ID_ChaveNFeVenda"
        Me.ID_ChaveNFeVenda.ReadOnly = True
        '
        'nProtNFeVenda
        '
        Me.nProtNFeVenda.DataPropertyName = "nProtNFeVenda"
        Me.nProtNFeVenda.HeaderText = "nProtNFCe"
        Me.nProtNFeVenda.Name = "nProtNFeVenda"
        Me.nProtNFeVenda.ReadOnly = True
        '
        'SelecVenda
        '
        Me.SelecVenda.DataPropertyName = "SelecVenda"
        Me.SelecVenda.HeaderText = "SelecVenda"
        Me.SelecVenda.Name = "SelecVenda"
        Me.SelecVenda.ReadOnly = True
        '
        'TentativaCupomVenda
        '
        Me.TentativaCupomVenda.DataPropertyName = "TentativaCupomVenda"
        Me.TentativaCupomVenda.HeaderText = "TentativaCupomVenda"
        Me.TentativaCupomVenda.Name = "TentativaCupomVenda"
        Me.TentativaCupomVenda.ReadOnly = True
        '
        'CEPVenda
        '
        Me.CEPVenda.DataPropertyName = "CEPVenda"
        Me.CEPVenda.HeaderText = "CEPVenda"
        Me.CEPVenda.Name = "CEPVenda"
        Me.CEPVenda.ReadOnly = True
        '
        'XmlVenda
        '
        Me.XmlVenda.DataPropertyName = "XmlVenda"
        Me.XmlVenda.HeaderText = "XmlVenda"
        Me.XmlVenda.Name = "XmlVenda"
        Me.XmlVenda.ReadOnly = True
        '
        'VencimentosSegVenda
        '
        Me.VencimentosSegVenda.DataPropertyName = "VencimentosSegVenda"
        Me.VencimentosSegVenda.HeaderText = "VencimentosSegVenda"
        Me.VencimentosSegVenda.Name = "VencimentosSegVenda"
        Me.VencimentosSegVenda.ReadOnly = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.BtnNovo)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Location = New System.Drawing.Point(1, 102)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1015, 521)
        Me.Panel3.TabIndex = 248
        '
        'FrmConsultaVendasRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 625)
        Me.Controls.Add(Me.TAB_VENDA_PRODUTOSDataGridView)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TAB_VENDADataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmConsultaVendasRM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmConsultaVendasRM"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TAB_VENDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagemCliVendaPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TAB_VENDA_PRODUTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDA_PRODUTOSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_VENDADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
