Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEmitente_NFe = CType(MyBase.Tables("Emitente_NFe"),Emitente_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmitente_NFe) Is Nothing) Then
                Me.tableEmitente_NFe.InitVars
            End If
        End If
        Me.tableStatusInfoProt_NFe = CType(MyBase.Tables("StatusInfoProt_NFe"),StatusInfoProt_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatusInfoProt_NFe) Is Nothing) Then
                Me.tableStatusInfoProt_NFe.InitVars
            End If
        End If
        Me.tableCabecalho_NFe = CType(MyBase.Tables("Cabecalho_NFe"),Cabecalho_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCabecalho_NFe) Is Nothing) Then
                Me.tableCabecalho_NFe.InitVars
            End If
        End If
        Me.tableDuplicatas_NFe = CType(MyBase.Tables("Duplicatas_NFe"),Duplicatas_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuplicatas_NFe) Is Nothing) Then
                Me.tableDuplicatas_NFe.InitVars
            End If
        End If
        Me.tableFatura_NFe = CType(MyBase.Tables("Fatura_NFe"),Fatura_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFatura_NFe) Is Nothing) Then
                Me.tableFatura_NFe.InitVars
            End If
        End If
        Me.tableItens_NFe = CType(MyBase.Tables("Itens_NFe"),Itens_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItens_NFe) Is Nothing) Then
                Me.tableItens_NFe.InitVars
            End If
        End If
        Me.tableCST_NFe = CType(MyBase.Tables("CST_NFe"),CST_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCST_NFe) Is Nothing) Then
                Me.tableCST_NFe.InitVars
            End If
        End If
        Me.tableCFOP_NFe = CType(MyBase.Tables("CFOP_NFe"),CFOP_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCFOP_NFe) Is Nothing) Then
                Me.tableCFOP_NFe.InitVars
            End If
        End If
        Me.tableCadastroItens_NFe = CType(MyBase.Tables("CadastroItens_NFe"),CadastroItens_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCadastroItens_NFe) Is Nothing) Then
                Me.tableCadastroItens_NFe.InitVars
            End If
        End If
        Me.tableInultilzacao_NFe = CType(MyBase.Tables("Inultilzacao_NFe"),Inultilzacao_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInultilzacao_NFe) Is Nothing) Then
                Me.tableInultilzacao_NFe.InitVars
            End If
        End If
        Me.tableCCe_NFe = CType(MyBase.Tables("CCe_NFe"),CCe_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCCe_NFe) Is Nothing) Then
                Me.tableCCe_NFe.InitVars
            End If
        End If
        Me.tableDestinatario_NFe = CType(MyBase.Tables("Destinatario_NFe"),Destinatario_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDestinatario_NFe) Is Nothing) Then
                Me.tableDestinatario_NFe.InitVars
            End If
        End If
        Me.tableTransportadora_NFe = CType(MyBase.Tables("Transportadora_NFe"),Transportadora_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransportadora_NFe) Is Nothing) Then
                Me.tableTransportadora_NFe.InitVars
            End If
        End If
        Me.tableIBPTAX_NFe = CType(MyBase.Tables("IBPTAX_NFe"),IBPTAX_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIBPTAX_NFe) Is Nothing) Then
                Me.tableIBPTAX_NFe.InitVars
            End If
        End If
        Me.tableTAB_CLIENTE = CType(MyBase.Tables("TAB_CLIENTE"),TAB_CLIENTEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_CLIENTE) Is Nothing) Then
                Me.tableTAB_CLIENTE.InitVars
            End If
        End If
        Me.tableTAB_ESTOQUE = CType(MyBase.Tables("TAB_ESTOQUE"),TAB_ESTOQUEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_ESTOQUE) Is Nothing) Then
                Me.tableTAB_ESTOQUE.InitVars
            End If
        End If
        Me.tableTAB_USUARIOS = CType(MyBase.Tables("TAB_USUARIOS"),TAB_USUARIOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_USUARIOS) Is Nothing) Then
                Me.tableTAB_USUARIOS.InitVars
            End If
        End If
        Me.tableTAB_VENDA = CType(MyBase.Tables("TAB_VENDA"),TAB_VENDADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_VENDA) Is Nothing) Then
                Me.tableTAB_VENDA.InitVars
            End If
        End If
        Me.tableTAB_VENDA_PRODUTOS = CType(MyBase.Tables("TAB_VENDA_PRODUTOS"),TAB_VENDA_PRODUTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_VENDA_PRODUTOS) Is Nothing) Then
                Me.tableTAB_VENDA_PRODUTOS.InitVars
            End If
        End If
        Me.tableTAB_VENDEDOR = CType(MyBase.Tables("TAB_VENDEDOR"),TAB_VENDEDORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAB_VENDEDOR) Is Nothing) Then
                Me.tableTAB_VENDEDOR.InitVars
            End If
        End If
        Me.tableCad_Cidade_IBGE = CType(MyBase.Tables("Cad_Cidade_IBGE"),Cad_Cidade_IBGEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCad_Cidade_IBGE) Is Nothing) Then
                Me.tableCad_Cidade_IBGE.InitVars
            End If
        End If
        Me.tableXml_NFe = CType(MyBase.Tables("Xml_NFe"),Xml_NFeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableXml_NFe) Is Nothing) Then
                Me.tableXml_NFe.InitVars
            End If
        End If
        Me.relationFatura_NFe_Duplicatas_NFe = Me.Relations("Fatura_NFe_Duplicatas_NFe")
        Me.relationCabecalho_NFe_Fatura_NFe = Me.Relations("Cabecalho_NFe_Fatura_NFe")
        Me.relationCabecalho_NFe_StatusInfoProt_NFe = Me.Relations("Cabecalho_NFe_StatusInfoProt_NFe")
        Me.relationCabecalho_NFe_CCe_NFe = Me.Relations("Cabecalho_NFe_CCe_NFe")
        Me.relationCabecalho_NFe_Itens_NFe = Me.Relations("Cabecalho_NFe_Itens_NFe")
        Me.relationEmitente_NFe_Cabecalho_NFe = Me.Relations("Emitente_NFe_Cabecalho_NFe")
        Me.relationTAB_VENDA_TAB_VENDA_PRODUTOS = Me.Relations("TAB_VENDA_TAB_VENDA_PRODUTOS")
        Me.relationCabecalho_NFe_Duplicatas_NFe = Me.Relations("Cabecalho_NFe_Duplicatas_NFe")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DadosNFeDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DadosNFeDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEmitente_NFe = New Emitente_NFeDataTable()
        MyBase.Tables.Add(Me.tableEmitente_NFe)
        Me.tableStatusInfoProt_NFe = New StatusInfoProt_NFeDataTable()
        MyBase.Tables.Add(Me.tableStatusInfoProt_NFe)
        Me.tableCabecalho_NFe = New Cabecalho_NFeDataTable()
        MyBase.Tables.Add(Me.tableCabecalho_NFe)
        Me.tableDuplicatas_NFe = New Duplicatas_NFeDataTable()
        MyBase.Tables.Add(Me.tableDuplicatas_NFe)
        Me.tableFatura_NFe = New Fatura_NFeDataTable()
        MyBase.Tables.Add(Me.tableFatura_NFe)
        Me.tableItens_NFe = New Itens_NFeDataTable()
        MyBase.Tables.Add(Me.tableItens_NFe)
        Me.tableCST_NFe = New CST_NFeDataTable()
        MyBase.Tables.Add(Me.tableCST_NFe)
        Me.tableCFOP_NFe = New CFOP_NFeDataTable()
        MyBase.Tables.Add(Me.tableCFOP_NFe)
        Me.tableCadastroItens_NFe = New CadastroItens_NFeDataTable()
        MyBase.Tables.Add(Me.tableCadastroItens_NFe)
        Me.tableInultilzacao_NFe = New Inultilzacao_NFeDataTable()
        MyBase.Tables.Add(Me.tableInultilzacao_NFe)
        Me.tableCCe_NFe = New CCe_NFeDataTable()
        MyBase.Tables.Add(Me.tableCCe_NFe)
        Me.tableDestinatario_NFe = New Destinatario_NFeDataTable()
        MyBase.Tables.Add(Me.tableDestinatario_NFe)
        Me.tableTransportadora_NFe = New Transportadora_NFeDataTable()
        MyBase.Tables.Add(Me.tableTransportadora_NFe)
        Me.tableIBPTAX_NFe = New IBPTAX_NFeDataTable()
        MyBase.Tables.Add(Me.tableIBPTAX_NFe)
        Me.tableTAB_CLIENTE = New TAB_CLIENTEDataTable()
        MyBase.Tables.Add(Me.tableTAB_CLIENTE)
        Me.tableTAB_ESTOQUE = New TAB_ESTOQUEDataTable()
        MyBase.Tables.Add(Me.tableTAB_ESTOQUE)
        Me.tableTAB_USUARIOS = New TAB_USUARIOSDataTable()
        MyBase.Tables.Add(Me.tableTAB_USUARIOS)
        Me.tableTAB_VENDA = New TAB_VENDADataTable()
        MyBase.Tables.Add(Me.tableTAB_VENDA)
        Me.tableTAB_VENDA_PRODUTOS = New TAB_VENDA_PRODUTOSDataTable()
        MyBase.Tables.Add(Me.tableTAB_VENDA_PRODUTOS)
        Me.tableTAB_VENDEDOR = New TAB_VENDEDORDataTable()
        MyBase.Tables.Add(Me.tableTAB_VENDEDOR)
        Me.tableCad_Cidade_IBGE = New Cad_Cidade_IBGEDataTable()
        MyBase.Tables.Add(Me.tableCad_Cidade_IBGE)
        Me.tableXml_NFe = New Xml_NFeDataTable()
        MyBase.Tables.Add(Me.tableXml_NFe)
        Me.relationFatura_NFe_Duplicatas_NFe = New Global.System.Data.DataRelation("Fatura_NFe_Duplicatas_NFe", New Global.System.Data.DataColumn() {Me.tableFatura_NFe.ControleFatColumn}, New Global.System.Data.DataColumn() {Me.tableDuplicatas_NFe.ControleFatDupColumn}, false)
        Me.relationFatura_NFe_Duplicatas_NFe.Nested = true
        Me.Relations.Add(Me.relationFatura_NFe_Duplicatas_NFe)
        Me.relationCabecalho_NFe_Fatura_NFe = New Global.System.Data.DataRelation("Cabecalho_NFe_Fatura_NFe", New Global.System.Data.DataColumn() {Me.tableCabecalho_NFe.ControleNFeCabColumn}, New Global.System.Data.DataColumn() {Me.tableFatura_NFe.ControleNFeCabFatColumn}, false)
        Me.relationCabecalho_NFe_Fatura_NFe.Nested = true
        Me.Relations.Add(Me.relationCabecalho_NFe_Fatura_NFe)
        Me.relationCabecalho_NFe_StatusInfoProt_NFe = New Global.System.Data.DataRelation("Cabecalho_NFe_StatusInfoProt_NFe", New Global.System.Data.DataColumn() {Me.tableCabecalho_NFe.ControleNFeCabColumn}, New Global.System.Data.DataColumn() {Me.tableStatusInfoProt_NFe.ControleNFeCabInfoProtColumn}, false)
        Me.relationCabecalho_NFe_StatusInfoProt_NFe.Nested = true
        Me.Relations.Add(Me.relationCabecalho_NFe_StatusInfoProt_NFe)
        Me.relationCabecalho_NFe_CCe_NFe = New Global.System.Data.DataRelation("Cabecalho_NFe_CCe_NFe", New Global.System.Data.DataColumn() {Me.tableCabecalho_NFe.ControleNFeCabColumn}, New Global.System.Data.DataColumn() {Me.tableCCe_NFe.ControleNFeCabCCeColumn}, false)
        Me.relationCabecalho_NFe_CCe_NFe.Nested = true
        Me.Relations.Add(Me.relationCabecalho_NFe_CCe_NFe)
        Me.relationCabecalho_NFe_Itens_NFe = New Global.System.Data.DataRelation("Cabecalho_NFe_Itens_NFe", New Global.System.Data.DataColumn() {Me.tableCabecalho_NFe.ControleNFeCabColumn}, New Global.System.Data.DataColumn() {Me.tableItens_NFe.ControleNFeCabItensNFeColumn}, false)
        Me.relationCabecalho_NFe_Itens_NFe.Nested = true
        Me.Relations.Add(Me.relationCabecalho_NFe_Itens_NFe)
        Me.relationEmitente_NFe_Cabecalho_NFe = New Global.System.Data.DataRelation("Emitente_NFe_Cabecalho_NFe", New Global.System.Data.DataColumn() {Me.tableEmitente_NFe.ControleEmitenteColumn}, New Global.System.Data.DataColumn() {Me.tableCabecalho_NFe.ControleEmitNFeCabColumn}, false)
        Me.relationEmitente_NFe_Cabecalho_NFe.Nested = true
        Me.Relations.Add(Me.relationEmitente_NFe_Cabecalho_NFe)
        Me.relationTAB_VENDA_TAB_VENDA_PRODUTOS = New Global.System.Data.DataRelation("TAB_VENDA_TAB_VENDA_PRODUTOS", New Global.System.Data.DataColumn() {Me.tableTAB_VENDA.PedidoVendaColumn}, New Global.System.Data.DataColumn() {Me.tableTAB_VENDA_PRODUTOS.PedidoVendaProdutoColumn}, false)
        Me.relationTAB_VENDA_TAB_VENDA_PRODUTOS.Nested = true
        Me.Relations.Add(Me.relationTAB_VENDA_TAB_VENDA_PRODUTOS)
        Me.relationCabecalho_NFe_Duplicatas_NFe = New Global.System.Data.DataRelation("Cabecalho_NFe_Duplicatas_NFe", New Global.System.Data.DataColumn() {Me.tableCabecalho_NFe.ControleNFeCabColumn}, New Global.System.Data.DataColumn() {Me.tableDuplicatas_NFe.ControleNFeCabDupColumn}, false)
        Me.Relations.Add(Me.relationCabecalho_NFe_Duplicatas_NFe)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEmitente_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeStatusInfoProt_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCabecalho_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDuplicatas_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFatura_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeItens_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCST_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCFOP_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCadastroItens_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInultilzacao_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCCe_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDestinatario_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTransportadora_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeIBPTAX_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_CLIENTE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_ESTOQUE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_USUARIOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_VENDA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_VENDA_PRODUTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTAB_VENDEDOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCad_Cidade_IBGE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeXml_NFe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DadosNFeDataSet = New DadosNFeDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TAB_VENDEDORDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDEDORRow)
        
        Private columnControleVendedor As Global.System.Data.DataColumn
        
        Private columnCodigoVendedor As Global.System.Data.DataColumn
        
        Private columnNomeVendedor As Global.System.Data.DataColumn
        
        Private columnCPFVendedor As Global.System.Data.DataColumn
        
        Private columnSenhaVendedor As Global.System.Data.DataColumn
        
        Private columnEnderecoVendedor As Global.System.Data.DataColumn
        
        Private columnComplementoVendedor As Global.System.Data.DataColumn
        
        Private columnBairroVendedor As Global.System.Data.DataColumn
        
        Private columnCidadeTailandia As Global.System.Data.DataColumn
        
        Private columnUFVendedor As Global.System.Data.DataColumn
        
        Private columnCEPVendedor As Global.System.Data.DataColumn
        
        Private columnTelefoneVendedor As Global.System.Data.DataColumn
        
        Private columnCelularVendedor As Global.System.Data.DataColumn
        
        Private columneMailVendedor As Global.System.Data.DataColumn
        
        Private columnHoraEntraVendedor As Global.System.Data.DataColumn
        
        Private columnHoraSaidaVendedor As Global.System.Data.DataColumn
        
        Private columnCmPercAvistaVendedor As Global.System.Data.DataColumn
        
        Private columnCmPercPrazoVendedor As Global.System.Data.DataColumn
        
        Private columnCmPercRecVendedor As Global.System.Data.DataColumn
        
        Private columnEntradAvistaVendedor As Global.System.Data.DataColumn
        
        Private columnEntradPrazoVendedor As Global.System.Data.DataColumn
        
        Private columnTotalDeVendasVendedor As Global.System.Data.DataColumn
        
        Private columnRecebimentosVendedor As Global.System.Data.DataColumn
        
        Private columnRecCmValorVistaVendedor As Global.System.Data.DataColumn
        
        Private columnRecCmValorPrazoVendedor As Global.System.Data.DataColumn
        
        Private columnRecCmRecebimentosVendedor As Global.System.Data.DataColumn
        
        Private columnRecCmRecebimentosAvistaVendedor As Global.System.Data.DataColumn
        
        Private columnValorTotalDeCmReceberVendedor As Global.System.Data.DataColumn
        
        Private columnNrVendasVendedor As Global.System.Data.DataColumn
        
        Private columnNrRecebimentosVendedor As Global.System.Data.DataColumn
        
        Private columnDataCadVendedor As Global.System.Data.DataColumn
        
        Private columnDataPesqVendedor As Global.System.Data.DataColumn
        
        Private columnInativo As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDEDORRowChanging As TAB_VENDEDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDEDORRowChanged As TAB_VENDEDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDEDORRowDeleting As TAB_VENDEDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDEDORRowDeleted As TAB_VENDEDORRowChangeEventHandler
        
        Private Sub TAB_VENDEDORDataTable_ColumnChanging(sender As System.Object, e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.DataCadVendedorColumn.ColumnName) Then
            End If
            
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_VENDEDOR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPFVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPFVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SenhaVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSenhaVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnderecoVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnderecoVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplementoVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplementoVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BairroVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBairroVendedor
            End Get
        End Property
        
    End Class
    
End Class
