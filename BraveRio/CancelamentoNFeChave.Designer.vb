<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CancelamentoNFeChave
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CnpjEmitenteLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CancelamentoNFeChave))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TituloCertNFeEmitComboBox = New System.Windows.Forms.ComboBox()
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.Emitente_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.Emitente_NFeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CnpjEmitenteMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.TextBoxNumero = New System.Windows.Forms.TextBox()
        Me.TextBoxChave = New System.Windows.Forms.TextBox()
        Me.TextBoxProtocolo = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBoxTbAmb = New System.Windows.Forms.TextBox()
        CnpjEmitenteLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Emitente_NFeBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'CnpjEmitenteLabel
        '
        CnpjEmitenteLabel.AutoSize = True
        CnpjEmitenteLabel.Location = New System.Drawing.Point(28, 67)
        CnpjEmitenteLabel.Name = "CnpjEmitenteLabel"
        CnpjEmitenteLabel.Size = New System.Drawing.Size(83, 13)
        CnpjEmitenteLabel.TabIndex = 3
        CnpjEmitenteLabel.Text = "Cnpj Emitente:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(351, 48)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(74, 13)
        Label1.TabIndex = 8
        Label1.Text = "Numero NFe"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(119, 105)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(39, 13)
        Label2.TabIndex = 9
        Label2.Text = "Chave"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(119, 152)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(58, 13)
        Label3.TabIndex = 10
        Label3.Text = "Protocolo"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(461, 48)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(58, 13)
        Label4.TabIndex = 14
        Label4.Text = "Ambiente"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(27, 379)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(63, 13)
        Label5.TabIndex = 15
        Label5.Text = "&Certificado"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'TituloCertNFeEmitComboBox
        '
        Me.TituloCertNFeEmitComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TituloCertNFeEmitComboBox.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TituloCertNFeEmitComboBox.FormattingEnabled = True
        Me.TituloCertNFeEmitComboBox.Location = New System.Drawing.Point(31, 397)
        Me.TituloCertNFeEmitComboBox.Name = "TituloCertNFeEmitComboBox"
        Me.TituloCertNFeEmitComboBox.Size = New System.Drawing.Size(642, 21)
        Me.TituloCertNFeEmitComboBox.TabIndex = 2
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
        Me.TableAdapterManager.Cad_Cidade_IBGETableAdapter = Nothing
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
        'Emitente_NFeBindingNavigator
        '
        Me.Emitente_NFeBindingNavigator.AddNewItem = Nothing
        Me.Emitente_NFeBindingNavigator.BindingSource = Me.Emitente_NFeBindingSource
        Me.Emitente_NFeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Emitente_NFeBindingNavigator.DeleteItem = Nothing
        Me.Emitente_NFeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.Emitente_NFeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Emitente_NFeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Emitente_NFeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Emitente_NFeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Emitente_NFeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Emitente_NFeBindingNavigator.Name = "Emitente_NFeBindingNavigator"
        Me.Emitente_NFeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Emitente_NFeBindingNavigator.Size = New System.Drawing.Size(708, 25)
        Me.Emitente_NFeBindingNavigator.TabIndex = 3
        Me.Emitente_NFeBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(58, 23)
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
        'CnpjEmitenteMaskedTextBox
        '
        Me.CnpjEmitenteMaskedTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CnpjEmitenteMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emitente_NFeBindingSource, "CnpjEmitente", True))
        Me.CnpjEmitenteMaskedTextBox.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.CnpjEmitenteMaskedTextBox.Location = New System.Drawing.Point(122, 64)
        Me.CnpjEmitenteMaskedTextBox.Name = "CnpjEmitenteMaskedTextBox"
        Me.CnpjEmitenteMaskedTextBox.Size = New System.Drawing.Size(205, 22)
        Me.CnpjEmitenteMaskedTextBox.TabIndex = 4
        '
        'TextBoxNumero
        '
        Me.TextBoxNumero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxNumero.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBoxNumero.Location = New System.Drawing.Point(355, 64)
        Me.TextBoxNumero.Name = "TextBoxNumero"
        Me.TextBoxNumero.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxNumero.TabIndex = 5
        Me.TextBoxNumero.Text = "0"
        '
        'TextBoxChave
        '
        Me.TextBoxChave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxChave.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBoxChave.Location = New System.Drawing.Point(122, 121)
        Me.TextBoxChave.Name = "TextBoxChave"
        Me.TextBoxChave.Size = New System.Drawing.Size(455, 22)
        Me.TextBoxChave.TabIndex = 6
        '
        'TextBoxProtocolo
        '
        Me.TextBoxProtocolo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxProtocolo.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBoxProtocolo.Location = New System.Drawing.Point(122, 168)
        Me.TextBoxProtocolo.Name = "TextBoxProtocolo"
        Me.TextBoxProtocolo.Size = New System.Drawing.Size(282, 22)
        Me.TextBoxProtocolo.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(122, 208)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(455, 41)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Enviar Pedido de Cancelamento"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(122, 292)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(455, 41)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "&Sair"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBoxTbAmb
        '
        Me.TextBoxTbAmb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTbAmb.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBoxTbAmb.Location = New System.Drawing.Point(464, 64)
        Me.TextBoxTbAmb.Name = "TextBoxTbAmb"
        Me.TextBoxTbAmb.Size = New System.Drawing.Size(93, 22)
        Me.TextBoxTbAmb.TabIndex = 13
        Me.TextBoxTbAmb.Text = "1"
        '
        'CancelamentoNFeChave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(708, 440)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.TextBoxTbAmb)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBoxProtocolo)
        Me.Controls.Add(Me.TextBoxChave)
        Me.Controls.Add(Me.TextBoxNumero)
        Me.Controls.Add(CnpjEmitenteLabel)
        Me.Controls.Add(Me.CnpjEmitenteMaskedTextBox)
        Me.Controls.Add(Me.Emitente_NFeBindingNavigator)
        Me.Controls.Add(Me.TituloCertNFeEmitComboBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "CancelamentoNFeChave"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CancelamentoNFeChave"
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Emitente_NFeBindingNavigator.ResumeLayout(False)
        Me.Emitente_NFeBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents TituloCertNFeEmitComboBox As ComboBox
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents Emitente_NFeBindingSource As BindingSource
    Friend WithEvents Emitente_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter
    Friend WithEvents TableAdapterManager As BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Emitente_NFeBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents CnpjEmitenteMaskedTextBox As MaskedTextBox
    Friend WithEvents TextBoxNumero As TextBox
    Friend WithEvents TextBoxChave As TextBox
    Friend WithEvents TextBoxProtocolo As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents TextBoxTbAmb As TextBox
End Class
