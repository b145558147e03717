Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CFOP_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CFOP_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCFOP_NFeRow(ByVal row As CFOP_NFeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DadosNFeDataSet = New DadosNFeDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CFOP_NFeDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CadastroItens_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CadastroItens_NFeRow)
        
        Private columnControleCadItensNFe As Global.System.Data.DataColumn
        
        Private columncProdutoCadItensNFe As Global.System.Data.DataColumn
        
        Private columncEANCadItensNFe As Global.System.Data.DataColumn
        
        Private columnNomeProdutoCadItensNFe As Global.System.Data.DataColumn
        
        Private columnNCMCadItensNFe As Global.System.Data.DataColumn
        
        Private columnNveOpcCadItensNFe As Global.System.Data.DataColumn
        
        Private columnEXTIPECadItensNFe As Global.System.Data.DataColumn
        
        Private columnCFOPCadItensNFe As Global.System.Data.DataColumn
        
        Private columnuComercializacaoCadItensNFe As Global.System.Data.DataColumn
        
        Private columnqComercializacaoCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvUnComercializacaoCadItensNFe As Global.System.Data.DataColumn
        
        Private columncEANTributacaoCadItensNFe As Global.System.Data.DataColumn
        
        Private columnuTributacaoCadItensNFe As Global.System.Data.DataColumn
        
        Private columnqTributacaoCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvUnTributacaoCadItensNFe As Global.System.Data.DataColumn
        
        Private columnOrigemImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnCSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnCSOSNImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnModBaseCalcImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpRedBCImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpICMSImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnModBaseCalcSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpMVASTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpRedBCSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpICMSSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcSTRetImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSRetImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvBCSTDestImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSSTDestImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnMotDestICMSImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpBCOpImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnUFSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpCredSNImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvCredICMSSNImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSDesonImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSOpImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpDifImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvICMSDIFImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnclEnqImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnCNPJProdImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columncSeloImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columncEnqImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnCSTIPIImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcIPIImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpIPIImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvIPIImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnqUnidImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvUnidImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcIInfoImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvDespAduImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvIInfoImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvIOFImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnCSTPISImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcPISImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpPISImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvPISImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnqBaseCalcProdPISImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvAliqProdPISImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcPISSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpPISSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvPISSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnqBaseCalcProdPISSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvAliqProdPISSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnCSTCofinsImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcCofinsImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpCofinsImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvCofinsImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnqBaseCalcProdCofinsImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvAliqProdCofinsImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcCofinsSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnpCofinsSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvCofinsSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnqBaseCalcCofinsSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvAliqProdCofinsSTImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvBaseCalcISSQNImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnvAliqSSQNImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columncMunFGSSQNImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columncLisServSSQNImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columncSitTribSSQNImpCadItensNFe As Global.System.Data.DataColumn
        
        Private columnInfoAdicionalProdCadItensNFe As Global.System.Data.DataColumn
        
        Private columnCESTCadItensNFe As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CadastroItens_NFe"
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
        Public ReadOnly Property ControleCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cProdutoCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncProdutoCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cEANCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncEANCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeProdutoCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeProdutoCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCMCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNCMCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NveOpcCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNveOpcCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EXTIPECadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTIPECadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFOPCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFOPCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property uComercializacaoCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuComercializacaoCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qComercializacaoCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqComercializacaoCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vUnComercializacaoCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvUnComercializacaoCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cEANTributacaoCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncEANTributacaoCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property uTributacaoCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuTributacaoCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTributacaoCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTributacaoCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vUnTributacaoCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvUnTributacaoCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrigemImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigemImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSOSNImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSOSNImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModBaseCalcImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModBaseCalcImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pRedBCImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpRedBCImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pICMSImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpICMSImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModBaseCalcSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModBaseCalcSTImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pMVASTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpMVASTImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pRedBCSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpRedBCSTImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcSTImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pICMSSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpICMSSTImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSSTImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcSTRetImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcSTRetImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSRetImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSRetImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBCSTDestImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBCSTDestImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSSTDestImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSSTDestImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MotDestICMSImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotDestICMSImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pBCOpImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpBCOpImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UFSTImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFSTImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pCredSNImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpCredSNImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vCredICMSSNImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvCredICMSSNImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSDesonImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSDesonImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSOpImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSOpImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pDifImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpDifImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSDIFImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSDIFImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property clEnqImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclEnqImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CNPJProdImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNPJProdImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cSeloImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncSeloImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cEnqImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncEnqImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSTIPIImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTIPIImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcIPIImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcIPIImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pIPIImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpIPIImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vIPIImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvIPIImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUnidImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUnidImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vUnidImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvUnidImpCadItensNFe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vBaseCalcIInfoImpCadItensNFeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvBaseCalcIInfoImpCadItensNFe
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CadastroItens_NFeRowChanging As CadastroItens_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CadastroItens_NFeRowChanged As CadastroItens_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CadastroItens_NFeRowDeleting As CadastroItens_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CadastroItens_NFeRowDeleted As CadastroItens_NFeRowChangeEventHandler
        
    End Class
    
End Class
