<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCadProdutos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim VIOFImpItensNFeLabel As System.Windows.Forms.Label
        Dim VIInfoImpItensNFeLabel As System.Windows.Forms.Label
        Dim VDespAduImpItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcIInfoImpItensNFeLabel As System.Windows.Forms.Label
        Dim VAliqProdPISSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim QBaseCalcProdPISSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim VPISSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim PPISSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcPISSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim VAliqProdPISImpItensNFeLabel As System.Windows.Forms.Label
        Dim QBaseCalcProdPISImpItensNFeLabel As System.Windows.Forms.Label
        Dim VPISImpItensNFeLabel As System.Windows.Forms.Label
        Dim PPISImpItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcPISImpItensNFeLabel As System.Windows.Forms.Label
        Dim CSTPISImpItensNFeLabel As System.Windows.Forms.Label
        Dim VUnidImpItensNFeLabel As System.Windows.Forms.Label
        Dim QUnidImpItensNFeLabel As System.Windows.Forms.Label
        Dim VIPIImpItensNFeLabel As System.Windows.Forms.Label
        Dim PIPIImpItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcIPIImpItensNFeLabel As System.Windows.Forms.Label
        Dim CSTIPIImpItensNFeLabel As System.Windows.Forms.Label
        Dim CEnqImpItensNFeLabel As System.Windows.Forms.Label
        Dim CSeloImpItensNFeLabel As System.Windows.Forms.Label
        Dim CNPJProdImpItensNFeLabel As System.Windows.Forms.Label
        Dim ClEnqImpItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSDIFImpItensNFeLabel As System.Windows.Forms.Label
        Dim PDifImpItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSOpImpItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSDesonImpItensNFeLabel As System.Windows.Forms.Label
        Dim VCredICMSSNImpItensNFeLabel As System.Windows.Forms.Label
        Dim PCredSNImpItensNFeLabel As System.Windows.Forms.Label
        Dim UFSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim PBCOpImpItensNFeLabel As System.Windows.Forms.Label
        Dim MotDestICMSImpItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSSTDestImpItensNFeLabel As System.Windows.Forms.Label
        Dim VBCSTDestImpItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSRetImpItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcSTRetImpItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim PICMSSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim PRedBCSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim PMVASTImpItensNFeLabel As System.Windows.Forms.Label
        Dim ModBaseCalcSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim VICMSImpItensNFeLabel As System.Windows.Forms.Label
        Dim PICMSImpItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcImpItensNFeLabel As System.Windows.Forms.Label
        Dim PRedBCImpItensNFeLabel As System.Windows.Forms.Label
        Dim ModBaseCalcImpItensNFeLabel As System.Windows.Forms.Label
        Dim CSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim OrigemImpItensNFeLabel As System.Windows.Forms.Label
        Dim VUnComercializacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim QComercializacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim UComercializacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim CFOPCadItensNFeLabel As System.Windows.Forms.Label
        Dim EXTIPECadItensNFeLabel As System.Windows.Forms.Label
        Dim NveOpcCadItensNFeLabel As System.Windows.Forms.Label
        Dim NCMCadItensNFeLabel As System.Windows.Forms.Label
        Dim NomeProdutoCadItensNFeLabel As System.Windows.Forms.Label
        Dim CEANCadItensNFeLabel As System.Windows.Forms.Label
        Dim CProdutoCadItensNFeLabel As System.Windows.Forms.Label
        Dim ControleCadItensNFeLabel As System.Windows.Forms.Label
        Dim VUnTributacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim QTributacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim UTributacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim CEANTributacaoCadItensNFeLabel As System.Windows.Forms.Label
        Dim VAliqProdCofinsSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim QBaseCalcCofinsSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim VCofinsSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim PCofinsSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcCofinsSTImpItensNFeLabel As System.Windows.Forms.Label
        Dim VAliqProdCofinsImpItensNFeLabel As System.Windows.Forms.Label
        Dim QBaseCalcProdCofinsImpItensNFeLabel As System.Windows.Forms.Label
        Dim VCofinsImpItensNFeLabel As System.Windows.Forms.Label
        Dim PCofinsImpItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcCofinsImpItensNFeLabel As System.Windows.Forms.Label
        Dim CSTCofinsImpItensNFeLabel As System.Windows.Forms.Label
        Dim CSitTribSSQNImpItensNFeLabel As System.Windows.Forms.Label
        Dim CLisServSSQNImpItensNFeLabel As System.Windows.Forms.Label
        Dim CMunFGSSQNImpItensNFeLabel As System.Windows.Forms.Label
        Dim VAliqSSQNImpItensNFeLabel As System.Windows.Forms.Label
        Dim VBaseCalcISSQNImpItensNFeLabel As System.Windows.Forms.Label
        Dim IdEmpresaEstoqueLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCadProdutos))
        Me.VIInfoImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcIInfoImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSDIFImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PDifImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSOpImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSDesonImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VCredICMSSNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PCredSNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.UFSTImpItensNFeComboBox = New System.Windows.Forms.ComboBox()
        Me.PBCOpImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.MotDestICMSImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VIOFImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageIIitens = New System.Windows.Forms.TabPage()
        Me.VDespAduImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CNPJProdImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ClEnqImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSSTDestImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBCSTDestImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSRetImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcSTRetImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSeloImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSTIPIImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PICMSSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PRedBCSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PMVASTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ModBaseCalcSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CEnqImpItensNFeTextBox = New System.Windows.Forms.TextBox()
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
        Me.PICMSImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.VBaseCalcImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VUnidImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QUnidImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VIPIImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PIPIImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageIPIItens = New System.Windows.Forms.TabPage()
        Me.VBaseCalcIPIImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.PRedBCImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ModBaseCalcImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSTImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TABESTOQUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New DadosNFeDataSet()
        Me.OrigemImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CLisServSSQNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabPageInfoAdprod = New System.Windows.Forms.TabPage()
        Me.InfoAdicionalProdItensNFeRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.VUnComercializacaoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QComercializacaoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.UComercializacaoCadItensNFeComboBox = New System.Windows.Forms.ComboBox()
        Me.CFOPCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.EXTIPECadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NveOpcCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NCMCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.NomeProdutoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CEANCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CProdutoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.ControleCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.CSitTribSSQNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.VUnTributacaoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.QTributacaoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.UTributacaoCadItensNFeComboBox = New System.Windows.Forms.ComboBox()
        Me.CEANTributacaoCadItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.LabelNomeProd = New System.Windows.Forms.Label()
        Me.CMunFGSSQNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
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
        Me.VAliqSSQNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.VBaseCalcISSQNImpItensNFeTextBox = New System.Windows.Forms.TextBox()
        Me.TabControlImposto = New System.Windows.Forms.TabControl()
        Me.TabPageICMSItens = New System.Windows.Forms.TabPage()
        Me.BtnSair = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnLocalizar = New System.Windows.Forms.Button()
        Me.BtnExcluir = New System.Windows.Forms.Button()
        Me.BtnGravar = New System.Windows.Forms.Button()
        Me.BtnNovo = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TAB_ESTOQUETableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.TAB_ESTOQUETableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.IdEmpresaEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        VIOFImpItensNFeLabel = New System.Windows.Forms.Label()
        VIInfoImpItensNFeLabel = New System.Windows.Forms.Label()
        VDespAduImpItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcIInfoImpItensNFeLabel = New System.Windows.Forms.Label()
        VAliqProdPISSTImpItensNFeLabel = New System.Windows.Forms.Label()
        QBaseCalcProdPISSTImpItensNFeLabel = New System.Windows.Forms.Label()
        VPISSTImpItensNFeLabel = New System.Windows.Forms.Label()
        PPISSTImpItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcPISSTImpItensNFeLabel = New System.Windows.Forms.Label()
        VAliqProdPISImpItensNFeLabel = New System.Windows.Forms.Label()
        QBaseCalcProdPISImpItensNFeLabel = New System.Windows.Forms.Label()
        VPISImpItensNFeLabel = New System.Windows.Forms.Label()
        PPISImpItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcPISImpItensNFeLabel = New System.Windows.Forms.Label()
        CSTPISImpItensNFeLabel = New System.Windows.Forms.Label()
        VUnidImpItensNFeLabel = New System.Windows.Forms.Label()
        QUnidImpItensNFeLabel = New System.Windows.Forms.Label()
        VIPIImpItensNFeLabel = New System.Windows.Forms.Label()
        PIPIImpItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcIPIImpItensNFeLabel = New System.Windows.Forms.Label()
        CSTIPIImpItensNFeLabel = New System.Windows.Forms.Label()
        CEnqImpItensNFeLabel = New System.Windows.Forms.Label()
        CSeloImpItensNFeLabel = New System.Windows.Forms.Label()
        CNPJProdImpItensNFeLabel = New System.Windows.Forms.Label()
        ClEnqImpItensNFeLabel = New System.Windows.Forms.Label()
        VICMSDIFImpItensNFeLabel = New System.Windows.Forms.Label()
        PDifImpItensNFeLabel = New System.Windows.Forms.Label()
        VICMSOpImpItensNFeLabel = New System.Windows.Forms.Label()
        VICMSDesonImpItensNFeLabel = New System.Windows.Forms.Label()
        VCredICMSSNImpItensNFeLabel = New System.Windows.Forms.Label()
        PCredSNImpItensNFeLabel = New System.Windows.Forms.Label()
        UFSTImpItensNFeLabel = New System.Windows.Forms.Label()
        PBCOpImpItensNFeLabel = New System.Windows.Forms.Label()
        MotDestICMSImpItensNFeLabel = New System.Windows.Forms.Label()
        VICMSSTDestImpItensNFeLabel = New System.Windows.Forms.Label()
        VBCSTDestImpItensNFeLabel = New System.Windows.Forms.Label()
        VICMSRetImpItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcSTRetImpItensNFeLabel = New System.Windows.Forms.Label()
        VICMSSTImpItensNFeLabel = New System.Windows.Forms.Label()
        PICMSSTImpItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcSTImpItensNFeLabel = New System.Windows.Forms.Label()
        PRedBCSTImpItensNFeLabel = New System.Windows.Forms.Label()
        PMVASTImpItensNFeLabel = New System.Windows.Forms.Label()
        ModBaseCalcSTImpItensNFeLabel = New System.Windows.Forms.Label()
        VICMSImpItensNFeLabel = New System.Windows.Forms.Label()
        PICMSImpItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcImpItensNFeLabel = New System.Windows.Forms.Label()
        PRedBCImpItensNFeLabel = New System.Windows.Forms.Label()
        ModBaseCalcImpItensNFeLabel = New System.Windows.Forms.Label()
        CSTImpItensNFeLabel = New System.Windows.Forms.Label()
        OrigemImpItensNFeLabel = New System.Windows.Forms.Label()
        VUnComercializacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        QComercializacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        UComercializacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        CFOPCadItensNFeLabel = New System.Windows.Forms.Label()
        EXTIPECadItensNFeLabel = New System.Windows.Forms.Label()
        NveOpcCadItensNFeLabel = New System.Windows.Forms.Label()
        NCMCadItensNFeLabel = New System.Windows.Forms.Label()
        NomeProdutoCadItensNFeLabel = New System.Windows.Forms.Label()
        CEANCadItensNFeLabel = New System.Windows.Forms.Label()
        CProdutoCadItensNFeLabel = New System.Windows.Forms.Label()
        ControleCadItensNFeLabel = New System.Windows.Forms.Label()
        VUnTributacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        QTributacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        UTributacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        CEANTributacaoCadItensNFeLabel = New System.Windows.Forms.Label()
        VAliqProdCofinsSTImpItensNFeLabel = New System.Windows.Forms.Label()
        QBaseCalcCofinsSTImpItensNFeLabel = New System.Windows.Forms.Label()
        VCofinsSTImpItensNFeLabel = New System.Windows.Forms.Label()
        PCofinsSTImpItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcCofinsSTImpItensNFeLabel = New System.Windows.Forms.Label()
        VAliqProdCofinsImpItensNFeLabel = New System.Windows.Forms.Label()
        QBaseCalcProdCofinsImpItensNFeLabel = New System.Windows.Forms.Label()
        VCofinsImpItensNFeLabel = New System.Windows.Forms.Label()
        PCofinsImpItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcCofinsImpItensNFeLabel = New System.Windows.Forms.Label()
        CSTCofinsImpItensNFeLabel = New System.Windows.Forms.Label()
        CSitTribSSQNImpItensNFeLabel = New System.Windows.Forms.Label()
        CLisServSSQNImpItensNFeLabel = New System.Windows.Forms.Label()
        CMunFGSSQNImpItensNFeLabel = New System.Windows.Forms.Label()
        VAliqSSQNImpItensNFeLabel = New System.Windows.Forms.Label()
        VBaseCalcISSQNImpItensNFeLabel = New System.Windows.Forms.Label()
        IdEmpresaEstoqueLabel = New System.Windows.Forms.Label()
        Me.TabPageIIitens.SuspendLayout()
        Me.TabPagePISItens.SuspendLayout()
        Me.TabPageIPIItens.SuspendLayout()
        CType(Me.TABESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.TabPageInfoAdprod.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPageCofinsItens.SuspendLayout()
        Me.TabPageISSQNitens.SuspendLayout()
        Me.TabControlImposto.SuspendLayout()
        Me.TabPageICMSItens.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'VIOFImpItensNFeLabel
        '
        VIOFImpItensNFeLabel.AutoSize = True
        VIOFImpItensNFeLabel.Location = New System.Drawing.Point(80, 69)
        VIOFImpItensNFeLabel.Name = "VIOFImpItensNFeLabel"
        VIOFImpItensNFeLabel.Size = New System.Drawing.Size(66, 15)
        VIOFImpItensNFeLabel.TabIndex = 6
        VIOFImpItensNFeLabel.Text = "v IOFImp ::"
        '
        'VIInfoImpItensNFeLabel
        '
        VIInfoImpItensNFeLabel.AutoSize = True
        VIInfoImpItensNFeLabel.Location = New System.Drawing.Point(615, 23)
        VIInfoImpItensNFeLabel.Name = "VIInfoImpItensNFeLabel"
        VIInfoImpItensNFeLabel.Size = New System.Drawing.Size(76, 15)
        VIInfoImpItensNFeLabel.TabIndex = 4
        VIInfoImpItensNFeLabel.Text = "v IInfo Imp ::"
        '
        'VDespAduImpItensNFeLabel
        '
        VDespAduImpItensNFeLabel.AutoSize = True
        VDespAduImpItensNFeLabel.Location = New System.Drawing.Point(321, 20)
        VDespAduImpItensNFeLabel.Name = "VDespAduImpItensNFeLabel"
        VDespAduImpItensNFeLabel.Size = New System.Drawing.Size(102, 15)
        VDespAduImpItensNFeLabel.TabIndex = 2
        VDespAduImpItensNFeLabel.Text = "v Desp Adu Imp ::"
        '
        'VBaseCalcIInfoImpItensNFeLabel
        '
        VBaseCalcIInfoImpItensNFeLabel.AutoSize = True
        VBaseCalcIInfoImpItensNFeLabel.Location = New System.Drawing.Point(18, 20)
        VBaseCalcIInfoImpItensNFeLabel.Name = "VBaseCalcIInfoImpItensNFeLabel"
        VBaseCalcIInfoImpItensNFeLabel.Size = New System.Drawing.Size(128, 15)
        VBaseCalcIInfoImpItensNFeLabel.TabIndex = 0
        VBaseCalcIInfoImpItensNFeLabel.Text = "v Base Calc IInfo Imp ::"
        '
        'VAliqProdPISSTImpItensNFeLabel
        '
        VAliqProdPISSTImpItensNFeLabel.AutoSize = True
        VAliqProdPISSTImpItensNFeLabel.Location = New System.Drawing.Point(521, 93)
        VAliqProdPISSTImpItensNFeLabel.Name = "VAliqProdPISSTImpItensNFeLabel"
        VAliqProdPISSTImpItensNFeLabel.Size = New System.Drawing.Size(131, 15)
        VAliqProdPISSTImpItensNFeLabel.TabIndex = 20
        VAliqProdPISSTImpItensNFeLabel.Text = "v Aliq Prod PISSTImp ::"
        '
        'QBaseCalcProdPISSTImpItensNFeLabel
        '
        QBaseCalcProdPISSTImpItensNFeLabel.AutoSize = True
        QBaseCalcProdPISSTImpItensNFeLabel.Location = New System.Drawing.Point(263, 96)
        QBaseCalcProdPISSTImpItensNFeLabel.Name = "QBaseCalcProdPISSTImpItensNFeLabel"
        QBaseCalcProdPISSTImpItensNFeLabel.Size = New System.Drawing.Size(129, 15)
        QBaseCalcProdPISSTImpItensNFeLabel.TabIndex = 18
        QBaseCalcProdPISSTImpItensNFeLabel.Text = "q Base Calc Prod PISST"
        '
        'VPISSTImpItensNFeLabel
        '
        VPISSTImpItensNFeLabel.AutoSize = True
        VPISSTImpItensNFeLabel.Location = New System.Drawing.Point(5, 96)
        VPISSTImpItensNFeLabel.Name = "VPISSTImpItensNFeLabel"
        VPISSTImpItensNFeLabel.Size = New System.Drawing.Size(79, 15)
        VPISSTImpItensNFeLabel.TabIndex = 16
        VPISSTImpItensNFeLabel.Text = "v PISSTImp ::"
        '
        'PPISSTImpItensNFeLabel
        '
        PPISSTImpItensNFeLabel.AutoSize = True
        PPISSTImpItensNFeLabel.Location = New System.Drawing.Point(746, 50)
        PPISSTImpItensNFeLabel.Name = "PPISSTImpItensNFeLabel"
        PPISSTImpItensNFeLabel.Size = New System.Drawing.Size(80, 15)
        PPISSTImpItensNFeLabel.TabIndex = 14
        PPISSTImpItensNFeLabel.Text = "p PISSTImp ::"
        '
        'VBaseCalcPISSTImpItensNFeLabel
        '
        VBaseCalcPISSTImpItensNFeLabel.AutoSize = True
        VBaseCalcPISSTImpItensNFeLabel.Location = New System.Drawing.Point(521, 51)
        VBaseCalcPISSTImpItensNFeLabel.Name = "VBaseCalcPISSTImpItensNFeLabel"
        VBaseCalcPISSTImpItensNFeLabel.Size = New System.Drawing.Size(100, 15)
        VBaseCalcPISSTImpItensNFeLabel.TabIndex = 12
        VBaseCalcPISSTImpItensNFeLabel.Text = "v Base Calc PISST"
        '
        'VAliqProdPISImpItensNFeLabel
        '
        VAliqProdPISImpItensNFeLabel.AutoSize = True
        VAliqProdPISImpItensNFeLabel.Location = New System.Drawing.Point(244, 51)
        VAliqProdPISImpItensNFeLabel.Name = "VAliqProdPISImpItensNFeLabel"
        VAliqProdPISImpItensNFeLabel.Size = New System.Drawing.Size(117, 15)
        VAliqProdPISImpItensNFeLabel.TabIndex = 10
        VAliqProdPISImpItensNFeLabel.Text = "v Aliq Prod PISImp ::"
        '
        'QBaseCalcProdPISImpItensNFeLabel
        '
        QBaseCalcProdPISImpItensNFeLabel.AutoSize = True
        QBaseCalcProdPISImpItensNFeLabel.Location = New System.Drawing.Point(8, 51)
        QBaseCalcProdPISImpItensNFeLabel.Name = "QBaseCalcProdPISImpItensNFeLabel"
        QBaseCalcProdPISImpItensNFeLabel.Size = New System.Drawing.Size(115, 15)
        QBaseCalcProdPISImpItensNFeLabel.TabIndex = 8
        QBaseCalcProdPISImpItensNFeLabel.Text = "q Base Calc Prod PIS"
        '
        'VPISImpItensNFeLabel
        '
        VPISImpItensNFeLabel.AutoSize = True
        VPISImpItensNFeLabel.Location = New System.Drawing.Point(758, 11)
        VPISImpItensNFeLabel.Name = "VPISImpItensNFeLabel"
        VPISImpItensNFeLabel.Size = New System.Drawing.Size(65, 15)
        VPISImpItensNFeLabel.TabIndex = 6
        VPISImpItensNFeLabel.Text = "v PISImp ::"
        '
        'PPISImpItensNFeLabel
        '
        PPISImpItensNFeLabel.AutoSize = True
        PPISImpItensNFeLabel.Location = New System.Drawing.Point(521, 11)
        PPISImpItensNFeLabel.Name = "PPISImpItensNFeLabel"
        PPISImpItensNFeLabel.Size = New System.Drawing.Size(66, 15)
        PPISImpItensNFeLabel.TabIndex = 4
        PPISImpItensNFeLabel.Text = "p PISImp ::"
        '
        'VBaseCalcPISImpItensNFeLabel
        '
        VBaseCalcPISImpItensNFeLabel.AutoSize = True
        VBaseCalcPISImpItensNFeLabel.Location = New System.Drawing.Point(244, 11)
        VBaseCalcPISImpItensNFeLabel.Name = "VBaseCalcPISImpItensNFeLabel"
        VBaseCalcPISImpItensNFeLabel.Size = New System.Drawing.Size(117, 15)
        VBaseCalcPISImpItensNFeLabel.TabIndex = 2
        VBaseCalcPISImpItensNFeLabel.Text = "v Base Calc PISImp ::"
        '
        'CSTPISImpItensNFeLabel
        '
        CSTPISImpItensNFeLabel.AutoSize = True
        CSTPISImpItensNFeLabel.Location = New System.Drawing.Point(7, 11)
        CSTPISImpItensNFeLabel.Name = "CSTPISImpItensNFeLabel"
        CSTPISImpItensNFeLabel.Size = New System.Drawing.Size(77, 15)
        CSTPISImpItensNFeLabel.TabIndex = 0
        CSTPISImpItensNFeLabel.Text = "CSTPISImp ::"
        '
        'VUnidImpItensNFeLabel
        '
        VUnidImpItensNFeLabel.AutoSize = True
        VUnidImpItensNFeLabel.Location = New System.Drawing.Point(283, 109)
        VUnidImpItensNFeLabel.Name = "VUnidImpItensNFeLabel"
        VUnidImpItensNFeLabel.Size = New System.Drawing.Size(75, 15)
        VUnidImpItensNFeLabel.TabIndex = 18
        VUnidImpItensNFeLabel.Text = "v Unid Imp ::"
        '
        'QUnidImpItensNFeLabel
        '
        QUnidImpItensNFeLabel.AutoSize = True
        QUnidImpItensNFeLabel.Location = New System.Drawing.Point(10, 109)
        QUnidImpItensNFeLabel.Name = "QUnidImpItensNFeLabel"
        QUnidImpItensNFeLabel.Size = New System.Drawing.Size(76, 15)
        QUnidImpItensNFeLabel.TabIndex = 16
        QUnidImpItensNFeLabel.Text = "q Unid Imp ::"
        '
        'VIPIImpItensNFeLabel
        '
        VIPIImpItensNFeLabel.AutoSize = True
        VIPIImpItensNFeLabel.Location = New System.Drawing.Point(761, 74)
        VIPIImpItensNFeLabel.Name = "VIPIImpItensNFeLabel"
        VIPIImpItensNFeLabel.Size = New System.Drawing.Size(62, 15)
        VIPIImpItensNFeLabel.TabIndex = 14
        VIPIImpItensNFeLabel.Text = "v IPIImp ::"
        '
        'PIPIImpItensNFeLabel
        '
        PIPIImpItensNFeLabel.AutoSize = True
        PIPIImpItensNFeLabel.Location = New System.Drawing.Point(533, 74)
        PIPIImpItensNFeLabel.Name = "PIPIImpItensNFeLabel"
        PIPIImpItensNFeLabel.Size = New System.Drawing.Size(63, 15)
        PIPIImpItensNFeLabel.TabIndex = 12
        PIPIImpItensNFeLabel.Text = "p IPIImp ::"
        '
        'VBaseCalcIPIImpItensNFeLabel
        '
        VBaseCalcIPIImpItensNFeLabel.AutoSize = True
        VBaseCalcIPIImpItensNFeLabel.Location = New System.Drawing.Point(245, 74)
        VBaseCalcIPIImpItensNFeLabel.Name = "VBaseCalcIPIImpItensNFeLabel"
        VBaseCalcIPIImpItensNFeLabel.Size = New System.Drawing.Size(114, 15)
        VBaseCalcIPIImpItensNFeLabel.TabIndex = 10
        VBaseCalcIPIImpItensNFeLabel.Text = "v Base Calc IPIImp ::"
        '
        'CSTIPIImpItensNFeLabel
        '
        CSTIPIImpItensNFeLabel.AutoSize = True
        CSTIPIImpItensNFeLabel.Location = New System.Drawing.Point(12, 74)
        CSTIPIImpItensNFeLabel.Name = "CSTIPIImpItensNFeLabel"
        CSTIPIImpItensNFeLabel.Size = New System.Drawing.Size(74, 15)
        CSTIPIImpItensNFeLabel.TabIndex = 8
        CSTIPIImpItensNFeLabel.Text = "CSTIPIImp ::"
        '
        'CEnqImpItensNFeLabel
        '
        CEnqImpItensNFeLabel.AutoSize = True
        CEnqImpItensNFeLabel.Location = New System.Drawing.Point(753, 37)
        CEnqImpItensNFeLabel.Name = "CEnqImpItensNFeLabel"
        CEnqImpItensNFeLabel.Size = New System.Drawing.Size(70, 15)
        CEnqImpItensNFeLabel.TabIndex = 6
        CEnqImpItensNFeLabel.Text = "c Enq Imp ::"
        '
        'CSeloImpItensNFeLabel
        '
        CSeloImpItensNFeLabel.AutoSize = True
        CSeloImpItensNFeLabel.Location = New System.Drawing.Point(523, 37)
        CSeloImpItensNFeLabel.Name = "CSeloImpItensNFeLabel"
        CSeloImpItensNFeLabel.Size = New System.Drawing.Size(73, 15)
        CSeloImpItensNFeLabel.TabIndex = 4
        CSeloImpItensNFeLabel.Text = "c Selo Imp ::"
        '
        'CNPJProdImpItensNFeLabel
        '
        CNPJProdImpItensNFeLabel.AutoSize = True
        CNPJProdImpItensNFeLabel.Location = New System.Drawing.Point(266, 37)
        CNPJProdImpItensNFeLabel.Name = "CNPJProdImpItensNFeLabel"
        CNPJProdImpItensNFeLabel.Size = New System.Drawing.Size(93, 15)
        CNPJProdImpItensNFeLabel.TabIndex = 2
        CNPJProdImpItensNFeLabel.Text = "CNPJProd Imp ::"
        '
        'ClEnqImpItensNFeLabel
        '
        ClEnqImpItensNFeLabel.AutoSize = True
        ClEnqImpItensNFeLabel.Location = New System.Drawing.Point(13, 37)
        ClEnqImpItensNFeLabel.Name = "ClEnqImpItensNFeLabel"
        ClEnqImpItensNFeLabel.Size = New System.Drawing.Size(73, 15)
        ClEnqImpItensNFeLabel.TabIndex = 0
        ClEnqImpItensNFeLabel.Text = "cl Enq Imp ::"
        '
        'VICMSDIFImpItensNFeLabel
        '
        VICMSDIFImpItensNFeLabel.AutoSize = True
        VICMSDIFImpItensNFeLabel.Location = New System.Drawing.Point(770, 114)
        VICMSDIFImpItensNFeLabel.Name = "VICMSDIFImpItensNFeLabel"
        VICMSDIFImpItensNFeLabel.Size = New System.Drawing.Size(88, 15)
        VICMSDIFImpItensNFeLabel.TabIndex = 52
        VICMSDIFImpItensNFeLabel.Text = "&Valor ICMS DIF"
        '
        'PDifImpItensNFeLabel
        '
        PDifImpItensNFeLabel.AutoSize = True
        PDifImpItensNFeLabel.Location = New System.Drawing.Point(635, 114)
        PDifImpItensNFeLabel.Name = "PDifImpItensNFeLabel"
        PDifImpItensNFeLabel.Size = New System.Drawing.Size(36, 15)
        PDifImpItensNFeLabel.TabIndex = 50
        PDifImpItensNFeLabel.Text = "%DIF"
        '
        'VICMSOpImpItensNFeLabel
        '
        VICMSOpImpItensNFeLabel.AutoSize = True
        VICMSOpImpItensNFeLabel.Location = New System.Drawing.Point(452, 114)
        VICMSOpImpItensNFeLabel.Name = "VICMSOpImpItensNFeLabel"
        VICMSOpImpItensNFeLabel.Size = New System.Drawing.Size(85, 15)
        VICMSOpImpItensNFeLabel.TabIndex = 48
        VICMSOpImpItensNFeLabel.Text = "&Valor ICMS Op"
        '
        'VICMSDesonImpItensNFeLabel
        '
        VICMSDesonImpItensNFeLabel.AutoSize = True
        VICMSDesonImpItensNFeLabel.Location = New System.Drawing.Point(218, 114)
        VICMSDesonImpItensNFeLabel.Name = "VICMSDesonImpItensNFeLabel"
        VICMSDesonImpItensNFeLabel.Size = New System.Drawing.Size(103, 15)
        VICMSDesonImpItensNFeLabel.TabIndex = 46
        VICMSDesonImpItensNFeLabel.Text = "&Valor ICMS Deson"
        '
        'VCredICMSSNImpItensNFeLabel
        '
        VCredICMSSNImpItensNFeLabel.AutoSize = True
        VCredICMSSNImpItensNFeLabel.Location = New System.Drawing.Point(4, 114)
        VCredICMSSNImpItensNFeLabel.Name = "VCredICMSSNImpItensNFeLabel"
        VCredICMSSNImpItensNFeLabel.Size = New System.Drawing.Size(109, 15)
        VCredICMSSNImpItensNFeLabel.TabIndex = 44
        VCredICMSSNImpItensNFeLabel.Text = "Valor &Cred ICMSSN"
        '
        'PCredSNImpItensNFeLabel
        '
        PCredSNImpItensNFeLabel.AutoSize = True
        PCredSNImpItensNFeLabel.Location = New System.Drawing.Point(904, 62)
        PCredSNImpItensNFeLabel.Name = "PCredSNImpItensNFeLabel"
        PCredSNImpItensNFeLabel.Size = New System.Drawing.Size(60, 15)
        PCredSNImpItensNFeLabel.TabIndex = 42
        PCredSNImpItensNFeLabel.Text = "%Cred SN"
        '
        'UFSTImpItensNFeLabel
        '
        UFSTImpItensNFeLabel.AutoSize = True
        UFSTImpItensNFeLabel.Location = New System.Drawing.Point(861, 63)
        UFSTImpItensNFeLabel.Name = "UFSTImpItensNFeLabel"
        UFSTImpItensNFeLabel.Size = New System.Drawing.Size(41, 15)
        UFSTImpItensNFeLabel.TabIndex = 40
        UFSTImpItensNFeLabel.Text = "UF ST:"
        '
        'PBCOpImpItensNFeLabel
        '
        PBCOpImpItensNFeLabel.AutoSize = True
        PBCOpImpItensNFeLabel.Location = New System.Drawing.Point(768, 62)
        PBCOpImpItensNFeLabel.Name = "PBCOpImpItensNFeLabel"
        PBCOpImpItensNFeLabel.Size = New System.Drawing.Size(85, 15)
        PBCOpImpItensNFeLabel.TabIndex = 38
        PBCOpImpItensNFeLabel.Text = "%Base &Calc Op"
        '
        'MotDestICMSImpItensNFeLabel
        '
        MotDestICMSImpItensNFeLabel.AutoSize = True
        MotDestICMSImpItensNFeLabel.Location = New System.Drawing.Point(677, 63)
        MotDestICMSImpItensNFeLabel.Name = "MotDestICMSImpItensNFeLabel"
        MotDestICMSImpItensNFeLabel.Size = New System.Drawing.Size(88, 15)
        MotDestICMSImpItensNFeLabel.TabIndex = 36
        MotDestICMSImpItensNFeLabel.Text = "&Mot Dest ICMS"
        '
        'VICMSSTDestImpItensNFeLabel
        '
        VICMSSTDestImpItensNFeLabel.AutoSize = True
        VICMSSTDestImpItensNFeLabel.Location = New System.Drawing.Point(561, 63)
        VICMSSTDestImpItensNFeLabel.Name = "VICMSSTDestImpItensNFeLabel"
        VICMSSTDestImpItensNFeLabel.Size = New System.Drawing.Size(110, 15)
        VICMSSTDestImpItensNFeLabel.TabIndex = 34
        VICMSSTDestImpItensNFeLabel.Text = "&Valor ICMS ST Dest"
        '
        'VBCSTDestImpItensNFeLabel
        '
        VBCSTDestImpItensNFeLabel.AutoSize = True
        VBCSTDestImpItensNFeLabel.Location = New System.Drawing.Point(431, 63)
        VBCSTDestImpItensNFeLabel.Name = "VBCSTDestImpItensNFeLabel"
        VBCSTDestImpItensNFeLabel.Size = New System.Drawing.Size(130, 15)
        VBCSTDestImpItensNFeLabel.TabIndex = 32
        VBCSTDestImpItensNFeLabel.Text = "Valor Base &Calc ST Dest"
        '
        'VICMSRetImpItensNFeLabel
        '
        VICMSRetImpItensNFeLabel.AutoSize = True
        VICMSRetImpItensNFeLabel.Location = New System.Drawing.Point(332, 63)
        VICMSRetImpItensNFeLabel.Name = "VICMSRetImpItensNFeLabel"
        VICMSRetImpItensNFeLabel.Size = New System.Drawing.Size(86, 15)
        VICMSRetImpItensNFeLabel.TabIndex = 30
        VICMSRetImpItensNFeLabel.Text = "&Valor ICMS Ret"
        '
        'VBaseCalcSTRetImpItensNFeLabel
        '
        VBaseCalcSTRetImpItensNFeLabel.AutoSize = True
        VBaseCalcSTRetImpItensNFeLabel.Location = New System.Drawing.Point(207, 63)
        VBaseCalcSTRetImpItensNFeLabel.Name = "VBaseCalcSTRetImpItensNFeLabel"
        VBaseCalcSTRetImpItensNFeLabel.Size = New System.Drawing.Size(123, 15)
        VBaseCalcSTRetImpItensNFeLabel.TabIndex = 28
        VBaseCalcSTRetImpItensNFeLabel.Text = "Valor Base Calc ST Ret"
        '
        'VICMSSTImpItensNFeLabel
        '
        VICMSSTImpItensNFeLabel.AutoSize = True
        VICMSSTImpItensNFeLabel.Location = New System.Drawing.Point(101, 63)
        VICMSSTImpItensNFeLabel.Name = "VICMSSTImpItensNFeLabel"
        VICMSSTImpItensNFeLabel.Size = New System.Drawing.Size(83, 15)
        VICMSSTImpItensNFeLabel.TabIndex = 26
        VICMSSTImpItensNFeLabel.Text = "Valor &ICMS ST"
        '
        'PICMSSTImpItensNFeLabel
        '
        PICMSSTImpItensNFeLabel.AutoSize = True
        PICMSSTImpItensNFeLabel.Location = New System.Drawing.Point(6, 63)
        PICMSSTImpItensNFeLabel.Name = "PICMSSTImpItensNFeLabel"
        PICMSSTImpItensNFeLabel.Size = New System.Drawing.Size(63, 15)
        PICMSSTImpItensNFeLabel.TabIndex = 24
        PICMSSTImpItensNFeLabel.Text = "%ICMS ST"
        '
        'VBaseCalcSTImpItensNFeLabel
        '
        VBaseCalcSTImpItensNFeLabel.AutoSize = True
        VBaseCalcSTImpItensNFeLabel.Location = New System.Drawing.Point(860, 19)
        VBaseCalcSTImpItensNFeLabel.Name = "VBaseCalcSTImpItensNFeLabel"
        VBaseCalcSTImpItensNFeLabel.Size = New System.Drawing.Size(103, 15)
        VBaseCalcSTImpItensNFeLabel.TabIndex = 22
        VBaseCalcSTImpItensNFeLabel.Text = "&Valor Base Calc ST"
        '
        'PRedBCSTImpItensNFeLabel
        '
        PRedBCSTImpItensNFeLabel.AutoSize = True
        PRedBCSTImpItensNFeLabel.Location = New System.Drawing.Point(783, 19)
        PRedBCSTImpItensNFeLabel.Name = "PRedBCSTImpItensNFeLabel"
        PRedBCSTImpItensNFeLabel.Size = New System.Drawing.Size(71, 15)
        PRedBCSTImpItensNFeLabel.TabIndex = 20
        PRedBCSTImpItensNFeLabel.Text = "%&Red BC ST"
        '
        'PMVASTImpItensNFeLabel
        '
        PMVASTImpItensNFeLabel.AutoSize = True
        PMVASTImpItensNFeLabel.Location = New System.Drawing.Point(697, 19)
        PMVASTImpItensNFeLabel.Name = "PMVASTImpItensNFeLabel"
        PMVASTImpItensNFeLabel.Size = New System.Drawing.Size(57, 15)
        PMVASTImpItensNFeLabel.TabIndex = 18
        PMVASTImpItensNFeLabel.Text = "%MVAST"
        '
        'ModBaseCalcSTImpItensNFeLabel
        '
        ModBaseCalcSTImpItensNFeLabel.AutoSize = True
        ModBaseCalcSTImpItensNFeLabel.Location = New System.Drawing.Point(590, 19)
        ModBaseCalcSTImpItensNFeLabel.Name = "ModBaseCalcSTImpItensNFeLabel"
        ModBaseCalcSTImpItensNFeLabel.Size = New System.Drawing.Size(101, 15)
        ModBaseCalcSTImpItensNFeLabel.TabIndex = 16
        ModBaseCalcSTImpItensNFeLabel.Text = "Mod Base Calc ST"
        '
        'VICMSImpItensNFeLabel
        '
        VICMSImpItensNFeLabel.AutoSize = True
        VICMSImpItensNFeLabel.Location = New System.Drawing.Point(497, 19)
        VICMSImpItensNFeLabel.Name = "VICMSImpItensNFeLabel"
        VICMSImpItensNFeLabel.Size = New System.Drawing.Size(66, 15)
        VICMSImpItensNFeLabel.TabIndex = 14
        VICMSImpItensNFeLabel.Text = "&Valor ICMS"
        '
        'PICMSImpItensNFeLabel
        '
        PICMSImpItensNFeLabel.AutoSize = True
        PICMSImpItensNFeLabel.Location = New System.Drawing.Point(420, 19)
        PICMSImpItensNFeLabel.Name = "PICMSImpItensNFeLabel"
        PICMSImpItensNFeLabel.Size = New System.Drawing.Size(46, 15)
        PICMSImpItensNFeLabel.TabIndex = 12
        PICMSImpItensNFeLabel.Text = "%&ICMS"
        '
        'VBaseCalcImpItensNFeLabel
        '
        VBaseCalcImpItensNFeLabel.AutoSize = True
        VBaseCalcImpItensNFeLabel.Location = New System.Drawing.Point(314, 19)
        VBaseCalcImpItensNFeLabel.Name = "VBaseCalcImpItensNFeLabel"
        VBaseCalcImpItensNFeLabel.Size = New System.Drawing.Size(105, 15)
        VBaseCalcImpItensNFeLabel.TabIndex = 10
        VBaseCalcImpItensNFeLabel.Text = "Valor &Base de Calc."
        '
        'PRedBCImpItensNFeLabel
        '
        PRedBCImpItensNFeLabel.AutoSize = True
        PRedBCImpItensNFeLabel.Location = New System.Drawing.Point(210, 20)
        PRedBCImpItensNFeLabel.Name = "PRedBCImpItensNFeLabel"
        PRedBCImpItensNFeLabel.Size = New System.Drawing.Size(54, 15)
        PRedBCImpItensNFeLabel.TabIndex = 8
        PRedBCImpItensNFeLabel.Text = "%&Red BC"
        '
        'ModBaseCalcImpItensNFeLabel
        '
        ModBaseCalcImpItensNFeLabel.AutoSize = True
        ModBaseCalcImpItensNFeLabel.Location = New System.Drawing.Point(103, 19)
        ModBaseCalcImpItensNFeLabel.Name = "ModBaseCalcImpItensNFeLabel"
        ModBaseCalcImpItensNFeLabel.Size = New System.Drawing.Size(87, 15)
        ModBaseCalcImpItensNFeLabel.TabIndex = 6
        ModBaseCalcImpItensNFeLabel.Text = "&Mod Base Calc."
        '
        'CSTImpItensNFeLabel
        '
        CSTImpItensNFeLabel.AutoSize = True
        CSTImpItensNFeLabel.Location = New System.Drawing.Point(56, 19)
        CSTImpItensNFeLabel.Name = "CSTImpItensNFeLabel"
        CSTImpItensNFeLabel.Size = New System.Drawing.Size(28, 15)
        CSTImpItensNFeLabel.TabIndex = 2
        CSTImpItensNFeLabel.Text = "&CST"
        '
        'OrigemImpItensNFeLabel
        '
        OrigemImpItensNFeLabel.AutoSize = True
        OrigemImpItensNFeLabel.Location = New System.Drawing.Point(6, 19)
        OrigemImpItensNFeLabel.Name = "OrigemImpItensNFeLabel"
        OrigemImpItensNFeLabel.Size = New System.Drawing.Size(47, 15)
        OrigemImpItensNFeLabel.TabIndex = 0
        OrigemImpItensNFeLabel.Text = "&Origem"
        '
        'VUnComercializacaoCadItensNFeLabel
        '
        VUnComercializacaoCadItensNFeLabel.AutoSize = True
        VUnComercializacaoCadItensNFeLabel.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VUnComercializacaoCadItensNFeLabel.Location = New System.Drawing.Point(760, 71)
        VUnComercializacaoCadItensNFeLabel.Name = "VUnComercializacaoCadItensNFeLabel"
        VUnComercializacaoCadItensNFeLabel.Size = New System.Drawing.Size(63, 30)
        VUnComercializacaoCadItensNFeLabel.TabIndex = 20
        VUnComercializacaoCadItensNFeLabel.Text = "&Valor"
        '
        'QComercializacaoCadItensNFeLabel
        '
        QComercializacaoCadItensNFeLabel.AutoSize = True
        QComercializacaoCadItensNFeLabel.Location = New System.Drawing.Point(383, 63)
        QComercializacaoCadItensNFeLabel.Name = "QComercializacaoCadItensNFeLabel"
        QComercializacaoCadItensNFeLabel.Size = New System.Drawing.Size(117, 15)
        QComercializacaoCadItensNFeLabel.TabIndex = 18
        QComercializacaoCadItensNFeLabel.Text = "&Qtd Comercialização"
        '
        'UComercializacaoCadItensNFeLabel
        '
        UComercializacaoCadItensNFeLabel.AutoSize = True
        UComercializacaoCadItensNFeLabel.Location = New System.Drawing.Point(275, 63)
        UComercializacaoCadItensNFeLabel.Name = "UComercializacaoCadItensNFeLabel"
        UComercializacaoCadItensNFeLabel.Size = New System.Drawing.Size(112, 15)
        UComercializacaoCadItensNFeLabel.TabIndex = 16
        UComercializacaoCadItensNFeLabel.Text = "&Un Comercialização"
        '
        'CFOPCadItensNFeLabel
        '
        CFOPCadItensNFeLabel.AutoSize = True
        CFOPCadItensNFeLabel.Location = New System.Drawing.Point(218, 63)
        CFOPCadItensNFeLabel.Name = "CFOPCadItensNFeLabel"
        CFOPCadItensNFeLabel.Size = New System.Drawing.Size(36, 15)
        CFOPCadItensNFeLabel.TabIndex = 14
        CFOPCadItensNFeLabel.Text = "&CFOP"
        '
        'EXTIPECadItensNFeLabel
        '
        EXTIPECadItensNFeLabel.AutoSize = True
        EXTIPECadItensNFeLabel.Location = New System.Drawing.Point(112, 63)
        EXTIPECadItensNFeLabel.Name = "EXTIPECadItensNFeLabel"
        EXTIPECadItensNFeLabel.Size = New System.Drawing.Size(47, 15)
        EXTIPECadItensNFeLabel.TabIndex = 12
        EXTIPECadItensNFeLabel.Text = "&EX TIPE"
        '
        'NveOpcCadItensNFeLabel
        '
        NveOpcCadItensNFeLabel.AutoSize = True
        NveOpcCadItensNFeLabel.Location = New System.Drawing.Point(6, 63)
        NveOpcCadItensNFeLabel.Name = "NveOpcCadItensNFeLabel"
        NveOpcCadItensNFeLabel.Size = New System.Drawing.Size(56, 15)
        NveOpcCadItensNFeLabel.TabIndex = 10
        NveOpcCadItensNFeLabel.Text = "&Nve Opc:"
        '
        'NCMCadItensNFeLabel
        '
        NCMCadItensNFeLabel.AutoSize = True
        NCMCadItensNFeLabel.Location = New System.Drawing.Point(855, 19)
        NCMCadItensNFeLabel.Name = "NCMCadItensNFeLabel"
        NCMCadItensNFeLabel.Size = New System.Drawing.Size(34, 15)
        NCMCadItensNFeLabel.TabIndex = 8
        NCMCadItensNFeLabel.Text = "&NCM"
        '
        'NomeProdutoCadItensNFeLabel
        '
        NomeProdutoCadItensNFeLabel.AutoSize = True
        NomeProdutoCadItensNFeLabel.Location = New System.Drawing.Point(277, 19)
        NomeProdutoCadItensNFeLabel.Name = "NomeProdutoCadItensNFeLabel"
        NomeProdutoCadItensNFeLabel.Size = New System.Drawing.Size(86, 15)
        NomeProdutoCadItensNFeLabel.TabIndex = 6
        NomeProdutoCadItensNFeLabel.Text = "&Nome Produto"
        '
        'CEANCadItensNFeLabel
        '
        CEANCadItensNFeLabel.AutoSize = True
        CEANCadItensNFeLabel.Location = New System.Drawing.Point(168, 19)
        CEANCadItensNFeLabel.Name = "CEANCadItensNFeLabel"
        CEANCadItensNFeLabel.Size = New System.Drawing.Size(71, 15)
        CEANCadItensNFeLabel.TabIndex = 4
        CEANCadItensNFeLabel.Text = "Código EAN"
        '
        'CProdutoCadItensNFeLabel
        '
        CProdutoCadItensNFeLabel.AutoSize = True
        CProdutoCadItensNFeLabel.Location = New System.Drawing.Point(62, 19)
        CProdutoCadItensNFeLabel.Name = "CProdutoCadItensNFeLabel"
        CProdutoCadItensNFeLabel.Size = New System.Drawing.Size(45, 15)
        CProdutoCadItensNFeLabel.TabIndex = 2
        CProdutoCadItensNFeLabel.Text = "&Código"
        '
        'ControleCadItensNFeLabel
        '
        ControleCadItensNFeLabel.AutoSize = True
        ControleCadItensNFeLabel.Location = New System.Drawing.Point(6, 19)
        ControleCadItensNFeLabel.Name = "ControleCadItensNFeLabel"
        ControleCadItensNFeLabel.Size = New System.Drawing.Size(52, 15)
        ControleCadItensNFeLabel.TabIndex = 0
        ControleCadItensNFeLabel.Text = "&Controle"
        '
        'VUnTributacaoCadItensNFeLabel
        '
        VUnTributacaoCadItensNFeLabel.AutoSize = True
        VUnTributacaoCadItensNFeLabel.Location = New System.Drawing.Point(341, 20)
        VUnTributacaoCadItensNFeLabel.Name = "VUnTributacaoCadItensNFeLabel"
        VUnTributacaoCadItensNFeLabel.Size = New System.Drawing.Size(111, 15)
        VUnTributacaoCadItensNFeLabel.TabIndex = 6
        VUnTributacaoCadItensNFeLabel.Text = "&Valor Un Tributação"
        '
        'QTributacaoCadItensNFeLabel
        '
        QTributacaoCadItensNFeLabel.AutoSize = True
        QTributacaoCadItensNFeLabel.Location = New System.Drawing.Point(235, 21)
        QTributacaoCadItensNFeLabel.Name = "QTributacaoCadItensNFeLabel"
        QTributacaoCadItensNFeLabel.Size = New System.Drawing.Size(86, 15)
        QTributacaoCadItensNFeLabel.TabIndex = 4
        QTributacaoCadItensNFeLabel.Text = "Qtd Tributação"
        '
        'UTributacaoCadItensNFeLabel
        '
        UTributacaoCadItensNFeLabel.AutoSize = True
        UTributacaoCadItensNFeLabel.Location = New System.Drawing.Point(143, 21)
        UTributacaoCadItensNFeLabel.Name = "UTributacaoCadItensNFeLabel"
        UTributacaoCadItensNFeLabel.Size = New System.Drawing.Size(83, 15)
        UTributacaoCadItensNFeLabel.TabIndex = 2
        UTributacaoCadItensNFeLabel.Text = "&UN Tributação"
        '
        'CEANTributacaoCadItensNFeLabel
        '
        CEANTributacaoCadItensNFeLabel.AutoSize = True
        CEANTributacaoCadItensNFeLabel.Location = New System.Drawing.Point(7, 21)
        CEANTributacaoCadItensNFeLabel.Name = "CEANTributacaoCadItensNFeLabel"
        CEANTributacaoCadItensNFeLabel.Size = New System.Drawing.Size(130, 15)
        CEANTributacaoCadItensNFeLabel.TabIndex = 0
        CEANTributacaoCadItensNFeLabel.Text = "Código EAN Tributação"
        '
        'VAliqProdCofinsSTImpItensNFeLabel
        '
        VAliqProdCofinsSTImpItensNFeLabel.AutoSize = True
        VAliqProdCofinsSTImpItensNFeLabel.Location = New System.Drawing.Point(328, 121)
        VAliqProdCofinsSTImpItensNFeLabel.Name = "VAliqProdCofinsSTImpItensNFeLabel"
        VAliqProdCofinsSTImpItensNFeLabel.Size = New System.Drawing.Size(149, 15)
        VAliqProdCofinsSTImpItensNFeLabel.TabIndex = 20
        VAliqProdCofinsSTImpItensNFeLabel.Text = "v Aliq Prod Cofins STImp ::"
        '
        'QBaseCalcCofinsSTImpItensNFeLabel
        '
        QBaseCalcCofinsSTImpItensNFeLabel.AutoSize = True
        QBaseCalcCofinsSTImpItensNFeLabel.Location = New System.Drawing.Point(21, 121)
        QBaseCalcCofinsSTImpItensNFeLabel.Name = "QBaseCalcCofinsSTImpItensNFeLabel"
        QBaseCalcCofinsSTImpItensNFeLabel.Size = New System.Drawing.Size(150, 15)
        QBaseCalcCofinsSTImpItensNFeLabel.TabIndex = 18
        QBaseCalcCofinsSTImpItensNFeLabel.Text = "q Base Calc Cofins STImp ::"
        '
        'VCofinsSTImpItensNFeLabel
        '
        VCofinsSTImpItensNFeLabel.AutoSize = True
        VCofinsSTImpItensNFeLabel.Location = New System.Drawing.Point(550, 86)
        VCofinsSTImpItensNFeLabel.Name = "VCofinsSTImpItensNFeLabel"
        VCofinsSTImpItensNFeLabel.Size = New System.Drawing.Size(66, 15)
        VCofinsSTImpItensNFeLabel.TabIndex = 16
        VCofinsSTImpItensNFeLabel.Text = "v Cofins ST"
        '
        'PCofinsSTImpItensNFeLabel
        '
        PCofinsSTImpItensNFeLabel.AutoSize = True
        PCofinsSTImpItensNFeLabel.Location = New System.Drawing.Point(258, 86)
        PCofinsSTImpItensNFeLabel.Name = "PCofinsSTImpItensNFeLabel"
        PCofinsSTImpItensNFeLabel.Size = New System.Drawing.Size(98, 15)
        PCofinsSTImpItensNFeLabel.TabIndex = 14
        PCofinsSTImpItensNFeLabel.Text = "p Cofins STImp ::"
        '
        'VBaseCalcCofinsSTImpItensNFeLabel
        '
        VBaseCalcCofinsSTImpItensNFeLabel.AutoSize = True
        VBaseCalcCofinsSTImpItensNFeLabel.Location = New System.Drawing.Point(10, 86)
        VBaseCalcCofinsSTImpItensNFeLabel.Name = "VBaseCalcCofinsSTImpItensNFeLabel"
        VBaseCalcCofinsSTImpItensNFeLabel.Size = New System.Drawing.Size(118, 15)
        VBaseCalcCofinsSTImpItensNFeLabel.TabIndex = 12
        VBaseCalcCofinsSTImpItensNFeLabel.Text = "v Base Calc Cofins ST"
        '
        'VAliqProdCofinsImpItensNFeLabel
        '
        VAliqProdCofinsImpItensNFeLabel.AutoSize = True
        VAliqProdCofinsImpItensNFeLabel.Location = New System.Drawing.Point(550, 51)
        VAliqProdCofinsImpItensNFeLabel.Name = "VAliqProdCofinsImpItensNFeLabel"
        VAliqProdCofinsImpItensNFeLabel.Size = New System.Drawing.Size(101, 15)
        VAliqProdCofinsImpItensNFeLabel.TabIndex = 10
        VAliqProdCofinsImpItensNFeLabel.Text = "v Aliq Prod Cofins"
        '
        'QBaseCalcProdCofinsImpItensNFeLabel
        '
        QBaseCalcProdCofinsImpItensNFeLabel.AutoSize = True
        QBaseCalcProdCofinsImpItensNFeLabel.Location = New System.Drawing.Point(255, 51)
        QBaseCalcProdCofinsImpItensNFeLabel.Name = "QBaseCalcProdCofinsImpItensNFeLabel"
        QBaseCalcProdCofinsImpItensNFeLabel.Size = New System.Drawing.Size(130, 15)
        QBaseCalcProdCofinsImpItensNFeLabel.TabIndex = 8
        QBaseCalcProdCofinsImpItensNFeLabel.Text = "q Base Calc Prod Cofins"
        '
        'VCofinsImpItensNFeLabel
        '
        VCofinsImpItensNFeLabel.AutoSize = True
        VCofinsImpItensNFeLabel.Location = New System.Drawing.Point(16, 51)
        VCofinsImpItensNFeLabel.Name = "VCofinsImpItensNFeLabel"
        VCofinsImpItensNFeLabel.Size = New System.Drawing.Size(83, 15)
        VCofinsImpItensNFeLabel.TabIndex = 6
        VCofinsImpItensNFeLabel.Text = "v Cofins Imp ::"
        '
        'PCofinsImpItensNFeLabel
        '
        PCofinsImpItensNFeLabel.AutoSize = True
        PCofinsImpItensNFeLabel.Location = New System.Drawing.Point(547, 16)
        PCofinsImpItensNFeLabel.Name = "PCofinsImpItensNFeLabel"
        PCofinsImpItensNFeLabel.Size = New System.Drawing.Size(84, 15)
        PCofinsImpItensNFeLabel.TabIndex = 4
        PCofinsImpItensNFeLabel.Text = "p Cofins Imp ::"
        '
        'VBaseCalcCofinsImpItensNFeLabel
        '
        VBaseCalcCofinsImpItensNFeLabel.AutoSize = True
        VBaseCalcCofinsImpItensNFeLabel.Location = New System.Drawing.Point(256, 16)
        VBaseCalcCofinsImpItensNFeLabel.Name = "VBaseCalcCofinsImpItensNFeLabel"
        VBaseCalcCofinsImpItensNFeLabel.Size = New System.Drawing.Size(135, 15)
        VBaseCalcCofinsImpItensNFeLabel.TabIndex = 2
        VBaseCalcCofinsImpItensNFeLabel.Text = "v Base Calc Cofins Imp ::"
        '
        'CSTCofinsImpItensNFeLabel
        '
        CSTCofinsImpItensNFeLabel.AutoSize = True
        CSTCofinsImpItensNFeLabel.Location = New System.Drawing.Point(4, 16)
        CSTCofinsImpItensNFeLabel.Name = "CSTCofinsImpItensNFeLabel"
        CSTCofinsImpItensNFeLabel.Size = New System.Drawing.Size(95, 15)
        CSTCofinsImpItensNFeLabel.TabIndex = 0
        CSTCofinsImpItensNFeLabel.Text = "CSTCofins Imp ::"
        '
        'CSitTribSSQNImpItensNFeLabel
        '
        CSitTribSSQNImpItensNFeLabel.AutoSize = True
        CSitTribSSQNImpItensNFeLabel.Location = New System.Drawing.Point(298, 69)
        CSitTribSSQNImpItensNFeLabel.Name = "CSitTribSSQNImpItensNFeLabel"
        CSitTribSSQNImpItensNFeLabel.Size = New System.Drawing.Size(119, 15)
        CSitTribSSQNImpItensNFeLabel.TabIndex = 8
        CSitTribSSQNImpItensNFeLabel.Text = "c Sit Trib SSQNImp ::"
        '
        'CLisServSSQNImpItensNFeLabel
        '
        CLisServSSQNImpItensNFeLabel.AutoSize = True
        CLisServSSQNImpItensNFeLabel.Location = New System.Drawing.Point(18, 69)
        CLisServSSQNImpItensNFeLabel.Name = "CLisServSSQNImpItensNFeLabel"
        CLisServSSQNImpItensNFeLabel.Size = New System.Drawing.Size(122, 15)
        CLisServSSQNImpItensNFeLabel.TabIndex = 6
        CLisServSSQNImpItensNFeLabel.Text = "c Lis Serv SSQNImp ::"
        '
        'CMunFGSSQNImpItensNFeLabel
        '
        CMunFGSSQNImpItensNFeLabel.AutoSize = True
        CMunFGSSQNImpItensNFeLabel.Location = New System.Drawing.Point(561, 22)
        CMunFGSSQNImpItensNFeLabel.Name = "CMunFGSSQNImpItensNFeLabel"
        CMunFGSSQNImpItensNFeLabel.Size = New System.Drawing.Size(121, 15)
        CMunFGSSQNImpItensNFeLabel.TabIndex = 4
        CMunFGSSQNImpItensNFeLabel.Text = "c Mun FGSSQNImp ::"
        '
        'VAliqSSQNImpItensNFeLabel
        '
        VAliqSSQNImpItensNFeLabel.AutoSize = True
        VAliqSSQNImpItensNFeLabel.Location = New System.Drawing.Point(300, 22)
        VAliqSSQNImpItensNFeLabel.Name = "VAliqSSQNImpItensNFeLabel"
        VAliqSSQNImpItensNFeLabel.Size = New System.Drawing.Size(103, 15)
        VAliqSSQNImpItensNFeLabel.TabIndex = 2
        VAliqSSQNImpItensNFeLabel.Text = "v Aliq SSQNImp ::"
        '
        'VBaseCalcISSQNImpItensNFeLabel
        '
        VBaseCalcISSQNImpItensNFeLabel.AutoSize = True
        VBaseCalcISSQNImpItensNFeLabel.Location = New System.Drawing.Point(5, 22)
        VBaseCalcISSQNImpItensNFeLabel.Name = "VBaseCalcISSQNImpItensNFeLabel"
        VBaseCalcISSQNImpItensNFeLabel.Size = New System.Drawing.Size(135, 15)
        VBaseCalcISSQNImpItensNFeLabel.TabIndex = 0
        VBaseCalcISSQNImpItensNFeLabel.Text = "v Base Calc ISSQNImp ::"
        '
        'IdEmpresaEstoqueLabel
        '
        IdEmpresaEstoqueLabel.AutoSize = True
        IdEmpresaEstoqueLabel.Location = New System.Drawing.Point(629, 4)
        IdEmpresaEstoqueLabel.Name = "IdEmpresaEstoqueLabel"
        IdEmpresaEstoqueLabel.Size = New System.Drawing.Size(114, 15)
        IdEmpresaEstoqueLabel.TabIndex = 43
        IdEmpresaEstoqueLabel.Text = "Id Empresa Estoque:"
        '
        'VIInfoImpItensNFeTextBox
        '
        Me.VIInfoImpItensNFeTextBox.Location = New System.Drawing.Point(744, 20)
        Me.VIInfoImpItensNFeTextBox.Name = "VIInfoImpItensNFeTextBox"
        Me.VIInfoImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VIInfoImpItensNFeTextBox.TabIndex = 5
        '
        'VBaseCalcIInfoImpItensNFeTextBox
        '
        Me.VBaseCalcIInfoImpItensNFeTextBox.Location = New System.Drawing.Point(199, 17)
        Me.VBaseCalcIInfoImpItensNFeTextBox.Name = "VBaseCalcIInfoImpItensNFeTextBox"
        Me.VBaseCalcIInfoImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VBaseCalcIInfoImpItensNFeTextBox.TabIndex = 1
        '
        'VICMSDIFImpItensNFeTextBox
        '
        Me.VICMSDIFImpItensNFeTextBox.Location = New System.Drawing.Point(863, 110)
        Me.VICMSDIFImpItensNFeTextBox.Name = "VICMSDIFImpItensNFeTextBox"
        Me.VICMSDIFImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VICMSDIFImpItensNFeTextBox.TabIndex = 53
        '
        'PDifImpItensNFeTextBox
        '
        Me.PDifImpItensNFeTextBox.Location = New System.Drawing.Point(680, 110)
        Me.PDifImpItensNFeTextBox.Name = "PDifImpItensNFeTextBox"
        Me.PDifImpItensNFeTextBox.Size = New System.Drawing.Size(84, 23)
        Me.PDifImpItensNFeTextBox.TabIndex = 51
        '
        'VICMSOpImpItensNFeTextBox
        '
        Me.VICMSOpImpItensNFeTextBox.Location = New System.Drawing.Point(543, 110)
        Me.VICMSOpImpItensNFeTextBox.Name = "VICMSOpImpItensNFeTextBox"
        Me.VICMSOpImpItensNFeTextBox.Size = New System.Drawing.Size(86, 23)
        Me.VICMSOpImpItensNFeTextBox.TabIndex = 49
        '
        'VICMSDesonImpItensNFeTextBox
        '
        Me.VICMSDesonImpItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.VICMSDesonImpItensNFeTextBox.Location = New System.Drawing.Point(334, 111)
        Me.VICMSDesonImpItensNFeTextBox.Name = "VICMSDesonImpItensNFeTextBox"
        Me.VICMSDesonImpItensNFeTextBox.Size = New System.Drawing.Size(97, 23)
        Me.VICMSDesonImpItensNFeTextBox.TabIndex = 47
        '
        'VCredICMSSNImpItensNFeTextBox
        '
        Me.VCredICMSSNImpItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.VCredICMSSNImpItensNFeTextBox.Location = New System.Drawing.Point(114, 110)
        Me.VCredICMSSNImpItensNFeTextBox.Name = "VCredICMSSNImpItensNFeTextBox"
        Me.VCredICMSSNImpItensNFeTextBox.Size = New System.Drawing.Size(92, 23)
        Me.VCredICMSSNImpItensNFeTextBox.TabIndex = 45
        '
        'PCredSNImpItensNFeTextBox
        '
        Me.PCredSNImpItensNFeTextBox.Location = New System.Drawing.Point(911, 81)
        Me.PCredSNImpItensNFeTextBox.Name = "PCredSNImpItensNFeTextBox"
        Me.PCredSNImpItensNFeTextBox.Size = New System.Drawing.Size(53, 23)
        Me.PCredSNImpItensNFeTextBox.TabIndex = 43
        '
        'UFSTImpItensNFeComboBox
        '
        Me.UFSTImpItensNFeComboBox.FormattingEnabled = True
        Me.UFSTImpItensNFeComboBox.Location = New System.Drawing.Point(863, 81)
        Me.UFSTImpItensNFeComboBox.Name = "UFSTImpItensNFeComboBox"
        Me.UFSTImpItensNFeComboBox.Size = New System.Drawing.Size(41, 23)
        Me.UFSTImpItensNFeComboBox.TabIndex = 41
        '
        'PBCOpImpItensNFeTextBox
        '
        Me.PBCOpImpItensNFeTextBox.Location = New System.Drawing.Point(771, 81)
        Me.PBCOpImpItensNFeTextBox.Name = "PBCOpImpItensNFeTextBox"
        Me.PBCOpImpItensNFeTextBox.Size = New System.Drawing.Size(87, 23)
        Me.PBCOpImpItensNFeTextBox.TabIndex = 39
        '
        'MotDestICMSImpItensNFeTextBox
        '
        Me.MotDestICMSImpItensNFeTextBox.Location = New System.Drawing.Point(680, 81)
        Me.MotDestICMSImpItensNFeTextBox.Name = "MotDestICMSImpItensNFeTextBox"
        Me.MotDestICMSImpItensNFeTextBox.Size = New System.Drawing.Size(85, 23)
        Me.MotDestICMSImpItensNFeTextBox.TabIndex = 37
        '
        'VIOFImpItensNFeTextBox
        '
        Me.VIOFImpItensNFeTextBox.Location = New System.Drawing.Point(199, 66)
        Me.VIOFImpItensNFeTextBox.Name = "VIOFImpItensNFeTextBox"
        Me.VIOFImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VIOFImpItensNFeTextBox.TabIndex = 7
        '
        'TabPageIIitens
        '
        Me.TabPageIIitens.Controls.Add(VIOFImpItensNFeLabel)
        Me.TabPageIIitens.Controls.Add(Me.VIOFImpItensNFeTextBox)
        Me.TabPageIIitens.Controls.Add(VIInfoImpItensNFeLabel)
        Me.TabPageIIitens.Controls.Add(Me.VIInfoImpItensNFeTextBox)
        Me.TabPageIIitens.Controls.Add(VDespAduImpItensNFeLabel)
        Me.TabPageIIitens.Controls.Add(Me.VDespAduImpItensNFeTextBox)
        Me.TabPageIIitens.Controls.Add(VBaseCalcIInfoImpItensNFeLabel)
        Me.TabPageIIitens.Controls.Add(Me.VBaseCalcIInfoImpItensNFeTextBox)
        Me.TabPageIIitens.Location = New System.Drawing.Point(4, 24)
        Me.TabPageIIitens.Name = "TabPageIIitens"
        Me.TabPageIIitens.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageIIitens.Size = New System.Drawing.Size(981, 145)
        Me.TabPageIIitens.TabIndex = 3
        Me.TabPageIIitens.Text = "II"
        Me.TabPageIIitens.UseVisualStyleBackColor = True
        '
        'VDespAduImpItensNFeTextBox
        '
        Me.VDespAduImpItensNFeTextBox.Location = New System.Drawing.Point(476, 17)
        Me.VDespAduImpItensNFeTextBox.Name = "VDespAduImpItensNFeTextBox"
        Me.VDespAduImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VDespAduImpItensNFeTextBox.TabIndex = 3
        '
        'CNPJProdImpItensNFeTextBox
        '
        Me.CNPJProdImpItensNFeTextBox.Location = New System.Drawing.Point(405, 34)
        Me.CNPJProdImpItensNFeTextBox.Name = "CNPJProdImpItensNFeTextBox"
        Me.CNPJProdImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CNPJProdImpItensNFeTextBox.TabIndex = 3
        '
        'ClEnqImpItensNFeTextBox
        '
        Me.ClEnqImpItensNFeTextBox.Location = New System.Drawing.Point(139, 34)
        Me.ClEnqImpItensNFeTextBox.Name = "ClEnqImpItensNFeTextBox"
        Me.ClEnqImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ClEnqImpItensNFeTextBox.TabIndex = 1
        '
        'VICMSSTDestImpItensNFeTextBox
        '
        Me.VICMSSTDestImpItensNFeTextBox.Location = New System.Drawing.Point(565, 81)
        Me.VICMSSTDestImpItensNFeTextBox.Name = "VICMSSTDestImpItensNFeTextBox"
        Me.VICMSSTDestImpItensNFeTextBox.Size = New System.Drawing.Size(109, 23)
        Me.VICMSSTDestImpItensNFeTextBox.TabIndex = 35
        '
        'VBCSTDestImpItensNFeTextBox
        '
        Me.VBCSTDestImpItensNFeTextBox.Location = New System.Drawing.Point(437, 81)
        Me.VBCSTDestImpItensNFeTextBox.Name = "VBCSTDestImpItensNFeTextBox"
        Me.VBCSTDestImpItensNFeTextBox.Size = New System.Drawing.Size(122, 23)
        Me.VBCSTDestImpItensNFeTextBox.TabIndex = 33
        '
        'VICMSRetImpItensNFeTextBox
        '
        Me.VICMSRetImpItensNFeTextBox.Location = New System.Drawing.Point(333, 81)
        Me.VICMSRetImpItensNFeTextBox.Name = "VICMSRetImpItensNFeTextBox"
        Me.VICMSRetImpItensNFeTextBox.Size = New System.Drawing.Size(98, 23)
        Me.VICMSRetImpItensNFeTextBox.TabIndex = 31
        '
        'VBaseCalcSTRetImpItensNFeTextBox
        '
        Me.VBaseCalcSTRetImpItensNFeTextBox.Location = New System.Drawing.Point(213, 81)
        Me.VBaseCalcSTRetImpItensNFeTextBox.Name = "VBaseCalcSTRetImpItensNFeTextBox"
        Me.VBaseCalcSTRetImpItensNFeTextBox.Size = New System.Drawing.Size(114, 23)
        Me.VBaseCalcSTRetImpItensNFeTextBox.TabIndex = 29
        '
        'CSeloImpItensNFeTextBox
        '
        Me.CSeloImpItensNFeTextBox.Location = New System.Drawing.Point(649, 34)
        Me.CSeloImpItensNFeTextBox.Name = "CSeloImpItensNFeTextBox"
        Me.CSeloImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CSeloImpItensNFeTextBox.TabIndex = 5
        '
        'VICMSSTImpItensNFeTextBox
        '
        Me.VICMSSTImpItensNFeTextBox.Location = New System.Drawing.Point(106, 81)
        Me.VICMSSTImpItensNFeTextBox.Name = "VICMSSTImpItensNFeTextBox"
        Me.VICMSSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VICMSSTImpItensNFeTextBox.TabIndex = 27
        '
        'CSTIPIImpItensNFeTextBox
        '
        Me.CSTIPIImpItensNFeTextBox.Location = New System.Drawing.Point(139, 71)
        Me.CSTIPIImpItensNFeTextBox.Name = "CSTIPIImpItensNFeTextBox"
        Me.CSTIPIImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CSTIPIImpItensNFeTextBox.TabIndex = 9
        '
        'PICMSSTImpItensNFeTextBox
        '
        Me.PICMSSTImpItensNFeTextBox.Location = New System.Drawing.Point(9, 81)
        Me.PICMSSTImpItensNFeTextBox.Name = "PICMSSTImpItensNFeTextBox"
        Me.PICMSSTImpItensNFeTextBox.Size = New System.Drawing.Size(91, 23)
        Me.PICMSSTImpItensNFeTextBox.TabIndex = 25
        '
        'VBaseCalcSTImpItensNFeTextBox
        '
        Me.VBaseCalcSTImpItensNFeTextBox.Location = New System.Drawing.Point(864, 36)
        Me.VBaseCalcSTImpItensNFeTextBox.Name = "VBaseCalcSTImpItensNFeTextBox"
        Me.VBaseCalcSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VBaseCalcSTImpItensNFeTextBox.TabIndex = 23
        '
        'PRedBCSTImpItensNFeTextBox
        '
        Me.PRedBCSTImpItensNFeTextBox.Location = New System.Drawing.Point(786, 36)
        Me.PRedBCSTImpItensNFeTextBox.Name = "PRedBCSTImpItensNFeTextBox"
        Me.PRedBCSTImpItensNFeTextBox.Size = New System.Drawing.Size(72, 23)
        Me.PRedBCSTImpItensNFeTextBox.TabIndex = 21
        '
        'PMVASTImpItensNFeTextBox
        '
        Me.PMVASTImpItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.PMVASTImpItensNFeTextBox.Location = New System.Drawing.Point(700, 36)
        Me.PMVASTImpItensNFeTextBox.Name = "PMVASTImpItensNFeTextBox"
        Me.PMVASTImpItensNFeTextBox.Size = New System.Drawing.Size(80, 23)
        Me.PMVASTImpItensNFeTextBox.TabIndex = 19
        '
        'ModBaseCalcSTImpItensNFeTextBox
        '
        Me.ModBaseCalcSTImpItensNFeTextBox.Location = New System.Drawing.Point(593, 37)
        Me.ModBaseCalcSTImpItensNFeTextBox.Name = "ModBaseCalcSTImpItensNFeTextBox"
        Me.ModBaseCalcSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ModBaseCalcSTImpItensNFeTextBox.TabIndex = 17
        '
        'VICMSImpItensNFeTextBox
        '
        Me.VICMSImpItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.VICMSImpItensNFeTextBox.Location = New System.Drawing.Point(501, 37)
        Me.VICMSImpItensNFeTextBox.Name = "VICMSImpItensNFeTextBox"
        Me.VICMSImpItensNFeTextBox.Size = New System.Drawing.Size(86, 23)
        Me.VICMSImpItensNFeTextBox.TabIndex = 15
        '
        'CEnqImpItensNFeTextBox
        '
        Me.CEnqImpItensNFeTextBox.Location = New System.Drawing.Point(876, 34)
        Me.CEnqImpItensNFeTextBox.Name = "CEnqImpItensNFeTextBox"
        Me.CEnqImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CEnqImpItensNFeTextBox.TabIndex = 7
        '
        'TabPagePISItens
        '
        Me.TabPagePISItens.Controls.Add(VAliqProdPISSTImpItensNFeLabel)
        Me.TabPagePISItens.Controls.Add(Me.VAliqProdPISSTImpItensNFeTextBox)
        Me.TabPagePISItens.Controls.Add(QBaseCalcProdPISSTImpItensNFeLabel)
        Me.TabPagePISItens.Controls.Add(Me.QBaseCalcProdPISSTImpItensNFeTextBox)
        Me.TabPagePISItens.Controls.Add(VPISSTImpItensNFeLabel)
        Me.TabPagePISItens.Controls.Add(Me.VPISSTImpItensNFeTextBox)
        Me.TabPagePISItens.Controls.Add(PPISSTImpItensNFeLabel)
        Me.TabPagePISItens.Controls.Add(Me.PPISSTImpItensNFeTextBox)
        Me.TabPagePISItens.Controls.Add(VBaseCalcPISSTImpItensNFeLabel)
        Me.TabPagePISItens.Controls.Add(Me.VBaseCalcPISSTImpItensNFeTextBox)
        Me.TabPagePISItens.Controls.Add(VAliqProdPISImpItensNFeLabel)
        Me.TabPagePISItens.Controls.Add(Me.VAliqProdPISImpItensNFeTextBox)
        Me.TabPagePISItens.Controls.Add(QBaseCalcProdPISImpItensNFeLabel)
        Me.TabPagePISItens.Controls.Add(Me.QBaseCalcProdPISImpItensNFeTextBox)
        Me.TabPagePISItens.Controls.Add(VPISImpItensNFeLabel)
        Me.TabPagePISItens.Controls.Add(Me.VPISImpItensNFeTextBox)
        Me.TabPagePISItens.Controls.Add(PPISImpItensNFeLabel)
        Me.TabPagePISItens.Controls.Add(Me.PPISImpItensNFeTextBox)
        Me.TabPagePISItens.Controls.Add(VBaseCalcPISImpItensNFeLabel)
        Me.TabPagePISItens.Controls.Add(Me.VBaseCalcPISImpItensNFeTextBox)
        Me.TabPagePISItens.Controls.Add(CSTPISImpItensNFeLabel)
        Me.TabPagePISItens.Controls.Add(Me.CSTPISImpItensNFeTextBox)
        Me.TabPagePISItens.Location = New System.Drawing.Point(4, 24)
        Me.TabPagePISItens.Name = "TabPagePISItens"
        Me.TabPagePISItens.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePISItens.Size = New System.Drawing.Size(981, 145)
        Me.TabPagePISItens.TabIndex = 4
        Me.TabPagePISItens.Text = "PIS/PIS ST"
        Me.TabPagePISItens.UseVisualStyleBackColor = True
        '
        'VAliqProdPISSTImpItensNFeTextBox
        '
        Me.VAliqProdPISSTImpItensNFeTextBox.Location = New System.Drawing.Point(705, 90)
        Me.VAliqProdPISSTImpItensNFeTextBox.Name = "VAliqProdPISSTImpItensNFeTextBox"
        Me.VAliqProdPISSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VAliqProdPISSTImpItensNFeTextBox.TabIndex = 21
        '
        'QBaseCalcProdPISSTImpItensNFeTextBox
        '
        Me.QBaseCalcProdPISSTImpItensNFeTextBox.Location = New System.Drawing.Point(414, 90)
        Me.QBaseCalcProdPISSTImpItensNFeTextBox.Name = "QBaseCalcProdPISSTImpItensNFeTextBox"
        Me.QBaseCalcProdPISSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QBaseCalcProdPISSTImpItensNFeTextBox.TabIndex = 19
        '
        'VPISSTImpItensNFeTextBox
        '
        Me.VPISSTImpItensNFeTextBox.Location = New System.Drawing.Point(137, 90)
        Me.VPISSTImpItensNFeTextBox.Name = "VPISSTImpItensNFeTextBox"
        Me.VPISSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VPISSTImpItensNFeTextBox.TabIndex = 17
        '
        'PPISSTImpItensNFeTextBox
        '
        Me.PPISSTImpItensNFeTextBox.Location = New System.Drawing.Point(876, 45)
        Me.PPISSTImpItensNFeTextBox.Name = "PPISSTImpItensNFeTextBox"
        Me.PPISSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PPISSTImpItensNFeTextBox.TabIndex = 15
        '
        'VBaseCalcPISSTImpItensNFeTextBox
        '
        Me.VBaseCalcPISSTImpItensNFeTextBox.Location = New System.Drawing.Point(640, 48)
        Me.VBaseCalcPISSTImpItensNFeTextBox.Name = "VBaseCalcPISSTImpItensNFeTextBox"
        Me.VBaseCalcPISSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VBaseCalcPISSTImpItensNFeTextBox.TabIndex = 13
        '
        'VAliqProdPISImpItensNFeTextBox
        '
        Me.VAliqProdPISImpItensNFeTextBox.Location = New System.Drawing.Point(414, 48)
        Me.VAliqProdPISImpItensNFeTextBox.Name = "VAliqProdPISImpItensNFeTextBox"
        Me.VAliqProdPISImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VAliqProdPISImpItensNFeTextBox.TabIndex = 11
        '
        'QBaseCalcProdPISImpItensNFeTextBox
        '
        Me.QBaseCalcProdPISImpItensNFeTextBox.Location = New System.Drawing.Point(137, 48)
        Me.QBaseCalcProdPISImpItensNFeTextBox.Name = "QBaseCalcProdPISImpItensNFeTextBox"
        Me.QBaseCalcProdPISImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QBaseCalcProdPISImpItensNFeTextBox.TabIndex = 9
        '
        'VPISImpItensNFeTextBox
        '
        Me.VPISImpItensNFeTextBox.Location = New System.Drawing.Point(876, 8)
        Me.VPISImpItensNFeTextBox.Name = "VPISImpItensNFeTextBox"
        Me.VPISImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VPISImpItensNFeTextBox.TabIndex = 7
        '
        'PPISImpItensNFeTextBox
        '
        Me.PPISImpItensNFeTextBox.Location = New System.Drawing.Point(640, 8)
        Me.PPISImpItensNFeTextBox.Name = "PPISImpItensNFeTextBox"
        Me.PPISImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PPISImpItensNFeTextBox.TabIndex = 5
        '
        'VBaseCalcPISImpItensNFeTextBox
        '
        Me.VBaseCalcPISImpItensNFeTextBox.Location = New System.Drawing.Point(414, 8)
        Me.VBaseCalcPISImpItensNFeTextBox.Name = "VBaseCalcPISImpItensNFeTextBox"
        Me.VBaseCalcPISImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VBaseCalcPISImpItensNFeTextBox.TabIndex = 3
        '
        'CSTPISImpItensNFeTextBox
        '
        Me.CSTPISImpItensNFeTextBox.Location = New System.Drawing.Point(137, 8)
        Me.CSTPISImpItensNFeTextBox.Name = "CSTPISImpItensNFeTextBox"
        Me.CSTPISImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CSTPISImpItensNFeTextBox.TabIndex = 1
        '
        'PICMSImpItensNFeTextBox
        '
        Me.PICMSImpItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.PICMSImpItensNFeTextBox.Location = New System.Drawing.Point(423, 37)
        Me.PICMSImpItensNFeTextBox.Name = "PICMSImpItensNFeTextBox"
        Me.PICMSImpItensNFeTextBox.Size = New System.Drawing.Size(72, 23)
        Me.PICMSImpItensNFeTextBox.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(-2, 369)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 30)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "&Imposto do Item"
        '
        'VBaseCalcImpItensNFeTextBox
        '
        Me.VBaseCalcImpItensNFeTextBox.Location = New System.Drawing.Point(317, 37)
        Me.VBaseCalcImpItensNFeTextBox.Name = "VBaseCalcImpItensNFeTextBox"
        Me.VBaseCalcImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VBaseCalcImpItensNFeTextBox.TabIndex = 11
        '
        'VUnidImpItensNFeTextBox
        '
        Me.VUnidImpItensNFeTextBox.Location = New System.Drawing.Point(405, 106)
        Me.VUnidImpItensNFeTextBox.Name = "VUnidImpItensNFeTextBox"
        Me.VUnidImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VUnidImpItensNFeTextBox.TabIndex = 19
        '
        'QUnidImpItensNFeTextBox
        '
        Me.QUnidImpItensNFeTextBox.Location = New System.Drawing.Point(139, 106)
        Me.QUnidImpItensNFeTextBox.Name = "QUnidImpItensNFeTextBox"
        Me.QUnidImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QUnidImpItensNFeTextBox.TabIndex = 17
        '
        'VIPIImpItensNFeTextBox
        '
        Me.VIPIImpItensNFeTextBox.Location = New System.Drawing.Point(876, 71)
        Me.VIPIImpItensNFeTextBox.Name = "VIPIImpItensNFeTextBox"
        Me.VIPIImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VIPIImpItensNFeTextBox.TabIndex = 15
        '
        'PIPIImpItensNFeTextBox
        '
        Me.PIPIImpItensNFeTextBox.Location = New System.Drawing.Point(649, 71)
        Me.PIPIImpItensNFeTextBox.Name = "PIPIImpItensNFeTextBox"
        Me.PIPIImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PIPIImpItensNFeTextBox.TabIndex = 13
        '
        'TabPageIPIItens
        '
        Me.TabPageIPIItens.Controls.Add(VUnidImpItensNFeLabel)
        Me.TabPageIPIItens.Controls.Add(Me.VUnidImpItensNFeTextBox)
        Me.TabPageIPIItens.Controls.Add(QUnidImpItensNFeLabel)
        Me.TabPageIPIItens.Controls.Add(Me.QUnidImpItensNFeTextBox)
        Me.TabPageIPIItens.Controls.Add(VIPIImpItensNFeLabel)
        Me.TabPageIPIItens.Controls.Add(Me.VIPIImpItensNFeTextBox)
        Me.TabPageIPIItens.Controls.Add(PIPIImpItensNFeLabel)
        Me.TabPageIPIItens.Controls.Add(Me.PIPIImpItensNFeTextBox)
        Me.TabPageIPIItens.Controls.Add(VBaseCalcIPIImpItensNFeLabel)
        Me.TabPageIPIItens.Controls.Add(Me.VBaseCalcIPIImpItensNFeTextBox)
        Me.TabPageIPIItens.Controls.Add(CSTIPIImpItensNFeLabel)
        Me.TabPageIPIItens.Controls.Add(Me.CSTIPIImpItensNFeTextBox)
        Me.TabPageIPIItens.Controls.Add(CEnqImpItensNFeLabel)
        Me.TabPageIPIItens.Controls.Add(Me.CEnqImpItensNFeTextBox)
        Me.TabPageIPIItens.Controls.Add(CSeloImpItensNFeLabel)
        Me.TabPageIPIItens.Controls.Add(Me.CSeloImpItensNFeTextBox)
        Me.TabPageIPIItens.Controls.Add(CNPJProdImpItensNFeLabel)
        Me.TabPageIPIItens.Controls.Add(Me.CNPJProdImpItensNFeTextBox)
        Me.TabPageIPIItens.Controls.Add(ClEnqImpItensNFeLabel)
        Me.TabPageIPIItens.Controls.Add(Me.ClEnqImpItensNFeTextBox)
        Me.TabPageIPIItens.Location = New System.Drawing.Point(4, 24)
        Me.TabPageIPIItens.Name = "TabPageIPIItens"
        Me.TabPageIPIItens.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageIPIItens.Size = New System.Drawing.Size(981, 145)
        Me.TabPageIPIItens.TabIndex = 2
        Me.TabPageIPIItens.Text = "IPI"
        Me.TabPageIPIItens.UseVisualStyleBackColor = True
        '
        'VBaseCalcIPIImpItensNFeTextBox
        '
        Me.VBaseCalcIPIImpItensNFeTextBox.Location = New System.Drawing.Point(405, 71)
        Me.VBaseCalcIPIImpItensNFeTextBox.Name = "VBaseCalcIPIImpItensNFeTextBox"
        Me.VBaseCalcIPIImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VBaseCalcIPIImpItensNFeTextBox.TabIndex = 11
        '
        'PRedBCImpItensNFeTextBox
        '
        Me.PRedBCImpItensNFeTextBox.Location = New System.Drawing.Point(213, 37)
        Me.PRedBCImpItensNFeTextBox.Name = "PRedBCImpItensNFeTextBox"
        Me.PRedBCImpItensNFeTextBox.Size = New System.Drawing.Size(98, 23)
        Me.PRedBCImpItensNFeTextBox.TabIndex = 9
        '
        'ModBaseCalcImpItensNFeTextBox
        '
        Me.ModBaseCalcImpItensNFeTextBox.Location = New System.Drawing.Point(107, 37)
        Me.ModBaseCalcImpItensNFeTextBox.Name = "ModBaseCalcImpItensNFeTextBox"
        Me.ModBaseCalcImpItensNFeTextBox.Size = New System.Drawing.Size(99, 23)
        Me.ModBaseCalcImpItensNFeTextBox.TabIndex = 7
        '
        'CSTImpItensNFeTextBox
        '
        Me.CSTImpItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.CSTImpItensNFeTextBox.DataBindings.Add("Text", Me.TABESTOQUEBindingSource, "SituacaoTrbEstoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CSTImpItensNFeTextBox.Location = New System.Drawing.Point(59, 37)
        Me.CSTImpItensNFeTextBox.Name = "CSTImpItensNFeTextBox"
        Me.CSTImpItensNFeTextBox.Size = New System.Drawing.Size(41, 23)
        Me.CSTImpItensNFeTextBox.TabIndex = 3
        '
        'TABESTOQUEBindingSource
        '
        Me.TABESTOQUEBindingSource.DataMember = "TAB_ESTOQUE"
        Me.TABESTOQUEBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Mono's Close validates every bound box, disabled ones too, and a blank number box cancels it: the number boxes a record may leave blank are bound through DataBindings.Add(..., formattingEnabled, OnPropertyChanged) (Mono's Binding constructor drops formattingEnabled), so a blank is left unparsed.
        '
        'OrigemImpItensNFeTextBox
        '
        Me.OrigemImpItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.OrigemImpItensNFeTextBox.DataBindings.Add("Text", Me.TABESTOQUEBindingSource, "OrigemTrbEstoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.OrigemImpItensNFeTextBox.Location = New System.Drawing.Point(9, 37)
        Me.OrigemImpItensNFeTextBox.Name = "OrigemImpItensNFeTextBox"
        Me.OrigemImpItensNFeTextBox.Size = New System.Drawing.Size(44, 23)
        Me.OrigemImpItensNFeTextBox.TabIndex = 1
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(VICMSDIFImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VICMSDIFImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(PDifImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.PDifImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(VICMSOpImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VICMSOpImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(VICMSDesonImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VICMSDesonImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(VCredICMSSNImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VCredICMSSNImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(PCredSNImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.PCredSNImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(UFSTImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.UFSTImpItensNFeComboBox)
        Me.GroupBox10.Controls.Add(PBCOpImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.PBCOpImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(MotDestICMSImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.MotDestICMSImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(VICMSSTDestImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VICMSSTDestImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(VBCSTDestImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VBCSTDestImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(VICMSRetImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VICMSRetImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(VBaseCalcSTRetImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VBaseCalcSTRetImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(VICMSSTImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VICMSSTImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(PICMSSTImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.PICMSSTImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(VBaseCalcSTImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VBaseCalcSTImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(PRedBCSTImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.PRedBCSTImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(PMVASTImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.PMVASTImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(ModBaseCalcSTImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.ModBaseCalcSTImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(VICMSImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VICMSImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(PICMSImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.PICMSImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(VBaseCalcImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.VBaseCalcImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(PRedBCImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.PRedBCImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(ModBaseCalcImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.ModBaseCalcImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(CSTImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.CSTImpItensNFeTextBox)
        Me.GroupBox10.Controls.Add(OrigemImpItensNFeLabel)
        Me.GroupBox10.Controls.Add(Me.OrigemImpItensNFeTextBox)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(970, 139)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "ICMS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1, 264)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(172, 30)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "&Tributos do item"
        '
        'CLisServSSQNImpItensNFeTextBox
        '
        Me.CLisServSSQNImpItensNFeTextBox.Location = New System.Drawing.Point(193, 66)
        Me.CLisServSSQNImpItensNFeTextBox.Name = "CLisServSSQNImpItensNFeTextBox"
        Me.CLisServSSQNImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CLisServSSQNImpItensNFeTextBox.TabIndex = 7
        '
        'TabPageInfoAdprod
        '
        Me.TabPageInfoAdprod.Controls.Add(Me.InfoAdicionalProdItensNFeRichTextBox)
        Me.TabPageInfoAdprod.Location = New System.Drawing.Point(4, 24)
        Me.TabPageInfoAdprod.Name = "TabPageInfoAdprod"
        Me.TabPageInfoAdprod.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageInfoAdprod.Size = New System.Drawing.Size(981, 145)
        Me.TabPageInfoAdprod.TabIndex = 9
        Me.TabPageInfoAdprod.Text = "Informação Adicional Produto"
        Me.TabPageInfoAdprod.UseVisualStyleBackColor = True
        '
        'InfoAdicionalProdItensNFeRichTextBox
        '
        Me.InfoAdicionalProdItensNFeRichTextBox.Location = New System.Drawing.Point(6, 6)
        Me.InfoAdicionalProdItensNFeRichTextBox.Name = "InfoAdicionalProdItensNFeRichTextBox"
        Me.InfoAdicionalProdItensNFeRichTextBox.Size = New System.Drawing.Size(970, 133)
        Me.InfoAdicionalProdItensNFeRichTextBox.TabIndex = 1
        Me.InfoAdicionalProdItensNFeRichTextBox.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(VUnComercializacaoCadItensNFeLabel)
        Me.GroupBox1.Controls.Add(Me.VUnComercializacaoCadItensNFeTextBox)
        Me.GroupBox1.Controls.Add(QComercializacaoCadItensNFeLabel)
        Me.GroupBox1.Controls.Add(Me.QComercializacaoCadItensNFeTextBox)
        Me.GroupBox1.Controls.Add(UComercializacaoCadItensNFeLabel)
        Me.GroupBox1.Controls.Add(Me.UComercializacaoCadItensNFeComboBox)
        Me.GroupBox1.Controls.Add(CFOPCadItensNFeLabel)
        Me.GroupBox1.Controls.Add(Me.CFOPCadItensNFeTextBox)
        Me.GroupBox1.Controls.Add(EXTIPECadItensNFeLabel)
        Me.GroupBox1.Controls.Add(Me.EXTIPECadItensNFeTextBox)
        Me.GroupBox1.Controls.Add(NveOpcCadItensNFeLabel)
        Me.GroupBox1.Controls.Add(Me.NveOpcCadItensNFeTextBox)
        Me.GroupBox1.Controls.Add(NCMCadItensNFeLabel)
        Me.GroupBox1.Controls.Add(Me.NCMCadItensNFeTextBox)
        Me.GroupBox1.Controls.Add(NomeProdutoCadItensNFeLabel)
        Me.GroupBox1.Controls.Add(Me.NomeProdutoCadItensNFeTextBox)
        Me.GroupBox1.Controls.Add(CEANCadItensNFeLabel)
        Me.GroupBox1.Controls.Add(Me.CEANCadItensNFeTextBox)
        Me.GroupBox1.Controls.Add(CProdutoCadItensNFeLabel)
        Me.GroupBox1.Controls.Add(Me.CProdutoCadItensNFeTextBox)
        Me.GroupBox1.Controls.Add(ControleCadItensNFeLabel)
        Me.GroupBox1.Controls.Add(Me.ControleCadItensNFeTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 160)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(964, 110)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados do Item"
        '
        'VUnComercializacaoCadItensNFeTextBox
        '
        Me.VUnComercializacaoCadItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.VUnComercializacaoCadItensNFeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VUnComercializacaoCadItensNFeTextBox.DataBindings.Add("Text", Me.TABESTOQUEBindingSource, "PrVendaVarejo1Estoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VUnComercializacaoCadItensNFeTextBox.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VUnComercializacaoCadItensNFeTextBox.Location = New System.Drawing.Point(829, 70)
        Me.VUnComercializacaoCadItensNFeTextBox.Name = "VUnComercializacaoCadItensNFeTextBox"
        Me.VUnComercializacaoCadItensNFeTextBox.Size = New System.Drawing.Size(129, 33)
        Me.VUnComercializacaoCadItensNFeTextBox.TabIndex = 21
        '
        'QComercializacaoCadItensNFeTextBox
        '
        Me.QComercializacaoCadItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.QComercializacaoCadItensNFeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QComercializacaoCadItensNFeTextBox.DataBindings.Add("Text", Me.TABESTOQUEBindingSource, "SaldoQtdEstoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QComercializacaoCadItensNFeTextBox.Location = New System.Drawing.Point(386, 81)
        Me.QComercializacaoCadItensNFeTextBox.Name = "QComercializacaoCadItensNFeTextBox"
        Me.QComercializacaoCadItensNFeTextBox.Size = New System.Drawing.Size(114, 23)
        Me.QComercializacaoCadItensNFeTextBox.TabIndex = 19
        '
        'UComercializacaoCadItensNFeComboBox
        '
        Me.UComercializacaoCadItensNFeComboBox.BackColor = System.Drawing.Color.Gold
        Me.UComercializacaoCadItensNFeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABESTOQUEBindingSource, "UnidadeEstoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UComercializacaoCadItensNFeComboBox.FormattingEnabled = True
        Me.UComercializacaoCadItensNFeComboBox.Items.AddRange(New Object() {"UN"})
        Me.UComercializacaoCadItensNFeComboBox.Location = New System.Drawing.Point(280, 81)
        Me.UComercializacaoCadItensNFeComboBox.Name = "UComercializacaoCadItensNFeComboBox"
        Me.UComercializacaoCadItensNFeComboBox.Size = New System.Drawing.Size(94, 23)
        Me.UComercializacaoCadItensNFeComboBox.TabIndex = 17
        '
        'CFOPCadItensNFeTextBox
        '
        Me.CFOPCadItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.CFOPCadItensNFeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CFOPCadItensNFeTextBox.DataBindings.Add("Text", Me.TABESTOQUEBindingSource, "CFOPSaidaPdEstoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CFOPCadItensNFeTextBox.Location = New System.Drawing.Point(221, 81)
        Me.CFOPCadItensNFeTextBox.Name = "CFOPCadItensNFeTextBox"
        Me.CFOPCadItensNFeTextBox.Size = New System.Drawing.Size(50, 23)
        Me.CFOPCadItensNFeTextBox.TabIndex = 15
        '
        'EXTIPECadItensNFeTextBox
        '
        Me.EXTIPECadItensNFeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EXTIPECadItensNFeTextBox.Location = New System.Drawing.Point(115, 81)
        Me.EXTIPECadItensNFeTextBox.Name = "EXTIPECadItensNFeTextBox"
        Me.EXTIPECadItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EXTIPECadItensNFeTextBox.TabIndex = 13
        '
        'NveOpcCadItensNFeTextBox
        '
        Me.NveOpcCadItensNFeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NveOpcCadItensNFeTextBox.Location = New System.Drawing.Point(9, 81)
        Me.NveOpcCadItensNFeTextBox.Name = "NveOpcCadItensNFeTextBox"
        Me.NveOpcCadItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NveOpcCadItensNFeTextBox.TabIndex = 11
        '
        'NCMCadItensNFeTextBox
        '
        Me.NCMCadItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.NCMCadItensNFeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NCMCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABESTOQUEBindingSource, "NCMSHEstoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NCMCadItensNFeTextBox.Location = New System.Drawing.Point(858, 37)
        Me.NCMCadItensNFeTextBox.Name = "NCMCadItensNFeTextBox"
        Me.NCMCadItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NCMCadItensNFeTextBox.TabIndex = 9
        '
        'NomeProdutoCadItensNFeTextBox
        '
        Me.NomeProdutoCadItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.NomeProdutoCadItensNFeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomeProdutoCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABESTOQUEBindingSource, "ProdutoEstoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NomeProdutoCadItensNFeTextBox.Location = New System.Drawing.Point(280, 37)
        Me.NomeProdutoCadItensNFeTextBox.Name = "NomeProdutoCadItensNFeTextBox"
        Me.NomeProdutoCadItensNFeTextBox.Size = New System.Drawing.Size(572, 23)
        Me.NomeProdutoCadItensNFeTextBox.TabIndex = 7
        '
        'CEANCadItensNFeTextBox
        '
        Me.CEANCadItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.CEANCadItensNFeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CEANCadItensNFeTextBox.Location = New System.Drawing.Point(171, 37)
        Me.CEANCadItensNFeTextBox.Name = "CEANCadItensNFeTextBox"
        Me.CEANCadItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CEANCadItensNFeTextBox.TabIndex = 5
        '
        'CProdutoCadItensNFeTextBox
        '
        Me.CProdutoCadItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.CProdutoCadItensNFeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CProdutoCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABESTOQUEBindingSource, "CodigoBarrasEstoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CProdutoCadItensNFeTextBox.Location = New System.Drawing.Point(65, 37)
        Me.CProdutoCadItensNFeTextBox.Name = "CProdutoCadItensNFeTextBox"
        Me.CProdutoCadItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CProdutoCadItensNFeTextBox.TabIndex = 3
        '
        'ControleCadItensNFeTextBox
        '
        Me.ControleCadItensNFeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABESTOQUEBindingSource, "ControleEstoque", True))
        Me.ControleCadItensNFeTextBox.Enabled = False
        Me.ControleCadItensNFeTextBox.Location = New System.Drawing.Point(9, 37)
        Me.ControleCadItensNFeTextBox.Name = "ControleCadItensNFeTextBox"
        Me.ControleCadItensNFeTextBox.Size = New System.Drawing.Size(49, 23)
        Me.ControleCadItensNFeTextBox.TabIndex = 1
        '
        'CSitTribSSQNImpItensNFeTextBox
        '
        Me.CSitTribSSQNImpItensNFeTextBox.Location = New System.Drawing.Point(470, 66)
        Me.CSitTribSSQNImpItensNFeTextBox.Name = "CSitTribSSQNImpItensNFeTextBox"
        Me.CSitTribSSQNImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CSitTribSSQNImpItensNFeTextBox.TabIndex = 9
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(VUnTributacaoCadItensNFeLabel)
        Me.GroupBox2.Controls.Add(Me.VUnTributacaoCadItensNFeTextBox)
        Me.GroupBox2.Controls.Add(QTributacaoCadItensNFeLabel)
        Me.GroupBox2.Controls.Add(Me.QTributacaoCadItensNFeTextBox)
        Me.GroupBox2.Controls.Add(UTributacaoCadItensNFeLabel)
        Me.GroupBox2.Controls.Add(Me.UTributacaoCadItensNFeComboBox)
        Me.GroupBox2.Controls.Add(CEANTributacaoCadItensNFeLabel)
        Me.GroupBox2.Controls.Add(Me.CEANTributacaoCadItensNFeTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 297)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(472, 72)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "&Tributação do Item"
        '
        'VUnTributacaoCadItensNFeTextBox
        '
        Me.VUnTributacaoCadItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.VUnTributacaoCadItensNFeTextBox.DataBindings.Add("Text", Me.TABESTOQUEBindingSource, "PrVendaVarejo1Estoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VUnTributacaoCadItensNFeTextBox.Enabled = False
        Me.VUnTributacaoCadItensNFeTextBox.Location = New System.Drawing.Point(345, 39)
        Me.VUnTributacaoCadItensNFeTextBox.Name = "VUnTributacaoCadItensNFeTextBox"
        Me.VUnTributacaoCadItensNFeTextBox.Size = New System.Drawing.Size(107, 23)
        Me.VUnTributacaoCadItensNFeTextBox.TabIndex = 7
        '
        'QTributacaoCadItensNFeTextBox
        '
        Me.QTributacaoCadItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.QTributacaoCadItensNFeTextBox.Enabled = False
        Me.QTributacaoCadItensNFeTextBox.Location = New System.Drawing.Point(236, 39)
        Me.QTributacaoCadItensNFeTextBox.Name = "QTributacaoCadItensNFeTextBox"
        Me.QTributacaoCadItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QTributacaoCadItensNFeTextBox.TabIndex = 5
        '
        'UTributacaoCadItensNFeComboBox
        '
        Me.UTributacaoCadItensNFeComboBox.BackColor = System.Drawing.Color.Gold
        Me.UTributacaoCadItensNFeComboBox.Enabled = False
        Me.UTributacaoCadItensNFeComboBox.FormattingEnabled = True
        Me.UTributacaoCadItensNFeComboBox.Items.AddRange(New Object() {"UN"})
        Me.UTributacaoCadItensNFeComboBox.Location = New System.Drawing.Point(146, 39)
        Me.UTributacaoCadItensNFeComboBox.Name = "UTributacaoCadItensNFeComboBox"
        Me.UTributacaoCadItensNFeComboBox.Size = New System.Drawing.Size(80, 23)
        Me.UTributacaoCadItensNFeComboBox.TabIndex = 3
        '
        'CEANTributacaoCadItensNFeTextBox
        '
        Me.CEANTributacaoCadItensNFeTextBox.BackColor = System.Drawing.Color.Gold
        Me.CEANTributacaoCadItensNFeTextBox.Enabled = False
        Me.CEANTributacaoCadItensNFeTextBox.Location = New System.Drawing.Point(10, 39)
        Me.CEANTributacaoCadItensNFeTextBox.Name = "CEANTributacaoCadItensNFeTextBox"
        Me.CEANTributacaoCadItensNFeTextBox.Size = New System.Drawing.Size(126, 23)
        Me.CEANTributacaoCadItensNFeTextBox.TabIndex = 1
        '
        'LabelNomeProd
        '
        Me.LabelNomeProd.AutoSize = True
        Me.LabelNomeProd.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNomeProd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelNomeProd.Location = New System.Drawing.Point(3, 127)
        Me.LabelNomeProd.Name = "LabelNomeProd"
        Me.LabelNomeProd.Size = New System.Drawing.Size(157, 30)
        Me.LabelNomeProd.TabIndex = 43
        Me.LabelNomeProd.Text = "&Nome Produto"
        '
        'CMunFGSSQNImpItensNFeTextBox
        '
        Me.CMunFGSSQNImpItensNFeTextBox.Location = New System.Drawing.Point(735, 19)
        Me.CMunFGSSQNImpItensNFeTextBox.Name = "CMunFGSSQNImpItensNFeTextBox"
        Me.CMunFGSSQNImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CMunFGSSQNImpItensNFeTextBox.TabIndex = 5
        '
        'TabPageCofinsItens
        '
        Me.TabPageCofinsItens.Controls.Add(VAliqProdCofinsSTImpItensNFeLabel)
        Me.TabPageCofinsItens.Controls.Add(Me.VAliqProdCofinsSTImpItensNFeTextBox)
        Me.TabPageCofinsItens.Controls.Add(QBaseCalcCofinsSTImpItensNFeLabel)
        Me.TabPageCofinsItens.Controls.Add(Me.QBaseCalcCofinsSTImpItensNFeTextBox)
        Me.TabPageCofinsItens.Controls.Add(VCofinsSTImpItensNFeLabel)
        Me.TabPageCofinsItens.Controls.Add(Me.VCofinsSTImpItensNFeTextBox)
        Me.TabPageCofinsItens.Controls.Add(PCofinsSTImpItensNFeLabel)
        Me.TabPageCofinsItens.Controls.Add(Me.PCofinsSTImpItensNFeTextBox)
        Me.TabPageCofinsItens.Controls.Add(VBaseCalcCofinsSTImpItensNFeLabel)
        Me.TabPageCofinsItens.Controls.Add(Me.VBaseCalcCofinsSTImpItensNFeTextBox)
        Me.TabPageCofinsItens.Controls.Add(VAliqProdCofinsImpItensNFeLabel)
        Me.TabPageCofinsItens.Controls.Add(Me.VAliqProdCofinsImpItensNFeTextBox)
        Me.TabPageCofinsItens.Controls.Add(QBaseCalcProdCofinsImpItensNFeLabel)
        Me.TabPageCofinsItens.Controls.Add(Me.QBaseCalcProdCofinsImpItensNFeTextBox)
        Me.TabPageCofinsItens.Controls.Add(VCofinsImpItensNFeLabel)
        Me.TabPageCofinsItens.Controls.Add(Me.VCofinsImpItensNFeTextBox)
        Me.TabPageCofinsItens.Controls.Add(PCofinsImpItensNFeLabel)
        Me.TabPageCofinsItens.Controls.Add(Me.PCofinsImpItensNFeTextBox)
        Me.TabPageCofinsItens.Controls.Add(VBaseCalcCofinsImpItensNFeLabel)
        Me.TabPageCofinsItens.Controls.Add(Me.VBaseCalcCofinsImpItensNFeTextBox)
        Me.TabPageCofinsItens.Controls.Add(CSTCofinsImpItensNFeLabel)
        Me.TabPageCofinsItens.Controls.Add(Me.CSTCofinsImpItensNFeTextBox)
        Me.TabPageCofinsItens.Location = New System.Drawing.Point(4, 24)
        Me.TabPageCofinsItens.Name = "TabPageCofinsItens"
        Me.TabPageCofinsItens.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCofinsItens.Size = New System.Drawing.Size(981, 145)
        Me.TabPageCofinsItens.TabIndex = 6
        Me.TabPageCofinsItens.Text = "COFINS"
        Me.TabPageCofinsItens.UseVisualStyleBackColor = True
        '
        'VAliqProdCofinsSTImpItensNFeTextBox
        '
        Me.VAliqProdCofinsSTImpItensNFeTextBox.Location = New System.Drawing.Point(530, 118)
        Me.VAliqProdCofinsSTImpItensNFeTextBox.Name = "VAliqProdCofinsSTImpItensNFeTextBox"
        Me.VAliqProdCofinsSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VAliqProdCofinsSTImpItensNFeTextBox.TabIndex = 21
        '
        'QBaseCalcCofinsSTImpItensNFeTextBox
        '
        Me.QBaseCalcCofinsSTImpItensNFeTextBox.Location = New System.Drawing.Point(224, 118)
        Me.QBaseCalcCofinsSTImpItensNFeTextBox.Name = "QBaseCalcCofinsSTImpItensNFeTextBox"
        Me.QBaseCalcCofinsSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QBaseCalcCofinsSTImpItensNFeTextBox.TabIndex = 19
        '
        'VCofinsSTImpItensNFeTextBox
        '
        Me.VCofinsSTImpItensNFeTextBox.Location = New System.Drawing.Point(684, 83)
        Me.VCofinsSTImpItensNFeTextBox.Name = "VCofinsSTImpItensNFeTextBox"
        Me.VCofinsSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VCofinsSTImpItensNFeTextBox.TabIndex = 17
        '
        'PCofinsSTImpItensNFeTextBox
        '
        Me.PCofinsSTImpItensNFeTextBox.Location = New System.Drawing.Point(444, 83)
        Me.PCofinsSTImpItensNFeTextBox.Name = "PCofinsSTImpItensNFeTextBox"
        Me.PCofinsSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PCofinsSTImpItensNFeTextBox.TabIndex = 15
        '
        'VBaseCalcCofinsSTImpItensNFeTextBox
        '
        Me.VBaseCalcCofinsSTImpItensNFeTextBox.Location = New System.Drawing.Point(152, 83)
        Me.VBaseCalcCofinsSTImpItensNFeTextBox.Name = "VBaseCalcCofinsSTImpItensNFeTextBox"
        Me.VBaseCalcCofinsSTImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VBaseCalcCofinsSTImpItensNFeTextBox.TabIndex = 13
        '
        'VAliqProdCofinsImpItensNFeTextBox
        '
        Me.VAliqProdCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(684, 48)
        Me.VAliqProdCofinsImpItensNFeTextBox.Name = "VAliqProdCofinsImpItensNFeTextBox"
        Me.VAliqProdCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VAliqProdCofinsImpItensNFeTextBox.TabIndex = 11
        '
        'QBaseCalcProdCofinsImpItensNFeTextBox
        '
        Me.QBaseCalcProdCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(444, 48)
        Me.QBaseCalcProdCofinsImpItensNFeTextBox.Name = "QBaseCalcProdCofinsImpItensNFeTextBox"
        Me.QBaseCalcProdCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QBaseCalcProdCofinsImpItensNFeTextBox.TabIndex = 9
        '
        'VCofinsImpItensNFeTextBox
        '
        Me.VCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(152, 48)
        Me.VCofinsImpItensNFeTextBox.Name = "VCofinsImpItensNFeTextBox"
        Me.VCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VCofinsImpItensNFeTextBox.TabIndex = 7
        '
        'PCofinsImpItensNFeTextBox
        '
        Me.PCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(684, 13)
        Me.PCofinsImpItensNFeTextBox.Name = "PCofinsImpItensNFeTextBox"
        Me.PCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PCofinsImpItensNFeTextBox.TabIndex = 5
        '
        'VBaseCalcCofinsImpItensNFeTextBox
        '
        Me.VBaseCalcCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(444, 13)
        Me.VBaseCalcCofinsImpItensNFeTextBox.Name = "VBaseCalcCofinsImpItensNFeTextBox"
        Me.VBaseCalcCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VBaseCalcCofinsImpItensNFeTextBox.TabIndex = 3
        '
        'CSTCofinsImpItensNFeTextBox
        '
        Me.CSTCofinsImpItensNFeTextBox.Location = New System.Drawing.Point(152, 13)
        Me.CSTCofinsImpItensNFeTextBox.Name = "CSTCofinsImpItensNFeTextBox"
        Me.CSTCofinsImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CSTCofinsImpItensNFeTextBox.TabIndex = 1
        '
        'TabPageISSQNitens
        '
        Me.TabPageISSQNitens.Controls.Add(CSitTribSSQNImpItensNFeLabel)
        Me.TabPageISSQNitens.Controls.Add(Me.CSitTribSSQNImpItensNFeTextBox)
        Me.TabPageISSQNitens.Controls.Add(CLisServSSQNImpItensNFeLabel)
        Me.TabPageISSQNitens.Controls.Add(Me.CLisServSSQNImpItensNFeTextBox)
        Me.TabPageISSQNitens.Controls.Add(CMunFGSSQNImpItensNFeLabel)
        Me.TabPageISSQNitens.Controls.Add(Me.CMunFGSSQNImpItensNFeTextBox)
        Me.TabPageISSQNitens.Controls.Add(VAliqSSQNImpItensNFeLabel)
        Me.TabPageISSQNitens.Controls.Add(Me.VAliqSSQNImpItensNFeTextBox)
        Me.TabPageISSQNitens.Controls.Add(VBaseCalcISSQNImpItensNFeLabel)
        Me.TabPageISSQNitens.Controls.Add(Me.VBaseCalcISSQNImpItensNFeTextBox)
        Me.TabPageISSQNitens.Location = New System.Drawing.Point(4, 24)
        Me.TabPageISSQNitens.Name = "TabPageISSQNitens"
        Me.TabPageISSQNitens.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageISSQNitens.Size = New System.Drawing.Size(981, 145)
        Me.TabPageISSQNitens.TabIndex = 8
        Me.TabPageISSQNitens.Text = "ISSQN"
        Me.TabPageISSQNitens.UseVisualStyleBackColor = True
        '
        'VAliqSSQNImpItensNFeTextBox
        '
        Me.VAliqSSQNImpItensNFeTextBox.Location = New System.Drawing.Point(456, 19)
        Me.VAliqSSQNImpItensNFeTextBox.Name = "VAliqSSQNImpItensNFeTextBox"
        Me.VAliqSSQNImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VAliqSSQNImpItensNFeTextBox.TabIndex = 3
        '
        'VBaseCalcISSQNImpItensNFeTextBox
        '
        Me.VBaseCalcISSQNImpItensNFeTextBox.Location = New System.Drawing.Point(193, 19)
        Me.VBaseCalcISSQNImpItensNFeTextBox.Name = "VBaseCalcISSQNImpItensNFeTextBox"
        Me.VBaseCalcISSQNImpItensNFeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VBaseCalcISSQNImpItensNFeTextBox.TabIndex = 1
        '
        'TabControlImposto
        '
        Me.TabControlImposto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlImposto.Controls.Add(Me.TabPageICMSItens)
        Me.TabControlImposto.Controls.Add(Me.TabPageIPIItens)
        Me.TabControlImposto.Controls.Add(Me.TabPageIIitens)
        Me.TabControlImposto.Controls.Add(Me.TabPagePISItens)
        Me.TabControlImposto.Controls.Add(Me.TabPageCofinsItens)
        Me.TabControlImposto.Controls.Add(Me.TabPageISSQNitens)
        Me.TabControlImposto.Controls.Add(Me.TabPageInfoAdprod)
        Me.TabControlImposto.Location = New System.Drawing.Point(1, 401)
        Me.TabControlImposto.Name = "TabControlImposto"
        Me.TabControlImposto.SelectedIndex = 0
        Me.TabControlImposto.Size = New System.Drawing.Size(989, 173)
        Me.TabControlImposto.TabIndex = 38
        '
        'TabPageICMSItens
        '
        Me.TabPageICMSItens.Controls.Add(Me.GroupBox10)
        Me.TabPageICMSItens.Location = New System.Drawing.Point(4, 24)
        Me.TabPageICMSItens.Name = "TabPageICMSItens"
        Me.TabPageICMSItens.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageICMSItens.Size = New System.Drawing.Size(981, 145)
        Me.TabPageICMSItens.TabIndex = 0
        Me.TabPageICMSItens.Text = "ICMS"
        Me.TabPageICMSItens.UseVisualStyleBackColor = True
        '
        'BtnSair
        '
        Me.BtnSair.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnSair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSair.ForeColor = System.Drawing.Color.White
        Me.BtnSair.Location = New System.Drawing.Point(560, 91)
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.Size = New System.Drawing.Size(119, 36)
        Me.BtnSair.TabIndex = 36
        Me.BtnSair.Text = "&Sair"
        Me.BtnSair.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 40)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "&Cadastro de Produtos"
        '
        'BtnLocalizar
        '
        Me.BtnLocalizar.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnLocalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLocalizar.ForeColor = System.Drawing.Color.White
        Me.BtnLocalizar.Location = New System.Drawing.Point(421, 91)
        Me.BtnLocalizar.Name = "BtnLocalizar"
        Me.BtnLocalizar.Size = New System.Drawing.Size(132, 36)
        Me.BtnLocalizar.TabIndex = 34
        Me.BtnLocalizar.Text = "Localizar"
        Me.BtnLocalizar.UseVisualStyleBackColor = False
        '
        'BtnExcluir
        '
        Me.BtnExcluir.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnExcluir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcluir.ForeColor = System.Drawing.Color.White
        Me.BtnExcluir.Location = New System.Drawing.Point(282, 91)
        Me.BtnExcluir.Name = "BtnExcluir"
        Me.BtnExcluir.Size = New System.Drawing.Size(132, 36)
        Me.BtnExcluir.TabIndex = 33
        Me.BtnExcluir.Text = "&Excluir"
        Me.BtnExcluir.UseVisualStyleBackColor = False
        '
        'BtnGravar
        '
        Me.BtnGravar.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnGravar.Enabled = False
        Me.BtnGravar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGravar.ForeColor = System.Drawing.Color.White
        Me.BtnGravar.Location = New System.Drawing.Point(143, 91)
        Me.BtnGravar.Name = "BtnGravar"
        Me.BtnGravar.Size = New System.Drawing.Size(132, 36)
        Me.BtnGravar.TabIndex = 32
        Me.BtnGravar.Text = "&Gravar"
        Me.BtnGravar.UseVisualStyleBackColor = False
        '
        'BtnNovo
        '
        Me.BtnNovo.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnNovo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNovo.ForeColor = System.Drawing.Color.White
        Me.BtnNovo.Location = New System.Drawing.Point(4, 91)
        Me.BtnNovo.Name = "BtnNovo"
        Me.BtnNovo.Size = New System.Drawing.Size(132, 36)
        Me.BtnNovo.TabIndex = 31
        Me.BtnNovo.Text = "&Novo"
        Me.BtnNovo.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.DodgerBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(990, 24)
        Me.MenuStrip1.TabIndex = 30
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
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 589)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(990, 22)
        Me.StatusStrip1.TabIndex = 37
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(990, 61)
        Me.Panel4.TabIndex = 35
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(861, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 15)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Label3"
        '
        'TAB_ESTOQUETableAdapter
        '
        Me.TAB_ESTOQUETableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TAB_ESTOQUETableAdapter = Me.TAB_ESTOQUETableAdapter
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.Transportadora_NFeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Xml_NFeTableAdapter = Nothing
        '
        'IdEmpresaEstoqueTextBox
        '
        Me.IdEmpresaEstoqueTextBox.DataBindings.Add("Text", Me.TABESTOQUEBindingSource, "IdEmpresaEstoque", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IdEmpresaEstoqueTextBox.Location = New System.Drawing.Point(749, 1)
        Me.IdEmpresaEstoqueTextBox.Name = "IdEmpresaEstoqueTextBox"
        Me.IdEmpresaEstoqueTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IdEmpresaEstoqueTextBox.TabIndex = 44
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(681, 297)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(289, 102)
        Me.Panel1.TabIndex = 99
        '
        'FrmCadProdutos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 611)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.LabelNomeProd)
        Me.Controls.Add(Me.TabControlImposto)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.BtnLocalizar)
        Me.Controls.Add(Me.BtnExcluir)
        Me.Controls.Add(Me.BtnGravar)
        Me.Controls.Add(Me.BtnNovo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(IdEmpresaEstoqueLabel)
        Me.Controls.Add(Me.IdEmpresaEstoqueTextBox)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmCadProdutos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmCadProdutos"
        Me.TabPageIIitens.ResumeLayout(False)
        Me.TabPageIIitens.PerformLayout()
        Me.TabPagePISItens.ResumeLayout(False)
        Me.TabPagePISItens.PerformLayout()
        Me.TabPageIPIItens.ResumeLayout(False)
        Me.TabPageIPIItens.PerformLayout()
        CType(Me.TABESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPageInfoAdprod.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPageCofinsItens.ResumeLayout(False)
        Me.TabPageCofinsItens.PerformLayout()
        Me.TabPageISSQNitens.ResumeLayout(False)
        Me.TabPageISSQNitens.PerformLayout()
        Me.TabControlImposto.ResumeLayout(False)
        Me.TabPageICMSItens.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VIInfoImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBaseCalcIInfoImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VICMSDIFImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PDifImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VICMSOpImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VICMSDesonImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VCredICMSSNImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PCredSNImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UFSTImpItensNFeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PBCOpImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MotDestICMSImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VIOFImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPageIIitens As System.Windows.Forms.TabPage
    Friend WithEvents VDespAduImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CNPJProdImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClEnqImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VICMSSTDestImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBCSTDestImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VICMSRetImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBaseCalcSTRetImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CSeloImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VICMSSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CSTIPIImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PICMSSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBaseCalcSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PRedBCSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PMVASTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModBaseCalcSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VICMSImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CEnqImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPagePISItens As System.Windows.Forms.TabPage
    Friend WithEvents VAliqProdPISSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QBaseCalcProdPISSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VPISSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PPISSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBaseCalcPISSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VAliqProdPISImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QBaseCalcProdPISImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VPISImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PPISImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBaseCalcPISImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CSTPISImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PICMSImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents VBaseCalcImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VUnidImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QUnidImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VIPIImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PIPIImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPageIPIItens As System.Windows.Forms.TabPage
    Friend WithEvents VBaseCalcIPIImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PRedBCImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModBaseCalcImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrigemImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CLisServSSQNImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPageInfoAdprod As System.Windows.Forms.TabPage
    Friend WithEvents InfoAdicionalProdItensNFeRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents VUnComercializacaoCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QComercializacaoCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UComercializacaoCadItensNFeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CFOPCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EXTIPECadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NveOpcCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NCMCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeProdutoCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CEANCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CProdutoCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ControleCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CSitTribSSQNImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents VUnTributacaoCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QTributacaoCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UTributacaoCadItensNFeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CEANTributacaoCadItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelNomeProd As System.Windows.Forms.Label
    Friend WithEvents CMunFGSSQNImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPageCofinsItens As System.Windows.Forms.TabPage
    Friend WithEvents VAliqProdCofinsSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QBaseCalcCofinsSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VCofinsSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PCofinsSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBaseCalcCofinsSTImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VAliqProdCofinsImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QBaseCalcProdCofinsImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VCofinsImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PCofinsImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBaseCalcCofinsImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CSTCofinsImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPageISSQNitens As System.Windows.Forms.TabPage
    Friend WithEvents VAliqSSQNImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBaseCalcISSQNImpItensNFeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabControlImposto As System.Windows.Forms.TabControl
    Friend WithEvents TabPageICMSItens As System.Windows.Forms.TabPage
    Friend WithEvents BtnSair As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnLocalizar As System.Windows.Forms.Button
    Friend WithEvents BtnExcluir As System.Windows.Forms.Button
    Friend WithEvents BtnGravar As System.Windows.Forms.Button
    Friend WithEvents BtnNovo As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents TABESTOQUEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAB_ESTOQUETableAdapter As BraveRio.DadosNFeDataSetTableAdapters.TAB_ESTOQUETableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TableAdapterManager As BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IdEmpresaEstoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
