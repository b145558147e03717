<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEnviaEmail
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
        Dim LabelNumNFe As System.Windows.Forms.Label
        Me.components = New System.ComponentModel.Container()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxEnvEmail = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.Emitente_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.CnpjEmitenteMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxAno = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMes = New System.Windows.Forms.ComboBox()
        Me.IdNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.CabecalhoNFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Cabecalho_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter()
        Me.TextBoxNumNFe = New System.Windows.Forms.TextBox()
        Me.BtnVisualizaPDFNota = New System.Windows.Forms.Button()
        Me.EmailDestNFeCabTextBox = New System.Windows.Forms.TextBox()
        LabelNumNFe = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabecalhoNFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelNumNFe
        '
        LabelNumNFe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        LabelNumNFe.AutoSize = True
        LabelNumNFe.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelNumNFe.Location = New System.Drawing.Point(11, 65)
        LabelNumNFe.Name = "LabelNumNFe"
        LabelNumNFe.Size = New System.Drawing.Size(123, 25)
        LabelNumNFe.TabIndex = 49
        LabelNumNFe.Text = "&Número NFe"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(739, 61)
        Me.Panel4.TabIndex = 26
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(9, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(280, 40)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "&Enviar Xml por E-mail"
        '
        'ComboBoxEnvEmail
        '
        Me.ComboBoxEnvEmail.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEnvEmail.FormattingEnabled = True
        Me.ComboBoxEnvEmail.Location = New System.Drawing.Point(16, 165)
        Me.ComboBoxEnvEmail.Name = "ComboBoxEnvEmail"
        Me.ComboBoxEnvEmail.Size = New System.Drawing.Size(711, 38)
        Me.ComboBoxEnvEmail.TabIndex = 27
        Me.ComboBoxEnvEmail.Text = "contato@empresa.example"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 132)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 30)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "E-mail:"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 278)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(739, 22)
        Me.StatusStrip1.TabIndex = 29
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'BtnCancelar
        '
        Me.BtnCancelar.BackColor = System.Drawing.Color.White
        Me.BtnCancelar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancelar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnCancelar.Location = New System.Drawing.Point(436, 229)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(136, 37)
        Me.BtnCancelar.TabIndex = 31
        Me.BtnCancelar.Text = "&Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.Color.White
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnOk.Location = New System.Drawing.Point(595, 229)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(132, 37)
        Me.btnOk.TabIndex = 30
        Me.btnOk.Text = "&Enviar"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Mono's Close validates every bound box, disabled ones too, and a blank number box cancels it: the number boxes a record may leave blank are bound through DataBindings.Add(..., formattingEnabled, OnPropertyChanged) (Mono's Binding constructor drops formattingEnabled), so a blank is left unparsed.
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
        Me.TableAdapterManager.Xml_NFeTableAdapter = Nothing
        '
        'CnpjEmitenteMaskedTextBox
        '
        Me.CnpjEmitenteMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emitente_NFeBindingSource, "CnpjEmitente", True))
        Me.CnpjEmitenteMaskedTextBox.Location = New System.Drawing.Point(615, 238)
        Me.CnpjEmitenteMaskedTextBox.Name = "CnpjEmitenteMaskedTextBox"
        Me.CnpjEmitenteMaskedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CnpjEmitenteMaskedTextBox.TabIndex = 33
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(660, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "&Ano"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(574, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "&Mês"
        '
        'ComboBoxAno
        '
        Me.ComboBoxAno.FormattingEnabled = True
        Me.ComboBoxAno.Items.AddRange(New Object() {"2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020"})
        Me.ComboBoxAno.Location = New System.Drawing.Point(662, 83)
        Me.ComboBoxAno.Name = "ComboBoxAno"
        Me.ComboBoxAno.Size = New System.Drawing.Size(65, 21)
        Me.ComboBoxAno.TabIndex = 35
        Me.ComboBoxAno.Text = "2022"
        '
        'ComboBoxMes
        '
        Me.ComboBoxMes.FormattingEnabled = True
        Me.ComboBoxMes.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.ComboBoxMes.Location = New System.Drawing.Point(576, 83)
        Me.ComboBoxMes.Name = "ComboBoxMes"
        Me.ComboBoxMes.Size = New System.Drawing.Size(55, 21)
        Me.ComboBoxMes.TabIndex = 34
        Me.ComboBoxMes.Text = "02"
        '
        'IdNFeCabTextBox
        '
        Me.IdNFeCabTextBox.BackColor = System.Drawing.Color.Gainsboro
        Me.IdNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CabecalhoNFeBindingSource, "IdNFeCab", True))
        Me.IdNFeCabTextBox.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdNFeCabTextBox.Location = New System.Drawing.Point(17, 235)
        Me.IdNFeCabTextBox.Name = "IdNFeCabTextBox"
        Me.IdNFeCabTextBox.Size = New System.Drawing.Size(400, 27)
        Me.IdNFeCabTextBox.TabIndex = 40
        '
        'CabecalhoNFeBindingSource
        '
        Me.CabecalhoNFeBindingSource.DataMember = "Cabecalho_NFe"
        Me.CabecalhoNFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 219)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "&ID Chave NFe"
        '
        'Cabecalho_NFeTableAdapter
        '
        Me.Cabecalho_NFeTableAdapter.ClearBeforeFill = True
        '
        'TextBoxNumNFe
        '
        Me.TextBoxNumNFe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNumNFe.BackColor = System.Drawing.Color.Gold
        Me.TextBoxNumNFe.DataBindings.Add("Text", Me.CabecalhoNFeBindingSource, "NumeroNFeCab", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TextBoxNumNFe.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNumNFe.Location = New System.Drawing.Point(17, 93)
        Me.TextBoxNumNFe.Name = "TextBoxNumNFe"
        Me.TextBoxNumNFe.Size = New System.Drawing.Size(159, 33)
        Me.TextBoxNumNFe.TabIndex = 48
        '
        'BtnVisualizaPDFNota
        '
        Me.BtnVisualizaPDFNota.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BtnVisualizaPDFNota.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnVisualizaPDFNota.ForeColor = System.Drawing.Color.White
        Me.BtnVisualizaPDFNota.Location = New System.Drawing.Point(301, 93)
        Me.BtnVisualizaPDFNota.Name = "BtnVisualizaPDFNota"
        Me.BtnVisualizaPDFNota.Size = New System.Drawing.Size(136, 37)
        Me.BtnVisualizaPDFNota.TabIndex = 50
        Me.BtnVisualizaPDFNota.Text = "&Visualiza PDF da Nota"
        Me.BtnVisualizaPDFNota.UseVisualStyleBackColor = False
        '
        'EmailDestNFeCabTextBox
        '
        Me.EmailDestNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CabecalhoNFeBindingSource, "EmailDestNFeCab", True))
        Me.EmailDestNFeCabTextBox.Location = New System.Drawing.Point(317, 102)
        Me.EmailDestNFeCabTextBox.Name = "EmailDestNFeCabTextBox"
        Me.EmailDestNFeCabTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EmailDestNFeCabTextBox.TabIndex = 51
        '
        'FrmEnviaEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(739, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnVisualizaPDFNota)
        Me.Controls.Add(Me.EmailDestNFeCabTextBox)
        Me.Controls.Add(LabelNumNFe)
        Me.Controls.Add(Me.TextBoxNumNFe)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.IdNFeCabTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxAno)
        Me.Controls.Add(Me.ComboBoxMes)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBoxEnvEmail)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.CnpjEmitenteMaskedTextBox)
        Me.KeyPreview = True
        Me.Name = "FrmEnviaEmail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmEnviaEmail"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabecalhoNFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents ComboBoxEnvEmail As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents BtnCancelar As Button
    Friend WithEvents btnOk As Button
    Friend WithEvents DadosNFeDataSet As DadosNFeDataSet
    Friend WithEvents Emitente_NFeBindingSource As BindingSource
    Friend WithEvents Emitente_NFeTableAdapter As DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter
    Friend WithEvents TableAdapterManager As DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CnpjEmitenteMaskedTextBox As MaskedTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ComboBoxAno As ComboBox
    Friend WithEvents ComboBoxMes As ComboBox
    Friend WithEvents IdNFeCabTextBox As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents CabecalhoNFeBindingSource As BindingSource
    Friend WithEvents Cabecalho_NFeTableAdapter As DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter
    Friend WithEvents TextBoxNumNFe As TextBox
    Friend WithEvents BtnVisualizaPDFNota As Button
    Friend WithEvents EmailDestNFeCabTextBox As TextBox
End Class
