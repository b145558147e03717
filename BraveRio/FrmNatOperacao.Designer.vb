<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNatOperacao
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
        Dim CodCFOPLabel As System.Windows.Forms.Label
        Dim DescricaoCFOPLabel As System.Windows.Forms.Label
        Dim ControleCFOPLabel As System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CodCFOPTextBox = New System.Windows.Forms.TextBox()
        Me.CFOP_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.DescricaoCFOPTextBox = New System.Windows.Forms.TextBox()
        Me.ControleCFOPTextBox = New System.Windows.Forms.TextBox()
        Me.CFOP_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.CFOP_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.CFOP_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxPesquisa = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        CodCFOPLabel = New System.Windows.Forms.Label()
        DescricaoCFOPLabel = New System.Windows.Forms.Label()
        ControleCFOPLabel = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.CFOP_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CFOP_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CodCFOPLabel
        '
        CodCFOPLabel.AutoSize = True
        CodCFOPLabel.Location = New System.Drawing.Point(11, 75)
        CodCFOPLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CodCFOPLabel.Name = "CodCFOPLabel"
        CodCFOPLabel.Size = New System.Drawing.Size(63, 15)
        CodCFOPLabel.TabIndex = 0
        CodCFOPLabel.Text = "Cod CFOP:"
        '
        'DescricaoCFOPLabel
        '
        DescricaoCFOPLabel.AutoSize = True
        DescricaoCFOPLabel.Location = New System.Drawing.Point(11, 105)
        DescricaoCFOPLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DescricaoCFOPLabel.Name = "DescricaoCFOPLabel"
        DescricaoCFOPLabel.Size = New System.Drawing.Size(94, 15)
        DescricaoCFOPLabel.TabIndex = 2
        DescricaoCFOPLabel.Text = "Descricao CFOP:"
        '
        'ControleCFOPLabel
        '
        ControleCFOPLabel.AutoSize = True
        ControleCFOPLabel.Location = New System.Drawing.Point(11, 135)
        ControleCFOPLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ControleCFOPLabel.Name = "ControleCFOPLabel"
        ControleCFOPLabel.Size = New System.Drawing.Size(87, 15)
        ControleCFOPLabel.TabIndex = 4
        ControleCFOPLabel.Text = "Controle CFOP:"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 25)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(744, 71)
        Me.Panel4.TabIndex = 31
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(4, 29)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(307, 40)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "&Natureza de Operações"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(744, 25)
        Me.MenuStrip1.TabIndex = 26
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ARQUIVOToolStripMenuItem
        '
        Me.ARQUIVOToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Size = New System.Drawing.Size(70, 19)
        Me.ARQUIVOToolStripMenuItem.Text = "&ARQUIVO"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(CodCFOPLabel)
        Me.Panel1.Controls.Add(Me.CodCFOPTextBox)
        Me.Panel1.Controls.Add(DescricaoCFOPLabel)
        Me.Panel1.Controls.Add(Me.DescricaoCFOPTextBox)
        Me.Panel1.Controls.Add(ControleCFOPLabel)
        Me.Panel1.Controls.Add(Me.ControleCFOPTextBox)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(154, 303)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(272, 11)
        Me.Panel1.TabIndex = 32
        '
        'CodCFOPTextBox
        '
        Me.CodCFOPTextBox.DataBindings.Add("Text", Me.CFOP_NFeBindingSource, "CodCFOP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodCFOPTextBox.Location = New System.Drawing.Point(122, 71)
        Me.CodCFOPTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CodCFOPTextBox.Name = "CodCFOPTextBox"
        Me.CodCFOPTextBox.Size = New System.Drawing.Size(116, 23)
        Me.CodCFOPTextBox.TabIndex = 1
        '
        'CFOP_NFeBindingSource
        '
        Me.CFOP_NFeBindingSource.DataMember = "CFOP_NFe"
        Me.CFOP_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Mono's Close validates every bound box, disabled ones too, and a blank number box cancels it: the number boxes a record may leave blank are bound through DataBindings.Add(..., formattingEnabled, OnPropertyChanged) (Mono's Binding constructor drops formattingEnabled), so a blank is left unparsed.
        '
        'DescricaoCFOPTextBox
        '
        Me.DescricaoCFOPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CFOP_NFeBindingSource, "DescricaoCFOP", True))
        Me.DescricaoCFOPTextBox.Location = New System.Drawing.Point(122, 101)
        Me.DescricaoCFOPTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DescricaoCFOPTextBox.Name = "DescricaoCFOPTextBox"
        Me.DescricaoCFOPTextBox.Size = New System.Drawing.Size(116, 23)
        Me.DescricaoCFOPTextBox.TabIndex = 3
        '
        'ControleCFOPTextBox
        '
        Me.ControleCFOPTextBox.DataBindings.Add("Text", Me.CFOP_NFeBindingSource, "ControleCFOP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ControleCFOPTextBox.Location = New System.Drawing.Point(122, 131)
        Me.ControleCFOPTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ControleCFOPTextBox.Name = "ControleCFOPTextBox"
        Me.ControleCFOPTextBox.Size = New System.Drawing.Size(116, 23)
        Me.ControleCFOPTextBox.TabIndex = 5
        '
        'CFOP_NFeTableAdapter
        '
        Me.CFOP_NFeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Cabecalho_NFeTableAdapter = Nothing
        Me.TableAdapterManager.Cad_Cidade_IBGETableAdapter = Nothing
        Me.TableAdapterManager.CadastroItens_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CCe_NFeTableAdapter = Nothing
        Me.TableAdapterManager.CFOP_NFeTableAdapter = Me.CFOP_NFeTableAdapter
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
        'CFOP_NFeDataGridView
        '
        Me.CFOP_NFeDataGridView.AllowUserToAddRows = False
        Me.CFOP_NFeDataGridView.AutoGenerateColumns = False
        Me.CFOP_NFeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.CFOP_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CFOP_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.CFOP_NFeDataGridView.DataSource = Me.CFOP_NFeBindingSource
        Me.CFOP_NFeDataGridView.Location = New System.Drawing.Point(3, 157)
        Me.CFOP_NFeDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.CFOP_NFeDataGridView.Name = "CFOP_NFeDataGridView"
        Me.CFOP_NFeDataGridView.Size = New System.Drawing.Size(736, 296)
        Me.CFOP_NFeDataGridView.TabIndex = 32
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CodCFOP"
        Me.DataGridViewTextBoxColumn6.HeaderText = "CFOP"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DescricaoCFOP"
        Me.DataGridViewTextBoxColumn7.FillWeight = 500.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 500
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ControleCFOP"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'TextBoxPesquisa
        '
        Me.TextBoxPesquisa.Location = New System.Drawing.Point(3, 127)
        Me.TextBoxPesquisa.Name = "TextBoxPesquisa"
        Me.TextBoxPesquisa.Size = New System.Drawing.Size(736, 23)
        Me.TextBoxPesquisa.TabIndex = 33
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(0, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 15)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "&Pesquisa"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 472)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(744, 22)
        Me.StatusStrip1.TabIndex = 35
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'FrmNatOperacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 494)
        Me.ControlBox = False
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxPesquisa)
        Me.Controls.Add(Me.CFOP_NFeDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmNatOperacao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmNatOperacao"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CFOP_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CFOP_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DadosNFeDataSet As DadosNFeDataSet
    Friend WithEvents CFOP_NFeBindingSource As BindingSource
    Friend WithEvents CFOP_NFeTableAdapter As DadosNFeDataSetTableAdapters.CFOP_NFeTableAdapter
    Friend WithEvents TableAdapterManager As DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CodCFOPTextBox As TextBox
    Friend WithEvents DescricaoCFOPTextBox As TextBox
    Friend WithEvents ControleCFOPTextBox As TextBox
    Friend WithEvents CFOP_NFeDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents TextBoxPesquisa As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents StatusStrip1 As StatusStrip
End Class
