<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrincipalNFe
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
        Me.NFeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmitirNFeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsultarNFeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CartaCorrecaoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InutilizacaoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DanfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotasPorEmpresaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArquivosXmlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DestinatariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransportadorasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProdutosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FerramentasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabelasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtualizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ControleEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.CnpjEmitenteMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.NomeEmitenteTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Emitente_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NFeToolStripMenuItem, Me.CadastrosToolStripMenuItem, Me.FerramentasToolStripMenuItem, Me.SairToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'NFeToolStripMenuItem
        '
        Me.NFeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmitirNFeToolStripMenuItem, Me.ConsultarNFeToolStripMenuItem, Me.CartaCorrecaoToolStripMenuItem, Me.CancelamentoToolStripMenuItem, Me.InutilizacaoToolStripMenuItem, Me.DanfeToolStripMenuItem, Me.NotasPorEmpresaToolStripMenuItem, Me.ArquivosXmlToolStripMenuItem})
        Me.NFeToolStripMenuItem.Name = "NFeToolStripMenuItem"
        Me.NFeToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.NFeToolStripMenuItem.Text = "&NF-e"
        '
        'EmitirNFeToolStripMenuItem
        '
        Me.EmitirNFeToolStripMenuItem.Name = "EmitirNFeToolStripMenuItem"
        Me.EmitirNFeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EmitirNFeToolStripMenuItem.Text = "&Emitir NF-e"
        '
        'ConsultarNFeToolStripMenuItem
        '
        Me.ConsultarNFeToolStripMenuItem.Name = "ConsultarNFeToolStripMenuItem"
        Me.ConsultarNFeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ConsultarNFeToolStripMenuItem.Text = "&Consultar NF-e"
        '
        'CartaCorrecaoToolStripMenuItem
        '
        Me.CartaCorrecaoToolStripMenuItem.Name = "CartaCorrecaoToolStripMenuItem"
        Me.CartaCorrecaoToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CartaCorrecaoToolStripMenuItem.Text = "Carta de C&orreção"
        '
        'CancelamentoToolStripMenuItem
        '
        Me.CancelamentoToolStripMenuItem.Name = "CancelamentoToolStripMenuItem"
        Me.CancelamentoToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CancelamentoToolStripMenuItem.Text = "C&ancelamento"
        '
        'InutilizacaoToolStripMenuItem
        '
        Me.InutilizacaoToolStripMenuItem.Name = "InutilizacaoToolStripMenuItem"
        Me.InutilizacaoToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.InutilizacaoToolStripMenuItem.Text = "&Inutilização"
        '
        'DanfeToolStripMenuItem
        '
        Me.DanfeToolStripMenuItem.Name = "DanfeToolStripMenuItem"
        Me.DanfeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DanfeToolStripMenuItem.Text = "&DANFE"
        '
        'NotasPorEmpresaToolStripMenuItem
        '
        Me.NotasPorEmpresaToolStripMenuItem.Name = "NotasPorEmpresaToolStripMenuItem"
        Me.NotasPorEmpresaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NotasPorEmpresaToolStripMenuItem.Text = "Notas por Em&presa"
        '
        'ArquivosXmlToolStripMenuItem
        '
        Me.ArquivosXmlToolStripMenuItem.Name = "ArquivosXmlToolStripMenuItem"
        Me.ArquivosXmlToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ArquivosXmlToolStripMenuItem.Text = "Arquivos &Xml"
        '
        'CadastrosToolStripMenuItem
        '
        Me.CadastrosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientesToolStripMenuItem, Me.DestinatariosToolStripMenuItem, Me.TransportadorasToolStripMenuItem, Me.ProdutosToolStripMenuItem})
        Me.CadastrosToolStripMenuItem.Name = "CadastrosToolStripMenuItem"
        Me.CadastrosToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.CadastrosToolStripMenuItem.Text = "&Cadastros"
        '
        'ClientesToolStripMenuItem
        '
        Me.ClientesToolStripMenuItem.Name = "ClientesToolStripMenuItem"
        Me.ClientesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ClientesToolStripMenuItem.Text = "&Clientes"
        '
        'DestinatariosToolStripMenuItem
        '
        Me.DestinatariosToolStripMenuItem.Name = "DestinatariosToolStripMenuItem"
        Me.DestinatariosToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DestinatariosToolStripMenuItem.Text = "&Destinatários"
        '
        'TransportadorasToolStripMenuItem
        '
        Me.TransportadorasToolStripMenuItem.Name = "TransportadorasToolStripMenuItem"
        Me.TransportadorasToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TransportadorasToolStripMenuItem.Text = "&Transportadoras"
        '
        'ProdutosToolStripMenuItem
        '
        Me.ProdutosToolStripMenuItem.Name = "ProdutosToolStripMenuItem"
        Me.ProdutosToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ProdutosToolStripMenuItem.Text = "&Produtos"
        '
        'FerramentasToolStripMenuItem
        '
        Me.FerramentasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TabelasToolStripMenuItem, Me.AtualizarToolStripMenuItem})
        Me.FerramentasToolStripMenuItem.Name = "FerramentasToolStripMenuItem"
        Me.FerramentasToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.FerramentasToolStripMenuItem.Text = "&Ferramentas"
        '
        'TabelasToolStripMenuItem
        '
        Me.TabelasToolStripMenuItem.Name = "TabelasToolStripMenuItem"
        Me.TabelasToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TabelasToolStripMenuItem.Text = "&Tabelas"
        '
        'AtualizarToolStripMenuItem
        '
        Me.AtualizarToolStripMenuItem.Name = "AtualizarToolStripMenuItem"
        Me.AtualizarToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AtualizarToolStripMenuItem.Text = "&Atualizar Sistema"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.SairToolStripMenuItem.Text = "&Sair"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Empresa:"
        '
        'ControleEmitenteTextBox
        '
        Me.ControleEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emitente_NFeBindingSource, "ControleEmitente", True))
        Me.ControleEmitenteTextBox.Location = New System.Drawing.Point(70, 37)
        Me.ControleEmitenteTextBox.Name = "ControleEmitenteTextBox"
        Me.ControleEmitenteTextBox.ReadOnly = True
        Me.ControleEmitenteTextBox.Size = New System.Drawing.Size(50, 20)
        Me.ControleEmitenteTextBox.TabIndex = 2
        '
        'CnpjEmitenteMaskedTextBox
        '
        Me.CnpjEmitenteMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emitente_NFeBindingSource, "CnpjEmitente", True))
        Me.CnpjEmitenteMaskedTextBox.Location = New System.Drawing.Point(126, 37)
        Me.CnpjEmitenteMaskedTextBox.Name = "CnpjEmitenteMaskedTextBox"
        Me.CnpjEmitenteMaskedTextBox.ReadOnly = True
        Me.CnpjEmitenteMaskedTextBox.Size = New System.Drawing.Size(120, 20)
        Me.CnpjEmitenteMaskedTextBox.TabIndex = 3
        '
        'NomeEmitenteTextBox
        '
        Me.NomeEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emitente_NFeBindingSource, "NomeEmitente", True))
        Me.NomeEmitenteTextBox.Location = New System.Drawing.Point(252, 37)
        Me.NomeEmitenteTextBox.Name = "NomeEmitenteTextBox"
        Me.NomeEmitenteTextBox.ReadOnly = True
        Me.NomeEmitenteTextBox.Size = New System.Drawing.Size(360, 20)
        Me.NomeEmitenteTextBox.TabIndex = 4
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(12, 70)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox12.TabIndex = 5
        Me.PictureBox12.TabStop = False
        '
        'Emitente_NFeBindingSource
        '
        Me.Emitente_NFeBindingSource.DataMember = "Emitente_NFe"
        Me.Emitente_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Emitente_NFeTableAdapter
        '
        Me.Emitente_NFeTableAdapter.ClearBeforeFill = True
        '
        'FrmPrincipalNFe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 462)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.NomeEmitenteTextBox)
        Me.Controls.Add(Me.CnpjEmitenteMaskedTextBox)
        Me.Controls.Add(Me.ControleEmitenteTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmPrincipalNFe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NF-e"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents NFeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmitirNFeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsultarNFeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CartaCorrecaoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InutilizacaoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DanfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotasPorEmpresaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArquivosXmlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DestinatariosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransportadorasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProdutosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FerramentasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabelasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ControleEmitenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CnpjEmitenteMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents NomeEmitenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Emitente_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents Emitente_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter
End Class
