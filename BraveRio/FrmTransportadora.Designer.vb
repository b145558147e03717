<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTransportadora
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
        Me.components = New System.ComponentModel.Container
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTransportadora))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.BtnSair = New System.Windows.Forms.Button
        Me.BtnLocalizar = New System.Windows.Forms.Button
        Me.BtnExcluir = New System.Windows.Forms.Button
        Me.BtnGravar = New System.Windows.Forms.Button
        Me.BtnNovo = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ControleCadTranspTextBox = New System.Windows.Forms.TextBox
        Me.Transportadora_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet
        Me.CNPJCadTranspMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.NomeCadTranspTextBox = New System.Windows.Forms.TextBox
        Me.IECadTranspMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.EnderecoCadTranspTextBox = New System.Windows.Forms.TextBox
        Me.MunicipioCadTranspTextBox = New System.Windows.Forms.TextBox
        Me.UFCadTranspComboBox = New System.Windows.Forms.ComboBox
        Me.PlacaVeicCadTranspTextBox = New System.Windows.Forms.TextBox
        Me.UFVeicCadTranspComboBox = New System.Windows.Forms.ComboBox
        Me.RNTCVeicCadTranspTextBox = New System.Windows.Forms.TextBox
        Me.QVolumesVolCadTranspTextBox = New System.Windows.Forms.TextBox
        Me.EspecieVolCadTranspComboBox = New System.Windows.Forms.ComboBox
        Me.MarcaVolCadTranspComboBox = New System.Windows.Forms.ComboBox
        Me.NVolumesCadTranspTextBox = New System.Windows.Forms.TextBox
        Me.PesoLiqCadTranspTextBox = New System.Windows.Forms.TextBox
        Me.PesoBrutoCadTranspTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Transportadora_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Transportadora_NFeTableAdapter
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager
        Me.Panel1 = New System.Windows.Forms.Panel
        ControleCadTranspLabel = New System.Windows.Forms.Label
        CNPJCadTranspLabel = New System.Windows.Forms.Label
        NomeCadTranspLabel = New System.Windows.Forms.Label
        IECadTranspLabel = New System.Windows.Forms.Label
        EnderecoCadTranspLabel = New System.Windows.Forms.Label
        MunicipioCadTranspLabel = New System.Windows.Forms.Label
        UFCadTranspLabel = New System.Windows.Forms.Label
        PlacaVeicCadTranspLabel = New System.Windows.Forms.Label
        UFVeicCadTranspLabel = New System.Windows.Forms.Label
        RNTCVeicCadTranspLabel = New System.Windows.Forms.Label
        QVolumesVolCadTranspLabel = New System.Windows.Forms.Label
        EspecieVolCadTranspLabel = New System.Windows.Forms.Label
        MarcaVolCadTranspLabel = New System.Windows.Forms.Label
        NVolumesCadTranspLabel = New System.Windows.Forms.Label
        PesoLiqCadTranspLabel = New System.Windows.Forms.Label
        PesoBrutoCadTranspLabel = New System.Windows.Forms.Label
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Transportadora_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ControleCadTranspLabel
        '
        ControleCadTranspLabel.AutoSize = True
        ControleCadTranspLabel.Location = New System.Drawing.Point(7, 19)
        ControleCadTranspLabel.Name = "ControleCadTranspLabel"
        ControleCadTranspLabel.Size = New System.Drawing.Size(58, 15)
        ControleCadTranspLabel.TabIndex = 65
        ControleCadTranspLabel.Text = "Controle :"
        '
        'CNPJCadTranspLabel
        '
        CNPJCadTranspLabel.AutoSize = True
        CNPJCadTranspLabel.Location = New System.Drawing.Point(68, 19)
        CNPJCadTranspLabel.Name = "CNPJCadTranspLabel"
        CNPJCadTranspLabel.Size = New System.Drawing.Size(62, 15)
        CNPJCadTranspLabel.TabIndex = 67
        CNPJCadTranspLabel.Text = "CNPJ/CPF:"
        '
        'NomeCadTranspLabel
        '
        NomeCadTranspLabel.AutoSize = True
        NomeCadTranspLabel.Location = New System.Drawing.Point(219, 19)
        NomeCadTranspLabel.Name = "NomeCadTranspLabel"
        NomeCadTranspLabel.Size = New System.Drawing.Size(46, 15)
        NomeCadTranspLabel.TabIndex = 69
        NomeCadTranspLabel.Text = "Nome :"
        '
        'IECadTranspLabel
        '
        IECadTranspLabel.AutoSize = True
        IECadTranspLabel.Location = New System.Drawing.Point(8, 63)
        IECadTranspLabel.Name = "IECadTranspLabel"
        IECadTranspLabel.Size = New System.Drawing.Size(20, 15)
        IECadTranspLabel.TabIndex = 71
        IECadTranspLabel.Text = "IE:"
        '
        'EnderecoCadTranspLabel
        '
        EnderecoCadTranspLabel.AutoSize = True
        EnderecoCadTranspLabel.Location = New System.Drawing.Point(137, 63)
        EnderecoCadTranspLabel.Name = "EnderecoCadTranspLabel"
        EnderecoCadTranspLabel.Size = New System.Drawing.Size(62, 15)
        EnderecoCadTranspLabel.TabIndex = 73
        EnderecoCadTranspLabel.Text = "Endereco :"
        '
        'MunicipioCadTranspLabel
        '
        MunicipioCadTranspLabel.AutoSize = True
        MunicipioCadTranspLabel.Location = New System.Drawing.Point(267, 63)
        MunicipioCadTranspLabel.Name = "MunicipioCadTranspLabel"
        MunicipioCadTranspLabel.Size = New System.Drawing.Size(67, 15)
        MunicipioCadTranspLabel.TabIndex = 75
        MunicipioCadTranspLabel.Text = "Municipio :"
        '
        'UFCadTranspLabel
        '
        UFCadTranspLabel.AutoSize = True
        UFCadTranspLabel.Location = New System.Drawing.Point(394, 63)
        UFCadTranspLabel.Name = "UFCadTranspLabel"
        UFCadTranspLabel.Size = New System.Drawing.Size(24, 15)
        UFCadTranspLabel.TabIndex = 77
        UFCadTranspLabel.Text = "UF:"
        '
        'PlacaVeicCadTranspLabel
        '
        PlacaVeicCadTranspLabel.AutoSize = True
        PlacaVeicCadTranspLabel.Location = New System.Drawing.Point(441, 63)
        PlacaVeicCadTranspLabel.Name = "PlacaVeicCadTranspLabel"
        PlacaVeicCadTranspLabel.Size = New System.Drawing.Size(66, 15)
        PlacaVeicCadTranspLabel.TabIndex = 79
        PlacaVeicCadTranspLabel.Text = "Placa Veic :"
        '
        'UFVeicCadTranspLabel
        '
        UFVeicCadTranspLabel.AutoSize = True
        UFVeicCadTranspLabel.Location = New System.Drawing.Point(571, 63)
        UFVeicCadTranspLabel.Name = "UFVeicCadTranspLabel"
        UFVeicCadTranspLabel.Size = New System.Drawing.Size(49, 15)
        UFVeicCadTranspLabel.TabIndex = 81
        UFVeicCadTranspLabel.Text = "UFVeic :"
        '
        'RNTCVeicCadTranspLabel
        '
        RNTCVeicCadTranspLabel.AutoSize = True
        RNTCVeicCadTranspLabel.Location = New System.Drawing.Point(652, 63)
        RNTCVeicCadTranspLabel.Name = "RNTCVeicCadTranspLabel"
        RNTCVeicCadTranspLabel.Size = New System.Drawing.Size(65, 15)
        RNTCVeicCadTranspLabel.TabIndex = 83
        RNTCVeicCadTranspLabel.Text = "RNTCVeic :"
        '
        'QVolumesVolCadTranspLabel
        '
        QVolumesVolCadTranspLabel.AutoSize = True
        QVolumesVolCadTranspLabel.Location = New System.Drawing.Point(8, 107)
        QVolumesVolCadTranspLabel.Name = "QVolumesVolCadTranspLabel"
        QVolumesVolCadTranspLabel.Size = New System.Drawing.Size(89, 15)
        QVolumesVolCadTranspLabel.TabIndex = 85
        QVolumesVolCadTranspLabel.Text = "q Volumes Vol :"
        '
        'EspecieVolCadTranspLabel
        '
        EspecieVolCadTranspLabel.AutoSize = True
        EspecieVolCadTranspLabel.Location = New System.Drawing.Point(137, 107)
        EspecieVolCadTranspLabel.Name = "EspecieVolCadTranspLabel"
        EspecieVolCadTranspLabel.Size = New System.Drawing.Size(72, 15)
        EspecieVolCadTranspLabel.TabIndex = 87
        EspecieVolCadTranspLabel.Text = "Especie Vol :"
        '
        'MarcaVolCadTranspLabel
        '
        MarcaVolCadTranspLabel.AutoSize = True
        MarcaVolCadTranspLabel.Location = New System.Drawing.Point(264, 107)
        MarcaVolCadTranspLabel.Name = "MarcaVolCadTranspLabel"
        MarcaVolCadTranspLabel.Size = New System.Drawing.Size(66, 15)
        MarcaVolCadTranspLabel.TabIndex = 89
        MarcaVolCadTranspLabel.Text = "Marca Vol :"
        '
        'NVolumesCadTranspLabel
        '
        NVolumesCadTranspLabel.AutoSize = True
        NVolumesCadTranspLabel.Location = New System.Drawing.Point(521, 107)
        NVolumesCadTranspLabel.Name = "NVolumesCadTranspLabel"
        NVolumesCadTranspLabel.Size = New System.Drawing.Size(69, 15)
        NVolumesCadTranspLabel.TabIndex = 91
        NVolumesCadTranspLabel.Text = "n Volumes :"
        '
        'PesoLiqCadTranspLabel
        '
        PesoLiqCadTranspLabel.AutoSize = True
        PesoLiqCadTranspLabel.Location = New System.Drawing.Point(652, 107)
        PesoLiqCadTranspLabel.Name = "PesoLiqCadTranspLabel"
        PesoLiqCadTranspLabel.Size = New System.Drawing.Size(57, 15)
        PesoLiqCadTranspLabel.TabIndex = 93
        PesoLiqCadTranspLabel.Text = "Peso Liq :"
        '
        'PesoBrutoCadTranspLabel
        '
        PesoBrutoCadTranspLabel.AutoSize = True
        PesoBrutoCadTranspLabel.Location = New System.Drawing.Point(8, 151)
        PesoBrutoCadTranspLabel.Name = "PesoBrutoCadTranspLabel"
        PesoBrutoCadTranspLabel.Size = New System.Drawing.Size(70, 15)
        PesoBrutoCadTranspLabel.TabIndex = 95
        PesoBrutoCadTranspLabel.Text = "Peso Bruto :"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 448)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(811, 22)
        Me.StatusStrip1.TabIndex = 64
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BtnSair
        '
        Me.BtnSair.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtnSair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSair.ForeColor = System.Drawing.Color.White
        Me.BtnSair.Location = New System.Drawing.Point(567, 100)
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.Size = New System.Drawing.Size(119, 36)
        Me.BtnSair.TabIndex = 63
        Me.BtnSair.Text = "&Sair"
        Me.BtnSair.UseVisualStyleBackColor = False
        '
        'BtnLocalizar
        '
        Me.BtnLocalizar.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtnLocalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLocalizar.ForeColor = System.Drawing.Color.White
        Me.BtnLocalizar.Location = New System.Drawing.Point(428, 100)
        Me.BtnLocalizar.Name = "BtnLocalizar"
        Me.BtnLocalizar.Size = New System.Drawing.Size(132, 36)
        Me.BtnLocalizar.TabIndex = 61
        Me.BtnLocalizar.Text = "&Localizar"
        Me.BtnLocalizar.UseVisualStyleBackColor = False
        '
        'BtnExcluir
        '
        Me.BtnExcluir.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtnExcluir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcluir.ForeColor = System.Drawing.Color.White
        Me.BtnExcluir.Location = New System.Drawing.Point(289, 100)
        Me.BtnExcluir.Name = "BtnExcluir"
        Me.BtnExcluir.Size = New System.Drawing.Size(132, 36)
        Me.BtnExcluir.TabIndex = 60
        Me.BtnExcluir.Text = "&Excluir"
        Me.BtnExcluir.UseVisualStyleBackColor = False
        '
        'BtnGravar
        '
        Me.BtnGravar.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtnGravar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGravar.ForeColor = System.Drawing.Color.White
        Me.BtnGravar.Location = New System.Drawing.Point(149, 101)
        Me.BtnGravar.Name = "BtnGravar"
        Me.BtnGravar.Size = New System.Drawing.Size(132, 36)
        Me.BtnGravar.TabIndex = 59
        Me.BtnGravar.Text = "&Gravar"
        Me.BtnGravar.UseVisualStyleBackColor = False
        '
        'BtnNovo
        '
        Me.BtnNovo.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtnNovo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNovo.ForeColor = System.Drawing.Color.White
        Me.BtnNovo.Location = New System.Drawing.Point(11, 100)
        Me.BtnNovo.Name = "BtnNovo"
        Me.BtnNovo.Size = New System.Drawing.Size(132, 36)
        Me.BtnNovo.TabIndex = 58
        Me.BtnNovo.Text = "&Novo"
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
        Me.Panel4.Size = New System.Drawing.Size(811, 61)
        Me.Panel4.TabIndex = 62
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(366, 40)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "&Cadastro de Transportadoras"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(811, 24)
        Me.MenuStrip1.TabIndex = 57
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
        'ControleCadTranspTextBox
        '
        Me.ControleCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "ControleCadTransp", True))
        Me.ControleCadTranspTextBox.Enabled = False
        Me.ControleCadTranspTextBox.Location = New System.Drawing.Point(11, 37)
        Me.ControleCadTranspTextBox.Name = "ControleCadTranspTextBox"
        Me.ControleCadTranspTextBox.Size = New System.Drawing.Size(54, 23)
        Me.ControleCadTranspTextBox.TabIndex = 66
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
        'Mono's Close validates every bound box, disabled ones too, and a blank number box cancels it: the number boxes a record may leave blank are bound through DataBindings.Add(..., formattingEnabled, OnPropertyChanged) (Mono's Binding constructor drops formattingEnabled), so a blank is left unparsed.
        '
        'CNPJCadTranspMaskedTextBox
        '
        Me.CNPJCadTranspMaskedTextBox.BackColor = System.Drawing.Color.Gold
        Me.CNPJCadTranspMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "CNPJCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CNPJCadTranspMaskedTextBox.Location = New System.Drawing.Point(71, 37)
        Me.CNPJCadTranspMaskedTextBox.Name = "CNPJCadTranspMaskedTextBox"
        Me.CNPJCadTranspMaskedTextBox.Size = New System.Drawing.Size(144, 23)
        Me.CNPJCadTranspMaskedTextBox.TabIndex = 68
        '
        'NomeCadTranspTextBox
        '
        Me.NomeCadTranspTextBox.BackColor = System.Drawing.Color.Gold
        Me.NomeCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "NomeCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NomeCadTranspTextBox.Location = New System.Drawing.Point(222, 37)
        Me.NomeCadTranspTextBox.Name = "NomeCadTranspTextBox"
        Me.NomeCadTranspTextBox.Size = New System.Drawing.Size(553, 23)
        Me.NomeCadTranspTextBox.TabIndex = 70
        '
        'IECadTranspMaskedTextBox
        '
        Me.IECadTranspMaskedTextBox.BackColor = System.Drawing.Color.Gold
        Me.IECadTranspMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "IECadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IECadTranspMaskedTextBox.Location = New System.Drawing.Point(10, 81)
        Me.IECadTranspMaskedTextBox.Name = "IECadTranspMaskedTextBox"
        Me.IECadTranspMaskedTextBox.Size = New System.Drawing.Size(121, 23)
        Me.IECadTranspMaskedTextBox.TabIndex = 72
        '
        'EnderecoCadTranspTextBox
        '
        Me.EnderecoCadTranspTextBox.BackColor = System.Drawing.Color.Gold
        Me.EnderecoCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "EnderecoCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EnderecoCadTranspTextBox.Location = New System.Drawing.Point(140, 81)
        Me.EnderecoCadTranspTextBox.Name = "EnderecoCadTranspTextBox"
        Me.EnderecoCadTranspTextBox.Size = New System.Drawing.Size(121, 23)
        Me.EnderecoCadTranspTextBox.TabIndex = 74
        '
        'MunicipioCadTranspTextBox
        '
        Me.MunicipioCadTranspTextBox.BackColor = System.Drawing.Color.Gold
        Me.MunicipioCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "MunicipioCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MunicipioCadTranspTextBox.Location = New System.Drawing.Point(267, 81)
        Me.MunicipioCadTranspTextBox.Name = "MunicipioCadTranspTextBox"
        Me.MunicipioCadTranspTextBox.Size = New System.Drawing.Size(121, 23)
        Me.MunicipioCadTranspTextBox.TabIndex = 76
        '
        'UFCadTranspComboBox
        '
        Me.UFCadTranspComboBox.BackColor = System.Drawing.Color.Gold
        Me.UFCadTranspComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "UFCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UFCadTranspComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UFCadTranspComboBox.FormattingEnabled = True
        Me.UFCadTranspComboBox.Items.AddRange(New Object() {"PA", "MA", "MT", "ST", "AP", "SP", "GO", "AC", "TO", "RJ"})
        Me.UFCadTranspComboBox.Location = New System.Drawing.Point(394, 81)
        Me.UFCadTranspComboBox.Name = "UFCadTranspComboBox"
        Me.UFCadTranspComboBox.Size = New System.Drawing.Size(41, 23)
        Me.UFCadTranspComboBox.TabIndex = 78
        '
        'PlacaVeicCadTranspTextBox
        '
        Me.PlacaVeicCadTranspTextBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PlacaVeicCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "PlacaVeicCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PlacaVeicCadTranspTextBox.Location = New System.Drawing.Point(444, 81)
        Me.PlacaVeicCadTranspTextBox.Name = "PlacaVeicCadTranspTextBox"
        Me.PlacaVeicCadTranspTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PlacaVeicCadTranspTextBox.TabIndex = 80
        '
        'UFVeicCadTranspComboBox
        '
        Me.UFVeicCadTranspComboBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.UFVeicCadTranspComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "UFVeicCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UFVeicCadTranspComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UFVeicCadTranspComboBox.FormattingEnabled = True
        Me.UFVeicCadTranspComboBox.Location = New System.Drawing.Point(574, 81)
        Me.UFVeicCadTranspComboBox.Name = "UFVeicCadTranspComboBox"
        Me.UFVeicCadTranspComboBox.Size = New System.Drawing.Size(71, 23)
        Me.UFVeicCadTranspComboBox.TabIndex = 82
        '
        'RNTCVeicCadTranspTextBox
        '
        Me.RNTCVeicCadTranspTextBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.RNTCVeicCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "RNTCVeicCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RNTCVeicCadTranspTextBox.Location = New System.Drawing.Point(654, 81)
        Me.RNTCVeicCadTranspTextBox.Name = "RNTCVeicCadTranspTextBox"
        Me.RNTCVeicCadTranspTextBox.Size = New System.Drawing.Size(121, 23)
        Me.RNTCVeicCadTranspTextBox.TabIndex = 84
        '
        'QVolumesVolCadTranspTextBox
        '
        Me.QVolumesVolCadTranspTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.QVolumesVolCadTranspTextBox.DataBindings.Add("Text", Me.Transportadora_NFeBindingSource, "qVolumesVolCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.QVolumesVolCadTranspTextBox.Location = New System.Drawing.Point(10, 125)
        Me.QVolumesVolCadTranspTextBox.Name = "QVolumesVolCadTranspTextBox"
        Me.QVolumesVolCadTranspTextBox.Size = New System.Drawing.Size(121, 23)
        Me.QVolumesVolCadTranspTextBox.TabIndex = 86
        '
        'EspecieVolCadTranspComboBox
        '
        Me.EspecieVolCadTranspComboBox.BackColor = System.Drawing.Color.AliceBlue
        Me.EspecieVolCadTranspComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "EspecieVolCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EspecieVolCadTranspComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EspecieVolCadTranspComboBox.FormattingEnabled = True
        Me.EspecieVolCadTranspComboBox.Location = New System.Drawing.Point(140, 125)
        Me.EspecieVolCadTranspComboBox.Name = "EspecieVolCadTranspComboBox"
        Me.EspecieVolCadTranspComboBox.Size = New System.Drawing.Size(121, 23)
        Me.EspecieVolCadTranspComboBox.TabIndex = 88
        '
        'MarcaVolCadTranspComboBox
        '
        Me.MarcaVolCadTranspComboBox.BackColor = System.Drawing.Color.AliceBlue
        Me.MarcaVolCadTranspComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "MarcaVolCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MarcaVolCadTranspComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MarcaVolCadTranspComboBox.FormattingEnabled = True
        Me.MarcaVolCadTranspComboBox.Location = New System.Drawing.Point(267, 125)
        Me.MarcaVolCadTranspComboBox.Name = "MarcaVolCadTranspComboBox"
        Me.MarcaVolCadTranspComboBox.Size = New System.Drawing.Size(251, 23)
        Me.MarcaVolCadTranspComboBox.TabIndex = 90
        '
        'NVolumesCadTranspTextBox
        '
        Me.NVolumesCadTranspTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.NVolumesCadTranspTextBox.DataBindings.Add("Text", Me.Transportadora_NFeBindingSource, "nVolumesCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NVolumesCadTranspTextBox.Location = New System.Drawing.Point(524, 125)
        Me.NVolumesCadTranspTextBox.Name = "NVolumesCadTranspTextBox"
        Me.NVolumesCadTranspTextBox.Size = New System.Drawing.Size(121, 23)
        Me.NVolumesCadTranspTextBox.TabIndex = 92
        '
        'PesoLiqCadTranspTextBox
        '
        Me.PesoLiqCadTranspTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.PesoLiqCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "PesoLiqCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PesoLiqCadTranspTextBox.Location = New System.Drawing.Point(654, 125)
        Me.PesoLiqCadTranspTextBox.Name = "PesoLiqCadTranspTextBox"
        Me.PesoLiqCadTranspTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PesoLiqCadTranspTextBox.TabIndex = 94
        '
        'PesoBrutoCadTranspTextBox
        '
        Me.PesoBrutoCadTranspTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.PesoBrutoCadTranspTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transportadora_NFeBindingSource, "PesoBrutoCadTransp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PesoBrutoCadTranspTextBox.Location = New System.Drawing.Point(10, 169)
        Me.PesoBrutoCadTranspTextBox.Name = "PesoBrutoCadTranspTextBox"
        Me.PesoBrutoCadTranspTextBox.Size = New System.Drawing.Size(121, 23)
        Me.PesoBrutoCadTranspTextBox.TabIndex = 96
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CNPJCadTranspMaskedTextBox)
        Me.GroupBox1.Controls.Add(IECadTranspLabel)
        Me.GroupBox1.Controls.Add(ControleCadTranspLabel)
        Me.GroupBox1.Controls.Add(Me.PesoBrutoCadTranspTextBox)
        Me.GroupBox1.Controls.Add(Me.ControleCadTranspTextBox)
        Me.GroupBox1.Controls.Add(PesoBrutoCadTranspLabel)
        Me.GroupBox1.Controls.Add(CNPJCadTranspLabel)
        Me.GroupBox1.Controls.Add(Me.PesoLiqCadTranspTextBox)
        Me.GroupBox1.Controls.Add(PesoLiqCadTranspLabel)
        Me.GroupBox1.Controls.Add(NomeCadTranspLabel)
        Me.GroupBox1.Controls.Add(Me.NVolumesCadTranspTextBox)
        Me.GroupBox1.Controls.Add(Me.NomeCadTranspTextBox)
        Me.GroupBox1.Controls.Add(NVolumesCadTranspLabel)
        Me.GroupBox1.Controls.Add(Me.MarcaVolCadTranspComboBox)
        Me.GroupBox1.Controls.Add(Me.IECadTranspMaskedTextBox)
        Me.GroupBox1.Controls.Add(MarcaVolCadTranspLabel)
        Me.GroupBox1.Controls.Add(EnderecoCadTranspLabel)
        Me.GroupBox1.Controls.Add(Me.EspecieVolCadTranspComboBox)
        Me.GroupBox1.Controls.Add(Me.EnderecoCadTranspTextBox)
        Me.GroupBox1.Controls.Add(EspecieVolCadTranspLabel)
        Me.GroupBox1.Controls.Add(MunicipioCadTranspLabel)
        Me.GroupBox1.Controls.Add(Me.QVolumesVolCadTranspTextBox)
        Me.GroupBox1.Controls.Add(Me.MunicipioCadTranspTextBox)
        Me.GroupBox1.Controls.Add(QVolumesVolCadTranspLabel)
        Me.GroupBox1.Controls.Add(UFCadTranspLabel)
        Me.GroupBox1.Controls.Add(Me.RNTCVeicCadTranspTextBox)
        Me.GroupBox1.Controls.Add(Me.UFCadTranspComboBox)
        Me.GroupBox1.Controls.Add(RNTCVeicCadTranspLabel)
        Me.GroupBox1.Controls.Add(PlacaVeicCadTranspLabel)
        Me.GroupBox1.Controls.Add(Me.UFVeicCadTranspComboBox)
        Me.GroupBox1.Controls.Add(Me.PlacaVeicCadTranspTextBox)
        Me.GroupBox1.Controls.Add(UFVeicCadTranspLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 153)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(788, 208)
        Me.GroupBox1.TabIndex = 97
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Transportadora"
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
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(714, 367)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(85, 78)
        Me.Panel1.TabIndex = 98
        '
        'FrmTransportadora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(811, 470)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.BtnLocalizar)
        Me.Controls.Add(Me.BtnExcluir)
        Me.Controls.Add(Me.BtnGravar)
        Me.Controls.Add(Me.BtnNovo)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "FrmTransportadora"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmTransportadora"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Transportadora_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BtnSair As System.Windows.Forms.Button
    Friend WithEvents BtnLocalizar As System.Windows.Forms.Button
    Friend WithEvents BtnExcluir As System.Windows.Forms.Button
    Friend WithEvents BtnGravar As System.Windows.Forms.Button
    Friend WithEvents BtnNovo As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents Transportadora_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Transportadora_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Transportadora_NFeTableAdapter
    Friend WithEvents TableAdapterManager As BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ControleCadTranspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CNPJCadTranspMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents NomeCadTranspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IECadTranspMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EnderecoCadTranspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MunicipioCadTranspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UFCadTranspComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PlacaVeicCadTranspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UFVeicCadTranspComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RNTCVeicCadTranspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QVolumesVolCadTranspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EspecieVolCadTranspComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MarcaVolCadTranspComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NVolumesCadTranspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PesoLiqCadTranspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PesoBrutoCadTranspTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
