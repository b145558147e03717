<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class FrmCCe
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
        Dim ControleCCeLabel As System.Windows.Forms.Label
        Dim ControleNFeCabCCeLabel As System.Windows.Forms.Label
        Dim SeqEventoCCeLabel As System.Windows.Forms.Label
        Dim ChaveNFeCCeLabel As System.Windows.Forms.Label
        Dim CNPJEmpresaCCeLabel As System.Windows.Forms.Label
        Dim TextoCorrecaoLabel As System.Windows.Forms.Label
        Dim LabelCCes As System.Windows.Forms.Label
        Dim DhRecbtoCCeLabel As System.Windows.Forms.Label
        Dim EventoCCeLabel As System.Windows.Forms.Label
        Dim TipoEventoCCeLabel As System.Windows.Forms.Label
        Dim MotivoStatusCCeLabel As System.Windows.Forms.Label
        Dim CStatusCCeLabel As System.Windows.Forms.Label
        Dim LabelRetorno As System.Windows.Forms.Label
        Dim ProtocoloCCeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCCe))
        Dim IdNFeCabLabel As System.Windows.Forms.Label
        Me.Cabecalho_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.ControleCCeTextBox = New System.Windows.Forms.TextBox()
        Me.ControleNFeCabCCeTextBox = New System.Windows.Forms.TextBox()
        Me.SeqEventoCCeTextBox = New System.Windows.Forms.TextBox()
        Me.ChaveNFeCCeTextBox = New System.Windows.Forms.TextBox()
        Me.CNPJEmpresaCCeTextBox = New System.Windows.Forms.TextBox()
        Me.TextoCorrecaoRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BtnSair = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnEnviar = New System.Windows.Forms.Button()
        Me.BtnExcluir = New System.Windows.Forms.Button()
        Me.BtnGravar = New System.Windows.Forms.Button()
        Me.ButtonNovaNFe = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CCe_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ProtocoloCCeTextBox = New System.Windows.Forms.TextBox()
        Me.CStatusCCeTextBox = New System.Windows.Forms.TextBox()
        Me.MotivoStatusCCeTextBox = New System.Windows.Forms.TextBox()
        Me.TipoEventoCCeTextBox = New System.Windows.Forms.TextBox()
        Me.EventoCCeTextBox = New System.Windows.Forms.TextBox()
        Me.DhRecbtoCCeMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SeqEventoCCe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cStatusCCe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MotivoStatusCCe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoEventoCCe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DhRecbtoCCe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventoCCe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProtocoloCCe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cabecalho_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.CCe_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.CCe_NFeTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ControleCCeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControleNFeCabCCeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SeqEventoCCeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChaveNFeCCeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNPJEmpresaCCeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextoCorrecaoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CStatusCCeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MotivoStatusCCeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoEventoCCeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EventoCCeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DhRecbtoCCeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProtocoloCCeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CCe_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdNFeCabTextBox = New System.Windows.Forms.TextBox()
        ControleCCeLabel = New System.Windows.Forms.Label()
        ControleNFeCabCCeLabel = New System.Windows.Forms.Label()
        SeqEventoCCeLabel = New System.Windows.Forms.Label()
        ChaveNFeCCeLabel = New System.Windows.Forms.Label()
        CNPJEmpresaCCeLabel = New System.Windows.Forms.Label()
        TextoCorrecaoLabel = New System.Windows.Forms.Label()
        LabelCCes = New System.Windows.Forms.Label()
        DhRecbtoCCeLabel = New System.Windows.Forms.Label()
        EventoCCeLabel = New System.Windows.Forms.Label()
        TipoEventoCCeLabel = New System.Windows.Forms.Label()
        MotivoStatusCCeLabel = New System.Windows.Forms.Label()
        CStatusCCeLabel = New System.Windows.Forms.Label()
        LabelRetorno = New System.Windows.Forms.Label()
        ProtocoloCCeLabel = New System.Windows.Forms.Label()
        IdNFeCabLabel = New System.Windows.Forms.Label()
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.CCe_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CCe_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ControleCCeLabel
        '
        ControleCCeLabel.AutoSize = True
        ControleCCeLabel.Location = New System.Drawing.Point(3, 77)
        ControleCCeLabel.Name = "ControleCCeLabel"
        ControleCCeLabel.Size = New System.Drawing.Size(78, 15)
        ControleCCeLabel.TabIndex = 0
        ControleCCeLabel.Text = "Controle CCe:"
        '
        'ControleNFeCabCCeLabel
        '
        ControleNFeCabCCeLabel.AutoSize = True
        ControleNFeCabCCeLabel.Location = New System.Drawing.Point(65, 157)
        ControleNFeCabCCeLabel.Name = "ControleNFeCabCCeLabel"
        ControleNFeCabCCeLabel.Size = New System.Drawing.Size(76, 15)
        ControleNFeCabCCeLabel.TabIndex = 2
        ControleNFeCabCCeLabel.Text = "Controle NFe"
        '
        'SeqEventoCCeLabel
        '
        SeqEventoCCeLabel.AutoSize = True
        SeqEventoCCeLabel.Location = New System.Drawing.Point(230, 157)
        SeqEventoCCeLabel.Name = "SeqEventoCCeLabel"
        SeqEventoCCeLabel.Size = New System.Drawing.Size(92, 15)
        SeqEventoCCeLabel.TabIndex = 4
        SeqEventoCCeLabel.Text = "Seq Evento CCe:"
        '
        'ChaveNFeCCeLabel
        '
        ChaveNFeCCeLabel.AutoSize = True
        ChaveNFeCCeLabel.Location = New System.Drawing.Point(79, 200)
        ChaveNFeCCeLabel.Name = "ChaveNFeCCeLabel"
        ChaveNFeCCeLabel.Size = New System.Drawing.Size(62, 15)
        ChaveNFeCCeLabel.TabIndex = 6
        ChaveNFeCCeLabel.Text = "&Chave CCe"
        '
        'CNPJEmpresaCCeLabel
        '
        CNPJEmpresaCCeLabel.AutoSize = True
        CNPJEmpresaCCeLabel.Location = New System.Drawing.Point(59, 231)
        CNPJEmpresaCCeLabel.Name = "CNPJEmpresaCCeLabel"
        CNPJEmpresaCCeLabel.Size = New System.Drawing.Size(82, 15)
        CNPJEmpresaCCeLabel.TabIndex = 8
        CNPJEmpresaCCeLabel.Text = "C&NPJ Empresa"
        '
        'TextoCorrecaoLabel
        '
        TextoCorrecaoLabel.AutoSize = True
        TextoCorrecaoLabel.Location = New System.Drawing.Point(52, 264)
        TextoCorrecaoLabel.Name = "TextoCorrecaoLabel"
        TextoCorrecaoLabel.Size = New System.Drawing.Size(89, 15)
        TextoCorrecaoLabel.TabIndex = 10
        TextoCorrecaoLabel.Text = "Texto Correcao:"
        '
        'LabelCCes
        '
        LabelCCes.AutoSize = True
        LabelCCes.Location = New System.Drawing.Point(109, 373)
        LabelCCes.Name = "LabelCCes"
        LabelCCes.Size = New System.Drawing.Size(32, 15)
        LabelCCes.TabIndex = 32
        LabelCCes.Text = "&CCes"
        '
        'DhRecbtoCCeLabel
        '
        DhRecbtoCCeLabel.AutoSize = True
        DhRecbtoCCeLabel.Location = New System.Drawing.Point(24, 72)
        DhRecbtoCCeLabel.Name = "DhRecbtoCCeLabel"
        DhRecbtoCCeLabel.Size = New System.Drawing.Size(89, 15)
        DhRecbtoCCeLabel.TabIndex = 0
        DhRecbtoCCeLabel.Text = "Dh Recbto CCe:"
        '
        'EventoCCeLabel
        '
        EventoCCeLabel.AutoSize = True
        EventoCCeLabel.Location = New System.Drawing.Point(41, 39)
        EventoCCeLabel.Name = "EventoCCeLabel"
        EventoCCeLabel.Size = New System.Drawing.Size(69, 15)
        EventoCCeLabel.TabIndex = 2
        EventoCCeLabel.Text = "Evento CCe:"
        '
        'TipoEventoCCeLabel
        '
        TipoEventoCCeLabel.AutoSize = True
        TipoEventoCCeLabel.Location = New System.Drawing.Point(56, 14)
        TipoEventoCCeLabel.Name = "TipoEventoCCeLabel"
        TipoEventoCCeLabel.Size = New System.Drawing.Size(96, 15)
        TipoEventoCCeLabel.TabIndex = 4
        TipoEventoCCeLabel.Text = "Tipo Evento CCe:"
        '
        'MotivoStatusCCeLabel
        '
        MotivoStatusCCeLabel.AutoSize = True
        MotivoStatusCCeLabel.Location = New System.Drawing.Point(9, 93)
        MotivoStatusCCeLabel.Name = "MotivoStatusCCeLabel"
        MotivoStatusCCeLabel.Size = New System.Drawing.Size(107, 15)
        MotivoStatusCCeLabel.TabIndex = 6
        MotivoStatusCCeLabel.Text = "Motivo Status CCe:"
        '
        'CStatusCCeLabel
        '
        CStatusCCeLabel.AutoSize = True
        CStatusCCeLabel.Location = New System.Drawing.Point(10, 47)
        CStatusCCeLabel.Name = "CStatusCCeLabel"
        CStatusCCeLabel.Size = New System.Drawing.Size(75, 15)
        CStatusCCeLabel.TabIndex = 8
        CStatusCCeLabel.Text = "c Status CCe:"
        '
        'LabelRetorno
        '
        LabelRetorno.AutoSize = True
        LabelRetorno.Location = New System.Drawing.Point(86, 515)
        LabelRetorno.Name = "LabelRetorno"
        LabelRetorno.Size = New System.Drawing.Size(49, 15)
        LabelRetorno.TabIndex = 35
        LabelRetorno.Text = "&Retorno"
        '
        'ProtocoloCCeLabel
        '
        ProtocoloCCeLabel.AutoSize = True
        ProtocoloCCeLabel.Location = New System.Drawing.Point(10, 12)
        ProtocoloCCeLabel.Name = "ProtocoloCCeLabel"
        ProtocoloCCeLabel.Size = New System.Drawing.Size(85, 15)
        ProtocoloCCeLabel.TabIndex = 10
        ProtocoloCCeLabel.Text = "Protocolo CCe:"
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
        'Mono's Close validates every bound box, disabled ones too, and a blank number box cancels it: the number boxes a record may leave blank are bound through DataBindings.Add(..., formattingEnabled, OnPropertyChanged) (Mono's Binding constructor drops formattingEnabled), so a blank is left unparsed. The date box stays bound on validation: Mono reads a blank date as 0001-01-01, which on change it would write into the new letter that Novo clears it for.
        '
        'ControleCCeTextBox
        '
        Me.ControleCCeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CCe_NFeBindingSource, "ControleCCe", True))
        Me.ControleCCeTextBox.Location = New System.Drawing.Point(331, 1)
        Me.ControleCCeTextBox.Name = "ControleCCeTextBox"
        Me.ControleCCeTextBox.Size = New System.Drawing.Size(77, 23)
        Me.ControleCCeTextBox.TabIndex = 1
        '
        'ControleNFeCabCCeTextBox
        '
        Me.ControleNFeCabCCeTextBox.DataBindings.Add("Text", Me.CCe_NFeBindingSource, "ControleNFeCabCCe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleNFeCabCCeTextBox.Enabled = False
        Me.ControleNFeCabCCeTextBox.Location = New System.Drawing.Point(147, 153)
        Me.ControleNFeCabCCeTextBox.Name = "ControleNFeCabCCeTextBox"
        Me.ControleNFeCabCCeTextBox.Size = New System.Drawing.Size(77, 23)
        Me.ControleNFeCabCCeTextBox.TabIndex = 3
        '
        'SeqEventoCCeTextBox
        '
        Me.SeqEventoCCeTextBox.BackColor = System.Drawing.Color.Gold
        Me.SeqEventoCCeTextBox.DataBindings.Add("Text", Me.CCe_NFeBindingSource, "SeqEventoCCe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.SeqEventoCCeTextBox.Location = New System.Drawing.Point(341, 153)
        Me.SeqEventoCCeTextBox.Name = "SeqEventoCCeTextBox"
        Me.SeqEventoCCeTextBox.Size = New System.Drawing.Size(77, 23)
        Me.SeqEventoCCeTextBox.TabIndex = 5
        '
        'ChaveNFeCCeTextBox
        '
        Me.ChaveNFeCCeTextBox.BackColor = System.Drawing.Color.Gold
        Me.ChaveNFeCCeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CCe_NFeBindingSource, "ChaveNFeCCe", True))
        Me.ChaveNFeCCeTextBox.Location = New System.Drawing.Point(147, 197)
        Me.ChaveNFeCCeTextBox.Name = "ChaveNFeCCeTextBox"
        Me.ChaveNFeCCeTextBox.Size = New System.Drawing.Size(336, 23)
        Me.ChaveNFeCCeTextBox.TabIndex = 7
        '
        'CNPJEmpresaCCeTextBox
        '
        Me.CNPJEmpresaCCeTextBox.BackColor = System.Drawing.Color.Gold
        Me.CNPJEmpresaCCeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CCe_NFeBindingSource, "CNPJEmpresaCCe", True))
        Me.CNPJEmpresaCCeTextBox.Location = New System.Drawing.Point(147, 231)
        Me.CNPJEmpresaCCeTextBox.Name = "CNPJEmpresaCCeTextBox"
        Me.CNPJEmpresaCCeTextBox.Size = New System.Drawing.Size(173, 23)
        Me.CNPJEmpresaCCeTextBox.TabIndex = 9
        '
        'TextoCorrecaoRichTextBox
        '
        Me.TextoCorrecaoRichTextBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextoCorrecaoRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CCe_NFeBindingSource, "TextoCorrecao", True))
        Me.TextoCorrecaoRichTextBox.Location = New System.Drawing.Point(147, 261)
        Me.TextoCorrecaoRichTextBox.Name = "TextoCorrecaoRichTextBox"
        Me.TextoCorrecaoRichTextBox.Size = New System.Drawing.Size(858, 106)
        Me.TextoCorrecaoRichTextBox.TabIndex = 11
        Me.TextoCorrecaoRichTextBox.Text = ""
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 675)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1025, 22)
        Me.StatusStrip1.TabIndex = 31
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BtnSair
        '
        Me.BtnSair.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSair.BackColor = System.Drawing.Color.Red
        Me.BtnSair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSair.ForeColor = System.Drawing.Color.White
        Me.BtnSair.Location = New System.Drawing.Point(849, 100)
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.Size = New System.Drawing.Size(156, 42)
        Me.BtnSair.TabIndex = 30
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
        Me.Panel4.Size = New System.Drawing.Size(1025, 70)
        Me.Panel4.TabIndex = 29
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 40)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Carta de &Correção Eletronica"
        '
        'BtnEnviar
        '
        Me.BtnEnviar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEnviar.BackColor = System.Drawing.Color.Green
        Me.BtnEnviar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEnviar.ForeColor = System.Drawing.Color.White
        Me.BtnEnviar.Location = New System.Drawing.Point(493, 101)
        Me.BtnEnviar.Name = "BtnEnviar"
        Me.BtnEnviar.Size = New System.Drawing.Size(116, 42)
        Me.BtnEnviar.TabIndex = 28
        Me.BtnEnviar.Text = "&Enviar"
        Me.BtnEnviar.UseVisualStyleBackColor = False
        '
        'BtnExcluir
        '
        Me.BtnExcluir.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExcluir.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnExcluir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcluir.ForeColor = System.Drawing.Color.White
        Me.BtnExcluir.Location = New System.Drawing.Point(380, 101)
        Me.BtnExcluir.Name = "BtnExcluir"
        Me.BtnExcluir.Size = New System.Drawing.Size(107, 42)
        Me.BtnExcluir.TabIndex = 27
        Me.BtnExcluir.Text = "&Excluir"
        Me.BtnExcluir.UseVisualStyleBackColor = False
        '
        'BtnGravar
        '
        Me.BtnGravar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnGravar.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnGravar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGravar.ForeColor = System.Drawing.Color.White
        Me.BtnGravar.Location = New System.Drawing.Point(257, 101)
        Me.BtnGravar.Name = "BtnGravar"
        Me.BtnGravar.Size = New System.Drawing.Size(117, 42)
        Me.BtnGravar.TabIndex = 26
        Me.BtnGravar.Text = "&Gravar"
        Me.BtnGravar.UseVisualStyleBackColor = False
        '
        'ButtonNovaNFe
        '
        Me.ButtonNovaNFe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNovaNFe.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.ButtonNovaNFe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNovaNFe.ForeColor = System.Drawing.Color.White
        Me.ButtonNovaNFe.Location = New System.Drawing.Point(147, 100)
        Me.ButtonNovaNFe.Name = "ButtonNovaNFe"
        Me.ButtonNovaNFe.Size = New System.Drawing.Size(106, 42)
        Me.ButtonNovaNFe.TabIndex = 25
        Me.ButtonNovaNFe.Text = "&Novo"
        Me.ButtonNovaNFe.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1025, 24)
        Me.MenuStrip1.TabIndex = 24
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
        'CCe_NFeDataGridView
        '
        Me.CCe_NFeDataGridView.AllowUserToAddRows = False
        Me.CCe_NFeDataGridView.AutoGenerateColumns = False
        Me.CCe_NFeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.CCe_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CCe_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1})
        Me.CCe_NFeDataGridView.DataSource = Me.CCe_NFeBindingSource
        Me.CCe_NFeDataGridView.Location = New System.Drawing.Point(147, 373)
        Me.CCe_NFeDataGridView.Name = "CCe_NFeDataGridView"
        Me.CCe_NFeDataGridView.ReadOnly = True
        Me.CCe_NFeDataGridView.Size = New System.Drawing.Size(858, 127)
        Me.CCe_NFeDataGridView.TabIndex = 31
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(ProtocoloCCeLabel)
        Me.Panel1.Controls.Add(Me.ProtocoloCCeTextBox)
        Me.Panel1.Controls.Add(CStatusCCeLabel)
        Me.Panel1.Controls.Add(Me.CStatusCCeTextBox)
        Me.Panel1.Controls.Add(MotivoStatusCCeLabel)
        Me.Panel1.Controls.Add(Me.MotivoStatusCCeTextBox)
        Me.Panel1.Controls.Add(TipoEventoCCeLabel)
        Me.Panel1.Controls.Add(Me.TipoEventoCCeTextBox)
        Me.Panel1.Controls.Add(EventoCCeLabel)
        Me.Panel1.Controls.Add(Me.EventoCCeTextBox)
        Me.Panel1.Controls.Add(DhRecbtoCCeLabel)
        Me.Panel1.Controls.Add(Me.DhRecbtoCCeMaskedTextBox)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(230, 586)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(91, 12)
        Me.Panel1.TabIndex = 33
        '
        'ProtocoloCCeTextBox
        '
        Me.ProtocoloCCeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CCe_NFeBindingSource, "ProtocoloCCe", True))
        Me.ProtocoloCCeTextBox.Location = New System.Drawing.Point(108, 8)
        Me.ProtocoloCCeTextBox.Name = "ProtocoloCCeTextBox"
        Me.ProtocoloCCeTextBox.Size = New System.Drawing.Size(116, 23)
        Me.ProtocoloCCeTextBox.TabIndex = 11
        '
        'CStatusCCeTextBox
        '
        Me.CStatusCCeTextBox.DataBindings.Add("Text", Me.CCe_NFeBindingSource, "cStatusCCe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CStatusCCeTextBox.Location = New System.Drawing.Point(101, 44)
        Me.CStatusCCeTextBox.Name = "CStatusCCeTextBox"
        Me.CStatusCCeTextBox.Size = New System.Drawing.Size(116, 23)
        Me.CStatusCCeTextBox.TabIndex = 9
        '
        'MotivoStatusCCeTextBox
        '
        Me.MotivoStatusCCeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CCe_NFeBindingSource, "MotivoStatusCCe", True))
        Me.MotivoStatusCCeTextBox.Location = New System.Drawing.Point(131, 90)
        Me.MotivoStatusCCeTextBox.Name = "MotivoStatusCCeTextBox"
        Me.MotivoStatusCCeTextBox.Size = New System.Drawing.Size(116, 23)
        Me.MotivoStatusCCeTextBox.TabIndex = 7
        '
        'TipoEventoCCeTextBox
        '
        Me.TipoEventoCCeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CCe_NFeBindingSource, "TipoEventoCCe", True))
        Me.TipoEventoCCeTextBox.Location = New System.Drawing.Point(169, 10)
        Me.TipoEventoCCeTextBox.Name = "TipoEventoCCeTextBox"
        Me.TipoEventoCCeTextBox.Size = New System.Drawing.Size(116, 23)
        Me.TipoEventoCCeTextBox.TabIndex = 5
        '
        'EventoCCeTextBox
        '
        Me.EventoCCeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CCe_NFeBindingSource, "EventoCCe", True))
        Me.EventoCCeTextBox.Location = New System.Drawing.Point(126, 36)
        Me.EventoCCeTextBox.Name = "EventoCCeTextBox"
        Me.EventoCCeTextBox.Size = New System.Drawing.Size(116, 23)
        Me.EventoCCeTextBox.TabIndex = 3
        '
        'DhRecbtoCCeMaskedTextBox
        '
        Me.DhRecbtoCCeMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CCe_NFeBindingSource, "DhRecbtoCCe", True))
        Me.DhRecbtoCCeMaskedTextBox.Location = New System.Drawing.Point(131, 68)
        Me.DhRecbtoCCeMaskedTextBox.Name = "DhRecbtoCCeMaskedTextBox"
        Me.DhRecbtoCCeMaskedTextBox.Size = New System.Drawing.Size(116, 23)
        Me.DhRecbtoCCeMaskedTextBox.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SeqEventoCCe, Me.cStatusCCe, Me.MotivoStatusCCe, Me.TipoEventoCCe, Me.DhRecbtoCCe, Me.EventoCCe, Me.ProtocoloCCe, Me.ControleCCeDataGridViewTextBoxColumn, Me.ControleNFeCabCCeDataGridViewTextBoxColumn, Me.SeqEventoCCeDataGridViewTextBoxColumn, Me.ChaveNFeCCeDataGridViewTextBoxColumn, Me.CNPJEmpresaCCeDataGridViewTextBoxColumn, Me.TextoCorrecaoDataGridViewTextBoxColumn, Me.CStatusCCeDataGridViewTextBoxColumn, Me.MotivoStatusCCeDataGridViewTextBoxColumn, Me.TipoEventoCCeDataGridViewTextBoxColumn, Me.EventoCCeDataGridViewTextBoxColumn, Me.DhRecbtoCCeDataGridViewTextBoxColumn, Me.ProtocoloCCeDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.CCe_NFeBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(147, 515)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(858, 140)
        Me.DataGridView1.TabIndex = 34
        '
        'SeqEventoCCe
        '
        Me.SeqEventoCCe.DataPropertyName = "SeqEventoCCe"
        Me.SeqEventoCCe.HeaderText = "Seq Evento"
        Me.SeqEventoCCe.Name = "SeqEventoCCe"
        Me.SeqEventoCCe.ReadOnly = True
        '
        'cStatusCCe
        '
        Me.cStatusCCe.DataPropertyName = "cStatusCCe"
        Me.cStatusCCe.HeaderText = "cStatus"
        Me.cStatusCCe.Name = "cStatusCCe"
        Me.cStatusCCe.ReadOnly = True
        '
        'MotivoStatusCCe
        '
        Me.MotivoStatusCCe.DataPropertyName = "MotivoStatusCCe"
        Me.MotivoStatusCCe.FillWeight = 300.0!
        Me.MotivoStatusCCe.HeaderText = "Motivo"
        Me.MotivoStatusCCe.Name = "MotivoStatusCCe"
        Me.MotivoStatusCCe.ReadOnly = True
        Me.MotivoStatusCCe.Width = 300
        '
        'TipoEventoCCe
        '
        Me.TipoEventoCCe.DataPropertyName = "TipoEventoCCe"
        Me.TipoEventoCCe.HeaderText = "Tipo Evento"
        Me.TipoEventoCCe.Name = "TipoEventoCCe"
        Me.TipoEventoCCe.ReadOnly = True
        '
        'DhRecbtoCCe
        '
        Me.DhRecbtoCCe.DataPropertyName = "DhRecbtoCCe"
        Me.DhRecbtoCCe.HeaderText = "Dh Recebimento"
        Me.DhRecbtoCCe.Name = "DhRecbtoCCe"
        Me.DhRecbtoCCe.ReadOnly = True
        '
        'EventoCCe
        '
        Me.EventoCCe.DataPropertyName = "EventoCCe"
        Me.EventoCCe.HeaderText = "Evento"
        Me.EventoCCe.Name = "EventoCCe"
        Me.EventoCCe.ReadOnly = True
        '
        'ProtocoloCCe
        '
        Me.ProtocoloCCe.DataPropertyName = "ProtocoloCCe"
        Me.ProtocoloCCe.HeaderText = "Protocolo"
        Me.ProtocoloCCe.Name = "ProtocoloCCe"
        Me.ProtocoloCCe.ReadOnly = True
        '
        'Cabecalho_NFeTableAdapter
        '
        Me.Cabecalho_NFeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Cabecalho_NFeTableAdapter = Me.Cabecalho_NFeTableAdapter
        Me.TableAdapterManager.Cad_Cidade_IBGETableAdapter = Nothing
        Me.TableAdapterManager.CadastroItens_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CCe_NFeTableAdapter = Me.CCe_NFeTableAdapter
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
        Me.TableAdapterManager.Xml_NFeTableAdapter = Nothing
        '
        'CCe_NFeTableAdapter
        '
        Me.CCe_NFeTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Location = New System.Drawing.Point(810, 148)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(195, 107)
        Me.Panel2.TabIndex = 99
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(615, 101)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 42)
        Me.Button1.TabIndex = 100
        Me.Button1.Text = "&Imprimir"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ControleCCeDataGridViewTextBoxColumn
        '
        Me.ControleCCeDataGridViewTextBoxColumn.DataPropertyName = "ControleCCe"
        Me.ControleCCeDataGridViewTextBoxColumn.HeaderText = "ControleCCe"
        Me.ControleCCeDataGridViewTextBoxColumn.Name = "ControleCCeDataGridViewTextBoxColumn"
        Me.ControleCCeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ControleNFeCabCCeDataGridViewTextBoxColumn
        '
        Me.ControleNFeCabCCeDataGridViewTextBoxColumn.DataPropertyName = "ControleNFeCabCCe"
        Me.ControleNFeCabCCeDataGridViewTextBoxColumn.HeaderText = "ControleNFeCabCCe"
        Me.ControleNFeCabCCeDataGridViewTextBoxColumn.Name = "ControleNFeCabCCeDataGridViewTextBoxColumn"
        Me.ControleNFeCabCCeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SeqEventoCCeDataGridViewTextBoxColumn
        '
        Me.SeqEventoCCeDataGridViewTextBoxColumn.DataPropertyName = "SeqEventoCCe"
        Me.SeqEventoCCeDataGridViewTextBoxColumn.HeaderText = "SeqEventoCCe"
        Me.SeqEventoCCeDataGridViewTextBoxColumn.Name = "SeqEventoCCeDataGridViewTextBoxColumn"
        Me.SeqEventoCCeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ChaveNFeCCeDataGridViewTextBoxColumn
        '
        Me.ChaveNFeCCeDataGridViewTextBoxColumn.DataPropertyName = "ChaveNFeCCe"
        Me.ChaveNFeCCeDataGridViewTextBoxColumn.HeaderText = "ChaveNFeCCe"
        Me.ChaveNFeCCeDataGridViewTextBoxColumn.Name = "ChaveNFeCCeDataGridViewTextBoxColumn"
        Me.ChaveNFeCCeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CNPJEmpresaCCeDataGridViewTextBoxColumn
        '
        Me.CNPJEmpresaCCeDataGridViewTextBoxColumn.DataPropertyName = "CNPJEmpresaCCe"
        Me.CNPJEmpresaCCeDataGridViewTextBoxColumn.HeaderText = "CNPJEmpresaCCe"
        Me.CNPJEmpresaCCeDataGridViewTextBoxColumn.Name = "CNPJEmpresaCCeDataGridViewTextBoxColumn"
        Me.CNPJEmpresaCCeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TextoCorrecaoDataGridViewTextBoxColumn
        '
        Me.TextoCorrecaoDataGridViewTextBoxColumn.DataPropertyName = "TextoCorrecao"
        Me.TextoCorrecaoDataGridViewTextBoxColumn.HeaderText = "TextoCorrecao"
        Me.TextoCorrecaoDataGridViewTextBoxColumn.Name = "TextoCorrecaoDataGridViewTextBoxColumn"
        Me.TextoCorrecaoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CStatusCCeDataGridViewTextBoxColumn
        '
        Me.CStatusCCeDataGridViewTextBoxColumn.DataPropertyName = "cStatusCCe"
        Me.CStatusCCeDataGridViewTextBoxColumn.HeaderText = "cStatusCCe"
        Me.CStatusCCeDataGridViewTextBoxColumn.Name = "CStatusCCeDataGridViewTextBoxColumn"
        Me.CStatusCCeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MotivoStatusCCeDataGridViewTextBoxColumn
        '
        Me.MotivoStatusCCeDataGridViewTextBoxColumn.DataPropertyName = "MotivoStatusCCe"
        Me.MotivoStatusCCeDataGridViewTextBoxColumn.HeaderText = "MotivoStatusCCe"
        Me.MotivoStatusCCeDataGridViewTextBoxColumn.Name = "MotivoStatusCCeDataGridViewTextBoxColumn"
        Me.MotivoStatusCCeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TipoEventoCCeDataGridViewTextBoxColumn
        '
        Me.TipoEventoCCeDataGridViewTextBoxColumn.DataPropertyName = "TipoEventoCCe"
        Me.TipoEventoCCeDataGridViewTextBoxColumn.HeaderText = "TipoEventoCCe"
        Me.TipoEventoCCeDataGridViewTextBoxColumn.Name = "TipoEventoCCeDataGridViewTextBoxColumn"
        Me.TipoEventoCCeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EventoCCeDataGridViewTextBoxColumn
        '
        Me.EventoCCeDataGridViewTextBoxColumn.DataPropertyName = "EventoCCe"
        Me.EventoCCeDataGridViewTextBoxColumn.HeaderText = "EventoCCe"
        Me.EventoCCeDataGridViewTextBoxColumn.Name = "EventoCCeDataGridViewTextBoxColumn"
        Me.EventoCCeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DhRecbtoCCeDataGridViewTextBoxColumn
        '
        Me.DhRecbtoCCeDataGridViewTextBoxColumn.DataPropertyName = "DhRecbtoCCe"
        Me.DhRecbtoCCeDataGridViewTextBoxColumn.HeaderText = "DhRecbtoCCe"
        Me.DhRecbtoCCeDataGridViewTextBoxColumn.Name = "DhRecbtoCCeDataGridViewTextBoxColumn"
        Me.DhRecbtoCCeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProtocoloCCeDataGridViewTextBoxColumn
        '
        Me.ProtocoloCCeDataGridViewTextBoxColumn.DataPropertyName = "ProtocoloCCe"
        Me.ProtocoloCCeDataGridViewTextBoxColumn.HeaderText = "ProtocoloCCe"
        Me.ProtocoloCCeDataGridViewTextBoxColumn.Name = "ProtocoloCCeDataGridViewTextBoxColumn"
        Me.ProtocoloCCeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CCe_NFeBindingSource
        '
        Me.CCe_NFeBindingSource.DataSource = Me.Cabecalho_NFeBindingSource
        Me.CCe_NFeBindingSource.DataMember = "Cabecalho_NFe_CCe_NFe"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SeqEventoCCe"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Seq Evento"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TextoCorrecao"
        Me.DataGridViewTextBoxColumn6.FillWeight = 500.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Texto Correção"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 500
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ChaveNFeCCe"
        Me.DataGridViewTextBoxColumn4.FillWeight = 300.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Chave"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 300
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CNPJEmpresaCCe"
        Me.DataGridViewTextBoxColumn5.HeaderText = "CNPJ"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ControleNFeCabCCe"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Controle NFe Cab"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleCCe"
        Me.DataGridViewTextBoxColumn1.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'IdNFeCabLabel
        '
        IdNFeCabLabel.AutoSize = True
        IdNFeCabLabel.Location = New System.Drawing.Point(335, 237)
        IdNFeCabLabel.Name = "IdNFeCabLabel"
        IdNFeCabLabel.Size = New System.Drawing.Size(66, 15)
        IdNFeCabLabel.TabIndex = 100
        IdNFeCabLabel.Text = "Chave NFe:"
        '
        'IdNFeCabTextBox
        '
        Me.IdNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "IdNFeCab", True))
        Me.IdNFeCabTextBox.Location = New System.Drawing.Point(407, 232)
        Me.IdNFeCabTextBox.Name = "IdNFeCabTextBox"
        Me.IdNFeCabTextBox.Size = New System.Drawing.Size(310, 23)
        Me.IdNFeCabTextBox.TabIndex = 101
        '
        'FrmCCe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1025, 697)
        Me.ControlBox = False
        Me.Controls.Add(IdNFeCabLabel)
        Me.Controls.Add(Me.IdNFeCabTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(LabelRetorno)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(LabelCCes)
        Me.Controls.Add(Me.CCe_NFeDataGridView)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.BtnEnviar)
        Me.Controls.Add(Me.BtnExcluir)
        Me.Controls.Add(Me.BtnGravar)
        Me.Controls.Add(Me.ButtonNovaNFe)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(ControleCCeLabel)
        Me.Controls.Add(ControleNFeCabCCeLabel)
        Me.Controls.Add(Me.ControleNFeCabCCeTextBox)
        Me.Controls.Add(SeqEventoCCeLabel)
        Me.Controls.Add(Me.SeqEventoCCeTextBox)
        Me.Controls.Add(ChaveNFeCCeLabel)
        Me.Controls.Add(Me.ChaveNFeCCeTextBox)
        Me.Controls.Add(CNPJEmpresaCCeLabel)
        Me.Controls.Add(Me.CNPJEmpresaCCeTextBox)
        Me.Controls.Add(TextoCorrecaoLabel)
        Me.Controls.Add(Me.TextoCorrecaoRichTextBox)
        Me.Controls.Add(Me.ControleCCeTextBox)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "FrmCCe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmCCe"
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.CCe_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CCe_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents Cabecalho_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cabecalho_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter
    Friend WithEvents TableAdapterManager As BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CCe_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.CCe_NFeTableAdapter
    Friend WithEvents CCe_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ControleCCeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ControleNFeCabCCeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeqEventoCCeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChaveNFeCCeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CNPJEmpresaCCeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextoCorrecaoRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents BtnSair As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnEnviar As System.Windows.Forms.Button
    Friend WithEvents BtnExcluir As System.Windows.Forms.Button
    Friend WithEvents BtnGravar As System.Windows.Forms.Button
    Friend WithEvents ButtonNovaNFe As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CCe_NFeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CStatusCCeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MotivoStatusCCeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TipoEventoCCeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EventoCCeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DhRecbtoCCeMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ProtocoloCCeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeqEventoCCe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cStatusCCe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MotivoStatusCCe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoEventoCCe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DhRecbtoCCe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EventoCCe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProtocoloCCe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ControleCCeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ControleNFeCabCCeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeqEventoCCeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChaveNFeCCeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNPJEmpresaCCeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextoCorrecaoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CStatusCCeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MotivoStatusCCeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoEventoCCeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EventoCCeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DhRecbtoCCeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProtocoloCCeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents IdNFeCabTextBox As System.Windows.Forms.TextBox
End Class
