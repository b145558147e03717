Imports MetroFramework

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LerXml
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CnpjEmitenteLabel As System.Windows.Forms.Label
        Dim IdXmlLabel As System.Windows.Forms.Label
        Dim NumeroNFeXmlLabel As System.Windows.Forms.Label
        Dim ValorProdNFeXmlLabel As System.Windows.Forms.Label
        Dim CFOPProdNFeXmlLabel As System.Windows.Forms.Label
        Dim ICMSProdNFeXmlLabel As System.Windows.Forms.Label
        Dim OrigICMSProdNFeXmlLabel As System.Windows.Forms.Label
        Dim COSNCSTICMSProdNFeXmlLabel As System.Windows.Forms.Label
        Dim ModBCICMSProdNFeXmlLabel As System.Windows.Forms.Label
        Dim VBCICMSProdNFeXmlLabel As System.Windows.Forms.Label
        Dim PICMSProdNFeXmlLabel As System.Windows.Forms.Label
        Dim VICMSProdNFeXmlLabel As System.Windows.Forms.Label
        Dim VNotaFiscal1XmlLabel As System.Windows.Forms.Label
        Dim VNotaFiscal2XmlLabel As System.Windows.Forms.Label
        Dim CSTIPIProdNFeXMLLabel As System.Windows.Forms.Label
        Dim VBCIPIProdNFeXmlLabel As System.Windows.Forms.Label
        Dim PIPIProdNFeXmlLabel As System.Windows.Forms.Label
        Dim VIPIProdNFeXmlLabel As System.Windows.Forms.Label
        Dim CSTPISProdNFeXmlLabel As System.Windows.Forms.Label
        Dim VBCPISProdNFeXmlLabel As System.Windows.Forms.Label
        Dim PPISIProdNFeXmlLabel As System.Windows.Forms.Label
        Dim VPISProdNFeXmlLabel As System.Windows.Forms.Label
        Dim CSTCofinsProdNFeXmlLabel As System.Windows.Forms.Label
        Dim VBCCofinsProdNFeXmlLabel As System.Windows.Forms.Label
        Dim PCofinsProdNFeXmlLabel As System.Windows.Forms.Label
        Dim VCofinsProdNFeXmlLabel As System.Windows.Forms.Label
        Dim DadosXmlLabel As System.Windows.Forms.Label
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
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.IdXmlTextBox = New System.Windows.Forms.TextBox()
        Me.Xml_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.NumeroNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.ValorProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.CFOPProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.ICMSProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.OrigICMSProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.COSNCSTICMSProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.ModBCICMSProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.VBCICMSProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.PICMSProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.VICMSProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.VNotaFiscal1XmlTextBox = New System.Windows.Forms.TextBox()
        Me.VNotaFiscal2XmlTextBox = New System.Windows.Forms.TextBox()
        Me.CSTIPIProdNFeXMLTextBox = New System.Windows.Forms.TextBox()
        Me.VBCIPIProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.PIPIProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.VIPIProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.CSTPISProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.VBCPISProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.PPISIProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.VPISProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.CSTCofinsProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.VBCCofinsProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.PCofinsProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.VCofinsProdNFeXmlTextBox = New System.Windows.Forms.TextBox()
        Me.DadosXmlTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1ValorNFe = New System.Windows.Forms.Label()
        Me.dgvCobrancas = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvProdutos = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvEntrega = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvTotal = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDadosAdicionais = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvTransportadora = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDadosDoDestinatario = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDadosDoEmitente = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvIdentificacaoNFE = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.CnpjEmitenteMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Emitente_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelICMS = New System.Windows.Forms.Label()
        Me.Xml_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.Xml_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Xml_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdChaveInfNFeXml = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        CnpjEmitenteLabel = New System.Windows.Forms.Label()
        IdXmlLabel = New System.Windows.Forms.Label()
        NumeroNFeXmlLabel = New System.Windows.Forms.Label()
        ValorProdNFeXmlLabel = New System.Windows.Forms.Label()
        CFOPProdNFeXmlLabel = New System.Windows.Forms.Label()
        ICMSProdNFeXmlLabel = New System.Windows.Forms.Label()
        OrigICMSProdNFeXmlLabel = New System.Windows.Forms.Label()
        COSNCSTICMSProdNFeXmlLabel = New System.Windows.Forms.Label()
        ModBCICMSProdNFeXmlLabel = New System.Windows.Forms.Label()
        VBCICMSProdNFeXmlLabel = New System.Windows.Forms.Label()
        PICMSProdNFeXmlLabel = New System.Windows.Forms.Label()
        VICMSProdNFeXmlLabel = New System.Windows.Forms.Label()
        VNotaFiscal1XmlLabel = New System.Windows.Forms.Label()
        VNotaFiscal2XmlLabel = New System.Windows.Forms.Label()
        CSTIPIProdNFeXMLLabel = New System.Windows.Forms.Label()
        VBCIPIProdNFeXmlLabel = New System.Windows.Forms.Label()
        PIPIProdNFeXmlLabel = New System.Windows.Forms.Label()
        VIPIProdNFeXmlLabel = New System.Windows.Forms.Label()
        CSTPISProdNFeXmlLabel = New System.Windows.Forms.Label()
        VBCPISProdNFeXmlLabel = New System.Windows.Forms.Label()
        PPISIProdNFeXmlLabel = New System.Windows.Forms.Label()
        VPISProdNFeXmlLabel = New System.Windows.Forms.Label()
        CSTCofinsProdNFeXmlLabel = New System.Windows.Forms.Label()
        VBCCofinsProdNFeXmlLabel = New System.Windows.Forms.Label()
        PCofinsProdNFeXmlLabel = New System.Windows.Forms.Label()
        VCofinsProdNFeXmlLabel = New System.Windows.Forms.Label()
        DadosXmlLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.Xml_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCobrancas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProdutos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvEntrega, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDadosAdicionais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTransportadora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDadosDoDestinatario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDadosDoEmitente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIdentificacaoNFE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Xml_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CnpjEmitenteLabel
        '
        CnpjEmitenteLabel.AutoSize = True
        CnpjEmitenteLabel.Location = New System.Drawing.Point(916, 19)
        CnpjEmitenteLabel.Name = "CnpjEmitenteLabel"
        CnpjEmitenteLabel.Size = New System.Drawing.Size(75, 13)
        CnpjEmitenteLabel.TabIndex = 18
        CnpjEmitenteLabel.Text = "Cnpj Emitente:"
        '
        'IdXmlLabel
        '
        IdXmlLabel.AutoSize = True
        IdXmlLabel.Location = New System.Drawing.Point(43, 42)
        IdXmlLabel.Name = "IdXmlLabel"
        IdXmlLabel.Size = New System.Drawing.Size(39, 13)
        IdXmlLabel.TabIndex = 0
        IdXmlLabel.Text = "Id Xml:"
        '
        'NumeroNFeXmlLabel
        '
        NumeroNFeXmlLabel.AutoSize = True
        NumeroNFeXmlLabel.Location = New System.Drawing.Point(43, 68)
        NumeroNFeXmlLabel.Name = "NumeroNFeXmlLabel"
        NumeroNFeXmlLabel.Size = New System.Drawing.Size(90, 13)
        NumeroNFeXmlLabel.TabIndex = 2
        NumeroNFeXmlLabel.Text = "Numero NFe Xml:"
        '
        'ValorProdNFeXmlLabel
        '
        ValorProdNFeXmlLabel.AutoSize = True
        ValorProdNFeXmlLabel.Location = New System.Drawing.Point(43, 94)
        ValorProdNFeXmlLabel.Name = "ValorProdNFeXmlLabel"
        ValorProdNFeXmlLabel.Size = New System.Drawing.Size(102, 13)
        ValorProdNFeXmlLabel.TabIndex = 4
        ValorProdNFeXmlLabel.Text = "Valor Prod NFe Xml:"
        '
        'CFOPProdNFeXmlLabel
        '
        CFOPProdNFeXmlLabel.AutoSize = True
        CFOPProdNFeXmlLabel.Location = New System.Drawing.Point(43, 120)
        CFOPProdNFeXmlLabel.Name = "CFOPProdNFeXmlLabel"
        CFOPProdNFeXmlLabel.Size = New System.Drawing.Size(103, 13)
        CFOPProdNFeXmlLabel.TabIndex = 6
        CFOPProdNFeXmlLabel.Text = "CFOPProd NFe Xml:"
        '
        'ICMSProdNFeXmlLabel
        '
        ICMSProdNFeXmlLabel.AutoSize = True
        ICMSProdNFeXmlLabel.Location = New System.Drawing.Point(43, 146)
        ICMSProdNFeXmlLabel.Name = "ICMSProdNFeXmlLabel"
        ICMSProdNFeXmlLabel.Size = New System.Drawing.Size(101, 13)
        ICMSProdNFeXmlLabel.TabIndex = 8
        ICMSProdNFeXmlLabel.Text = "ICMSProd NFe Xml:"
        '
        'OrigICMSProdNFeXmlLabel
        '
        OrigICMSProdNFeXmlLabel.AutoSize = True
        OrigICMSProdNFeXmlLabel.Location = New System.Drawing.Point(43, 172)
        OrigICMSProdNFeXmlLabel.Name = "OrigICMSProdNFeXmlLabel"
        OrigICMSProdNFeXmlLabel.Size = New System.Drawing.Size(123, 13)
        OrigICMSProdNFeXmlLabel.TabIndex = 10
        OrigICMSProdNFeXmlLabel.Text = "Orig ICMSProd NFe Xml:"
        '
        'COSNCSTICMSProdNFeXmlLabel
        '
        COSNCSTICMSProdNFeXmlLabel.AutoSize = True
        COSNCSTICMSProdNFeXmlLabel.Location = New System.Drawing.Point(43, 198)
        COSNCSTICMSProdNFeXmlLabel.Name = "COSNCSTICMSProdNFeXmlLabel"
        COSNCSTICMSProdNFeXmlLabel.Size = New System.Drawing.Size(152, 13)
        COSNCSTICMSProdNFeXmlLabel.TabIndex = 12
        COSNCSTICMSProdNFeXmlLabel.Text = "COSNCSTICMSProd NFe Xml:"
        '
        'ModBCICMSProdNFeXmlLabel
        '
        ModBCICMSProdNFeXmlLabel.AutoSize = True
        ModBCICMSProdNFeXmlLabel.Location = New System.Drawing.Point(43, 224)
        ModBCICMSProdNFeXmlLabel.Name = "ModBCICMSProdNFeXmlLabel"
        ModBCICMSProdNFeXmlLabel.Size = New System.Drawing.Size(139, 13)
        ModBCICMSProdNFeXmlLabel.TabIndex = 14
        ModBCICMSProdNFeXmlLabel.Text = "Mod BCICMSProd NFe Xml:"
        '
        'VBCICMSProdNFeXmlLabel
        '
        VBCICMSProdNFeXmlLabel.AutoSize = True
        VBCICMSProdNFeXmlLabel.Location = New System.Drawing.Point(43, 250)
        VBCICMSProdNFeXmlLabel.Name = "VBCICMSProdNFeXmlLabel"
        VBCICMSProdNFeXmlLabel.Size = New System.Drawing.Size(122, 13)
        VBCICMSProdNFeXmlLabel.TabIndex = 16
        VBCICMSProdNFeXmlLabel.Text = "VBCICMSProd NFe Xml:"
        '
        'PICMSProdNFeXmlLabel
        '
        PICMSProdNFeXmlLabel.AutoSize = True
        PICMSProdNFeXmlLabel.Location = New System.Drawing.Point(43, 276)
        PICMSProdNFeXmlLabel.Name = "PICMSProdNFeXmlLabel"
        PICMSProdNFeXmlLabel.Size = New System.Drawing.Size(110, 13)
        PICMSProdNFeXmlLabel.TabIndex = 18
        PICMSProdNFeXmlLabel.Text = "p ICMSProd NFe Xml:"
        '
        'VICMSProdNFeXmlLabel
        '
        VICMSProdNFeXmlLabel.AutoSize = True
        VICMSProdNFeXmlLabel.Location = New System.Drawing.Point(43, 302)
        VICMSProdNFeXmlLabel.Name = "VICMSProdNFeXmlLabel"
        VICMSProdNFeXmlLabel.Size = New System.Drawing.Size(110, 13)
        VICMSProdNFeXmlLabel.TabIndex = 20
        VICMSProdNFeXmlLabel.Text = "v ICMSProd NFe Xml:"
        '
        'VNotaFiscal1XmlLabel
        '
        VNotaFiscal1XmlLabel.AutoSize = True
        VNotaFiscal1XmlLabel.Location = New System.Drawing.Point(43, 328)
        VNotaFiscal1XmlLabel.Name = "VNotaFiscal1XmlLabel"
        VNotaFiscal1XmlLabel.Size = New System.Drawing.Size(95, 13)
        VNotaFiscal1XmlLabel.TabIndex = 22
        VNotaFiscal1XmlLabel.Text = "v Nota Fiscal1Xml:"
        '
        'VNotaFiscal2XmlLabel
        '
        VNotaFiscal2XmlLabel.AutoSize = True
        VNotaFiscal2XmlLabel.Location = New System.Drawing.Point(43, 354)
        VNotaFiscal2XmlLabel.Name = "VNotaFiscal2XmlLabel"
        VNotaFiscal2XmlLabel.Size = New System.Drawing.Size(93, 13)
        VNotaFiscal2XmlLabel.TabIndex = 24
        VNotaFiscal2XmlLabel.Text = "VNota Fiscal2Xml:"
        '
        'CSTIPIProdNFeXMLLabel
        '
        CSTIPIProdNFeXMLLabel.AutoSize = True
        CSTIPIProdNFeXMLLabel.Location = New System.Drawing.Point(43, 380)
        CSTIPIProdNFeXMLLabel.Name = "CSTIPIProdNFeXMLLabel"
        CSTIPIProdNFeXMLLabel.Size = New System.Drawing.Size(114, 13)
        CSTIPIProdNFeXMLLabel.TabIndex = 26
        CSTIPIProdNFeXMLLabel.Text = "CSTIPIProd NFe XML:"
        '
        'VBCIPIProdNFeXmlLabel
        '
        VBCIPIProdNFeXmlLabel.AutoSize = True
        VBCIPIProdNFeXmlLabel.Location = New System.Drawing.Point(43, 406)
        VBCIPIProdNFeXmlLabel.Name = "VBCIPIProdNFeXmlLabel"
        VBCIPIProdNFeXmlLabel.Size = New System.Drawing.Size(109, 13)
        VBCIPIProdNFeXmlLabel.TabIndex = 28
        VBCIPIProdNFeXmlLabel.Text = "VBCIPIProd NFe Xml:"
        '
        'PIPIProdNFeXmlLabel
        '
        PIPIProdNFeXmlLabel.AutoSize = True
        PIPIProdNFeXmlLabel.Location = New System.Drawing.Point(43, 432)
        PIPIProdNFeXmlLabel.Name = "PIPIProdNFeXmlLabel"
        PIPIProdNFeXmlLabel.Size = New System.Drawing.Size(97, 13)
        PIPIProdNFeXmlLabel.TabIndex = 30
        PIPIProdNFeXmlLabel.Text = "p IPIProd NFe Xml:"
        '
        'VIPIProdNFeXmlLabel
        '
        VIPIProdNFeXmlLabel.AutoSize = True
        VIPIProdNFeXmlLabel.Location = New System.Drawing.Point(43, 458)
        VIPIProdNFeXmlLabel.Name = "VIPIProdNFeXmlLabel"
        VIPIProdNFeXmlLabel.Size = New System.Drawing.Size(97, 13)
        VIPIProdNFeXmlLabel.TabIndex = 32
        VIPIProdNFeXmlLabel.Text = "v IPIProd NFe Xml:"
        '
        'CSTPISProdNFeXmlLabel
        '
        CSTPISProdNFeXmlLabel.AutoSize = True
        CSTPISProdNFeXmlLabel.Location = New System.Drawing.Point(43, 484)
        CSTPISProdNFeXmlLabel.Name = "CSTPISProdNFeXmlLabel"
        CSTPISProdNFeXmlLabel.Size = New System.Drawing.Size(113, 13)
        CSTPISProdNFeXmlLabel.TabIndex = 34
        CSTPISProdNFeXmlLabel.Text = "CSTPISProd NFe Xml:"
        '
        'VBCPISProdNFeXmlLabel
        '
        VBCPISProdNFeXmlLabel.AutoSize = True
        VBCPISProdNFeXmlLabel.Location = New System.Drawing.Point(43, 510)
        VBCPISProdNFeXmlLabel.Name = "VBCPISProdNFeXmlLabel"
        VBCPISProdNFeXmlLabel.Size = New System.Drawing.Size(113, 13)
        VBCPISProdNFeXmlLabel.TabIndex = 36
        VBCPISProdNFeXmlLabel.Text = "VBCPISProd NFe Xml:"
        '
        'PPISIProdNFeXmlLabel
        '
        PPISIProdNFeXmlLabel.AutoSize = True
        PPISIProdNFeXmlLabel.Location = New System.Drawing.Point(43, 536)
        PPISIProdNFeXmlLabel.Name = "PPISIProdNFeXmlLabel"
        PPISIProdNFeXmlLabel.Size = New System.Drawing.Size(104, 13)
        PPISIProdNFeXmlLabel.TabIndex = 38
        PPISIProdNFeXmlLabel.Text = "p PISIProd NFe Xml:"
        '
        'VPISProdNFeXmlLabel
        '
        VPISProdNFeXmlLabel.AutoSize = True
        VPISProdNFeXmlLabel.Location = New System.Drawing.Point(43, 562)
        VPISProdNFeXmlLabel.Name = "VPISProdNFeXmlLabel"
        VPISProdNFeXmlLabel.Size = New System.Drawing.Size(101, 13)
        VPISProdNFeXmlLabel.TabIndex = 40
        VPISProdNFeXmlLabel.Text = "v PISProd NFe Xml:"
        '
        'CSTCofinsProdNFeXmlLabel
        '
        CSTCofinsProdNFeXmlLabel.AutoSize = True
        CSTCofinsProdNFeXmlLabel.Location = New System.Drawing.Point(43, 588)
        CSTCofinsProdNFeXmlLabel.Name = "CSTCofinsProdNFeXmlLabel"
        CSTCofinsProdNFeXmlLabel.Size = New System.Drawing.Size(128, 13)
        CSTCofinsProdNFeXmlLabel.TabIndex = 42
        CSTCofinsProdNFeXmlLabel.Text = "CSTCofins Prod NFe Xml:"
        '
        'VBCCofinsProdNFeXmlLabel
        '
        VBCCofinsProdNFeXmlLabel.AutoSize = True
        VBCCofinsProdNFeXmlLabel.Location = New System.Drawing.Point(43, 614)
        VBCCofinsProdNFeXmlLabel.Name = "VBCCofinsProdNFeXmlLabel"
        VBCCofinsProdNFeXmlLabel.Size = New System.Drawing.Size(128, 13)
        VBCCofinsProdNFeXmlLabel.TabIndex = 44
        VBCCofinsProdNFeXmlLabel.Text = "VBCCofins Prod NFe Xml:"
        '
        'PCofinsProdNFeXmlLabel
        '
        PCofinsProdNFeXmlLabel.AutoSize = True
        PCofinsProdNFeXmlLabel.Location = New System.Drawing.Point(43, 640)
        PCofinsProdNFeXmlLabel.Name = "PCofinsProdNFeXmlLabel"
        PCofinsProdNFeXmlLabel.Size = New System.Drawing.Size(116, 13)
        PCofinsProdNFeXmlLabel.TabIndex = 46
        PCofinsProdNFeXmlLabel.Text = "p Cofins Prod NFe Xml:"
        '
        'VCofinsProdNFeXmlLabel
        '
        VCofinsProdNFeXmlLabel.AutoSize = True
        VCofinsProdNFeXmlLabel.Location = New System.Drawing.Point(43, 666)
        VCofinsProdNFeXmlLabel.Name = "VCofinsProdNFeXmlLabel"
        VCofinsProdNFeXmlLabel.Size = New System.Drawing.Size(116, 13)
        VCofinsProdNFeXmlLabel.TabIndex = 48
        VCofinsProdNFeXmlLabel.Text = "v Cofins Prod NFe Xml:"
        '
        'DadosXmlLabel
        '
        DadosXmlLabel.AutoSize = True
        DadosXmlLabel.Location = New System.Drawing.Point(43, 692)
        DadosXmlLabel.Name = "DadosXmlLabel"
        DadosXmlLabel.Size = New System.Drawing.Size(61, 13)
        DadosXmlLabel.TabIndex = 50
        DadosXmlLabel.Text = "Dados Xml:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(IdXmlLabel)
        Me.Panel1.Controls.Add(Me.IdXmlTextBox)
        Me.Panel1.Controls.Add(NumeroNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.NumeroNFeXmlTextBox)
        Me.Panel1.Controls.Add(ValorProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.ValorProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(CFOPProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.CFOPProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(ICMSProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.ICMSProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(OrigICMSProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.OrigICMSProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(COSNCSTICMSProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.COSNCSTICMSProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(ModBCICMSProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.ModBCICMSProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(VBCICMSProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.VBCICMSProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(PICMSProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.PICMSProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(VICMSProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.VICMSProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(VNotaFiscal1XmlLabel)
        Me.Panel1.Controls.Add(Me.VNotaFiscal1XmlTextBox)
        Me.Panel1.Controls.Add(VNotaFiscal2XmlLabel)
        Me.Panel1.Controls.Add(Me.VNotaFiscal2XmlTextBox)
        Me.Panel1.Controls.Add(CSTIPIProdNFeXMLLabel)
        Me.Panel1.Controls.Add(Me.CSTIPIProdNFeXMLTextBox)
        Me.Panel1.Controls.Add(VBCIPIProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.VBCIPIProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(PIPIProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.PIPIProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(VIPIProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.VIPIProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(CSTPISProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.CSTPISProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(VBCPISProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.VBCPISProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(PPISIProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.PPISIProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(VPISProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.VPISProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(CSTCofinsProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.CSTCofinsProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(VBCCofinsProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.VBCCofinsProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(PCofinsProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.PCofinsProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(VCofinsProdNFeXmlLabel)
        Me.Panel1.Controls.Add(Me.VCofinsProdNFeXmlTextBox)
        Me.Panel1.Controls.Add(DadosXmlLabel)
        Me.Panel1.Controls.Add(Me.DadosXmlTextBox)
        Me.Panel1.Location = New System.Drawing.Point(88, 399)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(259, 39)
        Me.Panel1.TabIndex = 0
        '
        'IdXmlTextBox
        '
        Me.IdXmlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Xml_NFeBindingSource, "IdXml", True))
        Me.IdXmlTextBox.Location = New System.Drawing.Point(201, 39)
        Me.IdXmlTextBox.Name = "IdXmlTextBox"
        Me.IdXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdXmlTextBox.TabIndex = 1
        '
        'Xml_NFeBindingSource
        '
        Me.Xml_NFeBindingSource.DataMember = "Xml_NFe"
        Me.Xml_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Mono's Close validates every bound box, disabled ones too, and a blank number box cancels it: the number boxes a record may leave blank are bound through DataBindings.Add(..., formattingEnabled, OnPropertyChanged) (Mono's Binding constructor drops formattingEnabled), so a blank is left unparsed.
        'The fields the code sets update their row on change (Mono's EndEdit and Validate do not read a box), through DataBindings.Add(..., formattingEnabled, ...): Mono's Binding constructor drops formattingEnabled.
        '
        'NumeroNFeXmlTextBox
        '
        Me.NumeroNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "NumeroNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NumeroNFeXmlTextBox.Location = New System.Drawing.Point(201, 65)
        Me.NumeroNFeXmlTextBox.Name = "NumeroNFeXmlTextBox"
        Me.NumeroNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NumeroNFeXmlTextBox.TabIndex = 3
        '
        'ValorProdNFeXmlTextBox
        '
        Me.ValorProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "ValorProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ValorProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 91)
        Me.ValorProdNFeXmlTextBox.Name = "ValorProdNFeXmlTextBox"
        Me.ValorProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ValorProdNFeXmlTextBox.TabIndex = 5
        '
        'CFOPProdNFeXmlTextBox
        '
        Me.CFOPProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "CFOPProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CFOPProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 117)
        Me.CFOPProdNFeXmlTextBox.Name = "CFOPProdNFeXmlTextBox"
        Me.CFOPProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CFOPProdNFeXmlTextBox.TabIndex = 7
        '
        'ICMSProdNFeXmlTextBox
        '
        Me.ICMSProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "ICMSProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ICMSProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 143)
        Me.ICMSProdNFeXmlTextBox.Name = "ICMSProdNFeXmlTextBox"
        Me.ICMSProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ICMSProdNFeXmlTextBox.TabIndex = 9
        '
        'OrigICMSProdNFeXmlTextBox
        '
        Me.OrigICMSProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "OrigICMSProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.OrigICMSProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 169)
        Me.OrigICMSProdNFeXmlTextBox.Name = "OrigICMSProdNFeXmlTextBox"
        Me.OrigICMSProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OrigICMSProdNFeXmlTextBox.TabIndex = 11
        '
        'COSNCSTICMSProdNFeXmlTextBox
        '
        Me.COSNCSTICMSProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "COSNCSTICMSProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.COSNCSTICMSProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 195)
        Me.COSNCSTICMSProdNFeXmlTextBox.Name = "COSNCSTICMSProdNFeXmlTextBox"
        Me.COSNCSTICMSProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.COSNCSTICMSProdNFeXmlTextBox.TabIndex = 13
        '
        'ModBCICMSProdNFeXmlTextBox
        '
        Me.ModBCICMSProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "ModBCICMSProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ModBCICMSProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 221)
        Me.ModBCICMSProdNFeXmlTextBox.Name = "ModBCICMSProdNFeXmlTextBox"
        Me.ModBCICMSProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ModBCICMSProdNFeXmlTextBox.TabIndex = 15
        '
        'VBCICMSProdNFeXmlTextBox
        '
        Me.VBCICMSProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "VBCICMSProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBCICMSProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 247)
        Me.VBCICMSProdNFeXmlTextBox.Name = "VBCICMSProdNFeXmlTextBox"
        Me.VBCICMSProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VBCICMSProdNFeXmlTextBox.TabIndex = 17
        '
        'PICMSProdNFeXmlTextBox
        '
        Me.PICMSProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "pICMSProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PICMSProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 273)
        Me.PICMSProdNFeXmlTextBox.Name = "PICMSProdNFeXmlTextBox"
        Me.PICMSProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PICMSProdNFeXmlTextBox.TabIndex = 19
        '
        'VICMSProdNFeXmlTextBox
        '
        Me.VICMSProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "vICMSProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VICMSProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 299)
        Me.VICMSProdNFeXmlTextBox.Name = "VICMSProdNFeXmlTextBox"
        Me.VICMSProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VICMSProdNFeXmlTextBox.TabIndex = 21
        '
        'VNotaFiscal1XmlTextBox
        '
        Me.VNotaFiscal1XmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "vNotaFiscal1Xml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VNotaFiscal1XmlTextBox.Location = New System.Drawing.Point(201, 325)
        Me.VNotaFiscal1XmlTextBox.Name = "VNotaFiscal1XmlTextBox"
        Me.VNotaFiscal1XmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VNotaFiscal1XmlTextBox.TabIndex = 23
        '
        'VNotaFiscal2XmlTextBox
        '
        Me.VNotaFiscal2XmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "VNotaFiscal2Xml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VNotaFiscal2XmlTextBox.Location = New System.Drawing.Point(201, 351)
        Me.VNotaFiscal2XmlTextBox.Name = "VNotaFiscal2XmlTextBox"
        Me.VNotaFiscal2XmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VNotaFiscal2XmlTextBox.TabIndex = 25
        '
        'CSTIPIProdNFeXMLTextBox
        '
        Me.CSTIPIProdNFeXMLTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "CSTIPIProdNFeXML", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CSTIPIProdNFeXMLTextBox.Location = New System.Drawing.Point(201, 377)
        Me.CSTIPIProdNFeXMLTextBox.Name = "CSTIPIProdNFeXMLTextBox"
        Me.CSTIPIProdNFeXMLTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CSTIPIProdNFeXMLTextBox.TabIndex = 27
        '
        'VBCIPIProdNFeXmlTextBox
        '
        Me.VBCIPIProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "VBCIPIProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBCIPIProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 403)
        Me.VBCIPIProdNFeXmlTextBox.Name = "VBCIPIProdNFeXmlTextBox"
        Me.VBCIPIProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VBCIPIProdNFeXmlTextBox.TabIndex = 29
        '
        'PIPIProdNFeXmlTextBox
        '
        Me.PIPIProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "pIPIProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PIPIProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 429)
        Me.PIPIProdNFeXmlTextBox.Name = "PIPIProdNFeXmlTextBox"
        Me.PIPIProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PIPIProdNFeXmlTextBox.TabIndex = 31
        '
        'VIPIProdNFeXmlTextBox
        '
        Me.VIPIProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "vIPIProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VIPIProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 455)
        Me.VIPIProdNFeXmlTextBox.Name = "VIPIProdNFeXmlTextBox"
        Me.VIPIProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VIPIProdNFeXmlTextBox.TabIndex = 33
        '
        'CSTPISProdNFeXmlTextBox
        '
        Me.CSTPISProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "CSTPISProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CSTPISProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 481)
        Me.CSTPISProdNFeXmlTextBox.Name = "CSTPISProdNFeXmlTextBox"
        Me.CSTPISProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CSTPISProdNFeXmlTextBox.TabIndex = 35
        '
        'VBCPISProdNFeXmlTextBox
        '
        Me.VBCPISProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "VBCPISProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBCPISProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 507)
        Me.VBCPISProdNFeXmlTextBox.Name = "VBCPISProdNFeXmlTextBox"
        Me.VBCPISProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VBCPISProdNFeXmlTextBox.TabIndex = 37
        '
        'PPISIProdNFeXmlTextBox
        '
        Me.PPISIProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "pPISIProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PPISIProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 533)
        Me.PPISIProdNFeXmlTextBox.Name = "PPISIProdNFeXmlTextBox"
        Me.PPISIProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PPISIProdNFeXmlTextBox.TabIndex = 39
        '
        'VPISProdNFeXmlTextBox
        '
        Me.VPISProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "vPISProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VPISProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 559)
        Me.VPISProdNFeXmlTextBox.Name = "VPISProdNFeXmlTextBox"
        Me.VPISProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VPISProdNFeXmlTextBox.TabIndex = 41
        '
        'CSTCofinsProdNFeXmlTextBox
        '
        Me.CSTCofinsProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "CSTCofinsProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CSTCofinsProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 585)
        Me.CSTCofinsProdNFeXmlTextBox.Name = "CSTCofinsProdNFeXmlTextBox"
        Me.CSTCofinsProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CSTCofinsProdNFeXmlTextBox.TabIndex = 43
        '
        'VBCCofinsProdNFeXmlTextBox
        '
        Me.VBCCofinsProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "VBCCofinsProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VBCCofinsProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 611)
        Me.VBCCofinsProdNFeXmlTextBox.Name = "VBCCofinsProdNFeXmlTextBox"
        Me.VBCCofinsProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VBCCofinsProdNFeXmlTextBox.TabIndex = 45
        '
        'PCofinsProdNFeXmlTextBox
        '
        Me.PCofinsProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "pCofinsProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PCofinsProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 637)
        Me.PCofinsProdNFeXmlTextBox.Name = "PCofinsProdNFeXmlTextBox"
        Me.PCofinsProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PCofinsProdNFeXmlTextBox.TabIndex = 47
        '
        'VCofinsProdNFeXmlTextBox
        '
        Me.VCofinsProdNFeXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "vCofinsProdNFeXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VCofinsProdNFeXmlTextBox.Location = New System.Drawing.Point(201, 663)
        Me.VCofinsProdNFeXmlTextBox.Name = "VCofinsProdNFeXmlTextBox"
        Me.VCofinsProdNFeXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VCofinsProdNFeXmlTextBox.TabIndex = 49
        '
        'DadosXmlTextBox
        '
        Me.DadosXmlTextBox.DataBindings.Add("Text", Me.Xml_NFeBindingSource, "DadosXml", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.DadosXmlTextBox.Location = New System.Drawing.Point(201, 689)
        Me.DadosXmlTextBox.Name = "DadosXmlTextBox"
        Me.DadosXmlTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DadosXmlTextBox.TabIndex = 51
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label2.Location = New System.Drawing.Point(340, 650)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 25)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Valor NFe"
        '
        'Label1ValorNFe
        '
        Me.Label1ValorNFe.AutoSize = True
        Me.Label1ValorNFe.BackColor = System.Drawing.Color.Transparent
        Me.Label1ValorNFe.Font = New System.Drawing.Font("Segoe UI", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1ValorNFe.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label1ValorNFe.Location = New System.Drawing.Point(340, 677)
        Me.Label1ValorNFe.Name = "Label1ValorNFe"
        Me.Label1ValorNFe.Size = New System.Drawing.Size(50, 25)
        Me.Label1ValorNFe.TabIndex = 7
        Me.Label1ValorNFe.Text = "0,00"
        '
        'dgvCobrancas
        '
        Me.dgvCobrancas.AllowUserToAddRows = False
        Me.dgvCobrancas.AllowUserToDeleteRows = False
        Me.dgvCobrancas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvCobrancas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvCobrancas.BackgroundColor = System.Drawing.Color.White
        Me.dgvCobrancas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvCobrancas.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvCobrancas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSlateGray
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCobrancas.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvCobrancas.GridColor = System.Drawing.SystemColors.Control
        Me.dgvCobrancas.Location = New System.Drawing.Point(381, 184)
        Me.dgvCobrancas.Name = "dgvCobrancas"
        Me.dgvCobrancas.ReadOnly = True
        Me.dgvCobrancas.RowHeadersVisible = False
        Me.dgvCobrancas.Size = New System.Drawing.Size(372, 141)
        Me.dgvCobrancas.TabIndex = 10
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "COBRANÇA"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'dgvProdutos
        '
        Me.dgvProdutos.AllowUserToAddRows = False
        Me.dgvProdutos.AllowUserToDeleteRows = False
        Me.dgvProdutos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvProdutos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvProdutos.BackgroundColor = System.Drawing.Color.White
        Me.dgvProdutos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvProdutos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvProdutos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSlateGray
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvProdutos.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvProdutos.GridColor = System.Drawing.SystemColors.Control
        Me.dgvProdutos.Location = New System.Drawing.Point(381, 331)
        Me.dgvProdutos.Name = "dgvProdutos"
        Me.dgvProdutos.ReadOnly = True
        Me.dgvProdutos.RowHeadersVisible = False
        Me.dgvProdutos.Size = New System.Drawing.Size(372, 141)
        Me.dgvProdutos.TabIndex = 11
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "PRODUTOS"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'dgvEntrega
        '
        Me.dgvEntrega.AllowUserToAddRows = False
        Me.dgvEntrega.AllowUserToDeleteRows = False
        Me.dgvEntrega.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvEntrega.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvEntrega.BackgroundColor = System.Drawing.Color.White
        Me.dgvEntrega.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvEntrega.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvEntrega.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSlateGray
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvEntrega.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgvEntrega.GridColor = System.Drawing.SystemColors.Control
        Me.dgvEntrega.Location = New System.Drawing.Point(759, 184)
        Me.dgvEntrega.Name = "dgvEntrega"
        Me.dgvEntrega.ReadOnly = True
        Me.dgvEntrega.RowHeadersVisible = False
        Me.dgvEntrega.Size = New System.Drawing.Size(372, 141)
        Me.dgvEntrega.TabIndex = 12
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "ENTREGA"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'dgvTotal
        '
        Me.dgvTotal.AllowUserToAddRows = False
        Me.dgvTotal.AllowUserToDeleteRows = False
        Me.dgvTotal.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvTotal.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvTotal.BackgroundColor = System.Drawing.Color.White
        Me.dgvTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvTotal.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvTotal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightSlateGray
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTotal.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvTotal.GridColor = System.Drawing.SystemColors.Control
        Me.dgvTotal.Location = New System.Drawing.Point(759, 37)
        Me.dgvTotal.Name = "dgvTotal"
        Me.dgvTotal.ReadOnly = True
        Me.dgvTotal.RowHeadersVisible = False
        Me.dgvTotal.Size = New System.Drawing.Size(372, 141)
        Me.dgvTotal.TabIndex = 13
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "TOTAL"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'dgvDadosAdicionais
        '
        Me.dgvDadosAdicionais.AllowUserToAddRows = False
        Me.dgvDadosAdicionais.AllowUserToDeleteRows = False
        Me.dgvDadosAdicionais.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvDadosAdicionais.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvDadosAdicionais.BackgroundColor = System.Drawing.Color.White
        Me.dgvDadosAdicionais.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvDadosAdicionais.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvDadosAdicionais.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.LightSlateGray
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvDadosAdicionais.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvDadosAdicionais.GridColor = System.Drawing.SystemColors.Control
        Me.dgvDadosAdicionais.Location = New System.Drawing.Point(758, 331)
        Me.dgvDadosAdicionais.Name = "dgvDadosAdicionais"
        Me.dgvDadosAdicionais.ReadOnly = True
        Me.dgvDadosAdicionais.RowHeadersVisible = False
        Me.dgvDadosAdicionais.Size = New System.Drawing.Size(372, 141)
        Me.dgvDadosAdicionais.TabIndex = 14
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "DADOS ADICIONAIS"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'dgvTransportadora
        '
        Me.dgvTransportadora.AllowUserToAddRows = False
        Me.dgvTransportadora.AllowUserToDeleteRows = False
        Me.dgvTransportadora.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvTransportadora.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvTransportadora.BackgroundColor = System.Drawing.Color.White
        Me.dgvTransportadora.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvTransportadora.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvTransportadora.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.LightSlateGray
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTransportadora.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgvTransportadora.GridColor = System.Drawing.SystemColors.Control
        Me.dgvTransportadora.Location = New System.Drawing.Point(381, 37)
        Me.dgvTransportadora.Name = "dgvTransportadora"
        Me.dgvTransportadora.ReadOnly = True
        Me.dgvTransportadora.RowHeadersVisible = False
        Me.dgvTransportadora.Size = New System.Drawing.Size(372, 141)
        Me.dgvTransportadora.TabIndex = 15
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "TRANSPORTADORA"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'dgvDadosDoDestinatario
        '
        Me.dgvDadosDoDestinatario.AllowUserToAddRows = False
        Me.dgvDadosDoDestinatario.AllowUserToDeleteRows = False
        Me.dgvDadosDoDestinatario.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvDadosDoDestinatario.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvDadosDoDestinatario.BackgroundColor = System.Drawing.Color.White
        Me.dgvDadosDoDestinatario.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvDadosDoDestinatario.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvDadosDoDestinatario.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.LightSlateGray
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvDadosDoDestinatario.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvDadosDoDestinatario.GridColor = System.Drawing.SystemColors.Control
        Me.dgvDadosDoDestinatario.Location = New System.Drawing.Point(3, 331)
        Me.dgvDadosDoDestinatario.Name = "dgvDadosDoDestinatario"
        Me.dgvDadosDoDestinatario.ReadOnly = True
        Me.dgvDadosDoDestinatario.RowHeadersVisible = False
        Me.dgvDadosDoDestinatario.Size = New System.Drawing.Size(372, 141)
        Me.dgvDadosDoDestinatario.TabIndex = 16
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "DADOS DO DESTINATÁRIO"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'dgvDadosDoEmitente
        '
        Me.dgvDadosDoEmitente.AllowUserToAddRows = False
        Me.dgvDadosDoEmitente.AllowUserToDeleteRows = False
        Me.dgvDadosDoEmitente.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvDadosDoEmitente.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvDadosDoEmitente.BackgroundColor = System.Drawing.Color.White
        Me.dgvDadosDoEmitente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvDadosDoEmitente.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvDadosDoEmitente.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.LightSlateGray
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvDadosDoEmitente.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgvDadosDoEmitente.GridColor = System.Drawing.SystemColors.Control
        Me.dgvDadosDoEmitente.Location = New System.Drawing.Point(3, 184)
        Me.dgvDadosDoEmitente.Name = "dgvDadosDoEmitente"
        Me.dgvDadosDoEmitente.ReadOnly = True
        Me.dgvDadosDoEmitente.RowHeadersVisible = False
        Me.dgvDadosDoEmitente.Size = New System.Drawing.Size(372, 141)
        Me.dgvDadosDoEmitente.TabIndex = 17
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "DADOS DO EMITENTE"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'dgvIdentificacaoNFE
        '
        Me.dgvIdentificacaoNFE.AllowUserToAddRows = False
        Me.dgvIdentificacaoNFE.AllowUserToDeleteRows = False
        Me.dgvIdentificacaoNFE.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvIdentificacaoNFE.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvIdentificacaoNFE.BackgroundColor = System.Drawing.Color.White
        Me.dgvIdentificacaoNFE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvIdentificacaoNFE.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvIdentificacaoNFE.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.LightSlateGray
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvIdentificacaoNFE.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvIdentificacaoNFE.GridColor = System.Drawing.SystemColors.Control
        Me.dgvIdentificacaoNFE.Location = New System.Drawing.Point(3, 37)
        Me.dgvIdentificacaoNFE.Name = "dgvIdentificacaoNFE"
        Me.dgvIdentificacaoNFE.ReadOnly = True
        Me.dgvIdentificacaoNFE.RowHeadersVisible = False
        Me.dgvIdentificacaoNFE.Size = New System.Drawing.Size(372, 141)
        Me.dgvIdentificacaoNFE.TabIndex = 18
        '
        'Column1
        '
        Me.Column1.HeaderText = "IDENTIFICAÇÃO DA NFE"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 29)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Abrir XML"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'CnpjEmitenteMaskedTextBox
        '
        Me.CnpjEmitenteMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emitente_NFeBindingSource, "CnpjEmitente", True))
        Me.CnpjEmitenteMaskedTextBox.Location = New System.Drawing.Point(997, 12)
        Me.CnpjEmitenteMaskedTextBox.Name = "CnpjEmitenteMaskedTextBox"
        Me.CnpjEmitenteMaskedTextBox.Size = New System.Drawing.Size(134, 20)
        Me.CnpjEmitenteMaskedTextBox.TabIndex = 19
        '
        'Emitente_NFeBindingSource
        '
        Me.Emitente_NFeBindingSource.DataMember = "Emitente_NFe"
        Me.Emitente_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'Button2
        '
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(146, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(137, 29)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "Ler XML"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(289, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(137, 29)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Abrir Pasta XML"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(708, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(192, 29)
        Me.Button4.TabIndex = 22
        Me.Button4.Text = "Abrir Pasta XML Selecionar"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(449, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(253, 29)
        Me.Button5.TabIndex = 23
        Me.Button5.Text = " Selecionar e Atualizar Nota Xml"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label1.Location = New System.Drawing.Point(7, 650)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 25)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Valor Base Calc ICMS"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label3.Location = New System.Drawing.Point(7, 677)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 25)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "0,00"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label4.Location = New System.Drawing.Point(210, 650)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 25)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Valor ICMS"
        '
        'LabelICMS
        '
        Me.LabelICMS.AutoSize = True
        Me.LabelICMS.BackColor = System.Drawing.Color.Transparent
        Me.LabelICMS.Font = New System.Drawing.Font("Segoe UI", 13.75!, System.Drawing.FontStyle.Bold)
        Me.LabelICMS.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.LabelICMS.Location = New System.Drawing.Point(210, 677)
        Me.LabelICMS.Name = "LabelICMS"
        Me.LabelICMS.Size = New System.Drawing.Size(50, 25)
        Me.LabelICMS.TabIndex = 26
        Me.LabelICMS.Text = "0,00"
        '
        'Xml_NFeDataGridView
        '
        Me.Xml_NFeDataGridView.AllowUserToAddRows = False
        Me.Xml_NFeDataGridView.AutoGenerateColumns = False
        Me.Xml_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Xml_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.IdChaveInfNFeXml, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34})
        Me.Xml_NFeDataGridView.DataSource = Me.Xml_NFeBindingSource
        Me.Xml_NFeDataGridView.Location = New System.Drawing.Point(3, 483)
        Me.Xml_NFeDataGridView.Name = "Xml_NFeDataGridView"
        Me.Xml_NFeDataGridView.ReadOnly = True
        Me.Xml_NFeDataGridView.Size = New System.Drawing.Size(1127, 127)
        Me.Xml_NFeDataGridView.TabIndex = 27
        '
        'Xml_NFeTableAdapter
        '
        Me.Xml_NFeTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.Transportadora_NFeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Xml_NFeTableAdapter = Me.Xml_NFeTableAdapter
        '
        'Emitente_NFeTableAdapter
        '
        Me.Emitente_NFeTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IdXml"
        Me.DataGridViewTextBoxColumn1.HeaderText = "IdXml"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'IdChaveInfNFeXml
        '
        Me.IdChaveInfNFeXml.DataPropertyName = "IdChaveInfNFeXml"
        Me.IdChaveInfNFeXml.HeaderText = "IdChaveInfNFeXml"
        Me.IdChaveInfNFeXml.Name = "IdChaveInfNFeXml"
        Me.IdChaveInfNFeXml.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NumeroNFeXml"
        Me.DataGridViewTextBoxColumn2.HeaderText = "NumeroNFeXml"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ValorProdNFeXml"
        DataGridViewCellStyle10.Format = "N2"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn3.HeaderText = "ValorProdNFeXml"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CFOPProdNFeXml"
        Me.DataGridViewTextBoxColumn4.HeaderText = "CFOPProdNFeXml"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ICMSProdNFeXml"
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn5.HeaderText = "ICMSProdNFeXml"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OrigICMSProdNFeXml"
        Me.DataGridViewTextBoxColumn6.HeaderText = "OrigICMSProdNFeXml"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "COSNCSTICMSProdNFeXml"
        Me.DataGridViewTextBoxColumn15.HeaderText = "COSNCSTICMSProdNFeXml"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ModBCICMSProdNFeXml"
        Me.DataGridViewTextBoxColumn16.HeaderText = "ModBCICMSProdNFeXml"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "VBCICMSProdNFeXml"
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn17.HeaderText = "VBCICMSProdNFeXml"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "pICMSProdNFeXml"
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn18.HeaderText = "pICMSProdNFeXml"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "vICMSProdNFeXml"
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn19.HeaderText = "vICMSProdNFeXml"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "vNotaFiscal1Xml"
        Me.DataGridViewTextBoxColumn20.HeaderText = "vNotaFiscal1Xml"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "VNotaFiscal2Xml"
        Me.DataGridViewTextBoxColumn21.HeaderText = "VNotaFiscal2Xml"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "CSTIPIProdNFeXML"
        Me.DataGridViewTextBoxColumn22.HeaderText = "CSTIPIProdNFeXML"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "VBCIPIProdNFeXml"
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn23.HeaderText = "VBCIPIProdNFeXml"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "pIPIProdNFeXml"
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn24.HeaderText = "pIPIProdNFeXml"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "vIPIProdNFeXml"
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn25.HeaderText = "vIPIProdNFeXml"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "CSTPISProdNFeXml"
        Me.DataGridViewTextBoxColumn26.HeaderText = "CSTPISProdNFeXml"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "VBCPISProdNFeXml"
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn27.HeaderText = "VBCPISProdNFeXml"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "pPISIProdNFeXml"
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn28.HeaderText = "pPISIProdNFeXml"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "vPISProdNFeXml"
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn29.HeaderText = "vPISProdNFeXml"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "CSTCofinsProdNFeXml"
        Me.DataGridViewTextBoxColumn30.HeaderText = "CSTCofinsProdNFeXml"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "VBCCofinsProdNFeXml"
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn31.HeaderText = "VBCCofinsProdNFeXml"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "pCofinsProdNFeXml"
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn32.HeaderText = "pCofinsProdNFeXml"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "vCofinsProdNFeXml"
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn33.HeaderText = "vCofinsProdNFeXml"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "DadosXml"
        Me.DataGridViewTextBoxColumn34.HeaderText = "DadosXml"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'LerXml
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1151, 736)
        Me.Controls.Add(Me.Xml_NFeDataGridView)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelICMS)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(CnpjEmitenteLabel)
        Me.Controls.Add(Me.CnpjEmitenteMaskedTextBox)
        Me.Controls.Add(Me.dgvCobrancas)
        Me.Controls.Add(Me.dgvProdutos)
        Me.Controls.Add(Me.dgvEntrega)
        Me.Controls.Add(Me.dgvTotal)
        Me.Controls.Add(Me.dgvTransportadora)
        Me.Controls.Add(Me.dgvDadosDoDestinatario)
        Me.Controls.Add(Me.dgvDadosDoEmitente)
        Me.Controls.Add(Me.dgvIdentificacaoNFE)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1ValorNFe)
        Me.Controls.Add(Me.dgvDadosAdicionais)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "LerXml"
        Me.Text = "LerXml"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Xml_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCobrancas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProdutos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvEntrega, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDadosAdicionais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTransportadora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDadosDoDestinatario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDadosDoEmitente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIdentificacaoNFE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Xml_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents Xml_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Xml_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Xml_NFeTableAdapter
    Friend WithEvents TableAdapterManager As BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1ValorNFe As System.Windows.Forms.Label
    Friend WithEvents dgvCobrancas As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvProdutos As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvEntrega As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvTotal As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvDadosAdicionais As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvTransportadora As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvDadosDoDestinatario As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvDadosDoEmitente As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvIdentificacaoNFE As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Emitente_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Emitente_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter
    Friend WithEvents CnpjEmitenteMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelICMS As System.Windows.Forms.Label
    Friend WithEvents IdXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumeroNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValorProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CFOPProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ICMSProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrigICMSProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents COSNCSTICMSProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModBCICMSProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBCICMSProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PICMSProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VICMSProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VNotaFiscal1XmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VNotaFiscal2XmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CSTIPIProdNFeXMLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBCIPIProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PIPIProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VIPIProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CSTPISProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBCPISProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PPISIProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VPISProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CSTCofinsProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VBCCofinsProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PCofinsProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VCofinsProdNFeXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DadosXmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Xml_NFeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdChaveInfNFeXml As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
