<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CidadesIBGE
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
        Dim CodigoLabel As System.Windows.Forms.Label
        Dim CEstadoLabel As System.Windows.Forms.Label
        Dim EstadoLabel As System.Windows.Forms.Label
        Dim CCidadeLabel As System.Windows.Forms.Label
        Dim CidadeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CidadesIBGE))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.Cad_Cidade_IBGEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cad_Cidade_IBGETableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Cad_Cidade_IBGETableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.Cad_Cidade_IBGEBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Cad_Cidade_IBGEBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.CodigoTextBox = New System.Windows.Forms.TextBox()
        Me.CEstadoTextBox = New System.Windows.Forms.TextBox()
        Me.EstadoTextBox = New System.Windows.Forms.TextBox()
        Me.CCidadeTextBox = New System.Windows.Forms.TextBox()
        Me.CidadeTextBox = New System.Windows.Forms.TextBox()
        Me.Cad_Cidade_IBGEDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CodigoLabel = New System.Windows.Forms.Label()
        CEstadoLabel = New System.Windows.Forms.Label()
        EstadoLabel = New System.Windows.Forms.Label()
        CCidadeLabel = New System.Windows.Forms.Label()
        CidadeLabel = New System.Windows.Forms.Label()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cad_Cidade_IBGEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cad_Cidade_IBGEBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cad_Cidade_IBGEBindingNavigator.SuspendLayout()
        CType(Me.Cad_Cidade_IBGEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CodigoLabel
        '
        CodigoLabel.AutoSize = True
        CodigoLabel.Location = New System.Drawing.Point(268, 275)
        CodigoLabel.Name = "CodigoLabel"
        CodigoLabel.Size = New System.Drawing.Size(48, 15)
        CodigoLabel.TabIndex = 3
        CodigoLabel.Text = "Codigo:"
        '
        'CEstadoLabel
        '
        CEstadoLabel.AutoSize = True
        CEstadoLabel.Location = New System.Drawing.Point(268, 304)
        CEstadoLabel.Name = "CEstadoLabel"
        CEstadoLabel.Size = New System.Drawing.Size(55, 15)
        CEstadoLabel.TabIndex = 5
        CEstadoLabel.Text = "c Estado:"
        '
        'EstadoLabel
        '
        EstadoLabel.AutoSize = True
        EstadoLabel.Location = New System.Drawing.Point(99, 222)
        EstadoLabel.Name = "EstadoLabel"
        EstadoLabel.Size = New System.Drawing.Size(46, 15)
        EstadoLabel.TabIndex = 7
        EstadoLabel.Text = "Estado:"
        '
        'CCidadeLabel
        '
        CCidadeLabel.AutoSize = True
        CCidadeLabel.Location = New System.Drawing.Point(99, 251)
        CCidadeLabel.Name = "CCidadeLabel"
        CCidadeLabel.Size = New System.Drawing.Size(56, 15)
        CCidadeLabel.TabIndex = 9
        CCidadeLabel.Text = "c Cidade:"
        '
        'CidadeLabel
        '
        CidadeLabel.AutoSize = True
        CidadeLabel.Location = New System.Drawing.Point(99, 280)
        CidadeLabel.Name = "CidadeLabel"
        CidadeLabel.Size = New System.Drawing.Size(47, 15)
        CidadeLabel.TabIndex = 11
        CidadeLabel.Text = "Cidade:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(561, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 417)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(561, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Mono's Close validates every bound box, disabled ones too, and a blank number box cancels it: the number boxes a record may leave blank are bound through DataBindings.Add(..., formattingEnabled, OnPropertyChanged) (Mono's Binding constructor drops formattingEnabled), so a blank is left unparsed.
        '
        'Cad_Cidade_IBGEBindingSource
        '
        Me.Cad_Cidade_IBGEBindingSource.DataMember = "Cad_Cidade_IBGE"
        Me.Cad_Cidade_IBGEBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'Cad_Cidade_IBGETableAdapter
        '
        Me.Cad_Cidade_IBGETableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Cabecalho_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Cad_Cidade_IBGETableAdapter = Me.Cad_Cidade_IBGETableAdapter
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
        Me.TableAdapterManager.Xml_NFeTableAdapter = Nothing
        '
        'Cad_Cidade_IBGEBindingNavigator
        '
        Me.Cad_Cidade_IBGEBindingNavigator.AddNewItem = Nothing
        Me.Cad_Cidade_IBGEBindingNavigator.BindingSource = Me.Cad_Cidade_IBGEBindingSource
        Me.Cad_Cidade_IBGEBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Cad_Cidade_IBGEBindingNavigator.DeleteItem = Nothing
        Me.Cad_Cidade_IBGEBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.Cad_Cidade_IBGEBindingNavigatorSaveItem, Me.ToolStripButton1})
        Me.Cad_Cidade_IBGEBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.Cad_Cidade_IBGEBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Cad_Cidade_IBGEBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Cad_Cidade_IBGEBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Cad_Cidade_IBGEBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Cad_Cidade_IBGEBindingNavigator.Name = "Cad_Cidade_IBGEBindingNavigator"
        Me.Cad_Cidade_IBGEBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Cad_Cidade_IBGEBindingNavigator.Size = New System.Drawing.Size(561, 25)
        Me.Cad_Cidade_IBGEBindingNavigator.TabIndex = 2
        Me.Cad_Cidade_IBGEBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de itens"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover primeiro"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posição"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posição atual"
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
        Me.BindingNavigatorMoveNextItem.Text = "Mover próximo"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Mover último"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Cad_Cidade_IBGEBindingNavigatorSaveItem
        '
        Me.Cad_Cidade_IBGEBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Cad_Cidade_IBGEBindingNavigatorSaveItem.Image = CType(resources.GetObject("Cad_Cidade_IBGEBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Cad_Cidade_IBGEBindingNavigatorSaveItem.Name = "Cad_Cidade_IBGEBindingNavigatorSaveItem"
        Me.Cad_Cidade_IBGEBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Cad_Cidade_IBGEBindingNavigatorSaveItem.Text = "Salvar Dados"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'CodigoTextBox
        '
        Me.CodigoTextBox.DataBindings.Add("Text", Me.Cad_Cidade_IBGEBindingSource, "Codigo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodigoTextBox.Location = New System.Drawing.Point(330, 272)
        Me.CodigoTextBox.Name = "CodigoTextBox"
        Me.CodigoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodigoTextBox.TabIndex = 4
        '
        'CEstadoTextBox
        '
        Me.CEstadoTextBox.DataBindings.Add("Text", Me.Cad_Cidade_IBGEBindingSource, "cEstado", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CEstadoTextBox.Location = New System.Drawing.Point(330, 301)
        Me.CEstadoTextBox.Name = "CEstadoTextBox"
        Me.CEstadoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CEstadoTextBox.TabIndex = 6
        '
        'EstadoTextBox
        '
        Me.EstadoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cad_Cidade_IBGEBindingSource, "Estado", True))
        Me.EstadoTextBox.Location = New System.Drawing.Point(161, 219)
        Me.EstadoTextBox.Name = "EstadoTextBox"
        Me.EstadoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EstadoTextBox.TabIndex = 8
        '
        'CCidadeTextBox
        '
        Me.CCidadeTextBox.DataBindings.Add("Text", Me.Cad_Cidade_IBGEBindingSource, "cCidade", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CCidadeTextBox.Location = New System.Drawing.Point(161, 248)
        Me.CCidadeTextBox.Name = "CCidadeTextBox"
        Me.CCidadeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CCidadeTextBox.TabIndex = 10
        '
        'CidadeTextBox
        '
        Me.CidadeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cad_Cidade_IBGEBindingSource, "Cidade", True))
        Me.CidadeTextBox.Location = New System.Drawing.Point(161, 277)
        Me.CidadeTextBox.Name = "CidadeTextBox"
        Me.CidadeTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CidadeTextBox.TabIndex = 12
        '
        'Cad_Cidade_IBGEDataGridView
        '
        Me.Cad_Cidade_IBGEDataGridView.AllowUserToAddRows = False
        Me.Cad_Cidade_IBGEDataGridView.AutoGenerateColumns = False
        Me.Cad_Cidade_IBGEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Cad_Cidade_IBGEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.Cad_Cidade_IBGEDataGridView.DataSource = Me.Cad_Cidade_IBGEBindingSource
        Me.Cad_Cidade_IBGEDataGridView.Location = New System.Drawing.Point(0, 193)
        Me.Cad_Cidade_IBGEDataGridView.Name = "Cad_Cidade_IBGEDataGridView"
        Me.Cad_Cidade_IBGEDataGridView.Size = New System.Drawing.Size(561, 206)
        Me.Cad_Cidade_IBGEDataGridView.TabIndex = 13
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Cidade"
        Me.DataGridViewTextBoxColumn5.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Cidade"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cEstado"
        Me.DataGridViewTextBoxColumn2.HeaderText = "cEstado"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Estado"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Estado"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cCidade"
        Me.DataGridViewTextBoxColumn4.HeaderText = "cCidade"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 49)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(561, 72)
        Me.Panel1.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(258, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cidades IBGE de Todo Brasil"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 164)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(365, 23)
        Me.TextBox1.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Pesquisa"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(393, 164)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(474, 163)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Sair"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CidadesIBGE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 439)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Cad_Cidade_IBGEDataGridView)
        Me.Controls.Add(CodigoLabel)
        Me.Controls.Add(Me.CodigoTextBox)
        Me.Controls.Add(CEstadoLabel)
        Me.Controls.Add(Me.CEstadoTextBox)
        Me.Controls.Add(EstadoLabel)
        Me.Controls.Add(Me.EstadoTextBox)
        Me.Controls.Add(CCidadeLabel)
        Me.Controls.Add(Me.CCidadeTextBox)
        Me.Controls.Add(CidadeLabel)
        Me.Controls.Add(Me.CidadeTextBox)
        Me.Controls.Add(Me.Cad_Cidade_IBGEBindingNavigator)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "CidadesIBGE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CidadesIBGE"
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cad_Cidade_IBGEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cad_Cidade_IBGEBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cad_Cidade_IBGEBindingNavigator.ResumeLayout(False)
        Me.Cad_Cidade_IBGEBindingNavigator.PerformLayout()
        CType(Me.Cad_Cidade_IBGEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents DadosNFeDataSet As DadosNFeDataSet
    Friend WithEvents Cad_Cidade_IBGEBindingSource As BindingSource
    Friend WithEvents Cad_Cidade_IBGETableAdapter As DadosNFeDataSetTableAdapters.Cad_Cidade_IBGETableAdapter
    Friend WithEvents TableAdapterManager As DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Cad_Cidade_IBGEBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents Cad_Cidade_IBGEBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents CodigoTextBox As TextBox
    Friend WithEvents CEstadoTextBox As TextBox
    Friend WithEvents EstadoTextBox As TextBox
    Friend WithEvents CCidadeTextBox As TextBox
    Friend WithEvents CidadeTextBox As TextBox
    Friend WithEvents Cad_Cidade_IBGEDataGridView As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ToolStripButton1 As ToolStripButton
End Class
