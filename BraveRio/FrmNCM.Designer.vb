<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNCM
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
        Dim ExLabel As System.Windows.Forms.Label
        Dim TipoLabel As System.Windows.Forms.Label
        Dim DescricaoLabel As System.Windows.Forms.Label
        Dim NacionalFederalLabel As System.Windows.Forms.Label
        Dim ImportadosFederalLabel As System.Windows.Forms.Label
        Dim EstadualLabel As System.Windows.Forms.Label
        Dim MunicipalLabel As System.Windows.Forms.Label
        Dim VigenciaInicioLabel As System.Windows.Forms.Label
        Dim VigenciaFimLabel As System.Windows.Forms.Label
        Dim ChaveLabel As System.Windows.Forms.Label
        Dim VersaoLabel As System.Windows.Forms.Label
        Dim FonteLabel As System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CodigoTextBox = New System.Windows.Forms.TextBox()
        Me.IBPTAX_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.ExTextBox = New System.Windows.Forms.TextBox()
        Me.TipoTextBox = New System.Windows.Forms.TextBox()
        Me.DescricaoTextBox = New System.Windows.Forms.TextBox()
        Me.NacionalFederalTextBox = New System.Windows.Forms.TextBox()
        Me.ImportadosFederalTextBox = New System.Windows.Forms.TextBox()
        Me.EstadualTextBox = New System.Windows.Forms.TextBox()
        Me.MunicipalTextBox = New System.Windows.Forms.TextBox()
        Me.VigenciaInicioMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.VigenciaFimMaskedTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.ChaveTextBox = New System.Windows.Forms.TextBox()
        Me.VersaoTextBox = New System.Windows.Forms.TextBox()
        Me.FonteTextBox = New System.Windows.Forms.TextBox()
        Me.IBPTAX_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.IBPTAX_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.IBPTAX_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CodigoLabel = New System.Windows.Forms.Label()
        ExLabel = New System.Windows.Forms.Label()
        TipoLabel = New System.Windows.Forms.Label()
        DescricaoLabel = New System.Windows.Forms.Label()
        NacionalFederalLabel = New System.Windows.Forms.Label()
        ImportadosFederalLabel = New System.Windows.Forms.Label()
        EstadualLabel = New System.Windows.Forms.Label()
        MunicipalLabel = New System.Windows.Forms.Label()
        VigenciaInicioLabel = New System.Windows.Forms.Label()
        VigenciaFimLabel = New System.Windows.Forms.Label()
        ChaveLabel = New System.Windows.Forms.Label()
        VersaoLabel = New System.Windows.Forms.Label()
        FonteLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.IBPTAX_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IBPTAX_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CodigoLabel
        '
        CodigoLabel.AutoSize = True
        CodigoLabel.Location = New System.Drawing.Point(16, 14)
        CodigoLabel.Name = "CodigoLabel"
        CodigoLabel.Size = New System.Drawing.Size(48, 15)
        CodigoLabel.TabIndex = 0
        CodigoLabel.Text = "Codigo:"
        '
        'ExLabel
        '
        ExLabel.AutoSize = True
        ExLabel.Location = New System.Drawing.Point(16, 43)
        ExLabel.Name = "ExLabel"
        ExLabel.Size = New System.Drawing.Size(22, 15)
        ExLabel.TabIndex = 2
        ExLabel.Text = "Ex:"
        '
        'TipoLabel
        '
        TipoLabel.AutoSize = True
        TipoLabel.Location = New System.Drawing.Point(16, 72)
        TipoLabel.Name = "TipoLabel"
        TipoLabel.Size = New System.Drawing.Size(34, 15)
        TipoLabel.TabIndex = 4
        TipoLabel.Text = "Tipo:"
        '
        'DescricaoLabel
        '
        DescricaoLabel.AutoSize = True
        DescricaoLabel.Location = New System.Drawing.Point(16, 101)
        DescricaoLabel.Name = "DescricaoLabel"
        DescricaoLabel.Size = New System.Drawing.Size(62, 15)
        DescricaoLabel.TabIndex = 6
        DescricaoLabel.Text = "Descricao:"
        '
        'NacionalFederalLabel
        '
        NacionalFederalLabel.AutoSize = True
        NacionalFederalLabel.Location = New System.Drawing.Point(16, 130)
        NacionalFederalLabel.Name = "NacionalFederalLabel"
        NacionalFederalLabel.Size = New System.Drawing.Size(98, 15)
        NacionalFederalLabel.TabIndex = 8
        NacionalFederalLabel.Text = "Nacional Federal:"
        '
        'ImportadosFederalLabel
        '
        ImportadosFederalLabel.AutoSize = True
        ImportadosFederalLabel.Location = New System.Drawing.Point(16, 159)
        ImportadosFederalLabel.Name = "ImportadosFederalLabel"
        ImportadosFederalLabel.Size = New System.Drawing.Size(112, 15)
        ImportadosFederalLabel.TabIndex = 10
        ImportadosFederalLabel.Text = "Importados Federal:"
        '
        'EstadualLabel
        '
        EstadualLabel.AutoSize = True
        EstadualLabel.Location = New System.Drawing.Point(16, 188)
        EstadualLabel.Name = "EstadualLabel"
        EstadualLabel.Size = New System.Drawing.Size(54, 15)
        EstadualLabel.TabIndex = 12
        EstadualLabel.Text = "Estadual:"
        '
        'MunicipalLabel
        '
        MunicipalLabel.AutoSize = True
        MunicipalLabel.Location = New System.Drawing.Point(16, 217)
        MunicipalLabel.Name = "MunicipalLabel"
        MunicipalLabel.Size = New System.Drawing.Size(63, 15)
        MunicipalLabel.TabIndex = 14
        MunicipalLabel.Text = "Municipal:"
        '
        'VigenciaInicioLabel
        '
        VigenciaInicioLabel.AutoSize = True
        VigenciaInicioLabel.Location = New System.Drawing.Point(16, 246)
        VigenciaInicioLabel.Name = "VigenciaInicioLabel"
        VigenciaInicioLabel.Size = New System.Drawing.Size(88, 15)
        VigenciaInicioLabel.TabIndex = 16
        VigenciaInicioLabel.Text = "Vigencia Inicio:"
        '
        'VigenciaFimLabel
        '
        VigenciaFimLabel.AutoSize = True
        VigenciaFimLabel.Location = New System.Drawing.Point(16, 275)
        VigenciaFimLabel.Name = "VigenciaFimLabel"
        VigenciaFimLabel.Size = New System.Drawing.Size(79, 15)
        VigenciaFimLabel.TabIndex = 18
        VigenciaFimLabel.Text = "Vigencia Fim:"
        '
        'ChaveLabel
        '
        ChaveLabel.AutoSize = True
        ChaveLabel.Location = New System.Drawing.Point(16, 304)
        ChaveLabel.Name = "ChaveLabel"
        ChaveLabel.Size = New System.Drawing.Size(42, 15)
        ChaveLabel.TabIndex = 20
        ChaveLabel.Text = "Chave:"
        '
        'VersaoLabel
        '
        VersaoLabel.AutoSize = True
        VersaoLabel.Location = New System.Drawing.Point(16, 333)
        VersaoLabel.Name = "VersaoLabel"
        VersaoLabel.Size = New System.Drawing.Size(46, 15)
        VersaoLabel.TabIndex = 22
        VersaoLabel.Text = "Versao:"
        '
        'FonteLabel
        '
        FonteLabel.AutoSize = True
        FonteLabel.Location = New System.Drawing.Point(16, 362)
        FonteLabel.Name = "FonteLabel"
        FonteLabel.Size = New System.Drawing.Size(40, 15)
        FonteLabel.TabIndex = 24
        FonteLabel.Text = "Fonte:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(CodigoLabel)
        Me.Panel1.Controls.Add(Me.CodigoTextBox)
        Me.Panel1.Controls.Add(ExLabel)
        Me.Panel1.Controls.Add(Me.ExTextBox)
        Me.Panel1.Controls.Add(TipoLabel)
        Me.Panel1.Controls.Add(Me.TipoTextBox)
        Me.Panel1.Controls.Add(DescricaoLabel)
        Me.Panel1.Controls.Add(Me.DescricaoTextBox)
        Me.Panel1.Controls.Add(NacionalFederalLabel)
        Me.Panel1.Controls.Add(Me.NacionalFederalTextBox)
        Me.Panel1.Controls.Add(ImportadosFederalLabel)
        Me.Panel1.Controls.Add(Me.ImportadosFederalTextBox)
        Me.Panel1.Controls.Add(EstadualLabel)
        Me.Panel1.Controls.Add(Me.EstadualTextBox)
        Me.Panel1.Controls.Add(MunicipalLabel)
        Me.Panel1.Controls.Add(Me.MunicipalTextBox)
        Me.Panel1.Controls.Add(VigenciaInicioLabel)
        Me.Panel1.Controls.Add(Me.VigenciaInicioMaskedTextBox)
        Me.Panel1.Controls.Add(VigenciaFimLabel)
        Me.Panel1.Controls.Add(Me.VigenciaFimMaskedTextBox)
        Me.Panel1.Controls.Add(ChaveLabel)
        Me.Panel1.Controls.Add(Me.ChaveTextBox)
        Me.Panel1.Controls.Add(VersaoLabel)
        Me.Panel1.Controls.Add(Me.VersaoTextBox)
        Me.Panel1.Controls.Add(FonteLabel)
        Me.Panel1.Controls.Add(Me.FonteTextBox)
        Me.Panel1.Location = New System.Drawing.Point(377, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(353, 10)
        Me.Panel1.TabIndex = 0
        '
        'CodigoTextBox
        '
        Me.CodigoTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Codigo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.CodigoTextBox.Location = New System.Drawing.Point(135, 11)
        Me.CodigoTextBox.Name = "CodigoTextBox"
        Me.CodigoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodigoTextBox.TabIndex = 1
        '
        'IBPTAX_NFeBindingSource
        '
        Me.IBPTAX_NFeBindingSource.DataMember = "IBPTAX_NFe"
        Me.IBPTAX_NFeBindingSource.DataSource = Me.DadosNFeDataSet
        '
        'DadosNFeDataSet
        '
        Me.DadosNFeDataSet.DataSetName = "DadosNFeDataSet"
        Me.DadosNFeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Mono's Close validates every bound box and a blank number or date box cancels it: the code, Ex, type, rate and date boxes, which a search or an NCM row may leave blank, are bound through DataBindings.Add(..., formattingEnabled, OnPropertyChanged) (Mono's Binding constructor drops formattingEnabled), so a blank is left unparsed.
        '
        'ExTextBox
        '
        Me.ExTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Ex", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ExTextBox.Location = New System.Drawing.Point(135, 40)
        Me.ExTextBox.Name = "ExTextBox"
        Me.ExTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ExTextBox.TabIndex = 3
        '
        'TipoTextBox
        '
        Me.TipoTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Tipo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.TipoTextBox.Location = New System.Drawing.Point(135, 69)
        Me.TipoTextBox.Name = "TipoTextBox"
        Me.TipoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoTextBox.TabIndex = 5
        '
        'DescricaoTextBox
        '
        Me.DescricaoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Descricao", True))
        Me.DescricaoTextBox.Location = New System.Drawing.Point(135, 98)
        Me.DescricaoTextBox.Name = "DescricaoTextBox"
        Me.DescricaoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DescricaoTextBox.TabIndex = 7
        '
        'NacionalFederalTextBox
        '
        Me.NacionalFederalTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "NacionalFederal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.NacionalFederalTextBox.Location = New System.Drawing.Point(135, 127)
        Me.NacionalFederalTextBox.Name = "NacionalFederalTextBox"
        Me.NacionalFederalTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NacionalFederalTextBox.TabIndex = 9
        '
        'ImportadosFederalTextBox
        '
        Me.ImportadosFederalTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "ImportadosFederal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.ImportadosFederalTextBox.Location = New System.Drawing.Point(135, 156)
        Me.ImportadosFederalTextBox.Name = "ImportadosFederalTextBox"
        Me.ImportadosFederalTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ImportadosFederalTextBox.TabIndex = 11
        '
        'EstadualTextBox
        '
        Me.EstadualTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Estadual", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.EstadualTextBox.Location = New System.Drawing.Point(135, 185)
        Me.EstadualTextBox.Name = "EstadualTextBox"
        Me.EstadualTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EstadualTextBox.TabIndex = 13
        '
        'MunicipalTextBox
        '
        Me.MunicipalTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "Municipal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.MunicipalTextBox.Location = New System.Drawing.Point(135, 214)
        Me.MunicipalTextBox.Name = "MunicipalTextBox"
        Me.MunicipalTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MunicipalTextBox.TabIndex = 15
        '
        'VigenciaInicioMaskedTextBox
        '
        Me.VigenciaInicioMaskedTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "VigenciaInicio", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VigenciaInicioMaskedTextBox.Location = New System.Drawing.Point(135, 243)
        Me.VigenciaInicioMaskedTextBox.Name = "VigenciaInicioMaskedTextBox"
        Me.VigenciaInicioMaskedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VigenciaInicioMaskedTextBox.TabIndex = 17
        '
        'VigenciaFimMaskedTextBox
        '
        Me.VigenciaFimMaskedTextBox.DataBindings.Add("Text", Me.IBPTAX_NFeBindingSource, "VigenciaFim", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.VigenciaFimMaskedTextBox.Location = New System.Drawing.Point(135, 272)
        Me.VigenciaFimMaskedTextBox.Name = "VigenciaFimMaskedTextBox"
        Me.VigenciaFimMaskedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VigenciaFimMaskedTextBox.TabIndex = 19
        '
        'ChaveTextBox
        '
        Me.ChaveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Chave", True))
        Me.ChaveTextBox.Location = New System.Drawing.Point(135, 301)
        Me.ChaveTextBox.Name = "ChaveTextBox"
        Me.ChaveTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ChaveTextBox.TabIndex = 21
        '
        'VersaoTextBox
        '
        Me.VersaoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Versao", True))
        Me.VersaoTextBox.Location = New System.Drawing.Point(135, 330)
        Me.VersaoTextBox.Name = "VersaoTextBox"
        Me.VersaoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VersaoTextBox.TabIndex = 23
        '
        'FonteTextBox
        '
        Me.FonteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IBPTAX_NFeBindingSource, "Fonte", True))
        Me.FonteTextBox.Location = New System.Drawing.Point(135, 359)
        Me.FonteTextBox.Name = "FonteTextBox"
        Me.FonteTextBox.Size = New System.Drawing.Size(100, 23)
        Me.FonteTextBox.TabIndex = 25
        '
        'IBPTAX_NFeTableAdapter
        '
        Me.IBPTAX_NFeTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.IBPTAX_NFeTableAdapter = Me.IBPTAX_NFeTableAdapter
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
        'IBPTAX_NFeDataGridView
        '
        Me.IBPTAX_NFeDataGridView.AllowUserToAddRows = False
        Me.IBPTAX_NFeDataGridView.AutoGenerateColumns = False
        Me.IBPTAX_NFeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.IBPTAX_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IBPTAX_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.IBPTAX_NFeDataGridView.DataSource = Me.IBPTAX_NFeBindingSource
        Me.IBPTAX_NFeDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IBPTAX_NFeDataGridView.Location = New System.Drawing.Point(1, 159)
        Me.IBPTAX_NFeDataGridView.Name = "IBPTAX_NFeDataGridView"
        Me.IBPTAX_NFeDataGridView.ReadOnly = True
        Me.IBPTAX_NFeDataGridView.Size = New System.Drawing.Size(1004, 485)
        Me.IBPTAX_NFeDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Ex"
        Me.DataGridViewTextBoxColumn2.FillWeight = 30.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ex"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 30
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Tipo"
        Me.DataGridViewTextBoxColumn3.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tipo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Descricao"
        Me.DataGridViewTextBoxColumn4.FillWeight = 700.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 700
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "NacionalFederal"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Nacional Federal"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ImportadosFederal"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Importados Federal"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Estadual"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Estadual"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Municipal"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Municipal"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "VigenciaInicio"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Vigencia Inicio"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "VigenciaFim"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Vigencia Fim"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Chave"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Chave"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Versao"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Versao"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Fonte"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Fonte"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.RoyalBlue
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 647)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1006, 22)
        Me.StatusStrip1.TabIndex = 53
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1006, 61)
        Me.Panel4.TabIndex = 52
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(194, 40)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "&Consulta NCM"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.RoyalBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1006, 24)
        Me.MenuStrip1.TabIndex = 51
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
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 21)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "&Pesquisa"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 110)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(897, 29)
        Me.TextBox1.TabIndex = 49
        '
        'FrmNCM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1006, 669)
        Me.ControlBox = False
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.IBPTAX_NFeDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "FrmNCM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmNCM"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.IBPTAX_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IBPTAX_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents IBPTAX_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IBPTAX_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.IBPTAX_NFeTableAdapter
    Friend WithEvents TableAdapterManager As BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CodigoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TipoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescricaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NacionalFederalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImportadosFederalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EstadualTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MunicipalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VigenciaInicioMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents VigenciaFimMaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ChaveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VersaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FonteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IBPTAX_NFeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
