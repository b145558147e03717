<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDestinatarios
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
        Dim CNPJCadDestLabel As System.Windows.Forms.Label
        Dim NomeCadDestLabel As System.Windows.Forms.Label
        Dim LogradouroCadDestLabel As System.Windows.Forms.Label
        Dim ComplementoCadDestLabel As System.Windows.Forms.Label
        Dim BairroCadDestLabel As System.Windows.Forms.Label
        Dim CodMunCadDestLabel As System.Windows.Forms.Label
        Dim MunicipioCadDestLabel As System.Windows.Forms.Label
        Dim UFCadDestLabel As System.Windows.Forms.Label
        Dim CepCadDestLabel As System.Windows.Forms.Label
        Dim CodPaisCadDestLabel As System.Windows.Forms.Label
        Dim NomePaisCadDestLabel As System.Windows.Forms.Label
        Dim FoneCadDestLabel As System.Windows.Forms.Label
        Dim IndInscricaoEstadualCadDestLabel As System.Windows.Forms.Label
        Dim InscricaoEstadualSFCadDestLabel As System.Windows.Forms.Label
        Dim EmailCadDestLabel As System.Windows.Forms.Label
        Dim ControleCadDestLabel As System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CNPJCadDestMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Destinatario_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.NomeCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.LogradouroCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.ComplementoCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.BairroCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.CodMunCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.MunicipioCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.UFCadDestComboBox = New System.Windows.Forms.ComboBox()
        Me.CepCadDestMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.CodPaisCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.NomePaisCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.FoneCadDestMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.IndInscricaoEstadualCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.InscricaoEstadualSFCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.EmailCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.ControleCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BtnSair = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnLocalizar = New System.Windows.Forms.Button()
        Me.BtnExcluir = New System.Windows.Forms.Button()
        Me.BtnGravar = New System.Windows.Forms.Button()
        Me.BtnNovo = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Destinatario_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Destinatario_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.LabelNomeDest = New System.Windows.Forms.Label()
        CNPJCadDestLabel = New System.Windows.Forms.Label()
        NomeCadDestLabel = New System.Windows.Forms.Label()
        LogradouroCadDestLabel = New System.Windows.Forms.Label()
        ComplementoCadDestLabel = New System.Windows.Forms.Label()
        BairroCadDestLabel = New System.Windows.Forms.Label()
        CodMunCadDestLabel = New System.Windows.Forms.Label()
        MunicipioCadDestLabel = New System.Windows.Forms.Label()
        UFCadDestLabel = New System.Windows.Forms.Label()
        CepCadDestLabel = New System.Windows.Forms.Label()
        CodPaisCadDestLabel = New System.Windows.Forms.Label()
        NomePaisCadDestLabel = New System.Windows.Forms.Label()
        FoneCadDestLabel = New System.Windows.Forms.Label()
        IndInscricaoEstadualCadDestLabel = New System.Windows.Forms.Label()
        InscricaoEstadualSFCadDestLabel = New System.Windows.Forms.Label()
        EmailCadDestLabel = New System.Windows.Forms.Label()
        ControleCadDestLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Destinatario_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CNPJCadDestLabel
        '
        CNPJCadDestLabel.AutoSize = True
        CNPJCadDestLabel.Location = New System.Drawing.Point(6, 28)
        CNPJCadDestLabel.Name = "CNPJCadDestLabel"
        CNPJCadDestLabel.Size = New System.Drawing.Size(41, 15)
        CNPJCadDestLabel.TabIndex = 0
        CNPJCadDestLabel.Text = "CNPJ :"
        '
        'NomeCadDestLabel
        '
        NomeCadDestLabel.AutoSize = True
        NomeCadDestLabel.Location = New System.Drawing.Point(190, 28)
        NomeCadDestLabel.Name = "NomeCadDestLabel"
        NomeCadDestLabel.Size = New System.Drawing.Size(49, 15)
        NomeCadDestLabel.TabIndex = 2
        NomeCadDestLabel.Text = "Nome  :"
        '
        'LogradouroCadDestLabel
        '
        LogradouroCadDestLabel.AutoSize = True
        LogradouroCadDestLabel.Location = New System.Drawing.Point(6, 72)
        LogradouroCadDestLabel.Name = "LogradouroCadDestLabel"
        LogradouroCadDestLabel.Size = New System.Drawing.Size(78, 15)
        LogradouroCadDestLabel.TabIndex = 4
        LogradouroCadDestLabel.Text = "Logradouro  :"
        '
        'ComplementoCadDestLabel
        '
        ComplementoCadDestLabel.AutoSize = True
        ComplementoCadDestLabel.Location = New System.Drawing.Point(6, 115)
        ComplementoCadDestLabel.Name = "ComplementoCadDestLabel"
        ComplementoCadDestLabel.Size = New System.Drawing.Size(92, 15)
        ComplementoCadDestLabel.TabIndex = 6
        ComplementoCadDestLabel.Text = "Complemento  :"
        '
        'BairroCadDestLabel
        '
        BairroCadDestLabel.AutoSize = True
        BairroCadDestLabel.Location = New System.Drawing.Point(6, 158)
        BairroCadDestLabel.Name = "BairroCadDestLabel"
        BairroCadDestLabel.Size = New System.Drawing.Size(47, 15)
        BairroCadDestLabel.TabIndex = 8
        BairroCadDestLabel.Text = "Bairro  :"
        '
        'CodMunCadDestLabel
        '
        CodMunCadDestLabel.AutoSize = True
        CodMunCadDestLabel.Location = New System.Drawing.Point(136, 158)
        CodMunCadDestLabel.Name = "CodMunCadDestLabel"
        CodMunCadDestLabel.Size = New System.Drawing.Size(65, 15)
        CodMunCadDestLabel.TabIndex = 10
        CodMunCadDestLabel.Text = "Cod Mun  :"
        '
        'MunicipioCadDestLabel
        '
        MunicipioCadDestLabel.AutoSize = True
        MunicipioCadDestLabel.Location = New System.Drawing.Point(204, 158)
        MunicipioCadDestLabel.Name = "MunicipioCadDestLabel"
        MunicipioCadDestLabel.Size = New System.Drawing.Size(70, 15)
        MunicipioCadDestLabel.TabIndex = 12
        MunicipioCadDestLabel.Text = "Municipio  :"
        '
        'UFCadDestLabel
        '
        UFCadDestLabel.AutoSize = True
        UFCadDestLabel.Location = New System.Drawing.Point(334, 158)
        UFCadDestLabel.Name = "UFCadDestLabel"
        UFCadDestLabel.Size = New System.Drawing.Size(27, 15)
        UFCadDestLabel.TabIndex = 14
        UFCadDestLabel.Text = "UF :"
        '
        'CepCadDestLabel
        '
        CepCadDestLabel.AutoSize = True
        CepCadDestLabel.Location = New System.Drawing.Point(397, 158)
        CepCadDestLabel.Name = "CepCadDestLabel"
        CepCadDestLabel.Size = New System.Drawing.Size(36, 15)
        CepCadDestLabel.TabIndex = 16
        CepCadDestLabel.Text = "Cep  :"
        '
        'CodPaisCadDestLabel
        '
        CodPaisCadDestLabel.AutoSize = True
        CodPaisCadDestLabel.Location = New System.Drawing.Point(524, 158)
        CodPaisCadDestLabel.Name = "CodPaisCadDestLabel"
        CodPaisCadDestLabel.Size = New System.Drawing.Size(61, 15)
        CodPaisCadDestLabel.TabIndex = 18
        CodPaisCadDestLabel.Text = "Cod Pais  :"
        '
        'NomePaisCadDestLabel
        '
        NomePaisCadDestLabel.AutoSize = True
        NomePaisCadDestLabel.Location = New System.Drawing.Point(588, 158)
        NomePaisCadDestLabel.Name = "NomePaisCadDestLabel"
        NomePaisCadDestLabel.Size = New System.Drawing.Size(73, 15)
        NomePaisCadDestLabel.TabIndex = 20
        NomePaisCadDestLabel.Text = "Nome Pais  :"
        '
        'FoneCadDestLabel
        '
        FoneCadDestLabel.AutoSize = True
        FoneCadDestLabel.Location = New System.Drawing.Point(718, 158)
        FoneCadDestLabel.Name = "FoneCadDestLabel"
        FoneCadDestLabel.Size = New System.Drawing.Size(42, 15)
        FoneCadDestLabel.TabIndex = 22
        FoneCadDestLabel.Text = "Fone  :"
        '
        'IndInscricaoEstadualCadDestLabel
        '
        IndInscricaoEstadualCadDestLabel.AutoSize = True
        IndInscricaoEstadualCadDestLabel.Location = New System.Drawing.Point(6, 202)
        IndInscricaoEstadualCadDestLabel.Name = "IndInscricaoEstadualCadDestLabel"
        IndInscricaoEstadualCadDestLabel.Size = New System.Drawing.Size(110, 15)
        IndInscricaoEstadualCadDestLabel.TabIndex = 24
        IndInscricaoEstadualCadDestLabel.Text = "Inscrição Estadual  :"
        '
        'InscricaoEstadualSFCadDestLabel
        '
        InscricaoEstadualSFCadDestLabel.AutoSize = True
        InscricaoEstadualSFCadDestLabel.Location = New System.Drawing.Point(136, 202)
        InscricaoEstadualSFCadDestLabel.Name = "InscricaoEstadualSFCadDestLabel"
        InscricaoEstadualSFCadDestLabel.Size = New System.Drawing.Size(123, 15)
        InscricaoEstadualSFCadDestLabel.TabIndex = 26
        InscricaoEstadualSFCadDestLabel.Text = "Inscricao Estadual SF :"
        '
        'EmailCadDestLabel
        '
        EmailCadDestLabel.AutoSize = True
        EmailCadDestLabel.Location = New System.Drawing.Point(266, 202)
        EmailCadDestLabel.Name = "EmailCadDestLabel"
        EmailCadDestLabel.Size = New System.Drawing.Size(45, 15)
        EmailCadDestLabel.TabIndex = 28
        EmailCadDestLabel.Text = "Email  :"
        '
        'ControleCadDestLabel
        '
        ControleCadDestLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ControleCadDestLabel.AutoSize = True
        ControleCadDestLabel.Location = New System.Drawing.Point(718, 90)
        ControleCadDestLabel.Name = "ControleCadDestLabel"
        ControleCadDestLabel.Size = New System.Drawing.Size(61, 15)
        ControleCadDestLabel.TabIndex = 30
        ControleCadDestLabel.Text = "Controle  :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(CNPJCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.CNPJCadDestMaskedTextBox)
        Me.GroupBox1.Controls.Add(NomeCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.NomeCadDestTextBox)
        Me.GroupBox1.Controls.Add(LogradouroCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.LogradouroCadDestTextBox)
        Me.GroupBox1.Controls.Add(ComplementoCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.ComplementoCadDestTextBox)
        Me.GroupBox1.Controls.Add(BairroCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.BairroCadDestTextBox)
        Me.GroupBox1.Controls.Add(CodMunCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.CodMunCadDestTextBox)
        Me.GroupBox1.Controls.Add(MunicipioCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.MunicipioCadDestTextBox)
        Me.GroupBox1.Controls.Add(UFCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.UFCadDestComboBox)
        Me.GroupBox1.Controls.Add(CepCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.CepCadDestMaskedTextBox)
        Me.GroupBox1.Controls.Add(CodPaisCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.CodPaisCadDestTextBox)
        Me.GroupBox1.Controls.Add(NomePaisCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.NomePaisCadDestTextBox)
        Me.GroupBox1.Controls.Add(FoneCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.FoneCadDestMaskedTextBox)
        Me.GroupBox1.Controls.Add(IndInscricaoEstadualCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.IndInscricaoEstadualCadDestTextBox)
        Me.GroupBox1.Controls.Add(InscricaoEstadualSFCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.InscricaoEstadualSFCadDestTextBox)
        Me.GroupBox1.Controls.Add(EmailCadDestLabel)
        Me.GroupBox1.Controls.Add(Me.EmailCadDestTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 171)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(830, 250)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Destinatário"
        '
        'CNPJCadDestMaskedTextBox
        '
        Me.CNPJCadDestMaskedTextBox.BackColor = System.Drawing.Color.Gold
        Me.CNPJCadDestMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "CNPJCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CNPJCadDestMaskedTextBox.Location = New System.Drawing.Point(9, 46)
        Me.CNPJCadDestMaskedTextBox.Name = "CNPJCadDestMaskedTextBox"
        Me.CNPJCadDestMaskedTextBox.Size = New System.Drawing.Size(177, 23)
        Me.CNPJCadDestMaskedTextBox.TabIndex = 1
        '
        'Destinatario_NFeBindingSource
        '
        Me.Destinatario_NFeBindingSource.DataMember = "Destinatario_NFe"
        Me.Destinatario_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NomeCadDestTextBox
        '
        Me.NomeCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.NomeCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "NomeCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NomeCadDestTextBox.Location = New System.Drawing.Point(193, 46)
        Me.NomeCadDestTextBox.Name = "NomeCadDestTextBox"
        Me.NomeCadDestTextBox.Size = New System.Drawing.Size(631, 23)
        Me.NomeCadDestTextBox.TabIndex = 3
        '
        'LogradouroCadDestTextBox
        '
        Me.LogradouroCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.LogradouroCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "LogradouroCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LogradouroCadDestTextBox.Location = New System.Drawing.Point(9, 90)
        Me.LogradouroCadDestTextBox.Name = "LogradouroCadDestTextBox"
        Me.LogradouroCadDestTextBox.Size = New System.Drawing.Size(815, 23)
        Me.LogradouroCadDestTextBox.TabIndex = 5
        '
        'ComplementoCadDestTextBox
        '
        Me.ComplementoCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "ComplementoCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComplementoCadDestTextBox.Location = New System.Drawing.Point(9, 132)
        Me.ComplementoCadDestTextBox.Name = "ComplementoCadDestTextBox"
        Me.ComplementoCadDestTextBox.Size = New System.Drawing.Size(815, 23)
        Me.ComplementoCadDestTextBox.TabIndex = 7
        '
        'BairroCadDestTextBox
        '
        Me.BairroCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.BairroCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "BairroCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BairroCadDestTextBox.Location = New System.Drawing.Point(9, 176)
        Me.BairroCadDestTextBox.Name = "BairroCadDestTextBox"
        Me.BairroCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.BairroCadDestTextBox.TabIndex = 9
        '
        'CodMunCadDestTextBox
        '
        Me.CodMunCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.CodMunCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "CodMunCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CodMunCadDestTextBox.Location = New System.Drawing.Point(139, 176)
        Me.CodMunCadDestTextBox.Name = "CodMunCadDestTextBox"
        Me.CodMunCadDestTextBox.Size = New System.Drawing.Size(62, 23)
        Me.CodMunCadDestTextBox.TabIndex = 11
        '
        'MunicipioCadDestTextBox
        '
        Me.MunicipioCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.MunicipioCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "MunicipioCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MunicipioCadDestTextBox.Location = New System.Drawing.Point(207, 176)
        Me.MunicipioCadDestTextBox.Name = "MunicipioCadDestTextBox"
        Me.MunicipioCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.MunicipioCadDestTextBox.TabIndex = 13
        '
        'UFCadDestComboBox
        '
        Me.UFCadDestComboBox.BackColor = System.Drawing.Color.Gold
        Me.UFCadDestComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "UFCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UFCadDestComboBox.FormattingEnabled = True
        Me.UFCadDestComboBox.Location = New System.Drawing.Point(337, 176)
        Me.UFCadDestComboBox.Name = "UFCadDestComboBox"
        Me.UFCadDestComboBox.Size = New System.Drawing.Size(54, 23)
        Me.UFCadDestComboBox.TabIndex = 15
        '
        'CepCadDestMaskedTextBox
        '
        Me.CepCadDestMaskedTextBox.BackColor = System.Drawing.Color.Gold
        Me.CepCadDestMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "CepCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CepCadDestMaskedTextBox.Location = New System.Drawing.Point(400, 176)
        Me.CepCadDestMaskedTextBox.Name = "CepCadDestMaskedTextBox"
        Me.CepCadDestMaskedTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CepCadDestMaskedTextBox.TabIndex = 17
        '
        'CodPaisCadDestTextBox
        '
        Me.CodPaisCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.CodPaisCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "CodPaisCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CodPaisCadDestTextBox.Location = New System.Drawing.Point(527, 176)
        Me.CodPaisCadDestTextBox.Name = "CodPaisCadDestTextBox"
        Me.CodPaisCadDestTextBox.Size = New System.Drawing.Size(58, 23)
        Me.CodPaisCadDestTextBox.TabIndex = 19
        '
        'NomePaisCadDestTextBox
        '
        Me.NomePaisCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "NomePaisCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NomePaisCadDestTextBox.Location = New System.Drawing.Point(591, 176)
        Me.NomePaisCadDestTextBox.Name = "NomePaisCadDestTextBox"
        Me.NomePaisCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.NomePaisCadDestTextBox.TabIndex = 21
        '
        'FoneCadDestMaskedTextBox
        '
        Me.FoneCadDestMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "FoneCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FoneCadDestMaskedTextBox.Location = New System.Drawing.Point(721, 176)
        Me.FoneCadDestMaskedTextBox.Name = "FoneCadDestMaskedTextBox"
        Me.FoneCadDestMaskedTextBox.Size = New System.Drawing.Size(103, 23)
        Me.FoneCadDestMaskedTextBox.TabIndex = 23
        '
        'IndInscricaoEstadualCadDestTextBox
        '
        Me.IndInscricaoEstadualCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.IndInscricaoEstadualCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "IndInscricaoEstadualCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IndInscricaoEstadualCadDestTextBox.Location = New System.Drawing.Point(9, 220)
        Me.IndInscricaoEstadualCadDestTextBox.Name = "IndInscricaoEstadualCadDestTextBox"
        Me.IndInscricaoEstadualCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.IndInscricaoEstadualCadDestTextBox.TabIndex = 25
        '
        'InscricaoEstadualSFCadDestTextBox
        '
        Me.InscricaoEstadualSFCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "InscricaoEstadualSFCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.InscricaoEstadualSFCadDestTextBox.Location = New System.Drawing.Point(139, 220)
        Me.InscricaoEstadualSFCadDestTextBox.Name = "InscricaoEstadualSFCadDestTextBox"
        Me.InscricaoEstadualSFCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.InscricaoEstadualSFCadDestTextBox.TabIndex = 27
        '
        'EmailCadDestTextBox
        '
        Me.EmailCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "EmailCadDest", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EmailCadDestTextBox.Location = New System.Drawing.Point(270, 220)
        Me.EmailCadDestTextBox.Name = "EmailCadDestTextBox"
        Me.EmailCadDestTextBox.Size = New System.Drawing.Size(554, 23)
        Me.EmailCadDestTextBox.TabIndex = 29
        '
        'ControleCadDestTextBox
        '
        Me.ControleCadDestTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ControleCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "ControleCadDest", True))
        Me.ControleCadDestTextBox.Enabled = False
        Me.ControleCadDestTextBox.Location = New System.Drawing.Point(721, 108)
        Me.ControleCadDestTextBox.Name = "ControleCadDestTextBox"
        Me.ControleCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.ControleCadDestTextBox.TabIndex = 31
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.RoyalBlue
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 511)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(854, 22)
        Me.StatusStrip1.TabIndex = 56
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BtnSair
        '
        Me.BtnSair.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnSair.ForeColor = System.Drawing.Color.White
        Me.BtnSair.Location = New System.Drawing.Point(567, 94)
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.Size = New System.Drawing.Size(119, 36)
        Me.BtnSair.TabIndex = 54
        Me.BtnSair.Text = "&Sair"
        Me.BtnSair.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(854, 61)
        Me.Panel4.TabIndex = 53
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(318, 40)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "&Cadastro de Destinatário"
        '
        'BtnLocalizar
        '
        Me.BtnLocalizar.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnLocalizar.ForeColor = System.Drawing.Color.White
        Me.BtnLocalizar.Location = New System.Drawing.Point(428, 94)
        Me.BtnLocalizar.Name = "BtnLocalizar"
        Me.BtnLocalizar.Size = New System.Drawing.Size(132, 36)
        Me.BtnLocalizar.TabIndex = 52
        Me.BtnLocalizar.Text = "&Localizar"
        Me.BtnLocalizar.UseVisualStyleBackColor = False
        '
        'BtnExcluir
        '
        Me.BtnExcluir.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnExcluir.ForeColor = System.Drawing.Color.White
        Me.BtnExcluir.Location = New System.Drawing.Point(289, 94)
        Me.BtnExcluir.Name = "BtnExcluir"
        Me.BtnExcluir.Size = New System.Drawing.Size(132, 36)
        Me.BtnExcluir.TabIndex = 51
        Me.BtnExcluir.Text = "&Excluir"
        Me.BtnExcluir.UseVisualStyleBackColor = False
        '
        'BtnGravar
        '
        Me.BtnGravar.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnGravar.ForeColor = System.Drawing.Color.White
        Me.BtnGravar.Location = New System.Drawing.Point(149, 95)
        Me.BtnGravar.Name = "BtnGravar"
        Me.BtnGravar.Size = New System.Drawing.Size(132, 36)
        Me.BtnGravar.TabIndex = 50
        Me.BtnGravar.Text = "&Gravar"
        Me.BtnGravar.UseVisualStyleBackColor = False
        '
        'BtnNovo
        '
        Me.BtnNovo.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnNovo.ForeColor = System.Drawing.Color.White
        Me.BtnNovo.Location = New System.Drawing.Point(11, 94)
        Me.BtnNovo.Name = "BtnNovo"
        Me.BtnNovo.Size = New System.Drawing.Size(132, 36)
        Me.BtnNovo.TabIndex = 49
        Me.BtnNovo.Text = "&Novo"
        Me.BtnNovo.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.RoyalBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(854, 24)
        Me.MenuStrip1.TabIndex = 48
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
        'Destinatario_NFeTableAdapter
        '
        Me.Destinatario_NFeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Cabecalho_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CadastroItens_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CCe_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CFOP_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CST_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Destinatario_NFeTableAdapter = Me.Destinatario_NFeTableAdapter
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
        'LabelNomeDest
        '
        Me.LabelNomeDest.AutoSize = True
        Me.LabelNomeDest.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNomeDest.ForeColor = System.Drawing.Color.Purple
        Me.LabelNomeDest.Location = New System.Drawing.Point(9, 135)
        Me.LabelNomeDest.Name = "LabelNomeDest"
        Me.LabelNomeDest.Size = New System.Drawing.Size(194, 30)
        Me.LabelNomeDest.TabIndex = 57
        Me.LabelNomeDest.Text = "Nome Destinatario"
        '
        'FrmDestinatarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(854, 533)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelNomeDest)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.BtnLocalizar)
        Me.Controls.Add(Me.BtnExcluir)
        Me.Controls.Add(Me.BtnGravar)
        Me.Controls.Add(Me.BtnNovo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ControleCadDestTextBox)
        Me.Controls.Add(ControleCadDestLabel)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "FrmDestinatarios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmDestinatarios"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Destinatario_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents Destinatario_NFeBindingSource As BindingSource
    Friend WithEvents Destinatario_NFeTableAdapter As DadosNFeDataSetTableAdapters.Destinatario_NFeTableAdapter
    Friend WithEvents TableAdapterManager As DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CNPJCadDestMaskedTextBox As MaskedTextBox
    Friend WithEvents NomeCadDestTextBox As TextBox
    Friend WithEvents LogradouroCadDestTextBox As TextBox
    Friend WithEvents ComplementoCadDestTextBox As TextBox
    Friend WithEvents BairroCadDestTextBox As TextBox
    Friend WithEvents CodMunCadDestTextBox As TextBox
    Friend WithEvents MunicipioCadDestTextBox As TextBox
    Friend WithEvents UFCadDestComboBox As ComboBox
    Friend WithEvents CepCadDestMaskedTextBox As MaskedTextBox
    Friend WithEvents CodPaisCadDestTextBox As TextBox
    Friend WithEvents NomePaisCadDestTextBox As TextBox
    Friend WithEvents FoneCadDestMaskedTextBox As MaskedTextBox
    Friend WithEvents IndInscricaoEstadualCadDestTextBox As TextBox
    Friend WithEvents InscricaoEstadualSFCadDestTextBox As TextBox
    Friend WithEvents EmailCadDestTextBox As TextBox
    Friend WithEvents ControleCadDestTextBox As TextBox
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents BtnSair As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnLocalizar As Button
    Friend WithEvents BtnExcluir As Button
    Friend WithEvents BtnGravar As Button
    Friend WithEvents BtnNovo As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelNomeDest As Label
End Class
