<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInultilizar
    Inherits System.Windows.Forms.Form

    'descartar substituições de formulário para limpar a lista de componentes.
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
        Dim ControleInultLabel As System.Windows.Forms.Label
        Dim CnpjEmpresaInultLabel As System.Windows.Forms.Label
        Dim ModNFeInultLabel As System.Windows.Forms.Label
        Dim AnoInultLabel As System.Windows.Forms.Label
        Dim SerieInultLabel As System.Windows.Forms.Label
        Dim NumInicialInultLabel As System.Windows.Forms.Label
        Dim NumFinalInultLabel As System.Windows.Forms.Label
        Dim MotivoInultLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInultilizar))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AnoInultComboBox = New System.Windows.Forms.ComboBox()
        Me.Inultilzacao_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.TipoAmbienteNFeCabComboBox = New System.Windows.Forms.ComboBox()
        Me.ControleInultTextBox = New System.Windows.Forms.TextBox()
        Me.CnpjEmpresaInultMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.ModNFeInultComboBox = New System.Windows.Forms.ComboBox()
        Me.SerieInultTextBox = New System.Windows.Forms.TextBox()
        Me.NumInicialInultComboBox = New System.Windows.Forms.ComboBox()
        Me.NumFinalInultComboBox = New System.Windows.Forms.ComboBox()
        Me.MotivoInultRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.Inultilzacao_NFeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Inultilzacao_NFeBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Inultilzacao_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Inultilzacao_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Inultilzacao_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        ControleInultLabel = New System.Windows.Forms.Label()
        CnpjEmpresaInultLabel = New System.Windows.Forms.Label()
        ModNFeInultLabel = New System.Windows.Forms.Label()
        AnoInultLabel = New System.Windows.Forms.Label()
        SerieInultLabel = New System.Windows.Forms.Label()
        NumInicialInultLabel = New System.Windows.Forms.Label()
        NumFinalInultLabel = New System.Windows.Forms.Label()
        MotivoInultLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Inultilzacao_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inultilzacao_NFeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Inultilzacao_NFeBindingNavigator.SuspendLayout()
        CType(Me.Inultilzacao_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ControleInultLabel
        '
        ControleInultLabel.AutoSize = True
        ControleInultLabel.Location = New System.Drawing.Point(6, 19)
        ControleInultLabel.Name = "ControleInultLabel"
        ControleInultLabel.Size = New System.Drawing.Size(52, 15)
        ControleInultLabel.TabIndex = 0
        ControleInultLabel.Text = "&Controle"
        '
        'CnpjEmpresaInultLabel
        '
        CnpjEmpresaInultLabel.AutoSize = True
        CnpjEmpresaInultLabel.Location = New System.Drawing.Point(61, 19)
        CnpjEmpresaInultLabel.Name = "CnpjEmpresaInultLabel"
        CnpjEmpresaInultLabel.Size = New System.Drawing.Size(79, 15)
        CnpjEmpresaInultLabel.TabIndex = 4
        CnpjEmpresaInultLabel.Text = "Cnpj Empresa"
        '
        'ModNFeInultLabel
        '
        ModNFeInultLabel.AutoSize = True
        ModNFeInultLabel.Location = New System.Drawing.Point(189, 19)
        ModNFeInultLabel.Name = "ModNFeInultLabel"
        ModNFeInultLabel.Size = New System.Drawing.Size(48, 15)
        ModNFeInultLabel.TabIndex = 6
        ModNFeInultLabel.Text = "&Modelo"
        '
        'AnoInultLabel
        '
        AnoInultLabel.AutoSize = True
        AnoInultLabel.Location = New System.Drawing.Point(240, 19)
        AnoInultLabel.Name = "AnoInultLabel"
        AnoInultLabel.Size = New System.Drawing.Size(29, 15)
        AnoInultLabel.TabIndex = 8
        AnoInultLabel.Text = "&Ano"
        '
        'SerieInultLabel
        '
        SerieInultLabel.AutoSize = True
        SerieInultLabel.Location = New System.Drawing.Point(309, 19)
        SerieInultLabel.Name = "SerieInultLabel"
        SerieInultLabel.Size = New System.Drawing.Size(33, 15)
        SerieInultLabel.TabIndex = 10
        SerieInultLabel.Text = "&Série"
        '
        'NumInicialInultLabel
        '
        NumInicialInultLabel.AutoSize = True
        NumInicialInultLabel.Location = New System.Drawing.Point(363, 19)
        NumInicialInultLabel.Name = "NumInicialInultLabel"
        NumInicialInultLabel.Size = New System.Drawing.Size(68, 15)
        NumInicialInultLabel.TabIndex = 12
        NumInicialInultLabel.Text = "&Num Inicial"
        '
        'NumFinalInultLabel
        '
        NumFinalInultLabel.AutoSize = True
        NumFinalInultLabel.Location = New System.Drawing.Point(438, 19)
        NumFinalInultLabel.Name = "NumFinalInultLabel"
        NumFinalInultLabel.Size = New System.Drawing.Size(62, 15)
        NumFinalInultLabel.TabIndex = 14
        NumFinalInultLabel.Text = "&Num Final"
        '
        'MotivoInultLabel
        '
        MotivoInultLabel.AutoSize = True
        MotivoInultLabel.Location = New System.Drawing.Point(21, 82)
        MotivoInultLabel.Name = "MotivoInultLabel"
        MotivoInultLabel.Size = New System.Drawing.Size(45, 15)
        MotivoInultLabel.TabIndex = 16
        MotivoInultLabel.Text = "&Motivo"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(573, 19)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(59, 15)
        Label1.TabIndex = 19
        Label1.Text = "&Ambiente"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.AnoInultComboBox)
        Me.GroupBox1.Controls.Add(Me.TipoAmbienteNFeCabComboBox)
        Me.GroupBox1.Controls.Add(ControleInultLabel)
        Me.GroupBox1.Controls.Add(Me.ControleInultTextBox)
        Me.GroupBox1.Controls.Add(CnpjEmpresaInultLabel)
        Me.GroupBox1.Controls.Add(Me.CnpjEmpresaInultMaskedTextBox)
        Me.GroupBox1.Controls.Add(ModNFeInultLabel)
        Me.GroupBox1.Controls.Add(Me.ModNFeInultComboBox)
        Me.GroupBox1.Controls.Add(AnoInultLabel)
        Me.GroupBox1.Controls.Add(SerieInultLabel)
        Me.GroupBox1.Controls.Add(Me.SerieInultTextBox)
        Me.GroupBox1.Controls.Add(NumInicialInultLabel)
        Me.GroupBox1.Controls.Add(Me.NumInicialInultComboBox)
        Me.GroupBox1.Controls.Add(NumFinalInultLabel)
        Me.GroupBox1.Controls.Add(Me.NumFinalInultComboBox)
        Me.GroupBox1.Controls.Add(MotivoInultLabel)
        Me.GroupBox1.Controls.Add(Me.MotivoInultRichTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(724, 173)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Inutilização"
        '
        'AnoInultComboBox
        '
        Me.AnoInultComboBox.BackColor = System.Drawing.Color.Gold
        Me.AnoInultComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Inultilzacao_NFeBindingSource, "AnoInult", True))
        Me.AnoInultComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AnoInultComboBox.FormattingEnabled = True
        Me.AnoInultComboBox.Items.AddRange(New Object() {"2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020"})
        Me.AnoInultComboBox.Location = New System.Drawing.Point(243, 37)
        Me.AnoInultComboBox.Name = "AnoInultComboBox"
        Me.AnoInultComboBox.Size = New System.Drawing.Size(63, 23)
        Me.AnoInultComboBox.TabIndex = 9
        '
        'Inultilzacao_NFeBindingSource
        '
        Me.Inultilzacao_NFeBindingSource.DataMember = "Inultilzacao_NFe"
        Me.Inultilzacao_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Mono's Close validates every bound box, disabled ones too, and a blank number box cancels it: the number boxes a record may leave blank are bound through DataBindings.Add(..., formattingEnabled, OnPropertyChanged) (Mono's Binding constructor drops formattingEnabled), so a blank is left unparsed.
        '
        'TipoAmbienteNFeCabComboBox
        '
        Me.TipoAmbienteNFeCabComboBox.BackColor = System.Drawing.Color.Gold
        Me.TipoAmbienteNFeCabComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TipoAmbienteNFeCabComboBox.FormattingEnabled = True
        Me.TipoAmbienteNFeCabComboBox.Items.AddRange(New Object() {"1 - PRODUÇÃO", "2 - HOMOLOGAÇÃO"})
        Me.TipoAmbienteNFeCabComboBox.Location = New System.Drawing.Point(576, 37)
        Me.TipoAmbienteNFeCabComboBox.Name = "TipoAmbienteNFeCabComboBox"
        Me.TipoAmbienteNFeCabComboBox.Size = New System.Drawing.Size(138, 23)
        Me.TipoAmbienteNFeCabComboBox.TabIndex = 18
        Me.TipoAmbienteNFeCabComboBox.Text = "2 - HOMOLOGAÇÃO"
        '
        'ControleInultTextBox
        '
        Me.ControleInultTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ControleInultTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Inultilzacao_NFeBindingSource, "ControleInult", True))
        Me.ControleInultTextBox.Enabled = False
        Me.ControleInultTextBox.Location = New System.Drawing.Point(9, 37)
        Me.ControleInultTextBox.Name = "ControleInultTextBox"
        Me.ControleInultTextBox.Size = New System.Drawing.Size(49, 23)
        Me.ControleInultTextBox.TabIndex = 1
        '
        'CnpjEmpresaInultMaskedTextBox
        '
        Me.CnpjEmpresaInultMaskedTextBox.BackColor = System.Drawing.Color.Gold
        Me.CnpjEmpresaInultMaskedTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CnpjEmpresaInultMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Inultilzacao_NFeBindingSource, "CnpjEmpresaInult", True))
        Me.CnpjEmpresaInultMaskedTextBox.Location = New System.Drawing.Point(64, 37)
        Me.CnpjEmpresaInultMaskedTextBox.Name = "CnpjEmpresaInultMaskedTextBox"
        Me.CnpjEmpresaInultMaskedTextBox.Size = New System.Drawing.Size(123, 23)
        Me.CnpjEmpresaInultMaskedTextBox.TabIndex = 5
        '
        'ModNFeInultComboBox
        '
        Me.ModNFeInultComboBox.BackColor = System.Drawing.Color.Gold
        Me.ModNFeInultComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Inultilzacao_NFeBindingSource, "ModNFeInult", True))
        Me.ModNFeInultComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ModNFeInultComboBox.FormattingEnabled = True
        Me.ModNFeInultComboBox.Items.AddRange(New Object() {"55", "65"})
        Me.ModNFeInultComboBox.Location = New System.Drawing.Point(192, 37)
        Me.ModNFeInultComboBox.Name = "ModNFeInultComboBox"
        Me.ModNFeInultComboBox.Size = New System.Drawing.Size(45, 23)
        Me.ModNFeInultComboBox.TabIndex = 7
        '
        'SerieInultTextBox
        '
        Me.SerieInultTextBox.BackColor = System.Drawing.Color.Gold
        Me.SerieInultTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerieInultTextBox.DataBindings.Add("Text", Me.Inultilzacao_NFeBindingSource, "SerieInult", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.SerieInultTextBox.Location = New System.Drawing.Point(312, 37)
        Me.SerieInultTextBox.Name = "SerieInultTextBox"
        Me.SerieInultTextBox.Size = New System.Drawing.Size(45, 23)
        Me.SerieInultTextBox.TabIndex = 11
        '
        'NumInicialInultComboBox
        '
        Me.NumInicialInultComboBox.BackColor = System.Drawing.Color.Gold
        Me.NumInicialInultComboBox.DataBindings.Add("Text", Me.Inultilzacao_NFeBindingSource, "NumInicialInult", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NumInicialInultComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NumInicialInultComboBox.FormattingEnabled = True
        Me.NumInicialInultComboBox.Location = New System.Drawing.Point(366, 37)
        Me.NumInicialInultComboBox.Name = "NumInicialInultComboBox"
        Me.NumInicialInultComboBox.Size = New System.Drawing.Size(66, 23)
        Me.NumInicialInultComboBox.TabIndex = 13
        '
        'NumFinalInultComboBox
        '
        Me.NumFinalInultComboBox.BackColor = System.Drawing.Color.Gold
        Me.NumFinalInultComboBox.DataBindings.Add("Text", Me.Inultilzacao_NFeBindingSource, "NumFinalInult", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NumFinalInultComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NumFinalInultComboBox.FormattingEnabled = True
        Me.NumFinalInultComboBox.Location = New System.Drawing.Point(441, 37)
        Me.NumFinalInultComboBox.Name = "NumFinalInultComboBox"
        Me.NumFinalInultComboBox.Size = New System.Drawing.Size(66, 23)
        Me.NumFinalInultComboBox.TabIndex = 15
        '
        'MotivoInultRichTextBox
        '
        Me.MotivoInultRichTextBox.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MotivoInultRichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MotivoInultRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Inultilzacao_NFeBindingSource, "MotivoInult", True))
        Me.MotivoInultRichTextBox.ForeColor = System.Drawing.Color.White
        Me.MotivoInultRichTextBox.Location = New System.Drawing.Point(72, 82)
        Me.MotivoInultRichTextBox.Name = "MotivoInultRichTextBox"
        Me.MotivoInultRichTextBox.Size = New System.Drawing.Size(642, 81)
        Me.MotivoInultRichTextBox.TabIndex = 17
        Me.MotivoInultRichTextBox.Text = ""
        '
        'BtnCancelar
        '
        Me.BtnCancelar.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelar.ForeColor = System.Drawing.Color.White
        Me.BtnCancelar.Location = New System.Drawing.Point(406, 379)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(164, 42)
        Me.BtnCancelar.TabIndex = 60
        Me.BtnCancelar.Text = "&Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOK.ForeColor = System.Drawing.Color.White
        Me.BtnOK.Location = New System.Drawing.Point(586, 379)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(133, 42)
        Me.BtnOK.TabIndex = 59
        Me.BtnOK.Text = "&Ok"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'Inultilzacao_NFeBindingNavigator
        '
        Me.Inultilzacao_NFeBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Inultilzacao_NFeBindingNavigator.BindingSource = Me.Inultilzacao_NFeBindingSource
        Me.Inultilzacao_NFeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Inultilzacao_NFeBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Inultilzacao_NFeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Inultilzacao_NFeBindingNavigatorSaveItem})
        Me.Inultilzacao_NFeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Inultilzacao_NFeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Inultilzacao_NFeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Inultilzacao_NFeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Inultilzacao_NFeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Inultilzacao_NFeBindingNavigator.Name = "Inultilzacao_NFeBindingNavigator"
        Me.Inultilzacao_NFeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Inultilzacao_NFeBindingNavigator.Size = New System.Drawing.Size(731, 25)
        Me.Inultilzacao_NFeBindingNavigator.TabIndex = 61
        Me.Inultilzacao_NFeBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Inultilzacao_NFeBindingNavigatorSaveItem
        '
        Me.Inultilzacao_NFeBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Inultilzacao_NFeBindingNavigatorSaveItem.Image = CType(resources.GetObject("Inultilzacao_NFeBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Inultilzacao_NFeBindingNavigatorSaveItem.Name = "Inultilzacao_NFeBindingNavigatorSaveItem"
        Me.Inultilzacao_NFeBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Inultilzacao_NFeBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Inultilzacao_NFeDataGridView
        '
        Me.Inultilzacao_NFeDataGridView.AllowUserToAddRows = False
        Me.Inultilzacao_NFeDataGridView.AutoGenerateColumns = False
        Me.Inultilzacao_NFeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.Inultilzacao_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Inultilzacao_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.Inultilzacao_NFeDataGridView.DataSource = Me.Inultilzacao_NFeBindingSource
        Me.Inultilzacao_NFeDataGridView.Location = New System.Drawing.Point(4, 273)
        Me.Inultilzacao_NFeDataGridView.Name = "Inultilzacao_NFeDataGridView"
        Me.Inultilzacao_NFeDataGridView.Size = New System.Drawing.Size(723, 100)
        Me.Inultilzacao_NFeDataGridView.TabIndex = 61
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleInult"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CnpjEmpresaInult"
        Me.DataGridViewTextBoxColumn3.HeaderText = "CNPJ"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ModNFeInult"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Modelo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "AnoInult"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ano"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SerieInult"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Série"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "NumInicialInult"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Num Inicial"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "NumFinalInult"
        Me.DataGridViewTextBoxColumn8.HeaderText = "NumFinal"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 426)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(731, 22)
        Me.StatusStrip1.TabIndex = 63
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel4.Location = New System.Drawing.Point(0, 25)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(731, 61)
        Me.Panel4.TabIndex = 62
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(5, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(210, 40)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "&Inutilização NFe"
        '
        'Inultilzacao_NFeTableAdapter
        '
        Me.Inultilzacao_NFeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Cabecalho_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CadastroItens_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CCe_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CFOP_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CST_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Destinatario_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Duplicatas_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Emitente_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Fatura_NFeTableAdapter = Nothing
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Inultilzacao_NFeTableAdapter = Me.Inultilzacao_NFeTableAdapter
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
        'FrmInultilizar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(731, 448)
        Me.ControlBox = False
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Inultilzacao_NFeDataGridView)
        Me.Controls.Add(Me.Inultilzacao_NFeBindingNavigator)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BtnOK)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmInultilizar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmInultilizar"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Inultilzacao_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inultilzacao_NFeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Inultilzacao_NFeBindingNavigator.ResumeLayout(False)
        Me.Inultilzacao_NFeBindingNavigator.PerformLayout()
        CType(Me.Inultilzacao_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents BtnCancelar As Button
    Friend WithEvents BtnOK As Button
    Friend WithEvents DadosNFeDataSet As DadosNFeDataSet
    Friend WithEvents Inultilzacao_NFeBindingSource As BindingSource
    Friend WithEvents Inultilzacao_NFeTableAdapter As DadosNFeDataSetTableAdapters.Inultilzacao_NFeTableAdapter
    Friend WithEvents TableAdapterManager As DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Inultilzacao_NFeBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents Inultilzacao_NFeBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ControleInultTextBox As TextBox
    Friend WithEvents CnpjEmpresaInultMaskedTextBox As MaskedTextBox
    Friend WithEvents ModNFeInultComboBox As ComboBox
    Friend WithEvents SerieInultTextBox As TextBox
    Friend WithEvents NumInicialInultComboBox As ComboBox
    Friend WithEvents NumFinalInultComboBox As ComboBox
    Friend WithEvents MotivoInultRichTextBox As RichTextBox
    Friend WithEvents Inultilzacao_NFeDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents TipoAmbienteNFeCabComboBox As ComboBox
    Friend WithEvents AnoInultComboBox As ComboBox
End Class
