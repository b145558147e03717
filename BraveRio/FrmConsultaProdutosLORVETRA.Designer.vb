<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConsultaProdutosLORVETRA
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxPesquisa = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TAB_ESTOQUEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.ControleEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.ProdutoEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CodigoBarrasEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.NCMSHEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.CFOPSaidaPdEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.UnidadeEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.PrVendaVarejo1EstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.OrigemTrbEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoTrbEstoqueTextBox = New System.Windows.Forms.TextBox()
        Me.TAB_ESTOQUEDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_ESTOQUETableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.TAB_ESTOQUETableAdapter()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TAB_ESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_ESTOQUEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ARQUIVOToolStripMenuItem
        '
        Me.ARQUIVOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SairToolStripMenuItem})
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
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
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Pesquisa:"
        '
        'TextBoxPesquisa
        '
        Me.TextBoxPesquisa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBoxPesquisa.Location = New System.Drawing.Point(74, 33)
        Me.TextBoxPesquisa.Name = "TextBoxPesquisa"
        Me.TextBoxPesquisa.Size = New System.Drawing.Size(450, 20)
        Me.TextBoxPesquisa.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ControleEstoqueTextBox, Me.ProdutoEstoqueTextBox, Me.CodigoBarrasEstoqueTextBox, Me.NCMSHEstoqueTextBox, Me.CFOPSaidaPdEstoqueTextBox, Me.UnidadeEstoqueTextBox, Me.PrVendaVarejo1EstoqueTextBox, Me.OrigemTrbEstoqueTextBox, Me.SituacaoTrbEstoqueTextBox})
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(574, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 10)
        Me.Panel1.TabIndex = 3
        Me.Panel1.Visible = False
        '
        'TAB_ESTOQUEBindingSource
        '
        Me.TAB_ESTOQUEBindingSource.DataMember = "TAB_ESTOQUE"
        Me.TAB_ESTOQUEBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ControleEstoqueTextBox
        '
        Me.ControleEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ControleEstoque", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ControleEstoqueTextBox.Location = New System.Drawing.Point(0, 0)
        Me.ControleEstoqueTextBox.Name = "ControleEstoqueTextBox"
        Me.ControleEstoqueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ControleEstoqueTextBox.TabIndex = 0
        '
        'ProdutoEstoqueTextBox
        '
        Me.ProdutoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ProdutoEstoque", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ProdutoEstoqueTextBox.Location = New System.Drawing.Point(0, 0)
        Me.ProdutoEstoqueTextBox.Name = "ProdutoEstoqueTextBox"
        Me.ProdutoEstoqueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProdutoEstoqueTextBox.TabIndex = 1
        '
        'CodigoBarrasEstoqueTextBox
        '
        Me.CodigoBarrasEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodigoBarrasEstoque", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CodigoBarrasEstoqueTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CodigoBarrasEstoqueTextBox.Name = "CodigoBarrasEstoqueTextBox"
        Me.CodigoBarrasEstoqueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CodigoBarrasEstoqueTextBox.TabIndex = 2
        '
        'NCMSHEstoqueTextBox
        '
        Me.NCMSHEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "NCMSHEstoque", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NCMSHEstoqueTextBox.Location = New System.Drawing.Point(0, 0)
        Me.NCMSHEstoqueTextBox.Name = "NCMSHEstoqueTextBox"
        Me.NCMSHEstoqueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NCMSHEstoqueTextBox.TabIndex = 3
        '
        'CFOPSaidaPdEstoqueTextBox
        '
        Me.CFOPSaidaPdEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CFOPSaidaPdEstoque", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CFOPSaidaPdEstoqueTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CFOPSaidaPdEstoqueTextBox.Name = "CFOPSaidaPdEstoqueTextBox"
        Me.CFOPSaidaPdEstoqueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CFOPSaidaPdEstoqueTextBox.TabIndex = 4
        '
        'UnidadeEstoqueTextBox
        '
        Me.UnidadeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "UnidadeEstoque", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.UnidadeEstoqueTextBox.Location = New System.Drawing.Point(0, 0)
        Me.UnidadeEstoqueTextBox.Name = "UnidadeEstoqueTextBox"
        Me.UnidadeEstoqueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UnidadeEstoqueTextBox.TabIndex = 5
        '
        'PrVendaVarejo1EstoqueTextBox
        '
        Me.PrVendaVarejo1EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaVarejo1Estoque", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.PrVendaVarejo1EstoqueTextBox.Location = New System.Drawing.Point(0, 0)
        Me.PrVendaVarejo1EstoqueTextBox.Name = "PrVendaVarejo1EstoqueTextBox"
        Me.PrVendaVarejo1EstoqueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrVendaVarejo1EstoqueTextBox.TabIndex = 6
        '
        'OrigemTrbEstoqueTextBox
        '
        Me.OrigemTrbEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "OrigemTrbEstoque", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.OrigemTrbEstoqueTextBox.Location = New System.Drawing.Point(0, 0)
        Me.OrigemTrbEstoqueTextBox.Name = "OrigemTrbEstoqueTextBox"
        Me.OrigemTrbEstoqueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OrigemTrbEstoqueTextBox.TabIndex = 7
        '
        'SituacaoTrbEstoqueTextBox
        '
        Me.SituacaoTrbEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SituacaoTrbEstoque", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.SituacaoTrbEstoqueTextBox.Location = New System.Drawing.Point(0, 0)
        Me.SituacaoTrbEstoqueTextBox.Name = "SituacaoTrbEstoqueTextBox"
        Me.SituacaoTrbEstoqueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SituacaoTrbEstoqueTextBox.TabIndex = 8
        '
        'TAB_ESTOQUEDataGridView
        '
        Me.TAB_ESTOQUEDataGridView.AllowUserToAddRows = False
        Me.TAB_ESTOQUEDataGridView.AllowUserToDeleteRows = False
        Me.TAB_ESTOQUEDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_ESTOQUEDataGridView.AutoGenerateColumns = False
        Me.TAB_ESTOQUEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_ESTOQUEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.TAB_ESTOQUEDataGridView.DataSource = Me.TAB_ESTOQUEBindingSource
        Me.TAB_ESTOQUEDataGridView.Location = New System.Drawing.Point(12, 62)
        Me.TAB_ESTOQUEDataGridView.Name = "TAB_ESTOQUEDataGridView"
        Me.TAB_ESTOQUEDataGridView.ReadOnly = True
        Me.TAB_ESTOQUEDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TAB_ESTOQUEDataGridView.Size = New System.Drawing.Size(760, 388)
        Me.TAB_ESTOQUEDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CodigoBarrasEstoque"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Código"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ProdutoEstoque"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Produto"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 320
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "UnidadeEstoque"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Un"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PrVendaVarejo1Estoque"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Preço"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 90
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "NCMSHEstoque"
        Me.DataGridViewTextBoxColumn5.HeaderText = "NCM"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'TAB_ESTOQUETableAdapter
        '
        Me.TAB_ESTOQUETableAdapter.ClearBeforeFill = True
        '
        'FrmConsultaProdutosLORVETRA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 462)
        Me.Controls.Add(Me.TAB_ESTOQUEDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBoxPesquisa)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmConsultaProdutosLORVETRA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta Produtos"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TAB_ESTOQUEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_ESTOQUEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPesquisa As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TAB_ESTOQUEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents ControleEstoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProdutoEstoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodigoBarrasEstoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NCMSHEstoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CFOPSaidaPdEstoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnidadeEstoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrVendaVarejo1EstoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrigemTrbEstoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SituacaoTrbEstoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TAB_ESTOQUEDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAB_ESTOQUETableAdapter As BraveRio.DadosNFeDataSetTableAdapters.TAB_ESTOQUETableAdapter
End Class
