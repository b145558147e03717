<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNotasPorEmpresa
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
        Dim NomeEmitNFeCabLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DadosNFeDataSet = New BraveRio.DadosNFeDataSet()
        Me.Emitente_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Emitente_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter()
        Me.TableAdapterManager = New BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager()
        Me.Cabecalho_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter()
        Me.Itens_NFeTableAdapter = New BraveRio.DadosNFeDataSetTableAdapters.Itens_NFeTableAdapter()
        Me.Cabecalho_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Itens_NFeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Emitente_NFeDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdCertEmitente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Itens_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vUnComercializacaoItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrigemImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModBaseCalcImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pRedBCImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pICMSImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vICMSImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModBaseCalcSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pMVASTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pRedBCSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pICMSSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vICMSSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pCredSNImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vCredICMSSNImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vICMSDesonImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pDifImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vICMSDIFImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSTIPIImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcIPIImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pIPIImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vIPIImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSTPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcIInfoImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qBaseCalcProdPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcPISSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vAliqProdPISImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pPISSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vPISSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qBaseCalcProdPISSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vAliqProdPISSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSTCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qBaseCalcProdCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vAliqProdCofinsImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcCofinsSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pCofinsSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vCofinsSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qBaseCalcCofinsSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vAliqProdCofinsSTImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vBaseCalcISSQNImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vAliqSSQNImpItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InfoAdicionalProdItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CESTItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vTotalTribItensNFe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cabecalho_NFeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PendenteNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AutorizadaNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DenegadaNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RejeitadaNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CanceladaNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.InultilizadaNFeCab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TipoAmbienteNFeCab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeEmitNFeCab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ControleEmitNFeCab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARQUIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NomeEmitNFeCabTextBox = New System.Windows.Forms.TextBox()
        Me.NomeEmitenteTextBox = New System.Windows.Forms.TextBox()
        NomeEmitNFeCabLabel = New System.Windows.Forms.Label()
        Dim NomeEmitenteLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itens_NFeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emitente_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Itens_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cabecalho_NFeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NomeEmitNFeCabLabel
        '
        NomeEmitNFeCabLabel.AutoSize = True
        NomeEmitNFeCabLabel.Location = New System.Drawing.Point(494, 7)
        NomeEmitNFeCabLabel.Name = "NomeEmitNFeCabLabel"
        NomeEmitNFeCabLabel.Size = New System.Drawing.Size(106, 13)
        NomeEmitNFeCabLabel.TabIndex = 110
        NomeEmitNFeCabLabel.Text = "Nome Emit NFe Cab:"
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
        Me.TableAdapterManager.Cabecalho_NFeTableAdapter = Me.Cabecalho_NFeTableAdapter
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
        Me.TableAdapterManager.Itens_NFeTableAdapter = Me.Itens_NFeTableAdapter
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
        'Cabecalho_NFeTableAdapter
        '
        Me.Cabecalho_NFeTableAdapter.ClearBeforeFill = True
        '
        'Itens_NFeTableAdapter
        '
        Me.Itens_NFeTableAdapter.ClearBeforeFill = True
        '
        'Cabecalho_NFeBindingSource
        '
        Me.Cabecalho_NFeBindingSource.DataSource = Me.Emitente_NFeBindingSource
        Me.Cabecalho_NFeBindingSource.DataMember = "Emitente_NFe_Cabecalho_NFe"
        '
        'Itens_NFeBindingSource
        '
        Me.Itens_NFeBindingSource.DataMember = "Cabecalho_NFe_Itens_NFe"
        Me.Itens_NFeBindingSource.DataSource = Me.Cabecalho_NFeBindingSource
        '
        'Emitente_NFeDataGridView
        '
        Me.Emitente_NFeDataGridView.AllowUserToAddRows = False
        Me.Emitente_NFeDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Emitente_NFeDataGridView.AutoGenerateColumns = False
        Me.Emitente_NFeDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Emitente_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Emitente_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.IdCertEmitente})
        Me.Emitente_NFeDataGridView.DataSource = Me.Emitente_NFeBindingSource
        Me.Emitente_NFeDataGridView.Location = New System.Drawing.Point(1, 86)
        Me.Emitente_NFeDataGridView.Name = "Emitente_NFeDataGridView"
        Me.Emitente_NFeDataGridView.ReadOnly = True
        Me.Emitente_NFeDataGridView.Size = New System.Drawing.Size(947, 113)
        Me.Emitente_NFeDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ControleEmitente"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CnpjEmitente"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Cnpj"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "NomeEmitente"
        Me.DataGridViewTextBoxColumn3.FillWeight = 350.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 350
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "FantasiaEmitente"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Fantasia"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "LogradouroEmitente"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Logradouro"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "NumeroEmitente"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Numero"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ComplEmitente"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Compl"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "BairroEmitente"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Bairro"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "CodMunEmitente"
        Me.DataGridViewTextBoxColumn9.HeaderText = "CodMun"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MunicipioEmitente"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Municipio"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "UFEmitente"
        Me.DataGridViewTextBoxColumn11.HeaderText = "UFEmitente"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "CepEmitente"
        Me.DataGridViewTextBoxColumn12.HeaderText = "CepEmitente"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "CodPaisEmitente"
        Me.DataGridViewTextBoxColumn13.HeaderText = "CodPaisEmitente"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "NomePaisEmitente"
        Me.DataGridViewTextBoxColumn14.HeaderText = "NomePaisEmitente"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Fone1Emitente"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Fone1 Emitente"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Fone2Emitente"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Fone2Emitente"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "IEEmitente"
        Me.DataGridViewTextBoxColumn17.HeaderText = "IEEmitente"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "IMEmitente"
        Me.DataGridViewTextBoxColumn18.HeaderText = "IMEmitente"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "CNAEEmitente"
        Me.DataGridViewTextBoxColumn19.HeaderText = "CNAEEmitente"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "RegimeContabilCRTEmitente"
        Me.DataGridViewTextBoxColumn20.HeaderText = "RegimeContabilCRTEmitente"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ResponsEmitente"
        Me.DataGridViewTextBoxColumn21.HeaderText = "ResponsEmitente"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "EmailEmitente"
        Me.DataGridViewTextBoxColumn22.HeaderText = "EmailEmitente"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'IdCertEmitente
        '
        Me.IdCertEmitente.DataPropertyName = "IdCertEmitente"
        Me.IdCertEmitente.HeaderText = "IdCertEmitente"
        Me.IdCertEmitente.Name = "IdCertEmitente"
        Me.IdCertEmitente.ReadOnly = True
        '
        'Itens_NFeDataGridView
        '
        Me.Itens_NFeDataGridView.AllowUserToAddRows = False
        Me.Itens_NFeDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Itens_NFeDataGridView.AutoGenerateColumns = False
        Me.Itens_NFeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.Itens_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Itens_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.vUnComercializacaoItensNFe, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn27, Me.OrigemImpItensNFe, Me.DataGridViewTextBoxColumn56, Me.CSTImpItensNFe, Me.ModBaseCalcImpItensNFe, Me.pRedBCImpItensNFe, Me.vBaseCalcImpItensNFe, Me.pICMSImpItensNFe, Me.vICMSImpItensNFe, Me.ModBaseCalcSTImpItensNFe, Me.pMVASTImpItensNFe, Me.pRedBCSTImpItensNFe, Me.vBaseCalcSTImpItensNFe, Me.pICMSSTImpItensNFe, Me.vICMSSTImpItensNFe, Me.pCredSNImpItensNFe, Me.vCredICMSSNImpItensNFe, Me.vICMSDesonImpItensNFe, Me.pDifImpItensNFe, Me.vICMSDIFImpItensNFe, Me.CSTIPIImpItensNFe, Me.vBaseCalcIPIImpItensNFe, Me.pIPIImpItensNFe, Me.vIPIImpItensNFe, Me.CSTPISImpItensNFe, Me.vBaseCalcIInfoImpItensNFe, Me.vBaseCalcPISImpItensNFe, Me.pPISImpItensNFe, Me.vPISImpItensNFe, Me.qBaseCalcProdPISImpItensNFe, Me.vBaseCalcPISSTImpItensNFe, Me.vAliqProdPISImpItensNFe, Me.pPISSTImpItensNFe, Me.vPISSTImpItensNFe, Me.qBaseCalcProdPISSTImpItensNFe, Me.vAliqProdPISSTImpItensNFe, Me.CSTCofinsImpItensNFe, Me.vBaseCalcCofinsImpItensNFe, Me.pCofinsImpItensNFe, Me.vCofinsImpItensNFe, Me.qBaseCalcProdCofinsImpItensNFe, Me.vAliqProdCofinsImpItensNFe, Me.vBaseCalcCofinsSTImpItensNFe, Me.pCofinsSTImpItensNFe, Me.vCofinsSTImpItensNFe, Me.qBaseCalcCofinsSTImpItensNFe, Me.vAliqProdCofinsSTImpItensNFe, Me.vBaseCalcISSQNImpItensNFe, Me.vAliqSSQNImpItensNFe, Me.InfoAdicionalProdItensNFe, Me.CESTItensNFe, Me.vTotalTribItensNFe, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn55})
        Me.Itens_NFeDataGridView.DataSource = Me.Itens_NFeBindingSource
        Me.Itens_NFeDataGridView.Location = New System.Drawing.Point(1, 451)
        Me.Itens_NFeDataGridView.Name = "Itens_NFeDataGridView"
        Me.Itens_NFeDataGridView.Size = New System.Drawing.Size(947, 153)
        Me.Itens_NFeDataGridView.TabIndex = 107
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "nItemNFe"
        Me.DataGridViewTextBoxColumn25.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn25.HeaderText = "Nr Item"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 60
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "cProdutoItensNFe"
        Me.DataGridViewTextBoxColumn26.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn26.HeaderText = "Código Item"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 120
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "cEANItensNFe"
        Me.DataGridViewTextBoxColumn23.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn23.HeaderText = "Código EAN"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 120
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "NomeProdutoItensNFe"
        Me.DataGridViewTextBoxColumn28.FillWeight = 420.0!
        Me.DataGridViewTextBoxColumn28.HeaderText = "Nome Item/Descrição"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 420
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "NCMItensNFe"
        Me.DataGridViewTextBoxColumn29.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn29.HeaderText = "NCM"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 70
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "NveOpcItensNFe"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Nve Opc"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "EXTIPEItensNFe"
        Me.DataGridViewTextBoxColumn31.HeaderText = "EXTIPE"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "CFOPItensNFe"
        Me.DataGridViewTextBoxColumn32.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn32.HeaderText = "CFOP"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 70
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "uComercializacaoItensNFe"
        Me.DataGridViewTextBoxColumn33.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn33.HeaderText = "UN"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 50
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "qComercializacaoItensNFe"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Qtd"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'vUnComercializacaoItensNFe
        '
        Me.vUnComercializacaoItensNFe.DataPropertyName = "vUnComercializacaoItensNFe"
        Me.vUnComercializacaoItensNFe.HeaderText = "Valor Unitário"
        Me.vUnComercializacaoItensNFe.Name = "vUnComercializacaoItensNFe"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "vProdutosItensNFe"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Valor Produtos"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "cEANTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Código EAN Tributação"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "uTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn38.HeaderText = "UN Tributação"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "qTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Qtd Tributação"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "vUnTributacaoItensNFe"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Valor Unitário Tributação"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "vFreteItensNFe"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Valor Frete"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "vSeguroItensNFe"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Valor Seguro"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "vDescontoItensNFe"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Valor Desconto"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "vOutrosItensNFe"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Valor Outros"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "IndicadorTotal"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Indicador Total"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "DadosImportacaoItensNFe"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Dados Importação"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "DetEspecificoItensNFe"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Det Específico"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "DetExportacaoOpcItensNFe"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Det Exportacao Opc"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "xPedidoItensNFe"
        Me.DataGridViewTextBoxColumn49.HeaderText = "xPedido"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "nItemPedidoItensNFe"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Nr Item Pedido"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "nFCIOpcItensNFe"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Nr FCI Opc"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "VeiculoProdItensNFe"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Veículo Prod"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "MedicamentoItensNFe"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Medicamento"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "ArmamentosItensNFe"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Armamentos"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "CombustiveisItensNFe"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Combustíveis"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'OrigemImpItensNFe
        '
        Me.OrigemImpItensNFe.DataPropertyName = "OrigemImpItensNFe"
        Me.OrigemImpItensNFe.HeaderText = "OrigemImpItensNFe"
        Me.OrigemImpItensNFe.Name = "OrigemImpItensNFe"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "nRECOPI"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Nr RECOPI"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'CSTImpItensNFe
        '
        Me.CSTImpItensNFe.DataPropertyName = "CSTImpItensNFe"
        Me.CSTImpItensNFe.HeaderText = "CST"
        Me.CSTImpItensNFe.Name = "CSTImpItensNFe"
        '
        'ModBaseCalcImpItensNFe
        '
        Me.ModBaseCalcImpItensNFe.DataPropertyName = "ModBaseCalcImpItensNFe"
        Me.ModBaseCalcImpItensNFe.HeaderText = "Mod Base Calc ICMS "
        Me.ModBaseCalcImpItensNFe.Name = "ModBaseCalcImpItensNFe"
        '
        'pRedBCImpItensNFe
        '
        Me.pRedBCImpItensNFe.DataPropertyName = "pRedBCImpItensNFe"
        Me.pRedBCImpItensNFe.HeaderText = "%Red BC"
        Me.pRedBCImpItensNFe.Name = "pRedBCImpItensNFe"
        '
        'vBaseCalcImpItensNFe
        '
        Me.vBaseCalcImpItensNFe.DataPropertyName = "vBaseCalcImpItensNFe"
        Me.vBaseCalcImpItensNFe.HeaderText = "Valor Base Calc"
        Me.vBaseCalcImpItensNFe.Name = "vBaseCalcImpItensNFe"
        '
        'pICMSImpItensNFe
        '
        Me.pICMSImpItensNFe.DataPropertyName = "pICMSImpItensNFe"
        Me.pICMSImpItensNFe.HeaderText = "%ICMS"
        Me.pICMSImpItensNFe.Name = "pICMSImpItensNFe"
        '
        'vICMSImpItensNFe
        '
        Me.vICMSImpItensNFe.DataPropertyName = "vICMSImpItensNFe"
        Me.vICMSImpItensNFe.HeaderText = "Valor ICMS"
        Me.vICMSImpItensNFe.Name = "vICMSImpItensNFe"
        '
        'ModBaseCalcSTImpItensNFe
        '
        Me.ModBaseCalcSTImpItensNFe.DataPropertyName = "ModBaseCalcSTImpItensNFe"
        Me.ModBaseCalcSTImpItensNFe.HeaderText = "Mod Base Calc ST"
        Me.ModBaseCalcSTImpItensNFe.Name = "ModBaseCalcSTImpItensNFe"
        '
        'pMVASTImpItensNFe
        '
        Me.pMVASTImpItensNFe.DataPropertyName = "pMVASTImpItensNFe"
        Me.pMVASTImpItensNFe.HeaderText = "%MVAST"
        Me.pMVASTImpItensNFe.Name = "pMVASTImpItensNFe"
        '
        'pRedBCSTImpItensNFe
        '
        Me.pRedBCSTImpItensNFe.DataPropertyName = "pRedBCSTImpItensNFe"
        Me.pRedBCSTImpItensNFe.HeaderText = "%Red BC ST"
        Me.pRedBCSTImpItensNFe.Name = "pRedBCSTImpItensNFe"
        '
        'vBaseCalcSTImpItensNFe
        '
        Me.vBaseCalcSTImpItensNFe.DataPropertyName = "vBaseCalcSTImpItensNFe"
        Me.vBaseCalcSTImpItensNFe.HeaderText = "Valor Base Calc ST"
        Me.vBaseCalcSTImpItensNFe.Name = "vBaseCalcSTImpItensNFe"
        '
        'pICMSSTImpItensNFe
        '
        Me.pICMSSTImpItensNFe.DataPropertyName = "pICMSSTImpItensNFe"
        Me.pICMSSTImpItensNFe.HeaderText = "%ICMS ST"
        Me.pICMSSTImpItensNFe.Name = "pICMSSTImpItensNFe"
        '
        'vICMSSTImpItensNFe
        '
        Me.vICMSSTImpItensNFe.DataPropertyName = "vICMSSTImpItensNFe"
        Me.vICMSSTImpItensNFe.HeaderText = "Valor ICMS ST"
        Me.vICMSSTImpItensNFe.Name = "vICMSSTImpItensNFe"
        '
        'pCredSNImpItensNFe
        '
        Me.pCredSNImpItensNFe.DataPropertyName = "pCredSNImpItensNFe"
        Me.pCredSNImpItensNFe.HeaderText = "%Cred SN"
        Me.pCredSNImpItensNFe.Name = "pCredSNImpItensNFe"
        '
        'vCredICMSSNImpItensNFe
        '
        Me.vCredICMSSNImpItensNFe.DataPropertyName = "vCredICMSSNImpItensNFe"
        Me.vCredICMSSNImpItensNFe.HeaderText = "Valor Cred ICMS SN"
        Me.vCredICMSSNImpItensNFe.Name = "vCredICMSSNImpItensNFe"
        '
        'vICMSDesonImpItensNFe
        '
        Me.vICMSDesonImpItensNFe.DataPropertyName = "vICMSDesonImpItensNFe"
        Me.vICMSDesonImpItensNFe.HeaderText = "Valor ICMS Deson"
        Me.vICMSDesonImpItensNFe.Name = "vICMSDesonImpItensNFe"
        '
        'pDifImpItensNFe
        '
        Me.pDifImpItensNFe.DataPropertyName = "pDifImpItensNFe"
        Me.pDifImpItensNFe.HeaderText = "%Dif"
        Me.pDifImpItensNFe.Name = "pDifImpItensNFe"
        '
        'vICMSDIFImpItensNFe
        '
        Me.vICMSDIFImpItensNFe.DataPropertyName = "vICMSDIFImpItensNFe"
        Me.vICMSDIFImpItensNFe.HeaderText = "Valor ICMS DIF"
        Me.vICMSDIFImpItensNFe.Name = "vICMSDIFImpItensNFe"
        '
        'CSTIPIImpItensNFe
        '
        Me.CSTIPIImpItensNFe.DataPropertyName = "CSTIPIImpItensNFe"
        Me.CSTIPIImpItensNFe.HeaderText = "CST IPI"
        Me.CSTIPIImpItensNFe.Name = "CSTIPIImpItensNFe"
        '
        'vBaseCalcIPIImpItensNFe
        '
        Me.vBaseCalcIPIImpItensNFe.DataPropertyName = "vBaseCalcIPIImpItensNFe"
        Me.vBaseCalcIPIImpItensNFe.HeaderText = "Valor Base Calc IPI"
        Me.vBaseCalcIPIImpItensNFe.Name = "vBaseCalcIPIImpItensNFe"
        '
        'pIPIImpItensNFe
        '
        Me.pIPIImpItensNFe.DataPropertyName = "pIPIImpItensNFe"
        Me.pIPIImpItensNFe.HeaderText = "%IPI"
        Me.pIPIImpItensNFe.Name = "pIPIImpItensNFe"
        '
        'vIPIImpItensNFe
        '
        Me.vIPIImpItensNFe.DataPropertyName = "vIPIImpItensNFe"
        Me.vIPIImpItensNFe.HeaderText = "Valor IPI"
        Me.vIPIImpItensNFe.Name = "vIPIImpItensNFe"
        '
        'CSTPISImpItensNFe
        '
        Me.CSTPISImpItensNFe.DataPropertyName = "CSTPISImpItensNFe"
        Me.CSTPISImpItensNFe.HeaderText = "CST PIS"
        Me.CSTPISImpItensNFe.Name = "CSTPISImpItensNFe"
        '
        'vBaseCalcIInfoImpItensNFe
        '
        Me.vBaseCalcIInfoImpItensNFe.DataPropertyName = "vBaseCalcIInfoImpItensNFe"
        Me.vBaseCalcIInfoImpItensNFe.HeaderText = "Valor BaseCalc II"
        Me.vBaseCalcIInfoImpItensNFe.Name = "vBaseCalcIInfoImpItensNFe"
        '
        'vBaseCalcPISImpItensNFe
        '
        Me.vBaseCalcPISImpItensNFe.DataPropertyName = "vBaseCalcPISImpItensNFe"
        Me.vBaseCalcPISImpItensNFe.HeaderText = "Valor BaseCalc PIS"
        Me.vBaseCalcPISImpItensNFe.Name = "vBaseCalcPISImpItensNFe"
        '
        'pPISImpItensNFe
        '
        Me.pPISImpItensNFe.DataPropertyName = "pPISImpItensNFe"
        Me.pPISImpItensNFe.HeaderText = "%PIS"
        Me.pPISImpItensNFe.Name = "pPISImpItensNFe"
        '
        'vPISImpItensNFe
        '
        Me.vPISImpItensNFe.DataPropertyName = "vPISImpItensNFe"
        Me.vPISImpItensNFe.HeaderText = "Valor PIS"
        Me.vPISImpItensNFe.Name = "vPISImpItensNFe"
        '
        'qBaseCalcProdPISImpItensNFe
        '
        Me.qBaseCalcProdPISImpItensNFe.DataPropertyName = "qBaseCalcProdPISImpItensNFe"
        Me.qBaseCalcProdPISImpItensNFe.HeaderText = "qBase Calc Prod PIS"
        Me.qBaseCalcProdPISImpItensNFe.Name = "qBaseCalcProdPISImpItensNFe"
        '
        'vBaseCalcPISSTImpItensNFe
        '
        Me.vBaseCalcPISSTImpItensNFe.DataPropertyName = "vBaseCalcPISSTImpItensNFe"
        Me.vBaseCalcPISSTImpItensNFe.HeaderText = "Valor Base Calc PIS ST"
        Me.vBaseCalcPISSTImpItensNFe.Name = "vBaseCalcPISSTImpItensNFe"
        '
        'vAliqProdPISImpItensNFe
        '
        Me.vAliqProdPISImpItensNFe.DataPropertyName = "vAliqProdPISImpItensNFe"
        Me.vAliqProdPISImpItensNFe.HeaderText = "Valor Aliq Prod PIS"
        Me.vAliqProdPISImpItensNFe.Name = "vAliqProdPISImpItensNFe"
        '
        'pPISSTImpItensNFe
        '
        Me.pPISSTImpItensNFe.DataPropertyName = "pPISSTImpItensNFe"
        Me.pPISSTImpItensNFe.HeaderText = "%PIS ST"
        Me.pPISSTImpItensNFe.Name = "pPISSTImpItensNFe"
        '
        'vPISSTImpItensNFe
        '
        Me.vPISSTImpItensNFe.DataPropertyName = "vPISSTImpItensNFe"
        Me.vPISSTImpItensNFe.HeaderText = "Valor PIS ST"
        Me.vPISSTImpItensNFe.Name = "vPISSTImpItensNFe"
        '
        'qBaseCalcProdPISSTImpItensNFe
        '
        Me.qBaseCalcProdPISSTImpItensNFe.DataPropertyName = "qBaseCalcProdPISSTImpItensNFe"
        Me.qBaseCalcProdPISSTImpItensNFe.HeaderText = "qBase Calc Prod PIS ST"
        Me.qBaseCalcProdPISSTImpItensNFe.Name = "qBaseCalcProdPISSTImpItensNFe"
        '
        'vAliqProdPISSTImpItensNFe
        '
        Me.vAliqProdPISSTImpItensNFe.DataPropertyName = "vAliqProdPISSTImpItensNFe"
        Me.vAliqProdPISSTImpItensNFe.HeaderText = "Valor Aliq Prod PIS ST"
        Me.vAliqProdPISSTImpItensNFe.Name = "vAliqProdPISSTImpItensNFe"
        '
        'CSTCofinsImpItensNFe
        '
        Me.CSTCofinsImpItensNFe.DataPropertyName = "CSTCofinsImpItensNFe"
        Me.CSTCofinsImpItensNFe.HeaderText = "CST Cofins"
        Me.CSTCofinsImpItensNFe.Name = "CSTCofinsImpItensNFe"
        '
        'vBaseCalcCofinsImpItensNFe
        '
        Me.vBaseCalcCofinsImpItensNFe.DataPropertyName = "vBaseCalcCofinsImpItensNFe"
        Me.vBaseCalcCofinsImpItensNFe.HeaderText = "Valor Base Calc Cofins"
        Me.vBaseCalcCofinsImpItensNFe.Name = "vBaseCalcCofinsImpItensNFe"
        '
        'pCofinsImpItensNFe
        '
        Me.pCofinsImpItensNFe.DataPropertyName = "pCofinsImpItensNFe"
        Me.pCofinsImpItensNFe.HeaderText = "%Cofins"
        Me.pCofinsImpItensNFe.Name = "pCofinsImpItensNFe"
        '
        'vCofinsImpItensNFe
        '
        Me.vCofinsImpItensNFe.DataPropertyName = "vCofinsImpItensNFe"
        Me.vCofinsImpItensNFe.HeaderText = "Valor Cofins"
        Me.vCofinsImpItensNFe.Name = "vCofinsImpItensNFe"
        '
        'qBaseCalcProdCofinsImpItensNFe
        '
        Me.qBaseCalcProdCofinsImpItensNFe.DataPropertyName = "qBaseCalcProdCofinsImpItensNFe"
        Me.qBaseCalcProdCofinsImpItensNFe.HeaderText = "qBase Calc Prod Cofins"
        Me.qBaseCalcProdCofinsImpItensNFe.Name = "qBaseCalcProdCofinsImpItensNFe"
        '
        'vAliqProdCofinsImpItensNFe
        '
        Me.vAliqProdCofinsImpItensNFe.DataPropertyName = "vAliqProdCofinsImpItensNFe"
        Me.vAliqProdCofinsImpItensNFe.HeaderText = "Valor Aliq Prod Cofins"
        Me.vAliqProdCofinsImpItensNFe.Name = "vAliqProdCofinsImpItensNFe"
        '
        'vBaseCalcCofinsSTImpItensNFe
        '
        Me.vBaseCalcCofinsSTImpItensNFe.DataPropertyName = "vBaseCalcCofinsSTImpItensNFe"
        Me.vBaseCalcCofinsSTImpItensNFe.HeaderText = "Valor Base Calc Cofins ST"
        Me.vBaseCalcCofinsSTImpItensNFe.Name = "vBaseCalcCofinsSTImpItensNFe"
        '
        'pCofinsSTImpItensNFe
        '
        Me.pCofinsSTImpItensNFe.DataPropertyName = "pCofinsSTImpItensNFe"
        Me.pCofinsSTImpItensNFe.HeaderText = "%Cofins ST"
        Me.pCofinsSTImpItensNFe.Name = "pCofinsSTImpItensNFe"
        '
        'vCofinsSTImpItensNFe
        '
        Me.vCofinsSTImpItensNFe.DataPropertyName = "vCofinsSTImpItensNFe"
        Me.vCofinsSTImpItensNFe.HeaderText = "Valor Cofins ST"
        Me.vCofinsSTImpItensNFe.Name = "vCofinsSTImpItensNFe"
        '
        'qBaseCalcCofinsSTImpItensNFe
        '
        Me.qBaseCalcCofinsSTImpItensNFe.DataPropertyName = "qBaseCalcCofinsSTImpItensNFe"
        Me.qBaseCalcCofinsSTImpItensNFe.HeaderText = "qBase Calc Cofins ST"
        Me.qBaseCalcCofinsSTImpItensNFe.Name = "qBaseCalcCofinsSTImpItensNFe"
        '
        'vAliqProdCofinsSTImpItensNFe
        '
        Me.vAliqProdCofinsSTImpItensNFe.DataPropertyName = "vAliqProdCofinsSTImpItensNFe"
        Me.vAliqProdCofinsSTImpItensNFe.HeaderText = "Valor Aliq Prod Cofins ST"
        Me.vAliqProdCofinsSTImpItensNFe.Name = "vAliqProdCofinsSTImpItensNFe"
        '
        'vBaseCalcISSQNImpItensNFe
        '
        Me.vBaseCalcISSQNImpItensNFe.DataPropertyName = "vBaseCalcISSQNImpItensNFe"
        Me.vBaseCalcISSQNImpItensNFe.HeaderText = "Valor Base Calc ISSQN"
        Me.vBaseCalcISSQNImpItensNFe.Name = "vBaseCalcISSQNImpItensNFe"
        '
        'vAliqSSQNImpItensNFe
        '
        Me.vAliqSSQNImpItensNFe.DataPropertyName = "vAliqSSQNImpItensNFe"
        Me.vAliqSSQNImpItensNFe.HeaderText = "Valor Aliq SSQN"
        Me.vAliqSSQNImpItensNFe.Name = "vAliqSSQNImpItensNFe"
        '
        'InfoAdicionalProdItensNFe
        '
        Me.InfoAdicionalProdItensNFe.DataPropertyName = "InfoAdicionalProdItensNFe"
        Me.InfoAdicionalProdItensNFe.HeaderText = "Info Adicional"
        Me.InfoAdicionalProdItensNFe.Name = "InfoAdicionalProdItensNFe"
        '
        'CESTItensNFe
        '
        Me.CESTItensNFe.DataPropertyName = "CESTItensNFe"
        Me.CESTItensNFe.HeaderText = "CEST"
        Me.CESTItensNFe.Name = "CESTItensNFe"
        '
        'vTotalTribItensNFe
        '
        Me.vTotalTribItensNFe.DataPropertyName = "vTotalTribItensNFe"
        DataGridViewCellStyle86.Format = "N2"
        DataGridViewCellStyle86.NullValue = Nothing
        Me.vTotalTribItensNFe.DefaultCellStyle = DataGridViewCellStyle86
        Me.vTotalTribItensNFe.HeaderText = "vTotal Trib"
        Me.vTotalTribItensNFe.Name = "vTotalTribItensNFe"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "NumeroNFeCabItensNFe"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Nr NFeCab"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "ControleNFeCabItensNFe"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Controle NFeCab"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "ControleItensNFe"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'Cabecalho_NFeDataGridView
        '
        Me.Cabecalho_NFeDataGridView.AllowUserToAddRows = False
        Me.Cabecalho_NFeDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cabecalho_NFeDataGridView.AutoGenerateColumns = False
        Me.Cabecalho_NFeDataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.Cabecalho_NFeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Cabecalho_NFeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.PendenteNFeCab, Me.AutorizadaNFeCab, Me.DenegadaNFeCab, Me.RejeitadaNFeCab, Me.CanceladaNFeCab, Me.InultilizadaNFeCab, Me.TipoAmbienteNFeCab, Me.NomeEmitNFeCab, Me.ControleEmitNFeCab})
        Me.Cabecalho_NFeDataGridView.DataSource = Me.Cabecalho_NFeBindingSource
        Me.Cabecalho_NFeDataGridView.Location = New System.Drawing.Point(1, 205)
        Me.Cabecalho_NFeDataGridView.Name = "Cabecalho_NFeDataGridView"
        Me.Cabecalho_NFeDataGridView.ReadOnly = True
        Me.Cabecalho_NFeDataGridView.Size = New System.Drawing.Size(947, 240)
        Me.Cabecalho_NFeDataGridView.TabIndex = 106
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "ControleNFeCab"
        Me.DataGridViewTextBoxColumn57.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn57.HeaderText = "Controle"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Width = 60
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "ModNFeCab"
        Me.DataGridViewTextBoxColumn58.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn58.HeaderText = "Modelo"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Width = 60
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "SerieNFeCab"
        Me.DataGridViewTextBoxColumn59.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn59.HeaderText = "Série"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Width = 60
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "NumeroNFeCab"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Número NFe"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "DhEmissaoNFeCab"
        Me.DataGridViewTextBoxColumn61.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn61.HeaderText = "Emissão"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Width = 80
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "NomeDestNFeCab"
        Me.DataGridViewTextBoxColumn62.FillWeight = 400.0!
        Me.DataGridViewTextBoxColumn62.HeaderText = "Destinatário"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        Me.DataGridViewTextBoxColumn62.Width = 400
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "vProdutosNFeCab"
        DataGridViewCellStyle87.Format = "N2"
        DataGridViewCellStyle87.NullValue = Nothing
        Me.DataGridViewTextBoxColumn63.DefaultCellStyle = DataGridViewCellStyle87
        Me.DataGridViewTextBoxColumn63.HeaderText = "Valor Produtos"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "vNotaFiscalNFeCab"
        DataGridViewCellStyle88.Format = "N2"
        DataGridViewCellStyle88.NullValue = Nothing
        Me.DataGridViewTextBoxColumn64.DefaultCellStyle = DataGridViewCellStyle88
        Me.DataGridViewTextBoxColumn64.HeaderText = "Valor Nota"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'PendenteNFeCab
        '
        Me.PendenteNFeCab.DataPropertyName = "PendenteNFeCab"
        Me.PendenteNFeCab.HeaderText = "Pendente"
        Me.PendenteNFeCab.Name = "PendenteNFeCab"
        Me.PendenteNFeCab.ReadOnly = True
        '
        'AutorizadaNFeCab
        '
        Me.AutorizadaNFeCab.DataPropertyName = "AutorizadaNFeCab"
        Me.AutorizadaNFeCab.HeaderText = "Autorizada"
        Me.AutorizadaNFeCab.Name = "AutorizadaNFeCab"
        Me.AutorizadaNFeCab.ReadOnly = True
        '
        'DenegadaNFeCab
        '
        Me.DenegadaNFeCab.DataPropertyName = "DenegadaNFeCab"
        Me.DenegadaNFeCab.HeaderText = "Denegada"
        Me.DenegadaNFeCab.Name = "DenegadaNFeCab"
        Me.DenegadaNFeCab.ReadOnly = True
        '
        'RejeitadaNFeCab
        '
        Me.RejeitadaNFeCab.DataPropertyName = "RejeitadaNFeCab"
        Me.RejeitadaNFeCab.HeaderText = "Rejeitada"
        Me.RejeitadaNFeCab.Name = "RejeitadaNFeCab"
        Me.RejeitadaNFeCab.ReadOnly = True
        '
        'CanceladaNFeCab
        '
        Me.CanceladaNFeCab.DataPropertyName = "CanceladaNFeCab"
        Me.CanceladaNFeCab.HeaderText = "Cancelada"
        Me.CanceladaNFeCab.Name = "CanceladaNFeCab"
        Me.CanceladaNFeCab.ReadOnly = True
        '
        'InultilizadaNFeCab
        '
        Me.InultilizadaNFeCab.DataPropertyName = "InultilizadaNFeCab"
        Me.InultilizadaNFeCab.HeaderText = "Inultilizada"
        Me.InultilizadaNFeCab.Name = "InultilizadaNFeCab"
        Me.InultilizadaNFeCab.ReadOnly = True
        '
        'TipoAmbienteNFeCab
        '
        Me.TipoAmbienteNFeCab.DataPropertyName = "TipoAmbienteNFeCab"
        Me.TipoAmbienteNFeCab.HeaderText = "Tipo Ambiente"
        Me.TipoAmbienteNFeCab.Name = "TipoAmbienteNFeCab"
        Me.TipoAmbienteNFeCab.ReadOnly = True
        '
        'NomeEmitNFeCab
        '
        Me.NomeEmitNFeCab.DataPropertyName = "NomeEmitNFeCab"
        Me.NomeEmitNFeCab.FillWeight = 300.0!
        Me.NomeEmitNFeCab.HeaderText = "Nome Emitente"
        Me.NomeEmitNFeCab.Name = "NomeEmitNFeCab"
        Me.NomeEmitNFeCab.ReadOnly = True
        Me.NomeEmitNFeCab.Width = 300
        '
        'ControleEmitNFeCab
        '
        Me.ControleEmitNFeCab.DataPropertyName = "ControleEmitNFeCab"
        Me.ControleEmitNFeCab.HeaderText = "Controle Emit"
        Me.ControleEmitNFeCab.Name = "ControleEmitNFeCab"
        Me.ControleEmitNFeCab.ReadOnly = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(837, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 40)
        Me.Button2.TabIndex = 110
        Me.Button2.Text = "&Sair"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(951, 56)
        Me.Panel4.TabIndex = 109
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(723, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 40)
        Me.Button1.TabIndex = 111
        Me.Button1.Text = "&Aplica"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(342, 40)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "&Consulta NFe por Empresa"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(951, 24)
        Me.MenuStrip1.TabIndex = 108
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
        'NomeEmitNFeCabTextBox
        '
        Me.NomeEmitNFeCabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Cabecalho_NFeBindingSource, "NomeEmitNFeCab", True))
        Me.NomeEmitNFeCabTextBox.Location = New System.Drawing.Point(606, 4)
        Me.NomeEmitNFeCabTextBox.Name = "NomeEmitNFeCabTextBox"
        Me.NomeEmitNFeCabTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NomeEmitNFeCabTextBox.TabIndex = 111
        '
        'NomeEmitenteLabel
        '
        NomeEmitenteLabel.AutoSize = True
        NomeEmitenteLabel.Location = New System.Drawing.Point(412, 7)
        NomeEmitenteLabel.Name = "NomeEmitenteLabel"
        NomeEmitenteLabel.Size = New System.Drawing.Size(82, 13)
        NomeEmitenteLabel.TabIndex = 111
        NomeEmitenteLabel.Text = "Nome Emitente:"
        '
        'NomeEmitenteTextBox
        '
        Me.NomeEmitenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Emitente_NFeBindingSource, "NomeEmitente", True))
        Me.NomeEmitenteTextBox.Location = New System.Drawing.Point(500, 4)
        Me.NomeEmitenteTextBox.Name = "NomeEmitenteTextBox"
        Me.NomeEmitenteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NomeEmitenteTextBox.TabIndex = 112
        '
        'FrmNotasPorEmpresa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(951, 606)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Itens_NFeDataGridView)
        Me.Controls.Add(Me.Cabecalho_NFeDataGridView)
        Me.Controls.Add(Me.Emitente_NFeDataGridView)
        Me.Controls.Add(NomeEmitNFeCabLabel)
        Me.Controls.Add(Me.NomeEmitNFeCabTextBox)
        Me.Controls.Add(NomeEmitenteLabel)
        Me.Controls.Add(Me.NomeEmitenteTextBox)
        Me.Name = "FrmNotasPorEmpresa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmNotasPorEmpresa"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DadosNFeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cabecalho_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itens_NFeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emitente_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Itens_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cabecalho_NFeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DadosNFeDataSet As BraveRio.DadosNFeDataSet
    Friend WithEvents Emitente_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Emitente_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Emitente_NFeTableAdapter
    Friend WithEvents TableAdapterManager As BraveRio.DadosNFeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Cabecalho_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Cabecalho_NFeTableAdapter
    Friend WithEvents Cabecalho_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Itens_NFeTableAdapter As BraveRio.DadosNFeDataSetTableAdapters.Itens_NFeTableAdapter
    Friend WithEvents Itens_NFeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Emitente_NFeDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdCertEmitente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Itens_NFeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vUnComercializacaoItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrigemImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModBaseCalcImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pRedBCImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pICMSImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vICMSImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModBaseCalcSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pMVASTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pRedBCSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pICMSSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vICMSSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pCredSNImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vCredICMSSNImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vICMSDesonImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pDifImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vICMSDIFImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTIPIImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcIPIImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pIPIImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vIPIImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTPISImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcIInfoImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcPISImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pPISImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vPISImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qBaseCalcProdPISImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcPISSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vAliqProdPISImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pPISSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vPISSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qBaseCalcProdPISSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vAliqProdPISSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSTCofinsImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcCofinsImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pCofinsImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vCofinsImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qBaseCalcProdCofinsImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vAliqProdCofinsImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcCofinsSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pCofinsSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vCofinsSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qBaseCalcCofinsSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vAliqProdCofinsSTImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vBaseCalcISSQNImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vAliqSSQNImpItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InfoAdicionalProdItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CESTItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vTotalTribItensNFe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cabecalho_NFeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PendenteNFeCab As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AutorizadaNFeCab As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DenegadaNFeCab As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RejeitadaNFeCab As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CanceladaNFeCab As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents InultilizadaNFeCab As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TipoAmbienteNFeCab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeEmitNFeCab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ControleEmitNFeCab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ARQUIVOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NomeEmitNFeCabTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NomeEmitenteTextBox As System.Windows.Forms.TextBox
End Class
