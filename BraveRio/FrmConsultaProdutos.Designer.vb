Partial Class FrmConsultaProdutos
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ControleCadItensNFeLabel As System.Windows.Forms.Label
        Dim CProdutoCadItensNFeLabel As System.Windows.Forms.Label
        Dim CEANCadItensNFeLabel As System.Windows.Forms.Label
        Dim NomeProdutoCadItensNFeLabel As System.Windows.Forms.Label
        Dim NCMCadItensNFeLabel As System.Windows.Forms.Label
        Dim NveOpcCadItensNFeLabel As System.Windows.Forms.Label
        Dim EXTIPECadItensNFeLabel As System.Windows.Forms.Label
        Dim CFOPCadItensNFeLabel As System.Windows.Forms.Label
        Dim UComercializacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim QComercializacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim VUnComercializacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim CEANTributacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim UTributacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim QTributacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim VUnTributacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim OrigemImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim CSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim CSOSNImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim ModBaseCalcImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PRedBCImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PICMSImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim ModBaseCalcSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PMVASTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PRedBCSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PICMSSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcSTRetImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSRetImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VBCSTDestImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSSTDestImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim MotDestICMSImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PBCOpImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim UFSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PCredSNImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VCredICMSSNImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSDesonImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSOpImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PDifImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSDIFImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim ClEnqImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim CNPJProdImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim CSeloImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim CEnqImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim CSTIPIImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcIPIImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PIPIImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VIPIImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim QUnidImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VUnidImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcIInfoImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VDespAduImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VIInfoImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VIOFImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim CSTPISImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcPISImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PPISImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VPISImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim QBaseCalcProdPISImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VAliqProdPISImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcPISSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PPISSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VPISSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim QBaseCalcProdPISSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VAliqProdPISSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim CSTCofinsImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcCofinsImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PCofinsImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VCofinsImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim QBaseCalcProdCofinsImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VAliqProdCofinsImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcCofinsSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim PCofinsSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VCofinsSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim QBaseCalcCofinsSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VAliqProdCofinsSTImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcISSQNImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim VAliqSSQNImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim CMunFGSSQNImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim CLisServSSQNImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim CSitTribSSQNImpCadItensNFeLabel As System.Windows.Forms.Label
        Dim InfoAdicionalProdCadItensNFeLabel As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ControleCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CadastroItens_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New Global.BraveRio.DadosNFeDataSet()
        Me.CProdutoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CEANCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NomeProdutoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NCMCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NveOpcCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.EXTIPECadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CFOPCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.UComercializacaoCadItensNFeComboBox = New System.Windows.Forms.ComboBox()
        Me.QComercializacaoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VUnComercializacaoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CEANTributacaoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.UTributacaoCadItensNFeComboBox = New System.Windows.Forms.ComboBox()
        Me.QTributacaoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VUnTributacaoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.OrigemImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSOSNImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ModBaseCalcImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PRedBCImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PICMSImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ModBaseCalcSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PMVASTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PRedBCSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PICMSSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcSTRetImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSRetImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBCSTDestImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSSTDestImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.MotDestICMSImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PBCOpImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.UFSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PCredSNImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VCredICMSSNImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSDesonImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSOpImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PDifImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSDIFImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ClEnqImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CNPJProdImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSeloImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CEnqImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSTIPIImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcIPIImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PIPIImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VIPIImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QUnidImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VUnidImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcIInfoImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VDespAduImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VIInfoImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VIOFImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSTPISImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcPISImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PPISImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VPISImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QBaseCalcProdPISImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VAliqProdPISImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcPISSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PPISSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VPISSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QBaseCalcProdPISSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VAliqProdPISSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSTCofinsImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcCofinsImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PCofinsImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VCofinsImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QBaseCalcProdCofinsImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VAliqProdCofinsImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcCofinsSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PCofinsSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VCofinsSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QBaseCalcCofinsSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VAliqProdCofinsSTImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcISSQNImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VAliqSSQNImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CMunFGSSQNImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CLisServSSQNImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSitTribSSQNImpCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.InfoAdicionalProdCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CadastroItens_NFeTableAdapter = New Global.BraveRio.DadosNFeDataSetTableAdapters.CadastroItens_NFeTableAdapter()
        Me.TableAdapterManager = New Global.BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxPesquisa = New System.Windows.Forms.TextBox()
        Me.CadastroItens_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        ControleCadItensNFeLabel = New System.Windows.Forms.Label()
        CProdutoCadItensNFeLabel = New System.Windows.Forms.Label()
        CEANCadItensNFeLabel = New System.Windows.Forms.Label()
        NomeProdutoCadItensNFeLabel = New System.Windows.Forms.Label()
        NCMCadItensNFeLabel = New System.Windows.Forms.Label()
        NveOpcCadItensNFeLabel = New System.Windows.Forms.Label()
        EXTIPECadItensNFeLabel = New System.Windows.Forms.Label()
        CFOPCadItensNFeLabel = New System.Windows.Forms.Label()
        UComercializacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        QComercializacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        VUnComercializacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        CEANTributacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        UTributacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        QTributacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        VUnTributacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        OrigemImpCadItensNFeLabel = New System.Windows.Forms.Label()
        CSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        CSOSNImpCadItensNFeLabel = New System.Windows.Forms.Label()
        ModBaseCalcImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PRedBCImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PICMSImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VICMSImpCadItensNFeLabel = New System.Windows.Forms.Label()
        ModBaseCalcSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PMVASTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PRedBCSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PICMSSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VICMSSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcSTRetImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VICMSRetImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VBCSTDestImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VICMSSTDestImpCadItensNFeLabel = New System.Windows.Forms.Label()
        MotDestICMSImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PBCOpImpCadItensNFeLabel = New System.Windows.Forms.Label()
        UFSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PCredSNImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VCredICMSSNImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VICMSDesonImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VICMSOpImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PDifImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VICMSDIFImpCadItensNFeLabel = New System.Windows.Forms.Label()
        ClEnqImpCadItensNFeLabel = New System.Windows.Forms.Label()
        CNPJProdImpCadItensNFeLabel = New System.Windows.Forms.Label()
        CSeloImpCadItensNFeLabel = New System.Windows.Forms.Label()
        CEnqImpCadItensNFeLabel = New System.Windows.Forms.Label()
        CSTIPIImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcIPIImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PIPIImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VIPIImpCadItensNFeLabel = New System.Windows.Forms.Label()
        QUnidImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VUnidImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcIInfoImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VDespAduImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VIInfoImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VIOFImpCadItensNFeLabel = New System.Windows.Forms.Label()
        CSTPISImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcPISImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PPISImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VPISImpCadItensNFeLabel = New System.Windows.Forms.Label()
        QBaseCalcProdPISImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VAliqProdPISImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcPISSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PPISSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VPISSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        QBaseCalcProdPISSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VAliqProdPISSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        CSTCofinsImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcCofinsImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PCofinsImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VCofinsImpCadItensNFeLabel = New System.Windows.Forms.Label()
        QBaseCalcProdCofinsImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VAliqProdCofinsImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcCofinsSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        PCofinsSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VCofinsSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        QBaseCalcCofinsSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VAliqProdCofinsSTImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcISSQNImpCadItensNFeLabel = New System.Windows.Forms.Label()
        VAliqSSQNImpCadItensNFeLabel = New System.Windows.Forms.Label()
        CMunFGSSQNImpCadItensNFeLabel = New System.Windows.Forms.Label()
        CLisServSSQNImpCadItensNFeLabel = New System.Windows.Forms.Label()
        CSitTribSSQNImpCadItensNFeLabel = New System.Windows.Forms.Label()
        InfoAdicionalProdCadItensNFeLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.CadastroItens_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.CadastroItens_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ControleCadItensNFeLabel
        '
        ControleCadItensNFeLabel.AutoSize = True
        ControleCadItensNFeLabel.Location = New System.Drawing.Point(8, 32)
        ControleCadItensNFeLabel.Name = "ControleCadItensNFeLabel"
        ControleCadItensNFeLabel.Size = New System.Drawing.Size(131, 15)
        ControleCadItensNFeLabel.TabIndex = 0
        ControleCadItensNFeLabel.Text = "Controle Cad Itens NFe:"
        '
        'CProdutoCadItensNFeLabel
        '
        CProdutoCadItensNFeLabel.AutoSize = True
        CProdutoCadItensNFeLabel.Location = New System.Drawing.Point(8, 61)
        CProdutoCadItensNFeLabel.Name = "CProdutoCadItensNFeLabel"
        CProdutoCadItensNFeLabel.Size = New System.Drawing.Size(138, 15)
        CProdutoCadItensNFeLabel.TabIndex = 2
        CProdutoCadItensNFeLabel.Text = "c Produto Cad Itens NFe:"
        '
        'CEANCadItensNFeLabel
        '
        CEANCadItensNFeLabel.AutoSize = True
        CEANCadItensNFeLabel.Location = New System.Drawing.Point(8, 90)
        CEANCadItensNFeLabel.Name = "CEANCadItensNFeLabel"
        CEANCadItensNFeLabel.Size = New System.Drawing.Size(115, 15)
        CEANCadItensNFeLabel.TabIndex = 4
        CEANCadItensNFeLabel.Text = "c EANCad Itens NFe:"
        '
        'NomeProdutoCadItensNFeLabel
        '
        NomeProdutoCadItensNFeLabel.AutoSize = True
        NomeProdutoCadItensNFeLabel.Location = New System.Drawing.Point(8, 119)
        NomeProdutoCadItensNFeLabel.Name = "NomeProdutoCadItensNFeLabel"
        NomeProdutoCadItensNFeLabel.Size = New System.Drawing.Size(165, 15)
        NomeProdutoCadItensNFeLabel.TabIndex = 6
        NomeProdutoCadItensNFeLabel.Text = "Nome Produto Cad Itens NFe:"
        '
        'NCMCadItensNFeLabel
        '
        NCMCadItensNFeLabel.AutoSize = True
        NCMCadItensNFeLabel.Location = New System.Drawing.Point(8, 148)
        NCMCadItensNFeLabel.Name = "NCMCadItensNFeLabel"
        NCMCadItensNFeLabel.Size = New System.Drawing.Size(110, 15)
        NCMCadItensNFeLabel.TabIndex = 8
        NCMCadItensNFeLabel.Text = "NCMCad Itens NFe:"
        '
        'NveOpcCadItensNFeLabel
        '
        NveOpcCadItensNFeLabel.AutoSize = True
        NveOpcCadItensNFeLabel.Location = New System.Drawing.Point(8, 177)
        NveOpcCadItensNFeLabel.Name = "NveOpcCadItensNFeLabel"
        NveOpcCadItensNFeLabel.Size = New System.Drawing.Size(132, 15)
        NveOpcCadItensNFeLabel.TabIndex = 10
        NveOpcCadItensNFeLabel.Text = "Nve Opc Cad Itens NFe:"
        '
        'EXTIPECadItensNFeLabel
        '
        EXTIPECadItensNFeLabel.AutoSize = True
        EXTIPECadItensNFeLabel.Location = New System.Drawing.Point(8, 206)
        EXTIPECadItensNFeLabel.Name = "EXTIPECadItensNFeLabel"
        EXTIPECadItensNFeLabel.Size = New System.Drawing.Size(120, 15)
        EXTIPECadItensNFeLabel.TabIndex = 12
        EXTIPECadItensNFeLabel.Text = "EXTIPECad Itens NFe:"
        '
        'CFOPCadItensNFeLabel
        '
        CFOPCadItensNFeLabel.AutoSize = True
        CFOPCadItensNFeLabel.Location = New System.Drawing.Point(8, 235)
        CFOPCadItensNFeLabel.Name = "CFOPCadItensNFeLabel"
        CFOPCadItensNFeLabel.Size = New System.Drawing.Size(112, 15)
        CFOPCadItensNFeLabel.TabIndex = 14
        CFOPCadItensNFeLabel.Text = "CFOPCad Itens NFe:"
        '
        'UComercializacaoCadItensNFeLabel
        '
        UComercializacaoCadItensNFeLabel.AutoSize = True
        UComercializacaoCadItensNFeLabel.Location = New System.Drawing.Point(8, 264)
        UComercializacaoCadItensNFeLabel.Name = "UComercializacaoCadItensNFeLabel"
        UComercializacaoCadItensNFeLabel.Size = New System.Drawing.Size(183, 15)
        UComercializacaoCadItensNFeLabel.TabIndex = 16
        UComercializacaoCadItensNFeLabel.Text = "u Comercializacao Cad Itens NFe:"
        '
        'QComercializacaoCadItensNFeLabel
        '
        QComercializacaoCadItensNFeLabel.AutoSize = True
        QComercializacaoCadItensNFeLabel.Location = New System.Drawing.Point(8, 293)
        QComercializacaoCadItensNFeLabel.Name = "QComercializacaoCadItensNFeLabel"
        QComercializacaoCadItensNFeLabel.Size = New System.Drawing.Size(183, 15)
        QComercializacaoCadItensNFeLabel.TabIndex = 18
        QComercializacaoCadItensNFeLabel.Text = "q Comercializacao Cad Itens NFe:"
        '
        'VUnComercializacaoCadItensNFeLabel
        '
        VUnComercializacaoCadItensNFeLabel.AutoSize = True
        VUnComercializacaoCadItensNFeLabel.Location = New System.Drawing.Point(8, 322)
        VUnComercializacaoCadItensNFeLabel.Name = "VUnComercializacaoCadItensNFeLabel"
        VUnComercializacaoCadItensNFeLabel.Size = New System.Drawing.Size(200, 15)
        VUnComercializacaoCadItensNFeLabel.TabIndex = 20
        VUnComercializacaoCadItensNFeLabel.Text = "v Un Comercializacao Cad Itens NFe:"
        '
        'CEANTributacaoCadItensNFeLabel
        '
        CEANTributacaoCadItensNFeLabel.AutoSize = True
        CEANTributacaoCadItensNFeLabel.Location = New System.Drawing.Point(8, 380)
        CEANTributacaoCadItensNFeLabel.Name = "CEANTributacaoCadItensNFeLabel"
        CEANTributacaoCadItensNFeLabel.Size = New System.Drawing.Size(174, 15)
        CEANTributacaoCadItensNFeLabel.TabIndex = 24
        CEANTributacaoCadItensNFeLabel.Text = "c EANTributacao Cad Itens NFe:"
        '
        'UTributacaoCadItensNFeLabel
        '
        UTributacaoCadItensNFeLabel.AutoSize = True
        UTributacaoCadItensNFeLabel.Location = New System.Drawing.Point(8, 409)
        UTributacaoCadItensNFeLabel.Name = "UTributacaoCadItensNFeLabel"
        UTributacaoCadItensNFeLabel.Size = New System.Drawing.Size(152, 15)
        UTributacaoCadItensNFeLabel.TabIndex = 26
        UTributacaoCadItensNFeLabel.Text = "u Tributacao Cad Itens NFe:"
        '
        'QTributacaoCadItensNFeLabel
        '
        QTributacaoCadItensNFeLabel.AutoSize = True
        QTributacaoCadItensNFeLabel.Location = New System.Drawing.Point(8, 438)
        QTributacaoCadItensNFeLabel.Name = "QTributacaoCadItensNFeLabel"
        QTributacaoCadItensNFeLabel.Size = New System.Drawing.Size(152, 15)
        QTributacaoCadItensNFeLabel.TabIndex = 28
        QTributacaoCadItensNFeLabel.Text = "q Tributacao Cad Itens NFe:"
        '
        'VUnTributacaoCadItensNFeLabel
        '
        VUnTributacaoCadItensNFeLabel.AutoSize = True
        VUnTributacaoCadItensNFeLabel.Location = New System.Drawing.Point(8, 467)
        VUnTributacaoCadItensNFeLabel.Name = "VUnTributacaoCadItensNFeLabel"
        VUnTributacaoCadItensNFeLabel.Size = New System.Drawing.Size(169, 15)
        VUnTributacaoCadItensNFeLabel.TabIndex = 30
        VUnTributacaoCadItensNFeLabel.Text = "v Un Tributacao Cad Itens NFe:"
        '
        'OrigemImpCadItensNFeLabel
        '
        OrigemImpCadItensNFeLabel.AutoSize = True
        OrigemImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 496)
        OrigemImpCadItensNFeLabel.Name = "OrigemImpCadItensNFeLabel"
        OrigemImpCadItensNFeLabel.Size = New System.Drawing.Size(151, 15)
        OrigemImpCadItensNFeLabel.TabIndex = 32
        OrigemImpCadItensNFeLabel.Text = "Origem Imp Cad Itens NFe:"
        '
        'CSTImpCadItensNFeLabel
        '
        CSTImpCadItensNFeLabel.AutoSize = True
        CSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 525)
        CSTImpCadItensNFeLabel.Name = "CSTImpCadItensNFeLabel"
        CSTImpCadItensNFeLabel.Size = New System.Drawing.Size(129, 15)
        CSTImpCadItensNFeLabel.TabIndex = 34
        CSTImpCadItensNFeLabel.Text = "CSTImp Cad Itens NFe:"
        '
        'CSOSNImpCadItensNFeLabel
        '
        CSOSNImpCadItensNFeLabel.AutoSize = True
        CSOSNImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 554)
        CSOSNImpCadItensNFeLabel.Name = "CSOSNImpCadItensNFeLabel"
        CSOSNImpCadItensNFeLabel.Size = New System.Drawing.Size(147, 15)
        CSOSNImpCadItensNFeLabel.TabIndex = 36
        CSOSNImpCadItensNFeLabel.Text = "CSOSNImp Cad Itens NFe:"
        '
        'ModBaseCalcImpCadItensNFeLabel
        '
        ModBaseCalcImpCadItensNFeLabel.AutoSize = True
        ModBaseCalcImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 583)
        ModBaseCalcImpCadItensNFeLabel.Name = "ModBaseCalcImpCadItensNFeLabel"
        ModBaseCalcImpCadItensNFeLabel.Size = New System.Drawing.Size(188, 15)
        ModBaseCalcImpCadItensNFeLabel.TabIndex = 38
        ModBaseCalcImpCadItensNFeLabel.Text = "Mod Base Calc Imp Cad Itens NFe:"
        '
        'PRedBCImpCadItensNFeLabel
        '
        PRedBCImpCadItensNFeLabel.AutoSize = True
        PRedBCImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 612)
        PRedBCImpCadItensNFeLabel.Name = "PRedBCImpCadItensNFeLabel"
        PRedBCImpCadItensNFeLabel.Size = New System.Drawing.Size(155, 15)
        PRedBCImpCadItensNFeLabel.TabIndex = 40
        PRedBCImpCadItensNFeLabel.Text = "p Red BCImp Cad Itens NFe:"
        '
        'VBaseCalcImpCadItensNFeLabel
        '
        VBaseCalcImpCadItensNFeLabel.AutoSize = True
        VBaseCalcImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 641)
        VBaseCalcImpCadItensNFeLabel.Name = "VBaseCalcImpCadItensNFeLabel"
        VBaseCalcImpCadItensNFeLabel.Size = New System.Drawing.Size(169, 15)
        VBaseCalcImpCadItensNFeLabel.TabIndex = 42
        VBaseCalcImpCadItensNFeLabel.Text = "v Base Calc Imp Cad Itens NFe:"
        '
        'PICMSImpCadItensNFeLabel
        '
        PICMSImpCadItensNFeLabel.AutoSize = True
        PICMSImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 670)
        PICMSImpCadItensNFeLabel.Name = "PICMSImpCadItensNFeLabel"
        PICMSImpCadItensNFeLabel.Size = New System.Drawing.Size(147, 15)
        PICMSImpCadItensNFeLabel.TabIndex = 44
        PICMSImpCadItensNFeLabel.Text = "p ICMSImp Cad Itens NFe:"
        '
        'VICMSImpCadItensNFeLabel
        '
        VICMSImpCadItensNFeLabel.AutoSize = True
        VICMSImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 699)
        VICMSImpCadItensNFeLabel.Name = "VICMSImpCadItensNFeLabel"
        VICMSImpCadItensNFeLabel.Size = New System.Drawing.Size(146, 15)
        VICMSImpCadItensNFeLabel.TabIndex = 46
        VICMSImpCadItensNFeLabel.Text = "v ICMSImp Cad Itens NFe:"
        '
        'ModBaseCalcSTImpCadItensNFeLabel
        '
        ModBaseCalcSTImpCadItensNFeLabel.AutoSize = True
        ModBaseCalcSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 728)
        ModBaseCalcSTImpCadItensNFeLabel.Name = "ModBaseCalcSTImpCadItensNFeLabel"
        ModBaseCalcSTImpCadItensNFeLabel.Size = New System.Drawing.Size(202, 15)
        ModBaseCalcSTImpCadItensNFeLabel.TabIndex = 48
        ModBaseCalcSTImpCadItensNFeLabel.Text = "Mod Base Calc STImp Cad Itens NFe:"
        '
        'PMVASTImpCadItensNFeLabel
        '
        PMVASTImpCadItensNFeLabel.AutoSize = True
        PMVASTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 757)
        PMVASTImpCadItensNFeLabel.Name = "PMVASTImpCadItensNFeLabel"
        PMVASTImpCadItensNFeLabel.Size = New System.Drawing.Size(158, 15)
        PMVASTImpCadItensNFeLabel.TabIndex = 50
        PMVASTImpCadItensNFeLabel.Text = "p MVASTImp Cad Itens NFe:"
        '
        'PRedBCSTImpCadItensNFeLabel
        '
        PRedBCSTImpCadItensNFeLabel.AutoSize = True
        PRedBCSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 786)
        PRedBCSTImpCadItensNFeLabel.Name = "PRedBCSTImpCadItensNFeLabel"
        PRedBCSTImpCadItensNFeLabel.Size = New System.Drawing.Size(169, 15)
        PRedBCSTImpCadItensNFeLabel.TabIndex = 52
        PRedBCSTImpCadItensNFeLabel.Text = "p Red BCSTImp Cad Itens NFe:"
        '
        'VBaseCalcSTImpCadItensNFeLabel
        '
        VBaseCalcSTImpCadItensNFeLabel.AutoSize = True
        VBaseCalcSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 815)
        VBaseCalcSTImpCadItensNFeLabel.Name = "VBaseCalcSTImpCadItensNFeLabel"
        VBaseCalcSTImpCadItensNFeLabel.Size = New System.Drawing.Size(183, 15)
        VBaseCalcSTImpCadItensNFeLabel.TabIndex = 54
        VBaseCalcSTImpCadItensNFeLabel.Text = "v Base Calc STImp Cad Itens NFe:"
        '
        'PICMSSTImpCadItensNFeLabel
        '
        PICMSSTImpCadItensNFeLabel.AutoSize = True
        PICMSSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 844)
        PICMSSTImpCadItensNFeLabel.Name = "PICMSSTImpCadItensNFeLabel"
        PICMSSTImpCadItensNFeLabel.Size = New System.Drawing.Size(161, 15)
        PICMSSTImpCadItensNFeLabel.TabIndex = 56
        PICMSSTImpCadItensNFeLabel.Text = "p ICMSSTImp Cad Itens NFe:"
        '
        'VICMSSTImpCadItensNFeLabel
        '
        VICMSSTImpCadItensNFeLabel.AutoSize = True
        VICMSSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 873)
        VICMSSTImpCadItensNFeLabel.Name = "VICMSSTImpCadItensNFeLabel"
        VICMSSTImpCadItensNFeLabel.Size = New System.Drawing.Size(160, 15)
        VICMSSTImpCadItensNFeLabel.TabIndex = 58
        VICMSSTImpCadItensNFeLabel.Text = "v ICMSSTImp Cad Itens NFe:"
        '
        'VBaseCalcSTRetImpCadItensNFeLabel
        '
        VBaseCalcSTRetImpCadItensNFeLabel.AutoSize = True
        VBaseCalcSTRetImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 902)
        VBaseCalcSTRetImpCadItensNFeLabel.Name = "VBaseCalcSTRetImpCadItensNFeLabel"
        VBaseCalcSTRetImpCadItensNFeLabel.Size = New System.Drawing.Size(203, 15)
        VBaseCalcSTRetImpCadItensNFeLabel.TabIndex = 60
        VBaseCalcSTRetImpCadItensNFeLabel.Text = "v Base Calc STRet Imp Cad Itens NFe:"
        '
        'VICMSRetImpCadItensNFeLabel
        '
        VICMSRetImpCadItensNFeLabel.AutoSize = True
        VICMSRetImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 931)
        VICMSRetImpCadItensNFeLabel.Name = "VICMSRetImpCadItensNFeLabel"
        VICMSRetImpCadItensNFeLabel.Size = New System.Drawing.Size(166, 15)
        VICMSRetImpCadItensNFeLabel.TabIndex = 62
        VICMSRetImpCadItensNFeLabel.Text = "v ICMSRet Imp Cad Itens NFe:"
        '
        'VBCSTDestImpCadItensNFeLabel
        '
        VBCSTDestImpCadItensNFeLabel.AutoSize = True
        VBCSTDestImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 960)
        VBCSTDestImpCadItensNFeLabel.Name = "VBCSTDestImpCadItensNFeLabel"
        VBCSTDestImpCadItensNFeLabel.Size = New System.Drawing.Size(172, 15)
        VBCSTDestImpCadItensNFeLabel.TabIndex = 64
        VBCSTDestImpCadItensNFeLabel.Text = "v BCSTDest Imp Cad Itens NFe:"
        '
        'VICMSSTDestImpCadItensNFeLabel
        '
        VICMSSTDestImpCadItensNFeLabel.AutoSize = True
        VICMSSTDestImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 989)
        VICMSSTDestImpCadItensNFeLabel.Name = "VICMSSTDestImpCadItensNFeLabel"
        VICMSSTDestImpCadItensNFeLabel.Size = New System.Drawing.Size(187, 15)
        VICMSSTDestImpCadItensNFeLabel.TabIndex = 66
        VICMSSTDestImpCadItensNFeLabel.Text = "v ICMSSTDest Imp Cad Itens NFe:"
        '
        'MotDestICMSImpCadItensNFeLabel
        '
        MotDestICMSImpCadItensNFeLabel.AutoSize = True
        MotDestICMSImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1018)
        MotDestICMSImpCadItensNFeLabel.Name = "MotDestICMSImpCadItensNFeLabel"
        MotDestICMSImpCadItensNFeLabel.Size = New System.Drawing.Size(189, 15)
        MotDestICMSImpCadItensNFeLabel.TabIndex = 68
        MotDestICMSImpCadItensNFeLabel.Text = "Mot Dest ICMSImp Cad Itens NFe:"
        '
        'PBCOpImpCadItensNFeLabel
        '
        PBCOpImpCadItensNFeLabel.AutoSize = True
        PBCOpImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1047)
        PBCOpImpCadItensNFeLabel.Name = "PBCOpImpCadItensNFeLabel"
        PBCOpImpCadItensNFeLabel.Size = New System.Drawing.Size(151, 15)
        PBCOpImpCadItensNFeLabel.TabIndex = 70
        PBCOpImpCadItensNFeLabel.Text = "p BCOp Imp Cad Itens NFe:"
        '
        'UFSTImpCadItensNFeLabel
        '
        UFSTImpCadItensNFeLabel.AutoSize = True
        UFSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1076)
        UFSTImpCadItensNFeLabel.Name = "UFSTImpCadItensNFeLabel"
        UFSTImpCadItensNFeLabel.Size = New System.Drawing.Size(136, 15)
        UFSTImpCadItensNFeLabel.TabIndex = 72
        UFSTImpCadItensNFeLabel.Text = "UFSTImp Cad Itens NFe:"
        '
        'PCredSNImpCadItensNFeLabel
        '
        PCredSNImpCadItensNFeLabel.AutoSize = True
        PCredSNImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1105)
        PCredSNImpCadItensNFeLabel.Name = "PCredSNImpCadItensNFeLabel"
        PCredSNImpCadItensNFeLabel.Size = New System.Drawing.Size(161, 15)
        PCredSNImpCadItensNFeLabel.TabIndex = 74
        PCredSNImpCadItensNFeLabel.Text = "p Cred SNImp Cad Itens NFe:"
        '
        'VCredICMSSNImpCadItensNFeLabel
        '
        VCredICMSSNImpCadItensNFeLabel.AutoSize = True
        VCredICMSSNImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1134)
        VCredICMSSNImpCadItensNFeLabel.Name = "VCredICMSSNImpCadItensNFeLabel"
        VCredICMSSNImpCadItensNFeLabel.Size = New System.Drawing.Size(189, 15)
        VCredICMSSNImpCadItensNFeLabel.TabIndex = 76
        VCredICMSSNImpCadItensNFeLabel.Text = "v Cred ICMSSNImp Cad Itens NFe:"
        '
        'VICMSDesonImpCadItensNFeLabel
        '
        VICMSDesonImpCadItensNFeLabel.AutoSize = True
        VICMSDesonImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1163)
        VICMSDesonImpCadItensNFeLabel.Name = "VICMSDesonImpCadItensNFeLabel"
        VICMSDesonImpCadItensNFeLabel.Size = New System.Drawing.Size(183, 15)
        VICMSDesonImpCadItensNFeLabel.TabIndex = 78
        VICMSDesonImpCadItensNFeLabel.Text = "v ICMSDeson Imp Cad Itens NFe:"
        '
        'VICMSOpImpCadItensNFeLabel
        '
        VICMSOpImpCadItensNFeLabel.AutoSize = True
        VICMSOpImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1192)
        VICMSOpImpCadItensNFeLabel.Name = "VICMSOpImpCadItensNFeLabel"
        VICMSOpImpCadItensNFeLabel.Size = New System.Drawing.Size(165, 15)
        VICMSOpImpCadItensNFeLabel.TabIndex = 80
        VICMSOpImpCadItensNFeLabel.Text = "v ICMSOp Imp Cad Itens NFe:"
        '
        'PDifImpCadItensNFeLabel
        '
        PDifImpCadItensNFeLabel.AutoSize = True
        PDifImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1221)
        PDifImpCadItensNFeLabel.Name = "PDifImpCadItensNFeLabel"
        PDifImpCadItensNFeLabel.Size = New System.Drawing.Size(137, 15)
        PDifImpCadItensNFeLabel.TabIndex = 82
        PDifImpCadItensNFeLabel.Text = "p Dif Imp Cad Itens NFe:"
        '
        'VICMSDIFImpCadItensNFeLabel
        '
        VICMSDIFImpCadItensNFeLabel.AutoSize = True
        VICMSDIFImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1250)
        VICMSDIFImpCadItensNFeLabel.Name = "VICMSDIFImpCadItensNFeLabel"
        VICMSDIFImpCadItensNFeLabel.Size = New System.Drawing.Size(165, 15)
        VICMSDIFImpCadItensNFeLabel.TabIndex = 84
        VICMSDIFImpCadItensNFeLabel.Text = "v ICMSDIFImp Cad Itens NFe:"
        '
        'ClEnqImpCadItensNFeLabel
        '
        ClEnqImpCadItensNFeLabel.AutoSize = True
        ClEnqImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1279)
        ClEnqImpCadItensNFeLabel.Name = "ClEnqImpCadItensNFeLabel"
        ClEnqImpCadItensNFeLabel.Size = New System.Drawing.Size(143, 15)
        ClEnqImpCadItensNFeLabel.TabIndex = 86
        ClEnqImpCadItensNFeLabel.Text = "cl Enq Imp Cad Itens NFe:"
        '
        'CNPJProdImpCadItensNFeLabel
        '
        CNPJProdImpCadItensNFeLabel.AutoSize = True
        CNPJProdImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1308)
        CNPJProdImpCadItensNFeLabel.Name = "CNPJProdImpCadItensNFeLabel"
        CNPJProdImpCadItensNFeLabel.Size = New System.Drawing.Size(163, 15)
        CNPJProdImpCadItensNFeLabel.TabIndex = 88
        CNPJProdImpCadItensNFeLabel.Text = "CNPJProd Imp Cad Itens NFe:"
        '
        'CSeloImpCadItensNFeLabel
        '
        CSeloImpCadItensNFeLabel.AutoSize = True
        CSeloImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1337)
        CSeloImpCadItensNFeLabel.Name = "CSeloImpCadItensNFeLabel"
        CSeloImpCadItensNFeLabel.Size = New System.Drawing.Size(143, 15)
        CSeloImpCadItensNFeLabel.TabIndex = 90
        CSeloImpCadItensNFeLabel.Text = "c Selo Imp Cad Itens NFe:"
        '
        'CEnqImpCadItensNFeLabel
        '
        CEnqImpCadItensNFeLabel.AutoSize = True
        CEnqImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1366)
        CEnqImpCadItensNFeLabel.Name = "CEnqImpCadItensNFeLabel"
        CEnqImpCadItensNFeLabel.Size = New System.Drawing.Size(140, 15)
        CEnqImpCadItensNFeLabel.TabIndex = 92
        CEnqImpCadItensNFeLabel.Text = "c Enq Imp Cad Itens NFe:"
        '
        'CSTIPIImpCadItensNFeLabel
        '
        CSTIPIImpCadItensNFeLabel.AutoSize = True
        CSTIPIImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1395)
        CSTIPIImpCadItensNFeLabel.Name = "CSTIPIImpCadItensNFeLabel"
        CSTIPIImpCadItensNFeLabel.Size = New System.Drawing.Size(144, 15)
        CSTIPIImpCadItensNFeLabel.TabIndex = 94
        CSTIPIImpCadItensNFeLabel.Text = "CSTIPIImp Cad Itens NFe:"
        '
        'VBaseCalcIPIImpCadItensNFeLabel
        '
        VBaseCalcIPIImpCadItensNFeLabel.AutoSize = True
        VBaseCalcIPIImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1424)
        VBaseCalcIPIImpCadItensNFeLabel.Name = "VBaseCalcIPIImpCadItensNFeLabel"
        VBaseCalcIPIImpCadItensNFeLabel.Size = New System.Drawing.Size(184, 15)
        VBaseCalcIPIImpCadItensNFeLabel.TabIndex = 96
        VBaseCalcIPIImpCadItensNFeLabel.Text = "v Base Calc IPIImp Cad Itens NFe:"
        '
        'PIPIImpCadItensNFeLabel
        '
        PIPIImpCadItensNFeLabel.AutoSize = True
        PIPIImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1453)
        PIPIImpCadItensNFeLabel.Name = "PIPIImpCadItensNFeLabel"
        PIPIImpCadItensNFeLabel.Size = New System.Drawing.Size(133, 15)
        PIPIImpCadItensNFeLabel.TabIndex = 98
        PIPIImpCadItensNFeLabel.Text = "p IPIImp Cad Itens NFe:"
        '
        'VIPIImpCadItensNFeLabel
        '
        VIPIImpCadItensNFeLabel.AutoSize = True
        VIPIImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1482)
        VIPIImpCadItensNFeLabel.Name = "VIPIImpCadItensNFeLabel"
        VIPIImpCadItensNFeLabel.Size = New System.Drawing.Size(132, 15)
        VIPIImpCadItensNFeLabel.TabIndex = 100
        VIPIImpCadItensNFeLabel.Text = "v IPIImp Cad Itens NFe:"
        '
        'QUnidImpCadItensNFeLabel
        '
        QUnidImpCadItensNFeLabel.AutoSize = True
        QUnidImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1511)
        QUnidImpCadItensNFeLabel.Name = "QUnidImpCadItensNFeLabel"
        QUnidImpCadItensNFeLabel.Size = New System.Drawing.Size(146, 15)
        QUnidImpCadItensNFeLabel.TabIndex = 102
        QUnidImpCadItensNFeLabel.Text = "q Unid Imp Cad Itens NFe:"
        '
        'VUnidImpCadItensNFeLabel
        '
        VUnidImpCadItensNFeLabel.AutoSize = True
        VUnidImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1540)
        VUnidImpCadItensNFeLabel.Name = "VUnidImpCadItensNFeLabel"
        VUnidImpCadItensNFeLabel.Size = New System.Drawing.Size(145, 15)
        VUnidImpCadItensNFeLabel.TabIndex = 104
        VUnidImpCadItensNFeLabel.Text = "v Unid Imp Cad Itens NFe:"
        '
        'VBaseCalcIInfoImpCadItensNFeLabel
        '
        VBaseCalcIInfoImpCadItensNFeLabel.AutoSize = True
        VBaseCalcIInfoImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1569)
        VBaseCalcIInfoImpCadItensNFeLabel.Name = "VBaseCalcIInfoImpCadItensNFeLabel"
        VBaseCalcIInfoImpCadItensNFeLabel.Size = New System.Drawing.Size(198, 15)
        VBaseCalcIInfoImpCadItensNFeLabel.TabIndex = 106
        VBaseCalcIInfoImpCadItensNFeLabel.Text = "v Base Calc IInfo Imp Cad Itens NFe:"
        '
        'VDespAduImpCadItensNFeLabel
        '
        VDespAduImpCadItensNFeLabel.AutoSize = True
        VDespAduImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1598)
        VDespAduImpCadItensNFeLabel.Name = "VDespAduImpCadItensNFeLabel"
        VDespAduImpCadItensNFeLabel.Size = New System.Drawing.Size(172, 15)
        VDespAduImpCadItensNFeLabel.TabIndex = 108
        VDespAduImpCadItensNFeLabel.Text = "v Desp Adu Imp Cad Itens NFe:"
        '
        'VIInfoImpCadItensNFeLabel
        '
        VIInfoImpCadItensNFeLabel.AutoSize = True
        VIInfoImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1627)
        VIInfoImpCadItensNFeLabel.Name = "VIInfoImpCadItensNFeLabel"
        VIInfoImpCadItensNFeLabel.Size = New System.Drawing.Size(146, 15)
        VIInfoImpCadItensNFeLabel.TabIndex = 110
        VIInfoImpCadItensNFeLabel.Text = "v IInfo Imp Cad Itens NFe:"
        '
        'VIOFImpCadItensNFeLabel
        '
        VIOFImpCadItensNFeLabel.AutoSize = True
        VIOFImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1656)
        VIOFImpCadItensNFeLabel.Name = "VIOFImpCadItensNFeLabel"
        VIOFImpCadItensNFeLabel.Size = New System.Drawing.Size(136, 15)
        VIOFImpCadItensNFeLabel.TabIndex = 112
        VIOFImpCadItensNFeLabel.Text = "v IOFImp Cad Itens NFe:"
        '
        'CSTPISImpCadItensNFeLabel
        '
        CSTPISImpCadItensNFeLabel.AutoSize = True
        CSTPISImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1685)
        CSTPISImpCadItensNFeLabel.Name = "CSTPISImpCadItensNFeLabel"
        CSTPISImpCadItensNFeLabel.Size = New System.Drawing.Size(147, 15)
        CSTPISImpCadItensNFeLabel.TabIndex = 114
        CSTPISImpCadItensNFeLabel.Text = "CSTPISImp Cad Itens NFe:"
        '
        'VBaseCalcPISImpCadItensNFeLabel
        '
        VBaseCalcPISImpCadItensNFeLabel.AutoSize = True
        VBaseCalcPISImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1714)
        VBaseCalcPISImpCadItensNFeLabel.Name = "VBaseCalcPISImpCadItensNFeLabel"
        VBaseCalcPISImpCadItensNFeLabel.Size = New System.Drawing.Size(187, 15)
        VBaseCalcPISImpCadItensNFeLabel.TabIndex = 116
        VBaseCalcPISImpCadItensNFeLabel.Text = "v Base Calc PISImp Cad Itens NFe:"
        '
        'PPISImpCadItensNFeLabel
        '
        PPISImpCadItensNFeLabel.AutoSize = True
        PPISImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1743)
        PPISImpCadItensNFeLabel.Name = "PPISImpCadItensNFeLabel"
        PPISImpCadItensNFeLabel.Size = New System.Drawing.Size(136, 15)
        PPISImpCadItensNFeLabel.TabIndex = 118
        PPISImpCadItensNFeLabel.Text = "p PISImp Cad Itens NFe:"
        '
        'VPISImpCadItensNFeLabel
        '
        VPISImpCadItensNFeLabel.AutoSize = True
        VPISImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1772)
        VPISImpCadItensNFeLabel.Name = "VPISImpCadItensNFeLabel"
        VPISImpCadItensNFeLabel.Size = New System.Drawing.Size(135, 15)
        VPISImpCadItensNFeLabel.TabIndex = 120
        VPISImpCadItensNFeLabel.Text = "v PISImp Cad Itens NFe:"
        '
        'QBaseCalcProdPISImpCadItensNFeLabel
        '
        QBaseCalcProdPISImpCadItensNFeLabel.AutoSize = True
        QBaseCalcProdPISImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1801)
        QBaseCalcProdPISImpCadItensNFeLabel.Name = "QBaseCalcProdPISImpCadItensNFeLabel"
        QBaseCalcProdPISImpCadItensNFeLabel.Size = New System.Drawing.Size(216, 15)
        QBaseCalcProdPISImpCadItensNFeLabel.TabIndex = 122
        QBaseCalcProdPISImpCadItensNFeLabel.Text = "q Base Calc Prod PISImp Cad Itens NFe:"
        '
        'VAliqProdPISImpCadItensNFeLabel
        '
        VAliqProdPISImpCadItensNFeLabel.AutoSize = True
        VAliqProdPISImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1830)
        VAliqProdPISImpCadItensNFeLabel.Name = "VAliqProdPISImpCadItensNFeLabel"
        VAliqProdPISImpCadItensNFeLabel.Size = New System.Drawing.Size(187, 15)
        VAliqProdPISImpCadItensNFeLabel.TabIndex = 124
        VAliqProdPISImpCadItensNFeLabel.Text = "v Aliq Prod PISImp Cad Itens NFe:"
        '
        'VBaseCalcPISSTImpCadItensNFeLabel
        '
        VBaseCalcPISSTImpCadItensNFeLabel.AutoSize = True
        VBaseCalcPISSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1859)
        VBaseCalcPISSTImpCadItensNFeLabel.Name = "VBaseCalcPISSTImpCadItensNFeLabel"
        VBaseCalcPISSTImpCadItensNFeLabel.Size = New System.Drawing.Size(201, 15)
        VBaseCalcPISSTImpCadItensNFeLabel.TabIndex = 126
        VBaseCalcPISSTImpCadItensNFeLabel.Text = "v Base Calc PISSTImp Cad Itens NFe:"
        '
        'PPISSTImpCadItensNFeLabel
        '
        PPISSTImpCadItensNFeLabel.AutoSize = True
        PPISSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1888)
        PPISSTImpCadItensNFeLabel.Name = "PPISSTImpCadItensNFeLabel"
        PPISSTImpCadItensNFeLabel.Size = New System.Drawing.Size(150, 15)
        PPISSTImpCadItensNFeLabel.TabIndex = 128
        PPISSTImpCadItensNFeLabel.Text = "p PISSTImp Cad Itens NFe:"
        '
        'VPISSTImpCadItensNFeLabel
        '
        VPISSTImpCadItensNFeLabel.AutoSize = True
        VPISSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1917)
        VPISSTImpCadItensNFeLabel.Name = "VPISSTImpCadItensNFeLabel"
        VPISSTImpCadItensNFeLabel.Size = New System.Drawing.Size(149, 15)
        VPISSTImpCadItensNFeLabel.TabIndex = 130
        VPISSTImpCadItensNFeLabel.Text = "v PISSTImp Cad Itens NFe:"
        '
        'QBaseCalcProdPISSTImpCadItensNFeLabel
        '
        QBaseCalcProdPISSTImpCadItensNFeLabel.AutoSize = True
        QBaseCalcProdPISSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1946)
        QBaseCalcProdPISSTImpCadItensNFeLabel.Name = "QBaseCalcProdPISSTImpCadItensNFeLabel"
        QBaseCalcProdPISSTImpCadItensNFeLabel.Size = New System.Drawing.Size(230, 15)
        QBaseCalcProdPISSTImpCadItensNFeLabel.TabIndex = 132
        QBaseCalcProdPISSTImpCadItensNFeLabel.Text = "q Base Calc Prod PISSTImp Cad Itens NFe:"
        '
        'VAliqProdPISSTImpCadItensNFeLabel
        '
        VAliqProdPISSTImpCadItensNFeLabel.AutoSize = True
        VAliqProdPISSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 1975)
        VAliqProdPISSTImpCadItensNFeLabel.Name = "VAliqProdPISSTImpCadItensNFeLabel"
        VAliqProdPISSTImpCadItensNFeLabel.Size = New System.Drawing.Size(201, 15)
        VAliqProdPISSTImpCadItensNFeLabel.TabIndex = 134
        VAliqProdPISSTImpCadItensNFeLabel.Text = "v Aliq Prod PISSTImp Cad Itens NFe:"
        '
        'CSTCofinsImpCadItensNFeLabel
        '
        CSTCofinsImpCadItensNFeLabel.AutoSize = True
        CSTCofinsImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2004)
        CSTCofinsImpCadItensNFeLabel.Name = "CSTCofinsImpCadItensNFeLabel"
        CSTCofinsImpCadItensNFeLabel.Size = New System.Drawing.Size(165, 15)
        CSTCofinsImpCadItensNFeLabel.TabIndex = 136
        CSTCofinsImpCadItensNFeLabel.Text = "CSTCofins Imp Cad Itens NFe:"
        '
        'VBaseCalcCofinsImpCadItensNFeLabel
        '
        VBaseCalcCofinsImpCadItensNFeLabel.AutoSize = True
        VBaseCalcCofinsImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2033)
        VBaseCalcCofinsImpCadItensNFeLabel.Name = "VBaseCalcCofinsImpCadItensNFeLabel"
        VBaseCalcCofinsImpCadItensNFeLabel.Size = New System.Drawing.Size(205, 15)
        VBaseCalcCofinsImpCadItensNFeLabel.TabIndex = 138
        VBaseCalcCofinsImpCadItensNFeLabel.Text = "v Base Calc Cofins Imp Cad Itens NFe:"
        '
        'PCofinsImpCadItensNFeLabel
        '
        PCofinsImpCadItensNFeLabel.AutoSize = True
        PCofinsImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2062)
        PCofinsImpCadItensNFeLabel.Name = "PCofinsImpCadItensNFeLabel"
        PCofinsImpCadItensNFeLabel.Size = New System.Drawing.Size(154, 15)
        PCofinsImpCadItensNFeLabel.TabIndex = 140
        PCofinsImpCadItensNFeLabel.Text = "p Cofins Imp Cad Itens NFe:"
        '
        'VCofinsImpCadItensNFeLabel
        '
        VCofinsImpCadItensNFeLabel.AutoSize = True
        VCofinsImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2091)
        VCofinsImpCadItensNFeLabel.Name = "VCofinsImpCadItensNFeLabel"
        VCofinsImpCadItensNFeLabel.Size = New System.Drawing.Size(153, 15)
        VCofinsImpCadItensNFeLabel.TabIndex = 142
        VCofinsImpCadItensNFeLabel.Text = "v Cofins Imp Cad Itens NFe:"
        '
        'QBaseCalcProdCofinsImpCadItensNFeLabel
        '
        QBaseCalcProdCofinsImpCadItensNFeLabel.AutoSize = True
        QBaseCalcProdCofinsImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2120)
        QBaseCalcProdCofinsImpCadItensNFeLabel.Name = "QBaseCalcProdCofinsImpCadItensNFeLabel"
        QBaseCalcProdCofinsImpCadItensNFeLabel.Size = New System.Drawing.Size(234, 15)
        QBaseCalcProdCofinsImpCadItensNFeLabel.TabIndex = 144
        QBaseCalcProdCofinsImpCadItensNFeLabel.Text = "q Base Calc Prod Cofins Imp Cad Itens NFe:"
        '
        'VAliqProdCofinsImpCadItensNFeLabel
        '
        VAliqProdCofinsImpCadItensNFeLabel.AutoSize = True
        VAliqProdCofinsImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2149)
        VAliqProdCofinsImpCadItensNFeLabel.Name = "VAliqProdCofinsImpCadItensNFeLabel"
        VAliqProdCofinsImpCadItensNFeLabel.Size = New System.Drawing.Size(205, 15)
        VAliqProdCofinsImpCadItensNFeLabel.TabIndex = 146
        VAliqProdCofinsImpCadItensNFeLabel.Text = "v Aliq Prod Cofins Imp Cad Itens NFe:"
        '
        'VBaseCalcCofinsSTImpCadItensNFeLabel
        '
        VBaseCalcCofinsSTImpCadItensNFeLabel.AutoSize = True
        VBaseCalcCofinsSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2178)
        VBaseCalcCofinsSTImpCadItensNFeLabel.Name = "VBaseCalcCofinsSTImpCadItensNFeLabel"
        VBaseCalcCofinsSTImpCadItensNFeLabel.Size = New System.Drawing.Size(219, 15)
        VBaseCalcCofinsSTImpCadItensNFeLabel.TabIndex = 148
        VBaseCalcCofinsSTImpCadItensNFeLabel.Text = "v Base Calc Cofins STImp Cad Itens NFe:"
        '
        'PCofinsSTImpCadItensNFeLabel
        '
        PCofinsSTImpCadItensNFeLabel.AutoSize = True
        PCofinsSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2207)
        PCofinsSTImpCadItensNFeLabel.Name = "PCofinsSTImpCadItensNFeLabel"
        PCofinsSTImpCadItensNFeLabel.Size = New System.Drawing.Size(168, 15)
        PCofinsSTImpCadItensNFeLabel.TabIndex = 150
        PCofinsSTImpCadItensNFeLabel.Text = "p Cofins STImp Cad Itens NFe:"
        '
        'VCofinsSTImpCadItensNFeLabel
        '
        VCofinsSTImpCadItensNFeLabel.AutoSize = True
        VCofinsSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2236)
        VCofinsSTImpCadItensNFeLabel.Name = "VCofinsSTImpCadItensNFeLabel"
        VCofinsSTImpCadItensNFeLabel.Size = New System.Drawing.Size(167, 15)
        VCofinsSTImpCadItensNFeLabel.TabIndex = 152
        VCofinsSTImpCadItensNFeLabel.Text = "v Cofins STImp Cad Itens NFe:"
        '
        'QBaseCalcCofinsSTImpCadItensNFeLabel
        '
        QBaseCalcCofinsSTImpCadItensNFeLabel.AutoSize = True
        QBaseCalcCofinsSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2265)
        QBaseCalcCofinsSTImpCadItensNFeLabel.Name = "QBaseCalcCofinsSTImpCadItensNFeLabel"
        QBaseCalcCofinsSTImpCadItensNFeLabel.Size = New System.Drawing.Size(220, 15)
        QBaseCalcCofinsSTImpCadItensNFeLabel.TabIndex = 154
        QBaseCalcCofinsSTImpCadItensNFeLabel.Text = "q Base Calc Cofins STImp Cad Itens NFe:"
        '
        'VAliqProdCofinsSTImpCadItensNFeLabel
        '
        VAliqProdCofinsSTImpCadItensNFeLabel.AutoSize = True
        VAliqProdCofinsSTImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2294)
        VAliqProdCofinsSTImpCadItensNFeLabel.Name = "VAliqProdCofinsSTImpCadItensNFeLabel"
        VAliqProdCofinsSTImpCadItensNFeLabel.Size = New System.Drawing.Size(219, 15)
        VAliqProdCofinsSTImpCadItensNFeLabel.TabIndex = 156
        VAliqProdCofinsSTImpCadItensNFeLabel.Text = "v Aliq Prod Cofins STImp Cad Itens NFe:"
        '
        'VBaseCalcISSQNImpCadItensNFeLabel
        '
        VBaseCalcISSQNImpCadItensNFeLabel.AutoSize = True
        VBaseCalcISSQNImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2323)
        VBaseCalcISSQNImpCadItensNFeLabel.Name = "VBaseCalcISSQNImpCadItensNFeLabel"
        VBaseCalcISSQNImpCadItensNFeLabel.Size = New System.Drawing.Size(205, 15)
        VBaseCalcISSQNImpCadItensNFeLabel.TabIndex = 158
        VBaseCalcISSQNImpCadItensNFeLabel.Text = "v Base Calc ISSQNImp Cad Itens NFe:"
        '
        'VAliqSSQNImpCadItensNFeLabel
        '
        VAliqSSQNImpCadItensNFeLabel.AutoSize = True
        VAliqSSQNImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2352)
        VAliqSSQNImpCadItensNFeLabel.Name = "VAliqSSQNImpCadItensNFeLabel"
        VAliqSSQNImpCadItensNFeLabel.Size = New System.Drawing.Size(173, 15)
        VAliqSSQNImpCadItensNFeLabel.TabIndex = 160
        VAliqSSQNImpCadItensNFeLabel.Text = "v Aliq SSQNImp Cad Itens NFe:"
        '
        'CMunFGSSQNImpCadItensNFeLabel
        '
        CMunFGSSQNImpCadItensNFeLabel.AutoSize = True
        CMunFGSSQNImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2381)
        CMunFGSSQNImpCadItensNFeLabel.Name = "CMunFGSSQNImpCadItensNFeLabel"
        CMunFGSSQNImpCadItensNFeLabel.Size = New System.Drawing.Size(191, 15)
        CMunFGSSQNImpCadItensNFeLabel.TabIndex = 162
        CMunFGSSQNImpCadItensNFeLabel.Text = "c Mun FGSSQNImp Cad Itens NFe:"
        '
        'CLisServSSQNImpCadItensNFeLabel
        '
        CLisServSSQNImpCadItensNFeLabel.AutoSize = True
        CLisServSSQNImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2410)
        CLisServSSQNImpCadItensNFeLabel.Name = "CLisServSSQNImpCadItensNFeLabel"
        CLisServSSQNImpCadItensNFeLabel.Size = New System.Drawing.Size(192, 15)
        CLisServSSQNImpCadItensNFeLabel.TabIndex = 164
        CLisServSSQNImpCadItensNFeLabel.Text = "c Lis Serv SSQNImp Cad Itens NFe:"
        '
        'CSitTribSSQNImpCadItensNFeLabel
        '
        CSitTribSSQNImpCadItensNFeLabel.AutoSize = True
        CSitTribSSQNImpCadItensNFeLabel.Location = New System.Drawing.Point(8, 2439)
        CSitTribSSQNImpCadItensNFeLabel.Name = "CSitTribSSQNImpCadItensNFeLabel"
        CSitTribSSQNImpCadItensNFeLabel.Size = New System.Drawing.Size(189, 15)
        CSitTribSSQNImpCadItensNFeLabel.TabIndex = 166
        CSitTribSSQNImpCadItensNFeLabel.Text = "c Sit Trib SSQNImp Cad Itens NFe:"
        '
        'InfoAdicionalProdCadItensNFeLabel
        '
        InfoAdicionalProdCadItensNFeLabel.AutoSize = True
        InfoAdicionalProdCadItensNFeLabel.Location = New System.Drawing.Point(8, 2468)
        InfoAdicionalProdCadItensNFeLabel.Name = "InfoAdicionalProdCadItensNFeLabel"
        InfoAdicionalProdCadItensNFeLabel.Size = New System.Drawing.Size(189, 15)
        InfoAdicionalProdCadItensNFeLabel.TabIndex = 168
        InfoAdicionalProdCadItensNFeLabel.Text = "Info Adicional Prod Cad Itens NFe:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(ControleCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.ControleCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CProdutoCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CProdutoCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CEANCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CEANCadItensNFeTextBox)
        Me.Panel1.Controls.Add(NomeProdutoCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.NomeProdutoCadItensNFeTextBox)
        Me.Panel1.Controls.Add(NCMCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.NCMCadItensNFeTextBox)
        Me.Panel1.Controls.Add(NveOpcCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.NveOpcCadItensNFeTextBox)
        Me.Panel1.Controls.Add(EXTIPECadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.EXTIPECadItensNFeTextBox)
        Me.Panel1.Controls.Add(CFOPCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CFOPCadItensNFeTextBox)
        Me.Panel1.Controls.Add(UComercializacaoCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.UComercializacaoCadItensNFeComboBox)
        Me.Panel1.Controls.Add(QComercializacaoCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.QComercializacaoCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VUnComercializacaoCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VUnComercializacaoCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CEANTributacaoCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CEANTributacaoCadItensNFeTextBox)
        Me.Panel1.Controls.Add(UTributacaoCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.UTributacaoCadItensNFeComboBox)
        Me.Panel1.Controls.Add(QTributacaoCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.QTributacaoCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VUnTributacaoCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VUnTributacaoCadItensNFeTextBox)
        Me.Panel1.Controls.Add(OrigemImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.OrigemImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CSOSNImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CSOSNImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(ModBaseCalcImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.ModBaseCalcImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PRedBCImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PRedBCImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VBaseCalcImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VBaseCalcImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PICMSImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PICMSImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VICMSImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VICMSImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(ModBaseCalcSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.ModBaseCalcSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PMVASTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PMVASTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PRedBCSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PRedBCSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VBaseCalcSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VBaseCalcSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PICMSSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PICMSSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VICMSSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VICMSSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VBaseCalcSTRetImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VBaseCalcSTRetImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VICMSRetImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VICMSRetImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VBCSTDestImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VBCSTDestImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VICMSSTDestImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VICMSSTDestImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(MotDestICMSImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.MotDestICMSImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PBCOpImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PBCOpImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(UFSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.UFSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PCredSNImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PCredSNImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VCredICMSSNImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VCredICMSSNImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VICMSDesonImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VICMSDesonImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VICMSOpImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VICMSOpImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PDifImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PDifImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VICMSDIFImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VICMSDIFImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(ClEnqImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.ClEnqImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CNPJProdImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CNPJProdImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CSeloImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CSeloImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CEnqImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CEnqImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CSTIPIImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CSTIPIImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VBaseCalcIPIImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VBaseCalcIPIImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PIPIImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PIPIImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VIPIImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VIPIImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(QUnidImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.QUnidImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VUnidImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VUnidImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VBaseCalcIInfoImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VBaseCalcIInfoImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VDespAduImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VDespAduImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VIInfoImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VIInfoImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VIOFImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VIOFImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CSTPISImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CSTPISImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VBaseCalcPISImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VBaseCalcPISImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PPISImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PPISImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VPISImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VPISImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(QBaseCalcProdPISImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.QBaseCalcProdPISImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VAliqProdPISImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VAliqProdPISImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VBaseCalcPISSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VBaseCalcPISSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PPISSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PPISSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VPISSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VPISSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(QBaseCalcProdPISSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.QBaseCalcProdPISSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VAliqProdPISSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VAliqProdPISSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CSTCofinsImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CSTCofinsImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VBaseCalcCofinsImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VBaseCalcCofinsImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PCofinsImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PCofinsImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VCofinsImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VCofinsImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(QBaseCalcProdCofinsImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.QBaseCalcProdCofinsImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VAliqProdCofinsImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VAliqProdCofinsImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VBaseCalcCofinsSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VBaseCalcCofinsSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(PCofinsSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.PCofinsSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VCofinsSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VCofinsSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(QBaseCalcCofinsSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.QBaseCalcCofinsSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VAliqProdCofinsSTImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VAliqProdCofinsSTImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VBaseCalcISSQNImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VBaseCalcISSQNImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(VAliqSSQNImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.VAliqSSQNImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CMunFGSSQNImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CMunFGSSQNImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CLisServSSQNImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CLisServSSQNImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(CSitTribSSQNImpCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.CSitTribSSQNImpCadItensNFeTextBox)
        Me.Panel1.Controls.Add(InfoAdicionalProdCadItensNFeLabel)
        Me.Panel1.Controls.Add(Me.InfoAdicionalProdCadItensNFeTextBox)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(261, 284)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 10)
        Me.Panel1.TabIndex = 0
        '
        'ControleCadItensNFeTextBox
        '
        Me.ControleCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "ControleCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ControleCadItensNFeTextBox.Location = New System.Drawing.Point(248, 29)
        Me.ControleCadItensNFeTextBox.Name = "ControleCadItensNFeTextBox"
        Me.ControleCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.ControleCadItensNFeTextBox.TabIndex = 1
        '
        'CadastroItens_NFeBindingSource
        '
        Me.CadastroItens_NFeBindingSource.DataMember = "CadastroItens_NFe"
        Me.CadastroItens_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CProdutoCadItensNFeTextBox
        '
        Me.CProdutoCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "cProdutoCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CProdutoCadItensNFeTextBox.Location = New System.Drawing.Point(248, 58)
        Me.CProdutoCadItensNFeTextBox.Name = "CProdutoCadItensNFeTextBox"
        Me.CProdutoCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CProdutoCadItensNFeTextBox.TabIndex = 3
        '
        'CEANCadItensNFeTextBox
        '
        Me.CEANCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "cEANCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CEANCadItensNFeTextBox.Location = New System.Drawing.Point(248, 87)
        Me.CEANCadItensNFeTextBox.Name = "CEANCadItensNFeTextBox"
        Me.CEANCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CEANCadItensNFeTextBox.TabIndex = 5
        '
        'NomeProdutoCadItensNFeTextBox
        '
        Me.NomeProdutoCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "NomeProdutoCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NomeProdutoCadItensNFeTextBox.Location = New System.Drawing.Point(248, 116)
        Me.NomeProdutoCadItensNFeTextBox.Name = "NomeProdutoCadItensNFeTextBox"
        Me.NomeProdutoCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.NomeProdutoCadItensNFeTextBox.TabIndex = 7
        '
        'NCMCadItensNFeTextBox
        '
        Me.NCMCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "NCMCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NCMCadItensNFeTextBox.Location = New System.Drawing.Point(248, 145)
        Me.NCMCadItensNFeTextBox.Name = "NCMCadItensNFeTextBox"
        Me.NCMCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.NCMCadItensNFeTextBox.TabIndex = 9
        '
        'NveOpcCadItensNFeTextBox
        '
        Me.NveOpcCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "NveOpcCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NveOpcCadItensNFeTextBox.Location = New System.Drawing.Point(248, 174)
        Me.NveOpcCadItensNFeTextBox.Name = "NveOpcCadItensNFeTextBox"
        Me.NveOpcCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.NveOpcCadItensNFeTextBox.TabIndex = 11
        '
        'EXTIPECadItensNFeTextBox
        '
        Me.EXTIPECadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "EXTIPECadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.EXTIPECadItensNFeTextBox.Location = New System.Drawing.Point(248, 203)
        Me.EXTIPECadItensNFeTextBox.Name = "EXTIPECadItensNFeTextBox"
        Me.EXTIPECadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.EXTIPECadItensNFeTextBox.TabIndex = 13
        '
        'CFOPCadItensNFeTextBox
        '
        Me.CFOPCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "CFOPCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CFOPCadItensNFeTextBox.Location = New System.Drawing.Point(248, 232)
        Me.CFOPCadItensNFeTextBox.Name = "CFOPCadItensNFeTextBox"
        Me.CFOPCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CFOPCadItensNFeTextBox.TabIndex = 15
        '
        'UComercializacaoCadItensNFeComboBox
        '
        Me.UComercializacaoCadItensNFeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "uComercializacaoCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.UComercializacaoCadItensNFeComboBox.FormattingEnabled = True
        Me.UComercializacaoCadItensNFeComboBox.Location = New System.Drawing.Point(248, 261)
        Me.UComercializacaoCadItensNFeComboBox.Name = "UComercializacaoCadItensNFeComboBox"
        Me.UComercializacaoCadItensNFeComboBox.Size = New System.Drawing.Size(121, 23)
        Me.UComercializacaoCadItensNFeComboBox.TabIndex = 17
        '
        'QComercializacaoCadItensNFeTextBox
        '
        Me.QComercializacaoCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "qComercializacaoCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.QComercializacaoCadItensNFeTextBox.Location = New System.Drawing.Point(248, 290)
        Me.QComercializacaoCadItensNFeTextBox.Name = "QComercializacaoCadItensNFeTextBox"
        Me.QComercializacaoCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.QComercializacaoCadItensNFeTextBox.TabIndex = 19
        '
        'VUnComercializacaoCadItensNFeTextBox
        '
        Me.VUnComercializacaoCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vUnComercializacaoCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VUnComercializacaoCadItensNFeTextBox.Location = New System.Drawing.Point(248, 319)
        Me.VUnComercializacaoCadItensNFeTextBox.Name = "VUnComercializacaoCadItensNFeTextBox"
        Me.VUnComercializacaoCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VUnComercializacaoCadItensNFeTextBox.TabIndex = 21
        '
        'CEANTributacaoCadItensNFeTextBox
        '
        Me.CEANTributacaoCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "cEANTributacaoCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CEANTributacaoCadItensNFeTextBox.Location = New System.Drawing.Point(248, 377)
        Me.CEANTributacaoCadItensNFeTextBox.Name = "CEANTributacaoCadItensNFeTextBox"
        Me.CEANTributacaoCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CEANTributacaoCadItensNFeTextBox.TabIndex = 25
        '
        'UTributacaoCadItensNFeComboBox
        '
        Me.UTributacaoCadItensNFeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "uTributacaoCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.UTributacaoCadItensNFeComboBox.FormattingEnabled = True
        Me.UTributacaoCadItensNFeComboBox.Location = New System.Drawing.Point(248, 406)
        Me.UTributacaoCadItensNFeComboBox.Name = "UTributacaoCadItensNFeComboBox"
        Me.UTributacaoCadItensNFeComboBox.Size = New System.Drawing.Size(121, 23)
        Me.UTributacaoCadItensNFeComboBox.TabIndex = 27
        '
        'QTributacaoCadItensNFeTextBox
        '
        Me.QTributacaoCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "qTributacaoCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.QTributacaoCadItensNFeTextBox.Location = New System.Drawing.Point(248, 435)
        Me.QTributacaoCadItensNFeTextBox.Name = "QTributacaoCadItensNFeTextBox"
        Me.QTributacaoCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.QTributacaoCadItensNFeTextBox.TabIndex = 29
        '
        'VUnTributacaoCadItensNFeTextBox
        '
        Me.VUnTributacaoCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vUnTributacaoCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VUnTributacaoCadItensNFeTextBox.Location = New System.Drawing.Point(248, 464)
        Me.VUnTributacaoCadItensNFeTextBox.Name = "VUnTributacaoCadItensNFeTextBox"
        Me.VUnTributacaoCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VUnTributacaoCadItensNFeTextBox.TabIndex = 31
        '
        'OrigemImpCadItensNFeTextBox
        '
        Me.OrigemImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "OrigemImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.OrigemImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 493)
        Me.OrigemImpCadItensNFeTextBox.Name = "OrigemImpCadItensNFeTextBox"
        Me.OrigemImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.OrigemImpCadItensNFeTextBox.TabIndex = 33
        '
        'CSTImpCadItensNFeTextBox
        '
        Me.CSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "CSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 522)
        Me.CSTImpCadItensNFeTextBox.Name = "CSTImpCadItensNFeTextBox"
        Me.CSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CSTImpCadItensNFeTextBox.TabIndex = 35
        '
        'CSOSNImpCadItensNFeTextBox
        '
        Me.CSOSNImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "CSOSNImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CSOSNImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 551)
        Me.CSOSNImpCadItensNFeTextBox.Name = "CSOSNImpCadItensNFeTextBox"
        Me.CSOSNImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CSOSNImpCadItensNFeTextBox.TabIndex = 37
        '
        'ModBaseCalcImpCadItensNFeTextBox
        '
        Me.ModBaseCalcImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "ModBaseCalcImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ModBaseCalcImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 580)
        Me.ModBaseCalcImpCadItensNFeTextBox.Name = "ModBaseCalcImpCadItensNFeTextBox"
        Me.ModBaseCalcImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.ModBaseCalcImpCadItensNFeTextBox.TabIndex = 39
        '
        'PRedBCImpCadItensNFeTextBox
        '
        Me.PRedBCImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pRedBCImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PRedBCImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 609)
        Me.PRedBCImpCadItensNFeTextBox.Name = "PRedBCImpCadItensNFeTextBox"
        Me.PRedBCImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PRedBCImpCadItensNFeTextBox.TabIndex = 41
        '
        'VBaseCalcImpCadItensNFeTextBox
        '
        Me.VBaseCalcImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vBaseCalcImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBaseCalcImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 638)
        Me.VBaseCalcImpCadItensNFeTextBox.Name = "VBaseCalcImpCadItensNFeTextBox"
        Me.VBaseCalcImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VBaseCalcImpCadItensNFeTextBox.TabIndex = 43
        '
        'PICMSImpCadItensNFeTextBox
        '
        Me.PICMSImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pICMSImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PICMSImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 667)
        Me.PICMSImpCadItensNFeTextBox.Name = "PICMSImpCadItensNFeTextBox"
        Me.PICMSImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PICMSImpCadItensNFeTextBox.TabIndex = 45
        '
        'VICMSImpCadItensNFeTextBox
        '
        Me.VICMSImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vICMSImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VICMSImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 696)
        Me.VICMSImpCadItensNFeTextBox.Name = "VICMSImpCadItensNFeTextBox"
        Me.VICMSImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VICMSImpCadItensNFeTextBox.TabIndex = 47
        '
        'ModBaseCalcSTImpCadItensNFeTextBox
        '
        Me.ModBaseCalcSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "ModBaseCalcSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ModBaseCalcSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 725)
        Me.ModBaseCalcSTImpCadItensNFeTextBox.Name = "ModBaseCalcSTImpCadItensNFeTextBox"
        Me.ModBaseCalcSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.ModBaseCalcSTImpCadItensNFeTextBox.TabIndex = 49
        '
        'PMVASTImpCadItensNFeTextBox
        '
        Me.PMVASTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pMVASTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PMVASTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 754)
        Me.PMVASTImpCadItensNFeTextBox.Name = "PMVASTImpCadItensNFeTextBox"
        Me.PMVASTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PMVASTImpCadItensNFeTextBox.TabIndex = 51
        '
        'PRedBCSTImpCadItensNFeTextBox
        '
        Me.PRedBCSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pRedBCSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PRedBCSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 783)
        Me.PRedBCSTImpCadItensNFeTextBox.Name = "PRedBCSTImpCadItensNFeTextBox"
        Me.PRedBCSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PRedBCSTImpCadItensNFeTextBox.TabIndex = 53
        '
        'VBaseCalcSTImpCadItensNFeTextBox
        '
        Me.VBaseCalcSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vBaseCalcSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBaseCalcSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 812)
        Me.VBaseCalcSTImpCadItensNFeTextBox.Name = "VBaseCalcSTImpCadItensNFeTextBox"
        Me.VBaseCalcSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VBaseCalcSTImpCadItensNFeTextBox.TabIndex = 55
        '
        'PICMSSTImpCadItensNFeTextBox
        '
        Me.PICMSSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pICMSSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PICMSSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 841)
        Me.PICMSSTImpCadItensNFeTextBox.Name = "PICMSSTImpCadItensNFeTextBox"
        Me.PICMSSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PICMSSTImpCadItensNFeTextBox.TabIndex = 57
        '
        'VICMSSTImpCadItensNFeTextBox
        '
        Me.VICMSSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vICMSSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VICMSSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 870)
        Me.VICMSSTImpCadItensNFeTextBox.Name = "VICMSSTImpCadItensNFeTextBox"
        Me.VICMSSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VICMSSTImpCadItensNFeTextBox.TabIndex = 59
        '
        'VBaseCalcSTRetImpCadItensNFeTextBox
        '
        Me.VBaseCalcSTRetImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vBaseCalcSTRetImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBaseCalcSTRetImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 899)
        Me.VBaseCalcSTRetImpCadItensNFeTextBox.Name = "VBaseCalcSTRetImpCadItensNFeTextBox"
        Me.VBaseCalcSTRetImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VBaseCalcSTRetImpCadItensNFeTextBox.TabIndex = 61
        '
        'VICMSRetImpCadItensNFeTextBox
        '
        Me.VICMSRetImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vICMSRetImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VICMSRetImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 928)
        Me.VICMSRetImpCadItensNFeTextBox.Name = "VICMSRetImpCadItensNFeTextBox"
        Me.VICMSRetImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VICMSRetImpCadItensNFeTextBox.TabIndex = 63
        '
        'VBCSTDestImpCadItensNFeTextBox
        '
        Me.VBCSTDestImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vBCSTDestImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBCSTDestImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 957)
        Me.VBCSTDestImpCadItensNFeTextBox.Name = "VBCSTDestImpCadItensNFeTextBox"
        Me.VBCSTDestImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VBCSTDestImpCadItensNFeTextBox.TabIndex = 65
        '
        'VICMSSTDestImpCadItensNFeTextBox
        '
        Me.VICMSSTDestImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vICMSSTDestImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VICMSSTDestImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 986)
        Me.VICMSSTDestImpCadItensNFeTextBox.Name = "VICMSSTDestImpCadItensNFeTextBox"
        Me.VICMSSTDestImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VICMSSTDestImpCadItensNFeTextBox.TabIndex = 67
        '
        'MotDestICMSImpCadItensNFeTextBox
        '
        Me.MotDestICMSImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "MotDestICMSImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.MotDestICMSImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1015)
        Me.MotDestICMSImpCadItensNFeTextBox.Name = "MotDestICMSImpCadItensNFeTextBox"
        Me.MotDestICMSImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.MotDestICMSImpCadItensNFeTextBox.TabIndex = 69
        '
        'PBCOpImpCadItensNFeTextBox
        '
        Me.PBCOpImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pBCOpImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PBCOpImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1044)
        Me.PBCOpImpCadItensNFeTextBox.Name = "PBCOpImpCadItensNFeTextBox"
        Me.PBCOpImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PBCOpImpCadItensNFeTextBox.TabIndex = 71
        '
        'UFSTImpCadItensNFeTextBox
        '
        Me.UFSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "UFSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.UFSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1073)
        Me.UFSTImpCadItensNFeTextBox.Name = "UFSTImpCadItensNFeTextBox"
        Me.UFSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.UFSTImpCadItensNFeTextBox.TabIndex = 73
        '
        'PCredSNImpCadItensNFeTextBox
        '
        Me.PCredSNImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pCredSNImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PCredSNImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1102)
        Me.PCredSNImpCadItensNFeTextBox.Name = "PCredSNImpCadItensNFeTextBox"
        Me.PCredSNImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PCredSNImpCadItensNFeTextBox.TabIndex = 75
        '
        'VCredICMSSNImpCadItensNFeTextBox
        '
        Me.VCredICMSSNImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vCredICMSSNImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VCredICMSSNImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1131)
        Me.VCredICMSSNImpCadItensNFeTextBox.Name = "VCredICMSSNImpCadItensNFeTextBox"
        Me.VCredICMSSNImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VCredICMSSNImpCadItensNFeTextBox.TabIndex = 77
        '
        'VICMSDesonImpCadItensNFeTextBox
        '
        Me.VICMSDesonImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vICMSDesonImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VICMSDesonImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1160)
        Me.VICMSDesonImpCadItensNFeTextBox.Name = "VICMSDesonImpCadItensNFeTextBox"
        Me.VICMSDesonImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VICMSDesonImpCadItensNFeTextBox.TabIndex = 79
        '
        'VICMSOpImpCadItensNFeTextBox
        '
        Me.VICMSOpImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vICMSOpImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VICMSOpImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1189)
        Me.VICMSOpImpCadItensNFeTextBox.Name = "VICMSOpImpCadItensNFeTextBox"
        Me.VICMSOpImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VICMSOpImpCadItensNFeTextBox.TabIndex = 81
        '
        'PDifImpCadItensNFeTextBox
        '
        Me.PDifImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pDifImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PDifImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1218)
        Me.PDifImpCadItensNFeTextBox.Name = "PDifImpCadItensNFeTextBox"
        Me.PDifImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PDifImpCadItensNFeTextBox.TabIndex = 83
        '
        'VICMSDIFImpCadItensNFeTextBox
        '
        Me.VICMSDIFImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vICMSDIFImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VICMSDIFImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1247)
        Me.VICMSDIFImpCadItensNFeTextBox.Name = "VICMSDIFImpCadItensNFeTextBox"
        Me.VICMSDIFImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VICMSDIFImpCadItensNFeTextBox.TabIndex = 85
        '
        'ClEnqImpCadItensNFeTextBox
        '
        Me.ClEnqImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "clEnqImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ClEnqImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1276)
        Me.ClEnqImpCadItensNFeTextBox.Name = "ClEnqImpCadItensNFeTextBox"
        Me.ClEnqImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.ClEnqImpCadItensNFeTextBox.TabIndex = 87
        '
        'CNPJProdImpCadItensNFeTextBox
        '
        Me.CNPJProdImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "CNPJProdImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CNPJProdImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1305)
        Me.CNPJProdImpCadItensNFeTextBox.Name = "CNPJProdImpCadItensNFeTextBox"
        Me.CNPJProdImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CNPJProdImpCadItensNFeTextBox.TabIndex = 89
        '
        'CSeloImpCadItensNFeTextBox
        '
        Me.CSeloImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "cSeloImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CSeloImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1334)
        Me.CSeloImpCadItensNFeTextBox.Name = "CSeloImpCadItensNFeTextBox"
        Me.CSeloImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CSeloImpCadItensNFeTextBox.TabIndex = 91
        '
        'CEnqImpCadItensNFeTextBox
        '
        Me.CEnqImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "cEnqImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CEnqImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1363)
        Me.CEnqImpCadItensNFeTextBox.Name = "CEnqImpCadItensNFeTextBox"
        Me.CEnqImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CEnqImpCadItensNFeTextBox.TabIndex = 93
        '
        'CSTIPIImpCadItensNFeTextBox
        '
        Me.CSTIPIImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "CSTIPIImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CSTIPIImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1392)
        Me.CSTIPIImpCadItensNFeTextBox.Name = "CSTIPIImpCadItensNFeTextBox"
        Me.CSTIPIImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CSTIPIImpCadItensNFeTextBox.TabIndex = 95
        '
        'VBaseCalcIPIImpCadItensNFeTextBox
        '
        Me.VBaseCalcIPIImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vBaseCalcIPIImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBaseCalcIPIImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1421)
        Me.VBaseCalcIPIImpCadItensNFeTextBox.Name = "VBaseCalcIPIImpCadItensNFeTextBox"
        Me.VBaseCalcIPIImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VBaseCalcIPIImpCadItensNFeTextBox.TabIndex = 97
        '
        'PIPIImpCadItensNFeTextBox
        '
        Me.PIPIImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pIPIImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PIPIImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1450)
        Me.PIPIImpCadItensNFeTextBox.Name = "PIPIImpCadItensNFeTextBox"
        Me.PIPIImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PIPIImpCadItensNFeTextBox.TabIndex = 99
        '
        'VIPIImpCadItensNFeTextBox
        '
        Me.VIPIImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vIPIImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VIPIImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1479)
        Me.VIPIImpCadItensNFeTextBox.Name = "VIPIImpCadItensNFeTextBox"
        Me.VIPIImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VIPIImpCadItensNFeTextBox.TabIndex = 101
        '
        'QUnidImpCadItensNFeTextBox
        '
        Me.QUnidImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "qUnidImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.QUnidImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1508)
        Me.QUnidImpCadItensNFeTextBox.Name = "QUnidImpCadItensNFeTextBox"
        Me.QUnidImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.QUnidImpCadItensNFeTextBox.TabIndex = 103
        '
        'VUnidImpCadItensNFeTextBox
        '
        Me.VUnidImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vUnidImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VUnidImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1537)
        Me.VUnidImpCadItensNFeTextBox.Name = "VUnidImpCadItensNFeTextBox"
        Me.VUnidImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VUnidImpCadItensNFeTextBox.TabIndex = 105
        '
        'VBaseCalcIInfoImpCadItensNFeTextBox
        '
        Me.VBaseCalcIInfoImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vBaseCalcIInfoImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBaseCalcIInfoImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1566)
        Me.VBaseCalcIInfoImpCadItensNFeTextBox.Name = "VBaseCalcIInfoImpCadItensNFeTextBox"
        Me.VBaseCalcIInfoImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VBaseCalcIInfoImpCadItensNFeTextBox.TabIndex = 107
        '
        'VDespAduImpCadItensNFeTextBox
        '
        Me.VDespAduImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vDespAduImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VDespAduImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1595)
        Me.VDespAduImpCadItensNFeTextBox.Name = "VDespAduImpCadItensNFeTextBox"
        Me.VDespAduImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VDespAduImpCadItensNFeTextBox.TabIndex = 109
        '
        'VIInfoImpCadItensNFeTextBox
        '
        Me.VIInfoImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vIInfoImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VIInfoImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1624)
        Me.VIInfoImpCadItensNFeTextBox.Name = "VIInfoImpCadItensNFeTextBox"
        Me.VIInfoImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VIInfoImpCadItensNFeTextBox.TabIndex = 111
        '
        'VIOFImpCadItensNFeTextBox
        '
        Me.VIOFImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vIOFImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VIOFImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1653)
        Me.VIOFImpCadItensNFeTextBox.Name = "VIOFImpCadItensNFeTextBox"
        Me.VIOFImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VIOFImpCadItensNFeTextBox.TabIndex = 113
        '
        'CSTPISImpCadItensNFeTextBox
        '
        Me.CSTPISImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "CSTPISImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CSTPISImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1682)
        Me.CSTPISImpCadItensNFeTextBox.Name = "CSTPISImpCadItensNFeTextBox"
        Me.CSTPISImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CSTPISImpCadItensNFeTextBox.TabIndex = 115
        '
        'VBaseCalcPISImpCadItensNFeTextBox
        '
        Me.VBaseCalcPISImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vBaseCalcPISImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBaseCalcPISImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1711)
        Me.VBaseCalcPISImpCadItensNFeTextBox.Name = "VBaseCalcPISImpCadItensNFeTextBox"
        Me.VBaseCalcPISImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VBaseCalcPISImpCadItensNFeTextBox.TabIndex = 117
        '
        'PPISImpCadItensNFeTextBox
        '
        Me.PPISImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pPISImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PPISImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1740)
        Me.PPISImpCadItensNFeTextBox.Name = "PPISImpCadItensNFeTextBox"
        Me.PPISImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PPISImpCadItensNFeTextBox.TabIndex = 119
        '
        'VPISImpCadItensNFeTextBox
        '
        Me.VPISImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vPISImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VPISImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1769)
        Me.VPISImpCadItensNFeTextBox.Name = "VPISImpCadItensNFeTextBox"
        Me.VPISImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VPISImpCadItensNFeTextBox.TabIndex = 121
        '
        'QBaseCalcProdPISImpCadItensNFeTextBox
        '
        Me.QBaseCalcProdPISImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "qBaseCalcProdPISImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.QBaseCalcProdPISImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1798)
        Me.QBaseCalcProdPISImpCadItensNFeTextBox.Name = "QBaseCalcProdPISImpCadItensNFeTextBox"
        Me.QBaseCalcProdPISImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.QBaseCalcProdPISImpCadItensNFeTextBox.TabIndex = 123
        '
        'VAliqProdPISImpCadItensNFeTextBox
        '
        Me.VAliqProdPISImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vAliqProdPISImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VAliqProdPISImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1827)
        Me.VAliqProdPISImpCadItensNFeTextBox.Name = "VAliqProdPISImpCadItensNFeTextBox"
        Me.VAliqProdPISImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VAliqProdPISImpCadItensNFeTextBox.TabIndex = 125
        '
        'VBaseCalcPISSTImpCadItensNFeTextBox
        '
        Me.VBaseCalcPISSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vBaseCalcPISSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBaseCalcPISSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1856)
        Me.VBaseCalcPISSTImpCadItensNFeTextBox.Name = "VBaseCalcPISSTImpCadItensNFeTextBox"
        Me.VBaseCalcPISSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VBaseCalcPISSTImpCadItensNFeTextBox.TabIndex = 127
        '
        'PPISSTImpCadItensNFeTextBox
        '
        Me.PPISSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pPISSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PPISSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1885)
        Me.PPISSTImpCadItensNFeTextBox.Name = "PPISSTImpCadItensNFeTextBox"
        Me.PPISSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PPISSTImpCadItensNFeTextBox.TabIndex = 129
        '
        'VPISSTImpCadItensNFeTextBox
        '
        Me.VPISSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vPISSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VPISSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1914)
        Me.VPISSTImpCadItensNFeTextBox.Name = "VPISSTImpCadItensNFeTextBox"
        Me.VPISSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VPISSTImpCadItensNFeTextBox.TabIndex = 131
        '
        'QBaseCalcProdPISSTImpCadItensNFeTextBox
        '
        Me.QBaseCalcProdPISSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "qBaseCalcProdPISSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.QBaseCalcProdPISSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1943)
        Me.QBaseCalcProdPISSTImpCadItensNFeTextBox.Name = "QBaseCalcProdPISSTImpCadItensNFeTextBox"
        Me.QBaseCalcProdPISSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.QBaseCalcProdPISSTImpCadItensNFeTextBox.TabIndex = 133
        '
        'VAliqProdPISSTImpCadItensNFeTextBox
        '
        Me.VAliqProdPISSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vAliqProdPISSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VAliqProdPISSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 1972)
        Me.VAliqProdPISSTImpCadItensNFeTextBox.Name = "VAliqProdPISSTImpCadItensNFeTextBox"
        Me.VAliqProdPISSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VAliqProdPISSTImpCadItensNFeTextBox.TabIndex = 135
        '
        'CSTCofinsImpCadItensNFeTextBox
        '
        Me.CSTCofinsImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "CSTCofinsImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CSTCofinsImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2001)
        Me.CSTCofinsImpCadItensNFeTextBox.Name = "CSTCofinsImpCadItensNFeTextBox"
        Me.CSTCofinsImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CSTCofinsImpCadItensNFeTextBox.TabIndex = 137
        '
        'VBaseCalcCofinsImpCadItensNFeTextBox
        '
        Me.VBaseCalcCofinsImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vBaseCalcCofinsImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBaseCalcCofinsImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2030)
        Me.VBaseCalcCofinsImpCadItensNFeTextBox.Name = "VBaseCalcCofinsImpCadItensNFeTextBox"
        Me.VBaseCalcCofinsImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VBaseCalcCofinsImpCadItensNFeTextBox.TabIndex = 139
        '
        'PCofinsImpCadItensNFeTextBox
        '
        Me.PCofinsImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pCofinsImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PCofinsImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2059)
        Me.PCofinsImpCadItensNFeTextBox.Name = "PCofinsImpCadItensNFeTextBox"
        Me.PCofinsImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PCofinsImpCadItensNFeTextBox.TabIndex = 141
        '
        'VCofinsImpCadItensNFeTextBox
        '
        Me.VCofinsImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vCofinsImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VCofinsImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2088)
        Me.VCofinsImpCadItensNFeTextBox.Name = "VCofinsImpCadItensNFeTextBox"
        Me.VCofinsImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VCofinsImpCadItensNFeTextBox.TabIndex = 143
        '
        'QBaseCalcProdCofinsImpCadItensNFeTextBox
        '
        Me.QBaseCalcProdCofinsImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "qBaseCalcProdCofinsImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.QBaseCalcProdCofinsImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2117)
        Me.QBaseCalcProdCofinsImpCadItensNFeTextBox.Name = "QBaseCalcProdCofinsImpCadItensNFeTextBox"
        Me.QBaseCalcProdCofinsImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.QBaseCalcProdCofinsImpCadItensNFeTextBox.TabIndex = 145
        '
        'VAliqProdCofinsImpCadItensNFeTextBox
        '
        Me.VAliqProdCofinsImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vAliqProdCofinsImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VAliqProdCofinsImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2146)
        Me.VAliqProdCofinsImpCadItensNFeTextBox.Name = "VAliqProdCofinsImpCadItensNFeTextBox"
        Me.VAliqProdCofinsImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VAliqProdCofinsImpCadItensNFeTextBox.TabIndex = 147
        '
        'VBaseCalcCofinsSTImpCadItensNFeTextBox
        '
        Me.VBaseCalcCofinsSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vBaseCalcCofinsSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBaseCalcCofinsSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2175)
        Me.VBaseCalcCofinsSTImpCadItensNFeTextBox.Name = "VBaseCalcCofinsSTImpCadItensNFeTextBox"
        Me.VBaseCalcCofinsSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VBaseCalcCofinsSTImpCadItensNFeTextBox.TabIndex = 149
        '
        'PCofinsSTImpCadItensNFeTextBox
        '
        Me.PCofinsSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "pCofinsSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PCofinsSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2204)
        Me.PCofinsSTImpCadItensNFeTextBox.Name = "PCofinsSTImpCadItensNFeTextBox"
        Me.PCofinsSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PCofinsSTImpCadItensNFeTextBox.TabIndex = 151
        '
        'VCofinsSTImpCadItensNFeTextBox
        '
        Me.VCofinsSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vCofinsSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VCofinsSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2233)
        Me.VCofinsSTImpCadItensNFeTextBox.Name = "VCofinsSTImpCadItensNFeTextBox"
        Me.VCofinsSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VCofinsSTImpCadItensNFeTextBox.TabIndex = 153
        '
        'QBaseCalcCofinsSTImpCadItensNFeTextBox
        '
        Me.QBaseCalcCofinsSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "qBaseCalcCofinsSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.QBaseCalcCofinsSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2262)
        Me.QBaseCalcCofinsSTImpCadItensNFeTextBox.Name = "QBaseCalcCofinsSTImpCadItensNFeTextBox"
        Me.QBaseCalcCofinsSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.QBaseCalcCofinsSTImpCadItensNFeTextBox.TabIndex = 155
        '
        'VAliqProdCofinsSTImpCadItensNFeTextBox
        '
        Me.VAliqProdCofinsSTImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vAliqProdCofinsSTImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VAliqProdCofinsSTImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2291)
        Me.VAliqProdCofinsSTImpCadItensNFeTextBox.Name = "VAliqProdCofinsSTImpCadItensNFeTextBox"
        Me.VAliqProdCofinsSTImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VAliqProdCofinsSTImpCadItensNFeTextBox.TabIndex = 157
        '
        'VBaseCalcISSQNImpCadItensNFeTextBox
        '
        Me.VBaseCalcISSQNImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vBaseCalcISSQNImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VBaseCalcISSQNImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2320)
        Me.VBaseCalcISSQNImpCadItensNFeTextBox.Name = "VBaseCalcISSQNImpCadItensNFeTextBox"
        Me.VBaseCalcISSQNImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VBaseCalcISSQNImpCadItensNFeTextBox.TabIndex = 159
        '
        'VAliqSSQNImpCadItensNFeTextBox
        '
        Me.VAliqSSQNImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "vAliqSSQNImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VAliqSSQNImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2349)
        Me.VAliqSSQNImpCadItensNFeTextBox.Name = "VAliqSSQNImpCadItensNFeTextBox"
        Me.VAliqSSQNImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.VAliqSSQNImpCadItensNFeTextBox.TabIndex = 161
        '
        'CMunFGSSQNImpCadItensNFeTextBox
        '
        Me.CMunFGSSQNImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "cMunFGSSQNImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CMunFGSSQNImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2378)
        Me.CMunFGSSQNImpCadItensNFeTextBox.Name = "CMunFGSSQNImpCadItensNFeTextBox"
        Me.CMunFGSSQNImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CMunFGSSQNImpCadItensNFeTextBox.TabIndex = 163
        '
        'CLisServSSQNImpCadItensNFeTextBox
        '
        Me.CLisServSSQNImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "cLisServSSQNImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CLisServSSQNImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2407)
        Me.CLisServSSQNImpCadItensNFeTextBox.Name = "CLisServSSQNImpCadItensNFeTextBox"
        Me.CLisServSSQNImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CLisServSSQNImpCadItensNFeTextBox.TabIndex = 165
        '
        'CSitTribSSQNImpCadItensNFeTextBox
        '
        Me.CSitTribSSQNImpCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "cSitTribSSQNImpCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CSitTribSSQNImpCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2436)
        Me.CSitTribSSQNImpCadItensNFeTextBox.Name = "CSitTribSSQNImpCadItensNFeTextBox"
        Me.CSitTribSSQNImpCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CSitTribSSQNImpCadItensNFeTextBox.TabIndex = 167
        '
        'InfoAdicionalProdCadItensNFeTextBox
        '
        Me.InfoAdicionalProdCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CadastroItens_NFeBindingSource, "InfoAdicionalProdCadItensNFe", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.InfoAdicionalProdCadItensNFeTextBox.Location = New System.Drawing.Point(248, 2465)
        Me.InfoAdicionalProdCadItensNFeTextBox.Name = "InfoAdicionalProdCadItensNFeTextBox"
        Me.InfoAdicionalProdCadItensNFeTextBox.Size = New System.Drawing.Size(121, 23)
        Me.InfoAdicionalProdCadItensNFeTextBox.TabIndex = 169
        '
        'CadastroItens_NFeTableAdapter
        '
        Me.CadastroItens_NFeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Cabecalho_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CadastroItens_NFeTableAdapter = Me.CadastroItens_NFeTableAdapter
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
        Me.TableAdapterManager.UpdateOrder = Global.BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(979, 53)
        Me.Panel4.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(4, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(336, 40)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Consulta de &Produtos NFe"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.RoyalBlue
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 482)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(979, 22)
        Me.StatusStrip1.TabIndex = 11
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.RoyalBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(979, 24)
        Me.MenuStrip1.TabIndex = 12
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 15)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "&Pesquisa"
        '
        'TextBoxPesquisa
        '
        Me.TextBoxPesquisa.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPesquisa.Location = New System.Drawing.Point(4, 99)
        Me.TextBoxPesquisa.Name = "TextBoxPesquisa"
        Me.TextBoxPesquisa.Size = New System.Drawing.Size(867, 29)
        Me.TextBoxPesquisa.TabIndex = 0
        '
        'CadastroItens_NFeDataGridView
        '
        Me.CadastroItens_NFeDataGridView.AllowUserToAddRows = False
        Me.CadastroItens_NFeDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CadastroItens_NFeDataGridView.AutoGenerateColumns = False
        Me.CadastroItens_NFeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.CadastroItens_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CadastroItens_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85})
        Me.CadastroItens_NFeDataGridView.DataSource = Me.CadastroItens_NFeBindingSource
        Me.CadastroItens_NFeDataGridView.Location = New System.Drawing.Point(4, 134)
        Me.CadastroItens_NFeDataGridView.Name = "CadastroItens_NFeDataGridView"
        Me.CadastroItens_NFeDataGridView.ReadOnly = True
        Me.CadastroItens_NFeDataGridView.Size = New System.Drawing.Size(972, 342)
        Me.CadastroItens_NFeDataGridView.TabIndex = 36
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleCadItensNFe"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cProdutoCadItensNFe"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Código Produto"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cEANCadItensNFe"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Código de Barras"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "NomeProdutoCadItensNFe"
        Me.DataGridViewTextBoxColumn4.FillWeight = 450.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Produto/Descrição"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 450
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "NCMCadItensNFe"
        Me.DataGridViewTextBoxColumn5.HeaderText = "NCM"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "NveOpcCadItensNFe"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Nve Opc"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "EXTIPECadItensNFe"
        Me.DataGridViewTextBoxColumn7.HeaderText = "EX TIPE"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CFOPCadItensNFe"
        Me.DataGridViewTextBoxColumn8.HeaderText = "CFOP"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "uComercializacaoCadItensNFe"
        Me.DataGridViewTextBoxColumn9.HeaderText = "UN Comercial"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "qComercializacaoCadItensNFe"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Qtd Comercial"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "vUnComercializacaoCadItensNFe"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Valor Unit Comercial"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "cEANTributacaoCadItensNFe"
        Me.DataGridViewTextBoxColumn13.HeaderText = "cEANTributacaoCadItensNFe"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "uTributacaoCadItensNFe"
        Me.DataGridViewTextBoxColumn14.HeaderText = "uTributacaoCadItensNFe"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "qTributacaoCadItensNFe"
        Me.DataGridViewTextBoxColumn15.HeaderText = "qTributacaoCadItensNFe"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "vUnTributacaoCadItensNFe"
        Me.DataGridViewTextBoxColumn16.HeaderText = "vUnTributacaoCadItensNFe"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "OrigemImpCadItensNFe"
        Me.DataGridViewTextBoxColumn17.HeaderText = "OrigemImpCadItensNFe"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "CSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn18.HeaderText = "CSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "CSOSNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn19.HeaderText = "CSOSNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ModBaseCalcImpCadItensNFe"
        Me.DataGridViewTextBoxColumn20.HeaderText = "ModBaseCalcImpCadItensNFe"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "pRedBCImpCadItensNFe"
        Me.DataGridViewTextBoxColumn21.HeaderText = "pRedBCImpCadItensNFe"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "vBaseCalcImpCadItensNFe"
        Me.DataGridViewTextBoxColumn22.HeaderText = "vBaseCalcImpCadItensNFe"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "pICMSImpCadItensNFe"
        Me.DataGridViewTextBoxColumn23.HeaderText = "pICMSImpCadItensNFe"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "vICMSImpCadItensNFe"
        Me.DataGridViewTextBoxColumn24.HeaderText = "vICMSImpCadItensNFe"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ModBaseCalcSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn25.HeaderText = "ModBaseCalcSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "pMVASTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn26.HeaderText = "pMVASTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "pRedBCSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn27.HeaderText = "pRedBCSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "vBaseCalcSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn28.HeaderText = "vBaseCalcSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "pICMSSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn29.HeaderText = "pICMSSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "vICMSSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn30.HeaderText = "vICMSSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "vBaseCalcSTRetImpCadItensNFe"
        Me.DataGridViewTextBoxColumn31.HeaderText = "vBaseCalcSTRetImpCadItensNFe"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "vICMSRetImpCadItensNFe"
        Me.DataGridViewTextBoxColumn32.HeaderText = "vICMSRetImpCadItensNFe"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "vBCSTDestImpCadItensNFe"
        Me.DataGridViewTextBoxColumn33.HeaderText = "vBCSTDestImpCadItensNFe"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "vICMSSTDestImpCadItensNFe"
        Me.DataGridViewTextBoxColumn34.HeaderText = "vICMSSTDestImpCadItensNFe"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "MotDestICMSImpCadItensNFe"
        Me.DataGridViewTextBoxColumn35.HeaderText = "MotDestICMSImpCadItensNFe"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "pBCOpImpCadItensNFe"
        Me.DataGridViewTextBoxColumn36.HeaderText = "pBCOpImpCadItensNFe"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "UFSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn37.HeaderText = "UFSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "pCredSNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn38.HeaderText = "pCredSNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "vCredICMSSNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn39.HeaderText = "vCredICMSSNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "vICMSDesonImpCadItensNFe"
        Me.DataGridViewTextBoxColumn40.HeaderText = "vICMSDesonImpCadItensNFe"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "vICMSOpImpCadItensNFe"
        Me.DataGridViewTextBoxColumn41.HeaderText = "vICMSOpImpCadItensNFe"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "pDifImpCadItensNFe"
        Me.DataGridViewTextBoxColumn42.HeaderText = "pDifImpCadItensNFe"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "vICMSDIFImpCadItensNFe"
        Me.DataGridViewTextBoxColumn43.HeaderText = "vICMSDIFImpCadItensNFe"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "clEnqImpCadItensNFe"
        Me.DataGridViewTextBoxColumn44.HeaderText = "clEnqImpCadItensNFe"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "CNPJProdImpCadItensNFe"
        Me.DataGridViewTextBoxColumn45.HeaderText = "CNPJProdImpCadItensNFe"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "cSeloImpCadItensNFe"
        Me.DataGridViewTextBoxColumn46.HeaderText = "cSeloImpCadItensNFe"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "cEnqImpCadItensNFe"
        Me.DataGridViewTextBoxColumn47.HeaderText = "cEnqImpCadItensNFe"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "CSTIPIImpCadItensNFe"
        Me.DataGridViewTextBoxColumn48.HeaderText = "CSTIPIImpCadItensNFe"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "vBaseCalcIPIImpCadItensNFe"
        Me.DataGridViewTextBoxColumn49.HeaderText = "vBaseCalcIPIImpCadItensNFe"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "pIPIImpCadItensNFe"
        Me.DataGridViewTextBoxColumn50.HeaderText = "pIPIImpCadItensNFe"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "vIPIImpCadItensNFe"
        Me.DataGridViewTextBoxColumn51.HeaderText = "vIPIImpCadItensNFe"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "qUnidImpCadItensNFe"
        Me.DataGridViewTextBoxColumn52.HeaderText = "qUnidImpCadItensNFe"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "vUnidImpCadItensNFe"
        Me.DataGridViewTextBoxColumn53.HeaderText = "vUnidImpCadItensNFe"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "vBaseCalcIInfoImpCadItensNFe"
        Me.DataGridViewTextBoxColumn54.HeaderText = "vBaseCalcIInfoImpCadItensNFe"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "vDespAduImpCadItensNFe"
        Me.DataGridViewTextBoxColumn55.HeaderText = "vDespAduImpCadItensNFe"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "vIInfoImpCadItensNFe"
        Me.DataGridViewTextBoxColumn56.HeaderText = "vIInfoImpCadItensNFe"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "vIOFImpCadItensNFe"
        Me.DataGridViewTextBoxColumn57.HeaderText = "vIOFImpCadItensNFe"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "CSTPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn58.HeaderText = "CSTPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "vBaseCalcPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn59.HeaderText = "vBaseCalcPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "pPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn60.HeaderText = "pPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "vPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn61.HeaderText = "vPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "qBaseCalcProdPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn62.HeaderText = "qBaseCalcProdPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "vAliqProdPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn63.HeaderText = "vAliqProdPISImpCadItensNFe"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "vBaseCalcPISSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn64.HeaderText = "vBaseCalcPISSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "pPISSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn65.HeaderText = "pPISSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "vPISSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn66.HeaderText = "vPISSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "qBaseCalcProdPISSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn67.HeaderText = "qBaseCalcProdPISSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "vAliqProdPISSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn68.HeaderText = "vAliqProdPISSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "CSTCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn69.HeaderText = "CSTCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "vBaseCalcCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn70.HeaderText = "vBaseCalcCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "pCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn71.HeaderText = "pCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "vCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn72.HeaderText = "vCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "qBaseCalcProdCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn73.HeaderText = "qBaseCalcProdCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "vAliqProdCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn74.HeaderText = "vAliqProdCofinsImpCadItensNFe"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "vBaseCalcCofinsSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn75.HeaderText = "vBaseCalcCofinsSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "pCofinsSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn76.HeaderText = "pCofinsSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "vCofinsSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn77.HeaderText = "vCofinsSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "qBaseCalcCofinsSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn78.HeaderText = "qBaseCalcCofinsSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "vAliqProdCofinsSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn79.HeaderText = "vAliqProdCofinsSTImpCadItensNFe"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "vBaseCalcISSQNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn80.HeaderText = "vBaseCalcISSQNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "vAliqSSQNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn81.HeaderText = "vAliqSSQNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "cMunFGSSQNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn82.HeaderText = "cMunFGSSQNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "cLisServSSQNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn83.HeaderText = "cLisServSSQNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "cSitTribSSQNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn84.HeaderText = "cSitTribSSQNImpCadItensNFe"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "InfoAdicionalProdCadItensNFe"
        Me.DataGridViewTextBoxColumn85.HeaderText = "InfoAdicionalProdCadItensNFe"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        '
        'FrmConsultaProdutos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(979, 504)
        Me.ControlBox = False
        Me.Controls.Add(Me.CadastroItens_NFeDataGridView)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxPesquisa)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmConsultaProdutos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmConsultaProdutos"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CadastroItens_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.CadastroItens_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
