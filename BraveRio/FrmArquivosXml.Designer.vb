<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmArquivosXml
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
        Dim CnpjEmitenteLabel As System.Windows.Forms.Label
        Me.BtnMostrarArquivos = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxMes = New System.Windows.Forms.ComboBox()
        Me.ComboBoxAno = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.Emitente_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.CnpjEmitenteMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.BtnAbrirPastaXml = New System.Windows.Forms.Button()
        Me.ComboBoxXmls = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MostrarArquivosXmlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirPastaXmlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnZipar = New System.Windows.Forms.Button()
        CnpjEmitenteLabel = New System.Windows.Forms.Label()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CnpjEmitenteLabel
        '
        CnpjEmitenteLabel.AutoSize = True
        CnpjEmitenteLabel.Location = New System.Drawing.Point(110, 205)
        CnpjEmitenteLabel.Name = "CnpjEmitenteLabel"
        CnpjEmitenteLabel.Size = New System.Drawing.Size(84, 15)
        CnpjEmitenteLabel.TabIndex = 9
        CnpjEmitenteLabel.Text = "Cnpj Emitente:"
        '
        'BtnMostrarArquivos
        '
        Me.BtnMostrarArquivos.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnMostrarArquivos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMostrarArquivos.ForeColor = System.Drawing.Color.White
        Me.BtnMostrarArquivos.Location = New System.Drawing.Point(1, 101)
        Me.BtnMostrarArquivos.Name = "BtnMostrarArquivos"
        Me.BtnMostrarArquivos.Size = New System.Drawing.Size(205, 37)
        Me.BtnMostrarArquivos.TabIndex = 2
        Me.BtnMostrarArquivos.Text = "&Mostrar Arquivos"
        Me.BtnMostrarArquivos.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(1, 154)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(927, 461)
        Me.ListBox1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(888, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "0"
        '
        'ComboBoxMes
        '
        Me.ComboBoxMes.FormattingEnabled = True
        Me.ComboBoxMes.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.ComboBoxMes.Location = New System.Drawing.Point(218, 109)
        Me.ComboBoxMes.Name = "ComboBoxMes"
        Me.ComboBoxMes.Size = New System.Drawing.Size(55, 23)
        Me.ComboBoxMes.TabIndex = 5
        Me.ComboBoxMes.Text = "10"
        '
        'ComboBoxAno
        '
        Me.ComboBoxAno.FormattingEnabled = True
        Me.ComboBoxAno.Items.AddRange(New Object() {"2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020"})
        Me.ComboBoxAno.Location = New System.Drawing.Point(304, 109)
        Me.ComboBoxAno.Name = "ComboBoxAno"
        Me.ComboBoxAno.Size = New System.Drawing.Size(65, 23)
        Me.ComboBoxAno.TabIndex = 6
        Me.ComboBoxAno.Text = "2015"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(216, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "&Mês"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(302, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "&Ano"
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Emitente_NFeBindingSource
        '
        Me.Emitente_NFeBindingSource.DataMember = "Emitente_NFe"
        Me.Emitente_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'Emitente_NFeTableAdapter
        '
        Me.Emitente_NFeTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Emitente_NFeTableAdapter = Me.Emitente_NFeTableAdapter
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
        'CnpjEmitenteMaskedTextBox
        '
        Me.CnpjEmitenteMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emitente_NFeBindingSource, "CnpjEmitente", True))
        Me.CnpjEmitenteMaskedTextBox.Enabled = False
        Me.CnpjEmitenteMaskedTextBox.Location = New System.Drawing.Point(230, 197)
        Me.CnpjEmitenteMaskedTextBox.Name = "CnpjEmitenteMaskedTextBox"
        Me.CnpjEmitenteMaskedTextBox.Size = New System.Drawing.Size(116, 23)
        Me.CnpjEmitenteMaskedTextBox.TabIndex = 10
        '
        'BtnAbrirPastaXml
        '
        Me.BtnAbrirPastaXml.BackColor = System.Drawing.Color.LimeGreen
        Me.BtnAbrirPastaXml.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAbrirPastaXml.ForeColor = System.Drawing.Color.White
        Me.BtnAbrirPastaXml.Location = New System.Drawing.Point(592, 101)
        Me.BtnAbrirPastaXml.Name = "BtnAbrirPastaXml"
        Me.BtnAbrirPastaXml.Size = New System.Drawing.Size(132, 37)
        Me.BtnAbrirPastaXml.TabIndex = 11
        Me.BtnAbrirPastaXml.Text = "Abrir &Pasta Xml"
        Me.BtnAbrirPastaXml.UseVisualStyleBackColor = False
        '
        'ComboBoxXmls
        '
        Me.ComboBoxXmls.FormattingEnabled = True
        Me.ComboBoxXmls.Items.AddRange(New Object() {"1 - Gerados", "2 - Gerados e Assinados", "3 - Gerados Assinados e Validados", "4 - Enviados", "5 - Autorizadas", "6 - Rejeitadas", "7 - Canceladas", "8 - Inutilizadas", "9 - CCe"})
        Me.ComboBoxXmls.Location = New System.Drawing.Point(388, 109)
        Me.ComboBoxXmls.Name = "ComboBoxXmls"
        Me.ComboBoxXmls.Size = New System.Drawing.Size(184, 23)
        Me.ComboBoxXmls.TabIndex = 12
        Me.ComboBoxXmls.Text = "5 - Autorizadas"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(386, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 15)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "&Tipo de Xml"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 621)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(929, 22)
        Me.StatusStrip1.TabIndex = 26
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(929, 61)
        Me.Panel4.TabIndex = 25
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(9, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(328, 40)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "&Gerar Arquivos Contábeis"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(929, 24)
        Me.MenuStrip1.TabIndex = 24
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ARQUIVOToolStripMenuItem
        '
        Me.ARQUIVOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MostrarArquivosXmlToolStripMenuItem, Me.AbrirPastaXmlToolStripMenuItem, Me.SairToolStripMenuItem})
        Me.ARQUIVOToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.ARQUIVOToolStripMenuItem.Text = "&ARQUIVO"
        '
        'MostrarArquivosXmlToolStripMenuItem
        '
        Me.MostrarArquivosXmlToolStripMenuItem.Name = "MostrarArquivosXmlToolStripMenuItem"
        Me.MostrarArquivosXmlToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.MostrarArquivosXmlToolStripMenuItem.Text = "Mostrar &Arquivos Xml"
        '
        'AbrirPastaXmlToolStripMenuItem
        '
        Me.AbrirPastaXmlToolStripMenuItem.Name = "AbrirPastaXmlToolStripMenuItem"
        Me.AbrirPastaXmlToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AbrirPastaXmlToolStripMenuItem.Text = "&Abrir Pasta Xml"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.ShortcutKeyDisplayString = "Esc"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'BtnZipar
        '
        Me.BtnZipar.BackColor = System.Drawing.Color.Red
        Me.BtnZipar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnZipar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnZipar.ForeColor = System.Drawing.Color.White
        Me.BtnZipar.Location = New System.Drawing.Point(730, 101)
        Me.BtnZipar.Name = "BtnZipar"
        Me.BtnZipar.Size = New System.Drawing.Size(152, 37)
        Me.BtnZipar.TabIndex = 27
        Me.BtnZipar.Text = "&Zipar e Enviar por Email"
        Me.BtnZipar.UseVisualStyleBackColor = False
        '
        'FrmArquivosXml
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(929, 643)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnZipar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBoxXmls)
        Me.Controls.Add(Me.BtnAbrirPastaXml)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxAno)
        Me.Controls.Add(Me.ComboBoxMes)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.BtnMostrarArquivos)
        Me.Controls.Add(Me.CnpjEmitenteMaskedTextBox)
        Me.Controls.Add(CnpjEmitenteLabel)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Name = "FrmArquivosXml"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gerar Arquivos Contábeis"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnMostrarArquivos As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMes As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxAno As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents Emitente_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Emitente_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter
    Friend WithEvents TableAdapterManager As BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Emitente_NFeBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Emitente_NFeBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CnpjEmitenteMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BtnAbrirPastaXml As System.Windows.Forms.Button
    Friend WithEvents ComboBoxXmls As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MostrarArquivosXmlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbrirPastaXmlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnZipar As System.Windows.Forms.Button
End Class
