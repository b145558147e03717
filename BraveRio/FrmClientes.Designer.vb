<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmClientes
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
        Dim IdEmpresaClienteLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmClientes))
        Me.LabelNomeDest = New System.Windows.Forms.Label()
        Me.CNPJCadDestMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.TABCLIENTEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.NomeCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.LogradouroCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.ComplementoCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BtnSair = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnLocalizar = New System.Windows.Forms.Button()
        Me.BairroCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.BtnExcluir = New System.Windows.Forms.Button()
        Me.BtnNovo = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.ButtonPesquisa = New System.Windows.Forms.Button()
        Me.ControleCadDestTextBox = New System.Windows.Forms.TextBox()
        Me.BtnGravar = New System.Windows.Forms.Button()
        Me.TAB_CLIENTETableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.TAB_CLIENTETableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.FisicaClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.JuridicaClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.MaskedTextBoxCPF = New System.Windows.Forms.MaskedTextBox()
        Me.IdEmpresaClienteTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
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
        IdEmpresaClienteLabel = New System.Windows.Forms.Label()
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.TABCLIENTEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CNPJCadDestLabel
        '
        CNPJCadDestLabel.AutoSize = True
        CNPJCadDestLabel.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNPJCadDestLabel.Location = New System.Drawing.Point(5, 35)
        CNPJCadDestLabel.Name = "CNPJCadDestLabel"
        CNPJCadDestLabel.Size = New System.Drawing.Size(91, 23)
        CNPJCadDestLabel.TabIndex = 0
        CNPJCadDestLabel.Text = "CNPJ/CPF:"
        '
        'NomeCadDestLabel
        '
        NomeCadDestLabel.AutoSize = True
        NomeCadDestLabel.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomeCadDestLabel.Location = New System.Drawing.Point(222, 35)
        NomeCadDestLabel.Name = "NomeCadDestLabel"
        NomeCadDestLabel.Size = New System.Drawing.Size(67, 23)
        NomeCadDestLabel.TabIndex = 2
        NomeCadDestLabel.Text = "Nome  :"
        '
        'LogradouroCadDestLabel
        '
        LogradouroCadDestLabel.AutoSize = True
        LogradouroCadDestLabel.Location = New System.Drawing.Point(7, 93)
        LogradouroCadDestLabel.Name = "LogradouroCadDestLabel"
        LogradouroCadDestLabel.Size = New System.Drawing.Size(92, 20)
        LogradouroCadDestLabel.TabIndex = 4
        LogradouroCadDestLabel.Text = "Logradouro  :"
        '
        'ComplementoCadDestLabel
        '
        ComplementoCadDestLabel.AutoSize = True
        ComplementoCadDestLabel.Location = New System.Drawing.Point(7, 143)
        ComplementoCadDestLabel.Name = "ComplementoCadDestLabel"
        ComplementoCadDestLabel.Size = New System.Drawing.Size(104, 20)
        ComplementoCadDestLabel.TabIndex = 6
        ComplementoCadDestLabel.Text = "Complemento  :"
        '
        'BairroCadDestLabel
        '
        BairroCadDestLabel.AutoSize = True
        BairroCadDestLabel.Location = New System.Drawing.Point(7, 220)
        BairroCadDestLabel.Name = "BairroCadDestLabel"
        BairroCadDestLabel.Size = New System.Drawing.Size(57, 20)
        BairroCadDestLabel.TabIndex = 8
        BairroCadDestLabel.Text = "Bairro  :"
        '
        'CodMunCadDestLabel
        '
        CodMunCadDestLabel.AutoSize = True
        CodMunCadDestLabel.Location = New System.Drawing.Point(130, 219)
        CodMunCadDestLabel.Name = "CodMunCadDestLabel"
        CodMunCadDestLabel.Size = New System.Drawing.Size(74, 20)
        CodMunCadDestLabel.TabIndex = 10
        CodMunCadDestLabel.Text = "Cod Mun  :"
        '
        'MunicipioCadDestLabel
        '
        MunicipioCadDestLabel.AutoSize = True
        MunicipioCadDestLabel.Location = New System.Drawing.Point(259, 219)
        MunicipioCadDestLabel.Name = "MunicipioCadDestLabel"
        MunicipioCadDestLabel.Size = New System.Drawing.Size(81, 20)
        MunicipioCadDestLabel.TabIndex = 12
        MunicipioCadDestLabel.Text = "Municipio  :"
        '
        'UFCadDestLabel
        '
        UFCadDestLabel.AutoSize = True
        UFCadDestLabel.Location = New System.Drawing.Point(405, 220)
        UFCadDestLabel.Name = "UFCadDestLabel"
        UFCadDestLabel.Size = New System.Drawing.Size(33, 20)
        UFCadDestLabel.TabIndex = 14
        UFCadDestLabel.Text = "UF :"
        '
        'CepCadDestLabel
        '
        CepCadDestLabel.AutoSize = True
        CepCadDestLabel.Location = New System.Drawing.Point(463, 222)
        CepCadDestLabel.Name = "CepCadDestLabel"
        CepCadDestLabel.Size = New System.Drawing.Size(43, 20)
        CepCadDestLabel.TabIndex = 16
        CepCadDestLabel.Text = "Cep  :"
        '
        'CodPaisCadDestLabel
        '
        CodPaisCadDestLabel.AutoSize = True
        CodPaisCadDestLabel.Location = New System.Drawing.Point(611, 222)
        CodPaisCadDestLabel.Name = "CodPaisCadDestLabel"
        CodPaisCadDestLabel.Size = New System.Drawing.Size(73, 20)
        CodPaisCadDestLabel.TabIndex = 18
        CodPaisCadDestLabel.Text = "Cod Pais  :"
        '
        'NomePaisCadDestLabel
        '
        NomePaisCadDestLabel.AutoSize = True
        NomePaisCadDestLabel.Location = New System.Drawing.Point(686, 222)
        NomePaisCadDestLabel.Name = "NomePaisCadDestLabel"
        NomePaisCadDestLabel.Size = New System.Drawing.Size(83, 20)
        NomePaisCadDestLabel.TabIndex = 20
        NomePaisCadDestLabel.Text = "Nome Pais  :"
        '
        'FoneCadDestLabel
        '
        FoneCadDestLabel.AutoSize = True
        FoneCadDestLabel.Location = New System.Drawing.Point(838, 222)
        FoneCadDestLabel.Name = "FoneCadDestLabel"
        FoneCadDestLabel.Size = New System.Drawing.Size(50, 20)
        FoneCadDestLabel.TabIndex = 22
        FoneCadDestLabel.Text = "Fone  :"
        '
        'IndInscricaoEstadualCadDestLabel
        '
        IndInscricaoEstadualCadDestLabel.AutoSize = True
        IndInscricaoEstadualCadDestLabel.Location = New System.Drawing.Point(7, 271)
        IndInscricaoEstadualCadDestLabel.Name = "IndInscricaoEstadualCadDestLabel"
        IndInscricaoEstadualCadDestLabel.Size = New System.Drawing.Size(132, 20)
        IndInscricaoEstadualCadDestLabel.TabIndex = 24
        IndInscricaoEstadualCadDestLabel.Text = "Inscrição Estadual  :"
        '
        'InscricaoEstadualSFCadDestLabel
        '
        InscricaoEstadualSFCadDestLabel.AutoSize = True
        InscricaoEstadualSFCadDestLabel.Location = New System.Drawing.Point(159, 271)
        InscricaoEstadualSFCadDestLabel.Name = "InscricaoEstadualSFCadDestLabel"
        InscricaoEstadualSFCadDestLabel.Size = New System.Drawing.Size(148, 20)
        InscricaoEstadualSFCadDestLabel.TabIndex = 26
        InscricaoEstadualSFCadDestLabel.Text = "Inscricao Estadual SF :"
        '
        'EmailCadDestLabel
        '
        EmailCadDestLabel.AutoSize = True
        EmailCadDestLabel.Location = New System.Drawing.Point(310, 271)
        EmailCadDestLabel.Name = "EmailCadDestLabel"
        EmailCadDestLabel.Size = New System.Drawing.Size(53, 20)
        EmailCadDestLabel.TabIndex = 28
        EmailCadDestLabel.Text = "Email  :"
        '
        'ControleCadDestLabel
        '
        ControleCadDestLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ControleCadDestLabel.AutoSize = True
        ControleCadDestLabel.Location = New System.Drawing.Point(786, 104)
        ControleCadDestLabel.Name = "ControleCadDestLabel"
        ControleCadDestLabel.Size = New System.Drawing.Size(61, 15)
        ControleCadDestLabel.TabIndex = 59
        ControleCadDestLabel.Text = "Controle  :"
        '
        'IdEmpresaClienteLabel
        '
        IdEmpresaClienteLabel.AutoSize = True
        IdEmpresaClienteLabel.Location = New System.Drawing.Point(392, 6)
        IdEmpresaClienteLabel.Name = "IdEmpresaClienteLabel"
        IdEmpresaClienteLabel.Size = New System.Drawing.Size(108, 15)
        IdEmpresaClienteLabel.TabIndex = 4
        IdEmpresaClienteLabel.Text = "Id Empresa Cliente:"
        '
        'LabelNomeDest
        '
        Me.LabelNomeDest.AutoSize = True
        Me.LabelNomeDest.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNomeDest.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelNomeDest.Location = New System.Drawing.Point(7, 173)
        Me.LabelNomeDest.Name = "LabelNomeDest"
        Me.LabelNomeDest.Size = New System.Drawing.Size(209, 31)
        Me.LabelNomeDest.TabIndex = 69
        Me.LabelNomeDest.Text = "Nome Destinatario"
        '
        'CNPJCadDestMaskedTextBox
        '
        Me.CNPJCadDestMaskedTextBox.BackColor = System.Drawing.Color.Gold
        Me.CNPJCadDestMaskedTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CNPJCadDestMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABCLIENTEBindingSource, "CGCCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CNPJCadDestMaskedTextBox.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNPJCadDestMaskedTextBox.Location = New System.Drawing.Point(10, 60)
        Me.CNPJCadDestMaskedTextBox.Name = "CNPJCadDestMaskedTextBox"
        Me.CNPJCadDestMaskedTextBox.Size = New System.Drawing.Size(209, 29)
        Me.CNPJCadDestMaskedTextBox.TabIndex = 1
        '
        'TABCLIENTEBindingSource
        '
        Me.TABCLIENTEBindingSource.DataMember = "TAB_CLIENTE"
        Me.TABCLIENTEBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Mono's Close validates every bound box, disabled ones too, and a blank number box cancels it: the number boxes a record may leave blank are bound through DataBindings.Add(..., formattingEnabled, OnPropertyChanged) (Mono's Binding constructor drops formattingEnabled), so a blank is left unparsed.
        '
        'NomeCadDestTextBox
        '
        Me.NomeCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.NomeCadDestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomeCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABCLIENTEBindingSource, "NomeCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NomeCadDestTextBox.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeCadDestTextBox.Location = New System.Drawing.Point(225, 60)
        Me.NomeCadDestTextBox.Name = "NomeCadDestTextBox"
        Me.NomeCadDestTextBox.Size = New System.Drawing.Size(735, 29)
        Me.NomeCadDestTextBox.TabIndex = 3
        '
        'LogradouroCadDestTextBox
        '
        Me.LogradouroCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.LogradouroCadDestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogradouroCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABCLIENTEBindingSource, "EnderecoCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LogradouroCadDestTextBox.Location = New System.Drawing.Point(10, 114)
        Me.LogradouroCadDestTextBox.Name = "LogradouroCadDestTextBox"
        Me.LogradouroCadDestTextBox.Size = New System.Drawing.Size(950, 25)
        Me.LogradouroCadDestTextBox.TabIndex = 5
        '
        'ComplementoCadDestTextBox
        '
        Me.ComplementoCadDestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComplementoCadDestTextBox.Location = New System.Drawing.Point(10, 165)
        Me.ComplementoCadDestTextBox.Name = "ComplementoCadDestTextBox"
        Me.ComplementoCadDestTextBox.Size = New System.Drawing.Size(950, 25)
        Me.ComplementoCadDestTextBox.TabIndex = 7
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 582)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(973, 22)
        Me.StatusStrip1.TabIndex = 68
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BtnSair
        '
        Me.BtnSair.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnSair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSair.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSair.ForeColor = System.Drawing.Color.White
        Me.BtnSair.Location = New System.Drawing.Point(646, 104)
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.Size = New System.Drawing.Size(139, 42)
        Me.BtnSair.TabIndex = 67
        Me.BtnSair.Text = "&Sair"
        Me.BtnSair.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(355, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(253, 33)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "&Cadastro de Clientes"
        '
        'BtnLocalizar
        '
        Me.BtnLocalizar.BackColor = System.Drawing.Color.Purple
        Me.BtnLocalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLocalizar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLocalizar.ForeColor = System.Drawing.Color.White
        Me.BtnLocalizar.Location = New System.Drawing.Point(484, 104)
        Me.BtnLocalizar.Name = "BtnLocalizar"
        Me.BtnLocalizar.Size = New System.Drawing.Size(154, 42)
        Me.BtnLocalizar.TabIndex = 65
        Me.BtnLocalizar.Text = "&Localizar"
        Me.BtnLocalizar.UseVisualStyleBackColor = False
        '
        'BairroCadDestTextBox
        '
        Me.BairroCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.BairroCadDestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BairroCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABCLIENTEBindingSource, "BairroCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BairroCadDestTextBox.Location = New System.Drawing.Point(10, 241)
        Me.BairroCadDestTextBox.Name = "BairroCadDestTextBox"
        Me.BairroCadDestTextBox.Size = New System.Drawing.Size(117, 25)
        Me.BairroCadDestTextBox.TabIndex = 9
        '
        'BtnExcluir
        '
        Me.BtnExcluir.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnExcluir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcluir.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcluir.ForeColor = System.Drawing.Color.White
        Me.BtnExcluir.Location = New System.Drawing.Point(322, 104)
        Me.BtnExcluir.Name = "BtnExcluir"
        Me.BtnExcluir.Size = New System.Drawing.Size(154, 42)
        Me.BtnExcluir.TabIndex = 64
        Me.BtnExcluir.Text = "&Excluir"
        Me.BtnExcluir.UseVisualStyleBackColor = False
        '
        'BtnNovo
        '
        Me.BtnNovo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnNovo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNovo.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNovo.ForeColor = System.Drawing.Color.White
        Me.BtnNovo.Location = New System.Drawing.Point(1, 103)
        Me.BtnNovo.Name = "BtnNovo"
        Me.BtnNovo.Size = New System.Drawing.Size(154, 42)
        Me.BtnNovo.TabIndex = 62
        Me.BtnNovo.Text = "&Novo"
        Me.BtnNovo.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(973, 24)
        Me.MenuStrip1.TabIndex = 61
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
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(973, 71)
        Me.Panel4.TabIndex = 66
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(790, 189)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(173, 23)
        Me.TextBox1.TabIndex = 72
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(880, 156)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 27)
        Me.Button1.TabIndex = 73
        Me.Button1.Text = "&Pesquisa"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label2)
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
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(2, 207)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(968, 324)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fisica"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.Location = New System.Drawing.Point(211, 227)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 37)
        Me.Button2.TabIndex = 76
        Me.Button2.Text = "--"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Aviso"
        '
        'CodMunCadDestTextBox
        '
        Me.CodMunCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.CodMunCadDestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodMunCadDestTextBox.DataBindings.Add("Text", Me.TABCLIENTEBindingSource, "CodMunicipioCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodMunCadDestTextBox.Location = New System.Drawing.Point(133, 241)
        Me.CodMunCadDestTextBox.Name = "CodMunCadDestTextBox"
        Me.CodMunCadDestTextBox.Size = New System.Drawing.Size(72, 25)
        Me.CodMunCadDestTextBox.TabIndex = 11
        '
        'MunicipioCadDestTextBox
        '
        Me.MunicipioCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.MunicipioCadDestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MunicipioCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABCLIENTEBindingSource, "CidadeCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MunicipioCadDestTextBox.Location = New System.Drawing.Point(262, 241)
        Me.MunicipioCadDestTextBox.Name = "MunicipioCadDestTextBox"
        Me.MunicipioCadDestTextBox.Size = New System.Drawing.Size(140, 25)
        Me.MunicipioCadDestTextBox.TabIndex = 13
        '
        'UFCadDestComboBox
        '
        Me.UFCadDestComboBox.BackColor = System.Drawing.Color.Gold
        Me.UFCadDestComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABCLIENTEBindingSource, "EstadoCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UFCadDestComboBox.FormattingEnabled = True
        Me.UFCadDestComboBox.Location = New System.Drawing.Point(408, 240)
        Me.UFCadDestComboBox.Name = "UFCadDestComboBox"
        Me.UFCadDestComboBox.Size = New System.Drawing.Size(53, 28)
        Me.UFCadDestComboBox.TabIndex = 15
        '
        'CepCadDestMaskedTextBox
        '
        Me.CepCadDestMaskedTextBox.BackColor = System.Drawing.Color.Gold
        Me.CepCadDestMaskedTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CepCadDestMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABCLIENTEBindingSource, "CepCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CepCadDestMaskedTextBox.Location = New System.Drawing.Point(467, 243)
        Me.CepCadDestMaskedTextBox.Name = "CepCadDestMaskedTextBox"
        Me.CepCadDestMaskedTextBox.Size = New System.Drawing.Size(140, 25)
        Me.CepCadDestMaskedTextBox.TabIndex = 17
        '
        'CodPaisCadDestTextBox
        '
        Me.CodPaisCadDestTextBox.BackColor = System.Drawing.Color.Gold
        Me.CodPaisCadDestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodPaisCadDestTextBox.Location = New System.Drawing.Point(615, 243)
        Me.CodPaisCadDestTextBox.Name = "CodPaisCadDestTextBox"
        Me.CodPaisCadDestTextBox.Size = New System.Drawing.Size(67, 25)
        Me.CodPaisCadDestTextBox.TabIndex = 19
        Me.CodPaisCadDestTextBox.Text = "1058"
        '
        'NomePaisCadDestTextBox
        '
        Me.NomePaisCadDestTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NomePaisCadDestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomePaisCadDestTextBox.Location = New System.Drawing.Point(689, 243)
        Me.NomePaisCadDestTextBox.Name = "NomePaisCadDestTextBox"
        Me.NomePaisCadDestTextBox.Size = New System.Drawing.Size(146, 25)
        Me.NomePaisCadDestTextBox.TabIndex = 21
        '
        'FoneCadDestMaskedTextBox
        '
        Me.FoneCadDestMaskedTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FoneCadDestMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABCLIENTEBindingSource, "CelularCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FoneCadDestMaskedTextBox.Location = New System.Drawing.Point(841, 243)
        Me.FoneCadDestMaskedTextBox.Name = "FoneCadDestMaskedTextBox"
        Me.FoneCadDestMaskedTextBox.Size = New System.Drawing.Size(119, 25)
        Me.FoneCadDestMaskedTextBox.TabIndex = 23
        '
        'IndInscricaoEstadualCadDestTextBox
        '
        Me.IndInscricaoEstadualCadDestTextBox.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.IndInscricaoEstadualCadDestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IndInscricaoEstadualCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABCLIENTEBindingSource, "InscricaoEstadCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IndInscricaoEstadualCadDestTextBox.ForeColor = System.Drawing.Color.White
        Me.IndInscricaoEstadualCadDestTextBox.Location = New System.Drawing.Point(10, 292)
        Me.IndInscricaoEstadualCadDestTextBox.Name = "IndInscricaoEstadualCadDestTextBox"
        Me.IndInscricaoEstadualCadDestTextBox.Size = New System.Drawing.Size(140, 25)
        Me.IndInscricaoEstadualCadDestTextBox.TabIndex = 25
        '
        'InscricaoEstadualSFCadDestTextBox
        '
        Me.InscricaoEstadualSFCadDestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InscricaoEstadualSFCadDestTextBox.Location = New System.Drawing.Point(162, 292)
        Me.InscricaoEstadualSFCadDestTextBox.Name = "InscricaoEstadualSFCadDestTextBox"
        Me.InscricaoEstadualSFCadDestTextBox.Size = New System.Drawing.Size(140, 25)
        Me.InscricaoEstadualSFCadDestTextBox.TabIndex = 27
        '
        'EmailCadDestTextBox
        '
        Me.EmailCadDestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailCadDestTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABCLIENTEBindingSource, "eMailCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EmailCadDestTextBox.Location = New System.Drawing.Point(315, 292)
        Me.EmailCadDestTextBox.Name = "EmailCadDestTextBox"
        Me.EmailCadDestTextBox.Size = New System.Drawing.Size(646, 25)
        Me.EmailCadDestTextBox.TabIndex = 29
        '
        'ButtonPesquisa
        '
        Me.ButtonPesquisa.BackColor = System.Drawing.Color.White
        Me.ButtonPesquisa.BackgroundImage = CType(resources.GetObject("ButtonPesquisa.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPesquisa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonPesquisa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPesquisa.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.ButtonPesquisa.Location = New System.Drawing.Point(646, 150)
        Me.ButtonPesquisa.Name = "ButtonPesquisa"
        Me.ButtonPesquisa.Size = New System.Drawing.Size(139, 62)
        Me.ButtonPesquisa.TabIndex = 75
        Me.ButtonPesquisa.Text = "--"
        Me.ButtonPesquisa.UseVisualStyleBackColor = False
        '
        'ControleCadDestTextBox
        '
        Me.ControleCadDestTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ControleCadDestTextBox.Enabled = False
        Me.ControleCadDestTextBox.Location = New System.Drawing.Point(791, 122)
        Me.ControleCadDestTextBox.Name = "ControleCadDestTextBox"
        Me.ControleCadDestTextBox.Size = New System.Drawing.Size(56, 23)
        Me.ControleCadDestTextBox.TabIndex = 60
        '
        'BtnGravar
        '
        Me.BtnGravar.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnGravar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGravar.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGravar.ForeColor = System.Drawing.Color.White
        Me.BtnGravar.Location = New System.Drawing.Point(162, 104)
        Me.BtnGravar.Name = "BtnGravar"
        Me.BtnGravar.Size = New System.Drawing.Size(154, 42)
        Me.BtnGravar.TabIndex = 63
        Me.BtnGravar.Text = "&Gravar"
        Me.BtnGravar.UseVisualStyleBackColor = False
        '
        'TAB_CLIENTETableAdapter
        '
        Me.TAB_CLIENTETableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TAB_CLIENTETableAdapter = Me.TAB_CLIENTETableAdapter
        Me.TableAdapterManager.TAB_ESTOQUETableAdapter = Nothing
        Me.TableAdapterManager.TAB_USUARIOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDA_PRODUTOSTableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDATableAdapter = Nothing
        Me.TableAdapterManager.TAB_VENDEDORTableAdapter = Nothing
        Me.TableAdapterManager.Transportadora_NFeTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Xml_NFeTableAdapter = Nothing
        '
        'FisicaClienteCheckBox
        '
        Me.FisicaClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TABCLIENTEBindingSource, "FisicaCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FisicaClienteCheckBox.Location = New System.Drawing.Point(869, 108)
        Me.FisicaClienteCheckBox.Name = "FisicaClienteCheckBox"
        Me.FisicaClienteCheckBox.Size = New System.Drawing.Size(72, 24)
        Me.FisicaClienteCheckBox.TabIndex = 70
        Me.FisicaClienteCheckBox.Text = "Fisica"
        Me.FisicaClienteCheckBox.UseVisualStyleBackColor = True
        '
        'JuridicaClienteCheckBox
        '
        Me.JuridicaClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TABCLIENTEBindingSource, "JuridicaCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.JuridicaClienteCheckBox.Location = New System.Drawing.Point(869, 126)
        Me.JuridicaClienteCheckBox.Name = "JuridicaClienteCheckBox"
        Me.JuridicaClienteCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.JuridicaClienteCheckBox.TabIndex = 71
        Me.JuridicaClienteCheckBox.Text = "Juridica"
        Me.JuridicaClienteCheckBox.UseVisualStyleBackColor = True
        '
        'MaskedTextBoxCPF
        '
        Me.MaskedTextBoxCPF.BackColor = System.Drawing.Color.Gold
        Me.MaskedTextBoxCPF.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TABCLIENTEBindingSource, "CpfCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MaskedTextBoxCPF.Location = New System.Drawing.Point(457, 1)
        Me.MaskedTextBoxCPF.Name = "MaskedTextBoxCPF"
        Me.MaskedTextBoxCPF.Size = New System.Drawing.Size(206, 23)
        Me.MaskedTextBoxCPF.TabIndex = 30
        '
        'IdEmpresaClienteTextBox
        '
        Me.IdEmpresaClienteTextBox.DataBindings.Add("Text", Me.TABCLIENTEBindingSource, "IdEmpresaCliente", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.IdEmpresaClienteTextBox.Location = New System.Drawing.Point(509, 0)
        Me.IdEmpresaClienteTextBox.Name = "IdEmpresaClienteTextBox"
        Me.IdEmpresaClienteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IdEmpresaClienteTextBox.TabIndex = 5
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(420, 532)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Label3.Location = New System.Drawing.Point(380, 566)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(120, 16)
        Label3.TabIndex = 77
        Label3.Text = "www.sistemas.example"
        '
        'FrmClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(973, 604)
        Me.ControlBox = False
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.ButtonPesquisa)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.JuridicaClienteCheckBox)
        Me.Controls.Add(Me.FisicaClienteCheckBox)
        Me.Controls.Add(Me.LabelNomeDest)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.BtnLocalizar)
        Me.Controls.Add(Me.BtnExcluir)
        Me.Controls.Add(Me.BtnNovo)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ControleCadDestTextBox)
        Me.Controls.Add(Me.BtnGravar)
        Me.Controls.Add(ControleCadDestLabel)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.MaskedTextBoxCPF)
        Me.Controls.Add(Me.IdEmpresaClienteTextBox)
        Me.Controls.Add(IdEmpresaClienteLabel)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmClientes"
        CType(Me.TABCLIENTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelNomeDest As System.Windows.Forms.Label
    Friend WithEvents CNPJCadDestMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents NomeCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LogradouroCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComplementoCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BtnSair As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnLocalizar As System.Windows.Forms.Button
    Friend WithEvents BairroCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BtnExcluir As System.Windows.Forms.Button
    Friend WithEvents BtnNovo As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodMunCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MunicipioCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UFCadDestComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CepCadDestMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CodPaisCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomePaisCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FoneCadDestMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents IndInscricaoEstadualCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InscricaoEstadualSFCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ControleCadDestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BtnGravar As System.Windows.Forms.Button
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents TABCLIENTEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TAB_CLIENTETableAdapter As BraveRio.DadosNFeDataSetTableAdapters.TAB_CLIENTETableAdapter
    Friend WithEvents TableAdapterManager As BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FisicaClienteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents JuridicaClienteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MaskedTextBoxCPF As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents IdEmpresaClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonPesquisa As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
