Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Fatura_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Fatura_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DadosNFeDataSet = New DadosNFeDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Fatura_NFeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Itens_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Itens_NFeRow)
        
        Private columnControleItensNFe As Global.System.Data.DataColumn
        
        Private columnControleNFeCabItensNFe As Global.System.Data.DataColumn
        
        Private columnNumeroNFeCabItensNFe As Global.System.Data.DataColumn
        
        Private columnnItemNFe As Global.System.Data.DataColumn
        
        Private columncProdutoItensNFe As Global.System.Data.DataColumn
        
        Private columncEANItensNFe As Global.System.Data.DataColumn
        
        Private columnNomeProdutoItensNFe As Global.System.Data.DataColumn
        
        Private columnNCMItensNFe As Global.System.Data.DataColumn
        
        Private columnCESTItensNFe As Global.System.Data.DataColumn
        
        Private columnNveOpcItensNFe As Global.System.Data.DataColumn
        
        Private columnEXTIPEItensNFe As Global.System.Data.DataColumn
        
        Private columnCFOPItensNFe As Global.System.Data.DataColumn
        
        Private columnuComercializacaoItensNFe As Global.System.Data.DataColumn
        
        Private columnqComercializacaoItensNFe As Global.System.Data.DataColumn
        
        Private columnvUnComercializacaoItensNFe As Global.System.Data.DataColumn
        
        Private columnvProdutosItensNFe As Global.System.Data.DataColumn
        
        Private columncEANTributacaoItensNFe As Global.System.Data.DataColumn
        
        Private columnuTributacaoItensNFe As Global.System.Data.DataColumn
        
        Private columnqTributacaoItensNFe As Global.System.Data.DataColumn
        
        Private columnvUnTributacaoItensNFe As Global.System.Data.DataColumn
        
        Private columnvFreteItensNFe As Global.System.Data.DataColumn
        
        Private columnvSeguroItensNFe As Global.System.Data.DataColumn
        
        Private columnvDescontoItensNFe As Global.System.Data.DataColumn
        
        Private columnvOutrosItensNFe As Global.System.Data.DataColumn
        
        Private columnvTotalTribItensNFe As Global.System.Data.DataColumn
        
        Private columnIndicadorTotal As Global.System.Data.DataColumn
        
        Private columnDadosImportacaoItensNFe As Global.System.Data.DataColumn
        
        Private columnDetExportacaoOpcItensNFe As Global.System.Data.DataColumn
        
        Private columnDetEspecificoItensNFe As Global.System.Data.DataColumn
        
        Private columnxPedidoItensNFe As Global.System.Data.DataColumn
        
        Private columnnItemPedidoItensNFe As Global.System.Data.DataColumn
        
        Private columnnFCIOpcItensNFe As Global.System.Data.DataColumn
        
        Private columnVeiculoProdItensNFe As Global.System.Data.DataColumn
        
        Private columnMedicamentoItensNFe As Global.System.Data.DataColumn
        
        Private columnArmamentosItensNFe As Global.System.Data.DataColumn
        
        Private columnCombustiveisItensNFe As Global.System.Data.DataColumn
        
        Private columnnRECOPI As Global.System.Data.DataColumn
        
        Private columnOrigemImpItensNFe As Global.System.Data.DataColumn
        
        Private columnCSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnModBaseCalcImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpRedBCImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpICMSImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSImpItensNFe As Global.System.Data.DataColumn
        
        Private columnModBaseCalcSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpMVASTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpRedBCSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpICMSSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcSTRetImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSRetImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvBCSTDestImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSSTDestImpItensNFe As Global.System.Data.DataColumn
        
        Private columnMotDestICMSImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpBCOpImpItensNFe As Global.System.Data.DataColumn
        
        Private columnUFSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpCredSNImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvCredICMSSNImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSDesonImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSOpImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpDifImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSDIFImpItensNFe As Global.System.Data.DataColumn
        
        Private columnclEnqImpItensNFe As Global.System.Data.DataColumn
        
        Private columnCNPJProdImpItensNFe As Global.System.Data.DataColumn
        
        Private columncSeloImpItensNFe As Global.System.Data.DataColumn
        
        Private columncEnqImpItensNFe As Global.System.Data.DataColumn
        
        Private columnCSTIPIImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcIPIImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpIPIImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvIPIImpItensNFe As Global.System.Data.DataColumn
        
        Private columnqUnidImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvUnidImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcIInfoImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvDespAduImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvIInfoImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvIOFImpItensNFe As Global.System.Data.DataColumn
        
        Private columnCSTPISImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcPISImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpPISImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvPISImpItensNFe As Global.System.Data.DataColumn
        
        Private columnqBaseCalcProdPISImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvAliqProdPISImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcPISSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpPISSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvPISSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnqBaseCalcProdPISSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvAliqProdPISSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnCSTCofinsImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcCofinsImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpCofinsImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvCofinsImpItensNFe As Global.System.Data.DataColumn
        
        Private columnqBaseCalcProdCofinsImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvAliqProdCofinsImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcCofinsSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnpCofinsSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvCofinsSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnqBaseCalcCofinsSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvAliqProdCofinsSTImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcISSQNImpItensNFe As Global.System.Data.DataColumn
        
        Private columnvAliqSSQNImpItensNFe As Global.System.Data.DataColumn
        
        Private columncMunFGSSQNImpItensNFe As Global.System.Data.DataColumn
        
        Private columncLisServSSQNImpItensNFe As Global.System.Data.DataColumn
        
        Private columncSitTribSSQNImpItensNFe As Global.System.Data.DataColumn
        
        Private columnInfoAdicionalProdItensNFe As Global.System.Data.DataColumn
        
        Private columnIdEmpresaItensNFe As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Itens_NFeRowChanging As Itens_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Itens_NFeRowChanged As Itens_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Itens_NFeRowDeleting As Itens_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Itens_NFeRowDeleted As Itens_NFeRowChangeEventHandler
        
        Private Sub Itens_NFeDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.NumeroNFeCabItensNFeColumn.ColumnName) Then
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Itens_NFe"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleNFeCabItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleNFeCabItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroNFeCabItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroNFeCabItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nItemNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItemNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cProdutoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncProdutoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cEANItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncEANItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeProdutoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeProdutoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCMItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNCMItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CESTItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCESTItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NveOpcItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNveOpcItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EXTIPEItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTIPEItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFOPItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFOPItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property uComercializacaoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuComercializacaoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qComercializacaoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqComercializacaoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vUnComercializacaoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvUnComercializacaoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vProdutosItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvProdutosItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cEANTributacaoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncEANTributacaoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property uTributacaoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuTributacaoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTributacaoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTributacaoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vUnTributacaoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvUnTributacaoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vFreteItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvFreteItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vSeguroItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvSeguroItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vDescontoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvDescontoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vOutrosItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvOutrosItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vTotalTribItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvTotalTribItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndicadorTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndicadorTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DadosImportacaoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDadosImportacaoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DetExportacaoOpcItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetExportacaoOpcItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DetEspecificoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetEspecificoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xPedidoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxPedidoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nItemPedidoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItemPedidoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nFCIOpcItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnFCIOpcItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VeiculoProdItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVeiculoProdItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MedicamentoItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedicamentoItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArmamentosItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArmamentosItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CombustiveisItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombustiveisItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nRECOPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnRECOPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrigemImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigemImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSTImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModBaseCalcImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModBaseCalcImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pRedBCImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpRedBCImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pICMSImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpICMSImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModBaseCalcSTImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModBaseCalcSTImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pMVASTImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpMVASTImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pRedBCSTImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpRedBCSTImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcSTImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcSTImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pICMSSTImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpICMSSTImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSSTImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSSTImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcSTRetImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcSTRetImpItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSRetImpItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSRetImpItensNFe
            End Get
        End Property
        
    End Class
    
End Class
