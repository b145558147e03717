Partial Class FrmConsultaNFe
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ControleNFeCabLabel As System.Windows.Forms.Label
        Dim InfNFeVersaoNFeCabLabel As System.Windows.Forms.Label
        Dim IdNFeCabLabel As System.Windows.Forms.Label
        Dim CodUfNFeCabLabel As System.Windows.Forms.Label
        Dim CodNfNFeCabLabel As System.Windows.Forms.Label
        Dim NatOperacNFeCabLabel As System.Windows.Forms.Label
        Dim IndicadorPagNFeCabLabel As System.Windows.Forms.Label
        Dim ModNFeCabLabel As System.Windows.Forms.Label
        Dim SerieNFeCabLabel As System.Windows.Forms.Label
        Dim NumeroNFeCabLabel As System.Windows.Forms.Label
        Dim DhEmissaoNFeCabLabel As System.Windows.Forms.Label
        Dim DhSaidaEntNFeCabLabel As System.Windows.Forms.Label
        Dim TpNFNfeCabLabel As System.Windows.Forms.Label
        Dim IdDestNFeCabLabel As System.Windows.Forms.Label
        Dim CodMunFGNFeCabLabel As System.Windows.Forms.Label
        Dim TipoImpressNFeCabLabel As System.Windows.Forms.Label
        Dim TipoEmissaoNFeCabLabel As System.Windows.Forms.Label
        Dim CDVerificadorNFeCabLabel As System.Windows.Forms.Label
        Dim TipoAmbienteNFeCabLabel As System.Windows.Forms.Label
        Dim FinalidadeNFeCabLabel As System.Windows.Forms.Label
        Dim IndConsFinalNFeCabLabel As System.Windows.Forms.Label
        Dim IndPresencaNFeCabLabel As System.Windows.Forms.Label
        Dim ProcEmissaoNFeCabLabel As System.Windows.Forms.Label
        Dim VersaoProcNFeCabLabel As System.Windows.Forms.Label
        Dim ReferenciaNFeCabLabel As System.Windows.Forms.Label
        Dim CNPJDestNFeCabLabel As System.Windows.Forms.Label
        Dim NomeDestNFeCabLabel As System.Windows.Forms.Label
        Dim LogradouroDestNFeCabLabel As System.Windows.Forms.Label
        Dim ComplementoDestNFeCabLabel As System.Windows.Forms.Label
        Dim BairroDestNFeCabLabel As System.Windows.Forms.Label
        Dim CodMunDestNFeCabLabel As System.Windows.Forms.Label
        Dim MunicipioDestNFeCabLabel As System.Windows.Forms.Label
        Dim UFDestNFeCabLabel As System.Windows.Forms.Label
        Dim CepDestNFeCabLabel As System.Windows.Forms.Label
        Dim CodPaisDestNFeCabLabel As System.Windows.Forms.Label
        Dim NomePaisDestNFeCabLabel As System.Windows.Forms.Label
        Dim FoneDestNFeCabLabel As System.Windows.Forms.Label
        Dim IndInscEstadualDestNFeCabLabel As System.Windows.Forms.Label
        Dim InscricaoEstadualSufDestNFeCabLabel As System.Windows.Forms.Label
        Dim EmailDestNFeCabLabel As System.Windows.Forms.Label
        Dim VBaseCalcNFeCabLabel As System.Windows.Forms.Label
        Dim VICMSNFeCabLabel As System.Windows.Forms.Label
        Dim VICMSDesonNFeCabLabel As System.Windows.Forms.Label
        Dim VBCSTNFeCabLabel As System.Windows.Forms.Label
        Dim VSubsTribNFeCabLabel As System.Windows.Forms.Label
        Dim VProdutosNFeCabLabel As System.Windows.Forms.Label
        Dim VFreteNFeCabLabel As System.Windows.Forms.Label
        Dim VSeguroNFeCabLabel As System.Windows.Forms.Label
        Dim VDescontoNFeCabLabel As System.Windows.Forms.Label
        Dim VIINFeCabLabel As System.Windows.Forms.Label
        Dim VIPINFeCabLabel As System.Windows.Forms.Label
        Dim VPISNFeCabLabel As System.Windows.Forms.Label
        Dim VConfinsNFeCabLabel As System.Windows.Forms.Label
        Dim VOutroNFeCabLabel As System.Windows.Forms.Label
        Dim VNotaFiscalNFeCabLabel As System.Windows.Forms.Label
        Dim VTotalTributosNFeCabLabel As System.Windows.Forms.Label
        Dim ModFreteTranspNFeCabLabel As System.Windows.Forms.Label
        Dim CnpjTransportaNFeCabLabel As System.Windows.Forms.Label
        Dim NomeTransportaNFeCabLabel As System.Windows.Forms.Label
        Dim InscEstadualTransportaNFeCabLabel As System.Windows.Forms.Label
        Dim EnderecoTransportaNFeCabLabel As System.Windows.Forms.Label
        Dim MunicipioTransportaNFeCabLabel As System.Windows.Forms.Label
        Dim UFTransportaNFeCabLabel As System.Windows.Forms.Label
        Dim PlacaVeicNFeCabLabel As System.Windows.Forms.Label
        Dim UFVeicNFeCabLabel As System.Windows.Forms.Label
        Dim RNTCVeicNFeCabLabel As System.Windows.Forms.Label
        Dim QVolumesVolNFeCabLabel As System.Windows.Forms.Label
        Dim EspecieVolNFeCabLabel As System.Windows.Forms.Label
        Dim MarcaVolNFeCabLabel As System.Windows.Forms.Label
        Dim NVolumesVolNFeCabLabel As System.Windows.Forms.Label
        Dim InfComplementarNFeCabLabel As System.Windows.Forms.Label
        Dim InfAdicionalFiscalLabel As System.Windows.Forms.Label
        Dim PendenteNFeCabLabel As System.Windows.Forms.Label
        Dim SemRetornoNFeCabLabel As System.Windows.Forms.Label
        Dim AutorizadaNFeCabLabel As System.Windows.Forms.Label
        Dim DenegadaNFeCabLabel As System.Windows.Forms.Label
        Dim RejeitadaNFeCabLabel As System.Windows.Forms.Label
        Dim CanceladaNFeCabLabel As System.Windows.Forms.Label
        Dim InultilizadaNFeCabLabel As System.Windows.Forms.Label
        Dim DataCanceladaNFeCabLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelEmpresa = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ControleNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.Cabecalho_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.InfNFeVersaoNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.IdNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CodUfNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CodNfNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.NatOperacNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.IndicadorPagNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.ModNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.SerieNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.NumeroNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.DhEmissaoNFeCabMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.DhSaidaEntNFeCabMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.TpNFNfeCabTextBox = New System.Windows.Forms.TextBox()
        Me.IdDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CodMunFGNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.TipoImpressNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.TipoEmissaoNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CDVerificadorNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.TipoAmbienteNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.FinalidadeNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.IndConsFinalNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.IndPresencaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.ProcEmissaoNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VersaoProcNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.ReferenciaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CNPJDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.NomeDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.LogradouroDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.ComplementoDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.BairroDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CodMunDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.MunicipioDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.UFDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CepDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CodPaisDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.NomePaisDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.FoneDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.IndInscEstadualDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.InscricaoEstadualSufDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.EmailDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSDesonNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VBCSTNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VSubsTribNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VProdutosNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VFreteNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VSeguroNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VDescontoNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VIINFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VIPINFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VPISNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VConfinsNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VOutroNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VNotaFiscalNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.VTotalTributosNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.ModFreteTranspNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CnpjTransportaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.NomeTransportaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.InscEstadualTransportaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoTransportaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.MunicipioTransportaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.UFTransportaNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.PlacaVeicNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.UFVeicNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.RNTCVeicNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.QVolumesVolNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.EspecieVolNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.MarcaVolNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.NVolumesVolNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.InfComplementarNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.InfAdicionalFiscalTextBox = New System.Windows.Forms.TextBox()
        Me.PendenteNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.SemRetornoNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.AutorizadaNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.DenegadaNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.RejeitadaNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.CanceladaNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.InultilizadaNFeCabRadioButton = New System.Windows.Forms.RadioButton()
        Me.DataCanceladaNFeCabMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Cabecalho_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PendenteNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AutorizadaNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DenegadaNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RejeitadaNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CanceladaNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.InultilizadaNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TipoAmbienteNFeCab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeEmitNFeCab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControleEmitNFeCab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelAutorizadas = New System.Windows.Forms.Label()
        Me.LabelPendentes = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelCanceladas = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelDenegadas = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelRejeitadas = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelInutilizadas = New System.Windows.Forms.Label()
        Me.Itens_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Itens_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Cabecalho_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.Itens_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Itens_NFeTableAdapter()
        Me.ControleEmitNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.NomeEmitNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBoxEMPRESA = New System.Windows.Forms.ComboBox()
        Me.EmitenteNFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        ControleNFeCabLabel = New System.Windows.Forms.Label()
        InfNFeVersaoNFeCabLabel = New System.Windows.Forms.Label()
        IdNFeCabLabel = New System.Windows.Forms.Label()
        CodUfNFeCabLabel = New System.Windows.Forms.Label()
        CodNfNFeCabLabel = New System.Windows.Forms.Label()
        NatOperacNFeCabLabel = New System.Windows.Forms.Label()
        IndicadorPagNFeCabLabel = New System.Windows.Forms.Label()
        ModNFeCabLabel = New System.Windows.Forms.Label()
        SerieNFeCabLabel = New System.Windows.Forms.Label()
        NumeroNFeCabLabel = New System.Windows.Forms.Label()
        DhEmissaoNFeCabLabel = New System.Windows.Forms.Label()
        DhSaidaEntNFeCabLabel = New System.Windows.Forms.Label()
        TpNFNfeCabLabel = New System.Windows.Forms.Label()
        IdDestNFeCabLabel = New System.Windows.Forms.Label()
        CodMunFGNFeCabLabel = New System.Windows.Forms.Label()
        TipoImpressNFeCabLabel = New System.Windows.Forms.Label()
        TipoEmissaoNFeCabLabel = New System.Windows.Forms.Label()
        CDVerificadorNFeCabLabel = New System.Windows.Forms.Label()
        TipoAmbienteNFeCabLabel = New System.Windows.Forms.Label()
        FinalidadeNFeCabLabel = New System.Windows.Forms.Label()
        IndConsFinalNFeCabLabel = New System.Windows.Forms.Label()
        IndPresencaNFeCabLabel = New System.Windows.Forms.Label()
        ProcEmissaoNFeCabLabel = New System.Windows.Forms.Label()
        VersaoProcNFeCabLabel = New System.Windows.Forms.Label()
        ReferenciaNFeCabLabel = New System.Windows.Forms.Label()
        CNPJDestNFeCabLabel = New System.Windows.Forms.Label()
        NomeDestNFeCabLabel = New System.Windows.Forms.Label()
        LogradouroDestNFeCabLabel = New System.Windows.Forms.Label()
        ComplementoDestNFeCabLabel = New System.Windows.Forms.Label()
        BairroDestNFeCabLabel = New System.Windows.Forms.Label()
        CodMunDestNFeCabLabel = New System.Windows.Forms.Label()
        MunicipioDestNFeCabLabel = New System.Windows.Forms.Label()
        UFDestNFeCabLabel = New System.Windows.Forms.Label()
        CepDestNFeCabLabel = New System.Windows.Forms.Label()
        CodPaisDestNFeCabLabel = New System.Windows.Forms.Label()
        NomePaisDestNFeCabLabel = New System.Windows.Forms.Label()
        FoneDestNFeCabLabel = New System.Windows.Forms.Label()
        IndInscEstadualDestNFeCabLabel = New System.Windows.Forms.Label()
        InscricaoEstadualSufDestNFeCabLabel = New System.Windows.Forms.Label()
        EmailDestNFeCabLabel = New System.Windows.Forms.Label()
        VBaseCalcNFeCabLabel = New System.Windows.Forms.Label()
        VICMSNFeCabLabel = New System.Windows.Forms.Label()
        VICMSDesonNFeCabLabel = New System.Windows.Forms.Label()
        VBCSTNFeCabLabel = New System.Windows.Forms.Label()
        VSubsTribNFeCabLabel = New System.Windows.Forms.Label()
        VProdutosNFeCabLabel = New System.Windows.Forms.Label()
        VFreteNFeCabLabel = New System.Windows.Forms.Label()
        VSeguroNFeCabLabel = New System.Windows.Forms.Label()
        VDescontoNFeCabLabel = New System.Windows.Forms.Label()
        VIINFeCabLabel = New System.Windows.Forms.Label()
        VIPINFeCabLabel = New System.Windows.Forms.Label()
        VPISNFeCabLabel = New System.Windows.Forms.Label()
        VConfinsNFeCabLabel = New System.Windows.Forms.Label()
        VOutroNFeCabLabel = New System.Windows.Forms.Label()
        VNotaFiscalNFeCabLabel = New System.Windows.Forms.Label()
        VTotalTributosNFeCabLabel = New System.Windows.Forms.Label()
        ModFreteTranspNFeCabLabel = New System.Windows.Forms.Label()
        CnpjTransportaNFeCabLabel = New System.Windows.Forms.Label()
        NomeTransportaNFeCabLabel = New System.Windows.Forms.Label()
        InscEstadualTransportaNFeCabLabel = New System.Windows.Forms.Label()
        EnderecoTransportaNFeCabLabel = New System.Windows.Forms.Label()
        MunicipioTransportaNFeCabLabel = New System.Windows.Forms.Label()
        UFTransportaNFeCabLabel = New System.Windows.Forms.Label()
        PlacaVeicNFeCabLabel = New System.Windows.Forms.Label()
        UFVeicNFeCabLabel = New System.Windows.Forms.Label()
        RNTCVeicNFeCabLabel = New System.Windows.Forms.Label()
        QVolumesVolNFeCabLabel = New System.Windows.Forms.Label()
        EspecieVolNFeCabLabel = New System.Windows.Forms.Label()
        MarcaVolNFeCabLabel = New System.Windows.Forms.Label()
        NVolumesVolNFeCabLabel = New System.Windows.Forms.Label()
        InfComplementarNFeCabLabel = New System.Windows.Forms.Label()
        InfAdicionalFiscalLabel = New System.Windows.Forms.Label()
        PendenteNFeCabLabel = New System.Windows.Forms.Label()
        SemRetornoNFeCabLabel = New System.Windows.Forms.Label()
        AutorizadaNFeCabLabel = New System.Windows.Forms.Label()
        DenegadaNFeCabLabel = New System.Windows.Forms.Label()
        RejeitadaNFeCabLabel = New System.Windows.Forms.Label()
        CanceladaNFeCabLabel = New System.Windows.Forms.Label()
        InultilizadaNFeCabLabel = New System.Windows.Forms.Label()
        DataCanceladaNFeCabLabel = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cabecalho_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itens_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itens_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmitenteNFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ControleNFeCabLabel
        '
        ControleNFeCabLabel.AutoSize = True
        ControleNFeCabLabel.Location = New System.Drawing.Point(23, 38)
        ControleNFeCabLabel.Name = "ControleNFeCabLabel"
        ControleNFeCabLabel.Size = New System.Drawing.Size(106, 15)
        ControleNFeCabLabel.TabIndex = 0
        ControleNFeCabLabel.Text = "Controle NFe Cab:"
        '
        'InfNFeVersaoNFeCabLabel
        '
        InfNFeVersaoNFeCabLabel.AutoSize = True
        InfNFeVersaoNFeCabLabel.Location = New System.Drawing.Point(23, 67)
        InfNFeVersaoNFeCabLabel.Name = "InfNFeVersaoNFeCabLabel"
        InfNFeVersaoNFeCabLabel.Size = New System.Drawing.Size(139, 15)
        InfNFeVersaoNFeCabLabel.TabIndex = 2
        InfNFeVersaoNFeCabLabel.Text = "Inf NFe Versao NFe Cab:"
        '
        'IdNFeCabLabel
        '
        IdNFeCabLabel.AutoSize = True
        IdNFeCabLabel.Location = New System.Drawing.Point(23, 96)
        IdNFeCabLabel.Name = "IdNFeCabLabel"
        IdNFeCabLabel.Size = New System.Drawing.Size(69, 15)
        IdNFeCabLabel.TabIndex = 4
        IdNFeCabLabel.Text = "Id NFe Cab:"
        '
        'CodUfNFeCabLabel
        '
        CodUfNFeCabLabel.AutoSize = True
        CodUfNFeCabLabel.Location = New System.Drawing.Point(23, 125)
        CodUfNFeCabLabel.Name = "CodUfNFeCabLabel"
        CodUfNFeCabLabel.Size = New System.Drawing.Size(96, 15)
        CodUfNFeCabLabel.TabIndex = 6
        CodUfNFeCabLabel.Text = "Cod Uf NFe Cab:"
        '
        'CodNfNFeCabLabel
        '
        CodNfNFeCabLabel.AutoSize = True
        CodNfNFeCabLabel.Location = New System.Drawing.Point(23, 154)
        CodNfNFeCabLabel.Name = "CodNfNFeCabLabel"
        CodNfNFeCabLabel.Size = New System.Drawing.Size(96, 15)
        CodNfNFeCabLabel.TabIndex = 8
        CodNfNFeCabLabel.Text = "Cod Nf NFe Cab:"
        '
        'NatOperacNFeCabLabel
        '
        NatOperacNFeCabLabel.AutoSize = True
        NatOperacNFeCabLabel.Location = New System.Drawing.Point(23, 183)
        NatOperacNFeCabLabel.Name = "NatOperacNFeCabLabel"
        NatOperacNFeCabLabel.Size = New System.Drawing.Size(121, 15)
        NatOperacNFeCabLabel.TabIndex = 10
        NatOperacNFeCabLabel.Text = "Nat Operac NFe Cab:"
        '
        'IndicadorPagNFeCabLabel
        '
        IndicadorPagNFeCabLabel.AutoSize = True
        IndicadorPagNFeCabLabel.Location = New System.Drawing.Point(23, 212)
        IndicadorPagNFeCabLabel.Name = "IndicadorPagNFeCabLabel"
        IndicadorPagNFeCabLabel.Size = New System.Drawing.Size(133, 15)
        IndicadorPagNFeCabLabel.TabIndex = 12
        IndicadorPagNFeCabLabel.Text = "Indicador Pag NFe Cab:"
        '
        'ModNFeCabLabel
        '
        ModNFeCabLabel.AutoSize = True
        ModNFeCabLabel.Location = New System.Drawing.Point(23, 241)
        ModNFeCabLabel.Name = "ModNFeCabLabel"
        ModNFeCabLabel.Size = New System.Drawing.Size(83, 15)
        ModNFeCabLabel.TabIndex = 14
        ModNFeCabLabel.Text = "Mod NFe Cab:"
        '
        'SerieNFeCabLabel
        '
        SerieNFeCabLabel.AutoSize = True
        SerieNFeCabLabel.Location = New System.Drawing.Point(23, 270)
        SerieNFeCabLabel.Name = "SerieNFeCabLabel"
        SerieNFeCabLabel.Size = New System.Drawing.Size(87, 15)
        SerieNFeCabLabel.TabIndex = 16
        SerieNFeCabLabel.Text = "Serie NFe Cab:"
        '
        'NumeroNFeCabLabel
        '
        NumeroNFeCabLabel.AutoSize = True
        NumeroNFeCabLabel.Location = New System.Drawing.Point(23, 299)
        NumeroNFeCabLabel.Name = "NumeroNFeCabLabel"
        NumeroNFeCabLabel.Size = New System.Drawing.Size(104, 15)
        NumeroNFeCabLabel.TabIndex = 18
        NumeroNFeCabLabel.Text = "Numero NFe Cab:"
        '
        'DhEmissaoNFeCabLabel
        '
        DhEmissaoNFeCabLabel.AutoSize = True
        DhEmissaoNFeCabLabel.Location = New System.Drawing.Point(23, 328)
        DhEmissaoNFeCabLabel.Name = "DhEmissaoNFeCabLabel"
        DhEmissaoNFeCabLabel.Size = New System.Drawing.Size(120, 15)
        DhEmissaoNFeCabLabel.TabIndex = 20
        DhEmissaoNFeCabLabel.Text = "Dh Emissao NFe Cab:"
        '
        'DhSaidaEntNFeCabLabel
        '
        DhSaidaEntNFeCabLabel.AutoSize = True
        DhSaidaEntNFeCabLabel.Location = New System.Drawing.Point(23, 357)
        DhSaidaEntNFeCabLabel.Name = "DhSaidaEntNFeCabLabel"
        DhSaidaEntNFeCabLabel.Size = New System.Drawing.Size(127, 15)
        DhSaidaEntNFeCabLabel.TabIndex = 22
        DhSaidaEntNFeCabLabel.Text = "Dh Saida Ent NFe Cab:"
        '
        'TpNFNfeCabLabel
        '
        TpNFNfeCabLabel.AutoSize = True
        TpNFNfeCabLabel.Location = New System.Drawing.Point(23, 386)
        TpNFNfeCabLabel.Name = "TpNFNfeCabLabel"
        TpNFNfeCabLabel.Size = New System.Drawing.Size(85, 15)
        TpNFNfeCabLabel.TabIndex = 24
        TpNFNfeCabLabel.Text = "Tp NFNfe Cab:"
        '
        'IdDestNFeCabLabel
        '
        IdDestNFeCabLabel.AutoSize = True
        IdDestNFeCabLabel.Location = New System.Drawing.Point(23, 415)
        IdDestNFeCabLabel.Name = "IdDestNFeCabLabel"
        IdDestNFeCabLabel.Size = New System.Drawing.Size(98, 15)
        IdDestNFeCabLabel.TabIndex = 26
        IdDestNFeCabLabel.Text = "Id Dest NFe Cab:"
        '
        'CodMunFGNFeCabLabel
        '
        CodMunFGNFeCabLabel.AutoSize = True
        CodMunFGNFeCabLabel.Location = New System.Drawing.Point(23, 444)
        CodMunFGNFeCabLabel.Name = "CodMunFGNFeCabLabel"
        CodMunFGNFeCabLabel.Size = New System.Drawing.Size(122, 15)
        CodMunFGNFeCabLabel.TabIndex = 28
        CodMunFGNFeCabLabel.Text = "Cod Mun FGNFe Cab:"
        '
        'TipoImpressNFeCabLabel
        '
        TipoImpressNFeCabLabel.AutoSize = True
        TipoImpressNFeCabLabel.Location = New System.Drawing.Point(23, 473)
        TipoImpressNFeCabLabel.Name = "TipoImpressNFeCabLabel"
        TipoImpressNFeCabLabel.Size = New System.Drawing.Size(129, 15)
        TipoImpressNFeCabLabel.TabIndex = 30
        TipoImpressNFeCabLabel.Text = "Tipo Impress NFe Cab:"
        '
        'TipoEmissaoNFeCabLabel
        '
        TipoEmissaoNFeCabLabel.AutoSize = True
        TipoEmissaoNFeCabLabel.Location = New System.Drawing.Point(23, 502)
        TipoEmissaoNFeCabLabel.Name = "TipoEmissaoNFeCabLabel"
        TipoEmissaoNFeCabLabel.Size = New System.Drawing.Size(128, 15)
        TipoEmissaoNFeCabLabel.TabIndex = 32
        TipoEmissaoNFeCabLabel.Text = "Tipo Emissao NFe Cab:"
        '
        'CDVerificadorNFeCabLabel
        '
        CDVerificadorNFeCabLabel.AutoSize = True
        CDVerificadorNFeCabLabel.Location = New System.Drawing.Point(23, 531)
        CDVerificadorNFeCabLabel.Name = "CDVerificadorNFeCabLabel"
        CDVerificadorNFeCabLabel.Size = New System.Drawing.Size(135, 15)
        CDVerificadorNFeCabLabel.TabIndex = 34
        CDVerificadorNFeCabLabel.Text = "CDVerificador NFe Cab:"
        '
        'TipoAmbienteNFeCabLabel
        '
        TipoAmbienteNFeCabLabel.AutoSize = True
        TipoAmbienteNFeCabLabel.Location = New System.Drawing.Point(23, 560)
        TipoAmbienteNFeCabLabel.Name = "TipoAmbienteNFeCabLabel"
        TipoAmbienteNFeCabLabel.Size = New System.Drawing.Size(140, 15)
        TipoAmbienteNFeCabLabel.TabIndex = 36
        TipoAmbienteNFeCabLabel.Text = "Tipo Ambiente NFe Cab:"
        '
        'FinalidadeNFeCabLabel
        '
        FinalidadeNFeCabLabel.AutoSize = True
        FinalidadeNFeCabLabel.Location = New System.Drawing.Point(23, 589)
        FinalidadeNFeCabLabel.Name = "FinalidadeNFeCabLabel"
        FinalidadeNFeCabLabel.Size = New System.Drawing.Size(113, 15)
        FinalidadeNFeCabLabel.TabIndex = 38
        FinalidadeNFeCabLabel.Text = "Finalidade NFe Cab:"
        '
        'IndConsFinalNFeCabLabel
        '
        IndConsFinalNFeCabLabel.AutoSize = True
        IndConsFinalNFeCabLabel.Location = New System.Drawing.Point(23, 618)
        IndConsFinalNFeCabLabel.Name = "IndConsFinalNFeCabLabel"
        IndConsFinalNFeCabLabel.Size = New System.Drawing.Size(133, 15)
        IndConsFinalNFeCabLabel.TabIndex = 40
        IndConsFinalNFeCabLabel.Text = "Ind Cons Final NFe Cab:"
        '
        'IndPresencaNFeCabLabel
        '
        IndPresencaNFeCabLabel.AutoSize = True
        IndPresencaNFeCabLabel.Location = New System.Drawing.Point(23, 647)
        IndPresencaNFeCabLabel.Name = "IndPresencaNFeCabLabel"
        IndPresencaNFeCabLabel.Size = New System.Drawing.Size(129, 15)
        IndPresencaNFeCabLabel.TabIndex = 42
        IndPresencaNFeCabLabel.Text = "Ind Presenca NFe Cab:"
        '
        'ProcEmissaoNFeCabLabel
        '
        ProcEmissaoNFeCabLabel.AutoSize = True
        ProcEmissaoNFeCabLabel.Location = New System.Drawing.Point(23, 676)
        ProcEmissaoNFeCabLabel.Name = "ProcEmissaoNFeCabLabel"
        ProcEmissaoNFeCabLabel.Size = New System.Drawing.Size(129, 15)
        ProcEmissaoNFeCabLabel.TabIndex = 44
        ProcEmissaoNFeCabLabel.Text = "Proc Emissao NFe Cab:"
        '
        'VersaoProcNFeCabLabel
        '
        VersaoProcNFeCabLabel.AutoSize = True
        VersaoProcNFeCabLabel.Location = New System.Drawing.Point(23, 705)
        VersaoProcNFeCabLabel.Name = "VersaoProcNFeCabLabel"
        VersaoProcNFeCabLabel.Size = New System.Drawing.Size(123, 15)
        VersaoProcNFeCabLabel.TabIndex = 46
        VersaoProcNFeCabLabel.Text = "Versao Proc NFe Cab:"
        '
        'ReferenciaNFeCabLabel
        '
        ReferenciaNFeCabLabel.AutoSize = True
        ReferenciaNFeCabLabel.Location = New System.Drawing.Point(23, 734)
        ReferenciaNFeCabLabel.Name = "ReferenciaNFeCabLabel"
        ReferenciaNFeCabLabel.Size = New System.Drawing.Size(119, 15)
        ReferenciaNFeCabLabel.TabIndex = 48
        ReferenciaNFeCabLabel.Text = "Referencia NFe Cab:"
        '
        'CNPJDestNFeCabLabel
        '
        CNPJDestNFeCabLabel.AutoSize = True
        CNPJDestNFeCabLabel.Location = New System.Drawing.Point(23, 763)
        CNPJDestNFeCabLabel.Name = "CNPJDestNFeCabLabel"
        CNPJDestNFeCabLabel.Size = New System.Drawing.Size(111, 15)
        CNPJDestNFeCabLabel.TabIndex = 50
        CNPJDestNFeCabLabel.Text = "CNPJDest NFe Cab:"
        '
        'NomeDestNFeCabLabel
        '
        NomeDestNFeCabLabel.AutoSize = True
        NomeDestNFeCabLabel.Location = New System.Drawing.Point(23, 792)
        NomeDestNFeCabLabel.Name = "NomeDestNFeCabLabel"
        NomeDestNFeCabLabel.Size = New System.Drawing.Size(121, 15)
        NomeDestNFeCabLabel.TabIndex = 52
        NomeDestNFeCabLabel.Text = "Nome Dest NFe Cab:"
        '
        'LogradouroDestNFeCabLabel
        '
        LogradouroDestNFeCabLabel.AutoSize = True
        LogradouroDestNFeCabLabel.Location = New System.Drawing.Point(23, 821)
        LogradouroDestNFeCabLabel.Name = "LogradouroDestNFeCabLabel"
        LogradouroDestNFeCabLabel.Size = New System.Drawing.Size(151, 15)
        LogradouroDestNFeCabLabel.TabIndex = 54
        LogradouroDestNFeCabLabel.Text = "Logradouro Dest NFe Cab:"
        '
        'ComplementoDestNFeCabLabel
        '
        ComplementoDestNFeCabLabel.AutoSize = True
        ComplementoDestNFeCabLabel.Location = New System.Drawing.Point(23, 850)
        ComplementoDestNFeCabLabel.Name = "ComplementoDestNFeCabLabel"
        ComplementoDestNFeCabLabel.Size = New System.Drawing.Size(166, 15)
        ComplementoDestNFeCabLabel.TabIndex = 56
        ComplementoDestNFeCabLabel.Text = "Complemento Dest NFe Cab:"
        '
        'BairroDestNFeCabLabel
        '
        BairroDestNFeCabLabel.AutoSize = True
        BairroDestNFeCabLabel.Location = New System.Drawing.Point(23, 879)
        BairroDestNFeCabLabel.Name = "BairroDestNFeCabLabel"
        BairroDestNFeCabLabel.Size = New System.Drawing.Size(121, 15)
        BairroDestNFeCabLabel.TabIndex = 58
        BairroDestNFeCabLabel.Text = "Bairro Dest NFe Cab:"
        '
        'CodMunDestNFeCabLabel
        '
        CodMunDestNFeCabLabel.AutoSize = True
        CodMunDestNFeCabLabel.Location = New System.Drawing.Point(23, 908)
        CodMunDestNFeCabLabel.Name = "CodMunDestNFeCabLabel"
        CodMunDestNFeCabLabel.Size = New System.Drawing.Size(136, 15)
        CodMunDestNFeCabLabel.TabIndex = 60
        CodMunDestNFeCabLabel.Text = "Cod Mun Dest NFe Cab:"
        '
        'MunicipioDestNFeCabLabel
        '
        MunicipioDestNFeCabLabel.AutoSize = True
        MunicipioDestNFeCabLabel.Location = New System.Drawing.Point(23, 937)
        MunicipioDestNFeCabLabel.Name = "MunicipioDestNFeCabLabel"
        MunicipioDestNFeCabLabel.Size = New System.Drawing.Size(141, 15)
        MunicipioDestNFeCabLabel.TabIndex = 62
        MunicipioDestNFeCabLabel.Text = "Municipio Dest NFe Cab:"
        '
        'UFDestNFeCabLabel
        '
        UFDestNFeCabLabel.AutoSize = True
        UFDestNFeCabLabel.Location = New System.Drawing.Point(23, 966)
        UFDestNFeCabLabel.Name = "UFDestNFeCabLabel"
        UFDestNFeCabLabel.Size = New System.Drawing.Size(99, 15)
        UFDestNFeCabLabel.TabIndex = 64
        UFDestNFeCabLabel.Text = "UFDest NFe Cab:"
        '
        'CepDestNFeCabLabel
        '
        CepDestNFeCabLabel.AutoSize = True
        CepDestNFeCabLabel.Location = New System.Drawing.Point(23, 995)
        CepDestNFeCabLabel.Name = "CepDestNFeCabLabel"
        CepDestNFeCabLabel.Size = New System.Drawing.Size(108, 15)
        CepDestNFeCabLabel.TabIndex = 66
        CepDestNFeCabLabel.Text = "Cep Dest NFe Cab:"
        '
        'CodPaisDestNFeCabLabel
        '
        CodPaisDestNFeCabLabel.AutoSize = True
        CodPaisDestNFeCabLabel.Location = New System.Drawing.Point(23, 1024)
        CodPaisDestNFeCabLabel.Name = "CodPaisDestNFeCabLabel"
        CodPaisDestNFeCabLabel.Size = New System.Drawing.Size(132, 15)
        CodPaisDestNFeCabLabel.TabIndex = 68
        CodPaisDestNFeCabLabel.Text = "Cod Pais Dest NFe Cab:"
        '
        'NomePaisDestNFeCabLabel
        '
        NomePaisDestNFeCabLabel.AutoSize = True
        NomePaisDestNFeCabLabel.Location = New System.Drawing.Point(23, 1053)
        NomePaisDestNFeCabLabel.Name = "NomePaisDestNFeCabLabel"
        NomePaisDestNFeCabLabel.Size = New System.Drawing.Size(145, 15)
        NomePaisDestNFeCabLabel.TabIndex = 70
        NomePaisDestNFeCabLabel.Text = "Nome Pais Dest NFe Cab:"
        '
        'FoneDestNFeCabLabel
        '
        FoneDestNFeCabLabel.AutoSize = True
        FoneDestNFeCabLabel.Location = New System.Drawing.Point(23, 1082)
        FoneDestNFeCabLabel.Name = "FoneDestNFeCabLabel"
        FoneDestNFeCabLabel.Size = New System.Drawing.Size(114, 15)
        FoneDestNFeCabLabel.TabIndex = 72
        FoneDestNFeCabLabel.Text = "Fone Dest NFe Cab:"
        '
        'IndInscEstadualDestNFeCabLabel
        '
        IndInscEstadualDestNFeCabLabel.AutoSize = True
        IndInscEstadualDestNFeCabLabel.Location = New System.Drawing.Point(23, 1111)
        IndInscEstadualDestNFeCabLabel.Name = "IndInscEstadualDestNFeCabLabel"
        IndInscEstadualDestNFeCabLabel.Size = New System.Drawing.Size(178, 15)
        IndInscEstadualDestNFeCabLabel.TabIndex = 74
        IndInscEstadualDestNFeCabLabel.Text = "Ind Insc Estadual Dest NFe Cab:"
        '
        'InscricaoEstadualSufDestNFeCabLabel
        '
        InscricaoEstadualSufDestNFeCabLabel.AutoSize = True
        InscricaoEstadualSufDestNFeCabLabel.Location = New System.Drawing.Point(23, 1140)
        InscricaoEstadualSufDestNFeCabLabel.Name = "InscricaoEstadualSufDestNFeCabLabel"
        InscricaoEstadualSufDestNFeCabLabel.Size = New System.Drawing.Size(206, 15)
        InscricaoEstadualSufDestNFeCabLabel.TabIndex = 76
        InscricaoEstadualSufDestNFeCabLabel.Text = "Inscricao Estadual Suf Dest NFe Cab:"
        '
        'EmailDestNFeCabLabel
        '
        EmailDestNFeCabLabel.AutoSize = True
        EmailDestNFeCabLabel.Location = New System.Drawing.Point(23, 1169)
        EmailDestNFeCabLabel.Name = "EmailDestNFeCabLabel"
        EmailDestNFeCabLabel.Size = New System.Drawing.Size(116, 15)
        EmailDestNFeCabLabel.TabIndex = 78
        EmailDestNFeCabLabel.Text = "Email Dest NFe Cab:"
        '
        'VBaseCalcNFeCabLabel
        '
        VBaseCalcNFeCabLabel.AutoSize = True
        VBaseCalcNFeCabLabel.Location = New System.Drawing.Point(23, 1198)
        VBaseCalcNFeCabLabel.Name = "VBaseCalcNFeCabLabel"
        VBaseCalcNFeCabLabel.Size = New System.Drawing.Size(119, 15)
        VBaseCalcNFeCabLabel.TabIndex = 80
        VBaseCalcNFeCabLabel.Text = "v Base Calc NFe Cab:"
        '
        'VICMSNFeCabLabel
        '
        VICMSNFeCabLabel.AutoSize = True
        VICMSNFeCabLabel.Location = New System.Drawing.Point(23, 1227)
        VICMSNFeCabLabel.Name = "VICMSNFeCabLabel"
        VICMSNFeCabLabel.Size = New System.Drawing.Size(94, 15)
        VICMSNFeCabLabel.TabIndex = 82
        VICMSNFeCabLabel.Text = "v ICMSNFe Cab:"
        '
        'VICMSDesonNFeCabLabel
        '
        VICMSDesonNFeCabLabel.AutoSize = True
        VICMSDesonNFeCabLabel.Location = New System.Drawing.Point(23, 1256)
        VICMSDesonNFeCabLabel.Name = "VICMSDesonNFeCabLabel"
        VICMSDesonNFeCabLabel.Size = New System.Drawing.Size(132, 15)
        VICMSDesonNFeCabLabel.TabIndex = 84
        VICMSDesonNFeCabLabel.Text = "v ICMSDeson NFe Cab:"
        '
        'VBCSTNFeCabLabel
        '
        VBCSTNFeCabLabel.AutoSize = True
        VBCSTNFeCabLabel.Location = New System.Drawing.Point(23, 1285)
        VBCSTNFeCabLabel.Name = "VBCSTNFeCabLabel"
        VBCSTNFeCabLabel.Size = New System.Drawing.Size(94, 15)
        VBCSTNFeCabLabel.TabIndex = 86
        VBCSTNFeCabLabel.Text = "v BCSTNFe Cab:"
        '
        'VSubsTribNFeCabLabel
        '
        VSubsTribNFeCabLabel.AutoSize = True
        VSubsTribNFeCabLabel.Location = New System.Drawing.Point(23, 1314)
        VSubsTribNFeCabLabel.Name = "VSubsTribNFeCabLabel"
        VSubsTribNFeCabLabel.Size = New System.Drawing.Size(118, 15)
        VSubsTribNFeCabLabel.TabIndex = 88
        VSubsTribNFeCabLabel.Text = "v Subs Trib NFe Cab:"
        '
        'VProdutosNFeCabLabel
        '
        VProdutosNFeCabLabel.AutoSize = True
        VProdutosNFeCabLabel.Location = New System.Drawing.Point(23, 1343)
        VProdutosNFeCabLabel.Name = "VProdutosNFeCabLabel"
        VProdutosNFeCabLabel.Size = New System.Drawing.Size(118, 15)
        VProdutosNFeCabLabel.TabIndex = 90
        VProdutosNFeCabLabel.Text = "v Produtos NFe Cab:"
        '
        'VFreteNFeCabLabel
        '
        VFreteNFeCabLabel.AutoSize = True
        VFreteNFeCabLabel.Location = New System.Drawing.Point(23, 1372)
        VFreteNFeCabLabel.Name = "VFreteNFeCabLabel"
        VFreteNFeCabLabel.Size = New System.Drawing.Size(98, 15)
        VFreteNFeCabLabel.TabIndex = 92
        VFreteNFeCabLabel.Text = "v Frete NFe Cab:"
        '
        'VSeguroNFeCabLabel
        '
        VSeguroNFeCabLabel.AutoSize = True
        VSeguroNFeCabLabel.Location = New System.Drawing.Point(23, 1401)
        VSeguroNFeCabLabel.Name = "VSeguroNFeCabLabel"
        VSeguroNFeCabLabel.Size = New System.Drawing.Size(108, 15)
        VSeguroNFeCabLabel.TabIndex = 94
        VSeguroNFeCabLabel.Text = "v Seguro NFe Cab:"
        '
        'VDescontoNFeCabLabel
        '
        VDescontoNFeCabLabel.AutoSize = True
        VDescontoNFeCabLabel.Location = New System.Drawing.Point(23, 1430)
        VDescontoNFeCabLabel.Name = "VDescontoNFeCabLabel"
        VDescontoNFeCabLabel.Size = New System.Drawing.Size(121, 15)
        VDescontoNFeCabLabel.TabIndex = 96
        VDescontoNFeCabLabel.Text = "v Desconto NFe Cab:"
        '
        'VIINFeCabLabel
        '
        VIINFeCabLabel.AutoSize = True
        VIINFeCabLabel.Location = New System.Drawing.Point(23, 1459)
        VIINFeCabLabel.Name = "VIINFeCabLabel"
        VIINFeCabLabel.Size = New System.Drawing.Size(73, 15)
        VIINFeCabLabel.TabIndex = 98
        VIINFeCabLabel.Text = "v IINFe Cab:"
        '
        'VIPINFeCabLabel
        '
        VIPINFeCabLabel.AutoSize = True
        VIPINFeCabLabel.Location = New System.Drawing.Point(23, 1488)
        VIPINFeCabLabel.Name = "VIPINFeCabLabel"
        VIPINFeCabLabel.Size = New System.Drawing.Size(80, 15)
        VIPINFeCabLabel.TabIndex = 100
        VIPINFeCabLabel.Text = "v IPINFe Cab:"
        '
        'VPISNFeCabLabel
        '
        VPISNFeCabLabel.AutoSize = True
        VPISNFeCabLabel.Location = New System.Drawing.Point(23, 1517)
        VPISNFeCabLabel.Name = "VPISNFeCabLabel"
        VPISNFeCabLabel.Size = New System.Drawing.Size(83, 15)
        VPISNFeCabLabel.TabIndex = 102
        VPISNFeCabLabel.Text = "v PISNFe Cab:"
        '
        'VConfinsNFeCabLabel
        '
        VConfinsNFeCabLabel.AutoSize = True
        VConfinsNFeCabLabel.Location = New System.Drawing.Point(23, 1546)
        VConfinsNFeCabLabel.Name = "VConfinsNFeCabLabel"
        VConfinsNFeCabLabel.Size = New System.Drawing.Size(109, 15)
        VConfinsNFeCabLabel.TabIndex = 104
        VConfinsNFeCabLabel.Text = "v Confins NFe Cab:"
        '
        'VOutroNFeCabLabel
        '
        VOutroNFeCabLabel.AutoSize = True
        VOutroNFeCabLabel.Location = New System.Drawing.Point(23, 1575)
        VOutroNFeCabLabel.Name = "VOutroNFeCabLabel"
        VOutroNFeCabLabel.Size = New System.Drawing.Size(101, 15)
        VOutroNFeCabLabel.TabIndex = 106
        VOutroNFeCabLabel.Text = "v Outro NFe Cab:"
        '
        'VNotaFiscalNFeCabLabel
        '
        VNotaFiscalNFeCabLabel.AutoSize = True
        VNotaFiscalNFeCabLabel.Location = New System.Drawing.Point(23, 1604)
        VNotaFiscalNFeCabLabel.Name = "VNotaFiscalNFeCabLabel"
        VNotaFiscalNFeCabLabel.Size = New System.Drawing.Size(127, 15)
        VNotaFiscalNFeCabLabel.TabIndex = 108
        VNotaFiscalNFeCabLabel.Text = "v Nota Fiscal NFe Cab:"
        '
        'VTotalTributosNFeCabLabel
        '
        VTotalTributosNFeCabLabel.AutoSize = True
        VTotalTributosNFeCabLabel.Location = New System.Drawing.Point(23, 1633)
        VTotalTributosNFeCabLabel.Name = "VTotalTributosNFeCabLabel"
        VTotalTributosNFeCabLabel.Size = New System.Drawing.Size(143, 15)
        VTotalTributosNFeCabLabel.TabIndex = 110
        VTotalTributosNFeCabLabel.Text = "v Total Tributos NFe Cab:"
        '
        'ModFreteTranspNFeCabLabel
        '
        ModFreteTranspNFeCabLabel.AutoSize = True
        ModFreteTranspNFeCabLabel.Location = New System.Drawing.Point(23, 1662)
        ModFreteTranspNFeCabLabel.Name = "ModFreteTranspNFeCabLabel"
        ModFreteTranspNFeCabLabel.Size = New System.Drawing.Size(155, 15)
        ModFreteTranspNFeCabLabel.TabIndex = 112
        ModFreteTranspNFeCabLabel.Text = "Mod Frete Transp NFe Cab:"
        '
        'CnpjTransportaNFeCabLabel
        '
        CnpjTransportaNFeCabLabel.AutoSize = True
        CnpjTransportaNFeCabLabel.Location = New System.Drawing.Point(23, 1691)
        CnpjTransportaNFeCabLabel.Name = "CnpjTransportaNFeCabLabel"
        CnpjTransportaNFeCabLabel.Size = New System.Drawing.Size(144, 15)
        CnpjTransportaNFeCabLabel.TabIndex = 114
        CnpjTransportaNFeCabLabel.Text = "Cnpj Transporta NFe Cab:"
        '
        'NomeTransportaNFeCabLabel
        '
        NomeTransportaNFeCabLabel.AutoSize = True
        NomeTransportaNFeCabLabel.Location = New System.Drawing.Point(23, 1720)
        NomeTransportaNFeCabLabel.Name = "NomeTransportaNFeCabLabel"
        NomeTransportaNFeCabLabel.Size = New System.Drawing.Size(154, 15)
        NomeTransportaNFeCabLabel.TabIndex = 116
        NomeTransportaNFeCabLabel.Text = "Nome Transporta NFe Cab:"
        '
        'InscEstadualTransportaNFeCabLabel
        '
        InscEstadualTransportaNFeCabLabel.AutoSize = True
        InscEstadualTransportaNFeCabLabel.Location = New System.Drawing.Point(23, 1749)
        InscEstadualTransportaNFeCabLabel.Name = "InscEstadualTransportaNFeCabLabel"
        InscEstadualTransportaNFeCabLabel.Size = New System.Drawing.Size(190, 15)
        InscEstadualTransportaNFeCabLabel.TabIndex = 118
        InscEstadualTransportaNFeCabLabel.Text = "Insc Estadual Transporta NFe Cab:"
        '
        'EnderecoTransportaNFeCabLabel
        '
        EnderecoTransportaNFeCabLabel.AutoSize = True
        EnderecoTransportaNFeCabLabel.Location = New System.Drawing.Point(23, 1778)
        EnderecoTransportaNFeCabLabel.Name = "EnderecoTransportaNFeCabLabel"
        EnderecoTransportaNFeCabLabel.Size = New System.Drawing.Size(172, 15)
        EnderecoTransportaNFeCabLabel.TabIndex = 120
        EnderecoTransportaNFeCabLabel.Text = "Endereco Transporta NFe Cab:"
        '
        'MunicipioTransportaNFeCabLabel
        '
        MunicipioTransportaNFeCabLabel.AutoSize = True
        MunicipioTransportaNFeCabLabel.Location = New System.Drawing.Point(23, 1807)
        MunicipioTransportaNFeCabLabel.Name = "MunicipioTransportaNFeCabLabel"
        MunicipioTransportaNFeCabLabel.Size = New System.Drawing.Size(174, 15)
        MunicipioTransportaNFeCabLabel.TabIndex = 122
        MunicipioTransportaNFeCabLabel.Text = "Municipio Transporta NFe Cab:"
        '
        'UFTransportaNFeCabLabel
        '
        UFTransportaNFeCabLabel.AutoSize = True
        UFTransportaNFeCabLabel.Location = New System.Drawing.Point(23, 1836)
        UFTransportaNFeCabLabel.Name = "UFTransportaNFeCabLabel"
        UFTransportaNFeCabLabel.Size = New System.Drawing.Size(132, 15)
        UFTransportaNFeCabLabel.TabIndex = 124
        UFTransportaNFeCabLabel.Text = "UFTransporta NFe Cab:"
        '
        'PlacaVeicNFeCabLabel
        '
        PlacaVeicNFeCabLabel.AutoSize = True
        PlacaVeicNFeCabLabel.Location = New System.Drawing.Point(23, 1865)
        PlacaVeicNFeCabLabel.Name = "PlacaVeicNFeCabLabel"
        PlacaVeicNFeCabLabel.Size = New System.Drawing.Size(112, 15)
        PlacaVeicNFeCabLabel.TabIndex = 126
        PlacaVeicNFeCabLabel.Text = "Placa Veic NFe Cab:"
        '
        'UFVeicNFeCabLabel
        '
        UFVeicNFeCabLabel.AutoSize = True
        UFVeicNFeCabLabel.Location = New System.Drawing.Point(23, 1894)
        UFVeicNFeCabLabel.Name = "UFVeicNFeCabLabel"
        UFVeicNFeCabLabel.Size = New System.Drawing.Size(96, 15)
        UFVeicNFeCabLabel.TabIndex = 128
        UFVeicNFeCabLabel.Text = "UFVeic NFe Cab:"
        '
        'RNTCVeicNFeCabLabel
        '
        RNTCVeicNFeCabLabel.AutoSize = True
        RNTCVeicNFeCabLabel.Location = New System.Drawing.Point(23, 1923)
        RNTCVeicNFeCabLabel.Name = "RNTCVeicNFeCabLabel"
        RNTCVeicNFeCabLabel.Size = New System.Drawing.Size(112, 15)
        RNTCVeicNFeCabLabel.TabIndex = 130
        RNTCVeicNFeCabLabel.Text = "RNTCVeic NFe Cab:"
        '
        'QVolumesVolNFeCabLabel
        '
        QVolumesVolNFeCabLabel.AutoSize = True
        QVolumesVolNFeCabLabel.Location = New System.Drawing.Point(23, 1952)
        QVolumesVolNFeCabLabel.Name = "QVolumesVolNFeCabLabel"
        QVolumesVolNFeCabLabel.Size = New System.Drawing.Size(135, 15)
        QVolumesVolNFeCabLabel.TabIndex = 132
        QVolumesVolNFeCabLabel.Text = "q Volumes Vol NFe Cab:"
        '
        'EspecieVolNFeCabLabel
        '
        EspecieVolNFeCabLabel.AutoSize = True
        EspecieVolNFeCabLabel.Location = New System.Drawing.Point(23, 1981)
        EspecieVolNFeCabLabel.Name = "EspecieVolNFeCabLabel"
        EspecieVolNFeCabLabel.Size = New System.Drawing.Size(119, 15)
        EspecieVolNFeCabLabel.TabIndex = 134
        EspecieVolNFeCabLabel.Text = "Especie Vol NFe Cab:"
        '
        'MarcaVolNFeCabLabel
        '
        MarcaVolNFeCabLabel.AutoSize = True
        MarcaVolNFeCabLabel.Location = New System.Drawing.Point(23, 2010)
        MarcaVolNFeCabLabel.Name = "MarcaVolNFeCabLabel"
        MarcaVolNFeCabLabel.Size = New System.Drawing.Size(112, 15)
        MarcaVolNFeCabLabel.TabIndex = 136
        MarcaVolNFeCabLabel.Text = "Marca Vol NFe Cab:"
        '
        'NVolumesVolNFeCabLabel
        '
        NVolumesVolNFeCabLabel.AutoSize = True
        NVolumesVolNFeCabLabel.Location = New System.Drawing.Point(23, 2039)
        NVolumesVolNFeCabLabel.Name = "NVolumesVolNFeCabLabel"
        NVolumesVolNFeCabLabel.Size = New System.Drawing.Size(135, 15)
        NVolumesVolNFeCabLabel.TabIndex = 138
        NVolumesVolNFeCabLabel.Text = "n Volumes Vol NFe Cab:"
        '
        'InfComplementarNFeCabLabel
        '
        InfComplementarNFeCabLabel.AutoSize = True
        InfComplementarNFeCabLabel.Location = New System.Drawing.Point(23, 2068)
        InfComplementarNFeCabLabel.Name = "InfComplementarNFeCabLabel"
        InfComplementarNFeCabLabel.Size = New System.Drawing.Size(160, 15)
        InfComplementarNFeCabLabel.TabIndex = 140
        InfComplementarNFeCabLabel.Text = "Inf Complementar NFe Cab:"
        '
        'InfAdicionalFiscalLabel
        '
        InfAdicionalFiscalLabel.AutoSize = True
        InfAdicionalFiscalLabel.Location = New System.Drawing.Point(23, 2097)
        InfAdicionalFiscalLabel.Name = "InfAdicionalFiscalLabel"
        InfAdicionalFiscalLabel.Size = New System.Drawing.Size(111, 15)
        InfAdicionalFiscalLabel.TabIndex = 142
        InfAdicionalFiscalLabel.Text = "Inf Adicional Fiscal:"
        '
        'PendenteNFeCabLabel
        '
        PendenteNFeCabLabel.AutoSize = True
        PendenteNFeCabLabel.Location = New System.Drawing.Point(23, 2129)
        PendenteNFeCabLabel.Name = "PendenteNFeCabLabel"
        PendenteNFeCabLabel.Size = New System.Drawing.Size(112, 15)
        PendenteNFeCabLabel.TabIndex = 144
        PendenteNFeCabLabel.Text = "Pendente NFe Cab:"
        '
        'SemRetornoNFeCabLabel
        '
        SemRetornoNFeCabLabel.AutoSize = True
        SemRetornoNFeCabLabel.Location = New System.Drawing.Point(23, 2159)
        SemRetornoNFeCabLabel.Name = "SemRetornoNFeCabLabel"
        SemRetornoNFeCabLabel.Size = New System.Drawing.Size(132, 15)
        SemRetornoNFeCabLabel.TabIndex = 146
        SemRetornoNFeCabLabel.Text = "Sem Retorno NFe Cab:"
        '
        'AutorizadaNFeCabLabel
        '
        AutorizadaNFeCabLabel.AutoSize = True
        AutorizadaNFeCabLabel.Location = New System.Drawing.Point(23, 2189)
        AutorizadaNFeCabLabel.Name = "AutorizadaNFeCabLabel"
        AutorizadaNFeCabLabel.Size = New System.Drawing.Size(118, 15)
        AutorizadaNFeCabLabel.TabIndex = 148
        AutorizadaNFeCabLabel.Text = "Autorizada NFe Cab:"
        '
        'DenegadaNFeCabLabel
        '
        DenegadaNFeCabLabel.AutoSize = True
        DenegadaNFeCabLabel.Location = New System.Drawing.Point(23, 2219)
        DenegadaNFeCabLabel.Name = "DenegadaNFeCabLabel"
        DenegadaNFeCabLabel.Size = New System.Drawing.Size(114, 15)
        DenegadaNFeCabLabel.TabIndex = 150
        DenegadaNFeCabLabel.Text = "Denegada NFe Cab:"
        '
        'RejeitadaNFeCabLabel
        '
        RejeitadaNFeCabLabel.AutoSize = True
        RejeitadaNFeCabLabel.Location = New System.Drawing.Point(23, 2249)
        RejeitadaNFeCabLabel.Name = "RejeitadaNFeCabLabel"
        RejeitadaNFeCabLabel.Size = New System.Drawing.Size(110, 15)
        RejeitadaNFeCabLabel.TabIndex = 152
        RejeitadaNFeCabLabel.Text = "Rejeitada NFe Cab:"
        '
        'CanceladaNFeCabLabel
        '
        CanceladaNFeCabLabel.AutoSize = True
        CanceladaNFeCabLabel.Location = New System.Drawing.Point(23, 2279)
        CanceladaNFeCabLabel.Name = "CanceladaNFeCabLabel"
        CanceladaNFeCabLabel.Size = New System.Drawing.Size(113, 15)
        CanceladaNFeCabLabel.TabIndex = 154
        CanceladaNFeCabLabel.Text = "Cancelada NFe Cab:"
        '
        'InultilizadaNFeCabLabel
        '
        InultilizadaNFeCabLabel.AutoSize = True
        InultilizadaNFeCabLabel.Location = New System.Drawing.Point(23, 2309)
        InultilizadaNFeCabLabel.Name = "InultilizadaNFeCabLabel"
        InultilizadaNFeCabLabel.Size = New System.Drawing.Size(118, 15)
        InultilizadaNFeCabLabel.TabIndex = 156
        InultilizadaNFeCabLabel.Text = "Inultilizada NFe Cab:"
        '
        'DataCanceladaNFeCabLabel
        '
        DataCanceladaNFeCabLabel.AutoSize = True
        DataCanceladaNFeCabLabel.Location = New System.Drawing.Point(23, 2336)
        DataCanceladaNFeCabLabel.Name = "DataCanceladaNFeCabLabel"
        DataCanceladaNFeCabLabel.Size = New System.Drawing.Size(142, 15)
        DataCanceladaNFeCabLabel.TabIndex = 158
        DataCanceladaNFeCabLabel.Text = "Data Cancelada NFe Cab:"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 110)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(352, 29)
        Me.TextBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "&Pesquisa"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 659)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 48
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.LabelEmpresa)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1008, 61)
        Me.Panel4.TabIndex = 47
        '
        'LabelEmpresa
        '
        Me.LabelEmpresa.AutoSize = True
        Me.LabelEmpresa.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEmpresa.ForeColor = System.Drawing.Color.Red
        Me.LabelEmpresa.Location = New System.Drawing.Point(205, 16)
        Me.LabelEmpresa.Name = "LabelEmpresa"
        Me.LabelEmpresa.Size = New System.Drawing.Size(152, 37)
        Me.LabelEmpresa.TabIndex = 5
        Me.LabelEmpresa.Text = "&Empresa"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 40)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "&Consulta NFe"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip1.TabIndex = 46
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
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SairToolStripMenuItem.Text = "&Sair"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(ControleNFeCabLabel)
        Me.Panel1.Controls.Add(Me.ControleNFeCabTextBox)
        Me.Panel1.Controls.Add(InfNFeVersaoNFeCabLabel)
        Me.Panel1.Controls.Add(Me.InfNFeVersaoNFeCabTextBox)
        Me.Panel1.Controls.Add(IdNFeCabLabel)
        Me.Panel1.Controls.Add(Me.IdNFeCabTextBox)
        Me.Panel1.Controls.Add(CodUfNFeCabLabel)
        Me.Panel1.Controls.Add(Me.CodUfNFeCabTextBox)
        Me.Panel1.Controls.Add(CodNfNFeCabLabel)
        Me.Panel1.Controls.Add(Me.CodNfNFeCabTextBox)
        Me.Panel1.Controls.Add(NatOperacNFeCabLabel)
        Me.Panel1.Controls.Add(Me.NatOperacNFeCabTextBox)
        Me.Panel1.Controls.Add(IndicadorPagNFeCabLabel)
        Me.Panel1.Controls.Add(Me.IndicadorPagNFeCabTextBox)
        Me.Panel1.Controls.Add(ModNFeCabLabel)
        Me.Panel1.Controls.Add(Me.ModNFeCabTextBox)
        Me.Panel1.Controls.Add(SerieNFeCabLabel)
        Me.Panel1.Controls.Add(Me.SerieNFeCabTextBox)
        Me.Panel1.Controls.Add(NumeroNFeCabLabel)
        Me.Panel1.Controls.Add(Me.NumeroNFeCabTextBox)
        Me.Panel1.Controls.Add(DhEmissaoNFeCabLabel)
        Me.Panel1.Controls.Add(Me.DhEmissaoNFeCabMaskedTextBox)
        Me.Panel1.Controls.Add(DhSaidaEntNFeCabLabel)
        Me.Panel1.Controls.Add(Me.DhSaidaEntNFeCabMaskedTextBox)
        Me.Panel1.Controls.Add(TpNFNfeCabLabel)
        Me.Panel1.Controls.Add(Me.TpNFNfeCabTextBox)
        Me.Panel1.Controls.Add(IdDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.IdDestNFeCabTextBox)
        Me.Panel1.Controls.Add(CodMunFGNFeCabLabel)
        Me.Panel1.Controls.Add(Me.CodMunFGNFeCabTextBox)
        Me.Panel1.Controls.Add(TipoImpressNFeCabLabel)
        Me.Panel1.Controls.Add(Me.TipoImpressNFeCabTextBox)
        Me.Panel1.Controls.Add(TipoEmissaoNFeCabLabel)
        Me.Panel1.Controls.Add(Me.TipoEmissaoNFeCabTextBox)
        Me.Panel1.Controls.Add(CDVerificadorNFeCabLabel)
        Me.Panel1.Controls.Add(Me.CDVerificadorNFeCabTextBox)
        Me.Panel1.Controls.Add(TipoAmbienteNFeCabLabel)
        Me.Panel1.Controls.Add(Me.TipoAmbienteNFeCabTextBox)
        Me.Panel1.Controls.Add(FinalidadeNFeCabLabel)
        Me.Panel1.Controls.Add(Me.FinalidadeNFeCabTextBox)
        Me.Panel1.Controls.Add(IndConsFinalNFeCabLabel)
        Me.Panel1.Controls.Add(Me.IndConsFinalNFeCabTextBox)
        Me.Panel1.Controls.Add(IndPresencaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.IndPresencaNFeCabTextBox)
        Me.Panel1.Controls.Add(ProcEmissaoNFeCabLabel)
        Me.Panel1.Controls.Add(Me.ProcEmissaoNFeCabTextBox)
        Me.Panel1.Controls.Add(VersaoProcNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VersaoProcNFeCabTextBox)
        Me.Panel1.Controls.Add(ReferenciaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.ReferenciaNFeCabTextBox)
        Me.Panel1.Controls.Add(CNPJDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.CNPJDestNFeCabTextBox)
        Me.Panel1.Controls.Add(NomeDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.NomeDestNFeCabTextBox)
        Me.Panel1.Controls.Add(LogradouroDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.LogradouroDestNFeCabTextBox)
        Me.Panel1.Controls.Add(ComplementoDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.ComplementoDestNFeCabTextBox)
        Me.Panel1.Controls.Add(BairroDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.BairroDestNFeCabTextBox)
        Me.Panel1.Controls.Add(CodMunDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.CodMunDestNFeCabTextBox)
        Me.Panel1.Controls.Add(MunicipioDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.MunicipioDestNFeCabTextBox)
        Me.Panel1.Controls.Add(UFDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.UFDestNFeCabTextBox)
        Me.Panel1.Controls.Add(CepDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.CepDestNFeCabTextBox)
        Me.Panel1.Controls.Add(CodPaisDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.CodPaisDestNFeCabTextBox)
        Me.Panel1.Controls.Add(NomePaisDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.NomePaisDestNFeCabTextBox)
        Me.Panel1.Controls.Add(FoneDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.FoneDestNFeCabTextBox)
        Me.Panel1.Controls.Add(IndInscEstadualDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.IndInscEstadualDestNFeCabTextBox)
        Me.Panel1.Controls.Add(InscricaoEstadualSufDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.InscricaoEstadualSufDestNFeCabTextBox)
        Me.Panel1.Controls.Add(EmailDestNFeCabLabel)
        Me.Panel1.Controls.Add(Me.EmailDestNFeCabTextBox)
        Me.Panel1.Controls.Add(VBaseCalcNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VBaseCalcNFeCabTextBox)
        Me.Panel1.Controls.Add(VICMSNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VICMSNFeCabTextBox)
        Me.Panel1.Controls.Add(VICMSDesonNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VICMSDesonNFeCabTextBox)
        Me.Panel1.Controls.Add(VBCSTNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VBCSTNFeCabTextBox)
        Me.Panel1.Controls.Add(VSubsTribNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VSubsTribNFeCabTextBox)
        Me.Panel1.Controls.Add(VProdutosNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VProdutosNFeCabTextBox)
        Me.Panel1.Controls.Add(VFreteNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VFreteNFeCabTextBox)
        Me.Panel1.Controls.Add(VSeguroNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VSeguroNFeCabTextBox)
        Me.Panel1.Controls.Add(VDescontoNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VDescontoNFeCabTextBox)
        Me.Panel1.Controls.Add(VIINFeCabLabel)
        Me.Panel1.Controls.Add(Me.VIINFeCabTextBox)
        Me.Panel1.Controls.Add(VIPINFeCabLabel)
        Me.Panel1.Controls.Add(Me.VIPINFeCabTextBox)
        Me.Panel1.Controls.Add(VPISNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VPISNFeCabTextBox)
        Me.Panel1.Controls.Add(VConfinsNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VConfinsNFeCabTextBox)
        Me.Panel1.Controls.Add(VOutroNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VOutroNFeCabTextBox)
        Me.Panel1.Controls.Add(VNotaFiscalNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VNotaFiscalNFeCabTextBox)
        Me.Panel1.Controls.Add(VTotalTributosNFeCabLabel)
        Me.Panel1.Controls.Add(Me.VTotalTributosNFeCabTextBox)
        Me.Panel1.Controls.Add(ModFreteTranspNFeCabLabel)
        Me.Panel1.Controls.Add(Me.ModFreteTranspNFeCabTextBox)
        Me.Panel1.Controls.Add(CnpjTransportaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.CnpjTransportaNFeCabTextBox)
        Me.Panel1.Controls.Add(NomeTransportaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.NomeTransportaNFeCabTextBox)
        Me.Panel1.Controls.Add(InscEstadualTransportaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.InscEstadualTransportaNFeCabTextBox)
        Me.Panel1.Controls.Add(EnderecoTransportaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.EnderecoTransportaNFeCabTextBox)
        Me.Panel1.Controls.Add(MunicipioTransportaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.MunicipioTransportaNFeCabTextBox)
        Me.Panel1.Controls.Add(UFTransportaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.UFTransportaNFeCabTextBox)
        Me.Panel1.Controls.Add(PlacaVeicNFeCabLabel)
        Me.Panel1.Controls.Add(Me.PlacaVeicNFeCabTextBox)
        Me.Panel1.Controls.Add(UFVeicNFeCabLabel)
        Me.Panel1.Controls.Add(Me.UFVeicNFeCabTextBox)
        Me.Panel1.Controls.Add(RNTCVeicNFeCabLabel)
        Me.Panel1.Controls.Add(Me.RNTCVeicNFeCabTextBox)
        Me.Panel1.Controls.Add(QVolumesVolNFeCabLabel)
        Me.Panel1.Controls.Add(Me.QVolumesVolNFeCabTextBox)
        Me.Panel1.Controls.Add(EspecieVolNFeCabLabel)
        Me.Panel1.Controls.Add(Me.EspecieVolNFeCabTextBox)
        Me.Panel1.Controls.Add(MarcaVolNFeCabLabel)
        Me.Panel1.Controls.Add(Me.MarcaVolNFeCabTextBox)
        Me.Panel1.Controls.Add(NVolumesVolNFeCabLabel)
        Me.Panel1.Controls.Add(Me.NVolumesVolNFeCabTextBox)
        Me.Panel1.Controls.Add(InfComplementarNFeCabLabel)
        Me.Panel1.Controls.Add(Me.InfComplementarNFeCabTextBox)
        Me.Panel1.Controls.Add(InfAdicionalFiscalLabel)
        Me.Panel1.Controls.Add(Me.InfAdicionalFiscalTextBox)
        Me.Panel1.Controls.Add(PendenteNFeCabLabel)
        Me.Panel1.Controls.Add(Me.PendenteNFeCabRadioButton)
        Me.Panel1.Controls.Add(SemRetornoNFeCabLabel)
        Me.Panel1.Controls.Add(Me.SemRetornoNFeCabRadioButton)
        Me.Panel1.Controls.Add(AutorizadaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.AutorizadaNFeCabRadioButton)
        Me.Panel1.Controls.Add(DenegadaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.DenegadaNFeCabRadioButton)
        Me.Panel1.Controls.Add(RejeitadaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.RejeitadaNFeCabRadioButton)
        Me.Panel1.Controls.Add(CanceladaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.CanceladaNFeCabRadioButton)
        Me.Panel1.Controls.Add(InultilizadaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.InultilizadaNFeCabRadioButton)
        Me.Panel1.Controls.Add(DataCanceladaNFeCabLabel)
        Me.Panel1.Controls.Add(Me.DataCanceladaNFeCabMaskedTextBox)
        Me.Panel1.Location = New System.Drawing.Point(100, 248)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 10)
        Me.Panel1.TabIndex = 49
        '
        'ControleNFeCabTextBox
        '
        Me.ControleNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "ControleNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ControleNFeCabTextBox.Location = New System.Drawing.Point(229, 35)
        Me.ControleNFeCabTextBox.Name = "ControleNFeCabTextBox"
        Me.ControleNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ControleNFeCabTextBox.TabIndex = 1
        '
        'Cabecalho_NFeBindingSource
        '
        Me.Cabecalho_NFeBindingSource.DataMember = "Cabecalho_NFe"
        Me.Cabecalho_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InfNFeVersaoNFeCabTextBox
        '
        Me.InfNFeVersaoNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "InfNFeVersaoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.InfNFeVersaoNFeCabTextBox.Location = New System.Drawing.Point(229, 64)
        Me.InfNFeVersaoNFeCabTextBox.Name = "InfNFeVersaoNFeCabTextBox"
        Me.InfNFeVersaoNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.InfNFeVersaoNFeCabTextBox.TabIndex = 3
        '
        'IdNFeCabTextBox
        '
        Me.IdNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "IdNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IdNFeCabTextBox.Location = New System.Drawing.Point(229, 93)
        Me.IdNFeCabTextBox.Name = "IdNFeCabTextBox"
        Me.IdNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.IdNFeCabTextBox.TabIndex = 5
        '
        'CodUfNFeCabTextBox
        '
        Me.CodUfNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "CodUfNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CodUfNFeCabTextBox.Location = New System.Drawing.Point(229, 122)
        Me.CodUfNFeCabTextBox.Name = "CodUfNFeCabTextBox"
        Me.CodUfNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodUfNFeCabTextBox.TabIndex = 7
        '
        'CodNfNFeCabTextBox
        '
        Me.CodNfNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "CodNfNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CodNfNFeCabTextBox.Location = New System.Drawing.Point(229, 151)
        Me.CodNfNFeCabTextBox.Name = "CodNfNFeCabTextBox"
        Me.CodNfNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodNfNFeCabTextBox.TabIndex = 9
        '
        'NatOperacNFeCabTextBox
        '
        Me.NatOperacNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "NatOperacNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NatOperacNFeCabTextBox.Location = New System.Drawing.Point(229, 180)
        Me.NatOperacNFeCabTextBox.Name = "NatOperacNFeCabTextBox"
        Me.NatOperacNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.NatOperacNFeCabTextBox.TabIndex = 11
        '
        'IndicadorPagNFeCabTextBox
        '
        Me.IndicadorPagNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "IndicadorPagNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IndicadorPagNFeCabTextBox.Location = New System.Drawing.Point(229, 209)
        Me.IndicadorPagNFeCabTextBox.Name = "IndicadorPagNFeCabTextBox"
        Me.IndicadorPagNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.IndicadorPagNFeCabTextBox.TabIndex = 13
        '
        'ModNFeCabTextBox
        '
        Me.ModNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "ModNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ModNFeCabTextBox.Location = New System.Drawing.Point(229, 238)
        Me.ModNFeCabTextBox.Name = "ModNFeCabTextBox"
        Me.ModNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ModNFeCabTextBox.TabIndex = 15
        '
        'SerieNFeCabTextBox
        '
        Me.SerieNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "SerieNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.SerieNFeCabTextBox.Location = New System.Drawing.Point(229, 267)
        Me.SerieNFeCabTextBox.Name = "SerieNFeCabTextBox"
        Me.SerieNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SerieNFeCabTextBox.TabIndex = 17
        '
        'NumeroNFeCabTextBox
        '
        Me.NumeroNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "NumeroNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NumeroNFeCabTextBox.Location = New System.Drawing.Point(229, 296)
        Me.NumeroNFeCabTextBox.Name = "NumeroNFeCabTextBox"
        Me.NumeroNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.NumeroNFeCabTextBox.TabIndex = 19
        '
        'DhEmissaoNFeCabMaskedTextBox
        '
        Me.DhEmissaoNFeCabMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "DhEmissaoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DhEmissaoNFeCabMaskedTextBox.Location = New System.Drawing.Point(229, 325)
        Me.DhEmissaoNFeCabMaskedTextBox.Name = "DhEmissaoNFeCabMaskedTextBox"
        Me.DhEmissaoNFeCabMaskedTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DhEmissaoNFeCabMaskedTextBox.TabIndex = 21
        '
        'DhSaidaEntNFeCabMaskedTextBox
        '
        Me.DhSaidaEntNFeCabMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "DhSaidaEntNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DhSaidaEntNFeCabMaskedTextBox.Location = New System.Drawing.Point(229, 354)
        Me.DhSaidaEntNFeCabMaskedTextBox.Name = "DhSaidaEntNFeCabMaskedTextBox"
        Me.DhSaidaEntNFeCabMaskedTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DhSaidaEntNFeCabMaskedTextBox.TabIndex = 23
        '
        'TpNFNfeCabTextBox
        '
        Me.TpNFNfeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "TpNFNfeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TpNFNfeCabTextBox.Location = New System.Drawing.Point(229, 383)
        Me.TpNFNfeCabTextBox.Name = "TpNFNfeCabTextBox"
        Me.TpNFNfeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.TpNFNfeCabTextBox.TabIndex = 25
        '
        'IdDestNFeCabTextBox
        '
        Me.IdDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "IdDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IdDestNFeCabTextBox.Location = New System.Drawing.Point(229, 412)
        Me.IdDestNFeCabTextBox.Name = "IdDestNFeCabTextBox"
        Me.IdDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.IdDestNFeCabTextBox.TabIndex = 27
        '
        'CodMunFGNFeCabTextBox
        '
        Me.CodMunFGNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "CodMunFGNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CodMunFGNFeCabTextBox.Location = New System.Drawing.Point(229, 441)
        Me.CodMunFGNFeCabTextBox.Name = "CodMunFGNFeCabTextBox"
        Me.CodMunFGNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodMunFGNFeCabTextBox.TabIndex = 29
        '
        'TipoImpressNFeCabTextBox
        '
        Me.TipoImpressNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "TipoImpressNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TipoImpressNFeCabTextBox.Location = New System.Drawing.Point(229, 470)
        Me.TipoImpressNFeCabTextBox.Name = "TipoImpressNFeCabTextBox"
        Me.TipoImpressNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.TipoImpressNFeCabTextBox.TabIndex = 31
        '
        'TipoEmissaoNFeCabTextBox
        '
        Me.TipoEmissaoNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "TipoEmissaoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TipoEmissaoNFeCabTextBox.Location = New System.Drawing.Point(229, 499)
        Me.TipoEmissaoNFeCabTextBox.Name = "TipoEmissaoNFeCabTextBox"
        Me.TipoEmissaoNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.TipoEmissaoNFeCabTextBox.TabIndex = 33
        '
        'CDVerificadorNFeCabTextBox
        '
        Me.CDVerificadorNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "CDVerificadorNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CDVerificadorNFeCabTextBox.Location = New System.Drawing.Point(229, 528)
        Me.CDVerificadorNFeCabTextBox.Name = "CDVerificadorNFeCabTextBox"
        Me.CDVerificadorNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CDVerificadorNFeCabTextBox.TabIndex = 35
        '
        'TipoAmbienteNFeCabTextBox
        '
        Me.TipoAmbienteNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "TipoAmbienteNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TipoAmbienteNFeCabTextBox.Location = New System.Drawing.Point(229, 557)
        Me.TipoAmbienteNFeCabTextBox.Name = "TipoAmbienteNFeCabTextBox"
        Me.TipoAmbienteNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.TipoAmbienteNFeCabTextBox.TabIndex = 37
        '
        'FinalidadeNFeCabTextBox
        '
        Me.FinalidadeNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "FinalidadeNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.FinalidadeNFeCabTextBox.Location = New System.Drawing.Point(229, 586)
        Me.FinalidadeNFeCabTextBox.Name = "FinalidadeNFeCabTextBox"
        Me.FinalidadeNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.FinalidadeNFeCabTextBox.TabIndex = 39
        '
        'IndConsFinalNFeCabTextBox
        '
        Me.IndConsFinalNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "IndConsFinalNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IndConsFinalNFeCabTextBox.Location = New System.Drawing.Point(229, 615)
        Me.IndConsFinalNFeCabTextBox.Name = "IndConsFinalNFeCabTextBox"
        Me.IndConsFinalNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.IndConsFinalNFeCabTextBox.TabIndex = 41
        '
        'IndPresencaNFeCabTextBox
        '
        Me.IndPresencaNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "IndPresencaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IndPresencaNFeCabTextBox.Location = New System.Drawing.Point(229, 644)
        Me.IndPresencaNFeCabTextBox.Name = "IndPresencaNFeCabTextBox"
        Me.IndPresencaNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.IndPresencaNFeCabTextBox.TabIndex = 43
        '
        'ProcEmissaoNFeCabTextBox
        '
        Me.ProcEmissaoNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "ProcEmissaoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ProcEmissaoNFeCabTextBox.Location = New System.Drawing.Point(229, 673)
        Me.ProcEmissaoNFeCabTextBox.Name = "ProcEmissaoNFeCabTextBox"
        Me.ProcEmissaoNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ProcEmissaoNFeCabTextBox.TabIndex = 45
        '
        'VersaoProcNFeCabTextBox
        '
        Me.VersaoProcNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "VersaoProcNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VersaoProcNFeCabTextBox.Location = New System.Drawing.Point(229, 702)
        Me.VersaoProcNFeCabTextBox.Name = "VersaoProcNFeCabTextBox"
        Me.VersaoProcNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VersaoProcNFeCabTextBox.TabIndex = 47
        '
        'ReferenciaNFeCabTextBox
        '
        Me.ReferenciaNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "ReferenciaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ReferenciaNFeCabTextBox.Location = New System.Drawing.Point(229, 731)
        Me.ReferenciaNFeCabTextBox.Name = "ReferenciaNFeCabTextBox"
        Me.ReferenciaNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ReferenciaNFeCabTextBox.TabIndex = 49
        '
        'CNPJDestNFeCabTextBox
        '
        Me.CNPJDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "CNPJDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CNPJDestNFeCabTextBox.Location = New System.Drawing.Point(229, 760)
        Me.CNPJDestNFeCabTextBox.Name = "CNPJDestNFeCabTextBox"
        Me.CNPJDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CNPJDestNFeCabTextBox.TabIndex = 51
        '
        'NomeDestNFeCabTextBox
        '
        Me.NomeDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "NomeDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NomeDestNFeCabTextBox.Location = New System.Drawing.Point(229, 789)
        Me.NomeDestNFeCabTextBox.Name = "NomeDestNFeCabTextBox"
        Me.NomeDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.NomeDestNFeCabTextBox.TabIndex = 53
        '
        'LogradouroDestNFeCabTextBox
        '
        Me.LogradouroDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "LogradouroDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.LogradouroDestNFeCabTextBox.Location = New System.Drawing.Point(229, 818)
        Me.LogradouroDestNFeCabTextBox.Name = "LogradouroDestNFeCabTextBox"
        Me.LogradouroDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.LogradouroDestNFeCabTextBox.TabIndex = 55
        '
        'ComplementoDestNFeCabTextBox
        '
        Me.ComplementoDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "ComplementoDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ComplementoDestNFeCabTextBox.Location = New System.Drawing.Point(229, 847)
        Me.ComplementoDestNFeCabTextBox.Name = "ComplementoDestNFeCabTextBox"
        Me.ComplementoDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ComplementoDestNFeCabTextBox.TabIndex = 57
        '
        'BairroDestNFeCabTextBox
        '
        Me.BairroDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "BairroDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.BairroDestNFeCabTextBox.Location = New System.Drawing.Point(229, 876)
        Me.BairroDestNFeCabTextBox.Name = "BairroDestNFeCabTextBox"
        Me.BairroDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.BairroDestNFeCabTextBox.TabIndex = 59
        '
        'CodMunDestNFeCabTextBox
        '
        Me.CodMunDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "CodMunDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CodMunDestNFeCabTextBox.Location = New System.Drawing.Point(229, 905)
        Me.CodMunDestNFeCabTextBox.Name = "CodMunDestNFeCabTextBox"
        Me.CodMunDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodMunDestNFeCabTextBox.TabIndex = 61
        '
        'MunicipioDestNFeCabTextBox
        '
        Me.MunicipioDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "MunicipioDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.MunicipioDestNFeCabTextBox.Location = New System.Drawing.Point(229, 934)
        Me.MunicipioDestNFeCabTextBox.Name = "MunicipioDestNFeCabTextBox"
        Me.MunicipioDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.MunicipioDestNFeCabTextBox.TabIndex = 63
        '
        'UFDestNFeCabTextBox
        '
        Me.UFDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "UFDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.UFDestNFeCabTextBox.Location = New System.Drawing.Point(229, 963)
        Me.UFDestNFeCabTextBox.Name = "UFDestNFeCabTextBox"
        Me.UFDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.UFDestNFeCabTextBox.TabIndex = 65
        '
        'CepDestNFeCabTextBox
        '
        Me.CepDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "CepDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CepDestNFeCabTextBox.Location = New System.Drawing.Point(229, 992)
        Me.CepDestNFeCabTextBox.Name = "CepDestNFeCabTextBox"
        Me.CepDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CepDestNFeCabTextBox.TabIndex = 67
        '
        'CodPaisDestNFeCabTextBox
        '
        Me.CodPaisDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "CodPaisDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CodPaisDestNFeCabTextBox.Location = New System.Drawing.Point(229, 1021)
        Me.CodPaisDestNFeCabTextBox.Name = "CodPaisDestNFeCabTextBox"
        Me.CodPaisDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodPaisDestNFeCabTextBox.TabIndex = 69
        '
        'NomePaisDestNFeCabTextBox
        '
        Me.NomePaisDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "NomePaisDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NomePaisDestNFeCabTextBox.Location = New System.Drawing.Point(229, 1050)
        Me.NomePaisDestNFeCabTextBox.Name = "NomePaisDestNFeCabTextBox"
        Me.NomePaisDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.NomePaisDestNFeCabTextBox.TabIndex = 71
        '
        'FoneDestNFeCabTextBox
        '
        Me.FoneDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "FoneDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.FoneDestNFeCabTextBox.Location = New System.Drawing.Point(229, 1079)
        Me.FoneDestNFeCabTextBox.Name = "FoneDestNFeCabTextBox"
        Me.FoneDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.FoneDestNFeCabTextBox.TabIndex = 73
        '
        'IndInscEstadualDestNFeCabTextBox
        '
        Me.IndInscEstadualDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "IndInscEstadualDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IndInscEstadualDestNFeCabTextBox.Location = New System.Drawing.Point(229, 1108)
        Me.IndInscEstadualDestNFeCabTextBox.Name = "IndInscEstadualDestNFeCabTextBox"
        Me.IndInscEstadualDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.IndInscEstadualDestNFeCabTextBox.TabIndex = 75
        '
        'InscricaoEstadualSufDestNFeCabTextBox
        '
        Me.InscricaoEstadualSufDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "InscricaoEstadualSufDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.InscricaoEstadualSufDestNFeCabTextBox.Location = New System.Drawing.Point(229, 1137)
        Me.InscricaoEstadualSufDestNFeCabTextBox.Name = "InscricaoEstadualSufDestNFeCabTextBox"
        Me.InscricaoEstadualSufDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.InscricaoEstadualSufDestNFeCabTextBox.TabIndex = 77
        '
        'EmailDestNFeCabTextBox
        '
        Me.EmailDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "EmailDestNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.EmailDestNFeCabTextBox.Location = New System.Drawing.Point(229, 1166)
        Me.EmailDestNFeCabTextBox.Name = "EmailDestNFeCabTextBox"
        Me.EmailDestNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.EmailDestNFeCabTextBox.TabIndex = 79
        '
        'VBaseCalcNFeCabTextBox
        '
        Me.VBaseCalcNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vBaseCalcNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBaseCalcNFeCabTextBox.Location = New System.Drawing.Point(229, 1195)
        Me.VBaseCalcNFeCabTextBox.Name = "VBaseCalcNFeCabTextBox"
        Me.VBaseCalcNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VBaseCalcNFeCabTextBox.TabIndex = 81
        '
        'VICMSNFeCabTextBox
        '
        Me.VICMSNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vICMSNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VICMSNFeCabTextBox.Location = New System.Drawing.Point(229, 1224)
        Me.VICMSNFeCabTextBox.Name = "VICMSNFeCabTextBox"
        Me.VICMSNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VICMSNFeCabTextBox.TabIndex = 83
        '
        'VICMSDesonNFeCabTextBox
        '
        Me.VICMSDesonNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vICMSDesonNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VICMSDesonNFeCabTextBox.Location = New System.Drawing.Point(229, 1253)
        Me.VICMSDesonNFeCabTextBox.Name = "VICMSDesonNFeCabTextBox"
        Me.VICMSDesonNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VICMSDesonNFeCabTextBox.TabIndex = 85
        '
        'VBCSTNFeCabTextBox
        '
        Me.VBCSTNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vBCSTNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBCSTNFeCabTextBox.Location = New System.Drawing.Point(229, 1282)
        Me.VBCSTNFeCabTextBox.Name = "VBCSTNFeCabTextBox"
        Me.VBCSTNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VBCSTNFeCabTextBox.TabIndex = 87
        '
        'VSubsTribNFeCabTextBox
        '
        Me.VSubsTribNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vSubsTribNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VSubsTribNFeCabTextBox.Location = New System.Drawing.Point(229, 1311)
        Me.VSubsTribNFeCabTextBox.Name = "VSubsTribNFeCabTextBox"
        Me.VSubsTribNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VSubsTribNFeCabTextBox.TabIndex = 89
        '
        'VProdutosNFeCabTextBox
        '
        Me.VProdutosNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vProdutosNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VProdutosNFeCabTextBox.Location = New System.Drawing.Point(229, 1340)
        Me.VProdutosNFeCabTextBox.Name = "VProdutosNFeCabTextBox"
        Me.VProdutosNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VProdutosNFeCabTextBox.TabIndex = 91
        '
        'VFreteNFeCabTextBox
        '
        Me.VFreteNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vFreteNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VFreteNFeCabTextBox.Location = New System.Drawing.Point(229, 1369)
        Me.VFreteNFeCabTextBox.Name = "VFreteNFeCabTextBox"
        Me.VFreteNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VFreteNFeCabTextBox.TabIndex = 93
        '
        'VSeguroNFeCabTextBox
        '
        Me.VSeguroNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vSeguroNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VSeguroNFeCabTextBox.Location = New System.Drawing.Point(229, 1398)
        Me.VSeguroNFeCabTextBox.Name = "VSeguroNFeCabTextBox"
        Me.VSeguroNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VSeguroNFeCabTextBox.TabIndex = 95
        '
        'VDescontoNFeCabTextBox
        '
        Me.VDescontoNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vDescontoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VDescontoNFeCabTextBox.Location = New System.Drawing.Point(229, 1427)
        Me.VDescontoNFeCabTextBox.Name = "VDescontoNFeCabTextBox"
        Me.VDescontoNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VDescontoNFeCabTextBox.TabIndex = 97
        '
        'VIINFeCabTextBox
        '
        Me.VIINFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vIINFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VIINFeCabTextBox.Location = New System.Drawing.Point(229, 1456)
        Me.VIINFeCabTextBox.Name = "VIINFeCabTextBox"
        Me.VIINFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VIINFeCabTextBox.TabIndex = 99
        '
        'VIPINFeCabTextBox
        '
        Me.VIPINFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vIPINFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VIPINFeCabTextBox.Location = New System.Drawing.Point(229, 1485)
        Me.VIPINFeCabTextBox.Name = "VIPINFeCabTextBox"
        Me.VIPINFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VIPINFeCabTextBox.TabIndex = 101
        '
        'VPISNFeCabTextBox
        '
        Me.VPISNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vPISNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VPISNFeCabTextBox.Location = New System.Drawing.Point(229, 1514)
        Me.VPISNFeCabTextBox.Name = "VPISNFeCabTextBox"
        Me.VPISNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VPISNFeCabTextBox.TabIndex = 103
        '
        'VConfinsNFeCabTextBox
        '
        Me.VConfinsNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vConfinsNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VConfinsNFeCabTextBox.Location = New System.Drawing.Point(229, 1543)
        Me.VConfinsNFeCabTextBox.Name = "VConfinsNFeCabTextBox"
        Me.VConfinsNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VConfinsNFeCabTextBox.TabIndex = 105
        '
        'VOutroNFeCabTextBox
        '
        Me.VOutroNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vOutroNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VOutroNFeCabTextBox.Location = New System.Drawing.Point(229, 1572)
        Me.VOutroNFeCabTextBox.Name = "VOutroNFeCabTextBox"
        Me.VOutroNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VOutroNFeCabTextBox.TabIndex = 107
        '
        'VNotaFiscalNFeCabTextBox
        '
        Me.VNotaFiscalNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vNotaFiscalNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VNotaFiscalNFeCabTextBox.Location = New System.Drawing.Point(229, 1601)
        Me.VNotaFiscalNFeCabTextBox.Name = "VNotaFiscalNFeCabTextBox"
        Me.VNotaFiscalNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VNotaFiscalNFeCabTextBox.TabIndex = 109
        '
        'VTotalTributosNFeCabTextBox
        '
        Me.VTotalTributosNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "vTotalTributosNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VTotalTributosNFeCabTextBox.Location = New System.Drawing.Point(229, 1630)
        Me.VTotalTributosNFeCabTextBox.Name = "VTotalTributosNFeCabTextBox"
        Me.VTotalTributosNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.VTotalTributosNFeCabTextBox.TabIndex = 111
        '
        'ModFreteTranspNFeCabTextBox
        '
        Me.ModFreteTranspNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "ModFreteTranspNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ModFreteTranspNFeCabTextBox.Location = New System.Drawing.Point(229, 1659)
        Me.ModFreteTranspNFeCabTextBox.Name = "ModFreteTranspNFeCabTextBox"
        Me.ModFreteTranspNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ModFreteTranspNFeCabTextBox.TabIndex = 113
        '
        'CnpjTransportaNFeCabTextBox
        '
        Me.CnpjTransportaNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "CnpjTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CnpjTransportaNFeCabTextBox.Location = New System.Drawing.Point(229, 1688)
        Me.CnpjTransportaNFeCabTextBox.Name = "CnpjTransportaNFeCabTextBox"
        Me.CnpjTransportaNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CnpjTransportaNFeCabTextBox.TabIndex = 115
        '
        'NomeTransportaNFeCabTextBox
        '
        Me.NomeTransportaNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "NomeTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NomeTransportaNFeCabTextBox.Location = New System.Drawing.Point(229, 1717)
        Me.NomeTransportaNFeCabTextBox.Name = "NomeTransportaNFeCabTextBox"
        Me.NomeTransportaNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.NomeTransportaNFeCabTextBox.TabIndex = 117
        '
        'InscEstadualTransportaNFeCabTextBox
        '
        Me.InscEstadualTransportaNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "InscEstadualTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.InscEstadualTransportaNFeCabTextBox.Location = New System.Drawing.Point(229, 1746)
        Me.InscEstadualTransportaNFeCabTextBox.Name = "InscEstadualTransportaNFeCabTextBox"
        Me.InscEstadualTransportaNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.InscEstadualTransportaNFeCabTextBox.TabIndex = 119
        '
        'EnderecoTransportaNFeCabTextBox
        '
        Me.EnderecoTransportaNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "EnderecoTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.EnderecoTransportaNFeCabTextBox.Location = New System.Drawing.Point(229, 1775)
        Me.EnderecoTransportaNFeCabTextBox.Name = "EnderecoTransportaNFeCabTextBox"
        Me.EnderecoTransportaNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.EnderecoTransportaNFeCabTextBox.TabIndex = 121
        '
        'MunicipioTransportaNFeCabTextBox
        '
        Me.MunicipioTransportaNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "MunicipioTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.MunicipioTransportaNFeCabTextBox.Location = New System.Drawing.Point(229, 1804)
        Me.MunicipioTransportaNFeCabTextBox.Name = "MunicipioTransportaNFeCabTextBox"
        Me.MunicipioTransportaNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.MunicipioTransportaNFeCabTextBox.TabIndex = 123
        '
        'UFTransportaNFeCabTextBox
        '
        Me.UFTransportaNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "UFTransportaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.UFTransportaNFeCabTextBox.Location = New System.Drawing.Point(229, 1833)
        Me.UFTransportaNFeCabTextBox.Name = "UFTransportaNFeCabTextBox"
        Me.UFTransportaNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.UFTransportaNFeCabTextBox.TabIndex = 125
        '
        'PlacaVeicNFeCabTextBox
        '
        Me.PlacaVeicNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "PlacaVeicNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PlacaVeicNFeCabTextBox.Location = New System.Drawing.Point(229, 1862)
        Me.PlacaVeicNFeCabTextBox.Name = "PlacaVeicNFeCabTextBox"
        Me.PlacaVeicNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PlacaVeicNFeCabTextBox.TabIndex = 127
        '
        'UFVeicNFeCabTextBox
        '
        Me.UFVeicNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "UFVeicNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.UFVeicNFeCabTextBox.Location = New System.Drawing.Point(229, 1891)
        Me.UFVeicNFeCabTextBox.Name = "UFVeicNFeCabTextBox"
        Me.UFVeicNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.UFVeicNFeCabTextBox.TabIndex = 129
        '
        'RNTCVeicNFeCabTextBox
        '
        Me.RNTCVeicNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "RNTCVeicNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.RNTCVeicNFeCabTextBox.Location = New System.Drawing.Point(229, 1920)
        Me.RNTCVeicNFeCabTextBox.Name = "RNTCVeicNFeCabTextBox"
        Me.RNTCVeicNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.RNTCVeicNFeCabTextBox.TabIndex = 131
        '
        'QVolumesVolNFeCabTextBox
        '
        Me.QVolumesVolNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "qVolumesVolNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.QVolumesVolNFeCabTextBox.Location = New System.Drawing.Point(229, 1949)
        Me.QVolumesVolNFeCabTextBox.Name = "QVolumesVolNFeCabTextBox"
        Me.QVolumesVolNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.QVolumesVolNFeCabTextBox.TabIndex = 133
        '
        'EspecieVolNFeCabTextBox
        '
        Me.EspecieVolNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "EspecieVolNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.EspecieVolNFeCabTextBox.Location = New System.Drawing.Point(229, 1978)
        Me.EspecieVolNFeCabTextBox.Name = "EspecieVolNFeCabTextBox"
        Me.EspecieVolNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.EspecieVolNFeCabTextBox.TabIndex = 135
        '
        'MarcaVolNFeCabTextBox
        '
        Me.MarcaVolNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "MarcaVolNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.MarcaVolNFeCabTextBox.Location = New System.Drawing.Point(229, 2007)
        Me.MarcaVolNFeCabTextBox.Name = "MarcaVolNFeCabTextBox"
        Me.MarcaVolNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.MarcaVolNFeCabTextBox.TabIndex = 137
        '
        'NVolumesVolNFeCabTextBox
        '
        Me.NVolumesVolNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "nVolumesVolNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NVolumesVolNFeCabTextBox.Location = New System.Drawing.Point(229, 2036)
        Me.NVolumesVolNFeCabTextBox.Name = "NVolumesVolNFeCabTextBox"
        Me.NVolumesVolNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.NVolumesVolNFeCabTextBox.TabIndex = 139
        '
        'InfComplementarNFeCabTextBox
        '
        Me.InfComplementarNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "InfComplementarNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.InfComplementarNFeCabTextBox.Location = New System.Drawing.Point(229, 2065)
        Me.InfComplementarNFeCabTextBox.Name = "InfComplementarNFeCabTextBox"
        Me.InfComplementarNFeCabTextBox.Size = New System.Drawing.Size(104, 23)
        Me.InfComplementarNFeCabTextBox.TabIndex = 141
        '
        'InfAdicionalFiscalTextBox
        '
        Me.InfAdicionalFiscalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "InfAdicionalFiscal", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.InfAdicionalFiscalTextBox.Location = New System.Drawing.Point(229, 2094)
        Me.InfAdicionalFiscalTextBox.Name = "InfAdicionalFiscalTextBox"
        Me.InfAdicionalFiscalTextBox.Size = New System.Drawing.Size(104, 23)
        Me.InfAdicionalFiscalTextBox.TabIndex = 143
        '
        'PendenteNFeCabRadioButton
        '
        Me.PendenteNFeCabRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Cabecalho_NFeBindingSource, "PendenteNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.PendenteNFeCabRadioButton.Location = New System.Drawing.Point(229, 2123)
        Me.PendenteNFeCabRadioButton.Name = "PendenteNFeCabRadioButton"
        Me.PendenteNFeCabRadioButton.Size = New System.Drawing.Size(104, 24)
        Me.PendenteNFeCabRadioButton.TabIndex = 145
        Me.PendenteNFeCabRadioButton.TabStop = True
        Me.PendenteNFeCabRadioButton.Text = "RadioButton1"
        Me.PendenteNFeCabRadioButton.UseVisualStyleBackColor = True
        '
        'SemRetornoNFeCabRadioButton
        '
        Me.SemRetornoNFeCabRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Cabecalho_NFeBindingSource, "SemRetornoNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.SemRetornoNFeCabRadioButton.Location = New System.Drawing.Point(229, 2153)
        Me.SemRetornoNFeCabRadioButton.Name = "SemRetornoNFeCabRadioButton"
        Me.SemRetornoNFeCabRadioButton.Size = New System.Drawing.Size(104, 24)
        Me.SemRetornoNFeCabRadioButton.TabIndex = 147
        Me.SemRetornoNFeCabRadioButton.TabStop = True
        Me.SemRetornoNFeCabRadioButton.Text = "RadioButton1"
        Me.SemRetornoNFeCabRadioButton.UseVisualStyleBackColor = True
        '
        'AutorizadaNFeCabRadioButton
        '
        Me.AutorizadaNFeCabRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Cabecalho_NFeBindingSource, "AutorizadaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.AutorizadaNFeCabRadioButton.Location = New System.Drawing.Point(229, 2183)
        Me.AutorizadaNFeCabRadioButton.Name = "AutorizadaNFeCabRadioButton"
        Me.AutorizadaNFeCabRadioButton.Size = New System.Drawing.Size(104, 24)
        Me.AutorizadaNFeCabRadioButton.TabIndex = 149
        Me.AutorizadaNFeCabRadioButton.TabStop = True
        Me.AutorizadaNFeCabRadioButton.Text = "RadioButton1"
        Me.AutorizadaNFeCabRadioButton.UseVisualStyleBackColor = True
        '
        'DenegadaNFeCabRadioButton
        '
        Me.DenegadaNFeCabRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Cabecalho_NFeBindingSource, "DenegadaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.DenegadaNFeCabRadioButton.Location = New System.Drawing.Point(229, 2213)
        Me.DenegadaNFeCabRadioButton.Name = "DenegadaNFeCabRadioButton"
        Me.DenegadaNFeCabRadioButton.Size = New System.Drawing.Size(104, 24)
        Me.DenegadaNFeCabRadioButton.TabIndex = 151
        Me.DenegadaNFeCabRadioButton.TabStop = True
        Me.DenegadaNFeCabRadioButton.Text = "RadioButton1"
        Me.DenegadaNFeCabRadioButton.UseVisualStyleBackColor = True
        '
        'RejeitadaNFeCabRadioButton
        '
        Me.RejeitadaNFeCabRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Cabecalho_NFeBindingSource, "RejeitadaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RejeitadaNFeCabRadioButton.Location = New System.Drawing.Point(229, 2243)
        Me.RejeitadaNFeCabRadioButton.Name = "RejeitadaNFeCabRadioButton"
        Me.RejeitadaNFeCabRadioButton.Size = New System.Drawing.Size(104, 24)
        Me.RejeitadaNFeCabRadioButton.TabIndex = 153
        Me.RejeitadaNFeCabRadioButton.TabStop = True
        Me.RejeitadaNFeCabRadioButton.Text = "RadioButton1"
        Me.RejeitadaNFeCabRadioButton.UseVisualStyleBackColor = True
        '
        'CanceladaNFeCabRadioButton
        '
        Me.CanceladaNFeCabRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Cabecalho_NFeBindingSource, "CanceladaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CanceladaNFeCabRadioButton.Location = New System.Drawing.Point(229, 2273)
        Me.CanceladaNFeCabRadioButton.Name = "CanceladaNFeCabRadioButton"
        Me.CanceladaNFeCabRadioButton.Size = New System.Drawing.Size(104, 24)
        Me.CanceladaNFeCabRadioButton.TabIndex = 155
        Me.CanceladaNFeCabRadioButton.TabStop = True
        Me.CanceladaNFeCabRadioButton.Text = "RadioButton1"
        Me.CanceladaNFeCabRadioButton.UseVisualStyleBackColor = True
        '
        'InultilizadaNFeCabRadioButton
        '
        Me.InultilizadaNFeCabRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Cabecalho_NFeBindingSource, "InultilizadaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.InultilizadaNFeCabRadioButton.Location = New System.Drawing.Point(229, 2303)
        Me.InultilizadaNFeCabRadioButton.Name = "InultilizadaNFeCabRadioButton"
        Me.InultilizadaNFeCabRadioButton.Size = New System.Drawing.Size(104, 24)
        Me.InultilizadaNFeCabRadioButton.TabIndex = 157
        Me.InultilizadaNFeCabRadioButton.TabStop = True
        Me.InultilizadaNFeCabRadioButton.Text = "RadioButton1"
        Me.InultilizadaNFeCabRadioButton.UseVisualStyleBackColor = True
        '
        'DataCanceladaNFeCabMaskedTextBox
        '
        Me.DataCanceladaNFeCabMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "DataCanceladaNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DataCanceladaNFeCabMaskedTextBox.Location = New System.Drawing.Point(229, 2333)
        Me.DataCanceladaNFeCabMaskedTextBox.Name = "DataCanceladaNFeCabMaskedTextBox"
        Me.DataCanceladaNFeCabMaskedTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DataCanceladaNFeCabMaskedTextBox.TabIndex = 159
        '
        'Cabecalho_NFeDataGridView
        '
        Me.Cabecalho_NFeDataGridView.AllowUserToAddRows = False
        Me.Cabecalho_NFeDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cabecalho_NFeDataGridView.AutoGenerateColumns = False
        Me.Cabecalho_NFeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.Cabecalho_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Cabecalho_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn55, Me.PendenteNFeCab, Me.AutorizadaNFeCab, Me.DenegadaNFeCab, Me.RejeitadaNFeCab, Me.CanceladaNFeCab, Me.InultilizadaNFeCab, Me.TipoAmbienteNFeCab, Me.NomeEmitNFeCab, Me.ControleEmitNFeCab})
        Me.Cabecalho_NFeDataGridView.DataSource = Me.Cabecalho_NFeBindingSource
        Me.Cabecalho_NFeDataGridView.Location = New System.Drawing.Point(3, 145)
        Me.Cabecalho_NFeDataGridView.Name = "Cabecalho_NFeDataGridView"
        Me.Cabecalho_NFeDataGridView.ReadOnly = True
        Me.Cabecalho_NFeDataGridView.Size = New System.Drawing.Size(1005, 327)
        Me.Cabecalho_NFeDataGridView.TabIndex = 49
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleNFeCab"
        Me.DataGridViewTextBoxColumn1.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ModNFeCab"
        Me.DataGridViewTextBoxColumn8.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Modelo"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SerieNFeCab"
        Me.DataGridViewTextBoxColumn9.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Série"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 60
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "NumeroNFeCab"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Número NFe"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DhEmissaoNFeCab"
        Me.DataGridViewTextBoxColumn11.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn11.HeaderText = "Emissão"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "NomeDestNFeCab"
        Me.DataGridViewTextBoxColumn27.FillWeight = 400.0!
        Me.DataGridViewTextBoxColumn27.HeaderText = "Destinatário"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 400
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "vProdutosNFeCab"
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn46.HeaderText = "Valor Produtos"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "vNotaFiscalNFeCab"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn55.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn55.HeaderText = "Valor Nota"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'PendenteNFeCab
        '
        Me.PendenteNFeCab.DataPropertyName = "PendenteNFeCab"
        Me.PendenteNFeCab.HeaderText = "Pendente"
        Me.PendenteNFeCab.Name = "PendenteNFeCab"
        Me.PendenteNFeCab.ReadOnly = True
        '
        'AutorizadaNFeCab
        '
        Me.AutorizadaNFeCab.DataPropertyName = "AutorizadaNFeCab"
        Me.AutorizadaNFeCab.HeaderText = "Autorizada"
        Me.AutorizadaNFeCab.Name = "AutorizadaNFeCab"
        Me.AutorizadaNFeCab.ReadOnly = True
        '
        'DenegadaNFeCab
        '
        Me.DenegadaNFeCab.DataPropertyName = "DenegadaNFeCab"
        Me.DenegadaNFeCab.HeaderText = "Denegada"
        Me.DenegadaNFeCab.Name = "DenegadaNFeCab"
        Me.DenegadaNFeCab.ReadOnly = True
        '
        'RejeitadaNFeCab
        '
        Me.RejeitadaNFeCab.DataPropertyName = "RejeitadaNFeCab"
        Me.RejeitadaNFeCab.HeaderText = "Rejeitada"
        Me.RejeitadaNFeCab.Name = "RejeitadaNFeCab"
        Me.RejeitadaNFeCab.ReadOnly = True
        '
        'CanceladaNFeCab
        '
        Me.CanceladaNFeCab.DataPropertyName = "CanceladaNFeCab"
        Me.CanceladaNFeCab.HeaderText = "Cancelada"
        Me.CanceladaNFeCab.Name = "CanceladaNFeCab"
        Me.CanceladaNFeCab.ReadOnly = True
        '
        'InultilizadaNFeCab
        '
        Me.InultilizadaNFeCab.DataPropertyName = "InultilizadaNFeCab"
        Me.InultilizadaNFeCab.HeaderText = "Inultilizada"
        Me.InultilizadaNFeCab.Name = "InultilizadaNFeCab"
        Me.InultilizadaNFeCab.ReadOnly = True
        '
        'TipoAmbienteNFeCab
        '
        Me.TipoAmbienteNFeCab.DataPropertyName = "TipoAmbienteNFeCab"
        Me.TipoAmbienteNFeCab.HeaderText = "Tipo Ambiente"
        Me.TipoAmbienteNFeCab.Name = "TipoAmbienteNFeCab"
        Me.TipoAmbienteNFeCab.ReadOnly = True
        '
        'NomeEmitNFeCab
        '
        Me.NomeEmitNFeCab.DataPropertyName = "NomeEmitNFeCab"
        Me.NomeEmitNFeCab.FillWeight = 300.0!
        Me.NomeEmitNFeCab.HeaderText = "Nome Emitente"
        Me.NomeEmitNFeCab.Name = "NomeEmitNFeCab"
        Me.NomeEmitNFeCab.ReadOnly = True
        Me.NomeEmitNFeCab.Width = 300
        '
        'ControleEmitNFeCab
        '
        Me.ControleEmitNFeCab.DataPropertyName = "ControleEmitNFeCab"
        Me.ControleEmitNFeCab.HeaderText = "Controle Emit"
        Me.ControleEmitNFeCab.Name = "ControleEmitNFeCab"
        Me.ControleEmitNFeCab.ReadOnly = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1 - PRODUÇÃO", "2 - HOMOLOGAÇÃO"})
        Me.ComboBox1.Location = New System.Drawing.Point(364, 115)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(165, 23)
        Me.ComboBox1.TabIndex = 50
        Me.ComboBox1.Text = "1 - PRODUÇÃO"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(361, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 15)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "&Ambiente"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label4.Location = New System.Drawing.Point(30, 637)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "&Autorizadas:"
        '
        'LabelAutorizadas
        '
        Me.LabelAutorizadas.AutoSize = True
        Me.LabelAutorizadas.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelAutorizadas.Location = New System.Drawing.Point(104, 637)
        Me.LabelAutorizadas.Name = "LabelAutorizadas"
        Me.LabelAutorizadas.Size = New System.Drawing.Size(31, 15)
        Me.LabelAutorizadas.TabIndex = 53
        Me.LabelAutorizadas.Text = "0,00"
        '
        'LabelPendentes
        '
        Me.LabelPendentes.AutoSize = True
        Me.LabelPendentes.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelPendentes.Location = New System.Drawing.Point(284, 637)
        Me.LabelPendentes.Name = "LabelPendentes"
        Me.LabelPendentes.Size = New System.Drawing.Size(31, 15)
        Me.LabelPendentes.TabIndex = 55
        Me.LabelPendentes.Text = "0,00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label6.Location = New System.Drawing.Point(210, 637)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 15)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "&Pendentes:"
        '
        'LabelCanceladas
        '
        Me.LabelCanceladas.AutoSize = True
        Me.LabelCanceladas.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelCanceladas.Location = New System.Drawing.Point(442, 638)
        Me.LabelCanceladas.Name = "LabelCanceladas"
        Me.LabelCanceladas.Size = New System.Drawing.Size(31, 15)
        Me.LabelCanceladas.TabIndex = 57
        Me.LabelCanceladas.Text = "0,00"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label8.Location = New System.Drawing.Point(372, 637)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 15)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "&Canceladas:"
        '
        'LabelDenegadas
        '
        Me.LabelDenegadas.AutoSize = True
        Me.LabelDenegadas.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelDenegadas.Location = New System.Drawing.Point(598, 637)
        Me.LabelDenegadas.Name = "LabelDenegadas"
        Me.LabelDenegadas.Size = New System.Drawing.Size(31, 15)
        Me.LabelDenegadas.TabIndex = 59
        Me.LabelDenegadas.Text = "0,00"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label10.Location = New System.Drawing.Point(524, 637)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 15)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "&Denegadas:"
        '
        'LabelRejeitadas
        '
        Me.LabelRejeitadas.AutoSize = True
        Me.LabelRejeitadas.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelRejeitadas.Location = New System.Drawing.Point(753, 637)
        Me.LabelRejeitadas.Name = "LabelRejeitadas"
        Me.LabelRejeitadas.Size = New System.Drawing.Size(31, 15)
        Me.LabelRejeitadas.TabIndex = 61
        Me.LabelRejeitadas.Text = "0,00"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label12.Location = New System.Drawing.Point(679, 637)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 15)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "&Rejeitadas:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label5.Location = New System.Drawing.Point(908, 637)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 15)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "0,00"
        '
        'LabelInutilizadas
        '
        Me.LabelInutilizadas.AutoSize = True
        Me.LabelInutilizadas.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelInutilizadas.Location = New System.Drawing.Point(834, 637)
        Me.LabelInutilizadas.Name = "LabelInutilizadas"
        Me.LabelInutilizadas.Size = New System.Drawing.Size(72, 15)
        Me.LabelInutilizadas.TabIndex = 62
        Me.LabelInutilizadas.Text = "&Inutilizadas:"
        '
        'Itens_NFeBindingSource
        '
        Me.Itens_NFeBindingSource.DataSource = Me.Cabecalho_NFeBindingSource
        Me.Itens_NFeBindingSource.DataMember = "Cabecalho_NFe_Itens_NFe"
        '
        'Itens_NFeDataGridView
        '
        Me.Itens_NFeDataGridView.AllowUserToAddRows = False
        Me.Itens_NFeDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Itens_NFeDataGridView.AutoGenerateColumns = False
        Me.Itens_NFeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.Itens_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Itens_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.vUnComercializacaoItensNFe, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn4, Me.OrigemImpItensNFe, Me.DataGridViewTextBoxColumn56, Me.CSTImpItensNFe, Me.ModBaseCalcImpItensNFe, Me.pRedBCImpItensNFe, Me.vBaseCalcImpItensNFe, Me.pICMSImpItensNFe, Me.vICMSImpItensNFe, Me.ModBaseCalcSTImpItensNFe, Me.pMVASTImpItensNFe, Me.pRedBCSTImpItensNFe, Me.vBaseCalcSTImpItensNFe, Me.pICMSSTImpItensNFe, Me.vICMSSTImpItensNFe, Me.pCredSNImpItensNFe, Me.vCredICMSSNImpItensNFe, Me.vICMSDesonImpItensNFe, Me.pDifImpItensNFe, Me.vICMSDIFImpItensNFe, Me.CSTIPIImpItensNFe, Me.vBaseCalcIPIImpItensNFe, Me.pIPIImpItensNFe, Me.vIPIImpItensNFe, Me.CSTPISImpItensNFe, Me.vBaseCalcIInfoImpItensNFe, Me.vBaseCalcPISImpItensNFe, Me.pPISImpItensNFe, Me.vPISImpItensNFe, Me.qBaseCalcProdPISImpItensNFe, Me.vBaseCalcPISSTImpItensNFe, Me.vAliqProdPISImpItensNFe, Me.pPISSTImpItensNFe, Me.vPISSTImpItensNFe, Me.qBaseCalcProdPISSTImpItensNFe, Me.vAliqProdPISSTImpItensNFe, Me.CSTCofinsImpItensNFe, Me.vBaseCalcCofinsImpItensNFe, Me.pCofinsImpItensNFe, Me.vCofinsImpItensNFe, Me.qBaseCalcProdCofinsImpItensNFe, Me.vAliqProdCofinsImpItensNFe, Me.vBaseCalcCofinsSTImpItensNFe, Me.pCofinsSTImpItensNFe, Me.vCofinsSTImpItensNFe, Me.qBaseCalcCofinsSTImpItensNFe, Me.vAliqProdCofinsSTImpItensNFe, Me.vBaseCalcISSQNImpItensNFe, Me.vAliqSSQNImpItensNFe, Me.InfoAdicionalProdItensNFe, Me.CESTItensNFe, Me.vTotalTribItensNFe, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn22})
        Me.Itens_NFeDataGridView.DataSource = Me.Itens_NFeBindingSource
        Me.Itens_NFeDataGridView.Location = New System.Drawing.Point(3, 478)
        Me.Itens_NFeDataGridView.Name = "Itens_NFeDataGridView"
        Me.Itens_NFeDataGridView.Size = New System.Drawing.Size(1002, 153)
        Me.Itens_NFeDataGridView.TabIndex = 105
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "nItemNFe"
        Me.DataGridViewTextBoxColumn25.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn25.HeaderText = "Nr Item"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 60
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "cProdutoItensNFe"
        Me.DataGridViewTextBoxColumn26.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn26.HeaderText = "Código Item"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 120
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cEANItensNFe"
        Me.DataGridViewTextBoxColumn2.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Código EAN"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "NomeProdutoItensNFe"
        Me.DataGridViewTextBoxColumn28.FillWeight = 420.0!
        Me.DataGridViewTextBoxColumn28.HeaderText = "Nome Item/Descrição"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 420
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "NCMItensNFe"
        Me.DataGridViewTextBoxColumn29.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn29.HeaderText = "NCM"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 70
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "NveOpcItensNFe"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Nve Opc"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "EXTIPEItensNFe"
        Me.DataGridViewTextBoxColumn31.HeaderText = "EXTIPE"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "CFOPItensNFe"
        Me.DataGridViewTextBoxColumn32.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn32.HeaderText = "CFOP"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 70
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "uComercializacaoItensNFe"
        Me.DataGridViewTextBoxColumn33.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn33.HeaderText = "UN"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 50
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "qComercializacaoItensNFe"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Qtd"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'vUnComercializacaoItensNFe
        '
        Me.vUnComercializacaoItensNFe.DataPropertyName = "vUnComercializacaoItensNFe"
        Me.vUnComercializacaoItensNFe.HeaderText = "Valor Unitário"
        Me.vUnComercializacaoItensNFe.Name = "vUnComercializacaoItensNFe"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "vProdutosItensNFe"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Valor Produtos"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "cEANTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Código EAN Tributação"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "uTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn38.HeaderText = "UN Tributação"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "qTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Qtd Tributação"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "vUnTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Valor Unitário Tributação"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "vFreteItensNFe"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Valor Frete"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "vSeguroItensNFe"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Valor Seguro"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "vDescontoItensNFe"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Valor Desconto"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "vOutrosItensNFe"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Valor Outros"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "IndicadorTotal"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Indicador Total"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DadosImportacaoItensNFe"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Dados Importação"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "DetEspecificoItensNFe"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Det Específico"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "DetExportacaoOpcItensNFe"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Det Exportacao Opc"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "xPedidoItensNFe"
        Me.DataGridViewTextBoxColumn49.HeaderText = "xPedido"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "nItemPedidoItensNFe"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Nr Item Pedido"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "nFCIOpcItensNFe"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Nr FCI Opc"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "VeiculoProdItensNFe"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Veículo Prod"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "MedicamentoItensNFe"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Medicamento"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "ArmamentosItensNFe"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Armamentos"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CombustiveisItensNFe"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Combustíveis"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'OrigemImpItensNFe
        '
        Me.OrigemImpItensNFe.DataPropertyName = "OrigemImpItensNFe"
        Me.OrigemImpItensNFe.HeaderText = "OrigemImpItensNFe"
        Me.OrigemImpItensNFe.Name = "OrigemImpItensNFe"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "nRECOPI"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Nr RECOPI"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'CSTImpItensNFe
        '
        Me.CSTImpItensNFe.DataPropertyName = "CSTImpItensNFe"
        Me.CSTImpItensNFe.HeaderText = "CST"
        Me.CSTImpItensNFe.Name = "CSTImpItensNFe"
        '
        'ModBaseCalcImpItensNFe
        '
        Me.ModBaseCalcImpItensNFe.DataPropertyName = "ModBaseCalcImpItensNFe"
        Me.ModBaseCalcImpItensNFe.HeaderText = "Mod Base Calc ICMS "
        Me.ModBaseCalcImpItensNFe.Name = "ModBaseCalcImpItensNFe"
        '
        'pRedBCImpItensNFe
        '
        Me.pRedBCImpItensNFe.DataPropertyName = "pRedBCImpItensNFe"
        Me.pRedBCImpItensNFe.HeaderText = "%Red BC"
        Me.pRedBCImpItensNFe.Name = "pRedBCImpItensNFe"
        '
        'vBaseCalcImpItensNFe
        '
        Me.vBaseCalcImpItensNFe.DataPropertyName = "vBaseCalcImpItensNFe"
        Me.vBaseCalcImpItensNFe.HeaderText = "Valor Base Calc"
        Me.vBaseCalcImpItensNFe.Name = "vBaseCalcImpItensNFe"
        '
        'pICMSImpItensNFe
        '
        Me.pICMSImpItensNFe.DataPropertyName = "pICMSImpItensNFe"
        Me.pICMSImpItensNFe.HeaderText = "%ICMS"
        Me.pICMSImpItensNFe.Name = "pICMSImpItensNFe"
        '
        'vICMSImpItensNFe
        '
        Me.vICMSImpItensNFe.DataPropertyName = "vICMSImpItensNFe"
        Me.vICMSImpItensNFe.HeaderText = "Valor ICMS"
        Me.vICMSImpItensNFe.Name = "vICMSImpItensNFe"
        '
        'ModBaseCalcSTImpItensNFe
        '
        Me.ModBaseCalcSTImpItensNFe.DataPropertyName = "ModBaseCalcSTImpItensNFe"
        Me.ModBaseCalcSTImpItensNFe.HeaderText = "Mod Base Calc ST"
        Me.ModBaseCalcSTImpItensNFe.Name = "ModBaseCalcSTImpItensNFe"
        '
        'pMVASTImpItensNFe
        '
        Me.pMVASTImpItensNFe.DataPropertyName = "pMVASTImpItensNFe"
        Me.pMVASTImpItensNFe.HeaderText = "%MVAST"
        Me.pMVASTImpItensNFe.Name = "pMVASTImpItensNFe"
        '
        'pRedBCSTImpItensNFe
        '
        Me.pRedBCSTImpItensNFe.DataPropertyName = "pRedBCSTImpItensNFe"
        Me.pRedBCSTImpItensNFe.HeaderText = "%Red BC ST"
        Me.pRedBCSTImpItensNFe.Name = "pRedBCSTImpItensNFe"
        '
        'vBaseCalcSTImpItensNFe
        '
        Me.vBaseCalcSTImpItensNFe.DataPropertyName = "vBaseCalcSTImpItensNFe"
        Me.vBaseCalcSTImpItensNFe.HeaderText = "Valor Base Calc ST"
        Me.vBaseCalcSTImpItensNFe.Name = "vBaseCalcSTImpItensNFe"
        '
        'pICMSSTImpItensNFe
        '
        Me.pICMSSTImpItensNFe.DataPropertyName = "pICMSSTImpItensNFe"
        Me.pICMSSTImpItensNFe.HeaderText = "%ICMS ST"
        Me.pICMSSTImpItensNFe.Name = "pICMSSTImpItensNFe"
        '
        'vICMSSTImpItensNFe
        '
        Me.vICMSSTImpItensNFe.DataPropertyName = "vICMSSTImpItensNFe"
        Me.vICMSSTImpItensNFe.HeaderText = "Valor ICMS ST"
        Me.vICMSSTImpItensNFe.Name = "vICMSSTImpItensNFe"
        '
        'pCredSNImpItensNFe
        '
        Me.pCredSNImpItensNFe.DataPropertyName = "pCredSNImpItensNFe"
        Me.pCredSNImpItensNFe.HeaderText = "%Cred SN"
        Me.pCredSNImpItensNFe.Name = "pCredSNImpItensNFe"
        '
        'vCredICMSSNImpItensNFe
        '
        Me.vCredICMSSNImpItensNFe.DataPropertyName = "vCredICMSSNImpItensNFe"
        Me.vCredICMSSNImpItensNFe.HeaderText = "Valor Cred ICMS SN"
        Me.vCredICMSSNImpItensNFe.Name = "vCredICMSSNImpItensNFe"
        '
        'vICMSDesonImpItensNFe
        '
        Me.vICMSDesonImpItensNFe.DataPropertyName = "vICMSDesonImpItensNFe"
        Me.vICMSDesonImpItensNFe.HeaderText = "Valor ICMS Deson"
        Me.vICMSDesonImpItensNFe.Name = "vICMSDesonImpItensNFe"
        '
        'pDifImpItensNFe
        '
        Me.pDifImpItensNFe.DataPropertyName = "pDifImpItensNFe"
        Me.pDifImpItensNFe.HeaderText = "%Dif"
        Me.pDifImpItensNFe.Name = "pDifImpItensNFe"
        '
        'vICMSDIFImpItensNFe
        '
        Me.vICMSDIFImpItensNFe.DataPropertyName = "vICMSDIFImpItensNFe"
        Me.vICMSDIFImpItensNFe.HeaderText = "Valor ICMS DIF"
        Me.vICMSDIFImpItensNFe.Name = "vICMSDIFImpItensNFe"
        '
        'CSTIPIImpItensNFe
        '
        Me.CSTIPIImpItensNFe.DataPropertyName = "CSTIPIImpItensNFe"
        Me.CSTIPIImpItensNFe.HeaderText = "CST IPI"
        Me.CSTIPIImpItensNFe.Name = "CSTIPIImpItensNFe"
        '
        'vBaseCalcIPIImpItensNFe
        '
        Me.vBaseCalcIPIImpItensNFe.DataPropertyName = "vBaseCalcIPIImpItensNFe"
        Me.vBaseCalcIPIImpItensNFe.HeaderText = "Valor Base Calc IPI"
        Me.vBaseCalcIPIImpItensNFe.Name = "vBaseCalcIPIImpItensNFe"
        '
        'pIPIImpItensNFe
        '
        Me.pIPIImpItensNFe.DataPropertyName = "pIPIImpItensNFe"
        Me.pIPIImpItensNFe.HeaderText = "%IPI"
        Me.pIPIImpItensNFe.Name = "pIPIImpItensNFe"
        '
        'vIPIImpItensNFe
        '
        Me.vIPIImpItensNFe.DataPropertyName = "vIPIImpItensNFe"
        Me.vIPIImpItensNFe.HeaderText = "Valor IPI"
        Me.vIPIImpItensNFe.Name = "vIPIImpItensNFe"
        '
        'CSTPISImpItensNFe
        '
        Me.CSTPISImpItensNFe.DataPropertyName = "CSTPISImpItensNFe"
        Me.CSTPISImpItensNFe.HeaderText = "CST PIS"
        Me.CSTPISImpItensNFe.Name = "CSTPISImpItensNFe"
        '
        'vBaseCalcIInfoImpItensNFe
        '
        Me.vBaseCalcIInfoImpItensNFe.DataPropertyName = "vBaseCalcIInfoImpItensNFe"
        Me.vBaseCalcIInfoImpItensNFe.HeaderText = "Valor BaseCalc II"
        Me.vBaseCalcIInfoImpItensNFe.Name = "vBaseCalcIInfoImpItensNFe"
        '
        'vBaseCalcPISImpItensNFe
        '
        Me.vBaseCalcPISImpItensNFe.DataPropertyName = "vBaseCalcPISImpItensNFe"
        Me.vBaseCalcPISImpItensNFe.HeaderText = "Valor BaseCalc PIS"
        Me.vBaseCalcPISImpItensNFe.Name = "vBaseCalcPISImpItensNFe"
        '
        'pPISImpItensNFe
        '
        Me.pPISImpItensNFe.DataPropertyName = "pPISImpItensNFe"
        Me.pPISImpItensNFe.HeaderText = "%PIS"
        Me.pPISImpItensNFe.Name = "pPISImpItensNFe"
        '
        'vPISImpItensNFe
        '
        Me.vPISImpItensNFe.DataPropertyName = "vPISImpItensNFe"
        Me.vPISImpItensNFe.HeaderText = "Valor PIS"
        Me.vPISImpItensNFe.Name = "vPISImpItensNFe"
        '
        'qBaseCalcProdPISImpItensNFe
        '
        Me.qBaseCalcProdPISImpItensNFe.DataPropertyName = "qBaseCalcProdPISImpItensNFe"
        Me.qBaseCalcProdPISImpItensNFe.HeaderText = "qBase Calc Prod PIS"
        Me.qBaseCalcProdPISImpItensNFe.Name = "qBaseCalcProdPISImpItensNFe"
        '
        'vBaseCalcPISSTImpItensNFe
        '
        Me.vBaseCalcPISSTImpItensNFe.DataPropertyName = "vBaseCalcPISSTImpItensNFe"
        Me.vBaseCalcPISSTImpItensNFe.HeaderText = "Valor Base Calc PIS ST"
        Me.vBaseCalcPISSTImpItensNFe.Name = "vBaseCalcPISSTImpItensNFe"
        '
        'vAliqProdPISImpItensNFe
        '
        Me.vAliqProdPISImpItensNFe.DataPropertyName = "vAliqProdPISImpItensNFe"
        Me.vAliqProdPISImpItensNFe.HeaderText = "Valor Aliq Prod PIS"
        Me.vAliqProdPISImpItensNFe.Name = "vAliqProdPISImpItensNFe"
        '
        'pPISSTImpItensNFe
        '
        Me.pPISSTImpItensNFe.DataPropertyName = "pPISSTImpItensNFe"
        Me.pPISSTImpItensNFe.HeaderText = "%PIS ST"
        Me.pPISSTImpItensNFe.Name = "pPISSTImpItensNFe"
        '
        'vPISSTImpItensNFe
        '
        Me.vPISSTImpItensNFe.DataPropertyName = "vPISSTImpItensNFe"
        Me.vPISSTImpItensNFe.HeaderText = "Valor PIS ST"
        Me.vPISSTImpItensNFe.Name = "vPISSTImpItensNFe"
        '
        'qBaseCalcProdPISSTImpItensNFe
        '
        Me.qBaseCalcProdPISSTImpItensNFe.DataPropertyName = "qBaseCalcProdPISSTImpItensNFe"
        Me.qBaseCalcProdPISSTImpItensNFe.HeaderText = "qBase Calc Prod PIS ST"
        Me.qBaseCalcProdPISSTImpItensNFe.Name = "qBaseCalcProdPISSTImpItensNFe"
        '
        'vAliqProdPISSTImpItensNFe
        '
        Me.vAliqProdPISSTImpItensNFe.DataPropertyName = "vAliqProdPISSTImpItensNFe"
        Me.vAliqProdPISSTImpItensNFe.HeaderText = "Valor Aliq Prod PIS ST"
        Me.vAliqProdPISSTImpItensNFe.Name = "vAliqProdPISSTImpItensNFe"
        '
        'CSTCofinsImpItensNFe
        '
        Me.CSTCofinsImpItensNFe.DataPropertyName = "CSTCofinsImpItensNFe"
        Me.CSTCofinsImpItensNFe.HeaderText = "CST Cofins"
        Me.CSTCofinsImpItensNFe.Name = "CSTCofinsImpItensNFe"
        '
        'vBaseCalcCofinsImpItensNFe
        '
        Me.vBaseCalcCofinsImpItensNFe.DataPropertyName = "vBaseCalcCofinsImpItensNFe"
        Me.vBaseCalcCofinsImpItensNFe.HeaderText = "Valor Base Calc Cofins"
        Me.vBaseCalcCofinsImpItensNFe.Name = "vBaseCalcCofinsImpItensNFe"
        '
        'pCofinsImpItensNFe
        '
        Me.pCofinsImpItensNFe.DataPropertyName = "pCofinsImpItensNFe"
        Me.pCofinsImpItensNFe.HeaderText = "%Cofins"
        Me.pCofinsImpItensNFe.Name = "pCofinsImpItensNFe"
        '
        'vCofinsImpItensNFe
        '
        Me.vCofinsImpItensNFe.DataPropertyName = "vCofinsImpItensNFe"
        Me.vCofinsImpItensNFe.HeaderText = "Valor Cofins"
        Me.vCofinsImpItensNFe.Name = "vCofinsImpItensNFe"
        '
        'qBaseCalcProdCofinsImpItensNFe
        '
        Me.qBaseCalcProdCofinsImpItensNFe.DataPropertyName = "qBaseCalcProdCofinsImpItensNFe"
        Me.qBaseCalcProdCofinsImpItensNFe.HeaderText = "qBase Calc Prod Cofins"
        Me.qBaseCalcProdCofinsImpItensNFe.Name = "qBaseCalcProdCofinsImpItensNFe"
        '
        'vAliqProdCofinsImpItensNFe
        '
        Me.vAliqProdCofinsImpItensNFe.DataPropertyName = "vAliqProdCofinsImpItensNFe"
        Me.vAliqProdCofinsImpItensNFe.HeaderText = "Valor Aliq Prod Cofins"
        Me.vAliqProdCofinsImpItensNFe.Name = "vAliqProdCofinsImpItensNFe"
        '
        'vBaseCalcCofinsSTImpItensNFe
        '
        Me.vBaseCalcCofinsSTImpItensNFe.DataPropertyName = "vBaseCalcCofinsSTImpItensNFe"
        Me.vBaseCalcCofinsSTImpItensNFe.HeaderText = "Valor Base Calc Cofins ST"
        Me.vBaseCalcCofinsSTImpItensNFe.Name = "vBaseCalcCofinsSTImpItensNFe"
        '
        'pCofinsSTImpItensNFe
        '
        Me.pCofinsSTImpItensNFe.DataPropertyName = "pCofinsSTImpItensNFe"
        Me.pCofinsSTImpItensNFe.HeaderText = "%Cofins ST"
        Me.pCofinsSTImpItensNFe.Name = "pCofinsSTImpItensNFe"
        '
        'vCofinsSTImpItensNFe
        '
        Me.vCofinsSTImpItensNFe.DataPropertyName = "vCofinsSTImpItensNFe"
        Me.vCofinsSTImpItensNFe.HeaderText = "Valor Cofins ST"
        Me.vCofinsSTImpItensNFe.Name = "vCofinsSTImpItensNFe"
        '
        'qBaseCalcCofinsSTImpItensNFe
        '
        Me.qBaseCalcCofinsSTImpItensNFe.DataPropertyName = "qBaseCalcCofinsSTImpItensNFe"
        Me.qBaseCalcCofinsSTImpItensNFe.HeaderText = "qBase Calc Cofins ST"
        Me.qBaseCalcCofinsSTImpItensNFe.Name = "qBaseCalcCofinsSTImpItensNFe"
        '
        'vAliqProdCofinsSTImpItensNFe
        '
        Me.vAliqProdCofinsSTImpItensNFe.DataPropertyName = "vAliqProdCofinsSTImpItensNFe"
        Me.vAliqProdCofinsSTImpItensNFe.HeaderText = "Valor Aliq Prod Cofins ST"
        Me.vAliqProdCofinsSTImpItensNFe.Name = "vAliqProdCofinsSTImpItensNFe"
        '
        'vBaseCalcISSQNImpItensNFe
        '
        Me.vBaseCalcISSQNImpItensNFe.DataPropertyName = "vBaseCalcISSQNImpItensNFe"
        Me.vBaseCalcISSQNImpItensNFe.HeaderText = "Valor Base Calc ISSQN"
        Me.vBaseCalcISSQNImpItensNFe.Name = "vBaseCalcISSQNImpItensNFe"
        '
        'vAliqSSQNImpItensNFe
        '
        Me.vAliqSSQNImpItensNFe.DataPropertyName = "vAliqSSQNImpItensNFe"
        Me.vAliqSSQNImpItensNFe.HeaderText = "Valor Aliq SSQN"
        Me.vAliqSSQNImpItensNFe.Name = "vAliqSSQNImpItensNFe"
        '
        'InfoAdicionalProdItensNFe
        '
        Me.InfoAdicionalProdItensNFe.DataPropertyName = "InfoAdicionalProdItensNFe"
        Me.InfoAdicionalProdItensNFe.HeaderText = "Info Adicional"
        Me.InfoAdicionalProdItensNFe.Name = "InfoAdicionalProdItensNFe"
        '
        'CESTItensNFe
        '
        Me.CESTItensNFe.DataPropertyName = "CESTItensNFe"
        Me.CESTItensNFe.HeaderText = "CEST"
        Me.CESTItensNFe.Name = "CESTItensNFe"
        '
        'vTotalTribItensNFe
        '
        Me.vTotalTribItensNFe.DataPropertyName = "vTotalTribItensNFe"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.vTotalTribItensNFe.DefaultCellStyle = DataGridViewCellStyle3
        Me.vTotalTribItensNFe.HeaderText = "vTotal Trib"
        Me.vTotalTribItensNFe.Name = "vTotalTribItensNFe"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "NumeroNFeCabItensNFe"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Nr NFeCab"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ControleNFeCabItensNFe"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Controle NFeCab"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ControleItensNFe"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(911, 99)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 40)
        Me.Button2.TabIndex = 65
        Me.Button2.Text = "&Sair"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Cabecalho_NFeTableAdapter
        '
        Me.Cabecalho_NFeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Cabecalho_NFeTableAdapter = Me.Cabecalho_NFeTableAdapter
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
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.Transportadora_NFeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Itens_NFeTableAdapter
        '
        Me.Itens_NFeTableAdapter.ClearBeforeFill = True
        '
        'ControleEmitNFeCabTextBox
        '
        Me.ControleEmitNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "ControleEmitNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ControleEmitNFeCabTextBox.Location = New System.Drawing.Point(1024, 218)
        Me.ControleEmitNFeCabTextBox.Name = "ControleEmitNFeCabTextBox"
        Me.ControleEmitNFeCabTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ControleEmitNFeCabTextBox.TabIndex = 106
        '
        'NomeEmitNFeCabTextBox
        '
        Me.NomeEmitNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "NomeEmitNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NomeEmitNFeCabTextBox.Location = New System.Drawing.Point(1011, 245)
        Me.NomeEmitNFeCabTextBox.Name = "NomeEmitNFeCabTextBox"
        Me.NomeEmitNFeCabTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NomeEmitNFeCabTextBox.TabIndex = 107
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(532, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 15)
        Me.Label7.TabIndex = 109
        Me.Label7.Text = "&Empresa"
        '
        'ComboBoxEMPRESA
        '
        Me.ComboBoxEMPRESA.DataSource = Me.EmitenteNFeBindingSource
        Me.ComboBoxEMPRESA.DisplayMember = "NomeEmitente"
        Me.ComboBoxEMPRESA.FormattingEnabled = True
        Me.ComboBoxEMPRESA.Location = New System.Drawing.Point(535, 115)
        Me.ComboBoxEMPRESA.Name = "ComboBoxEMPRESA"
        Me.ComboBoxEMPRESA.Size = New System.Drawing.Size(359, 23)
        Me.ComboBoxEMPRESA.TabIndex = 108
        Me.ComboBoxEMPRESA.ValueMember = "NomeEmitente"
        '
        'EmitenteNFeBindingSource
        '
        Me.EmitenteNFeBindingSource.DataMember = "Emitente_NFe"
        Me.EmitenteNFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'Emitente_NFeTableAdapter
        '
        Me.Emitente_NFeTableAdapter.ClearBeforeFill = True
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(22, 20)
        Me.ToolStripMenuItem1.Text = "."
        '
        'FrmConsultaNFe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBoxEMPRESA)
        Me.Controls.Add(Me.NomeEmitNFeCabTextBox)
        Me.Controls.Add(Me.ControleEmitNFeCabTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Itens_NFeDataGridView)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelInutilizadas)
        Me.Controls.Add(Me.LabelRejeitadas)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LabelDenegadas)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LabelCanceladas)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LabelPendentes)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LabelAutorizadas)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Cabecalho_NFeDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "FrmConsultaNFe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmConsultaNFe"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cabecalho_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itens_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itens_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmitenteNFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
