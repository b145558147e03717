<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConsultaClientes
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
        Me.TAB_CLIENTEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.ControleClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CGCClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CpfClienteTextBox = New System.Windows.Forms.TextBox()
        Me.NomeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.BairroClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CodMunicipioClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CidadeClienteTextBox = New System.Windows.Forms.TextBox()
        Me.EstadoClienteTextBox = New System.Windows.Forms.TextBox()
        Me.InscricaoEstadClienteTextBox = New System.Windows.Forms.TextBox()
        Me.CepClienteTextBox = New System.Windows.Forms.TextBox()
        Me.TelefoneClienteTextBox = New System.Windows.Forms.TextBox()
        Me.EMailClienteTextBox = New System.Windows.Forms.TextBox()
        Me.FisicaClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.JuridicaClienteCheckBox = New System.Windows.Forms.CheckBox()
        Me.TAB_CLIENTEDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAB_CLIENTETableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.TAB_CLIENTETableAdapter()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TAB_CLIENTEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TAB_CLIENTEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.ControleClienteTextBox, Me.CGCClienteTextBox, Me.CpfClienteTextBox, Me.NomeClienteTextBox, Me.EnderecoClienteTextBox, Me.BairroClienteTextBox, Me.CodMunicipioClienteTextBox, Me.CidadeClienteTextBox, Me.EstadoClienteTextBox, Me.InscricaoEstadClienteTextBox, Me.CepClienteTextBox, Me.TelefoneClienteTextBox, Me.EMailClienteTextBox, Me.FisicaClienteCheckBox, Me.JuridicaClienteCheckBox})
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(574, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 10)
        Me.Panel1.TabIndex = 3
        Me.Panel1.Visible = False
        '
        'TAB_CLIENTEBindingSource
        '
        Me.TAB_CLIENTEBindingSource.DataMember = "TAB_CLIENTE"
        Me.TAB_CLIENTEBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ControleClienteTextBox
        '
        Me.ControleClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "ControleCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.ControleClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.ControleClienteTextBox.Name = "ControleClienteTextBox"
        Me.ControleClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ControleClienteTextBox.TabIndex = 0
        '
        'CGCClienteTextBox
        '
        Me.CGCClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CGCCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CGCClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CGCClienteTextBox.Name = "CGCClienteTextBox"
        Me.CGCClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CGCClienteTextBox.TabIndex = 1
        '
        'CpfClienteTextBox
        '
        Me.CpfClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CpfCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CpfClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CpfClienteTextBox.Name = "CpfClienteTextBox"
        Me.CpfClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CpfClienteTextBox.TabIndex = 2
        '
        'NomeClienteTextBox
        '
        Me.NomeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "NomeCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NomeClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.NomeClienteTextBox.Name = "NomeClienteTextBox"
        Me.NomeClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NomeClienteTextBox.TabIndex = 3
        '
        'EnderecoClienteTextBox
        '
        Me.EnderecoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "EnderecoCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.EnderecoClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.EnderecoClienteTextBox.Name = "EnderecoClienteTextBox"
        Me.EnderecoClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EnderecoClienteTextBox.TabIndex = 4
        '
        'BairroClienteTextBox
        '
        Me.BairroClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "BairroCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.BairroClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.BairroClienteTextBox.Name = "BairroClienteTextBox"
        Me.BairroClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BairroClienteTextBox.TabIndex = 5
        '
        'CodMunicipioClienteTextBox
        '
        Me.CodMunicipioClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CodMunicipioCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CodMunicipioClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CodMunicipioClienteTextBox.Name = "CodMunicipioClienteTextBox"
        Me.CodMunicipioClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CodMunicipioClienteTextBox.TabIndex = 6
        '
        'CidadeClienteTextBox
        '
        Me.CidadeClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CidadeCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CidadeClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CidadeClienteTextBox.Name = "CidadeClienteTextBox"
        Me.CidadeClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CidadeClienteTextBox.TabIndex = 7
        '
        'EstadoClienteTextBox
        '
        Me.EstadoClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "EstadoCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.EstadoClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.EstadoClienteTextBox.Name = "EstadoClienteTextBox"
        Me.EstadoClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EstadoClienteTextBox.TabIndex = 8
        '
        'InscricaoEstadClienteTextBox
        '
        Me.InscricaoEstadClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "InscricaoEstadCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.InscricaoEstadClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.InscricaoEstadClienteTextBox.Name = "InscricaoEstadClienteTextBox"
        Me.InscricaoEstadClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InscricaoEstadClienteTextBox.TabIndex = 9
        '
        'CepClienteTextBox
        '
        Me.CepClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "CepCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.CepClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CepClienteTextBox.Name = "CepClienteTextBox"
        Me.CepClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CepClienteTextBox.TabIndex = 10
        '
        'TelefoneClienteTextBox
        '
        Me.TelefoneClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "TelefoneCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TelefoneClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.TelefoneClienteTextBox.Name = "TelefoneClienteTextBox"
        Me.TelefoneClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TelefoneClienteTextBox.TabIndex = 11
        '
        'EMailClienteTextBox
        '
        Me.EMailClienteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CLIENTEBindingSource, "eMailCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.EMailClienteTextBox.Location = New System.Drawing.Point(0, 0)
        Me.EMailClienteTextBox.Name = "EMailClienteTextBox"
        Me.EMailClienteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EMailClienteTextBox.TabIndex = 12
        '
        'FisicaClienteCheckBox
        '
        Me.FisicaClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_CLIENTEBindingSource, "FisicaCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never, False))
        Me.FisicaClienteCheckBox.Location = New System.Drawing.Point(0, 0)
        Me.FisicaClienteCheckBox.Name = "FisicaClienteCheckBox"
        Me.FisicaClienteCheckBox.Size = New System.Drawing.Size(100, 24)
        Me.FisicaClienteCheckBox.TabIndex = 13
        Me.FisicaClienteCheckBox.Text = "FisicaCliente"
        '
        'JuridicaClienteCheckBox
        '
        Me.JuridicaClienteCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TAB_CLIENTEBindingSource, "JuridicaCliente", True, System.Windows.Forms.DataSourceUpdateMode.Never, False))
        Me.JuridicaClienteCheckBox.Location = New System.Drawing.Point(0, 0)
        Me.JuridicaClienteCheckBox.Name = "JuridicaClienteCheckBox"
        Me.JuridicaClienteCheckBox.Size = New System.Drawing.Size(100, 24)
        Me.JuridicaClienteCheckBox.TabIndex = 14
        Me.JuridicaClienteCheckBox.Text = "JuridicaCliente"
        '
        'TAB_CLIENTEDataGridView
        '
        Me.TAB_CLIENTEDataGridView.AllowUserToAddRows = False
        Me.TAB_CLIENTEDataGridView.AllowUserToDeleteRows = False
        Me.TAB_CLIENTEDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TAB_CLIENTEDataGridView.AutoGenerateColumns = False
        Me.TAB_CLIENTEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TAB_CLIENTEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.TAB_CLIENTEDataGridView.DataSource = Me.TAB_CLIENTEBindingSource
        Me.TAB_CLIENTEDataGridView.Location = New System.Drawing.Point(12, 62)
        Me.TAB_CLIENTEDataGridView.Name = "TAB_CLIENTEDataGridView"
        Me.TAB_CLIENTEDataGridView.ReadOnly = True
        Me.TAB_CLIENTEDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TAB_CLIENTEDataGridView.Size = New System.Drawing.Size(760, 388)
        Me.TAB_CLIENTEDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleCliente"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "NomeCliente"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 280
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CGCCliente"
        Me.DataGridViewTextBoxColumn3.HeaderText = "CNPJ"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CpfCliente"
        Me.DataGridViewTextBoxColumn4.HeaderText = "CPF"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 100
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CidadeCliente"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Cidade"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 140
        '
        'TAB_CLIENTETableAdapter
        '
        Me.TAB_CLIENTETableAdapter.ClearBeforeFill = True
        '
        'FrmConsultaClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 462)
        Me.Controls.Add(Me.TAB_CLIENTEDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBoxPesquisa)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmConsultaClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta Clientes"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TAB_CLIENTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAB_CLIENTEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPesquisa As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TAB_CLIENTEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents ControleClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CGCClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CpfClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnderecoClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BairroClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodMunicipioClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CidadeClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EstadoClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InscricaoEstadClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CepClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefoneClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMailClienteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FisicaClienteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents JuridicaClienteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TAB_CLIENTEDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAB_CLIENTETableAdapter As BraveRio.DadosNFeDataSetTableAdapters.TAB_CLIENTETableAdapter
End Class
