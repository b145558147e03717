<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConsultaTransportadora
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
        Dim ControleCadTranspLabel As System.Windows.Forms.Label
        Dim CNPJCadTranspLabel As System.Windows.Forms.Label
        Dim NomeCadTranspLabel As System.Windows.Forms.Label
        Dim IECadTranspLabel As System.Windows.Forms.Label
        Dim EnderecoCadTranspLabel As System.Windows.Forms.Label
        Dim MunicipioCadTranspLabel As System.Windows.Forms.Label
        Dim UFCadTranspLabel As System.Windows.Forms.Label
        Dim PlacaVeicCadTranspLabel As System.Windows.Forms.Label
        Dim UFVeicCadTranspLabel As System.Windows.Forms.Label
        Dim RNTCVeicCadTranspLabel As System.Windows.Forms.Label
        Dim QVolumesVolCadTranspLabel As System.Windows.Forms.Label
        Dim EspecieVolCadTranspLabel As System.Windows.Forms.Label
        Dim MarcaVolCadTranspLabel As System.Windows.Forms.Label
        Dim NVolumesCadTranspLabel As System.Windows.Forms.Label
        Dim PesoLiqCadTranspLabel As System.Windows.Forms.Label
        Dim PesoBrutoCadTranspLabel As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ControleCadTranspTextBox = New System.Windows.Forms.TextBox()
        Me.Transportadora_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.CNPJCadTranspMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.NomeCadTranspTextBox = New System.Windows.Forms.TextBox()
        Me.IECadTranspMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.EnderecoCadTranspTextBox = New System.Windows.Forms.TextBox()
        Me.MunicipioCadTranspTextBox = New System.Windows.Forms.TextBox()
        Me.UFCadTranspComboBox = New System.Windows.Forms.ComboBox()
        Me.PlacaVeicCadTranspTextBox = New System.Windows.Forms.TextBox()
        Me.UFVeicCadTranspComboBox = New System.Windows.Forms.ComboBox()
        Me.RNTCVeicCadTranspTextBox = New System.Windows.Forms.TextBox()
        Me.QVolumesVolCadTranspTextBox = New System.Windows.Forms.TextBox()
        Me.EspecieVolCadTranspComboBox = New System.Windows.Forms.ComboBox()
        Me.MarcaVolCadTranspComboBox = New System.Windows.Forms.ComboBox()
        Me.NVolumesCadTranspTextBox = New System.Windows.Forms.TextBox()
        Me.PesoLiqCadTranspTextBox = New System.Windows.Forms.TextBox()
        Me.PesoBrutoCadTranspTextBox = New System.Windows.Forms.TextBox()
        Me.Transportadora_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Transportadora_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.Transportadora_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IECadTransp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UFCadTransp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        ControleCadTranspLabel = New System.Windows.Forms.Label()
        CNPJCadTranspLabel = New System.Windows.Forms.Label()
        NomeCadTranspLabel = New System.Windows.Forms.Label()
        IECadTranspLabel = New System.Windows.Forms.Label()
        EnderecoCadTranspLabel = New System.Windows.Forms.Label()
        MunicipioCadTranspLabel = New System.Windows.Forms.Label()
        UFCadTranspLabel = New System.Windows.Forms.Label()
        PlacaVeicCadTranspLabel = New System.Windows.Forms.Label()
        UFVeicCadTranspLabel = New System.Windows.Forms.Label()
        RNTCVeicCadTranspLabel = New System.Windows.Forms.Label()
        QVolumesVolCadTranspLabel = New System.Windows.Forms.Label()
        EspecieVolCadTranspLabel = New System.Windows.Forms.Label()
        MarcaVolCadTranspLabel = New System.Windows.Forms.Label()
        NVolumesCadTranspLabel = New System.Windows.Forms.Label()
        PesoLiqCadTranspLabel = New System.Windows.Forms.Label()
        PesoBrutoCadTranspLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.Transportadora_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transportadora_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ControleCadTranspLabel
        '
        ControleCadTranspLabel.AutoSize = True
        ControleCadTranspLabel.Location = New System.Drawing.Point(35, 47)
        ControleCadTranspLabel.Name = "ControleCadTranspLabel"
        ControleCadTranspLabel.Size = New System.Drawing.Size(116, 15)
        ControleCadTranspLabel.TabIndex = 0
        ControleCadTranspLabel.Text = "Controle Cad Transp:"
        '
        'CNPJCadTranspLabel
        '
        CNPJCadTranspLabel.AutoSize = True
        CNPJCadTranspLabel.Location = New System.Drawing.Point(35, 77)
        CNPJCadTranspLabel.Name = "CNPJCadTranspLabel"
        CNPJCadTranspLabel.Size = New System.Drawing.Size(95, 15)
        CNPJCadTranspLabel.TabIndex = 2
        CNPJCadTranspLabel.Text = "CNPJCad Transp:"
        '
        'NomeCadTranspLabel
        '
        NomeCadTranspLabel.AutoSize = True
        NomeCadTranspLabel.Location = New System.Drawing.Point(35, 107)
        NomeCadTranspLabel.Name = "NomeCadTranspLabel"
        NomeCadTranspLabel.Size = New System.Drawing.Size(104, 15)
        NomeCadTranspLabel.TabIndex = 4
        NomeCadTranspLabel.Text = "Nome Cad Transp:"
        '
        'IECadTranspLabel
        '
        IECadTranspLabel.AutoSize = True
        IECadTranspLabel.Location = New System.Drawing.Point(35, 137)
        IECadTranspLabel.Name = "IECadTranspLabel"
        IECadTranspLabel.Size = New System.Drawing.Size(78, 15)
        IECadTranspLabel.TabIndex = 6
        IECadTranspLabel.Text = "IECad Transp:"
        '
        'EnderecoCadTranspLabel
        '
        EnderecoCadTranspLabel.AutoSize = True
        EnderecoCadTranspLabel.Location = New System.Drawing.Point(35, 167)
        EnderecoCadTranspLabel.Name = "EnderecoCadTranspLabel"
        EnderecoCadTranspLabel.Size = New System.Drawing.Size(120, 15)
        EnderecoCadTranspLabel.TabIndex = 8
        EnderecoCadTranspLabel.Text = "Endereco Cad Transp:"
        '
        'MunicipioCadTranspLabel
        '
        MunicipioCadTranspLabel.AutoSize = True
        MunicipioCadTranspLabel.Location = New System.Drawing.Point(35, 197)
        MunicipioCadTranspLabel.Name = "MunicipioCadTranspLabel"
        MunicipioCadTranspLabel.Size = New System.Drawing.Size(125, 15)
        MunicipioCadTranspLabel.TabIndex = 10
        MunicipioCadTranspLabel.Text = "Municipio Cad Transp:"
        '
        'UFCadTranspLabel
        '
        UFCadTranspLabel.AutoSize = True
        UFCadTranspLabel.Location = New System.Drawing.Point(35, 227)
        UFCadTranspLabel.Name = "UFCadTranspLabel"
        UFCadTranspLabel.Size = New System.Drawing.Size(82, 15)
        UFCadTranspLabel.TabIndex = 12
        UFCadTranspLabel.Text = "UFCad Transp:"
        '
        'PlacaVeicCadTranspLabel
        '
        PlacaVeicCadTranspLabel.AutoSize = True
        PlacaVeicCadTranspLabel.Location = New System.Drawing.Point(35, 258)
        PlacaVeicCadTranspLabel.Name = "PlacaVeicCadTranspLabel"
        PlacaVeicCadTranspLabel.Size = New System.Drawing.Size(124, 15)
        PlacaVeicCadTranspLabel.TabIndex = 14
        PlacaVeicCadTranspLabel.Text = "Placa Veic Cad Transp:"
        '
        'UFVeicCadTranspLabel
        '
        UFVeicCadTranspLabel.AutoSize = True
        UFVeicCadTranspLabel.Location = New System.Drawing.Point(35, 288)
        UFVeicCadTranspLabel.Name = "UFVeicCadTranspLabel"
        UFVeicCadTranspLabel.Size = New System.Drawing.Size(107, 15)
        UFVeicCadTranspLabel.TabIndex = 16
        UFVeicCadTranspLabel.Text = "UFVeic Cad Transp:"
        '
        'RNTCVeicCadTranspLabel
        '
        RNTCVeicCadTranspLabel.AutoSize = True
        RNTCVeicCadTranspLabel.Location = New System.Drawing.Point(35, 320)
        RNTCVeicCadTranspLabel.Name = "RNTCVeicCadTranspLabel"
        RNTCVeicCadTranspLabel.Size = New System.Drawing.Size(123, 15)
        RNTCVeicCadTranspLabel.TabIndex = 18
        RNTCVeicCadTranspLabel.Text = "RNTCVeic Cad Transp:"
        '
        'QVolumesVolCadTranspLabel
        '
        QVolumesVolCadTranspLabel.AutoSize = True
        QVolumesVolCadTranspLabel.Location = New System.Drawing.Point(35, 350)
        QVolumesVolCadTranspLabel.Name = "QVolumesVolCadTranspLabel"
        QVolumesVolCadTranspLabel.Size = New System.Drawing.Size(147, 15)
        QVolumesVolCadTranspLabel.TabIndex = 20
        QVolumesVolCadTranspLabel.Text = "q Volumes Vol Cad Transp:"
        '
        'EspecieVolCadTranspLabel
        '
        EspecieVolCadTranspLabel.AutoSize = True
        EspecieVolCadTranspLabel.Location = New System.Drawing.Point(35, 380)
        EspecieVolCadTranspLabel.Name = "EspecieVolCadTranspLabel"
        EspecieVolCadTranspLabel.Size = New System.Drawing.Size(130, 15)
        EspecieVolCadTranspLabel.TabIndex = 22
        EspecieVolCadTranspLabel.Text = "Especie Vol Cad Transp:"
        '
        'MarcaVolCadTranspLabel
        '
        MarcaVolCadTranspLabel.AutoSize = True
        MarcaVolCadTranspLabel.Location = New System.Drawing.Point(35, 411)
        MarcaVolCadTranspLabel.Name = "MarcaVolCadTranspLabel"
        MarcaVolCadTranspLabel.Size = New System.Drawing.Size(124, 15)
        MarcaVolCadTranspLabel.TabIndex = 24
        MarcaVolCadTranspLabel.Text = "Marca Vol Cad Transp:"
        '
        'NVolumesCadTranspLabel
        '
        NVolumesCadTranspLabel.AutoSize = True
        NVolumesCadTranspLabel.Location = New System.Drawing.Point(35, 442)
        NVolumesCadTranspLabel.Name = "NVolumesCadTranspLabel"
        NVolumesCadTranspLabel.Size = New System.Drawing.Size(127, 15)
        NVolumesCadTranspLabel.TabIndex = 26
        NVolumesCadTranspLabel.Text = "n Volumes Cad Transp:"
        '
        'PesoLiqCadTranspLabel
        '
        PesoLiqCadTranspLabel.AutoSize = True
        PesoLiqCadTranspLabel.Location = New System.Drawing.Point(35, 472)
        PesoLiqCadTranspLabel.Name = "PesoLiqCadTranspLabel"
        PesoLiqCadTranspLabel.Size = New System.Drawing.Size(115, 15)
        PesoLiqCadTranspLabel.TabIndex = 28
        PesoLiqCadTranspLabel.Text = "Peso Liq Cad Transp:"
        '
        'PesoBrutoCadTranspLabel
        '
        PesoBrutoCadTranspLabel.AutoSize = True
        PesoBrutoCadTranspLabel.Location = New System.Drawing.Point(35, 502)
        PesoBrutoCadTranspLabel.Name = "PesoBrutoCadTranspLabel"
        PesoBrutoCadTranspLabel.Size = New System.Drawing.Size(128, 15)
        PesoBrutoCadTranspLabel.TabIndex = 30
        PesoBrutoCadTranspLabel.Text = "Peso Bruto Cad Transp:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(ControleCadTranspLabel)
        Me.Panel1.Controls.Add(Me.ControleCadTranspTextBox)
        Me.Panel1.Controls.Add(CNPJCadTranspLabel)
        Me.Panel1.Controls.Add(Me.CNPJCadTranspMaskedTextBox)
        Me.Panel1.Controls.Add(NomeCadTranspLabel)
        Me.Panel1.Controls.Add(Me.NomeCadTranspTextBox)
        Me.Panel1.Controls.Add(IECadTranspLabel)
        Me.Panel1.Controls.Add(Me.IECadTranspMaskedTextBox)
        Me.Panel1.Controls.Add(EnderecoCadTranspLabel)
        Me.Panel1.Controls.Add(Me.EnderecoCadTranspTextBox)
        Me.Panel1.Controls.Add(MunicipioCadTranspLabel)
        Me.Panel1.Controls.Add(Me.MunicipioCadTranspTextBox)
        Me.Panel1.Controls.Add(UFCadTranspLabel)
        Me.Panel1.Controls.Add(Me.UFCadTranspComboBox)
        Me.Panel1.Controls.Add(PlacaVeicCadTranspLabel)
        Me.Panel1.Controls.Add(Me.PlacaVeicCadTranspTextBox)
        Me.Panel1.Controls.Add(UFVeicCadTranspLabel)
        Me.Panel1.Controls.Add(Me.UFVeicCadTranspComboBox)
        Me.Panel1.Controls.Add(RNTCVeicCadTranspLabel)
        Me.Panel1.Controls.Add(Me.RNTCVeicCadTranspTextBox)
        Me.Panel1.Controls.Add(QVolumesVolCadTranspLabel)
        Me.Panel1.Controls.Add(Me.QVolumesVolCadTranspTextBox)
        Me.Panel1.Controls.Add(EspecieVolCadTranspLabel)
        Me.Panel1.Controls.Add(Me.EspecieVolCadTranspComboBox)
        Me.Panel1.Controls.Add(MarcaVolCadTranspLabel)
        Me.Panel1.Controls.Add(Me.MarcaVolCadTranspComboBox)
        Me.Panel1.Controls.Add(NVolumesCadTranspLabel)
        Me.Panel1.Controls.Add(Me.NVolumesCadTranspTextBox)
        Me.Panel1.Controls.Add(PesoLiqCadTranspLabel)
        Me.Panel1.Controls.Add(Me.PesoLiqCadTranspTextBox)
        Me.Panel1.Controls.Add(PesoBrutoCadTranspLabel)
        Me.Panel1.Controls.Add(Me.PesoBrutoCadTranspTextBox)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(212, 343)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(288, 12)
        Me.Panel1.TabIndex = 0
        '
        'ControleCadTranspTextBox
        '
        Me.ControleCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "ControleCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ControleCadTranspTextBox.Location = New System.Drawing.Point(199, 44)
        Me.ControleCadTranspTextBox.Name = "ControleCadTranspTextBox"
        Me.ControleCadTranspTextBox.Size = New System.Drawing.Size(140, 23)
        Me.ControleCadTranspTextBox.TabIndex = 1
        '
        'Transportadora_NFeBindingSource
        '
        Me.Transportadora_NFeBindingSource.DataMember = "Transportadora_NFe"
        Me.Transportadora_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CNPJCadTranspMaskedTextBox
        '
        Me.CNPJCadTranspMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "CNPJCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CNPJCadTranspMaskedTextBox.Location = New System.Drawing.Point(199, 74)
        Me.CNPJCadTranspMaskedTextBox.Name = "CNPJCadTranspMaskedTextBox"
        Me.CNPJCadTranspMaskedTextBox.Size = New System.Drawing.Size(140, 23)
        Me.CNPJCadTranspMaskedTextBox.TabIndex = 3
        '
        'NomeCadTranspTextBox
        '
        Me.NomeCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "NomeCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NomeCadTranspTextBox.Location = New System.Drawing.Point(199, 104)
        Me.NomeCadTranspTextBox.Name = "NomeCadTranspTextBox"
        Me.NomeCadTranspTextBox.Size = New System.Drawing.Size(140, 23)
        Me.NomeCadTranspTextBox.TabIndex = 5
        '
        'IECadTranspMaskedTextBox
        '
        Me.IECadTranspMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "IECadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.IECadTranspMaskedTextBox.Location = New System.Drawing.Point(199, 134)
        Me.IECadTranspMaskedTextBox.Name = "IECadTranspMaskedTextBox"
        Me.IECadTranspMaskedTextBox.Size = New System.Drawing.Size(140, 23)
        Me.IECadTranspMaskedTextBox.TabIndex = 7
        '
        'EnderecoCadTranspTextBox
        '
        Me.EnderecoCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "EnderecoCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.EnderecoCadTranspTextBox.Location = New System.Drawing.Point(199, 164)
        Me.EnderecoCadTranspTextBox.Name = "EnderecoCadTranspTextBox"
        Me.EnderecoCadTranspTextBox.Size = New System.Drawing.Size(140, 23)
        Me.EnderecoCadTranspTextBox.TabIndex = 9
        '
        'MunicipioCadTranspTextBox
        '
        Me.MunicipioCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "MunicipioCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.MunicipioCadTranspTextBox.Location = New System.Drawing.Point(199, 194)
        Me.MunicipioCadTranspTextBox.Name = "MunicipioCadTranspTextBox"
        Me.MunicipioCadTranspTextBox.Size = New System.Drawing.Size(140, 23)
        Me.MunicipioCadTranspTextBox.TabIndex = 11
        '
        'UFCadTranspComboBox
        '
        Me.UFCadTranspComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "UFCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.UFCadTranspComboBox.FormattingEnabled = True
        Me.UFCadTranspComboBox.Location = New System.Drawing.Point(199, 224)
        Me.UFCadTranspComboBox.Name = "UFCadTranspComboBox"
        Me.UFCadTranspComboBox.Size = New System.Drawing.Size(140, 23)
        Me.UFCadTranspComboBox.TabIndex = 13
        '
        'PlacaVeicCadTranspTextBox
        '
        Me.PlacaVeicCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "PlacaVeicCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PlacaVeicCadTranspTextBox.Location = New System.Drawing.Point(199, 255)
        Me.PlacaVeicCadTranspTextBox.Name = "PlacaVeicCadTranspTextBox"
        Me.PlacaVeicCadTranspTextBox.Size = New System.Drawing.Size(140, 23)
        Me.PlacaVeicCadTranspTextBox.TabIndex = 15
        '
        'UFVeicCadTranspComboBox
        '
        Me.UFVeicCadTranspComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "UFVeicCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.UFVeicCadTranspComboBox.FormattingEnabled = True
        Me.UFVeicCadTranspComboBox.Location = New System.Drawing.Point(199, 285)
        Me.UFVeicCadTranspComboBox.Name = "UFVeicCadTranspComboBox"
        Me.UFVeicCadTranspComboBox.Size = New System.Drawing.Size(140, 23)
        Me.UFVeicCadTranspComboBox.TabIndex = 17
        '
        'RNTCVeicCadTranspTextBox
        '
        Me.RNTCVeicCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "RNTCVeicCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.RNTCVeicCadTranspTextBox.Location = New System.Drawing.Point(199, 316)
        Me.RNTCVeicCadTranspTextBox.Name = "RNTCVeicCadTranspTextBox"
        Me.RNTCVeicCadTranspTextBox.Size = New System.Drawing.Size(140, 23)
        Me.RNTCVeicCadTranspTextBox.TabIndex = 19
        '
        'QVolumesVolCadTranspTextBox
        '
        Me.QVolumesVolCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "qVolumesVolCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.QVolumesVolCadTranspTextBox.Location = New System.Drawing.Point(199, 346)
        Me.QVolumesVolCadTranspTextBox.Name = "QVolumesVolCadTranspTextBox"
        Me.QVolumesVolCadTranspTextBox.Size = New System.Drawing.Size(140, 23)
        Me.QVolumesVolCadTranspTextBox.TabIndex = 21
        '
        'EspecieVolCadTranspComboBox
        '
        Me.EspecieVolCadTranspComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "EspecieVolCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.EspecieVolCadTranspComboBox.FormattingEnabled = True
        Me.EspecieVolCadTranspComboBox.Location = New System.Drawing.Point(199, 376)
        Me.EspecieVolCadTranspComboBox.Name = "EspecieVolCadTranspComboBox"
        Me.EspecieVolCadTranspComboBox.Size = New System.Drawing.Size(140, 23)
        Me.EspecieVolCadTranspComboBox.TabIndex = 23
        '
        'MarcaVolCadTranspComboBox
        '
        Me.MarcaVolCadTranspComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "MarcaVolCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.MarcaVolCadTranspComboBox.FormattingEnabled = True
        Me.MarcaVolCadTranspComboBox.Location = New System.Drawing.Point(199, 407)
        Me.MarcaVolCadTranspComboBox.Name = "MarcaVolCadTranspComboBox"
        Me.MarcaVolCadTranspComboBox.Size = New System.Drawing.Size(140, 23)
        Me.MarcaVolCadTranspComboBox.TabIndex = 25
        '
        'NVolumesCadTranspTextBox
        '
        Me.NVolumesCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "nVolumesCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NVolumesCadTranspTextBox.Location = New System.Drawing.Point(199, 438)
        Me.NVolumesCadTranspTextBox.Name = "NVolumesCadTranspTextBox"
        Me.NVolumesCadTranspTextBox.Size = New System.Drawing.Size(140, 23)
        Me.NVolumesCadTranspTextBox.TabIndex = 27
        '
        'PesoLiqCadTranspTextBox
        '
        Me.PesoLiqCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "PesoLiqCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PesoLiqCadTranspTextBox.Location = New System.Drawing.Point(199, 468)
        Me.PesoLiqCadTranspTextBox.Name = "PesoLiqCadTranspTextBox"
        Me.PesoLiqCadTranspTextBox.Size = New System.Drawing.Size(140, 23)
        Me.PesoLiqCadTranspTextBox.TabIndex = 29
        '
        'PesoBrutoCadTranspTextBox
        '
        Me.PesoBrutoCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "PesoBrutoCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PesoBrutoCadTranspTextBox.Location = New System.Drawing.Point(199, 498)
        Me.PesoBrutoCadTranspTextBox.Name = "PesoBrutoCadTranspTextBox"
        Me.PesoBrutoCadTranspTextBox.Size = New System.Drawing.Size(140, 23)
        Me.PesoBrutoCadTranspTextBox.TabIndex = 31
        '
        'Transportadora_NFeTableAdapter
        '
        Me.Transportadora_NFeTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Transportadora_NFeTableAdapter = Me.Transportadora_NFeTableAdapter
        Me.TableAdapterManager.UpdateOrder = BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Xml_NFeTableAdapter = Nothing
        '
        'Transportadora_NFeDataGridView
        '
        Me.Transportadora_NFeDataGridView.AllowUserToAddRows = False
        Me.Transportadora_NFeDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Transportadora_NFeDataGridView.AutoGenerateColumns = False
        Me.Transportadora_NFeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.Transportadora_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Transportadora_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.IECadTransp, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.UFCadTransp})
        Me.Transportadora_NFeDataGridView.DataSource = Me.Transportadora_NFeBindingSource
        Me.Transportadora_NFeDataGridView.Location = New System.Drawing.Point(3, 156)
        Me.Transportadora_NFeDataGridView.Name = "Transportadora_NFeDataGridView"
        Me.Transportadora_NFeDataGridView.Size = New System.Drawing.Size(941, 480)
        Me.Transportadora_NFeDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleCadTransp"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CNPJCadTransp"
        Me.DataGridViewTextBoxColumn2.HeaderText = "CNPJ"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "NomeCadTransp"
        Me.DataGridViewTextBoxColumn3.FillWeight = 500.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 500
        '
        'IECadTransp
        '
        Me.IECadTransp.DataPropertyName = "IECadTransp"
        Me.IECadTransp.HeaderText = "Inscrição Estadual"
        Me.IECadTransp.Name = "IECadTransp"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "EnderecoCadTransp"
        Me.DataGridViewTextBoxColumn5.FillWeight = 400.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Endereço"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 400
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MunicipioCadTransp"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Municipio"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'UFCadTransp
        '
        Me.UFCadTransp.DataPropertyName = "UFCadTransp"
        Me.UFCadTransp.HeaderText = "UF"
        Me.UFCadTransp.Name = "UFCadTransp"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 645)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(947, 22)
        Me.StatusStrip1.TabIndex = 53
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(947, 70)
        Me.Panel4.TabIndex = 52
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(12, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(429, 42)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "&Consulta Transportadora NFe"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(947, 24)
        Me.MenuStrip1.TabIndex = 51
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 15)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "&Pesquisa"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(5, 123)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(706, 23)
        Me.TextBox1.TabIndex = 49
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.Location = New System.Drawing.Point(727, 116)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(76, 34)
        Me.Button2.TabIndex = 55
        Me.Button2.Text = "&Seleciona"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(826, 116)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 34)
        Me.Button1.TabIndex = 54
        Me.Button1.Text = "&Sair"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'FrmConsultaTransportadora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(947, 667)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Transportadora_NFeDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "FrmConsultaTransportadora"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmConsultaTransportadora"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Transportadora_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transportadora_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DadosNFeDataSet As DadosNFeDataSet
    Friend WithEvents Transportadora_NFeBindingSource As BindingSource
    Friend WithEvents Transportadora_NFeTableAdapter As DadosNFeDataSetTableAdapters.Transportadora_NFeTableAdapter
    Friend WithEvents TableAdapterManager As DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ControleCadTranspTextBox As TextBox
    Friend WithEvents CNPJCadTranspMaskedTextBox As MaskedTextBox
    Friend WithEvents NomeCadTranspTextBox As TextBox
    Friend WithEvents IECadTranspMaskedTextBox As MaskedTextBox
    Friend WithEvents EnderecoCadTranspTextBox As TextBox
    Friend WithEvents MunicipioCadTranspTextBox As TextBox
    Friend WithEvents UFCadTranspComboBox As ComboBox
    Friend WithEvents PlacaVeicCadTranspTextBox As TextBox
    Friend WithEvents UFVeicCadTranspComboBox As ComboBox
    Friend WithEvents RNTCVeicCadTranspTextBox As TextBox
    Friend WithEvents QVolumesVolCadTranspTextBox As TextBox
    Friend WithEvents EspecieVolCadTranspComboBox As ComboBox
    Friend WithEvents MarcaVolCadTranspComboBox As ComboBox
    Friend WithEvents NVolumesCadTranspTextBox As TextBox
    Friend WithEvents PesoLiqCadTranspTextBox As TextBox
    Friend WithEvents PesoBrutoCadTranspTextBox As TextBox
    Friend WithEvents Transportadora_NFeDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents IECadTransp As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents UFCadTransp As DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents SairToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
End Class
