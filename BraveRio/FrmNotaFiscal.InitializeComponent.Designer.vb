Partial Class FrmNotaFiscal
    Inherits System.Windows.Forms.Form

    'Itens de menu cujo tratador de evento estava escrito mas sem controle declarado
    Friend WithEvents AtuallizaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusNFeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastroDeProdutosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefazerCalculosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForçarNovaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.vICMSDesonImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pDifImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vICMSDIFImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSTIPIImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcIPIImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pIPIImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vIPIImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSTPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcIInfoImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qBaseCalcProdPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcPISSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vAliqProdPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pPISSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vPISSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qBaseCalcProdPISSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vAliqProdPISSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSTCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qBaseCalcProdCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vAliqProdCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcCofinsSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pCofinsSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vCofinsSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qBaseCalcCofinsSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vAliqProdCofinsSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcISSQNImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vAliqSSQNImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InfoAdicionalProdItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CESTItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vTotalTribItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VBaseCalcIPIImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.Itens_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cabecalho_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.VUnidImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QUnidImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VIPIImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PIPIImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSTIPIImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageIPIItens = New System.Windows.Forms.TabPage()
        Me.CEnqImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSeloImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CNPJProdImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ClEnqImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSDIFImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PDifImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSOpImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSDesonImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VCredICMSSNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PCredSNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.UFSTImpItensNFeComboBox = New System.Windows.Forms.ComboBox()
        Me.PBCOpImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.MotDestICMSImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSSTDestImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabControlImposto = New System.Windows.Forms.TabControl()
        Me.TabPageICMSItens = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.VBCSTDestImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSRetImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcSTRetImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PICMSSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PRedBCSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PMVASTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ModBaseCalcSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PICMSImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PRedBCImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ModBaseCalcImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.OrigemImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageIIitens = New System.Windows.Forms.TabPage()
        Me.VIOFImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VIInfoImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VDespAduImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcIInfoImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabPagePISItens = New System.Windows.Forms.TabPage()
        Me.VAliqProdPISSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QBaseCalcProdPISSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VPISSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PPISSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcPISSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VAliqProdPISImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QBaseCalcProdPISImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VPISImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PPISImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcPISImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSTPISImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageCofinsItens = New System.Windows.Forms.TabPage()
        Me.VAliqProdCofinsSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QBaseCalcCofinsSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VCofinsSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PCofinsSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcCofinsSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VAliqProdCofinsImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QBaseCalcProdCofinsImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VCofinsImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PCofinsImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcCofinsImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSTCofinsImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageISSQNitens = New System.Windows.Forms.TabPage()
        Me.CSitTribSSQNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CLisServSSQNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CMunFGSSQNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VAliqSSQNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcISSQNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageInfoAdprod = New System.Windows.Forms.TabPage()
        Me.InfoAdicionalProdItensNFeRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.BtnConsultaItens = New System.Windows.Forms.Button()
        Me.TextBoxProdutoFB = New System.Windows.Forms.TextBox()
        Me.VDescontoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VSeguroItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VFreteItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NCMItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VProdutosItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.BtnExcluirItem = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.VOutrosItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.CFOPItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VUnComercializacaoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QComercializacaoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PanelItens = New System.Windows.Forms.Panel()
        Me.ControleItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ControleNFeCabItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NumeroNFeCabItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NItemNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CProdutoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CEANItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NomeProdutoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NveOpcItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.EXTIPEItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.UComercializacaoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CEANTributacaoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.UTributacaoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QTributacaoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VUnTributacaoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.DadosImportacaoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.DetExportacaoOpcItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.DetEspecificoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.XPedidoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NItemPedidoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NFCIOpcItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VeiculoProdItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.MedicamentoItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ArmamentosItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CombustiveisItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NRECOPITextBox = New System.Windows.Forms.TextBox()
        Me.CNPJCadDestMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Destinatario_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BairroDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CNPJDestNFeCabMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.EmailDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.NomeDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.InscricaoEstadualSufDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.FoneDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.UFDestNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.NomeCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.ComplementoCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.CodMunCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.MunicipioCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.UFCadDestComboBox = New System.Windows.Forms.ComboBox()
        Me.CepCadDestMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.NomePaisDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CodMunDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CodPaisDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.LogradouroCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.LogradouroDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.ComplementoDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CepDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.BairroCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VTotalTributosNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VNotaFiscalNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSDesonNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.EspecieVolNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.BtnBuscarTransporta = New System.Windows.Forms.Button()
        Me.VOutroNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CnpjTransportaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.ControleDupTextBox = New System.Windows.Forms.TextBox()
        Me.Duplicatas_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fatura_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VFreteNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VIINFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VSeguroNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.MarcaVolNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.NVolumesVolNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.NomeTransportaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.InscEstadualTransportaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.QVolumesVolNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoTransportaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.PlacaVeicNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.MunicipioTransportaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VBCSTNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VConfinsNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VSubsTribNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VPISNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VIPINFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.UFVeicNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.VProdutosNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VDescontoNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.ModFreteTranspNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.UFTransportaNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.RNTCVeicNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.PanelTransp = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.VDuplicataDupTextBox = New System.Windows.Forms.TextBox()
        Me.BtnGerarParcelas = New System.Windows.Forms.Button()
        Me.Duplicatas_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControleNFeCabDupTextBox = New System.Windows.Forms.TextBox()
        Me.ControleFatDupTextBox = New System.Windows.Forms.TextBox()
        Me.NDuplicataDupTextBox = New System.Windows.Forms.TextBox()
        Me.DVencimentoDupMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.TextBoxBuscaCodDest = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.InultilizadaNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.RejeitadaNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.CanceladaNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.DenegadaNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.AutorizadaNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.SemRetornoNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.PendenteNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.StatusInfoProt_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusInfoProt_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ControleInfoProtTextBox = New System.Windows.Forms.TextBox()
        Me.ControleNFeCabInfoProtTextBox = New System.Windows.Forms.TextBox()
        Me.VersaoAplicacaoInfoProtTextBox = New System.Windows.Forms.TextBox()
        Me.DhRecbtoInfoProtMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.DigValidadorInfoProtTextBox = New System.Windows.Forms.TextBox()
        Me.CStatusInfoProtTextBox = New System.Windows.Forms.TextBox()
        Me.MotivoInfoProtTextBox = New System.Windows.Forms.TextBox()
        Me.NProtocoloInfoProtTextBox = New System.Windows.Forms.TextBox()
        Me.ChaveNFeInfoProtTextBox = New System.Windows.Forms.TextBox()
        Me.TituloCertNFeEmitComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.InfAdicionalFiscalRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.InfComplementarNFeCabRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.PanelStatusNFe = New System.Windows.Forms.Panel()
        Me.BtnGerarEnviarNFe = New System.Windows.Forms.Button()
        Me.LabelStatus = New System.Windows.Forms.Label()
        Me.BtnCancelaForaPrazo = New System.Windows.Forms.Button()
        Me.BtnImprimirDanfe = New System.Windows.Forms.Button()
        Me.BtnConsultaNFe = New System.Windows.Forms.Button()
        Me.BtnCancelarNFe = New System.Windows.Forms.Button()
        Me.BtnInultilizar = New System.Windows.Forms.Button()
        Me.Cabecalho_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        Me.StatusInfoProt_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.StatusInfoProt_NFeTableAdapter()
        Me.Fatura_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Fatura_NFeTableAdapter()
        Me.Itens_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Itens_NFeTableAdapter()
        Me.Duplicatas_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Duplicatas_NFeTableAdapter()
        Me.Destinatario_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Destinatario_NFeTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ControleFatTextBox = New System.Windows.Forms.TextBox()
        Me.ControleNFeCabFatTextBox = New System.Windows.Forms.TextBox()
        Me.NFaturaFatTextBox = New System.Windows.Forms.TextBox()
        Me.VDescFatTextBox = New System.Windows.Forms.TextBox()
        Me.VOrigemFatTextBox = New System.Windows.Forms.TextBox()
        Me.VLiquidoFatTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.BtnExcluirDup = New System.Windows.Forms.Button()
        Me.BtnGravarDup = New System.Windows.Forms.Button()
        Me.BtnIncluirDup = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CodPaisCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.CnpjEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.Emitente_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NomeEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.FantasiaEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.LogradouroEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.NumeroEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.ComplEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.BairroEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.CodMunEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.MunicipioEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.UFEmitenteComboBox = New System.Windows.Forms.ComboBox()
        Me.CepEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.CodPaisEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.NomePaisEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.Fone1EmitenteMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Fone2EmitenteMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.IEEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.IMEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.CNAEEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.XmlDaNotaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnLocalizarDest = New System.Windows.Forms.Button()
        Me.PastaDoXmlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PastaDoPdfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvarNFeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PdfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XmlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EDITARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlterarNFeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EXIBIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListaCFOPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxBuscarEmitente = New System.Windows.Forms.TextBox()
        Me.ControleEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.RegimeContabilCRTEmitenteComboBox = New System.Windows.Forms.ComboBox()
        Me.ResponsEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.EmailEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ControleNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.ReferenciaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VersaoProcNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.ProcEmissaoNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.IndPresencaNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.IndConsFinalNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.FinalidadeNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.TipoAmbienteNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.DhEmissaoNFeCabMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.InfNFeVersaoNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.DhSaidaEntNFeCabMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.NumeroNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.TpNFNfeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.IdNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.IdDestNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.SerieNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.CodMunFGNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CodUfNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.TipoImpressNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.ModNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.TipoEmissaoNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.CodNfNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CDVerificadorNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.IndicadorPagNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.NatOperacNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PanelCadDest = New System.Windows.Forms.Panel()
        Me.NomePaisCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.FoneCadDestMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.IndInscricaoEstadualCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.InscricaoEstadualSFCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.EmailCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.ControleCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBoxNumNFe = New System.Windows.Forms.TextBox()
        Me.AbrirNFeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NovaNFeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnSair = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBoxSemStatus = New System.Windows.Forms.PictureBox()
        Me.PictureBoxStatusOk = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtnLocalizar = New System.Windows.Forms.Button()
        Me.BtnExcluir = New System.Windows.Forms.Button()
        Me.BtnGravar = New System.Windows.Forms.Button()
        Me.ButtonNovaNFe = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.IndicadorTotalComboBox = New System.Windows.Forms.ComboBox()
        Me.LabelIndTotalSimNao = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.IBPTAX_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IBPTAX_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.IBPTAX_NFeTableAdapter()
        Me.CodigoTextBox = New System.Windows.Forms.TextBox()
        Me.ExTextBox = New System.Windows.Forms.TextBox()
        Me.TipoTextBox = New System.Windows.Forms.TextBox()
        Me.DescricaoTextBox = New System.Windows.Forms.TextBox()
        Me.NacionalFederalTextBox = New System.Windows.Forms.TextBox()
        Me.ImportadosFederalTextBox = New System.Windows.Forms.TextBox()
        Me.EstadualTextBox = New System.Windows.Forms.TextBox()
        Me.MunicipalTextBox = New System.Windows.Forms.TextBox()
        Me.VigenciaInicioMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.VigenciaFimMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.ChaveTextBox = New System.Windows.Forms.TextBox()
        Me.VersaoTextBox = New System.Windows.Forms.TextBox()
        Me.FonteTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.VerificaStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Itens_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.btngr = New System.Windows.Forms.Button()
        Me.CESTItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ClienteHomologaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelImpostoNFeNCM = New System.Windows.Forms.ToolStripStatusLabel()
        Me.VTotalTribItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CalcularTributosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NomeEmitNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.ControleEmitNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.EmitenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelEmpresa = New System.Windows.Forms.Label()
        Me.ButtonMudarEmpresa = New System.Windows.Forms.Button()
        Me.IndInscEstadualDestNFeCabTextBox = New System.Windows.Forms.ComboBox()
        Me.InscricaoEstadualCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.DanfeNFeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CodBarraChaveAcessoPictureBox = New System.Windows.Forms.PictureBox()
        Me.ImprimirDanfeOnlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButtonDanfeOnline = New System.Windows.Forms.Button()
        Me.LabelProdutosNota = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelValorNotaFiscal = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AtualizaImpostosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CartaDeCorreçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnAtualiza = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RenomearArquivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox2LiquidoTrans = New System.Windows.Forms.TextBox()
        Me.TextBox1PesoTrans = New System.Windows.Forms.TextBox()
        Me.CheckBoxCSToutros = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGeraTributo = New System.Windows.Forms.CheckBox()
        Me.MunicipioDestNFeCabTextBox = New System.Windows.Forms.ComboBox()
        Me.CadCidadeIBGEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cad_Cidade_IBGETableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Cad_Cidade_IBGETableAdapter()
        Me.CodigoTextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CheckBoxCPF = New System.Windows.Forms.RadioButton()
        Me.CheckBoxCnpj = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ItensReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizaTotaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioButtonCPFTransNulo = New System.Windows.Forms.RadioButton()
        Me.CheckBoxcalculaPeso = New System.Windows.Forms.CheckBox()
        Me.AtualizaTotalNFeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ButtonBuscarVendas = New System.Windows.Forms.Button()
        Me.CheckBoxNT = New System.Windows.Forms.CheckBox()
        Me.StatusServiçoNFeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelarSVRSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManisfestacaoDestinatarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastroNaSefazDestinatarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioButtonDec = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDou = New System.Windows.Forms.RadioButton()
        Me.CheckBoxVendaterceiras = New System.Windows.Forms.CheckBox()
        Me.CartaDeCorreçãoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.IdCertEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxICmsRetido = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vUnComercializacaoItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrigemImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModBaseCalcImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pRedBCImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pICMSImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vICMSImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModBaseCalcSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pMVASTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pRedBCSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pICMSSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vICMSSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pCredSNImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vCredICMSSNImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AtuallizaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusNFeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastroDeProdutosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefazerCalculosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForçarNovaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPageIPIItens.SuspendLayout()
        Me.TabControlImposto.SuspendLayout()
        Me.TabPageICMSItens.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPageIIitens.SuspendLayout()
        Me.TabPagePISItens.SuspendLayout()
        Me.TabPageCofinsItens.SuspendLayout()
        Me.TabPageISSQNitens.SuspendLayout()
        Me.TabPageInfoAdprod.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.PanelItens.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.PanelTransp.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.PanelStatusNFe.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.PanelCadDest.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.Itens_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Destinatario_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Duplicatas_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fatura_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Duplicatas_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusInfoProt_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusInfoProt_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSemStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxStatusOk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IBPTAX_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itens_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodBarraChaveAcessoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CadCidadeIBGEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'DadosNFeDataSet
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'The fields are bound through DataBindings.Add(..., formattingEnabled, ...): Mono's Binding constructor drops formattingEnabled, and without it an empty or decimal text in a number field throws.
        'Cabecalho_NFeBindingSource
        Me.Cabecalho_NFeBindingSource.DataMember = "Cabecalho_NFe"
        Me.Cabecalho_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        'Emitente_NFeBindingSource
        Me.Emitente_NFeBindingSource.DataMember = "Emitente_NFe"
        Me.Emitente_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        'Destinatario_NFeBindingSource
        Me.Destinatario_NFeBindingSource.DataMember = "Destinatario_NFe"
        Me.Destinatario_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        'IBPTAX_NFeBindingSource
        Me.IBPTAX_NFeBindingSource.DataMember = "IBPTAX_NFe"
        Me.IBPTAX_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        'CadCidadeIBGEBindingSource
        Me.CadCidadeIBGEBindingSource.DataMember = "Cad_Cidade_IBGE"
        Me.CadCidadeIBGEBindingSource.DataSource = Me.DadosNFeDataSet
        'Itens_NFeBindingSource
        Me.Itens_NFeBindingSource.DataSource = Me.Cabecalho_NFeBindingSource
        Me.Itens_NFeBindingSource.DataMember = "Cabecalho_NFe_Itens_NFe"
        'Fatura_NFeBindingSource
        Me.Fatura_NFeBindingSource.DataSource = Me.Cabecalho_NFeBindingSource
        Me.Fatura_NFeBindingSource.DataMember = "Cabecalho_NFe_Fatura_NFe"
        'Duplicatas_NFeBindingSource
        Me.Duplicatas_NFeBindingSource.DataSource = Me.Cabecalho_NFeBindingSource
        Me.Duplicatas_NFeBindingSource.DataMember = "Cabecalho_NFe_Duplicatas_NFe"
        'StatusInfoProt_NFeBindingSource
        Me.StatusInfoProt_NFeBindingSource.DataSource = Me.Cabecalho_NFeBindingSource
        Me.StatusInfoProt_NFeBindingSource.DataMember = "Cabecalho_NFe_StatusInfoProt_NFe"
        'Cabecalho_NFeTableAdapter
        Me.Cabecalho_NFeTableAdapter.ClearBeforeFill = True
        'Emitente_NFeTableAdapter
        Me.Emitente_NFeTableAdapter.ClearBeforeFill = True
        'StatusInfoProt_NFeTableAdapter
        Me.StatusInfoProt_NFeTableAdapter.ClearBeforeFill = True
        'Fatura_NFeTableAdapter
        Me.Fatura_NFeTableAdapter.ClearBeforeFill = True
        'Itens_NFeTableAdapter
        Me.Itens_NFeTableAdapter.ClearBeforeFill = True
        'Duplicatas_NFeTableAdapter
        Me.Duplicatas_NFeTableAdapter.ClearBeforeFill = True
        'Destinatario_NFeTableAdapter
        Me.Destinatario_NFeTableAdapter.ClearBeforeFill = True
        'IBPTAX_NFeTableAdapter
        Me.IBPTAX_NFeTableAdapter.ClearBeforeFill = True
        'Cad_Cidade_IBGETableAdapter
        Me.Cad_Cidade_IBGETableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Cabecalho_NFeTableAdapter = Me.Cabecalho_NFeTableAdapter
        Me.TableAdapterManager.Destinatario_NFeTableAdapter = Me.Destinatario_NFeTableAdapter
        Me.TableAdapterManager.Duplicatas_NFeTableAdapter = Me.Duplicatas_NFeTableAdapter
        Me.TableAdapterManager.Emitente_NFeTableAdapter = Me.Emitente_NFeTableAdapter
        Me.TableAdapterManager.Fatura_NFeTableAdapter = Me.Fatura_NFeTableAdapter
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Me.IBPTAX_NFeTableAdapter
        Me.TableAdapterManager.Itens_NFeTableAdapter = Me.Itens_NFeTableAdapter
        Me.TableAdapterManager.StatusInfoProt_NFeTableAdapter = Me.StatusInfoProt_NFeTableAdapter
        Me.TableAdapterManager.UpdateOrder = BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem, Me.EDITARToolStripMenuItem, Me.EXIBIRToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        'ARQUIVOToolStripMenuItem
        Me.ARQUIVOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovaNFeToolStripMenuItem, Me.ForçarNovaToolStripMenuItem, Me.AbrirNFeToolStripMenuItem, Me.SalvarNFeToolStripMenuItem, Me.XmlDaNotaToolStripMenuItem, Me.PastaDoXmlToolStripMenuItem, Me.PastaDoPdfToolStripMenuItem, Me.RenomearArquivoToolStripMenuItem, Me.EmailToolStripMenuItem})
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Text = "ARQUIVO"
        'SalvarNFeToolStripMenuItem
        Me.SalvarNFeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PdfToolStripMenuItem, Me.TxtToolStripMenuItem, Me.XmlToolStripMenuItem})
        Me.SalvarNFeToolStripMenuItem.Name = "SalvarNFeToolStripMenuItem"
        Me.SalvarNFeToolStripMenuItem.Text = "Salvar NFe"
        'EDITARToolStripMenuItem
        Me.EDITARToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlterarNFeToolStripMenuItem, Me.ClienteHomologaçãoToolStripMenuItem, Me.EmitenteToolStripMenuItem, Me.CadastroDeProdutosToolStripMenuItem, Me.CalcularTributosToolStripMenuItem, Me.AtualizaImpostosToolStripMenuItem, Me.AtualizaTotaisToolStripMenuItem, Me.AtualizaTotalNFeToolStripMenuItem, Me.RefazerCalculosToolStripMenuItem, Me.AtuallizaToolStripMenuItem, Me.BToolStripMenuItem})
        Me.EDITARToolStripMenuItem.Name = "EDITARToolStripMenuItem"
        Me.EDITARToolStripMenuItem.Text = "EDITAR"
        'EXIBIRToolStripMenuItem
        Me.EXIBIRToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListaCFOPToolStripMenuItem, Me.VerificaStatusToolStripMenuItem, Me.StatusNFeToolStripMenuItem, Me.StatusServiçoNFeToolStripMenuItem, Me.DanfeNFeToolStripMenuItem, Me.ImprimirDanfeOnlineToolStripMenuItem, Me.ItensReportToolStripMenuItem, Me.CartaDeCorreçãoToolStripMenuItem, Me.CartaDeCorreçãoToolStripMenuItem1, Me.CancelarSVRSToolStripMenuItem, Me.ManisfestacaoDestinatarioToolStripMenuItem, Me.DownloadXMLToolStripMenuItem, Me.CadastroNaSefazDestinatarioToolStripMenuItem})
        Me.EXIBIRToolStripMenuItem.Name = "EXIBIRToolStripMenuItem"
        Me.EXIBIRToolStripMenuItem.Text = "EXIBIR"
        'NovaNFeToolStripMenuItem
        Me.NovaNFeToolStripMenuItem.Name = "NovaNFeToolStripMenuItem"
        Me.NovaNFeToolStripMenuItem.Text = "Nova NFe"
        'ForçarNovaToolStripMenuItem
        Me.ForçarNovaToolStripMenuItem.Name = "ForçarNovaToolStripMenuItem"
        Me.ForçarNovaToolStripMenuItem.Text = "Forçar Nova"
        'AbrirNFeToolStripMenuItem
        Me.AbrirNFeToolStripMenuItem.Name = "AbrirNFeToolStripMenuItem"
        Me.AbrirNFeToolStripMenuItem.Text = "Abrir NFe"
        'XmlDaNotaToolStripMenuItem
        Me.XmlDaNotaToolStripMenuItem.Name = "XmlDaNotaToolStripMenuItem"
        Me.XmlDaNotaToolStripMenuItem.Text = "Xml da Nota"
        'PastaDoXmlToolStripMenuItem
        Me.PastaDoXmlToolStripMenuItem.Name = "PastaDoXmlToolStripMenuItem"
        Me.PastaDoXmlToolStripMenuItem.Text = "Pasta do Xml"
        'PastaDoPdfToolStripMenuItem
        Me.PastaDoPdfToolStripMenuItem.Name = "PastaDoPdfToolStripMenuItem"
        Me.PastaDoPdfToolStripMenuItem.Text = "Pasta do Pdf"
        'RenomearArquivoToolStripMenuItem
        Me.RenomearArquivoToolStripMenuItem.Name = "RenomearArquivoToolStripMenuItem"
        Me.RenomearArquivoToolStripMenuItem.Text = "Renomear Arquivo"
        'EmailToolStripMenuItem
        Me.EmailToolStripMenuItem.Name = "EmailToolStripMenuItem"
        Me.EmailToolStripMenuItem.Text = "Email"
        'PdfToolStripMenuItem
        Me.PdfToolStripMenuItem.Name = "PdfToolStripMenuItem"
        Me.PdfToolStripMenuItem.Text = "Pdf"
        'TxtToolStripMenuItem
        Me.TxtToolStripMenuItem.Name = "TxtToolStripMenuItem"
        Me.TxtToolStripMenuItem.Text = "Txt"
        'XmlToolStripMenuItem
        Me.XmlToolStripMenuItem.Name = "XmlToolStripMenuItem"
        Me.XmlToolStripMenuItem.Text = "Xml"
        'AlterarNFeToolStripMenuItem
        Me.AlterarNFeToolStripMenuItem.Name = "AlterarNFeToolStripMenuItem"
        Me.AlterarNFeToolStripMenuItem.Text = "Alterar NFe"
        'ClienteHomologaçãoToolStripMenuItem
        Me.ClienteHomologaçãoToolStripMenuItem.Name = "ClienteHomologaçãoToolStripMenuItem"
        Me.ClienteHomologaçãoToolStripMenuItem.Text = "Cliente Homologação"
        'EmitenteToolStripMenuItem
        Me.EmitenteToolStripMenuItem.Name = "EmitenteToolStripMenuItem"
        Me.EmitenteToolStripMenuItem.Text = "Emitente"
        'CadastroDeProdutosToolStripMenuItem
        Me.CadastroDeProdutosToolStripMenuItem.Name = "CadastroDeProdutosToolStripMenuItem"
        Me.CadastroDeProdutosToolStripMenuItem.Text = "Cadastro de Produtos"
        'CalcularTributosToolStripMenuItem
        Me.CalcularTributosToolStripMenuItem.Name = "CalcularTributosToolStripMenuItem"
        Me.CalcularTributosToolStripMenuItem.Text = "Calcular Tributos"
        'AtualizaImpostosToolStripMenuItem
        Me.AtualizaImpostosToolStripMenuItem.Name = "AtualizaImpostosToolStripMenuItem"
        Me.AtualizaImpostosToolStripMenuItem.Text = "Atualiza Impostos"
        'AtualizaTotaisToolStripMenuItem
        Me.AtualizaTotaisToolStripMenuItem.Name = "AtualizaTotaisToolStripMenuItem"
        Me.AtualizaTotaisToolStripMenuItem.Text = "Atualiza Totais"
        'AtualizaTotalNFeToolStripMenuItem
        Me.AtualizaTotalNFeToolStripMenuItem.Name = "AtualizaTotalNFeToolStripMenuItem"
        Me.AtualizaTotalNFeToolStripMenuItem.Text = "Atualiza Total NFe"
        'RefazerCalculosToolStripMenuItem
        Me.RefazerCalculosToolStripMenuItem.Name = "RefazerCalculosToolStripMenuItem"
        Me.RefazerCalculosToolStripMenuItem.Text = "Refazer Cálculos"
        'AtuallizaToolStripMenuItem
        Me.AtuallizaToolStripMenuItem.Name = "AtuallizaToolStripMenuItem"
        Me.AtuallizaToolStripMenuItem.Text = "Atualizar"
        'BToolStripMenuItem
        Me.BToolStripMenuItem.Name = "BToolStripMenuItem"
        Me.BToolStripMenuItem.Text = "B"
        'ListaCFOPToolStripMenuItem
        Me.ListaCFOPToolStripMenuItem.Name = "ListaCFOPToolStripMenuItem"
        Me.ListaCFOPToolStripMenuItem.Text = "Lista CFOP"
        'VerificaStatusToolStripMenuItem
        Me.VerificaStatusToolStripMenuItem.Name = "VerificaStatusToolStripMenuItem"
        Me.VerificaStatusToolStripMenuItem.Text = "Verifica Status"
        'StatusNFeToolStripMenuItem
        Me.StatusNFeToolStripMenuItem.Name = "StatusNFeToolStripMenuItem"
        Me.StatusNFeToolStripMenuItem.Text = "Status NFe"
        'StatusServiçoNFeToolStripMenuItem
        Me.StatusServiçoNFeToolStripMenuItem.Name = "StatusServiçoNFeToolStripMenuItem"
        Me.StatusServiçoNFeToolStripMenuItem.Text = "Status Serviço NFe"
        'DanfeNFeToolStripMenuItem
        Me.DanfeNFeToolStripMenuItem.Name = "DanfeNFeToolStripMenuItem"
        Me.DanfeNFeToolStripMenuItem.Text = "Danfe NFe"
        'ImprimirDanfeOnlineToolStripMenuItem
        Me.ImprimirDanfeOnlineToolStripMenuItem.Name = "ImprimirDanfeOnlineToolStripMenuItem"
        Me.ImprimirDanfeOnlineToolStripMenuItem.Text = "Imprimir Danfe Online"
        'ItensReportToolStripMenuItem
        Me.ItensReportToolStripMenuItem.Name = "ItensReportToolStripMenuItem"
        Me.ItensReportToolStripMenuItem.Text = "Itens Report"
        'CartaDeCorreçãoToolStripMenuItem
        Me.CartaDeCorreçãoToolStripMenuItem.Name = "CartaDeCorreçãoToolStripMenuItem"
        Me.CartaDeCorreçãoToolStripMenuItem.Text = "Carta de Correção"
        'CartaDeCorreçãoToolStripMenuItem1
        Me.CartaDeCorreçãoToolStripMenuItem1.Name = "CartaDeCorreçãoToolStripMenuItem1"
        Me.CartaDeCorreçãoToolStripMenuItem1.Text = "Carta de Correção"
        'CancelarSVRSToolStripMenuItem
        Me.CancelarSVRSToolStripMenuItem.Name = "CancelarSVRSToolStripMenuItem"
        Me.CancelarSVRSToolStripMenuItem.Text = "Cancelar SVRS"
        'ManisfestacaoDestinatarioToolStripMenuItem
        Me.ManisfestacaoDestinatarioToolStripMenuItem.Name = "ManisfestacaoDestinatarioToolStripMenuItem"
        Me.ManisfestacaoDestinatarioToolStripMenuItem.Text = "Manifestação Destinatário"
        'DownloadXMLToolStripMenuItem
        Me.DownloadXMLToolStripMenuItem.Name = "DownloadXMLToolStripMenuItem"
        Me.DownloadXMLToolStripMenuItem.Text = "Download XML"
        'CadastroNaSefazDestinatarioToolStripMenuItem
        Me.CadastroNaSefazDestinatarioToolStripMenuItem.Name = "CadastroNaSefazDestinatarioToolStripMenuItem"
        Me.CadastroNaSefazDestinatarioToolStripMenuItem.Text = "Cadastro na Sefaz Destinatário"
        'StatusStrip1
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LabelImpostoNFeNCM})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        'LabelImpostoNFeNCM
        Me.LabelImpostoNFeNCM.Name = "LabelImpostoNFeNCM"
        Me.LabelImpostoNFeNCM.Text = "Imposto"
        'Timer1
        Me.Timer1.Interval = 500
        'Panel4
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelEmpresa, Me.ButtonMudarEmpresa, Me.Label8, Me.TextBoxNumNFe, Me.ButtonNovaNFe, Me.BtnLocalizar, Me.BtnGravar, Me.BtnExcluir, Me.BtnSair, Me.PictureBoxSemStatus, Me.PictureBoxStatusOk, Me.PictureBox1, Me.PictureBox2, Me.LinkLabel1})
        Me.Panel4.Location = New System.Drawing.Point(6, 28)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(972, 92)
        Me.Panel4.TabIndex = 2
        'LabelEmpresa
        Me.LabelEmpresa.Location = New System.Drawing.Point(6, 4)
        Me.LabelEmpresa.Name = "LabelEmpresa"
        Me.LabelEmpresa.Size = New System.Drawing.Size(150, 20)
        Me.LabelEmpresa.TabIndex = 0
        Me.LabelEmpresa.Text = "Empresa"
        'ButtonMudarEmpresa
        Me.ButtonMudarEmpresa.Location = New System.Drawing.Point(166, 4)
        Me.ButtonMudarEmpresa.Name = "ButtonMudarEmpresa"
        Me.ButtonMudarEmpresa.Size = New System.Drawing.Size(150, 23)
        Me.ButtonMudarEmpresa.TabIndex = 1
        Me.ButtonMudarEmpresa.Text = "Mudar Empresa"
        'Label8
        Me.Label8.Location = New System.Drawing.Point(326, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 20)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Nº NFe:"
        'TextBoxNumNFe
        Me.TextBoxNumNFe.Location = New System.Drawing.Point(486, 4)
        Me.TextBoxNumNFe.Name = "TextBoxNumNFe"
        Me.TextBoxNumNFe.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxNumNFe.TabIndex = 3
        'ButtonNovaNFe
        Me.ButtonNovaNFe.Location = New System.Drawing.Point(646, 4)
        Me.ButtonNovaNFe.Name = "ButtonNovaNFe"
        Me.ButtonNovaNFe.Size = New System.Drawing.Size(150, 23)
        Me.ButtonNovaNFe.TabIndex = 4
        Me.ButtonNovaNFe.Text = "Nova NFe"
        'BtnLocalizar
        Me.BtnLocalizar.Location = New System.Drawing.Point(806, 4)
        Me.BtnLocalizar.Name = "BtnLocalizar"
        Me.BtnLocalizar.Size = New System.Drawing.Size(150, 23)
        Me.BtnLocalizar.TabIndex = 5
        Me.BtnLocalizar.Text = "Localizar"
        'BtnGravar
        Me.BtnGravar.Location = New System.Drawing.Point(6, 33)
        Me.BtnGravar.Name = "BtnGravar"
        Me.BtnGravar.Size = New System.Drawing.Size(150, 23)
        Me.BtnGravar.TabIndex = 6
        Me.BtnGravar.Text = "Gravar"
        'BtnExcluir
        Me.BtnExcluir.Location = New System.Drawing.Point(166, 33)
        Me.BtnExcluir.Name = "BtnExcluir"
        Me.BtnExcluir.Size = New System.Drawing.Size(150, 23)
        Me.BtnExcluir.TabIndex = 7
        Me.BtnExcluir.Text = "Excluir"
        'BtnSair
        Me.BtnSair.Location = New System.Drawing.Point(326, 33)
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.Size = New System.Drawing.Size(150, 23)
        Me.BtnSair.TabIndex = 8
        Me.BtnSair.Text = "Sair"
        'PictureBoxSemStatus
        Me.PictureBoxSemStatus.Location = New System.Drawing.Point(486, 33)
        Me.PictureBoxSemStatus.Name = "PictureBoxSemStatus"
        Me.PictureBoxSemStatus.Size = New System.Drawing.Size(40, 20)
        Me.PictureBoxSemStatus.TabIndex = 9
        'PictureBoxStatusOk
        Me.PictureBoxStatusOk.Location = New System.Drawing.Point(646, 33)
        Me.PictureBoxStatusOk.Name = "PictureBoxStatusOk"
        Me.PictureBoxStatusOk.Size = New System.Drawing.Size(40, 20)
        Me.PictureBoxStatusOk.TabIndex = 10
        'PictureBox1
        Me.PictureBox1.Location = New System.Drawing.Point(806, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox1.TabIndex = 11
        'PictureBox2
        Me.PictureBox2.Location = New System.Drawing.Point(6, 62)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox2.TabIndex = 12
        'LinkLabel1
        Me.LinkLabel1.Location = New System.Drawing.Point(166, 62)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(150, 20)
        Me.LinkLabel1.TabIndex = 13
        Me.LinkLabel1.Text = "LinkLabel1"
        'Panel5
        Me.Panel5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.LabelProdutosNota, Me.Label12, Me.LabelValorNotaFiscal, Me.PanelStatusNFe})
        Me.Panel5.Location = New System.Drawing.Point(6, 126)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(652, 74)
        Me.Panel5.TabIndex = 3
        'Label2
        Me.Label2.Location = New System.Drawing.Point(6, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Produtos:"
        'LabelProdutosNota
        Me.LabelProdutosNota.Location = New System.Drawing.Point(166, 4)
        Me.LabelProdutosNota.Name = "LabelProdutosNota"
        Me.LabelProdutosNota.Size = New System.Drawing.Size(150, 20)
        Me.LabelProdutosNota.TabIndex = 1
        Me.LabelProdutosNota.Text = "0,00"
        'Label12
        Me.Label12.Location = New System.Drawing.Point(326, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 20)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Valor da Nota:"
        'LabelValorNotaFiscal
        Me.LabelValorNotaFiscal.Location = New System.Drawing.Point(486, 4)
        Me.LabelValorNotaFiscal.Name = "LabelValorNotaFiscal"
        Me.LabelValorNotaFiscal.Size = New System.Drawing.Size(150, 20)
        Me.LabelValorNotaFiscal.TabIndex = 3
        Me.LabelValorNotaFiscal.Text = "0,00"
        'PanelStatusNFe
        Me.PanelStatusNFe.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelStatus})
        Me.PanelStatusNFe.Location = New System.Drawing.Point(6, 30)
        Me.PanelStatusNFe.Name = "PanelStatusNFe"
        Me.PanelStatusNFe.Size = New System.Drawing.Size(172, 34)
        Me.PanelStatusNFe.TabIndex = 4
        'LabelStatus
        Me.LabelStatus.Location = New System.Drawing.Point(6, 4)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(150, 20)
        Me.LabelStatus.TabIndex = 0
        Me.LabelStatus.Text = "Status"
        'TabControl1
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6})
        Me.TabControl1.Location = New System.Drawing.Point(6, 206)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(1024, 836)
        Me.TabControl1.TabIndex = 4
        'TabPage1
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.CodBarraChaveAcessoPictureBox, Me.GroupBox1, Me.GroupBox4, Me.GroupBox6})
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1016, 810)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Nota Fiscal"
        Me.TabPage1.UseVisualStyleBackColor = True
        'CodBarraChaveAcessoPictureBox
        Me.CodBarraChaveAcessoPictureBox.Location = New System.Drawing.Point(6, 4)
        Me.CodBarraChaveAcessoPictureBox.Name = "CodBarraChaveAcessoPictureBox"
        Me.CodBarraChaveAcessoPictureBox.Size = New System.Drawing.Size(40, 20)
        Me.CodBarraChaveAcessoPictureBox.TabIndex = 0
        'GroupBox1
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ControleNFeCabTextBox, Me.InfNFeVersaoNFeCabTextBox, Me.IdNFeCabTextBox, Me.CodUfNFeCabComboBox, Me.CodNfNFeCabTextBox, Me.NatOperacNFeCabComboBox, Me.IndicadorPagNFeCabComboBox, Me.ModNFeCabComboBox, Me.SerieNFeCabComboBox, Me.NumeroNFeCabTextBox, Me.DhEmissaoNFeCabMaskedTextBox, Me.DhSaidaEntNFeCabMaskedTextBox, Me.TpNFNfeCabComboBox, Me.IdDestNFeCabComboBox, Me.CodMunFGNFeCabTextBox, Me.TipoImpressNFeCabComboBox, Me.TipoEmissaoNFeCabComboBox, Me.CDVerificadorNFeCabTextBox, Me.TipoAmbienteNFeCabComboBox, Me.FinalidadeNFeCabComboBox, Me.IndConsFinalNFeCabComboBox, Me.IndPresencaNFeCabComboBox, Me.ProcEmissaoNFeCabComboBox, Me.VersaoProcNFeCabTextBox, Me.ReferenciaNFeCabTextBox, Me.NomeEmitNFeCabTextBox, Me.ControleEmitNFeCabTextBox})
        Me.GroupBox1.Location = New System.Drawing.Point(6, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(972, 154)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Identificação"
        'ControleNFeCabTextBox
        Me.ControleNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "ControleNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleNFeCabTextBox.Location = New System.Drawing.Point(6, 20)
        Me.ControleNFeCabTextBox.Name = "ControleNFeCabTextBox"
        Me.ControleNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleNFeCabTextBox.TabIndex = 0
        'InfNFeVersaoNFeCabTextBox
        Me.InfNFeVersaoNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "InfNFeVersaoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.InfNFeVersaoNFeCabTextBox.Location = New System.Drawing.Point(166, 20)
        Me.InfNFeVersaoNFeCabTextBox.Name = "InfNFeVersaoNFeCabTextBox"
        Me.InfNFeVersaoNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.InfNFeVersaoNFeCabTextBox.TabIndex = 1
        'IdNFeCabTextBox
        Me.IdNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "IdNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IdNFeCabTextBox.Location = New System.Drawing.Point(326, 20)
        Me.IdNFeCabTextBox.Name = "IdNFeCabTextBox"
        Me.IdNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.IdNFeCabTextBox.TabIndex = 2
        'CodUfNFeCabComboBox
        Me.CodUfNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "CodUfNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodUfNFeCabComboBox.Location = New System.Drawing.Point(486, 20)
        Me.CodUfNFeCabComboBox.Name = "CodUfNFeCabComboBox"
        Me.CodUfNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.CodUfNFeCabComboBox.TabIndex = 3
        'CodNfNFeCabTextBox
        Me.CodNfNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "CodNfNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodNfNFeCabTextBox.Location = New System.Drawing.Point(646, 20)
        Me.CodNfNFeCabTextBox.Name = "CodNfNFeCabTextBox"
        Me.CodNfNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CodNfNFeCabTextBox.TabIndex = 4
        'NatOperacNFeCabComboBox
        Me.NatOperacNFeCabComboBox.Items.AddRange(New Object() {"VENDA", "VENDA FORA DO ESTADO", "Venda de Mercadorias a Terceiros", "Venda de Mercadorias Fora do Estado/Madeiras", "DEVOLUÇÃO DE VENDA", "DEVOLUÇÃO DE VENDA FORA DO ESTADO", "DEVOLUÇÃO DE VENDA PARA INDUSTRIALIZAÇÃO", "DEVOLUÇÃO DE MERCADORIAS DENTRO DO ESTADO", "DEVOLUÇÃO DE MERCADORIAS FORA DO ESTADO", "NFe de Entrada/Compra para Industrialização", "3102 Compra para Revenda/Comercializacao", "REMESSA P/ BENEFICIAMENTO DENTRO ESTADO", "REMESSA P/ BENEFICIAMENTO FORA ESTADO", "Remessa vasilhame para acondicionamento"})
        Me.NatOperacNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "NatOperacNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NatOperacNFeCabComboBox.Location = New System.Drawing.Point(806, 20)
        Me.NatOperacNFeCabComboBox.Name = "NatOperacNFeCabComboBox"
        Me.NatOperacNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.NatOperacNFeCabComboBox.TabIndex = 5
        'IndicadorPagNFeCabComboBox
        Me.IndicadorPagNFeCabComboBox.Items.AddRange(New Object() {"0 - pagamento à vista;", "1 - pagamento à prazo;", "2 - outros."})
        Me.IndicadorPagNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "IndicadorPagNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IndicadorPagNFeCabComboBox.Location = New System.Drawing.Point(6, 46)
        Me.IndicadorPagNFeCabComboBox.Name = "IndicadorPagNFeCabComboBox"
        Me.IndicadorPagNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.IndicadorPagNFeCabComboBox.TabIndex = 6
        'ModNFeCabComboBox
        Me.ModNFeCabComboBox.Items.AddRange(New Object() {"55", "65"})
        Me.ModNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "ModNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ModNFeCabComboBox.Location = New System.Drawing.Point(166, 46)
        Me.ModNFeCabComboBox.Name = "ModNFeCabComboBox"
        Me.ModNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.ModNFeCabComboBox.TabIndex = 7
        'SerieNFeCabComboBox
        Me.SerieNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "SerieNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.SerieNFeCabComboBox.Location = New System.Drawing.Point(326, 46)
        Me.SerieNFeCabComboBox.Name = "SerieNFeCabComboBox"
        Me.SerieNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.SerieNFeCabComboBox.TabIndex = 8
        'NumeroNFeCabTextBox
        Me.NumeroNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "NumeroNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NumeroNFeCabTextBox.Location = New System.Drawing.Point(486, 46)
        Me.NumeroNFeCabTextBox.Name = "NumeroNFeCabTextBox"
        Me.NumeroNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NumeroNFeCabTextBox.TabIndex = 9
        'DhEmissaoNFeCabMaskedTextBox
        Me.DhEmissaoNFeCabMaskedTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "DhEmissaoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DhEmissaoNFeCabMaskedTextBox.Location = New System.Drawing.Point(646, 46)
        Me.DhEmissaoNFeCabMaskedTextBox.Name = "DhEmissaoNFeCabMaskedTextBox"
        Me.DhEmissaoNFeCabMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DhEmissaoNFeCabMaskedTextBox.TabIndex = 10
        'DhSaidaEntNFeCabMaskedTextBox
        Me.DhSaidaEntNFeCabMaskedTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "DhSaidaEntNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DhSaidaEntNFeCabMaskedTextBox.Location = New System.Drawing.Point(806, 46)
        Me.DhSaidaEntNFeCabMaskedTextBox.Name = "DhSaidaEntNFeCabMaskedTextBox"
        Me.DhSaidaEntNFeCabMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DhSaidaEntNFeCabMaskedTextBox.TabIndex = 11
        'TpNFNfeCabComboBox
        Me.TpNFNfeCabComboBox.Items.AddRange(New Object() {"0 - ENTRADA", "1 - SAÍDA"})
        Me.TpNFNfeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "TpNFNfeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TpNFNfeCabComboBox.Location = New System.Drawing.Point(6, 72)
        Me.TpNFNfeCabComboBox.Name = "TpNFNfeCabComboBox"
        Me.TpNFNfeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.TpNFNfeCabComboBox.TabIndex = 12
        'IdDestNFeCabComboBox
        Me.IdDestNFeCabComboBox.Items.AddRange(New Object() {"1", "2", "3"})
        Me.IdDestNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "IdDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IdDestNFeCabComboBox.Location = New System.Drawing.Point(166, 72)
        Me.IdDestNFeCabComboBox.Name = "IdDestNFeCabComboBox"
        Me.IdDestNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.IdDestNFeCabComboBox.TabIndex = 13
        'CodMunFGNFeCabTextBox
        Me.CodMunFGNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "CodMunFGNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodMunFGNFeCabTextBox.Location = New System.Drawing.Point(326, 72)
        Me.CodMunFGNFeCabTextBox.Name = "CodMunFGNFeCabTextBox"
        Me.CodMunFGNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CodMunFGNFeCabTextBox.TabIndex = 14
        'TipoImpressNFeCabComboBox
        Me.TipoImpressNFeCabComboBox.Items.AddRange(New Object() {"0 - Sem geração de DANFE;", "1 - DANFE normal, Retrato;", "2 - DANFE normal, Paisagem;", "3 - DANFE Simplificado;", "4 - DANFE NFC-e;", "5 - DANFE NFC-e em mensagem eletrônica;"})
        Me.TipoImpressNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "TipoImpressNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TipoImpressNFeCabComboBox.Location = New System.Drawing.Point(486, 72)
        Me.TipoImpressNFeCabComboBox.Name = "TipoImpressNFeCabComboBox"
        Me.TipoImpressNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.TipoImpressNFeCabComboBox.TabIndex = 15
        'TipoEmissaoNFeCabComboBox
        Me.TipoEmissaoNFeCabComboBox.Items.AddRange(New Object() {"1 - Normal - emissão normal;", "2 - Contingência FS-IA;", "3 - Contingência SCAN;", "4 - Contingência EPEC;", "5 - Contingência FS-DA;", "6 - Contingência SVC-AN;", "7 - Contingência SVC-RS;"})
        Me.TipoEmissaoNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "TipoEmissaoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TipoEmissaoNFeCabComboBox.Location = New System.Drawing.Point(646, 72)
        Me.TipoEmissaoNFeCabComboBox.Name = "TipoEmissaoNFeCabComboBox"
        Me.TipoEmissaoNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.TipoEmissaoNFeCabComboBox.TabIndex = 16
        'CDVerificadorNFeCabTextBox
        Me.CDVerificadorNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "CDVerificadorNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CDVerificadorNFeCabTextBox.Location = New System.Drawing.Point(806, 72)
        Me.CDVerificadorNFeCabTextBox.Name = "CDVerificadorNFeCabTextBox"
        Me.CDVerificadorNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CDVerificadorNFeCabTextBox.TabIndex = 17
        'TipoAmbienteNFeCabComboBox
        Me.TipoAmbienteNFeCabComboBox.Items.AddRange(New Object() {"1 - PRODUÇÃO", "2 - HOMOLOGAÇÃO"})
        Me.TipoAmbienteNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "TipoAmbienteNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TipoAmbienteNFeCabComboBox.Location = New System.Drawing.Point(6, 98)
        Me.TipoAmbienteNFeCabComboBox.Name = "TipoAmbienteNFeCabComboBox"
        Me.TipoAmbienteNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.TipoAmbienteNFeCabComboBox.TabIndex = 18
        'FinalidadeNFeCabComboBox
        Me.FinalidadeNFeCabComboBox.Items.AddRange(New Object() {"1 - NF-e normal;", "2 - NF-e complementar;", "3 - NF-e de ajuste;", "4 - Devolução"})
        Me.FinalidadeNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "FinalidadeNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.FinalidadeNFeCabComboBox.Location = New System.Drawing.Point(166, 98)
        Me.FinalidadeNFeCabComboBox.Name = "FinalidadeNFeCabComboBox"
        Me.FinalidadeNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.FinalidadeNFeCabComboBox.TabIndex = 19
        'IndConsFinalNFeCabComboBox
        Me.IndConsFinalNFeCabComboBox.Items.AddRange(New Object() {"0 - Não;", "1 - Sim;"})
        Me.IndConsFinalNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "IndConsFinalNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IndConsFinalNFeCabComboBox.Location = New System.Drawing.Point(326, 98)
        Me.IndConsFinalNFeCabComboBox.Name = "IndConsFinalNFeCabComboBox"
        Me.IndConsFinalNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.IndConsFinalNFeCabComboBox.TabIndex = 20
        'IndPresencaNFeCabComboBox
        Me.IndPresencaNFeCabComboBox.Items.AddRange(New Object() {"0 - Não se aplica;", "1 - Operação presencial;", "2 - Operação não presencial, pela Internet;", "3 - Operação não presencial, Teleatendimento;", "4 - NFC-e em operação com entrega a domicílio;", "5 - Operação presencial, fora do estabelecimento;", "9 - Operação não presencial, outros."})
        Me.IndPresencaNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "IndPresencaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IndPresencaNFeCabComboBox.Location = New System.Drawing.Point(486, 98)
        Me.IndPresencaNFeCabComboBox.Name = "IndPresencaNFeCabComboBox"
        Me.IndPresencaNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.IndPresencaNFeCabComboBox.TabIndex = 21
        'ProcEmissaoNFeCabComboBox
        Me.ProcEmissaoNFeCabComboBox.Items.AddRange(New Object() {"0 - emissão de NF-e com aplicativo do contribuinte", "1 - emissão de NF-e avulsa pelo Fisco;", "2 - emissão de NF-e avulsa, pelo contribuinte com seu certificado digital, através do site do Fisco;", "3 - emissão NF-e pelo contribuinte com aplicativo fornecido pelo Fisco."})
        Me.ProcEmissaoNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "ProcEmissaoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ProcEmissaoNFeCabComboBox.Location = New System.Drawing.Point(646, 98)
        Me.ProcEmissaoNFeCabComboBox.Name = "ProcEmissaoNFeCabComboBox"
        Me.ProcEmissaoNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.ProcEmissaoNFeCabComboBox.TabIndex = 22
        'VersaoProcNFeCabTextBox
        Me.VersaoProcNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "VersaoProcNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VersaoProcNFeCabTextBox.Location = New System.Drawing.Point(806, 98)
        Me.VersaoProcNFeCabTextBox.Name = "VersaoProcNFeCabTextBox"
        Me.VersaoProcNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VersaoProcNFeCabTextBox.TabIndex = 23
        'ReferenciaNFeCabTextBox
        Me.ReferenciaNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "ReferenciaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ReferenciaNFeCabTextBox.Location = New System.Drawing.Point(6, 124)
        Me.ReferenciaNFeCabTextBox.Name = "ReferenciaNFeCabTextBox"
        Me.ReferenciaNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ReferenciaNFeCabTextBox.TabIndex = 24
        'NomeEmitNFeCabTextBox
        Me.NomeEmitNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "NomeEmitNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NomeEmitNFeCabTextBox.Location = New System.Drawing.Point(166, 124)
        Me.NomeEmitNFeCabTextBox.Name = "NomeEmitNFeCabTextBox"
        Me.NomeEmitNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NomeEmitNFeCabTextBox.TabIndex = 25
        'ControleEmitNFeCabTextBox
        Me.ControleEmitNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "ControleEmitNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleEmitNFeCabTextBox.Location = New System.Drawing.Point(326, 124)
        Me.ControleEmitNFeCabTextBox.Name = "ControleEmitNFeCabTextBox"
        Me.ControleEmitNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleEmitNFeCabTextBox.TabIndex = 26
        'GroupBox4
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.VBaseCalcNFeCabTextBox, Me.VICMSNFeCabTextBox, Me.VICMSDesonNFeCabTextBox, Me.VBCSTNFeCabTextBox, Me.VSubsTribNFeCabTextBox, Me.VProdutosNFeCabTextBox, Me.VFreteNFeCabTextBox, Me.VSeguroNFeCabTextBox, Me.VDescontoNFeCabTextBox, Me.VIINFeCabTextBox, Me.VIPINFeCabTextBox, Me.VPISNFeCabTextBox, Me.VConfinsNFeCabTextBox, Me.VOutroNFeCabTextBox, Me.VNotaFiscalNFeCabTextBox, Me.VTotalTributosNFeCabTextBox})
        Me.GroupBox4.Location = New System.Drawing.Point(6, 190)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(972, 102)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.Text = "Totais"
        'VBaseCalcNFeCabTextBox
        Me.VBaseCalcNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vBaseCalcNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBaseCalcNFeCabTextBox.Location = New System.Drawing.Point(6, 20)
        Me.VBaseCalcNFeCabTextBox.Name = "VBaseCalcNFeCabTextBox"
        Me.VBaseCalcNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBaseCalcNFeCabTextBox.TabIndex = 0
        'VICMSNFeCabTextBox
        Me.VICMSNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vICMSNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VICMSNFeCabTextBox.Location = New System.Drawing.Point(166, 20)
        Me.VICMSNFeCabTextBox.Name = "VICMSNFeCabTextBox"
        Me.VICMSNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VICMSNFeCabTextBox.TabIndex = 1
        'VICMSDesonNFeCabTextBox
        Me.VICMSDesonNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vICMSDesonNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VICMSDesonNFeCabTextBox.Location = New System.Drawing.Point(326, 20)
        Me.VICMSDesonNFeCabTextBox.Name = "VICMSDesonNFeCabTextBox"
        Me.VICMSDesonNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VICMSDesonNFeCabTextBox.TabIndex = 2
        'VBCSTNFeCabTextBox
        Me.VBCSTNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vBCSTNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBCSTNFeCabTextBox.Location = New System.Drawing.Point(486, 20)
        Me.VBCSTNFeCabTextBox.Name = "VBCSTNFeCabTextBox"
        Me.VBCSTNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBCSTNFeCabTextBox.TabIndex = 3
        'VSubsTribNFeCabTextBox
        Me.VSubsTribNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vSubsTribNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VSubsTribNFeCabTextBox.Location = New System.Drawing.Point(646, 20)
        Me.VSubsTribNFeCabTextBox.Name = "VSubsTribNFeCabTextBox"
        Me.VSubsTribNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VSubsTribNFeCabTextBox.TabIndex = 4
        'VProdutosNFeCabTextBox
        Me.VProdutosNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vProdutosNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VProdutosNFeCabTextBox.Location = New System.Drawing.Point(806, 20)
        Me.VProdutosNFeCabTextBox.Name = "VProdutosNFeCabTextBox"
        Me.VProdutosNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VProdutosNFeCabTextBox.TabIndex = 5
        'VFreteNFeCabTextBox
        Me.VFreteNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vFreteNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VFreteNFeCabTextBox.Location = New System.Drawing.Point(6, 46)
        Me.VFreteNFeCabTextBox.Name = "VFreteNFeCabTextBox"
        Me.VFreteNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VFreteNFeCabTextBox.TabIndex = 6
        'VSeguroNFeCabTextBox
        Me.VSeguroNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vSeguroNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VSeguroNFeCabTextBox.Location = New System.Drawing.Point(166, 46)
        Me.VSeguroNFeCabTextBox.Name = "VSeguroNFeCabTextBox"
        Me.VSeguroNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VSeguroNFeCabTextBox.TabIndex = 7
        'VDescontoNFeCabTextBox
        Me.VDescontoNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vDescontoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VDescontoNFeCabTextBox.Location = New System.Drawing.Point(326, 46)
        Me.VDescontoNFeCabTextBox.Name = "VDescontoNFeCabTextBox"
        Me.VDescontoNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VDescontoNFeCabTextBox.TabIndex = 8
        'VIINFeCabTextBox
        Me.VIINFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vIINFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VIINFeCabTextBox.Location = New System.Drawing.Point(486, 46)
        Me.VIINFeCabTextBox.Name = "VIINFeCabTextBox"
        Me.VIINFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VIINFeCabTextBox.TabIndex = 9
        'VIPINFeCabTextBox
        Me.VIPINFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vIPINFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VIPINFeCabTextBox.Location = New System.Drawing.Point(646, 46)
        Me.VIPINFeCabTextBox.Name = "VIPINFeCabTextBox"
        Me.VIPINFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VIPINFeCabTextBox.TabIndex = 10
        'VPISNFeCabTextBox
        Me.VPISNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vPISNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VPISNFeCabTextBox.Location = New System.Drawing.Point(806, 46)
        Me.VPISNFeCabTextBox.Name = "VPISNFeCabTextBox"
        Me.VPISNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VPISNFeCabTextBox.TabIndex = 11
        'VConfinsNFeCabTextBox
        Me.VConfinsNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vConfinsNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VConfinsNFeCabTextBox.Location = New System.Drawing.Point(6, 72)
        Me.VConfinsNFeCabTextBox.Name = "VConfinsNFeCabTextBox"
        Me.VConfinsNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VConfinsNFeCabTextBox.TabIndex = 12
        'VOutroNFeCabTextBox
        Me.VOutroNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vOutroNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VOutroNFeCabTextBox.Location = New System.Drawing.Point(166, 72)
        Me.VOutroNFeCabTextBox.Name = "VOutroNFeCabTextBox"
        Me.VOutroNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VOutroNFeCabTextBox.TabIndex = 13
        'VNotaFiscalNFeCabTextBox
        Me.VNotaFiscalNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vNotaFiscalNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VNotaFiscalNFeCabTextBox.Location = New System.Drawing.Point(326, 72)
        Me.VNotaFiscalNFeCabTextBox.Name = "VNotaFiscalNFeCabTextBox"
        Me.VNotaFiscalNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VNotaFiscalNFeCabTextBox.TabIndex = 14
        'VTotalTributosNFeCabTextBox
        Me.VTotalTributosNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "vTotalTributosNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VTotalTributosNFeCabTextBox.Location = New System.Drawing.Point(486, 72)
        Me.VTotalTributosNFeCabTextBox.Name = "VTotalTributosNFeCabTextBox"
        Me.VTotalTributosNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VTotalTributosNFeCabTextBox.TabIndex = 15
        'GroupBox6
        Me.GroupBox6.Controls.AddRange(New System.Windows.Forms.Control() {Me.InfComplementarNFeCabRichTextBox, Me.InfAdicionalFiscalRichTextBox})
        Me.GroupBox6.Location = New System.Drawing.Point(6, 298)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(482, 156)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.Text = "Informações Adicionais"
        'InfComplementarNFeCabRichTextBox
        Me.InfComplementarNFeCabRichTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "InfComplementarNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.InfComplementarNFeCabRichTextBox.Location = New System.Drawing.Point(6, 20)
        Me.InfComplementarNFeCabRichTextBox.Name = "InfComplementarNFeCabRichTextBox"
        Me.InfComplementarNFeCabRichTextBox.Size = New System.Drawing.Size(470, 60)
        Me.InfComplementarNFeCabRichTextBox.TabIndex = 0
        'InfAdicionalFiscalRichTextBox
        Me.InfAdicionalFiscalRichTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "InfAdicionalFiscal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.InfAdicionalFiscalRichTextBox.Location = New System.Drawing.Point(6, 86)
        Me.InfAdicionalFiscalRichTextBox.Name = "InfAdicionalFiscalRichTextBox"
        Me.InfAdicionalFiscalRichTextBox.Size = New System.Drawing.Size(470, 60)
        Me.InfAdicionalFiscalRichTextBox.TabIndex = 1
        'TabPage3
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox3, Me.PanelCadDest, Me.GroupBox5})
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1016, 810)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Destinatário / Transporte"
        Me.TabPage3.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBoxBuscaCodDest, Me.BtnLocalizarDest, Me.CNPJDestNFeCabMaskedTextBox, Me.NomeDestNFeCabTextBox, Me.LogradouroDestNFeCabTextBox, Me.ComplementoDestNFeCabTextBox, Me.BairroDestNFeCabTextBox, Me.CodMunDestNFeCabTextBox, Me.MunicipioDestNFeCabTextBox, Me.Button4, Me.UFDestNFeCabComboBox, Me.CepDestNFeCabTextBox, Me.CodPaisDestNFeCabTextBox, Me.NomePaisDestNFeCabTextBox, Me.FoneDestNFeCabTextBox, Me.IndInscEstadualDestNFeCabTextBox, Me.InscricaoEstadualCadDestTextBox, Me.InscricaoEstadualSufDestNFeCabTextBox, Me.EmailDestNFeCabTextBox, Me.CodigoTextBox1, Me.Button2, Me.Button3})
        Me.GroupBox3.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(972, 137)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.Text = "Destinatário"
        'TextBoxBuscaCodDest
        Me.TextBoxBuscaCodDest.Location = New System.Drawing.Point(6, 20)
        Me.TextBoxBuscaCodDest.Name = "TextBoxBuscaCodDest"
        Me.TextBoxBuscaCodDest.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxBuscaCodDest.TabIndex = 0
        'BtnLocalizarDest
        Me.BtnLocalizarDest.Location = New System.Drawing.Point(166, 20)
        Me.BtnLocalizarDest.Name = "BtnLocalizarDest"
        Me.BtnLocalizarDest.Size = New System.Drawing.Size(150, 23)
        Me.BtnLocalizarDest.TabIndex = 1
        Me.BtnLocalizarDest.Text = "Localizar Destinatário"
        'CNPJDestNFeCabMaskedTextBox
        Me.CNPJDestNFeCabMaskedTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "CNPJDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CNPJDestNFeCabMaskedTextBox.Location = New System.Drawing.Point(326, 20)
        Me.CNPJDestNFeCabMaskedTextBox.Name = "CNPJDestNFeCabMaskedTextBox"
        Me.CNPJDestNFeCabMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CNPJDestNFeCabMaskedTextBox.TabIndex = 2
        'NomeDestNFeCabTextBox
        Me.NomeDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "NomeDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NomeDestNFeCabTextBox.Location = New System.Drawing.Point(486, 20)
        Me.NomeDestNFeCabTextBox.Name = "NomeDestNFeCabTextBox"
        Me.NomeDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NomeDestNFeCabTextBox.TabIndex = 3
        'LogradouroDestNFeCabTextBox
        Me.LogradouroDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "LogradouroDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.LogradouroDestNFeCabTextBox.Location = New System.Drawing.Point(646, 20)
        Me.LogradouroDestNFeCabTextBox.Name = "LogradouroDestNFeCabTextBox"
        Me.LogradouroDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.LogradouroDestNFeCabTextBox.TabIndex = 4
        'ComplementoDestNFeCabTextBox
        Me.ComplementoDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "ComplementoDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ComplementoDestNFeCabTextBox.Location = New System.Drawing.Point(806, 20)
        Me.ComplementoDestNFeCabTextBox.Name = "ComplementoDestNFeCabTextBox"
        Me.ComplementoDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ComplementoDestNFeCabTextBox.TabIndex = 5
        'BairroDestNFeCabTextBox
        Me.BairroDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "BairroDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.BairroDestNFeCabTextBox.Location = New System.Drawing.Point(6, 49)
        Me.BairroDestNFeCabTextBox.Name = "BairroDestNFeCabTextBox"
        Me.BairroDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.BairroDestNFeCabTextBox.TabIndex = 6
        'CodMunDestNFeCabTextBox
        Me.CodMunDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "CodMunDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodMunDestNFeCabTextBox.Location = New System.Drawing.Point(166, 49)
        Me.CodMunDestNFeCabTextBox.Name = "CodMunDestNFeCabTextBox"
        Me.CodMunDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CodMunDestNFeCabTextBox.TabIndex = 7
        'MunicipioDestNFeCabTextBox
        Me.MunicipioDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "MunicipioDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.MunicipioDestNFeCabTextBox.Location = New System.Drawing.Point(326, 49)
        Me.MunicipioDestNFeCabTextBox.Name = "MunicipioDestNFeCabTextBox"
        Me.MunicipioDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.MunicipioDestNFeCabTextBox.TabIndex = 8
        'Button4
        Me.Button4.Location = New System.Drawing.Point(486, 49)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(150, 23)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Cidades IBGE"
        'UFDestNFeCabComboBox
        Me.UFDestNFeCabComboBox.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.UFDestNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "UFDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.UFDestNFeCabComboBox.Location = New System.Drawing.Point(646, 49)
        Me.UFDestNFeCabComboBox.Name = "UFDestNFeCabComboBox"
        Me.UFDestNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.UFDestNFeCabComboBox.TabIndex = 10
        'CepDestNFeCabTextBox
        Me.CepDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "CepDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CepDestNFeCabTextBox.Location = New System.Drawing.Point(806, 49)
        Me.CepDestNFeCabTextBox.Name = "CepDestNFeCabTextBox"
        Me.CepDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CepDestNFeCabTextBox.TabIndex = 11
        'CodPaisDestNFeCabTextBox
        Me.CodPaisDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "CodPaisDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodPaisDestNFeCabTextBox.Location = New System.Drawing.Point(6, 78)
        Me.CodPaisDestNFeCabTextBox.Name = "CodPaisDestNFeCabTextBox"
        Me.CodPaisDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CodPaisDestNFeCabTextBox.TabIndex = 12
        'NomePaisDestNFeCabTextBox
        Me.NomePaisDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "NomePaisDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NomePaisDestNFeCabTextBox.Location = New System.Drawing.Point(166, 78)
        Me.NomePaisDestNFeCabTextBox.Name = "NomePaisDestNFeCabTextBox"
        Me.NomePaisDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NomePaisDestNFeCabTextBox.TabIndex = 13
        'FoneDestNFeCabTextBox
        Me.FoneDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "FoneDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.FoneDestNFeCabTextBox.Location = New System.Drawing.Point(326, 78)
        Me.FoneDestNFeCabTextBox.Name = "FoneDestNFeCabTextBox"
        Me.FoneDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FoneDestNFeCabTextBox.TabIndex = 14
        'IndInscEstadualDestNFeCabTextBox
        Me.IndInscEstadualDestNFeCabTextBox.Items.AddRange(New Object() {"1=Contribuinte ICMS (informar a IE do destinatário);", "2=Contribuinte isento de Inscrição no cadastro de Contribuintes do ICMS;", "9=Não Contribuinte, que pode ou não possuir Inscrição Estadual no Cadastro de Contribuintes do ICMS."})
        Me.IndInscEstadualDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "IndInscEstadualDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IndInscEstadualDestNFeCabTextBox.Location = New System.Drawing.Point(486, 78)
        Me.IndInscEstadualDestNFeCabTextBox.Name = "IndInscEstadualDestNFeCabTextBox"
        Me.IndInscEstadualDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.IndInscEstadualDestNFeCabTextBox.TabIndex = 15
        'InscricaoEstadualCadDestTextBox
        Me.InscricaoEstadualCadDestTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "InscricaoEstadualCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.InscricaoEstadualCadDestTextBox.Location = New System.Drawing.Point(646, 78)
        Me.InscricaoEstadualCadDestTextBox.Name = "InscricaoEstadualCadDestTextBox"
        Me.InscricaoEstadualCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.InscricaoEstadualCadDestTextBox.TabIndex = 16
        'InscricaoEstadualSufDestNFeCabTextBox
        Me.InscricaoEstadualSufDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "InscricaoEstadualSufDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.InscricaoEstadualSufDestNFeCabTextBox.Location = New System.Drawing.Point(806, 78)
        Me.InscricaoEstadualSufDestNFeCabTextBox.Name = "InscricaoEstadualSufDestNFeCabTextBox"
        Me.InscricaoEstadualSufDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.InscricaoEstadualSufDestNFeCabTextBox.TabIndex = 17
        'EmailDestNFeCabTextBox
        Me.EmailDestNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "EmailDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.EmailDestNFeCabTextBox.Location = New System.Drawing.Point(6, 104)
        Me.EmailDestNFeCabTextBox.Name = "EmailDestNFeCabTextBox"
        Me.EmailDestNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.EmailDestNFeCabTextBox.TabIndex = 18
        'CodigoTextBox1
        Me.CodigoTextBox1.DataBindings.Add("Text", Me.CadCidadeIBGEBindingSource, "Codigo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodigoTextBox1.Location = New System.Drawing.Point(166, 104)
        Me.CodigoTextBox1.Name = "CodigoTextBox1"
        Me.CodigoTextBox1.Size = New System.Drawing.Size(150, 20)
        Me.CodigoTextBox1.TabIndex = 19
        'Button2
        Me.Button2.Location = New System.Drawing.Point(326, 104)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 23)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "Atualizar Cidades"
        'Button3
        Me.Button3.Location = New System.Drawing.Point(486, 104)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(150, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Excluir Tabela IBGE"
        'PanelCadDest
        Me.PanelCadDest.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.ControleCadDestTextBox, Me.CNPJCadDestMaskedTextBox, Me.NomeCadDestTextBox, Me.LogradouroCadDestTextBox, Me.ComplementoCadDestTextBox, Me.BairroCadDestTextBox, Me.CodMunCadDestTextBox, Me.MunicipioCadDestTextBox, Me.UFCadDestComboBox, Me.CepCadDestMaskedTextBox, Me.CodPaisCadDestTextBox, Me.NomePaisCadDestTextBox, Me.FoneCadDestMaskedTextBox, Me.IndInscricaoEstadualCadDestTextBox, Me.InscricaoEstadualSFCadDestTextBox, Me.EmailCadDestTextBox})
        Me.PanelCadDest.Location = New System.Drawing.Point(6, 147)
        Me.PanelCadDest.Name = "PanelCadDest"
        Me.PanelCadDest.Size = New System.Drawing.Size(972, 86)
        Me.PanelCadDest.TabIndex = 1
        'Label6
        Me.Label6.Location = New System.Drawing.Point(6, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Cadastro do Destinatário"
        'ControleCadDestTextBox
        Me.ControleCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "ControleCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleCadDestTextBox.Location = New System.Drawing.Point(166, 4)
        Me.ControleCadDestTextBox.Name = "ControleCadDestTextBox"
        Me.ControleCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleCadDestTextBox.TabIndex = 1
        'CNPJCadDestMaskedTextBox
        Me.CNPJCadDestMaskedTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "CNPJCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CNPJCadDestMaskedTextBox.Location = New System.Drawing.Point(326, 4)
        Me.CNPJCadDestMaskedTextBox.Name = "CNPJCadDestMaskedTextBox"
        Me.CNPJCadDestMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CNPJCadDestMaskedTextBox.TabIndex = 2
        'NomeCadDestTextBox
        Me.NomeCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "NomeCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NomeCadDestTextBox.Location = New System.Drawing.Point(486, 4)
        Me.NomeCadDestTextBox.Name = "NomeCadDestTextBox"
        Me.NomeCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NomeCadDestTextBox.TabIndex = 3
        'LogradouroCadDestTextBox
        Me.LogradouroCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "LogradouroCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.LogradouroCadDestTextBox.Location = New System.Drawing.Point(646, 4)
        Me.LogradouroCadDestTextBox.Name = "LogradouroCadDestTextBox"
        Me.LogradouroCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.LogradouroCadDestTextBox.TabIndex = 4
        'ComplementoCadDestTextBox
        Me.ComplementoCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "ComplementoCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ComplementoCadDestTextBox.Location = New System.Drawing.Point(806, 4)
        Me.ComplementoCadDestTextBox.Name = "ComplementoCadDestTextBox"
        Me.ComplementoCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ComplementoCadDestTextBox.TabIndex = 5
        'BairroCadDestTextBox
        Me.BairroCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "BairroCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.BairroCadDestTextBox.Location = New System.Drawing.Point(6, 30)
        Me.BairroCadDestTextBox.Name = "BairroCadDestTextBox"
        Me.BairroCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.BairroCadDestTextBox.TabIndex = 6
        'CodMunCadDestTextBox
        Me.CodMunCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "CodMunCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodMunCadDestTextBox.Location = New System.Drawing.Point(166, 30)
        Me.CodMunCadDestTextBox.Name = "CodMunCadDestTextBox"
        Me.CodMunCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CodMunCadDestTextBox.TabIndex = 7
        'MunicipioCadDestTextBox
        Me.MunicipioCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "MunicipioCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.MunicipioCadDestTextBox.Location = New System.Drawing.Point(326, 30)
        Me.MunicipioCadDestTextBox.Name = "MunicipioCadDestTextBox"
        Me.MunicipioCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.MunicipioCadDestTextBox.TabIndex = 8
        'UFCadDestComboBox
        Me.UFCadDestComboBox.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.UFCadDestComboBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "UFCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.UFCadDestComboBox.Location = New System.Drawing.Point(486, 30)
        Me.UFCadDestComboBox.Name = "UFCadDestComboBox"
        Me.UFCadDestComboBox.Size = New System.Drawing.Size(150, 20)
        Me.UFCadDestComboBox.TabIndex = 9
        'CepCadDestMaskedTextBox
        Me.CepCadDestMaskedTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "CepCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CepCadDestMaskedTextBox.Location = New System.Drawing.Point(646, 30)
        Me.CepCadDestMaskedTextBox.Name = "CepCadDestMaskedTextBox"
        Me.CepCadDestMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CepCadDestMaskedTextBox.TabIndex = 10
        'CodPaisCadDestTextBox
        Me.CodPaisCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "CodPaisCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodPaisCadDestTextBox.Location = New System.Drawing.Point(806, 30)
        Me.CodPaisCadDestTextBox.Name = "CodPaisCadDestTextBox"
        Me.CodPaisCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CodPaisCadDestTextBox.TabIndex = 11
        'NomePaisCadDestTextBox
        Me.NomePaisCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "NomePaisCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NomePaisCadDestTextBox.Location = New System.Drawing.Point(6, 56)
        Me.NomePaisCadDestTextBox.Name = "NomePaisCadDestTextBox"
        Me.NomePaisCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NomePaisCadDestTextBox.TabIndex = 12
        'FoneCadDestMaskedTextBox
        Me.FoneCadDestMaskedTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "FoneCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.FoneCadDestMaskedTextBox.Location = New System.Drawing.Point(166, 56)
        Me.FoneCadDestMaskedTextBox.Name = "FoneCadDestMaskedTextBox"
        Me.FoneCadDestMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FoneCadDestMaskedTextBox.TabIndex = 13
        'IndInscricaoEstadualCadDestTextBox
        Me.IndInscricaoEstadualCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "IndInscricaoEstadualCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IndInscricaoEstadualCadDestTextBox.Location = New System.Drawing.Point(326, 56)
        Me.IndInscricaoEstadualCadDestTextBox.Name = "IndInscricaoEstadualCadDestTextBox"
        Me.IndInscricaoEstadualCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.IndInscricaoEstadualCadDestTextBox.TabIndex = 14
        'InscricaoEstadualSFCadDestTextBox
        Me.InscricaoEstadualSFCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "InscricaoEstadualSFCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.InscricaoEstadualSFCadDestTextBox.Location = New System.Drawing.Point(486, 56)
        Me.InscricaoEstadualSFCadDestTextBox.Name = "InscricaoEstadualSFCadDestTextBox"
        Me.InscricaoEstadualSFCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.InscricaoEstadualSFCadDestTextBox.TabIndex = 15
        'EmailCadDestTextBox
        Me.EmailCadDestTextBox.DataBindings.Add("Text", Me.Destinatario_NFeBindingSource, "EmailCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.EmailCadDestTextBox.Location = New System.Drawing.Point(646, 56)
        Me.EmailCadDestTextBox.Name = "EmailCadDestTextBox"
        Me.EmailCadDestTextBox.Size = New System.Drawing.Size(150, 20)
        Me.EmailCadDestTextBox.TabIndex = 16
        'GroupBox5
        Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.ModFreteTranspNFeCabComboBox, Me.PanelTransp})
        Me.GroupBox5.Location = New System.Drawing.Point(6, 239)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(984, 171)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.Text = "Transporte"
        'ModFreteTranspNFeCabComboBox
        Me.ModFreteTranspNFeCabComboBox.Items.AddRange(New Object() {"0 - Por conta do emitente;", "1 - Por conta do destinatário/remetente;", "2 - Por conta de terceiros;", "3 - Transporte próprio por conta do remetente;", "4 - Transporte próprio por conta do destinatário;", "9 - Sem Frete."})
        Me.ModFreteTranspNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "ModFreteTranspNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ModFreteTranspNFeCabComboBox.Location = New System.Drawing.Point(6, 20)
        Me.ModFreteTranspNFeCabComboBox.Name = "ModFreteTranspNFeCabComboBox"
        Me.ModFreteTranspNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.ModFreteTranspNFeCabComboBox.TabIndex = 0
        'PanelTransp
        Me.PanelTransp.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBoxCnpj, Me.CheckBoxCPF, Me.RadioButtonCPFTransNulo, Me.BtnBuscarTransporta, Me.CnpjTransportaNFeCabTextBox, Me.NomeTransportaNFeCabTextBox, Me.InscEstadualTransportaNFeCabTextBox, Me.EnderecoTransportaNFeCabTextBox, Me.MunicipioTransportaNFeCabTextBox, Me.UFTransportaNFeCabComboBox, Me.PlacaVeicNFeCabTextBox, Me.UFVeicNFeCabComboBox, Me.RNTCVeicNFeCabTextBox, Me.QVolumesVolNFeCabTextBox, Me.EspecieVolNFeCabComboBox, Me.MarcaVolNFeCabTextBox, Me.NVolumesVolNFeCabTextBox, Me.TextBox1PesoTrans, Me.TextBox2LiquidoTrans})
        Me.PanelTransp.Location = New System.Drawing.Point(6, 46)
        Me.PanelTransp.Name = "PanelTransp"
        Me.PanelTransp.Size = New System.Drawing.Size(972, 115)
        Me.PanelTransp.TabIndex = 1
        'CheckBoxCnpj
        Me.CheckBoxCnpj.Checked = True
        Me.CheckBoxCnpj.Location = New System.Drawing.Point(6, 4)
        Me.CheckBoxCnpj.Name = "CheckBoxCnpj"
        Me.CheckBoxCnpj.Size = New System.Drawing.Size(150, 20)
        Me.CheckBoxCnpj.TabIndex = 0
        Me.CheckBoxCnpj.Text = "CNPJ"
        'CheckBoxCPF
        Me.CheckBoxCPF.Location = New System.Drawing.Point(166, 4)
        Me.CheckBoxCPF.Name = "CheckBoxCPF"
        Me.CheckBoxCPF.Size = New System.Drawing.Size(150, 20)
        Me.CheckBoxCPF.TabIndex = 1
        Me.CheckBoxCPF.Text = "CPF"
        'RadioButtonCPFTransNulo
        Me.RadioButtonCPFTransNulo.Location = New System.Drawing.Point(326, 4)
        Me.RadioButtonCPFTransNulo.Name = "RadioButtonCPFTransNulo"
        Me.RadioButtonCPFTransNulo.Size = New System.Drawing.Size(150, 20)
        Me.RadioButtonCPFTransNulo.TabIndex = 2
        Me.RadioButtonCPFTransNulo.Text = "Sem Transportadora"
        'BtnBuscarTransporta
        Me.BtnBuscarTransporta.Location = New System.Drawing.Point(486, 4)
        Me.BtnBuscarTransporta.Name = "BtnBuscarTransporta"
        Me.BtnBuscarTransporta.Size = New System.Drawing.Size(150, 23)
        Me.BtnBuscarTransporta.TabIndex = 3
        Me.BtnBuscarTransporta.Text = "Buscar Transportadora"
        'CnpjTransportaNFeCabTextBox
        Me.CnpjTransportaNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "CnpjTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CnpjTransportaNFeCabTextBox.Location = New System.Drawing.Point(646, 4)
        Me.CnpjTransportaNFeCabTextBox.Name = "CnpjTransportaNFeCabTextBox"
        Me.CnpjTransportaNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CnpjTransportaNFeCabTextBox.TabIndex = 4
        'NomeTransportaNFeCabTextBox
        Me.NomeTransportaNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "NomeTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NomeTransportaNFeCabTextBox.Location = New System.Drawing.Point(806, 4)
        Me.NomeTransportaNFeCabTextBox.Name = "NomeTransportaNFeCabTextBox"
        Me.NomeTransportaNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NomeTransportaNFeCabTextBox.TabIndex = 5
        'InscEstadualTransportaNFeCabTextBox
        Me.InscEstadualTransportaNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "InscEstadualTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.InscEstadualTransportaNFeCabTextBox.Location = New System.Drawing.Point(6, 33)
        Me.InscEstadualTransportaNFeCabTextBox.Name = "InscEstadualTransportaNFeCabTextBox"
        Me.InscEstadualTransportaNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.InscEstadualTransportaNFeCabTextBox.TabIndex = 6
        'EnderecoTransportaNFeCabTextBox
        Me.EnderecoTransportaNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "EnderecoTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.EnderecoTransportaNFeCabTextBox.Location = New System.Drawing.Point(166, 33)
        Me.EnderecoTransportaNFeCabTextBox.Name = "EnderecoTransportaNFeCabTextBox"
        Me.EnderecoTransportaNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.EnderecoTransportaNFeCabTextBox.TabIndex = 7
        'MunicipioTransportaNFeCabTextBox
        Me.MunicipioTransportaNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "MunicipioTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.MunicipioTransportaNFeCabTextBox.Location = New System.Drawing.Point(326, 33)
        Me.MunicipioTransportaNFeCabTextBox.Name = "MunicipioTransportaNFeCabTextBox"
        Me.MunicipioTransportaNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.MunicipioTransportaNFeCabTextBox.TabIndex = 8
        'UFTransportaNFeCabComboBox
        Me.UFTransportaNFeCabComboBox.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.UFTransportaNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "UFTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.UFTransportaNFeCabComboBox.Location = New System.Drawing.Point(486, 33)
        Me.UFTransportaNFeCabComboBox.Name = "UFTransportaNFeCabComboBox"
        Me.UFTransportaNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.UFTransportaNFeCabComboBox.TabIndex = 9
        'PlacaVeicNFeCabTextBox
        Me.PlacaVeicNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "PlacaVeicNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PlacaVeicNFeCabTextBox.Location = New System.Drawing.Point(646, 33)
        Me.PlacaVeicNFeCabTextBox.Name = "PlacaVeicNFeCabTextBox"
        Me.PlacaVeicNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PlacaVeicNFeCabTextBox.TabIndex = 10
        'UFVeicNFeCabComboBox
        Me.UFVeicNFeCabComboBox.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.UFVeicNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "UFVeicNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.UFVeicNFeCabComboBox.Location = New System.Drawing.Point(806, 33)
        Me.UFVeicNFeCabComboBox.Name = "UFVeicNFeCabComboBox"
        Me.UFVeicNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.UFVeicNFeCabComboBox.TabIndex = 11
        'RNTCVeicNFeCabTextBox
        Me.RNTCVeicNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "RNTCVeicNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.RNTCVeicNFeCabTextBox.Location = New System.Drawing.Point(6, 59)
        Me.RNTCVeicNFeCabTextBox.Name = "RNTCVeicNFeCabTextBox"
        Me.RNTCVeicNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.RNTCVeicNFeCabTextBox.TabIndex = 12
        'QVolumesVolNFeCabTextBox
        Me.QVolumesVolNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "qVolumesVolNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QVolumesVolNFeCabTextBox.Location = New System.Drawing.Point(166, 59)
        Me.QVolumesVolNFeCabTextBox.Name = "QVolumesVolNFeCabTextBox"
        Me.QVolumesVolNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.QVolumesVolNFeCabTextBox.TabIndex = 13
        'EspecieVolNFeCabComboBox
        Me.EspecieVolNFeCabComboBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "EspecieVolNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.EspecieVolNFeCabComboBox.Location = New System.Drawing.Point(326, 59)
        Me.EspecieVolNFeCabComboBox.Name = "EspecieVolNFeCabComboBox"
        Me.EspecieVolNFeCabComboBox.Size = New System.Drawing.Size(150, 20)
        Me.EspecieVolNFeCabComboBox.TabIndex = 14
        'MarcaVolNFeCabTextBox
        Me.MarcaVolNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "MarcaVolNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.MarcaVolNFeCabTextBox.Location = New System.Drawing.Point(486, 59)
        Me.MarcaVolNFeCabTextBox.Name = "MarcaVolNFeCabTextBox"
        Me.MarcaVolNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.MarcaVolNFeCabTextBox.TabIndex = 15
        'NVolumesVolNFeCabTextBox
        Me.NVolumesVolNFeCabTextBox.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "nVolumesVolNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NVolumesVolNFeCabTextBox.Location = New System.Drawing.Point(646, 59)
        Me.NVolumesVolNFeCabTextBox.Name = "NVolumesVolNFeCabTextBox"
        Me.NVolumesVolNFeCabTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NVolumesVolNFeCabTextBox.TabIndex = 16
        'TextBox1PesoTrans
        Me.TextBox1PesoTrans.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "PesoBrutoVolNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TextBox1PesoTrans.Location = New System.Drawing.Point(806, 59)
        Me.TextBox1PesoTrans.Name = "TextBox1PesoTrans"
        Me.TextBox1PesoTrans.Size = New System.Drawing.Size(150, 20)
        Me.TextBox1PesoTrans.TabIndex = 17
        'TextBox2LiquidoTrans
        Me.TextBox2LiquidoTrans.DataBindings.Add("Text", Me.Cabecalho_NFeBindingSource, "PesoLiqVolNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TextBox2LiquidoTrans.Location = New System.Drawing.Point(6, 85)
        Me.TextBox2LiquidoTrans.Name = "TextBox2LiquidoTrans"
        Me.TextBox2LiquidoTrans.Size = New System.Drawing.Size(150, 20)
        Me.TextBox2LiquidoTrans.TabIndex = 18
        'TabPage4
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.PanelItens})
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1016, 810)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "Produtos"
        Me.TabPage4.UseVisualStyleBackColor = True
        'PanelItens
        Me.PanelItens.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label5, Me.TextBoxProdutoFB, Me.BtnConsultaItens, Me.Button7, Me.BtnExcluirItem, Me.btngr, Me.GroupBox14, Me.GroupBox13, Me.TabControlImposto, Me.GroupBox15, Me.Itens_NFeDataGridView})
        Me.PanelItens.Location = New System.Drawing.Point(6, 4)
        Me.PanelItens.Name = "PanelItens"
        Me.PanelItens.Size = New System.Drawing.Size(1004, 769)
        Me.PanelItens.TabIndex = 0
        'Label5
        Me.Label5.Location = New System.Drawing.Point(6, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Produto:"
        'TextBoxProdutoFB
        Me.TextBoxProdutoFB.Location = New System.Drawing.Point(166, 4)
        Me.TextBoxProdutoFB.Name = "TextBoxProdutoFB"
        Me.TextBoxProdutoFB.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxProdutoFB.TabIndex = 1
        'BtnConsultaItens
        Me.BtnConsultaItens.Location = New System.Drawing.Point(326, 4)
        Me.BtnConsultaItens.Name = "BtnConsultaItens"
        Me.BtnConsultaItens.Size = New System.Drawing.Size(150, 23)
        Me.BtnConsultaItens.TabIndex = 2
        Me.BtnConsultaItens.Text = "Consultar Produtos"
        'Button7
        Me.Button7.Location = New System.Drawing.Point(486, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(150, 23)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "Produtos"
        'BtnExcluirItem
        Me.BtnExcluirItem.Location = New System.Drawing.Point(646, 4)
        Me.BtnExcluirItem.Name = "BtnExcluirItem"
        Me.BtnExcluirItem.Size = New System.Drawing.Size(150, 23)
        Me.BtnExcluirItem.TabIndex = 4
        Me.BtnExcluirItem.Text = "Excluir Item"
        'btngr
        Me.btngr.Location = New System.Drawing.Point(806, 4)
        Me.btngr.Name = "btngr"
        Me.btngr.Size = New System.Drawing.Size(150, 23)
        Me.btngr.TabIndex = 5
        Me.btngr.Text = "Gravar Itens"
        'GroupBox14
        Me.GroupBox14.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBoxCSToutros, Me.CheckBoxGeraTributo, Me.CheckBoxcalculaPeso, Me.CheckBoxNT, Me.CheckBoxICmsRetido, Me.CheckBoxVendaterceiras, Me.LabelIndTotalSimNao, Me.IndicadorTotalComboBox})
        Me.GroupBox14.Location = New System.Drawing.Point(6, 33)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(972, 76)
        Me.GroupBox14.TabIndex = 6
        Me.GroupBox14.Text = "Opções"
        'CheckBoxCSToutros
        Me.CheckBoxCSToutros.Location = New System.Drawing.Point(6, 20)
        Me.CheckBoxCSToutros.Name = "CheckBoxCSToutros"
        Me.CheckBoxCSToutros.Size = New System.Drawing.Size(150, 20)
        Me.CheckBoxCSToutros.TabIndex = 0
        Me.CheckBoxCSToutros.Text = "CST Outros"
        'CheckBoxGeraTributo
        Me.CheckBoxGeraTributo.DataBindings.Add("Checked", Me.Emitente_NFeBindingSource, "GeraTributoEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False)
        Me.CheckBoxGeraTributo.Location = New System.Drawing.Point(166, 20)
        Me.CheckBoxGeraTributo.Name = "CheckBoxGeraTributo"
        Me.CheckBoxGeraTributo.Size = New System.Drawing.Size(150, 20)
        Me.CheckBoxGeraTributo.TabIndex = 1
        Me.CheckBoxGeraTributo.Text = "Gera Tributo"
        'CheckBoxcalculaPeso
        Me.CheckBoxcalculaPeso.Location = New System.Drawing.Point(326, 20)
        Me.CheckBoxcalculaPeso.Name = "CheckBoxcalculaPeso"
        Me.CheckBoxcalculaPeso.Size = New System.Drawing.Size(150, 20)
        Me.CheckBoxcalculaPeso.TabIndex = 2
        Me.CheckBoxcalculaPeso.Text = "Calcula Peso"
        'CheckBoxNT
        Me.CheckBoxNT.Location = New System.Drawing.Point(486, 20)
        Me.CheckBoxNT.Name = "CheckBoxNT"
        Me.CheckBoxNT.Size = New System.Drawing.Size(150, 20)
        Me.CheckBoxNT.TabIndex = 3
        Me.CheckBoxNT.Text = "NT"
        'CheckBoxICmsRetido
        Me.CheckBoxICmsRetido.Location = New System.Drawing.Point(646, 20)
        Me.CheckBoxICmsRetido.Name = "CheckBoxICmsRetido"
        Me.CheckBoxICmsRetido.Size = New System.Drawing.Size(150, 20)
        Me.CheckBoxICmsRetido.TabIndex = 4
        Me.CheckBoxICmsRetido.Text = "ICMS Retido"
        'CheckBoxVendaterceiras
        Me.CheckBoxVendaterceiras.Location = New System.Drawing.Point(806, 20)
        Me.CheckBoxVendaterceiras.Name = "CheckBoxVendaterceiras"
        Me.CheckBoxVendaterceiras.Size = New System.Drawing.Size(150, 20)
        Me.CheckBoxVendaterceiras.TabIndex = 5
        Me.CheckBoxVendaterceiras.Text = "Venda a Terceiros"
        'LabelIndTotalSimNao
        Me.LabelIndTotalSimNao.Location = New System.Drawing.Point(6, 46)
        Me.LabelIndTotalSimNao.Name = "LabelIndTotalSimNao"
        Me.LabelIndTotalSimNao.Size = New System.Drawing.Size(150, 20)
        Me.LabelIndTotalSimNao.TabIndex = 6
        Me.LabelIndTotalSimNao.Text = "Ind. Total (1 Sim, 0 Não)"
        'IndicadorTotalComboBox
        Me.IndicadorTotalComboBox.Items.AddRange(New Object() {"0", "1"})
        Me.IndicadorTotalComboBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "IndicadorTotal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IndicadorTotalComboBox.Location = New System.Drawing.Point(166, 46)
        Me.IndicadorTotalComboBox.Name = "IndicadorTotalComboBox"
        Me.IndicadorTotalComboBox.Size = New System.Drawing.Size(150, 20)
        Me.IndicadorTotalComboBox.TabIndex = 7
        'GroupBox13
        Me.GroupBox13.Controls.AddRange(New System.Windows.Forms.Control() {Me.ControleItensNFeTextBox, Me.ControleNFeCabItensNFeTextBox, Me.NumeroNFeCabItensNFeTextBox, Me.NItemNFeTextBox, Me.CProdutoItensNFeTextBox, Me.CEANItensNFeTextBox, Me.NomeProdutoItensNFeTextBox, Me.NCMItensNFeTextBox, Me.CESTItensNFeTextBox, Me.NveOpcItensNFeTextBox, Me.EXTIPEItensNFeTextBox, Me.CFOPItensNFeTextBox, Me.UComercializacaoItensNFeTextBox, Me.QComercializacaoItensNFeTextBox, Me.VUnComercializacaoItensNFeTextBox, Me.VProdutosItensNFeTextBox, Me.CEANTributacaoItensNFeTextBox, Me.UTributacaoItensNFeTextBox, Me.QTributacaoItensNFeTextBox, Me.VUnTributacaoItensNFeTextBox, Me.VFreteItensNFeTextBox, Me.VSeguroItensNFeTextBox, Me.VDescontoItensNFeTextBox, Me.VOutrosItensNFeTextBox, Me.VTotalTribItensNFeTextBox, Me.DadosImportacaoItensNFeTextBox, Me.DetExportacaoOpcItensNFeTextBox, Me.DetEspecificoItensNFeTextBox, Me.XPedidoItensNFeTextBox, Me.NItemPedidoItensNFeTextBox, Me.NFCIOpcItensNFeTextBox, Me.VeiculoProdItensNFeTextBox, Me.MedicamentoItensNFeTextBox, Me.ArmamentosItensNFeTextBox, Me.CombustiveisItensNFeTextBox, Me.NRECOPITextBox})
        Me.GroupBox13.Location = New System.Drawing.Point(6, 115)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(972, 180)
        Me.GroupBox13.TabIndex = 7
        Me.GroupBox13.Text = "Produto"
        'ControleItensNFeTextBox
        Me.ControleItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "ControleItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleItensNFeTextBox.Location = New System.Drawing.Point(6, 20)
        Me.ControleItensNFeTextBox.Name = "ControleItensNFeTextBox"
        Me.ControleItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleItensNFeTextBox.TabIndex = 0
        'ControleNFeCabItensNFeTextBox
        Me.ControleNFeCabItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "ControleNFeCabItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleNFeCabItensNFeTextBox.Location = New System.Drawing.Point(166, 20)
        Me.ControleNFeCabItensNFeTextBox.Name = "ControleNFeCabItensNFeTextBox"
        Me.ControleNFeCabItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleNFeCabItensNFeTextBox.TabIndex = 1
        'NumeroNFeCabItensNFeTextBox
        Me.NumeroNFeCabItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "NumeroNFeCabItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NumeroNFeCabItensNFeTextBox.Location = New System.Drawing.Point(326, 20)
        Me.NumeroNFeCabItensNFeTextBox.Name = "NumeroNFeCabItensNFeTextBox"
        Me.NumeroNFeCabItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NumeroNFeCabItensNFeTextBox.TabIndex = 2
        'NItemNFeTextBox
        Me.NItemNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "nItemNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NItemNFeTextBox.Location = New System.Drawing.Point(486, 20)
        Me.NItemNFeTextBox.Name = "NItemNFeTextBox"
        Me.NItemNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NItemNFeTextBox.TabIndex = 3
        'CProdutoItensNFeTextBox
        Me.CProdutoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "cProdutoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CProdutoItensNFeTextBox.Location = New System.Drawing.Point(646, 20)
        Me.CProdutoItensNFeTextBox.Name = "CProdutoItensNFeTextBox"
        Me.CProdutoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CProdutoItensNFeTextBox.TabIndex = 4
        'CEANItensNFeTextBox
        Me.CEANItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "cEANItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CEANItensNFeTextBox.Location = New System.Drawing.Point(806, 20)
        Me.CEANItensNFeTextBox.Name = "CEANItensNFeTextBox"
        Me.CEANItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CEANItensNFeTextBox.TabIndex = 5
        'NomeProdutoItensNFeTextBox
        Me.NomeProdutoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "NomeProdutoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NomeProdutoItensNFeTextBox.Location = New System.Drawing.Point(6, 46)
        Me.NomeProdutoItensNFeTextBox.Name = "NomeProdutoItensNFeTextBox"
        Me.NomeProdutoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NomeProdutoItensNFeTextBox.TabIndex = 6
        'NCMItensNFeTextBox
        Me.NCMItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "NCMItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NCMItensNFeTextBox.Location = New System.Drawing.Point(166, 46)
        Me.NCMItensNFeTextBox.Name = "NCMItensNFeTextBox"
        Me.NCMItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NCMItensNFeTextBox.TabIndex = 7
        'CESTItensNFeTextBox
        Me.CESTItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "CESTItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CESTItensNFeTextBox.Location = New System.Drawing.Point(326, 46)
        Me.CESTItensNFeTextBox.Name = "CESTItensNFeTextBox"
        Me.CESTItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CESTItensNFeTextBox.TabIndex = 8
        'NveOpcItensNFeTextBox
        Me.NveOpcItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "NveOpcItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NveOpcItensNFeTextBox.Location = New System.Drawing.Point(486, 46)
        Me.NveOpcItensNFeTextBox.Name = "NveOpcItensNFeTextBox"
        Me.NveOpcItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NveOpcItensNFeTextBox.TabIndex = 9
        'EXTIPEItensNFeTextBox
        Me.EXTIPEItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "EXTIPEItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.EXTIPEItensNFeTextBox.Location = New System.Drawing.Point(646, 46)
        Me.EXTIPEItensNFeTextBox.Name = "EXTIPEItensNFeTextBox"
        Me.EXTIPEItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.EXTIPEItensNFeTextBox.TabIndex = 10
        'CFOPItensNFeTextBox
        Me.CFOPItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "CFOPItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CFOPItensNFeTextBox.Location = New System.Drawing.Point(806, 46)
        Me.CFOPItensNFeTextBox.Name = "CFOPItensNFeTextBox"
        Me.CFOPItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CFOPItensNFeTextBox.TabIndex = 11
        'UComercializacaoItensNFeTextBox
        Me.UComercializacaoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "uComercializacaoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.UComercializacaoItensNFeTextBox.Location = New System.Drawing.Point(6, 72)
        Me.UComercializacaoItensNFeTextBox.Name = "UComercializacaoItensNFeTextBox"
        Me.UComercializacaoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.UComercializacaoItensNFeTextBox.TabIndex = 12
        'QComercializacaoItensNFeTextBox
        Me.QComercializacaoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "qComercializacaoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QComercializacaoItensNFeTextBox.Location = New System.Drawing.Point(166, 72)
        Me.QComercializacaoItensNFeTextBox.Name = "QComercializacaoItensNFeTextBox"
        Me.QComercializacaoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.QComercializacaoItensNFeTextBox.TabIndex = 13
        'VUnComercializacaoItensNFeTextBox
        Me.VUnComercializacaoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vUnComercializacaoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VUnComercializacaoItensNFeTextBox.Location = New System.Drawing.Point(326, 72)
        Me.VUnComercializacaoItensNFeTextBox.Name = "VUnComercializacaoItensNFeTextBox"
        Me.VUnComercializacaoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VUnComercializacaoItensNFeTextBox.TabIndex = 14
        'VProdutosItensNFeTextBox
        Me.VProdutosItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vProdutosItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VProdutosItensNFeTextBox.Location = New System.Drawing.Point(486, 72)
        Me.VProdutosItensNFeTextBox.Name = "VProdutosItensNFeTextBox"
        Me.VProdutosItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VProdutosItensNFeTextBox.TabIndex = 15
        'CEANTributacaoItensNFeTextBox
        Me.CEANTributacaoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "cEANTributacaoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CEANTributacaoItensNFeTextBox.Location = New System.Drawing.Point(646, 72)
        Me.CEANTributacaoItensNFeTextBox.Name = "CEANTributacaoItensNFeTextBox"
        Me.CEANTributacaoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CEANTributacaoItensNFeTextBox.TabIndex = 16
        'UTributacaoItensNFeTextBox
        Me.UTributacaoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "uTributacaoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.UTributacaoItensNFeTextBox.Location = New System.Drawing.Point(806, 72)
        Me.UTributacaoItensNFeTextBox.Name = "UTributacaoItensNFeTextBox"
        Me.UTributacaoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.UTributacaoItensNFeTextBox.TabIndex = 17
        'QTributacaoItensNFeTextBox
        Me.QTributacaoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "qTributacaoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QTributacaoItensNFeTextBox.Location = New System.Drawing.Point(6, 98)
        Me.QTributacaoItensNFeTextBox.Name = "QTributacaoItensNFeTextBox"
        Me.QTributacaoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.QTributacaoItensNFeTextBox.TabIndex = 18
        'VUnTributacaoItensNFeTextBox
        Me.VUnTributacaoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vUnTributacaoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VUnTributacaoItensNFeTextBox.Location = New System.Drawing.Point(166, 98)
        Me.VUnTributacaoItensNFeTextBox.Name = "VUnTributacaoItensNFeTextBox"
        Me.VUnTributacaoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VUnTributacaoItensNFeTextBox.TabIndex = 19
        'VFreteItensNFeTextBox
        Me.VFreteItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vFreteItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VFreteItensNFeTextBox.Location = New System.Drawing.Point(326, 98)
        Me.VFreteItensNFeTextBox.Name = "VFreteItensNFeTextBox"
        Me.VFreteItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VFreteItensNFeTextBox.TabIndex = 20
        'VSeguroItensNFeTextBox
        Me.VSeguroItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vSeguroItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VSeguroItensNFeTextBox.Location = New System.Drawing.Point(486, 98)
        Me.VSeguroItensNFeTextBox.Name = "VSeguroItensNFeTextBox"
        Me.VSeguroItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VSeguroItensNFeTextBox.TabIndex = 21
        'VDescontoItensNFeTextBox
        Me.VDescontoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vDescontoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VDescontoItensNFeTextBox.Location = New System.Drawing.Point(646, 98)
        Me.VDescontoItensNFeTextBox.Name = "VDescontoItensNFeTextBox"
        Me.VDescontoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VDescontoItensNFeTextBox.TabIndex = 22
        'VOutrosItensNFeTextBox
        Me.VOutrosItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vOutrosItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VOutrosItensNFeTextBox.Location = New System.Drawing.Point(806, 98)
        Me.VOutrosItensNFeTextBox.Name = "VOutrosItensNFeTextBox"
        Me.VOutrosItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VOutrosItensNFeTextBox.TabIndex = 23
        'VTotalTribItensNFeTextBox
        Me.VTotalTribItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vTotalTribItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VTotalTribItensNFeTextBox.Location = New System.Drawing.Point(6, 124)
        Me.VTotalTribItensNFeTextBox.Name = "VTotalTribItensNFeTextBox"
        Me.VTotalTribItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VTotalTribItensNFeTextBox.TabIndex = 24
        'DadosImportacaoItensNFeTextBox
        Me.DadosImportacaoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "DadosImportacaoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DadosImportacaoItensNFeTextBox.Location = New System.Drawing.Point(166, 124)
        Me.DadosImportacaoItensNFeTextBox.Name = "DadosImportacaoItensNFeTextBox"
        Me.DadosImportacaoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DadosImportacaoItensNFeTextBox.TabIndex = 25
        'DetExportacaoOpcItensNFeTextBox
        Me.DetExportacaoOpcItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "DetExportacaoOpcItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DetExportacaoOpcItensNFeTextBox.Location = New System.Drawing.Point(326, 124)
        Me.DetExportacaoOpcItensNFeTextBox.Name = "DetExportacaoOpcItensNFeTextBox"
        Me.DetExportacaoOpcItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetExportacaoOpcItensNFeTextBox.TabIndex = 26
        'DetEspecificoItensNFeTextBox
        Me.DetEspecificoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "DetEspecificoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DetEspecificoItensNFeTextBox.Location = New System.Drawing.Point(486, 124)
        Me.DetEspecificoItensNFeTextBox.Name = "DetEspecificoItensNFeTextBox"
        Me.DetEspecificoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DetEspecificoItensNFeTextBox.TabIndex = 27
        'XPedidoItensNFeTextBox
        Me.XPedidoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "xPedidoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.XPedidoItensNFeTextBox.Location = New System.Drawing.Point(646, 124)
        Me.XPedidoItensNFeTextBox.Name = "XPedidoItensNFeTextBox"
        Me.XPedidoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.XPedidoItensNFeTextBox.TabIndex = 28
        'NItemPedidoItensNFeTextBox
        Me.NItemPedidoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "nItemPedidoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NItemPedidoItensNFeTextBox.Location = New System.Drawing.Point(806, 124)
        Me.NItemPedidoItensNFeTextBox.Name = "NItemPedidoItensNFeTextBox"
        Me.NItemPedidoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NItemPedidoItensNFeTextBox.TabIndex = 29
        'NFCIOpcItensNFeTextBox
        Me.NFCIOpcItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "nFCIOpcItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NFCIOpcItensNFeTextBox.Location = New System.Drawing.Point(6, 150)
        Me.NFCIOpcItensNFeTextBox.Name = "NFCIOpcItensNFeTextBox"
        Me.NFCIOpcItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NFCIOpcItensNFeTextBox.TabIndex = 30
        'VeiculoProdItensNFeTextBox
        Me.VeiculoProdItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "VeiculoProdItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VeiculoProdItensNFeTextBox.Location = New System.Drawing.Point(166, 150)
        Me.VeiculoProdItensNFeTextBox.Name = "VeiculoProdItensNFeTextBox"
        Me.VeiculoProdItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VeiculoProdItensNFeTextBox.TabIndex = 31
        'MedicamentoItensNFeTextBox
        Me.MedicamentoItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "MedicamentoItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.MedicamentoItensNFeTextBox.Location = New System.Drawing.Point(326, 150)
        Me.MedicamentoItensNFeTextBox.Name = "MedicamentoItensNFeTextBox"
        Me.MedicamentoItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.MedicamentoItensNFeTextBox.TabIndex = 32
        'ArmamentosItensNFeTextBox
        Me.ArmamentosItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "ArmamentosItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ArmamentosItensNFeTextBox.Location = New System.Drawing.Point(486, 150)
        Me.ArmamentosItensNFeTextBox.Name = "ArmamentosItensNFeTextBox"
        Me.ArmamentosItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ArmamentosItensNFeTextBox.TabIndex = 33
        'CombustiveisItensNFeTextBox
        Me.CombustiveisItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "CombustiveisItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CombustiveisItensNFeTextBox.Location = New System.Drawing.Point(646, 150)
        Me.CombustiveisItensNFeTextBox.Name = "CombustiveisItensNFeTextBox"
        Me.CombustiveisItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CombustiveisItensNFeTextBox.TabIndex = 34
        'NRECOPITextBox
        Me.NRECOPITextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "nRECOPI", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NRECOPITextBox.Location = New System.Drawing.Point(806, 150)
        Me.NRECOPITextBox.Name = "NRECOPITextBox"
        Me.NRECOPITextBox.Size = New System.Drawing.Size(150, 20)
        Me.NRECOPITextBox.TabIndex = 35
        'TabControlImposto
        Me.TabControlImposto.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPageICMSItens, Me.TabPageIPIItens, Me.TabPageIIitens, Me.TabPagePISItens, Me.TabPageCofinsItens, Me.TabPageISSQNitens, Me.TabPageInfoAdprod})
        Me.TabControlImposto.Location = New System.Drawing.Point(6, 301)
        Me.TabControlImposto.Name = "TabControlImposto"
        Me.TabControlImposto.Size = New System.Drawing.Size(992, 194)
        Me.TabControlImposto.TabIndex = 8
        'TabPageICMSItens
        Me.TabPageICMSItens.Controls.AddRange(New System.Windows.Forms.Control() {Me.OrigemImpItensNFeTextBox, Me.CSTImpItensNFeTextBox, Me.ModBaseCalcImpItensNFeTextBox, Me.PRedBCImpItensNFeTextBox, Me.VBaseCalcImpItensNFeTextBox, Me.PICMSImpItensNFeTextBox, Me.VICMSImpItensNFeTextBox, Me.PCredSNImpItensNFeTextBox, Me.VCredICMSSNImpItensNFeTextBox, Me.VICMSDesonImpItensNFeTextBox, Me.VICMSOpImpItensNFeTextBox, Me.PDifImpItensNFeTextBox, Me.VICMSDIFImpItensNFeTextBox, Me.MotDestICMSImpItensNFeTextBox, Me.PBCOpImpItensNFeTextBox, Me.UFSTImpItensNFeComboBox, Me.GroupBox10})
        Me.TabPageICMSItens.Location = New System.Drawing.Point(4, 22)
        Me.TabPageICMSItens.Name = "TabPageICMSItens"
        Me.TabPageICMSItens.Size = New System.Drawing.Size(984, 168)
        Me.TabPageICMSItens.TabIndex = 0
        Me.TabPageICMSItens.Text = "ICMS"
        Me.TabPageICMSItens.UseVisualStyleBackColor = True
        'OrigemImpItensNFeTextBox
        Me.OrigemImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "OrigemImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.OrigemImpItensNFeTextBox.Location = New System.Drawing.Point(6, 4)
        Me.OrigemImpItensNFeTextBox.Name = "OrigemImpItensNFeTextBox"
        Me.OrigemImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.OrigemImpItensNFeTextBox.TabIndex = 0
        'CSTImpItensNFeTextBox
        Me.CSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "CSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CSTImpItensNFeTextBox.Location = New System.Drawing.Point(166, 4)
        Me.CSTImpItensNFeTextBox.Name = "CSTImpItensNFeTextBox"
        Me.CSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CSTImpItensNFeTextBox.TabIndex = 1
        'ModBaseCalcImpItensNFeTextBox
        Me.ModBaseCalcImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "ModBaseCalcImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ModBaseCalcImpItensNFeTextBox.Location = New System.Drawing.Point(326, 4)
        Me.ModBaseCalcImpItensNFeTextBox.Name = "ModBaseCalcImpItensNFeTextBox"
        Me.ModBaseCalcImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ModBaseCalcImpItensNFeTextBox.TabIndex = 2
        'PRedBCImpItensNFeTextBox
        Me.PRedBCImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pRedBCImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PRedBCImpItensNFeTextBox.Location = New System.Drawing.Point(486, 4)
        Me.PRedBCImpItensNFeTextBox.Name = "PRedBCImpItensNFeTextBox"
        Me.PRedBCImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PRedBCImpItensNFeTextBox.TabIndex = 3
        'VBaseCalcImpItensNFeTextBox
        Me.VBaseCalcImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vBaseCalcImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBaseCalcImpItensNFeTextBox.Location = New System.Drawing.Point(646, 4)
        Me.VBaseCalcImpItensNFeTextBox.Name = "VBaseCalcImpItensNFeTextBox"
        Me.VBaseCalcImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBaseCalcImpItensNFeTextBox.TabIndex = 4
        'PICMSImpItensNFeTextBox
        Me.PICMSImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pICMSImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PICMSImpItensNFeTextBox.Location = New System.Drawing.Point(806, 4)
        Me.PICMSImpItensNFeTextBox.Name = "PICMSImpItensNFeTextBox"
        Me.PICMSImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PICMSImpItensNFeTextBox.TabIndex = 5
        'VICMSImpItensNFeTextBox
        Me.VICMSImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vICMSImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VICMSImpItensNFeTextBox.Location = New System.Drawing.Point(6, 30)
        Me.VICMSImpItensNFeTextBox.Name = "VICMSImpItensNFeTextBox"
        Me.VICMSImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VICMSImpItensNFeTextBox.TabIndex = 6
        'PCredSNImpItensNFeTextBox
        Me.PCredSNImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pCredSNImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PCredSNImpItensNFeTextBox.Location = New System.Drawing.Point(166, 30)
        Me.PCredSNImpItensNFeTextBox.Name = "PCredSNImpItensNFeTextBox"
        Me.PCredSNImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PCredSNImpItensNFeTextBox.TabIndex = 7
        'VCredICMSSNImpItensNFeTextBox
        Me.VCredICMSSNImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vCredICMSSNImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VCredICMSSNImpItensNFeTextBox.Location = New System.Drawing.Point(326, 30)
        Me.VCredICMSSNImpItensNFeTextBox.Name = "VCredICMSSNImpItensNFeTextBox"
        Me.VCredICMSSNImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VCredICMSSNImpItensNFeTextBox.TabIndex = 8
        'VICMSDesonImpItensNFeTextBox
        Me.VICMSDesonImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vICMSDesonImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VICMSDesonImpItensNFeTextBox.Location = New System.Drawing.Point(486, 30)
        Me.VICMSDesonImpItensNFeTextBox.Name = "VICMSDesonImpItensNFeTextBox"
        Me.VICMSDesonImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VICMSDesonImpItensNFeTextBox.TabIndex = 9
        'VICMSOpImpItensNFeTextBox
        Me.VICMSOpImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vICMSOpImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VICMSOpImpItensNFeTextBox.Location = New System.Drawing.Point(646, 30)
        Me.VICMSOpImpItensNFeTextBox.Name = "VICMSOpImpItensNFeTextBox"
        Me.VICMSOpImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VICMSOpImpItensNFeTextBox.TabIndex = 10
        'PDifImpItensNFeTextBox
        Me.PDifImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pDifImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PDifImpItensNFeTextBox.Location = New System.Drawing.Point(806, 30)
        Me.PDifImpItensNFeTextBox.Name = "PDifImpItensNFeTextBox"
        Me.PDifImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PDifImpItensNFeTextBox.TabIndex = 11
        'VICMSDIFImpItensNFeTextBox
        Me.VICMSDIFImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vICMSDIFImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VICMSDIFImpItensNFeTextBox.Location = New System.Drawing.Point(6, 56)
        Me.VICMSDIFImpItensNFeTextBox.Name = "VICMSDIFImpItensNFeTextBox"
        Me.VICMSDIFImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VICMSDIFImpItensNFeTextBox.TabIndex = 12
        'MotDestICMSImpItensNFeTextBox
        Me.MotDestICMSImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "MotDestICMSImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.MotDestICMSImpItensNFeTextBox.Location = New System.Drawing.Point(166, 56)
        Me.MotDestICMSImpItensNFeTextBox.Name = "MotDestICMSImpItensNFeTextBox"
        Me.MotDestICMSImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.MotDestICMSImpItensNFeTextBox.TabIndex = 13
        'PBCOpImpItensNFeTextBox
        Me.PBCOpImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pBCOpImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PBCOpImpItensNFeTextBox.Location = New System.Drawing.Point(326, 56)
        Me.PBCOpImpItensNFeTextBox.Name = "PBCOpImpItensNFeTextBox"
        Me.PBCOpImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PBCOpImpItensNFeTextBox.TabIndex = 14
        'UFSTImpItensNFeComboBox
        Me.UFSTImpItensNFeComboBox.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.UFSTImpItensNFeComboBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "UFSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.UFSTImpItensNFeComboBox.Location = New System.Drawing.Point(486, 56)
        Me.UFSTImpItensNFeComboBox.Name = "UFSTImpItensNFeComboBox"
        Me.UFSTImpItensNFeComboBox.Size = New System.Drawing.Size(150, 20)
        Me.UFSTImpItensNFeComboBox.TabIndex = 15
        'GroupBox10
        Me.GroupBox10.Controls.AddRange(New System.Windows.Forms.Control() {Me.ModBaseCalcSTImpItensNFeTextBox, Me.PMVASTImpItensNFeTextBox, Me.PRedBCSTImpItensNFeTextBox, Me.VBaseCalcSTImpItensNFeTextBox, Me.PICMSSTImpItensNFeTextBox, Me.VICMSSTImpItensNFeTextBox, Me.VBaseCalcSTRetImpItensNFeTextBox, Me.VICMSRetImpItensNFeTextBox, Me.VBCSTDestImpItensNFeTextBox, Me.VICMSSTDestImpItensNFeTextBox})
        Me.GroupBox10.Location = New System.Drawing.Point(6, 82)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(972, 76)
        Me.GroupBox10.TabIndex = 16
        Me.GroupBox10.Text = "ICMS ST"
        'ModBaseCalcSTImpItensNFeTextBox
        Me.ModBaseCalcSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "ModBaseCalcSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ModBaseCalcSTImpItensNFeTextBox.Location = New System.Drawing.Point(6, 20)
        Me.ModBaseCalcSTImpItensNFeTextBox.Name = "ModBaseCalcSTImpItensNFeTextBox"
        Me.ModBaseCalcSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ModBaseCalcSTImpItensNFeTextBox.TabIndex = 0
        'PMVASTImpItensNFeTextBox
        Me.PMVASTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pMVASTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PMVASTImpItensNFeTextBox.Location = New System.Drawing.Point(166, 20)
        Me.PMVASTImpItensNFeTextBox.Name = "PMVASTImpItensNFeTextBox"
        Me.PMVASTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PMVASTImpItensNFeTextBox.TabIndex = 1
        'PRedBCSTImpItensNFeTextBox
        Me.PRedBCSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pRedBCSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PRedBCSTImpItensNFeTextBox.Location = New System.Drawing.Point(326, 20)
        Me.PRedBCSTImpItensNFeTextBox.Name = "PRedBCSTImpItensNFeTextBox"
        Me.PRedBCSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PRedBCSTImpItensNFeTextBox.TabIndex = 2
        'VBaseCalcSTImpItensNFeTextBox
        Me.VBaseCalcSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vBaseCalcSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBaseCalcSTImpItensNFeTextBox.Location = New System.Drawing.Point(486, 20)
        Me.VBaseCalcSTImpItensNFeTextBox.Name = "VBaseCalcSTImpItensNFeTextBox"
        Me.VBaseCalcSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBaseCalcSTImpItensNFeTextBox.TabIndex = 3
        'PICMSSTImpItensNFeTextBox
        Me.PICMSSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pICMSSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PICMSSTImpItensNFeTextBox.Location = New System.Drawing.Point(646, 20)
        Me.PICMSSTImpItensNFeTextBox.Name = "PICMSSTImpItensNFeTextBox"
        Me.PICMSSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PICMSSTImpItensNFeTextBox.TabIndex = 4
        'VICMSSTImpItensNFeTextBox
        Me.VICMSSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vICMSSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VICMSSTImpItensNFeTextBox.Location = New System.Drawing.Point(806, 20)
        Me.VICMSSTImpItensNFeTextBox.Name = "VICMSSTImpItensNFeTextBox"
        Me.VICMSSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VICMSSTImpItensNFeTextBox.TabIndex = 5
        'VBaseCalcSTRetImpItensNFeTextBox
        Me.VBaseCalcSTRetImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vBaseCalcSTRetImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBaseCalcSTRetImpItensNFeTextBox.Location = New System.Drawing.Point(6, 46)
        Me.VBaseCalcSTRetImpItensNFeTextBox.Name = "VBaseCalcSTRetImpItensNFeTextBox"
        Me.VBaseCalcSTRetImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBaseCalcSTRetImpItensNFeTextBox.TabIndex = 6
        'VICMSRetImpItensNFeTextBox
        Me.VICMSRetImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vICMSRetImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VICMSRetImpItensNFeTextBox.Location = New System.Drawing.Point(166, 46)
        Me.VICMSRetImpItensNFeTextBox.Name = "VICMSRetImpItensNFeTextBox"
        Me.VICMSRetImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VICMSRetImpItensNFeTextBox.TabIndex = 7
        'VBCSTDestImpItensNFeTextBox
        Me.VBCSTDestImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vBCSTDestImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBCSTDestImpItensNFeTextBox.Location = New System.Drawing.Point(326, 46)
        Me.VBCSTDestImpItensNFeTextBox.Name = "VBCSTDestImpItensNFeTextBox"
        Me.VBCSTDestImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBCSTDestImpItensNFeTextBox.TabIndex = 8
        'VICMSSTDestImpItensNFeTextBox
        Me.VICMSSTDestImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vICMSSTDestImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VICMSSTDestImpItensNFeTextBox.Location = New System.Drawing.Point(486, 46)
        Me.VICMSSTDestImpItensNFeTextBox.Name = "VICMSSTDestImpItensNFeTextBox"
        Me.VICMSSTDestImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VICMSSTDestImpItensNFeTextBox.TabIndex = 9
        'TabPageIPIItens
        Me.TabPageIPIItens.Controls.AddRange(New System.Windows.Forms.Control() {Me.ClEnqImpItensNFeTextBox, Me.CNPJProdImpItensNFeTextBox, Me.CSeloImpItensNFeTextBox, Me.CEnqImpItensNFeTextBox, Me.CSTIPIImpItensNFeTextBox, Me.VBaseCalcIPIImpItensNFeTextBox, Me.PIPIImpItensNFeTextBox, Me.VIPIImpItensNFeTextBox, Me.QUnidImpItensNFeTextBox, Me.VUnidImpItensNFeTextBox})
        Me.TabPageIPIItens.Location = New System.Drawing.Point(4, 22)
        Me.TabPageIPIItens.Name = "TabPageIPIItens"
        Me.TabPageIPIItens.Size = New System.Drawing.Size(984, 168)
        Me.TabPageIPIItens.TabIndex = 1
        Me.TabPageIPIItens.Text = "IPI"
        Me.TabPageIPIItens.UseVisualStyleBackColor = True
        'ClEnqImpItensNFeTextBox
        Me.ClEnqImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "clEnqImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ClEnqImpItensNFeTextBox.Location = New System.Drawing.Point(6, 4)
        Me.ClEnqImpItensNFeTextBox.Name = "ClEnqImpItensNFeTextBox"
        Me.ClEnqImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ClEnqImpItensNFeTextBox.TabIndex = 0
        'CNPJProdImpItensNFeTextBox
        Me.CNPJProdImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "CNPJProdImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CNPJProdImpItensNFeTextBox.Location = New System.Drawing.Point(166, 4)
        Me.CNPJProdImpItensNFeTextBox.Name = "CNPJProdImpItensNFeTextBox"
        Me.CNPJProdImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CNPJProdImpItensNFeTextBox.TabIndex = 1
        'CSeloImpItensNFeTextBox
        Me.CSeloImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "cSeloImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CSeloImpItensNFeTextBox.Location = New System.Drawing.Point(326, 4)
        Me.CSeloImpItensNFeTextBox.Name = "CSeloImpItensNFeTextBox"
        Me.CSeloImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CSeloImpItensNFeTextBox.TabIndex = 2
        'CEnqImpItensNFeTextBox
        Me.CEnqImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "cEnqImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CEnqImpItensNFeTextBox.Location = New System.Drawing.Point(486, 4)
        Me.CEnqImpItensNFeTextBox.Name = "CEnqImpItensNFeTextBox"
        Me.CEnqImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CEnqImpItensNFeTextBox.TabIndex = 3
        'CSTIPIImpItensNFeTextBox
        Me.CSTIPIImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "CSTIPIImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CSTIPIImpItensNFeTextBox.Location = New System.Drawing.Point(646, 4)
        Me.CSTIPIImpItensNFeTextBox.Name = "CSTIPIImpItensNFeTextBox"
        Me.CSTIPIImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CSTIPIImpItensNFeTextBox.TabIndex = 4
        'VBaseCalcIPIImpItensNFeTextBox
        Me.VBaseCalcIPIImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vBaseCalcIPIImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBaseCalcIPIImpItensNFeTextBox.Location = New System.Drawing.Point(806, 4)
        Me.VBaseCalcIPIImpItensNFeTextBox.Name = "VBaseCalcIPIImpItensNFeTextBox"
        Me.VBaseCalcIPIImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBaseCalcIPIImpItensNFeTextBox.TabIndex = 5
        'PIPIImpItensNFeTextBox
        Me.PIPIImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pIPIImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PIPIImpItensNFeTextBox.Location = New System.Drawing.Point(6, 30)
        Me.PIPIImpItensNFeTextBox.Name = "PIPIImpItensNFeTextBox"
        Me.PIPIImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PIPIImpItensNFeTextBox.TabIndex = 6
        'VIPIImpItensNFeTextBox
        Me.VIPIImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vIPIImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VIPIImpItensNFeTextBox.Location = New System.Drawing.Point(166, 30)
        Me.VIPIImpItensNFeTextBox.Name = "VIPIImpItensNFeTextBox"
        Me.VIPIImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VIPIImpItensNFeTextBox.TabIndex = 7
        'QUnidImpItensNFeTextBox
        Me.QUnidImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "qUnidImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QUnidImpItensNFeTextBox.Location = New System.Drawing.Point(326, 30)
        Me.QUnidImpItensNFeTextBox.Name = "QUnidImpItensNFeTextBox"
        Me.QUnidImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.QUnidImpItensNFeTextBox.TabIndex = 8
        'VUnidImpItensNFeTextBox
        Me.VUnidImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vUnidImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VUnidImpItensNFeTextBox.Location = New System.Drawing.Point(486, 30)
        Me.VUnidImpItensNFeTextBox.Name = "VUnidImpItensNFeTextBox"
        Me.VUnidImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VUnidImpItensNFeTextBox.TabIndex = 9
        'TabPageIIitens
        Me.TabPageIIitens.Controls.AddRange(New System.Windows.Forms.Control() {Me.VBaseCalcIInfoImpItensNFeTextBox, Me.VDespAduImpItensNFeTextBox, Me.VIInfoImpItensNFeTextBox, Me.VIOFImpItensNFeTextBox})
        Me.TabPageIIitens.Location = New System.Drawing.Point(4, 22)
        Me.TabPageIIitens.Name = "TabPageIIitens"
        Me.TabPageIIitens.Size = New System.Drawing.Size(984, 168)
        Me.TabPageIIitens.TabIndex = 2
        Me.TabPageIIitens.Text = "II"
        Me.TabPageIIitens.UseVisualStyleBackColor = True
        'VBaseCalcIInfoImpItensNFeTextBox
        Me.VBaseCalcIInfoImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vBaseCalcIInfoImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBaseCalcIInfoImpItensNFeTextBox.Location = New System.Drawing.Point(6, 4)
        Me.VBaseCalcIInfoImpItensNFeTextBox.Name = "VBaseCalcIInfoImpItensNFeTextBox"
        Me.VBaseCalcIInfoImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBaseCalcIInfoImpItensNFeTextBox.TabIndex = 0
        'VDespAduImpItensNFeTextBox
        Me.VDespAduImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vDespAduImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VDespAduImpItensNFeTextBox.Location = New System.Drawing.Point(166, 4)
        Me.VDespAduImpItensNFeTextBox.Name = "VDespAduImpItensNFeTextBox"
        Me.VDespAduImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VDespAduImpItensNFeTextBox.TabIndex = 1
        'VIInfoImpItensNFeTextBox
        Me.VIInfoImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vIInfoImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VIInfoImpItensNFeTextBox.Location = New System.Drawing.Point(326, 4)
        Me.VIInfoImpItensNFeTextBox.Name = "VIInfoImpItensNFeTextBox"
        Me.VIInfoImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VIInfoImpItensNFeTextBox.TabIndex = 2
        'VIOFImpItensNFeTextBox
        Me.VIOFImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vIOFImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VIOFImpItensNFeTextBox.Location = New System.Drawing.Point(486, 4)
        Me.VIOFImpItensNFeTextBox.Name = "VIOFImpItensNFeTextBox"
        Me.VIOFImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VIOFImpItensNFeTextBox.TabIndex = 3
        'TabPagePISItens
        Me.TabPagePISItens.Controls.AddRange(New System.Windows.Forms.Control() {Me.CSTPISImpItensNFeTextBox, Me.VBaseCalcPISImpItensNFeTextBox, Me.PPISImpItensNFeTextBox, Me.VPISImpItensNFeTextBox, Me.QBaseCalcProdPISImpItensNFeTextBox, Me.VAliqProdPISImpItensNFeTextBox, Me.VBaseCalcPISSTImpItensNFeTextBox, Me.PPISSTImpItensNFeTextBox, Me.VPISSTImpItensNFeTextBox, Me.QBaseCalcProdPISSTImpItensNFeTextBox, Me.VAliqProdPISSTImpItensNFeTextBox})
        Me.TabPagePISItens.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePISItens.Name = "TabPagePISItens"
        Me.TabPagePISItens.Size = New System.Drawing.Size(984, 168)
        Me.TabPagePISItens.TabIndex = 3
        Me.TabPagePISItens.Text = "PIS"
        Me.TabPagePISItens.UseVisualStyleBackColor = True
        'CSTPISImpItensNFeTextBox
        Me.CSTPISImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "CSTPISImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CSTPISImpItensNFeTextBox.Location = New System.Drawing.Point(6, 4)
        Me.CSTPISImpItensNFeTextBox.Name = "CSTPISImpItensNFeTextBox"
        Me.CSTPISImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CSTPISImpItensNFeTextBox.TabIndex = 0
        'VBaseCalcPISImpItensNFeTextBox
        Me.VBaseCalcPISImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vBaseCalcPISImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBaseCalcPISImpItensNFeTextBox.Location = New System.Drawing.Point(166, 4)
        Me.VBaseCalcPISImpItensNFeTextBox.Name = "VBaseCalcPISImpItensNFeTextBox"
        Me.VBaseCalcPISImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBaseCalcPISImpItensNFeTextBox.TabIndex = 1
        'PPISImpItensNFeTextBox
        Me.PPISImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pPISImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PPISImpItensNFeTextBox.Location = New System.Drawing.Point(326, 4)
        Me.PPISImpItensNFeTextBox.Name = "PPISImpItensNFeTextBox"
        Me.PPISImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PPISImpItensNFeTextBox.TabIndex = 2
        'VPISImpItensNFeTextBox
        Me.VPISImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vPISImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VPISImpItensNFeTextBox.Location = New System.Drawing.Point(486, 4)
        Me.VPISImpItensNFeTextBox.Name = "VPISImpItensNFeTextBox"
        Me.VPISImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VPISImpItensNFeTextBox.TabIndex = 3
        'QBaseCalcProdPISImpItensNFeTextBox
        Me.QBaseCalcProdPISImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "qBaseCalcProdPISImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QBaseCalcProdPISImpItensNFeTextBox.Location = New System.Drawing.Point(646, 4)
        Me.QBaseCalcProdPISImpItensNFeTextBox.Name = "QBaseCalcProdPISImpItensNFeTextBox"
        Me.QBaseCalcProdPISImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.QBaseCalcProdPISImpItensNFeTextBox.TabIndex = 4
        'VAliqProdPISImpItensNFeTextBox
        Me.VAliqProdPISImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vAliqProdPISImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VAliqProdPISImpItensNFeTextBox.Location = New System.Drawing.Point(806, 4)
        Me.VAliqProdPISImpItensNFeTextBox.Name = "VAliqProdPISImpItensNFeTextBox"
        Me.VAliqProdPISImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VAliqProdPISImpItensNFeTextBox.TabIndex = 5
        'VBaseCalcPISSTImpItensNFeTextBox
        Me.VBaseCalcPISSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vBaseCalcPISSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBaseCalcPISSTImpItensNFeTextBox.Location = New System.Drawing.Point(6, 30)
        Me.VBaseCalcPISSTImpItensNFeTextBox.Name = "VBaseCalcPISSTImpItensNFeTextBox"
        Me.VBaseCalcPISSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBaseCalcPISSTImpItensNFeTextBox.TabIndex = 6
        'PPISSTImpItensNFeTextBox
        Me.PPISSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pPISSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PPISSTImpItensNFeTextBox.Location = New System.Drawing.Point(166, 30)
        Me.PPISSTImpItensNFeTextBox.Name = "PPISSTImpItensNFeTextBox"
        Me.PPISSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PPISSTImpItensNFeTextBox.TabIndex = 7
        'VPISSTImpItensNFeTextBox
        Me.VPISSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vPISSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VPISSTImpItensNFeTextBox.Location = New System.Drawing.Point(326, 30)
        Me.VPISSTImpItensNFeTextBox.Name = "VPISSTImpItensNFeTextBox"
        Me.VPISSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VPISSTImpItensNFeTextBox.TabIndex = 8
        'QBaseCalcProdPISSTImpItensNFeTextBox
        Me.QBaseCalcProdPISSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "qBaseCalcProdPISSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QBaseCalcProdPISSTImpItensNFeTextBox.Location = New System.Drawing.Point(486, 30)
        Me.QBaseCalcProdPISSTImpItensNFeTextBox.Name = "QBaseCalcProdPISSTImpItensNFeTextBox"
        Me.QBaseCalcProdPISSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.QBaseCalcProdPISSTImpItensNFeTextBox.TabIndex = 9
        'VAliqProdPISSTImpItensNFeTextBox
        Me.VAliqProdPISSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vAliqProdPISSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VAliqProdPISSTImpItensNFeTextBox.Location = New System.Drawing.Point(646, 30)
        Me.VAliqProdPISSTImpItensNFeTextBox.Name = "VAliqProdPISSTImpItensNFeTextBox"
        Me.VAliqProdPISSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VAliqProdPISSTImpItensNFeTextBox.TabIndex = 10
        'TabPageCofinsItens
        Me.TabPageCofinsItens.Controls.AddRange(New System.Windows.Forms.Control() {Me.CSTCofinsImpItensNFeTextBox, Me.VBaseCalcCofinsImpItensNFeTextBox, Me.PCofinsImpItensNFeTextBox, Me.VCofinsImpItensNFeTextBox, Me.QBaseCalcProdCofinsImpItensNFeTextBox, Me.VAliqProdCofinsImpItensNFeTextBox, Me.VBaseCalcCofinsSTImpItensNFeTextBox, Me.PCofinsSTImpItensNFeTextBox, Me.VCofinsSTImpItensNFeTextBox, Me.QBaseCalcCofinsSTImpItensNFeTextBox, Me.VAliqProdCofinsSTImpItensNFeTextBox})
        Me.TabPageCofinsItens.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCofinsItens.Name = "TabPageCofinsItens"
        Me.TabPageCofinsItens.Size = New System.Drawing.Size(984, 168)
        Me.TabPageCofinsItens.TabIndex = 4
        Me.TabPageCofinsItens.Text = "COFINS"
        Me.TabPageCofinsItens.UseVisualStyleBackColor = True
        'CSTCofinsImpItensNFeTextBox
        Me.CSTCofinsImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "CSTCofinsImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CSTCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(6, 4)
        Me.CSTCofinsImpItensNFeTextBox.Name = "CSTCofinsImpItensNFeTextBox"
        Me.CSTCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CSTCofinsImpItensNFeTextBox.TabIndex = 0
        'VBaseCalcCofinsImpItensNFeTextBox
        Me.VBaseCalcCofinsImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vBaseCalcCofinsImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBaseCalcCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(166, 4)
        Me.VBaseCalcCofinsImpItensNFeTextBox.Name = "VBaseCalcCofinsImpItensNFeTextBox"
        Me.VBaseCalcCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBaseCalcCofinsImpItensNFeTextBox.TabIndex = 1
        'PCofinsImpItensNFeTextBox
        Me.PCofinsImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pCofinsImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(326, 4)
        Me.PCofinsImpItensNFeTextBox.Name = "PCofinsImpItensNFeTextBox"
        Me.PCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PCofinsImpItensNFeTextBox.TabIndex = 2
        'VCofinsImpItensNFeTextBox
        Me.VCofinsImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vCofinsImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(486, 4)
        Me.VCofinsImpItensNFeTextBox.Name = "VCofinsImpItensNFeTextBox"
        Me.VCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VCofinsImpItensNFeTextBox.TabIndex = 3
        'QBaseCalcProdCofinsImpItensNFeTextBox
        Me.QBaseCalcProdCofinsImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "qBaseCalcProdCofinsImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QBaseCalcProdCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(646, 4)
        Me.QBaseCalcProdCofinsImpItensNFeTextBox.Name = "QBaseCalcProdCofinsImpItensNFeTextBox"
        Me.QBaseCalcProdCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.QBaseCalcProdCofinsImpItensNFeTextBox.TabIndex = 4
        'VAliqProdCofinsImpItensNFeTextBox
        Me.VAliqProdCofinsImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vAliqProdCofinsImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VAliqProdCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(806, 4)
        Me.VAliqProdCofinsImpItensNFeTextBox.Name = "VAliqProdCofinsImpItensNFeTextBox"
        Me.VAliqProdCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VAliqProdCofinsImpItensNFeTextBox.TabIndex = 5
        'VBaseCalcCofinsSTImpItensNFeTextBox
        Me.VBaseCalcCofinsSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vBaseCalcCofinsSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBaseCalcCofinsSTImpItensNFeTextBox.Location = New System.Drawing.Point(6, 30)
        Me.VBaseCalcCofinsSTImpItensNFeTextBox.Name = "VBaseCalcCofinsSTImpItensNFeTextBox"
        Me.VBaseCalcCofinsSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBaseCalcCofinsSTImpItensNFeTextBox.TabIndex = 6
        'PCofinsSTImpItensNFeTextBox
        Me.PCofinsSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "pCofinsSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PCofinsSTImpItensNFeTextBox.Location = New System.Drawing.Point(166, 30)
        Me.PCofinsSTImpItensNFeTextBox.Name = "PCofinsSTImpItensNFeTextBox"
        Me.PCofinsSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.PCofinsSTImpItensNFeTextBox.TabIndex = 7
        'VCofinsSTImpItensNFeTextBox
        Me.VCofinsSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vCofinsSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VCofinsSTImpItensNFeTextBox.Location = New System.Drawing.Point(326, 30)
        Me.VCofinsSTImpItensNFeTextBox.Name = "VCofinsSTImpItensNFeTextBox"
        Me.VCofinsSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VCofinsSTImpItensNFeTextBox.TabIndex = 8
        'QBaseCalcCofinsSTImpItensNFeTextBox
        Me.QBaseCalcCofinsSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "qBaseCalcCofinsSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QBaseCalcCofinsSTImpItensNFeTextBox.Location = New System.Drawing.Point(486, 30)
        Me.QBaseCalcCofinsSTImpItensNFeTextBox.Name = "QBaseCalcCofinsSTImpItensNFeTextBox"
        Me.QBaseCalcCofinsSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.QBaseCalcCofinsSTImpItensNFeTextBox.TabIndex = 9
        'VAliqProdCofinsSTImpItensNFeTextBox
        Me.VAliqProdCofinsSTImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vAliqProdCofinsSTImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VAliqProdCofinsSTImpItensNFeTextBox.Location = New System.Drawing.Point(646, 30)
        Me.VAliqProdCofinsSTImpItensNFeTextBox.Name = "VAliqProdCofinsSTImpItensNFeTextBox"
        Me.VAliqProdCofinsSTImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VAliqProdCofinsSTImpItensNFeTextBox.TabIndex = 10
        'TabPageISSQNitens
        Me.TabPageISSQNitens.Controls.AddRange(New System.Windows.Forms.Control() {Me.VBaseCalcISSQNImpItensNFeTextBox, Me.VAliqSSQNImpItensNFeTextBox, Me.CMunFGSSQNImpItensNFeTextBox, Me.CLisServSSQNImpItensNFeTextBox, Me.CSitTribSSQNImpItensNFeTextBox})
        Me.TabPageISSQNitens.Location = New System.Drawing.Point(4, 22)
        Me.TabPageISSQNitens.Name = "TabPageISSQNitens"
        Me.TabPageISSQNitens.Size = New System.Drawing.Size(984, 168)
        Me.TabPageISSQNitens.TabIndex = 5
        Me.TabPageISSQNitens.Text = "ISSQN"
        Me.TabPageISSQNitens.UseVisualStyleBackColor = True
        'VBaseCalcISSQNImpItensNFeTextBox
        Me.VBaseCalcISSQNImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vBaseCalcISSQNImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBaseCalcISSQNImpItensNFeTextBox.Location = New System.Drawing.Point(6, 4)
        Me.VBaseCalcISSQNImpItensNFeTextBox.Name = "VBaseCalcISSQNImpItensNFeTextBox"
        Me.VBaseCalcISSQNImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VBaseCalcISSQNImpItensNFeTextBox.TabIndex = 0
        'VAliqSSQNImpItensNFeTextBox
        Me.VAliqSSQNImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "vAliqSSQNImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VAliqSSQNImpItensNFeTextBox.Location = New System.Drawing.Point(166, 4)
        Me.VAliqSSQNImpItensNFeTextBox.Name = "VAliqSSQNImpItensNFeTextBox"
        Me.VAliqSSQNImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VAliqSSQNImpItensNFeTextBox.TabIndex = 1
        'CMunFGSSQNImpItensNFeTextBox
        Me.CMunFGSSQNImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "cMunFGSSQNImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CMunFGSSQNImpItensNFeTextBox.Location = New System.Drawing.Point(326, 4)
        Me.CMunFGSSQNImpItensNFeTextBox.Name = "CMunFGSSQNImpItensNFeTextBox"
        Me.CMunFGSSQNImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CMunFGSSQNImpItensNFeTextBox.TabIndex = 2
        'CLisServSSQNImpItensNFeTextBox
        Me.CLisServSSQNImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "cLisServSSQNImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CLisServSSQNImpItensNFeTextBox.Location = New System.Drawing.Point(486, 4)
        Me.CLisServSSQNImpItensNFeTextBox.Name = "CLisServSSQNImpItensNFeTextBox"
        Me.CLisServSSQNImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CLisServSSQNImpItensNFeTextBox.TabIndex = 3
        'CSitTribSSQNImpItensNFeTextBox
        Me.CSitTribSSQNImpItensNFeTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "cSitTribSSQNImpItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CSitTribSSQNImpItensNFeTextBox.Location = New System.Drawing.Point(646, 4)
        Me.CSitTribSSQNImpItensNFeTextBox.Name = "CSitTribSSQNImpItensNFeTextBox"
        Me.CSitTribSSQNImpItensNFeTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CSitTribSSQNImpItensNFeTextBox.TabIndex = 4
        'TabPageInfoAdprod
        Me.TabPageInfoAdprod.Controls.AddRange(New System.Windows.Forms.Control() {Me.InfoAdicionalProdItensNFeRichTextBox})
        Me.TabPageInfoAdprod.Location = New System.Drawing.Point(4, 22)
        Me.TabPageInfoAdprod.Name = "TabPageInfoAdprod"
        Me.TabPageInfoAdprod.Size = New System.Drawing.Size(984, 168)
        Me.TabPageInfoAdprod.TabIndex = 6
        Me.TabPageInfoAdprod.Text = "Inf. Adicional"
        Me.TabPageInfoAdprod.UseVisualStyleBackColor = True
        'InfoAdicionalProdItensNFeRichTextBox
        Me.InfoAdicionalProdItensNFeRichTextBox.DataBindings.Add("Text", Me.Itens_NFeBindingSource, "InfoAdicionalProdItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.InfoAdicionalProdItensNFeRichTextBox.Location = New System.Drawing.Point(6, 4)
        Me.InfoAdicionalProdItensNFeRichTextBox.Name = "InfoAdicionalProdItensNFeRichTextBox"
        Me.InfoAdicionalProdItensNFeRichTextBox.Size = New System.Drawing.Size(470, 60)
        Me.InfoAdicionalProdItensNFeRichTextBox.TabIndex = 0
        'GroupBox15
        Me.GroupBox15.Controls.AddRange(New System.Windows.Forms.Control() {Me.CodigoTextBox, Me.ExTextBox, Me.TipoTextBox, Me.DescricaoTextBox, Me.NacionalFederalTextBox, Me.ImportadosFederalTextBox, Me.EstadualTextBox, Me.MunicipalTextBox, Me.VigenciaInicioMaskedTextBox, Me.VigenciaFimMaskedTextBox, Me.ChaveTextBox, Me.VersaoTextBox, Me.FonteTextBox})
        Me.GroupBox15.Location = New System.Drawing.Point(6, 501)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(972, 102)
        Me.GroupBox15.TabIndex = 9
        Me.GroupBox15.Text = "IBPT"
        'CodigoTextBox
        Me.CodigoTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Codigo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodigoTextBox.Location = New System.Drawing.Point(6, 20)
        Me.CodigoTextBox.Name = "CodigoTextBox"
        Me.CodigoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CodigoTextBox.TabIndex = 0
        'ExTextBox
        Me.ExTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Ex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ExTextBox.Location = New System.Drawing.Point(166, 20)
        Me.ExTextBox.Name = "ExTextBox"
        Me.ExTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ExTextBox.TabIndex = 1
        'TipoTextBox
        Me.TipoTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Tipo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TipoTextBox.Location = New System.Drawing.Point(326, 20)
        Me.TipoTextBox.Name = "TipoTextBox"
        Me.TipoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.TipoTextBox.TabIndex = 2
        'DescricaoTextBox
        Me.DescricaoTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Descricao", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DescricaoTextBox.Location = New System.Drawing.Point(486, 20)
        Me.DescricaoTextBox.Name = "DescricaoTextBox"
        Me.DescricaoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DescricaoTextBox.TabIndex = 3
        'NacionalFederalTextBox
        Me.NacionalFederalTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "NacionalFederal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NacionalFederalTextBox.Location = New System.Drawing.Point(646, 20)
        Me.NacionalFederalTextBox.Name = "NacionalFederalTextBox"
        Me.NacionalFederalTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NacionalFederalTextBox.TabIndex = 4
        'ImportadosFederalTextBox
        Me.ImportadosFederalTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "ImportadosFederal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ImportadosFederalTextBox.Location = New System.Drawing.Point(806, 20)
        Me.ImportadosFederalTextBox.Name = "ImportadosFederalTextBox"
        Me.ImportadosFederalTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ImportadosFederalTextBox.TabIndex = 5
        'EstadualTextBox
        Me.EstadualTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Estadual", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.EstadualTextBox.Location = New System.Drawing.Point(6, 46)
        Me.EstadualTextBox.Name = "EstadualTextBox"
        Me.EstadualTextBox.Size = New System.Drawing.Size(150, 20)
        Me.EstadualTextBox.TabIndex = 6
        'MunicipalTextBox
        Me.MunicipalTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Municipal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.MunicipalTextBox.Location = New System.Drawing.Point(166, 46)
        Me.MunicipalTextBox.Name = "MunicipalTextBox"
        Me.MunicipalTextBox.Size = New System.Drawing.Size(150, 20)
        Me.MunicipalTextBox.TabIndex = 7
        'VigenciaInicioMaskedTextBox
        Me.VigenciaInicioMaskedTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "VigenciaInicio", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VigenciaInicioMaskedTextBox.Location = New System.Drawing.Point(326, 46)
        Me.VigenciaInicioMaskedTextBox.Name = "VigenciaInicioMaskedTextBox"
        Me.VigenciaInicioMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VigenciaInicioMaskedTextBox.TabIndex = 8
        'VigenciaFimMaskedTextBox
        Me.VigenciaFimMaskedTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "VigenciaFim", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VigenciaFimMaskedTextBox.Location = New System.Drawing.Point(486, 46)
        Me.VigenciaFimMaskedTextBox.Name = "VigenciaFimMaskedTextBox"
        Me.VigenciaFimMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VigenciaFimMaskedTextBox.TabIndex = 9
        'ChaveTextBox
        Me.ChaveTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Chave", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ChaveTextBox.Location = New System.Drawing.Point(646, 46)
        Me.ChaveTextBox.Name = "ChaveTextBox"
        Me.ChaveTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ChaveTextBox.TabIndex = 10
        'VersaoTextBox
        Me.VersaoTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Versao", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VersaoTextBox.Location = New System.Drawing.Point(806, 46)
        Me.VersaoTextBox.Name = "VersaoTextBox"
        Me.VersaoTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VersaoTextBox.TabIndex = 11
        'FonteTextBox
        Me.FonteTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Fonte", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.FonteTextBox.Location = New System.Drawing.Point(6, 72)
        Me.FonteTextBox.Name = "FonteTextBox"
        Me.FonteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FonteTextBox.TabIndex = 12
        'Itens_NFeDataGridView
        Me.Itens_NFeDataGridView.AllowUserToAddRows = False
        Me.Itens_NFeDataGridView.AutoGenerateColumns = False
        Me.Itens_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.vUnComercializacaoItensNFe, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn27, Me.OrigemImpItensNFe, Me.DataGridViewTextBoxColumn56, Me.CSTImpItensNFe, Me.ModBaseCalcImpItensNFe, Me.pRedBCImpItensNFe, Me.vBaseCalcImpItensNFe, Me.pICMSImpItensNFe, Me.vICMSImpItensNFe, Me.ModBaseCalcSTImpItensNFe, Me.pMVASTImpItensNFe, Me.pRedBCSTImpItensNFe, Me.vBaseCalcSTImpItensNFe, Me.pICMSSTImpItensNFe, Me.vICMSSTImpItensNFe, Me.pCredSNImpItensNFe, Me.vCredICMSSNImpItensNFe, Me.vICMSDesonImpItensNFe, Me.pDifImpItensNFe, Me.vICMSDIFImpItensNFe, Me.CSTIPIImpItensNFe, Me.vBaseCalcIPIImpItensNFe, Me.pIPIImpItensNFe, Me.vIPIImpItensNFe, Me.CSTPISImpItensNFe, Me.vBaseCalcIInfoImpItensNFe, Me.vBaseCalcPISImpItensNFe, Me.pPISImpItensNFe, Me.vPISImpItensNFe, Me.qBaseCalcProdPISImpItensNFe, Me.vBaseCalcPISSTImpItensNFe, Me.vAliqProdPISImpItensNFe, Me.pPISSTImpItensNFe, Me.vPISSTImpItensNFe, Me.qBaseCalcProdPISSTImpItensNFe, Me.vAliqProdPISSTImpItensNFe, Me.CSTCofinsImpItensNFe, Me.vBaseCalcCofinsImpItensNFe, Me.pCofinsImpItensNFe, Me.vCofinsImpItensNFe, Me.qBaseCalcProdCofinsImpItensNFe, Me.vAliqProdCofinsImpItensNFe, Me.vBaseCalcCofinsSTImpItensNFe, Me.pCofinsSTImpItensNFe, Me.vCofinsSTImpItensNFe, Me.qBaseCalcCofinsSTImpItensNFe, Me.vAliqProdCofinsSTImpItensNFe, Me.vBaseCalcISSQNImpItensNFe, Me.vAliqSSQNImpItensNFe, Me.InfoAdicionalProdItensNFe, Me.CESTItensNFe, Me.vTotalTribItensNFe, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn22})
        Me.Itens_NFeDataGridView.DataSource = Me.Itens_NFeBindingSource
        Me.Itens_NFeDataGridView.Location = New System.Drawing.Point(6, 609)
        Me.Itens_NFeDataGridView.Name = "Itens_NFeDataGridView"
        Me.Itens_NFeDataGridView.Size = New System.Drawing.Size(950, 150)
        Me.Itens_NFeDataGridView.TabIndex = 10
        'DataGridViewTextBoxColumn25
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "nItemNFe"
        Me.DataGridViewTextBoxColumn25.HeaderText = "nItemNFe"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        'DataGridViewTextBoxColumn26
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "cProdutoItensNFe"
        Me.DataGridViewTextBoxColumn26.HeaderText = "cProdutoItensNFe"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        'DataGridViewTextBoxColumn46
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "cEANItensNFe"
        Me.DataGridViewTextBoxColumn46.HeaderText = "cEANItensNFe"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        'DataGridViewTextBoxColumn28
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "NomeProdutoItensNFe"
        Me.DataGridViewTextBoxColumn28.HeaderText = "NomeProdutoItensNFe"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        'DataGridViewTextBoxColumn29
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "NCMItensNFe"
        Me.DataGridViewTextBoxColumn29.HeaderText = "NCMItensNFe"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        'DataGridViewTextBoxColumn30
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "NveOpcItensNFe"
        Me.DataGridViewTextBoxColumn30.HeaderText = "NveOpcItensNFe"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        'DataGridViewTextBoxColumn31
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "EXTIPEItensNFe"
        Me.DataGridViewTextBoxColumn31.HeaderText = "EXTIPEItensNFe"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        'DataGridViewTextBoxColumn32
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "CFOPItensNFe"
        Me.DataGridViewTextBoxColumn32.HeaderText = "CFOPItensNFe"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        'DataGridViewTextBoxColumn33
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "uComercializacaoItensNFe"
        Me.DataGridViewTextBoxColumn33.HeaderText = "uComercializacaoItensNFe"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        'DataGridViewTextBoxColumn34
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "qComercializacaoItensNFe"
        Me.DataGridViewTextBoxColumn34.HeaderText = "qComercializacaoItensNFe"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        'vUnComercializacaoItensNFe
        Me.vUnComercializacaoItensNFe.DataPropertyName = "vUnComercializacaoItensNFe"
        Me.vUnComercializacaoItensNFe.HeaderText = "vUnComercializacaoItensNFe"
        Me.vUnComercializacaoItensNFe.Name = "vUnComercializacaoItensNFe"
        'DataGridViewTextBoxColumn36
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "vProdutosItensNFe"
        Me.DataGridViewTextBoxColumn36.HeaderText = "vProdutosItensNFe"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        'DataGridViewTextBoxColumn37
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "cEANTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn37.HeaderText = "cEANTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        'DataGridViewTextBoxColumn38
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "uTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn38.HeaderText = "uTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        'DataGridViewTextBoxColumn39
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "qTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn39.HeaderText = "qTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        'DataGridViewTextBoxColumn40
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "vUnTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn40.HeaderText = "vUnTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        'DataGridViewTextBoxColumn41
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "vFreteItensNFe"
        Me.DataGridViewTextBoxColumn41.HeaderText = "vFreteItensNFe"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        'DataGridViewTextBoxColumn42
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "vSeguroItensNFe"
        Me.DataGridViewTextBoxColumn42.HeaderText = "vSeguroItensNFe"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        'DataGridViewTextBoxColumn43
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "vDescontoItensNFe"
        Me.DataGridViewTextBoxColumn43.HeaderText = "vDescontoItensNFe"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        'DataGridViewTextBoxColumn44
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "vOutrosItensNFe"
        Me.DataGridViewTextBoxColumn44.HeaderText = "vOutrosItensNFe"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        'DataGridViewTextBoxColumn45
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "IndicadorTotal"
        Me.DataGridViewTextBoxColumn45.HeaderText = "IndicadorTotal"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        'DataGridViewTextBoxColumn55
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "DadosImportacaoItensNFe"
        Me.DataGridViewTextBoxColumn55.HeaderText = "DadosImportacaoItensNFe"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        'DataGridViewTextBoxColumn48
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "DetEspecificoItensNFe"
        Me.DataGridViewTextBoxColumn48.HeaderText = "DetEspecificoItensNFe"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        'DataGridViewTextBoxColumn47
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "DetExportacaoOpcItensNFe"
        Me.DataGridViewTextBoxColumn47.HeaderText = "DetExportacaoOpcItensNFe"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        'DataGridViewTextBoxColumn49
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "xPedidoItensNFe"
        Me.DataGridViewTextBoxColumn49.HeaderText = "xPedidoItensNFe"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        'DataGridViewTextBoxColumn50
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "nItemPedidoItensNFe"
        Me.DataGridViewTextBoxColumn50.HeaderText = "nItemPedidoItensNFe"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        'DataGridViewTextBoxColumn51
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "nFCIOpcItensNFe"
        Me.DataGridViewTextBoxColumn51.HeaderText = "nFCIOpcItensNFe"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        'DataGridViewTextBoxColumn52
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "VeiculoProdItensNFe"
        Me.DataGridViewTextBoxColumn52.HeaderText = "VeiculoProdItensNFe"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        'DataGridViewTextBoxColumn53
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "MedicamentoItensNFe"
        Me.DataGridViewTextBoxColumn53.HeaderText = "MedicamentoItensNFe"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        'DataGridViewTextBoxColumn54
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "ArmamentosItensNFe"
        Me.DataGridViewTextBoxColumn54.HeaderText = "ArmamentosItensNFe"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        'DataGridViewTextBoxColumn27
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "CombustiveisItensNFe"
        Me.DataGridViewTextBoxColumn27.HeaderText = "CombustiveisItensNFe"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        'OrigemImpItensNFe
        Me.OrigemImpItensNFe.DataPropertyName = "OrigemImpItensNFe"
        Me.OrigemImpItensNFe.HeaderText = "OrigemImpItensNFe"
        Me.OrigemImpItensNFe.Name = "OrigemImpItensNFe"
        'DataGridViewTextBoxColumn56
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "nRECOPI"
        Me.DataGridViewTextBoxColumn56.HeaderText = "nRECOPI"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        'CSTImpItensNFe
        Me.CSTImpItensNFe.DataPropertyName = "CSTImpItensNFe"
        Me.CSTImpItensNFe.HeaderText = "CSTImpItensNFe"
        Me.CSTImpItensNFe.Name = "CSTImpItensNFe"
        'ModBaseCalcImpItensNFe
        Me.ModBaseCalcImpItensNFe.DataPropertyName = "ModBaseCalcImpItensNFe"
        Me.ModBaseCalcImpItensNFe.HeaderText = "ModBaseCalcImpItensNFe"
        Me.ModBaseCalcImpItensNFe.Name = "ModBaseCalcImpItensNFe"
        'pRedBCImpItensNFe
        Me.pRedBCImpItensNFe.DataPropertyName = "pRedBCImpItensNFe"
        Me.pRedBCImpItensNFe.HeaderText = "pRedBCImpItensNFe"
        Me.pRedBCImpItensNFe.Name = "pRedBCImpItensNFe"
        'vBaseCalcImpItensNFe
        Me.vBaseCalcImpItensNFe.DataPropertyName = "vBaseCalcImpItensNFe"
        Me.vBaseCalcImpItensNFe.HeaderText = "vBaseCalcImpItensNFe"
        Me.vBaseCalcImpItensNFe.Name = "vBaseCalcImpItensNFe"
        'pICMSImpItensNFe
        Me.pICMSImpItensNFe.DataPropertyName = "pICMSImpItensNFe"
        Me.pICMSImpItensNFe.HeaderText = "pICMSImpItensNFe"
        Me.pICMSImpItensNFe.Name = "pICMSImpItensNFe"
        'vICMSImpItensNFe
        Me.vICMSImpItensNFe.DataPropertyName = "vICMSImpItensNFe"
        Me.vICMSImpItensNFe.HeaderText = "vICMSImpItensNFe"
        Me.vICMSImpItensNFe.Name = "vICMSImpItensNFe"
        'ModBaseCalcSTImpItensNFe
        Me.ModBaseCalcSTImpItensNFe.DataPropertyName = "ModBaseCalcSTImpItensNFe"
        Me.ModBaseCalcSTImpItensNFe.HeaderText = "ModBaseCalcSTImpItensNFe"
        Me.ModBaseCalcSTImpItensNFe.Name = "ModBaseCalcSTImpItensNFe"
        'pMVASTImpItensNFe
        Me.pMVASTImpItensNFe.DataPropertyName = "pMVASTImpItensNFe"
        Me.pMVASTImpItensNFe.HeaderText = "pMVASTImpItensNFe"
        Me.pMVASTImpItensNFe.Name = "pMVASTImpItensNFe"
        'pRedBCSTImpItensNFe
        Me.pRedBCSTImpItensNFe.DataPropertyName = "pRedBCSTImpItensNFe"
        Me.pRedBCSTImpItensNFe.HeaderText = "pRedBCSTImpItensNFe"
        Me.pRedBCSTImpItensNFe.Name = "pRedBCSTImpItensNFe"
        'vBaseCalcSTImpItensNFe
        Me.vBaseCalcSTImpItensNFe.DataPropertyName = "vBaseCalcSTImpItensNFe"
        Me.vBaseCalcSTImpItensNFe.HeaderText = "vBaseCalcSTImpItensNFe"
        Me.vBaseCalcSTImpItensNFe.Name = "vBaseCalcSTImpItensNFe"
        'pICMSSTImpItensNFe
        Me.pICMSSTImpItensNFe.DataPropertyName = "pICMSSTImpItensNFe"
        Me.pICMSSTImpItensNFe.HeaderText = "pICMSSTImpItensNFe"
        Me.pICMSSTImpItensNFe.Name = "pICMSSTImpItensNFe"
        'vICMSSTImpItensNFe
        Me.vICMSSTImpItensNFe.DataPropertyName = "vICMSSTImpItensNFe"
        Me.vICMSSTImpItensNFe.HeaderText = "vICMSSTImpItensNFe"
        Me.vICMSSTImpItensNFe.Name = "vICMSSTImpItensNFe"
        'pCredSNImpItensNFe
        Me.pCredSNImpItensNFe.DataPropertyName = "pCredSNImpItensNFe"
        Me.pCredSNImpItensNFe.HeaderText = "pCredSNImpItensNFe"
        Me.pCredSNImpItensNFe.Name = "pCredSNImpItensNFe"
        'vCredICMSSNImpItensNFe
        Me.vCredICMSSNImpItensNFe.DataPropertyName = "vCredICMSSNImpItensNFe"
        Me.vCredICMSSNImpItensNFe.HeaderText = "vCredICMSSNImpItensNFe"
        Me.vCredICMSSNImpItensNFe.Name = "vCredICMSSNImpItensNFe"
        'vICMSDesonImpItensNFe
        Me.vICMSDesonImpItensNFe.DataPropertyName = "vICMSDesonImpItensNFe"
        Me.vICMSDesonImpItensNFe.HeaderText = "vICMSDesonImpItensNFe"
        Me.vICMSDesonImpItensNFe.Name = "vICMSDesonImpItensNFe"
        'pDifImpItensNFe
        Me.pDifImpItensNFe.DataPropertyName = "pDifImpItensNFe"
        Me.pDifImpItensNFe.HeaderText = "pDifImpItensNFe"
        Me.pDifImpItensNFe.Name = "pDifImpItensNFe"
        'vICMSDIFImpItensNFe
        Me.vICMSDIFImpItensNFe.DataPropertyName = "vICMSDIFImpItensNFe"
        Me.vICMSDIFImpItensNFe.HeaderText = "vICMSDIFImpItensNFe"
        Me.vICMSDIFImpItensNFe.Name = "vICMSDIFImpItensNFe"
        'CSTIPIImpItensNFe
        Me.CSTIPIImpItensNFe.DataPropertyName = "CSTIPIImpItensNFe"
        Me.CSTIPIImpItensNFe.HeaderText = "CSTIPIImpItensNFe"
        Me.CSTIPIImpItensNFe.Name = "CSTIPIImpItensNFe"
        'vBaseCalcIPIImpItensNFe
        Me.vBaseCalcIPIImpItensNFe.DataPropertyName = "vBaseCalcIPIImpItensNFe"
        Me.vBaseCalcIPIImpItensNFe.HeaderText = "vBaseCalcIPIImpItensNFe"
        Me.vBaseCalcIPIImpItensNFe.Name = "vBaseCalcIPIImpItensNFe"
        'pIPIImpItensNFe
        Me.pIPIImpItensNFe.DataPropertyName = "pIPIImpItensNFe"
        Me.pIPIImpItensNFe.HeaderText = "pIPIImpItensNFe"
        Me.pIPIImpItensNFe.Name = "pIPIImpItensNFe"
        'vIPIImpItensNFe
        Me.vIPIImpItensNFe.DataPropertyName = "vIPIImpItensNFe"
        Me.vIPIImpItensNFe.HeaderText = "vIPIImpItensNFe"
        Me.vIPIImpItensNFe.Name = "vIPIImpItensNFe"
        'CSTPISImpItensNFe
        Me.CSTPISImpItensNFe.DataPropertyName = "CSTPISImpItensNFe"
        Me.CSTPISImpItensNFe.HeaderText = "CSTPISImpItensNFe"
        Me.CSTPISImpItensNFe.Name = "CSTPISImpItensNFe"
        'vBaseCalcIInfoImpItensNFe
        Me.vBaseCalcIInfoImpItensNFe.DataPropertyName = "vBaseCalcIInfoImpItensNFe"
        Me.vBaseCalcIInfoImpItensNFe.HeaderText = "vBaseCalcIInfoImpItensNFe"
        Me.vBaseCalcIInfoImpItensNFe.Name = "vBaseCalcIInfoImpItensNFe"
        'vBaseCalcPISImpItensNFe
        Me.vBaseCalcPISImpItensNFe.DataPropertyName = "vBaseCalcPISImpItensNFe"
        Me.vBaseCalcPISImpItensNFe.HeaderText = "vBaseCalcPISImpItensNFe"
        Me.vBaseCalcPISImpItensNFe.Name = "vBaseCalcPISImpItensNFe"
        'pPISImpItensNFe
        Me.pPISImpItensNFe.DataPropertyName = "pPISImpItensNFe"
        Me.pPISImpItensNFe.HeaderText = "pPISImpItensNFe"
        Me.pPISImpItensNFe.Name = "pPISImpItensNFe"
        'vPISImpItensNFe
        Me.vPISImpItensNFe.DataPropertyName = "vPISImpItensNFe"
        Me.vPISImpItensNFe.HeaderText = "vPISImpItensNFe"
        Me.vPISImpItensNFe.Name = "vPISImpItensNFe"
        'qBaseCalcProdPISImpItensNFe
        Me.qBaseCalcProdPISImpItensNFe.DataPropertyName = "qBaseCalcProdPISImpItensNFe"
        Me.qBaseCalcProdPISImpItensNFe.HeaderText = "qBaseCalcProdPISImpItensNFe"
        Me.qBaseCalcProdPISImpItensNFe.Name = "qBaseCalcProdPISImpItensNFe"
        'vBaseCalcPISSTImpItensNFe
        Me.vBaseCalcPISSTImpItensNFe.DataPropertyName = "vBaseCalcPISSTImpItensNFe"
        Me.vBaseCalcPISSTImpItensNFe.HeaderText = "vBaseCalcPISSTImpItensNFe"
        Me.vBaseCalcPISSTImpItensNFe.Name = "vBaseCalcPISSTImpItensNFe"
        'vAliqProdPISImpItensNFe
        Me.vAliqProdPISImpItensNFe.DataPropertyName = "vAliqProdPISImpItensNFe"
        Me.vAliqProdPISImpItensNFe.HeaderText = "vAliqProdPISImpItensNFe"
        Me.vAliqProdPISImpItensNFe.Name = "vAliqProdPISImpItensNFe"
        'pPISSTImpItensNFe
        Me.pPISSTImpItensNFe.DataPropertyName = "pPISSTImpItensNFe"
        Me.pPISSTImpItensNFe.HeaderText = "pPISSTImpItensNFe"
        Me.pPISSTImpItensNFe.Name = "pPISSTImpItensNFe"
        'vPISSTImpItensNFe
        Me.vPISSTImpItensNFe.DataPropertyName = "vPISSTImpItensNFe"
        Me.vPISSTImpItensNFe.HeaderText = "vPISSTImpItensNFe"
        Me.vPISSTImpItensNFe.Name = "vPISSTImpItensNFe"
        'qBaseCalcProdPISSTImpItensNFe
        Me.qBaseCalcProdPISSTImpItensNFe.DataPropertyName = "qBaseCalcProdPISSTImpItensNFe"
        Me.qBaseCalcProdPISSTImpItensNFe.HeaderText = "qBaseCalcProdPISSTImpItensNFe"
        Me.qBaseCalcProdPISSTImpItensNFe.Name = "qBaseCalcProdPISSTImpItensNFe"
        'vAliqProdPISSTImpItensNFe
        Me.vAliqProdPISSTImpItensNFe.DataPropertyName = "vAliqProdPISSTImpItensNFe"
        Me.vAliqProdPISSTImpItensNFe.HeaderText = "vAliqProdPISSTImpItensNFe"
        Me.vAliqProdPISSTImpItensNFe.Name = "vAliqProdPISSTImpItensNFe"
        'CSTCofinsImpItensNFe
        Me.CSTCofinsImpItensNFe.DataPropertyName = "CSTCofinsImpItensNFe"
        Me.CSTCofinsImpItensNFe.HeaderText = "CSTCofinsImpItensNFe"
        Me.CSTCofinsImpItensNFe.Name = "CSTCofinsImpItensNFe"
        'vBaseCalcCofinsImpItensNFe
        Me.vBaseCalcCofinsImpItensNFe.DataPropertyName = "vBaseCalcCofinsImpItensNFe"
        Me.vBaseCalcCofinsImpItensNFe.HeaderText = "vBaseCalcCofinsImpItensNFe"
        Me.vBaseCalcCofinsImpItensNFe.Name = "vBaseCalcCofinsImpItensNFe"
        'pCofinsImpItensNFe
        Me.pCofinsImpItensNFe.DataPropertyName = "pCofinsImpItensNFe"
        Me.pCofinsImpItensNFe.HeaderText = "pCofinsImpItensNFe"
        Me.pCofinsImpItensNFe.Name = "pCofinsImpItensNFe"
        'vCofinsImpItensNFe
        Me.vCofinsImpItensNFe.DataPropertyName = "vCofinsImpItensNFe"
        Me.vCofinsImpItensNFe.HeaderText = "vCofinsImpItensNFe"
        Me.vCofinsImpItensNFe.Name = "vCofinsImpItensNFe"
        'qBaseCalcProdCofinsImpItensNFe
        Me.qBaseCalcProdCofinsImpItensNFe.DataPropertyName = "qBaseCalcProdCofinsImpItensNFe"
        Me.qBaseCalcProdCofinsImpItensNFe.HeaderText = "qBaseCalcProdCofinsImpItensNFe"
        Me.qBaseCalcProdCofinsImpItensNFe.Name = "qBaseCalcProdCofinsImpItensNFe"
        'vAliqProdCofinsImpItensNFe
        Me.vAliqProdCofinsImpItensNFe.DataPropertyName = "vAliqProdCofinsImpItensNFe"
        Me.vAliqProdCofinsImpItensNFe.HeaderText = "vAliqProdCofinsImpItensNFe"
        Me.vAliqProdCofinsImpItensNFe.Name = "vAliqProdCofinsImpItensNFe"
        'vBaseCalcCofinsSTImpItensNFe
        Me.vBaseCalcCofinsSTImpItensNFe.DataPropertyName = "vBaseCalcCofinsSTImpItensNFe"
        Me.vBaseCalcCofinsSTImpItensNFe.HeaderText = "vBaseCalcCofinsSTImpItensNFe"
        Me.vBaseCalcCofinsSTImpItensNFe.Name = "vBaseCalcCofinsSTImpItensNFe"
        'pCofinsSTImpItensNFe
        Me.pCofinsSTImpItensNFe.DataPropertyName = "pCofinsSTImpItensNFe"
        Me.pCofinsSTImpItensNFe.HeaderText = "pCofinsSTImpItensNFe"
        Me.pCofinsSTImpItensNFe.Name = "pCofinsSTImpItensNFe"
        'vCofinsSTImpItensNFe
        Me.vCofinsSTImpItensNFe.DataPropertyName = "vCofinsSTImpItensNFe"
        Me.vCofinsSTImpItensNFe.HeaderText = "vCofinsSTImpItensNFe"
        Me.vCofinsSTImpItensNFe.Name = "vCofinsSTImpItensNFe"
        'qBaseCalcCofinsSTImpItensNFe
        Me.qBaseCalcCofinsSTImpItensNFe.DataPropertyName = "qBaseCalcCofinsSTImpItensNFe"
        Me.qBaseCalcCofinsSTImpItensNFe.HeaderText = "qBaseCalcCofinsSTImpItensNFe"
        Me.qBaseCalcCofinsSTImpItensNFe.Name = "qBaseCalcCofinsSTImpItensNFe"
        'vAliqProdCofinsSTImpItensNFe
        Me.vAliqProdCofinsSTImpItensNFe.DataPropertyName = "vAliqProdCofinsSTImpItensNFe"
        Me.vAliqProdCofinsSTImpItensNFe.HeaderText = "vAliqProdCofinsSTImpItensNFe"
        Me.vAliqProdCofinsSTImpItensNFe.Name = "vAliqProdCofinsSTImpItensNFe"
        'vBaseCalcISSQNImpItensNFe
        Me.vBaseCalcISSQNImpItensNFe.DataPropertyName = "vBaseCalcISSQNImpItensNFe"
        Me.vBaseCalcISSQNImpItensNFe.HeaderText = "vBaseCalcISSQNImpItensNFe"
        Me.vBaseCalcISSQNImpItensNFe.Name = "vBaseCalcISSQNImpItensNFe"
        'vAliqSSQNImpItensNFe
        Me.vAliqSSQNImpItensNFe.DataPropertyName = "vAliqSSQNImpItensNFe"
        Me.vAliqSSQNImpItensNFe.HeaderText = "vAliqSSQNImpItensNFe"
        Me.vAliqSSQNImpItensNFe.Name = "vAliqSSQNImpItensNFe"
        'InfoAdicionalProdItensNFe
        Me.InfoAdicionalProdItensNFe.DataPropertyName = "InfoAdicionalProdItensNFe"
        Me.InfoAdicionalProdItensNFe.HeaderText = "InfoAdicionalProdItensNFe"
        Me.InfoAdicionalProdItensNFe.Name = "InfoAdicionalProdItensNFe"
        'CESTItensNFe
        Me.CESTItensNFe.DataPropertyName = "CESTItensNFe"
        Me.CESTItensNFe.HeaderText = "CESTItensNFe"
        Me.CESTItensNFe.Name = "CESTItensNFe"
        'vTotalTribItensNFe
        Me.vTotalTribItensNFe.DataPropertyName = "vTotalTribItensNFe"
        Me.vTotalTribItensNFe.HeaderText = "vTotalTribItensNFe"
        Me.vTotalTribItensNFe.Name = "vTotalTribItensNFe"
        'DataGridViewTextBoxColumn24
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "NumeroNFeCabItensNFe"
        Me.DataGridViewTextBoxColumn24.HeaderText = "NumeroNFeCabItensNFe"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        'DataGridViewTextBoxColumn23
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ControleNFeCabItensNFe"
        Me.DataGridViewTextBoxColumn23.HeaderText = "ControleNFeCabItensNFe"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        'DataGridViewTextBoxColumn22
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ControleItensNFe"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ControleItensNFe"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        'TabPage5
        Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label9, Me.GroupBox2})
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1016, 810)
        Me.TabPage5.TabIndex = 3
        Me.TabPage5.Text = "Emitente"
        Me.TabPage5.UseVisualStyleBackColor = True
        'Label9
        Me.Label9.Location = New System.Drawing.Point(6, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Código do Emitente + Enter:"
        'GroupBox2
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBoxBuscarEmitente, Me.ControleEmitenteTextBox, Me.CnpjEmitenteTextBox, Me.NomeEmitenteTextBox, Me.FantasiaEmitenteTextBox, Me.LogradouroEmitenteTextBox, Me.NumeroEmitenteTextBox, Me.ComplEmitenteTextBox, Me.BairroEmitenteTextBox, Me.CodMunEmitenteTextBox, Me.MunicipioEmitenteTextBox, Me.UFEmitenteComboBox, Me.CepEmitenteTextBox, Me.CodPaisEmitenteTextBox, Me.NomePaisEmitenteTextBox, Me.Fone1EmitenteMaskedTextBox, Me.Fone2EmitenteMaskedTextBox, Me.IEEmitenteTextBox, Me.IMEmitenteTextBox, Me.CNAEEmitenteTextBox, Me.RegimeContabilCRTEmitenteComboBox, Me.ResponsEmitenteTextBox, Me.EmailEmitenteTextBox, Me.IdCertEmitenteTextBox, Me.TituloCertNFeEmitComboBox})
        Me.GroupBox2.Location = New System.Drawing.Point(6, 30)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(972, 154)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.Text = "Emitente"
        'TextBoxBuscarEmitente
        Me.TextBoxBuscarEmitente.Location = New System.Drawing.Point(6, 20)
        Me.TextBoxBuscarEmitente.Name = "TextBoxBuscarEmitente"
        Me.TextBoxBuscarEmitente.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxBuscarEmitente.TabIndex = 0
        'ControleEmitenteTextBox
        Me.ControleEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "ControleEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleEmitenteTextBox.Location = New System.Drawing.Point(166, 20)
        Me.ControleEmitenteTextBox.Name = "ControleEmitenteTextBox"
        Me.ControleEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleEmitenteTextBox.TabIndex = 1
        'CnpjEmitenteTextBox
        Me.CnpjEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "CnpjEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CnpjEmitenteTextBox.Location = New System.Drawing.Point(326, 20)
        Me.CnpjEmitenteTextBox.Name = "CnpjEmitenteTextBox"
        Me.CnpjEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CnpjEmitenteTextBox.TabIndex = 2
        'NomeEmitenteTextBox
        Me.NomeEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "NomeEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NomeEmitenteTextBox.Location = New System.Drawing.Point(486, 20)
        Me.NomeEmitenteTextBox.Name = "NomeEmitenteTextBox"
        Me.NomeEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NomeEmitenteTextBox.TabIndex = 3
        'FantasiaEmitenteTextBox
        Me.FantasiaEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "FantasiaEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.FantasiaEmitenteTextBox.Location = New System.Drawing.Point(646, 20)
        Me.FantasiaEmitenteTextBox.Name = "FantasiaEmitenteTextBox"
        Me.FantasiaEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.FantasiaEmitenteTextBox.TabIndex = 4
        'LogradouroEmitenteTextBox
        Me.LogradouroEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "LogradouroEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.LogradouroEmitenteTextBox.Location = New System.Drawing.Point(806, 20)
        Me.LogradouroEmitenteTextBox.Name = "LogradouroEmitenteTextBox"
        Me.LogradouroEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.LogradouroEmitenteTextBox.TabIndex = 5
        'NumeroEmitenteTextBox
        Me.NumeroEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "NumeroEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NumeroEmitenteTextBox.Location = New System.Drawing.Point(6, 46)
        Me.NumeroEmitenteTextBox.Name = "NumeroEmitenteTextBox"
        Me.NumeroEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NumeroEmitenteTextBox.TabIndex = 6
        'ComplEmitenteTextBox
        Me.ComplEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "ComplEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ComplEmitenteTextBox.Location = New System.Drawing.Point(166, 46)
        Me.ComplEmitenteTextBox.Name = "ComplEmitenteTextBox"
        Me.ComplEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ComplEmitenteTextBox.TabIndex = 7
        'BairroEmitenteTextBox
        Me.BairroEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "BairroEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.BairroEmitenteTextBox.Location = New System.Drawing.Point(326, 46)
        Me.BairroEmitenteTextBox.Name = "BairroEmitenteTextBox"
        Me.BairroEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.BairroEmitenteTextBox.TabIndex = 8
        'CodMunEmitenteTextBox
        Me.CodMunEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "CodMunEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodMunEmitenteTextBox.Location = New System.Drawing.Point(486, 46)
        Me.CodMunEmitenteTextBox.Name = "CodMunEmitenteTextBox"
        Me.CodMunEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CodMunEmitenteTextBox.TabIndex = 9
        'MunicipioEmitenteTextBox
        Me.MunicipioEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "MunicipioEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.MunicipioEmitenteTextBox.Location = New System.Drawing.Point(646, 46)
        Me.MunicipioEmitenteTextBox.Name = "MunicipioEmitenteTextBox"
        Me.MunicipioEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.MunicipioEmitenteTextBox.TabIndex = 10
        'UFEmitenteComboBox
        Me.UFEmitenteComboBox.Items.AddRange(New Object() {"AC", "AL", "AM", "AP", "BA", "CE", "DF", "ES", "GO", "MA", "MG", "MS", "MT", "PA", "PB", "PE", "PI", "PR", "RJ", "RN", "RO", "RR", "RS", "SC", "SE", "SP", "TO"})
        Me.UFEmitenteComboBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "UFEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.UFEmitenteComboBox.Location = New System.Drawing.Point(806, 46)
        Me.UFEmitenteComboBox.Name = "UFEmitenteComboBox"
        Me.UFEmitenteComboBox.Size = New System.Drawing.Size(150, 20)
        Me.UFEmitenteComboBox.TabIndex = 11
        'CepEmitenteTextBox
        Me.CepEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "CepEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CepEmitenteTextBox.Location = New System.Drawing.Point(6, 72)
        Me.CepEmitenteTextBox.Name = "CepEmitenteTextBox"
        Me.CepEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CepEmitenteTextBox.TabIndex = 12
        'CodPaisEmitenteTextBox
        Me.CodPaisEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "CodPaisEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodPaisEmitenteTextBox.Location = New System.Drawing.Point(166, 72)
        Me.CodPaisEmitenteTextBox.Name = "CodPaisEmitenteTextBox"
        Me.CodPaisEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CodPaisEmitenteTextBox.TabIndex = 13
        'NomePaisEmitenteTextBox
        Me.NomePaisEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "NomePaisEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NomePaisEmitenteTextBox.Location = New System.Drawing.Point(326, 72)
        Me.NomePaisEmitenteTextBox.Name = "NomePaisEmitenteTextBox"
        Me.NomePaisEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NomePaisEmitenteTextBox.TabIndex = 14
        'Fone1EmitenteMaskedTextBox
        Me.Fone1EmitenteMaskedTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "Fone1Emitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.Fone1EmitenteMaskedTextBox.Location = New System.Drawing.Point(486, 72)
        Me.Fone1EmitenteMaskedTextBox.Name = "Fone1EmitenteMaskedTextBox"
        Me.Fone1EmitenteMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Fone1EmitenteMaskedTextBox.TabIndex = 15
        'Fone2EmitenteMaskedTextBox
        Me.Fone2EmitenteMaskedTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "Fone2Emitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.Fone2EmitenteMaskedTextBox.Location = New System.Drawing.Point(646, 72)
        Me.Fone2EmitenteMaskedTextBox.Name = "Fone2EmitenteMaskedTextBox"
        Me.Fone2EmitenteMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.Fone2EmitenteMaskedTextBox.TabIndex = 16
        'IEEmitenteTextBox
        Me.IEEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "IEEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IEEmitenteTextBox.Location = New System.Drawing.Point(806, 72)
        Me.IEEmitenteTextBox.Name = "IEEmitenteTextBox"
        Me.IEEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.IEEmitenteTextBox.TabIndex = 17
        'IMEmitenteTextBox
        Me.IMEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "IMEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IMEmitenteTextBox.Location = New System.Drawing.Point(6, 98)
        Me.IMEmitenteTextBox.Name = "IMEmitenteTextBox"
        Me.IMEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.IMEmitenteTextBox.TabIndex = 18
        'CNAEEmitenteTextBox
        Me.CNAEEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "CNAEEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CNAEEmitenteTextBox.Location = New System.Drawing.Point(166, 98)
        Me.CNAEEmitenteTextBox.Name = "CNAEEmitenteTextBox"
        Me.CNAEEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CNAEEmitenteTextBox.TabIndex = 19
        'RegimeContabilCRTEmitenteComboBox
        Me.RegimeContabilCRTEmitenteComboBox.Items.AddRange(New Object() {"1", "2", "3"})
        Me.RegimeContabilCRTEmitenteComboBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "RegimeContabilCRTEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.RegimeContabilCRTEmitenteComboBox.Location = New System.Drawing.Point(326, 98)
        Me.RegimeContabilCRTEmitenteComboBox.Name = "RegimeContabilCRTEmitenteComboBox"
        Me.RegimeContabilCRTEmitenteComboBox.Size = New System.Drawing.Size(150, 20)
        Me.RegimeContabilCRTEmitenteComboBox.TabIndex = 20
        'ResponsEmitenteTextBox
        Me.ResponsEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "ResponsEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ResponsEmitenteTextBox.Location = New System.Drawing.Point(486, 98)
        Me.ResponsEmitenteTextBox.Name = "ResponsEmitenteTextBox"
        Me.ResponsEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ResponsEmitenteTextBox.TabIndex = 21
        'EmailEmitenteTextBox
        Me.EmailEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "EmailEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.EmailEmitenteTextBox.Location = New System.Drawing.Point(646, 98)
        Me.EmailEmitenteTextBox.Name = "EmailEmitenteTextBox"
        Me.EmailEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.EmailEmitenteTextBox.TabIndex = 22
        'IdCertEmitenteTextBox
        Me.IdCertEmitenteTextBox.DataBindings.Add("Text", Me.Emitente_NFeBindingSource, "IdCertEmitente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IdCertEmitenteTextBox.Location = New System.Drawing.Point(806, 98)
        Me.IdCertEmitenteTextBox.Name = "IdCertEmitenteTextBox"
        Me.IdCertEmitenteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.IdCertEmitenteTextBox.TabIndex = 23
        'TituloCertNFeEmitComboBox
        Me.TituloCertNFeEmitComboBox.Location = New System.Drawing.Point(6, 124)
        Me.TituloCertNFeEmitComboBox.Name = "TituloCertNFeEmitComboBox"
        Me.TituloCertNFeEmitComboBox.Size = New System.Drawing.Size(150, 20)
        Me.TituloCertNFeEmitComboBox.TabIndex = 24
        'TabPage6
        Me.TabPage6.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox12, Me.GroupBox8, Me.GroupBox9, Me.GroupBox7, Me.Panel3})
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1016, 810)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.Text = "Cobrança / Status"
        Me.TabPage6.UseVisualStyleBackColor = True
        'GroupBox12
        Me.GroupBox12.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButtonDou, Me.RadioButtonDec, Me.Panel2, Me.GroupBox11})
        Me.GroupBox12.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(984, 149)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.Text = "Fatura"
        'RadioButtonDou
        Me.RadioButtonDou.Checked = True
        Me.RadioButtonDou.Location = New System.Drawing.Point(6, 20)
        Me.RadioButtonDou.Name = "RadioButtonDou"
        Me.RadioButtonDou.Size = New System.Drawing.Size(150, 20)
        Me.RadioButtonDou.TabIndex = 0
        Me.RadioButtonDou.Text = "Double"
        'RadioButtonDec
        Me.RadioButtonDec.Location = New System.Drawing.Point(166, 20)
        Me.RadioButtonDec.Name = "RadioButtonDec"
        Me.RadioButtonDec.Size = New System.Drawing.Size(150, 20)
        Me.RadioButtonDec.TabIndex = 1
        Me.RadioButtonDec.Text = "Decimal"
        'Panel2
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.ControleFatTextBox, Me.ControleNFeCabFatTextBox, Me.NFaturaFatTextBox, Me.VOrigemFatTextBox, Me.VDescFatTextBox, Me.VLiquidoFatTextBox})
        Me.Panel2.Location = New System.Drawing.Point(6, 46)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(972, 34)
        Me.Panel2.TabIndex = 2
        'ControleFatTextBox
        Me.ControleFatTextBox.DataBindings.Add("Text", Me.Fatura_NFeBindingSource, "ControleFat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleFatTextBox.Location = New System.Drawing.Point(6, 4)
        Me.ControleFatTextBox.Name = "ControleFatTextBox"
        Me.ControleFatTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleFatTextBox.TabIndex = 0
        'ControleNFeCabFatTextBox
        Me.ControleNFeCabFatTextBox.DataBindings.Add("Text", Me.Fatura_NFeBindingSource, "ControleNFeCabFat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleNFeCabFatTextBox.Location = New System.Drawing.Point(166, 4)
        Me.ControleNFeCabFatTextBox.Name = "ControleNFeCabFatTextBox"
        Me.ControleNFeCabFatTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleNFeCabFatTextBox.TabIndex = 1
        'NFaturaFatTextBox
        Me.NFaturaFatTextBox.DataBindings.Add("Text", Me.Fatura_NFeBindingSource, "nFaturaFat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NFaturaFatTextBox.Location = New System.Drawing.Point(326, 4)
        Me.NFaturaFatTextBox.Name = "NFaturaFatTextBox"
        Me.NFaturaFatTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NFaturaFatTextBox.TabIndex = 2
        'VOrigemFatTextBox
        Me.VOrigemFatTextBox.DataBindings.Add("Text", Me.Fatura_NFeBindingSource, "vOrigemFat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VOrigemFatTextBox.Location = New System.Drawing.Point(486, 4)
        Me.VOrigemFatTextBox.Name = "VOrigemFatTextBox"
        Me.VOrigemFatTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VOrigemFatTextBox.TabIndex = 3
        'VDescFatTextBox
        Me.VDescFatTextBox.DataBindings.Add("Text", Me.Fatura_NFeBindingSource, "vDescFat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VDescFatTextBox.Location = New System.Drawing.Point(646, 4)
        Me.VDescFatTextBox.Name = "VDescFatTextBox"
        Me.VDescFatTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VDescFatTextBox.TabIndex = 4
        'VLiquidoFatTextBox
        Me.VLiquidoFatTextBox.DataBindings.Add("Text", Me.Fatura_NFeBindingSource, "vLiquidoFat", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VLiquidoFatTextBox.Location = New System.Drawing.Point(806, 4)
        Me.VLiquidoFatTextBox.Name = "VLiquidoFatTextBox"
        Me.VLiquidoFatTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VLiquidoFatTextBox.TabIndex = 5
        'GroupBox11
        Me.GroupBox11.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnIncluirDup, Me.BtnGerarParcelas, Me.BtnGravarDup, Me.BtnExcluirDup})
        Me.GroupBox11.Location = New System.Drawing.Point(6, 86)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(652, 53)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.Text = "Cobrança"
        'BtnIncluirDup
        Me.BtnIncluirDup.Location = New System.Drawing.Point(6, 20)
        Me.BtnIncluirDup.Name = "BtnIncluirDup"
        Me.BtnIncluirDup.Size = New System.Drawing.Size(150, 23)
        Me.BtnIncluirDup.TabIndex = 0
        Me.BtnIncluirDup.Text = "Incluir Fatura"
        'BtnGerarParcelas
        Me.BtnGerarParcelas.Location = New System.Drawing.Point(166, 20)
        Me.BtnGerarParcelas.Name = "BtnGerarParcelas"
        Me.BtnGerarParcelas.Size = New System.Drawing.Size(150, 23)
        Me.BtnGerarParcelas.TabIndex = 1
        Me.BtnGerarParcelas.Text = "Gerar Parcelas"
        'BtnGravarDup
        Me.BtnGravarDup.Location = New System.Drawing.Point(326, 20)
        Me.BtnGravarDup.Name = "BtnGravarDup"
        Me.BtnGravarDup.Size = New System.Drawing.Size(150, 23)
        Me.BtnGravarDup.TabIndex = 2
        Me.BtnGravarDup.Text = "Gravar Duplicatas"
        'BtnExcluirDup
        Me.BtnExcluirDup.Location = New System.Drawing.Point(486, 20)
        Me.BtnExcluirDup.Name = "BtnExcluirDup"
        Me.BtnExcluirDup.Size = New System.Drawing.Size(150, 23)
        Me.BtnExcluirDup.TabIndex = 3
        Me.BtnExcluirDup.Text = "Excluir Duplicata"
        'GroupBox8
        Me.GroupBox8.Controls.AddRange(New System.Windows.Forms.Control() {Me.ControleDupTextBox, Me.ControleNFeCabDupTextBox, Me.ControleFatDupTextBox, Me.NDuplicataDupTextBox, Me.DVencimentoDupMaskedTextBox, Me.VDuplicataDupTextBox, Me.Duplicatas_NFeDataGridView})
        Me.GroupBox8.Location = New System.Drawing.Point(6, 159)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(972, 206)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.Text = "Duplicatas"
        'ControleDupTextBox
        Me.ControleDupTextBox.DataBindings.Add("Text", Me.Duplicatas_NFeBindingSource, "ControleDup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleDupTextBox.Location = New System.Drawing.Point(6, 20)
        Me.ControleDupTextBox.Name = "ControleDupTextBox"
        Me.ControleDupTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleDupTextBox.TabIndex = 0
        'ControleNFeCabDupTextBox
        Me.ControleNFeCabDupTextBox.DataBindings.Add("Text", Me.Duplicatas_NFeBindingSource, "ControleNFeCabDup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleNFeCabDupTextBox.Location = New System.Drawing.Point(166, 20)
        Me.ControleNFeCabDupTextBox.Name = "ControleNFeCabDupTextBox"
        Me.ControleNFeCabDupTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleNFeCabDupTextBox.TabIndex = 1
        'ControleFatDupTextBox
        Me.ControleFatDupTextBox.DataBindings.Add("Text", Me.Duplicatas_NFeBindingSource, "ControleFatDup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleFatDupTextBox.Location = New System.Drawing.Point(326, 20)
        Me.ControleFatDupTextBox.Name = "ControleFatDupTextBox"
        Me.ControleFatDupTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleFatDupTextBox.TabIndex = 2
        'NDuplicataDupTextBox
        Me.NDuplicataDupTextBox.DataBindings.Add("Text", Me.Duplicatas_NFeBindingSource, "nDuplicataDup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NDuplicataDupTextBox.Location = New System.Drawing.Point(486, 20)
        Me.NDuplicataDupTextBox.Name = "NDuplicataDupTextBox"
        Me.NDuplicataDupTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NDuplicataDupTextBox.TabIndex = 3
        'DVencimentoDupMaskedTextBox
        Me.DVencimentoDupMaskedTextBox.DataBindings.Add("Text", Me.Duplicatas_NFeBindingSource, "dVencimentoDup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DVencimentoDupMaskedTextBox.Location = New System.Drawing.Point(646, 20)
        Me.DVencimentoDupMaskedTextBox.Name = "DVencimentoDupMaskedTextBox"
        Me.DVencimentoDupMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DVencimentoDupMaskedTextBox.TabIndex = 4
        'VDuplicataDupTextBox
        Me.VDuplicataDupTextBox.DataBindings.Add("Text", Me.Duplicatas_NFeBindingSource, "vDuplicataDup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VDuplicataDupTextBox.Location = New System.Drawing.Point(806, 20)
        Me.VDuplicataDupTextBox.Name = "VDuplicataDupTextBox"
        Me.VDuplicataDupTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VDuplicataDupTextBox.TabIndex = 5
        'Duplicatas_NFeDataGridView
        Me.Duplicatas_NFeDataGridView.AllowUserToAddRows = False
        Me.Duplicatas_NFeDataGridView.AutoGenerateColumns = False
        Me.Duplicatas_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn16})
        Me.Duplicatas_NFeDataGridView.DataSource = Me.Duplicatas_NFeBindingSource
        Me.Duplicatas_NFeDataGridView.Location = New System.Drawing.Point(6, 46)
        Me.Duplicatas_NFeDataGridView.Name = "Duplicatas_NFeDataGridView"
        Me.Duplicatas_NFeDataGridView.Size = New System.Drawing.Size(950, 150)
        Me.Duplicatas_NFeDataGridView.TabIndex = 6
        'DataGridViewTextBoxColumn19
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "nDuplicataDup"
        Me.DataGridViewTextBoxColumn19.HeaderText = "nDuplicataDup"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        'DataGridViewTextBoxColumn20
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "dVencimentoDup"
        Me.DataGridViewTextBoxColumn20.HeaderText = "dVencimentoDup"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        'DataGridViewTextBoxColumn21
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "vDuplicataDup"
        Me.DataGridViewTextBoxColumn21.HeaderText = "vDuplicataDup"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        'DataGridViewTextBoxColumn18
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ControleFatDup"
        Me.DataGridViewTextBoxColumn18.HeaderText = "ControleFatDup"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        'DataGridViewTextBoxColumn16
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ControleDup"
        Me.DataGridViewTextBoxColumn16.HeaderText = "ControleDup"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        'GroupBox9
        Me.GroupBox9.Controls.AddRange(New System.Windows.Forms.Control() {Me.PendenteNFeCabRadioButton, Me.SemRetornoNFeCabRadioButton, Me.AutorizadaNFeCabRadioButton, Me.DenegadaNFeCabRadioButton, Me.RejeitadaNFeCabRadioButton, Me.CanceladaNFeCabRadioButton, Me.InultilizadaNFeCabRadioButton})
        Me.GroupBox9.Location = New System.Drawing.Point(6, 371)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(972, 76)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.Text = "Status"
        'PendenteNFeCabRadioButton
        Me.PendenteNFeCabRadioButton.DataBindings.Add("Checked", Me.Cabecalho_NFeBindingSource, "PendenteNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False)
        Me.PendenteNFeCabRadioButton.Location = New System.Drawing.Point(6, 20)
        Me.PendenteNFeCabRadioButton.Name = "PendenteNFeCabRadioButton"
        Me.PendenteNFeCabRadioButton.Size = New System.Drawing.Size(150, 20)
        Me.PendenteNFeCabRadioButton.TabIndex = 0
        Me.PendenteNFeCabRadioButton.Text = "Pendente"
        'SemRetornoNFeCabRadioButton
        Me.SemRetornoNFeCabRadioButton.DataBindings.Add("Checked", Me.Cabecalho_NFeBindingSource, "SemRetornoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False)
        Me.SemRetornoNFeCabRadioButton.Location = New System.Drawing.Point(166, 20)
        Me.SemRetornoNFeCabRadioButton.Name = "SemRetornoNFeCabRadioButton"
        Me.SemRetornoNFeCabRadioButton.Size = New System.Drawing.Size(150, 20)
        Me.SemRetornoNFeCabRadioButton.TabIndex = 1
        Me.SemRetornoNFeCabRadioButton.Text = "Sem Retorno"
        'AutorizadaNFeCabRadioButton
        Me.AutorizadaNFeCabRadioButton.DataBindings.Add("Checked", Me.Cabecalho_NFeBindingSource, "AutorizadaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False)
        Me.AutorizadaNFeCabRadioButton.Location = New System.Drawing.Point(326, 20)
        Me.AutorizadaNFeCabRadioButton.Name = "AutorizadaNFeCabRadioButton"
        Me.AutorizadaNFeCabRadioButton.Size = New System.Drawing.Size(150, 20)
        Me.AutorizadaNFeCabRadioButton.TabIndex = 2
        Me.AutorizadaNFeCabRadioButton.Text = "Autorizada"
        'DenegadaNFeCabRadioButton
        Me.DenegadaNFeCabRadioButton.DataBindings.Add("Checked", Me.Cabecalho_NFeBindingSource, "DenegadaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False)
        Me.DenegadaNFeCabRadioButton.Location = New System.Drawing.Point(486, 20)
        Me.DenegadaNFeCabRadioButton.Name = "DenegadaNFeCabRadioButton"
        Me.DenegadaNFeCabRadioButton.Size = New System.Drawing.Size(150, 20)
        Me.DenegadaNFeCabRadioButton.TabIndex = 3
        Me.DenegadaNFeCabRadioButton.Text = "Denegada"
        'RejeitadaNFeCabRadioButton
        Me.RejeitadaNFeCabRadioButton.DataBindings.Add("Checked", Me.Cabecalho_NFeBindingSource, "RejeitadaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False)
        Me.RejeitadaNFeCabRadioButton.Location = New System.Drawing.Point(646, 20)
        Me.RejeitadaNFeCabRadioButton.Name = "RejeitadaNFeCabRadioButton"
        Me.RejeitadaNFeCabRadioButton.Size = New System.Drawing.Size(150, 20)
        Me.RejeitadaNFeCabRadioButton.TabIndex = 4
        Me.RejeitadaNFeCabRadioButton.Text = "Rejeitada"
        'CanceladaNFeCabRadioButton
        Me.CanceladaNFeCabRadioButton.DataBindings.Add("Checked", Me.Cabecalho_NFeBindingSource, "CanceladaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False)
        Me.CanceladaNFeCabRadioButton.Location = New System.Drawing.Point(806, 20)
        Me.CanceladaNFeCabRadioButton.Name = "CanceladaNFeCabRadioButton"
        Me.CanceladaNFeCabRadioButton.Size = New System.Drawing.Size(150, 20)
        Me.CanceladaNFeCabRadioButton.TabIndex = 5
        Me.CanceladaNFeCabRadioButton.Text = "Cancelada"
        'InultilizadaNFeCabRadioButton
        Me.InultilizadaNFeCabRadioButton.DataBindings.Add("Checked", Me.Cabecalho_NFeBindingSource, "InultilizadaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False)
        Me.InultilizadaNFeCabRadioButton.Location = New System.Drawing.Point(6, 46)
        Me.InultilizadaNFeCabRadioButton.Name = "InultilizadaNFeCabRadioButton"
        Me.InultilizadaNFeCabRadioButton.Size = New System.Drawing.Size(150, 20)
        Me.InultilizadaNFeCabRadioButton.TabIndex = 6
        Me.InultilizadaNFeCabRadioButton.Text = "Inutilizada"
        'GroupBox7
        Me.GroupBox7.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel1, Me.StatusInfoProt_NFeDataGridView})
        Me.GroupBox7.Location = New System.Drawing.Point(6, 453)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(984, 246)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.Text = "Protocolo"
        'Panel1
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ControleInfoProtTextBox, Me.ControleNFeCabInfoProtTextBox, Me.VersaoAplicacaoInfoProtTextBox, Me.ChaveNFeInfoProtTextBox, Me.DhRecbtoInfoProtMaskedTextBox, Me.NProtocoloInfoProtTextBox, Me.DigValidadorInfoProtTextBox, Me.CStatusInfoProtTextBox, Me.MotivoInfoProtTextBox})
        Me.Panel1.Location = New System.Drawing.Point(6, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(972, 60)
        Me.Panel1.TabIndex = 0
        'ControleInfoProtTextBox
        Me.ControleInfoProtTextBox.DataBindings.Add("Text", Me.StatusInfoProt_NFeBindingSource, "ControleInfoProt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleInfoProtTextBox.Location = New System.Drawing.Point(6, 4)
        Me.ControleInfoProtTextBox.Name = "ControleInfoProtTextBox"
        Me.ControleInfoProtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleInfoProtTextBox.TabIndex = 0
        'ControleNFeCabInfoProtTextBox
        Me.ControleNFeCabInfoProtTextBox.DataBindings.Add("Text", Me.StatusInfoProt_NFeBindingSource, "ControleNFeCabInfoProt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleNFeCabInfoProtTextBox.Location = New System.Drawing.Point(166, 4)
        Me.ControleNFeCabInfoProtTextBox.Name = "ControleNFeCabInfoProtTextBox"
        Me.ControleNFeCabInfoProtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ControleNFeCabInfoProtTextBox.TabIndex = 1
        'VersaoAplicacaoInfoProtTextBox
        Me.VersaoAplicacaoInfoProtTextBox.DataBindings.Add("Text", Me.StatusInfoProt_NFeBindingSource, "VersaoAplicacaoInfoProt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VersaoAplicacaoInfoProtTextBox.Location = New System.Drawing.Point(326, 4)
        Me.VersaoAplicacaoInfoProtTextBox.Name = "VersaoAplicacaoInfoProtTextBox"
        Me.VersaoAplicacaoInfoProtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.VersaoAplicacaoInfoProtTextBox.TabIndex = 2
        'ChaveNFeInfoProtTextBox
        Me.ChaveNFeInfoProtTextBox.DataBindings.Add("Text", Me.StatusInfoProt_NFeBindingSource, "ChaveNFeInfoProt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ChaveNFeInfoProtTextBox.Location = New System.Drawing.Point(486, 4)
        Me.ChaveNFeInfoProtTextBox.Name = "ChaveNFeInfoProtTextBox"
        Me.ChaveNFeInfoProtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.ChaveNFeInfoProtTextBox.TabIndex = 3
        'DhRecbtoInfoProtMaskedTextBox
        Me.DhRecbtoInfoProtMaskedTextBox.DataBindings.Add("Text", Me.StatusInfoProt_NFeBindingSource, "DhRecbtoInfoProt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DhRecbtoInfoProtMaskedTextBox.Location = New System.Drawing.Point(646, 4)
        Me.DhRecbtoInfoProtMaskedTextBox.Name = "DhRecbtoInfoProtMaskedTextBox"
        Me.DhRecbtoInfoProtMaskedTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DhRecbtoInfoProtMaskedTextBox.TabIndex = 4
        'NProtocoloInfoProtTextBox
        Me.NProtocoloInfoProtTextBox.DataBindings.Add("Text", Me.StatusInfoProt_NFeBindingSource, "nProtocoloInfoProt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NProtocoloInfoProtTextBox.Location = New System.Drawing.Point(806, 4)
        Me.NProtocoloInfoProtTextBox.Name = "NProtocoloInfoProtTextBox"
        Me.NProtocoloInfoProtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.NProtocoloInfoProtTextBox.TabIndex = 5
        'DigValidadorInfoProtTextBox
        Me.DigValidadorInfoProtTextBox.DataBindings.Add("Text", Me.StatusInfoProt_NFeBindingSource, "DigValidadorInfoProt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DigValidadorInfoProtTextBox.Location = New System.Drawing.Point(6, 30)
        Me.DigValidadorInfoProtTextBox.Name = "DigValidadorInfoProtTextBox"
        Me.DigValidadorInfoProtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DigValidadorInfoProtTextBox.TabIndex = 6
        'CStatusInfoProtTextBox
        Me.CStatusInfoProtTextBox.DataBindings.Add("Text", Me.StatusInfoProt_NFeBindingSource, "cStatusInfoProt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CStatusInfoProtTextBox.Location = New System.Drawing.Point(166, 30)
        Me.CStatusInfoProtTextBox.Name = "CStatusInfoProtTextBox"
        Me.CStatusInfoProtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.CStatusInfoProtTextBox.TabIndex = 7
        'MotivoInfoProtTextBox
        Me.MotivoInfoProtTextBox.DataBindings.Add("Text", Me.StatusInfoProt_NFeBindingSource, "MotivoInfoProt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.MotivoInfoProtTextBox.Location = New System.Drawing.Point(326, 30)
        Me.MotivoInfoProtTextBox.Name = "MotivoInfoProtTextBox"
        Me.MotivoInfoProtTextBox.Size = New System.Drawing.Size(150, 20)
        Me.MotivoInfoProtTextBox.TabIndex = 8
        'StatusInfoProt_NFeDataGridView
        Me.StatusInfoProt_NFeDataGridView.AllowUserToAddRows = False
        Me.StatusInfoProt_NFeDataGridView.AutoGenerateColumns = False
        Me.StatusInfoProt_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.StatusInfoProt_NFeDataGridView.DataSource = Me.StatusInfoProt_NFeBindingSource
        Me.StatusInfoProt_NFeDataGridView.Location = New System.Drawing.Point(6, 86)
        Me.StatusInfoProt_NFeDataGridView.Name = "StatusInfoProt_NFeDataGridView"
        Me.StatusInfoProt_NFeDataGridView.Size = New System.Drawing.Size(950, 150)
        Me.StatusInfoProt_NFeDataGridView.TabIndex = 1
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleInfoProt"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ControleInfoProt"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ControleNFeCabInfoProt"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ControleNFeCabInfoProt"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "VersaoAplicacaoInfoProt"
        Me.DataGridViewTextBoxColumn3.HeaderText = "VersaoAplicacaoInfoProt"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ChaveNFeInfoProt"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ChaveNFeInfoProt"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DhRecbtoInfoProt"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DhRecbtoInfoProt"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "nProtocoloInfoProt"
        Me.DataGridViewTextBoxColumn6.HeaderText = "nProtocoloInfoProt"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DigValidadorInfoProt"
        Me.DataGridViewTextBoxColumn7.HeaderText = "DigValidadorInfoProt"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "cStatusInfoProt"
        Me.DataGridViewTextBoxColumn8.HeaderText = "cStatusInfoProt"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "MotivoInfoProt"
        Me.DataGridViewTextBoxColumn9.HeaderText = "MotivoInfoProt"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        'Panel3
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnGerarEnviarNFe, Me.BtnConsultaNFe, Me.BtnImprimirDanfe, Me.Button1, Me.ButtonDanfeOnline, Me.BtnCancelarNFe, Me.BtnCancelaForaPrazo, Me.BtnInultilizar, Me.BtnAtualiza, Me.ButtonBuscarVendas, Me.Button5, Me.Button6, Me.Button8, Me.Button9, Me.Button10})
        Me.Panel3.Location = New System.Drawing.Point(6, 705)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(972, 95)
        Me.Panel3.TabIndex = 4
        'BtnGerarEnviarNFe
        Me.BtnGerarEnviarNFe.Location = New System.Drawing.Point(6, 4)
        Me.BtnGerarEnviarNFe.Name = "BtnGerarEnviarNFe"
        Me.BtnGerarEnviarNFe.Size = New System.Drawing.Size(150, 23)
        Me.BtnGerarEnviarNFe.TabIndex = 0
        Me.BtnGerarEnviarNFe.Text = "Gerar e Enviar NFe"
        'BtnConsultaNFe
        Me.BtnConsultaNFe.Location = New System.Drawing.Point(166, 4)
        Me.BtnConsultaNFe.Name = "BtnConsultaNFe"
        Me.BtnConsultaNFe.Size = New System.Drawing.Size(150, 23)
        Me.BtnConsultaNFe.TabIndex = 1
        Me.BtnConsultaNFe.Text = "Consultar NFe"
        'BtnImprimirDanfe
        Me.BtnImprimirDanfe.Location = New System.Drawing.Point(326, 4)
        Me.BtnImprimirDanfe.Name = "BtnImprimirDanfe"
        Me.BtnImprimirDanfe.Size = New System.Drawing.Size(150, 23)
        Me.BtnImprimirDanfe.TabIndex = 2
        Me.BtnImprimirDanfe.Text = "Imprimir Danfe"
        'Button1
        Me.Button1.Location = New System.Drawing.Point(486, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Danfe"
        'ButtonDanfeOnline
        Me.ButtonDanfeOnline.Location = New System.Drawing.Point(646, 4)
        Me.ButtonDanfeOnline.Name = "ButtonDanfeOnline"
        Me.ButtonDanfeOnline.Size = New System.Drawing.Size(150, 23)
        Me.ButtonDanfeOnline.TabIndex = 4
        Me.ButtonDanfeOnline.Text = "Danfe Online"
        'BtnCancelarNFe
        Me.BtnCancelarNFe.Location = New System.Drawing.Point(806, 4)
        Me.BtnCancelarNFe.Name = "BtnCancelarNFe"
        Me.BtnCancelarNFe.Size = New System.Drawing.Size(150, 23)
        Me.BtnCancelarNFe.TabIndex = 5
        Me.BtnCancelarNFe.Text = "Cancelar NFe"
        'BtnCancelaForaPrazo
        Me.BtnCancelaForaPrazo.Location = New System.Drawing.Point(6, 33)
        Me.BtnCancelaForaPrazo.Name = "BtnCancelaForaPrazo"
        Me.BtnCancelaForaPrazo.Size = New System.Drawing.Size(150, 23)
        Me.BtnCancelaForaPrazo.TabIndex = 6
        Me.BtnCancelaForaPrazo.Text = "Retorno"
        'BtnInultilizar
        Me.BtnInultilizar.Location = New System.Drawing.Point(166, 33)
        Me.BtnInultilizar.Name = "BtnInultilizar"
        Me.BtnInultilizar.Size = New System.Drawing.Size(150, 23)
        Me.BtnInultilizar.TabIndex = 7
        Me.BtnInultilizar.Text = "Inutilizar"
        'BtnAtualiza
        Me.BtnAtualiza.Location = New System.Drawing.Point(326, 33)
        Me.BtnAtualiza.Name = "BtnAtualiza"
        Me.BtnAtualiza.Size = New System.Drawing.Size(150, 23)
        Me.BtnAtualiza.TabIndex = 8
        Me.BtnAtualiza.Text = "Atualizar"
        'ButtonBuscarVendas
        Me.ButtonBuscarVendas.Location = New System.Drawing.Point(486, 33)
        Me.ButtonBuscarVendas.Name = "ButtonBuscarVendas"
        Me.ButtonBuscarVendas.Size = New System.Drawing.Size(150, 23)
        Me.ButtonBuscarVendas.TabIndex = 9
        Me.ButtonBuscarVendas.Text = "Buscar Vendas"
        'Button5
        Me.Button5.Location = New System.Drawing.Point(646, 33)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 23)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "Ler Xml"
        'Button6
        Me.Button6.Location = New System.Drawing.Point(806, 33)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(150, 23)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "Ler Xml Direto"
        'Button8
        Me.Button8.Location = New System.Drawing.Point(6, 62)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(150, 23)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "Ver Xml"
        'Button9
        Me.Button9.Location = New System.Drawing.Point(166, 62)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(150, 23)
        Me.Button9.TabIndex = 13
        Me.Button9.Text = "Limpar Itens"
        'Button10
        Me.Button10.Location = New System.Drawing.Point(326, 62)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(150, 23)
        Me.Button10.TabIndex = 14
        Me.Button10.Text = "Limpar Memória"
        'FrmNotaFiscal
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel4, Me.Panel5, Me.TabControl1, Me.MenuStrip1, Me.StatusStrip1})
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmNotaFiscal"
        Me.Text = "Nota Fiscal Eletrônica"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CadCidadeIBGEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodBarraChaveAcessoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itens_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IBPTAX_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxStatusOk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSemStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusInfoProt_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusInfoProt_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Duplicatas_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fatura_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Duplicatas_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Destinatario_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itens_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.PanelCadDest.ResumeLayout(False)
        Me.PanelCadDest.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.PanelStatusNFe.ResumeLayout(False)
        Me.PanelStatusNFe.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.PanelTransp.ResumeLayout(False)
        Me.PanelTransp.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.PanelItens.ResumeLayout(False)
        Me.PanelItens.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPageInfoAdprod.ResumeLayout(False)
        Me.TabPageInfoAdprod.PerformLayout()
        Me.TabPageISSQNitens.ResumeLayout(False)
        Me.TabPageISSQNitens.PerformLayout()
        Me.TabPageCofinsItens.ResumeLayout(False)
        Me.TabPageCofinsItens.PerformLayout()
        Me.TabPagePISItens.ResumeLayout(False)
        Me.TabPagePISItens.PerformLayout()
        Me.TabPageIIitens.ResumeLayout(False)
        Me.TabPageIIitens.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPageICMSItens.ResumeLayout(False)
        Me.TabPageICMSItens.PerformLayout()
        Me.TabControlImposto.ResumeLayout(False)
        Me.TabPageIPIItens.ResumeLayout(False)
        Me.TabPageIPIItens.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
