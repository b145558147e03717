<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConsultaDestinatarios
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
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
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxPesquisa = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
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
        Me.Destinatario_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Destinatario_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.Destinatario_NFeDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Destinatario_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Destinatario_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CNPJCadDestLabel
        '
        CNPJCadDestLabel.AutoSize = True
        CNPJCadDestLabel.Location = New System.Drawing.Point(16, 27)
        CNPJCadDestLabel.Name = "CNPJCadDestLabel"
        CNPJCadDestLabel.Size = New System.Drawing.Size(85, 15)
        CNPJCadDestLabel.TabIndex = 0
        CNPJCadDestLabel.Text = "CNPJCad Dest:"
        '
        'NomeCadDestLabel
        '
        NomeCadDestLabel.AutoSize = True
        NomeCadDestLabel.Location = New System.Drawing.Point(16, 56)
        NomeCadDestLabel.Name = "NomeCadDestLabel"
        NomeCadDestLabel.Size = New System.Drawing.Size(93, 15)
        NomeCadDestLabel.TabIndex = 2
        NomeCadDestLabel.Text = "Nome Cad Dest:"
        '
        'LogradouroCadDestLabel
        '
        LogradouroCadDestLabel.AutoSize = True
        LogradouroCadDestLabel.Location = New System.Drawing.Point(16, 85)
        LogradouroCadDestLabel.Name = "LogradouroCadDestLabel"
        LogradouroCadDestLabel.Size = New System.Drawing.Size(122, 15)
        LogradouroCadDestLabel.TabIndex = 4
        LogradouroCadDestLabel.Text = "Logradouro Cad Dest:"
        '
        'ComplementoCadDestLabel
        '
        ComplementoCadDestLabel.AutoSize = True
        ComplementoCadDestLabel.Location = New System.Drawing.Point(16, 114)
        ComplementoCadDestLabel.Name = "ComplementoCadDestLabel"
        ComplementoCadDestLabel.Size = New System.Drawing.Size(136, 15)
        ComplementoCadDestLabel.TabIndex = 6
        ComplementoCadDestLabel.Text = "Complemento Cad Dest:"
        '
        'BairroCadDestLabel
        '
        BairroCadDestLabel.AutoSize = True
        BairroCadDestLabel.Location = New System.Drawing.Point(16, 143)
        BairroCadDestLabel.Name = "BairroCadDestLabel"
        BairroCadDestLabel.Size = New System.Drawing.Size(91, 15)
        BairroCadDestLabel.TabIndex = 8
        BairroCadDestLabel.Text = "Bairro Cad Dest:"
        '
        'CodMunCadDestLabel
        '
        CodMunCadDestLabel.AutoSize = True
        CodMunCadDestLabel.Location = New System.Drawing.Point(16, 172)
        CodMunCadDestLabel.Name = "CodMunCadDestLabel"
        CodMunCadDestLabel.Size = New System.Drawing.Size(109, 15)
        CodMunCadDestLabel.TabIndex = 10
        CodMunCadDestLabel.Text = "Cod Mun Cad Dest:"
        '
        'MunicipioCadDestLabel
        '
        MunicipioCadDestLabel.AutoSize = True
        MunicipioCadDestLabel.Location = New System.Drawing.Point(16, 201)
        MunicipioCadDestLabel.Name = "MunicipioCadDestLabel"
        MunicipioCadDestLabel.Size = New System.Drawing.Size(114, 15)
        MunicipioCadDestLabel.TabIndex = 12
        MunicipioCadDestLabel.Text = "Municipio Cad Dest:"
        '
        'UFCadDestLabel
        '
        UFCadDestLabel.AutoSize = True
        UFCadDestLabel.Location = New System.Drawing.Point(16, 230)
        UFCadDestLabel.Name = "UFCadDestLabel"
        UFCadDestLabel.Size = New System.Drawing.Size(71, 15)
        UFCadDestLabel.TabIndex = 14
        UFCadDestLabel.Text = "UFCad Dest:"
        '
        'CepCadDestLabel
        '
        CepCadDestLabel.AutoSize = True
        CepCadDestLabel.Location = New System.Drawing.Point(16, 259)
        CepCadDestLabel.Name = "CepCadDestLabel"
        CepCadDestLabel.Size = New System.Drawing.Size(80, 15)
        CepCadDestLabel.TabIndex = 16
        CepCadDestLabel.Text = "Cep Cad Dest:"
        '
        'CodPaisCadDestLabel
        '
        CodPaisCadDestLabel.AutoSize = True
        CodPaisCadDestLabel.Location = New System.Drawing.Point(16, 288)
        CodPaisCadDestLabel.Name = "CodPaisCadDestLabel"
        CodPaisCadDestLabel.Size = New System.Drawing.Size(105, 15)
        CodPaisCadDestLabel.TabIndex = 18
        CodPaisCadDestLabel.Text = "Cod Pais Cad Dest:"
        '
        'NomePaisCadDestLabel
        '
        NomePaisCadDestLabel.AutoSize = True
        NomePaisCadDestLabel.Location = New System.Drawing.Point(16, 317)
        NomePaisCadDestLabel.Name = "NomePaisCadDestLabel"
        NomePaisCadDestLabel.Size = New System.Drawing.Size(117, 15)
        NomePaisCadDestLabel.TabIndex = 20
        NomePaisCadDestLabel.Text = "Nome Pais Cad Dest:"
        '
        'FoneCadDestLabel
        '
        FoneCadDestLabel.AutoSize = True
        FoneCadDestLabel.Location = New System.Drawing.Point(16, 346)
        FoneCadDestLabel.Name = "FoneCadDestLabel"
        FoneCadDestLabel.Size = New System.Drawing.Size(86, 15)
        FoneCadDestLabel.TabIndex = 22
        FoneCadDestLabel.Text = "Fone Cad Dest:"
        '
        'IndInscricaoEstadualCadDestLabel
        '
        IndInscricaoEstadualCadDestLabel.AutoSize = True
        IndInscricaoEstadualCadDestLabel.Location = New System.Drawing.Point(16, 375)
        IndInscricaoEstadualCadDestLabel.Name = "IndInscricaoEstadualCadDestLabel"
        IndInscricaoEstadualCadDestLabel.Size = New System.Drawing.Size(174, 15)
        IndInscricaoEstadualCadDestLabel.TabIndex = 24
        IndInscricaoEstadualCadDestLabel.Text = "Ind Inscricao Estadual Cad Dest:"
        '
        'InscricaoEstadualSFCadDestLabel
        '
        InscricaoEstadualSFCadDestLabel.AutoSize = True
        InscricaoEstadualSFCadDestLabel.Location = New System.Drawing.Point(16, 404)
        InscricaoEstadualSFCadDestLabel.Name = "InscricaoEstadualSFCadDestLabel"
        InscricaoEstadualSFCadDestLabel.Size = New System.Drawing.Size(167, 15)
        InscricaoEstadualSFCadDestLabel.TabIndex = 26
        InscricaoEstadualSFCadDestLabel.Text = "Inscricao Estadual SFCad Dest:"
        '
        'EmailCadDestLabel
        '
        EmailCadDestLabel.AutoSize = True
        EmailCadDestLabel.Location = New System.Drawing.Point(16, 433)
        EmailCadDestLabel.Name = "EmailCadDestLabel"
        EmailCadDestLabel.Size = New System.Drawing.Size(89, 15)
        EmailCadDestLabel.TabIndex = 28
        EmailCadDestLabel.Text = "Email Cad Dest:"
        '
        'ControleCadDestLabel
        '
        ControleCadDestLabel.AutoSize = True
        ControleCadDestLabel.Location = New System.Drawing.Point(16, 462)
        ControleCadDestLabel.Name = "ControleCadDestLabel"
        ControleCadDestLabel.Size = New System.Drawing.Size(105, 15)
        ControleCadDestLabel.TabIndex = 30
        ControleCadDestLabel.Text = "Controle Cad Dest:"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.RoyalBlue
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 555)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(921, 22)
        Me.StatusStrip1.TabIndex = 53
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(921, 70)
        Me.Panel4.TabIndex = 52
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(10, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(345, 40)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "&Consulta Destinatários NFe"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.RoyalBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(921, 24)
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
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 20)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "&Pesquisa"
        '
        'TextBoxPesquisa
        '
        Me.TextBoxPesquisa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPesquisa.Location = New System.Drawing.Point(5, 115)
        Me.TextBoxPesquisa.Name = "TextBoxPesquisa"
        Me.TextBoxPesquisa.Size = New System.Drawing.Size(842, 26)
        Me.TextBoxPesquisa.TabIndex = 49
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(CNPJCadDestLabel)
        Me.Panel1.Controls.Add(Me.CNPJCadDestMaskedTextBox)
        Me.Panel1.Controls.Add(NomeCadDestLabel)
        Me.Panel1.Controls.Add(Me.NomeCadDestTextBox)
        Me.Panel1.Controls.Add(LogradouroCadDestLabel)
        Me.Panel1.Controls.Add(Me.LogradouroCadDestTextBox)
        Me.Panel1.Controls.Add(ComplementoCadDestLabel)
        Me.Panel1.Controls.Add(Me.ComplementoCadDestTextBox)
        Me.Panel1.Controls.Add(BairroCadDestLabel)
        Me.Panel1.Controls.Add(Me.BairroCadDestTextBox)
        Me.Panel1.Controls.Add(CodMunCadDestLabel)
        Me.Panel1.Controls.Add(Me.CodMunCadDestTextBox)
        Me.Panel1.Controls.Add(MunicipioCadDestLabel)
        Me.Panel1.Controls.Add(Me.MunicipioCadDestTextBox)
        Me.Panel1.Controls.Add(UFCadDestLabel)
        Me.Panel1.Controls.Add(Me.UFCadDestComboBox)
        Me.Panel1.Controls.Add(CepCadDestLabel)
        Me.Panel1.Controls.Add(Me.CepCadDestMaskedTextBox)
        Me.Panel1.Controls.Add(CodPaisCadDestLabel)
        Me.Panel1.Controls.Add(Me.CodPaisCadDestTextBox)
        Me.Panel1.Controls.Add(NomePaisCadDestLabel)
        Me.Panel1.Controls.Add(Me.NomePaisCadDestTextBox)
        Me.Panel1.Controls.Add(FoneCadDestLabel)
        Me.Panel1.Controls.Add(Me.FoneCadDestMaskedTextBox)
        Me.Panel1.Controls.Add(IndInscricaoEstadualCadDestLabel)
        Me.Panel1.Controls.Add(Me.IndInscricaoEstadualCadDestTextBox)
        Me.Panel1.Controls.Add(InscricaoEstadualSFCadDestLabel)
        Me.Panel1.Controls.Add(Me.InscricaoEstadualSFCadDestTextBox)
        Me.Panel1.Controls.Add(EmailCadDestLabel)
        Me.Panel1.Controls.Add(Me.EmailCadDestTextBox)
        Me.Panel1.Controls.Add(ControleCadDestLabel)
        Me.Panel1.Controls.Add(Me.ControleCadDestTextBox)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(126, 233)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(210, 10)
        Me.Panel1.TabIndex = 54
        '
        'CNPJCadDestMaskedTextBox
        '
        Me.CNPJCadDestMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "CNPJCadDest", True))
        Me.CNPJCadDestMaskedTextBox.Location = New System.Drawing.Point(198, 24)
        Me.CNPJCadDestMaskedTextBox.Name = "CNPJCadDestMaskedTextBox"
        Me.CNPJCadDestMaskedTextBox.Size = New System.Drawing.Size(121, 23)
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
        Me.NomeCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "NomeCadDest", True))
        Me.NomeCadDestTextBox.Location = New System.Drawing.Point(198, 53)
        Me.NomeCadDestTextBox.Name = "NomeCadDestTextBox"
        Me.NomeCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.NomeCadDestTextBox.TabIndex = 3
        '
        'LogradouroCadDestTextBox
        '
        Me.LogradouroCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "LogradouroCadDest", True))
        Me.LogradouroCadDestTextBox.Location = New System.Drawing.Point(198, 82)
        Me.LogradouroCadDestTextBox.Name = "LogradouroCadDestTextBox"
        Me.LogradouroCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.LogradouroCadDestTextBox.TabIndex = 5
        '
        'ComplementoCadDestTextBox
        '
        Me.ComplementoCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "ComplementoCadDest", True))
        Me.ComplementoCadDestTextBox.Location = New System.Drawing.Point(198, 111)
        Me.ComplementoCadDestTextBox.Name = "ComplementoCadDestTextBox"
        Me.ComplementoCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.ComplementoCadDestTextBox.TabIndex = 7
        '
        'BairroCadDestTextBox
        '
        Me.BairroCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "BairroCadDest", True))
        Me.BairroCadDestTextBox.Location = New System.Drawing.Point(198, 140)
        Me.BairroCadDestTextBox.Name = "BairroCadDestTextBox"
        Me.BairroCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.BairroCadDestTextBox.TabIndex = 9
        '
        'CodMunCadDestTextBox
        '
        Me.CodMunCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "CodMunCadDest", True))
        Me.CodMunCadDestTextBox.Location = New System.Drawing.Point(198, 169)
        Me.CodMunCadDestTextBox.Name = "CodMunCadDestTextBox"
        Me.CodMunCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CodMunCadDestTextBox.TabIndex = 11
        '
        'MunicipioCadDestTextBox
        '
        Me.MunicipioCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "MunicipioCadDest", True))
        Me.MunicipioCadDestTextBox.Location = New System.Drawing.Point(198, 198)
        Me.MunicipioCadDestTextBox.Name = "MunicipioCadDestTextBox"
        Me.MunicipioCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.MunicipioCadDestTextBox.TabIndex = 13
        '
        'UFCadDestComboBox
        '
        Me.UFCadDestComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "UFCadDest", True))
        Me.UFCadDestComboBox.FormattingEnabled = True
        Me.UFCadDestComboBox.Location = New System.Drawing.Point(198, 227)
        Me.UFCadDestComboBox.Name = "UFCadDestComboBox"
        Me.UFCadDestComboBox.Size = New System.Drawing.Size(121, 23)
        Me.UFCadDestComboBox.TabIndex = 15
        '
        'CepCadDestMaskedTextBox
        '
        Me.CepCadDestMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "CepCadDest", True))
        Me.CepCadDestMaskedTextBox.Location = New System.Drawing.Point(198, 256)
        Me.CepCadDestMaskedTextBox.Name = "CepCadDestMaskedTextBox"
        Me.CepCadDestMaskedTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CepCadDestMaskedTextBox.TabIndex = 17
        '
        'CodPaisCadDestTextBox
        '
        Me.CodPaisCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "CodPaisCadDest", True))
        Me.CodPaisCadDestTextBox.Location = New System.Drawing.Point(198, 285)
        Me.CodPaisCadDestTextBox.Name = "CodPaisCadDestTextBox"
        Me.CodPaisCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.CodPaisCadDestTextBox.TabIndex = 19
        '
        'NomePaisCadDestTextBox
        '
        Me.NomePaisCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "NomePaisCadDest", True))
        Me.NomePaisCadDestTextBox.Location = New System.Drawing.Point(198, 314)
        Me.NomePaisCadDestTextBox.Name = "NomePaisCadDestTextBox"
        Me.NomePaisCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.NomePaisCadDestTextBox.TabIndex = 21
        '
        'FoneCadDestMaskedTextBox
        '
        Me.FoneCadDestMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "FoneCadDest", True))
        Me.FoneCadDestMaskedTextBox.Location = New System.Drawing.Point(198, 343)
        Me.FoneCadDestMaskedTextBox.Name = "FoneCadDestMaskedTextBox"
        Me.FoneCadDestMaskedTextBox.Size = New System.Drawing.Size(121, 23)
        Me.FoneCadDestMaskedTextBox.TabIndex = 23
        '
        'IndInscricaoEstadualCadDestTextBox
        '
        Me.IndInscricaoEstadualCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "IndInscricaoEstadualCadDest", True))
        Me.IndInscricaoEstadualCadDestTextBox.Location = New System.Drawing.Point(198, 372)
        Me.IndInscricaoEstadualCadDestTextBox.Name = "IndInscricaoEstadualCadDestTextBox"
        Me.IndInscricaoEstadualCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.IndInscricaoEstadualCadDestTextBox.TabIndex = 25
        '
        'InscricaoEstadualSFCadDestTextBox
        '
        Me.InscricaoEstadualSFCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "InscricaoEstadualSFCadDest", True))
        Me.InscricaoEstadualSFCadDestTextBox.Location = New System.Drawing.Point(198, 401)
        Me.InscricaoEstadualSFCadDestTextBox.Name = "InscricaoEstadualSFCadDestTextBox"
        Me.InscricaoEstadualSFCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.InscricaoEstadualSFCadDestTextBox.TabIndex = 27
        '
        'EmailCadDestTextBox
        '
        Me.EmailCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "EmailCadDest", True))
        Me.EmailCadDestTextBox.Location = New System.Drawing.Point(198, 430)
        Me.EmailCadDestTextBox.Name = "EmailCadDestTextBox"
        Me.EmailCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.EmailCadDestTextBox.TabIndex = 29
        '
        'ControleCadDestTextBox
        '
        Me.ControleCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Destinatario_NFeBindingSource, "ControleCadDest", True))
        Me.ControleCadDestTextBox.Location = New System.Drawing.Point(198, 459)
        Me.ControleCadDestTextBox.Name = "ControleCadDestTextBox"
        Me.ControleCadDestTextBox.Size = New System.Drawing.Size(121, 23)
        Me.ControleCadDestTextBox.TabIndex = 31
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
        'Destinatario_NFeDataGridView
        '
        Me.Destinatario_NFeDataGridView.AllowUserToAddRows = False
        Me.Destinatario_NFeDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Destinatario_NFeDataGridView.AutoGenerateColumns = False
        Me.Destinatario_NFeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.Destinatario_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Destinatario_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.Destinatario_NFeDataGridView.DataSource = Me.Destinatario_NFeBindingSource
        Me.Destinatario_NFeDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Destinatario_NFeDataGridView.Location = New System.Drawing.Point(5, 149)
        Me.Destinatario_NFeDataGridView.Name = "Destinatario_NFeDataGridView"
        Me.Destinatario_NFeDataGridView.ReadOnly = True
        Me.Destinatario_NFeDataGridView.Size = New System.Drawing.Size(913, 391)
        Me.Destinatario_NFeDataGridView.TabIndex = 54
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CNPJCadDest"
        Me.DataGridViewTextBoxColumn1.HeaderText = "CNPJ/CPF"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NomeCadDest"
        Me.DataGridViewTextBoxColumn2.FillWeight = 400.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nome Destinatário"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 400
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "LogradouroCadDest"
        Me.DataGridViewTextBoxColumn3.FillWeight = 300.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Logradouro"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 300
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ComplementoCadDest"
        Me.DataGridViewTextBoxColumn4.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Complemento"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BairroCadDest"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Bairro"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CodMunCadDest"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Código Município"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MunicipioCadDest"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Municipio"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "UFCadDest"
        Me.DataGridViewTextBoxColumn8.HeaderText = "UF"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CepCadDest"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Cep"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CodPaisCadDest"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Código País"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "NomePaisCadDest"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Pais"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "FoneCadDest"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Fone"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "IndInscricaoEstadualCadDest"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Inscrição Estadual"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "InscricaoEstadualSFCadDest"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Inscrição Estadual SF"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "EmailCadDest"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ControleCadDest"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'FrmConsultaDestinatarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(921, 577)
        Me.ControlBox = False
        Me.Controls.Add(Me.Destinatario_NFeDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxPesquisa)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "FrmConsultaDestinatarios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ConsultaDestinatarios"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Destinatario_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Destinatario_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBoxPesquisa As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DadosNFeDataSet As DadosNFeDataSet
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
    Friend WithEvents Destinatario_NFeDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents SairToolStripMenuItem As ToolStripMenuItem
End Class
