'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DadosNFeDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableEmitente_NFe As Emitente_NFeDataTable
    
    Private tableStatusInfoProt_NFe As StatusInfoProt_NFeDataTable
    
    Private tableCabecalho_NFe As Cabecalho_NFeDataTable
    
    Private tableDuplicatas_NFe As Duplicatas_NFeDataTable
    
    Private tableFatura_NFe As Fatura_NFeDataTable
    
    Private tableItens_NFe As Itens_NFeDataTable
    
    Private tableCST_NFe As CST_NFeDataTable
    
    Private tableCFOP_NFe As CFOP_NFeDataTable
    
    Private tableCadastroItens_NFe As CadastroItens_NFeDataTable
    
    Private tableInultilzacao_NFe As Inultilzacao_NFeDataTable
    
    Private tableCCe_NFe As CCe_NFeDataTable
    
    Private tableDestinatario_NFe As Destinatario_NFeDataTable
    
    Private tableTransportadora_NFe As Transportadora_NFeDataTable
    
    Private tableIBPTAX_NFe As IBPTAX_NFeDataTable
    
    Private tableTAB_CLIENTE As TAB_CLIENTEDataTable
    
    Private tableTAB_ESTOQUE As TAB_ESTOQUEDataTable
    
    Private tableTAB_USUARIOS As TAB_USUARIOSDataTable
    
    Private tableTAB_VENDA As TAB_VENDADataTable
    
    Private tableTAB_VENDA_PRODUTOS As TAB_VENDA_PRODUTOSDataTable
    
    Private tableTAB_VENDEDOR As TAB_VENDEDORDataTable
    
    Private tableCad_Cidade_IBGE As Cad_Cidade_IBGEDataTable
    
    Private tableXml_NFe As Xml_NFeDataTable
    
    Private relationFatura_NFe_Duplicatas_NFe As Global.System.Data.DataRelation
    
    Private relationCabecalho_NFe_Fatura_NFe As Global.System.Data.DataRelation
    
    Private relationCabecalho_NFe_StatusInfoProt_NFe As Global.System.Data.DataRelation
    
    Private relationCabecalho_NFe_CCe_NFe As Global.System.Data.DataRelation
    
    Private relationCabecalho_NFe_Itens_NFe As Global.System.Data.DataRelation
    
    Private relationEmitente_NFe_Cabecalho_NFe As Global.System.Data.DataRelation
    
    Private relationTAB_VENDA_TAB_VENDA_PRODUTOS As Global.System.Data.DataRelation
    
    Private relationCabecalho_NFe_Duplicatas_NFe As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Emitente_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Emitente_NFeDataTable(ds.Tables("Emitente_NFe")))
            End If
            If (Not (ds.Tables("StatusInfoProt_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New StatusInfoProt_NFeDataTable(ds.Tables("StatusInfoProt_NFe")))
            End If
            If (Not (ds.Tables("Cabecalho_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Cabecalho_NFeDataTable(ds.Tables("Cabecalho_NFe")))
            End If
            If (Not (ds.Tables("Duplicatas_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Duplicatas_NFeDataTable(ds.Tables("Duplicatas_NFe")))
            End If
            If (Not (ds.Tables("Fatura_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Fatura_NFeDataTable(ds.Tables("Fatura_NFe")))
            End If
            If (Not (ds.Tables("Itens_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Itens_NFeDataTable(ds.Tables("Itens_NFe")))
            End If
            If (Not (ds.Tables("CST_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New CST_NFeDataTable(ds.Tables("CST_NFe")))
            End If
            If (Not (ds.Tables("CFOP_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New CFOP_NFeDataTable(ds.Tables("CFOP_NFe")))
            End If
            If (Not (ds.Tables("CadastroItens_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New CadastroItens_NFeDataTable(ds.Tables("CadastroItens_NFe")))
            End If
            If (Not (ds.Tables("Inultilzacao_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Inultilzacao_NFeDataTable(ds.Tables("Inultilzacao_NFe")))
            End If
            If (Not (ds.Tables("CCe_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New CCe_NFeDataTable(ds.Tables("CCe_NFe")))
            End If
            If (Not (ds.Tables("Destinatario_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Destinatario_NFeDataTable(ds.Tables("Destinatario_NFe")))
            End If
            If (Not (ds.Tables("Transportadora_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Transportadora_NFeDataTable(ds.Tables("Transportadora_NFe")))
            End If
            If (Not (ds.Tables("IBPTAX_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New IBPTAX_NFeDataTable(ds.Tables("IBPTAX_NFe")))
            End If
            If (Not (ds.Tables("TAB_CLIENTE")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_CLIENTEDataTable(ds.Tables("TAB_CLIENTE")))
            End If
            If (Not (ds.Tables("TAB_ESTOQUE")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_ESTOQUEDataTable(ds.Tables("TAB_ESTOQUE")))
            End If
            If (Not (ds.Tables("TAB_USUARIOS")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_USUARIOSDataTable(ds.Tables("TAB_USUARIOS")))
            End If
            If (Not (ds.Tables("TAB_VENDA")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDADataTable(ds.Tables("TAB_VENDA")))
            End If
            If (Not (ds.Tables("TAB_VENDA_PRODUTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDA_PRODUTOSDataTable(ds.Tables("TAB_VENDA_PRODUTOS")))
            End If
            If (Not (ds.Tables("TAB_VENDEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDEDORDataTable(ds.Tables("TAB_VENDEDOR")))
            End If
            If (Not (ds.Tables("Cad_Cidade_IBGE")) Is Nothing) Then
                MyBase.Tables.Add(New Cad_Cidade_IBGEDataTable(ds.Tables("Cad_Cidade_IBGE")))
            End If
            If (Not (ds.Tables("Xml_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Xml_NFeDataTable(ds.Tables("Xml_NFe")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Emitente_NFe() As Emitente_NFeDataTable
        Get
            Return Me.tableEmitente_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StatusInfoProt_NFe() As StatusInfoProt_NFeDataTable
        Get
            Return Me.tableStatusInfoProt_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cabecalho_NFe() As Cabecalho_NFeDataTable
        Get
            Return Me.tableCabecalho_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Duplicatas_NFe() As Duplicatas_NFeDataTable
        Get
            Return Me.tableDuplicatas_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fatura_NFe() As Fatura_NFeDataTable
        Get
            Return Me.tableFatura_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Itens_NFe() As Itens_NFeDataTable
        Get
            Return Me.tableItens_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CST_NFe() As CST_NFeDataTable
        Get
            Return Me.tableCST_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFOP_NFe() As CFOP_NFeDataTable
        Get
            Return Me.tableCFOP_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CadastroItens_NFe() As CadastroItens_NFeDataTable
        Get
            Return Me.tableCadastroItens_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inultilzacao_NFe() As Inultilzacao_NFeDataTable
        Get
            Return Me.tableInultilzacao_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CCe_NFe() As CCe_NFeDataTable
        Get
            Return Me.tableCCe_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Destinatario_NFe() As Destinatario_NFeDataTable
        Get
            Return Me.tableDestinatario_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Transportadora_NFe() As Transportadora_NFeDataTable
        Get
            Return Me.tableTransportadora_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IBPTAX_NFe() As IBPTAX_NFeDataTable
        Get
            Return Me.tableIBPTAX_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_CLIENTE() As TAB_CLIENTEDataTable
        Get
            Return Me.tableTAB_CLIENTE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_ESTOQUE() As TAB_ESTOQUEDataTable
        Get
            Return Me.tableTAB_ESTOQUE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_USUARIOS() As TAB_USUARIOSDataTable
        Get
            Return Me.tableTAB_USUARIOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_VENDA() As TAB_VENDADataTable
        Get
            Return Me.tableTAB_VENDA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_VENDA_PRODUTOS() As TAB_VENDA_PRODUTOSDataTable
        Get
            Return Me.tableTAB_VENDA_PRODUTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TAB_VENDEDOR() As TAB_VENDEDORDataTable
        Get
            Return Me.tableTAB_VENDEDOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cad_Cidade_IBGE() As Cad_Cidade_IBGEDataTable
        Get
            Return Me.tableCad_Cidade_IBGE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Xml_NFe() As Xml_NFeDataTable
        Get
            Return Me.tableXml_NFe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DadosNFeDataSet = CType(MyBase.Clone,DadosNFeDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Emitente_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Emitente_NFeDataTable(ds.Tables("Emitente_NFe")))
            End If
            If (Not (ds.Tables("StatusInfoProt_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New StatusInfoProt_NFeDataTable(ds.Tables("StatusInfoProt_NFe")))
            End If
            If (Not (ds.Tables("Cabecalho_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Cabecalho_NFeDataTable(ds.Tables("Cabecalho_NFe")))
            End If
            If (Not (ds.Tables("Duplicatas_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Duplicatas_NFeDataTable(ds.Tables("Duplicatas_NFe")))
            End If
            If (Not (ds.Tables("Fatura_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Fatura_NFeDataTable(ds.Tables("Fatura_NFe")))
            End If
            If (Not (ds.Tables("Itens_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Itens_NFeDataTable(ds.Tables("Itens_NFe")))
            End If
            If (Not (ds.Tables("CST_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New CST_NFeDataTable(ds.Tables("CST_NFe")))
            End If
            If (Not (ds.Tables("CFOP_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New CFOP_NFeDataTable(ds.Tables("CFOP_NFe")))
            End If
            If (Not (ds.Tables("CadastroItens_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New CadastroItens_NFeDataTable(ds.Tables("CadastroItens_NFe")))
            End If
            If (Not (ds.Tables("Inultilzacao_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Inultilzacao_NFeDataTable(ds.Tables("Inultilzacao_NFe")))
            End If
            If (Not (ds.Tables("CCe_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New CCe_NFeDataTable(ds.Tables("CCe_NFe")))
            End If
            If (Not (ds.Tables("Destinatario_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Destinatario_NFeDataTable(ds.Tables("Destinatario_NFe")))
            End If
            If (Not (ds.Tables("Transportadora_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Transportadora_NFeDataTable(ds.Tables("Transportadora_NFe")))
            End If
            If (Not (ds.Tables("IBPTAX_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New IBPTAX_NFeDataTable(ds.Tables("IBPTAX_NFe")))
            End If
            If (Not (ds.Tables("TAB_CLIENTE")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_CLIENTEDataTable(ds.Tables("TAB_CLIENTE")))
            End If
            If (Not (ds.Tables("TAB_ESTOQUE")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_ESTOQUEDataTable(ds.Tables("TAB_ESTOQUE")))
            End If
            If (Not (ds.Tables("TAB_USUARIOS")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_USUARIOSDataTable(ds.Tables("TAB_USUARIOS")))
            End If
            If (Not (ds.Tables("TAB_VENDA")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDADataTable(ds.Tables("TAB_VENDA")))
            End If
            If (Not (ds.Tables("TAB_VENDA_PRODUTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDA_PRODUTOSDataTable(ds.Tables("TAB_VENDA_PRODUTOS")))
            End If
            If (Not (ds.Tables("TAB_VENDEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New TAB_VENDEDORDataTable(ds.Tables("TAB_VENDEDOR")))
            End If
            If (Not (ds.Tables("Cad_Cidade_IBGE")) Is Nothing) Then
                MyBase.Tables.Add(New Cad_Cidade_IBGEDataTable(ds.Tables("Cad_Cidade_IBGE")))
            End If
            If (Not (ds.Tables("Xml_NFe")) Is Nothing) Then
                MyBase.Tables.Add(New Xml_NFeDataTable(ds.Tables("Xml_NFe")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
