Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StatusInfoProt_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of StatusInfoProt_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleInfoProt(ByVal ControleInfoProt As Integer) As StatusInfoProt_NFeRow
            Return CType(Me.Rows.Find(New Object() {ControleInfoProt}),StatusInfoProt_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StatusInfoProt_NFeDataTable = CType(MyBase.Clone,StatusInfoProt_NFeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StatusInfoProt_NFeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleInfoProt = MyBase.Columns("ControleInfoProt")
            Me.columnControleNFeCabInfoProt = MyBase.Columns("ControleNFeCabInfoProt")
            Me.columnVersaoAplicacaoInfoProt = MyBase.Columns("VersaoAplicacaoInfoProt")
            Me.columnChaveNFeInfoProt = MyBase.Columns("ChaveNFeInfoProt")
            Me.columnDhRecbtoInfoProt = MyBase.Columns("DhRecbtoInfoProt")
            Me.columnnProtocoloInfoProt = MyBase.Columns("nProtocoloInfoProt")
            Me.columnDigValidadorInfoProt = MyBase.Columns("DigValidadorInfoProt")
            Me.columncStatusInfoProt = MyBase.Columns("cStatusInfoProt")
            Me.columnMotivoInfoProt = MyBase.Columns("MotivoInfoProt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleInfoProt = New Global.System.Data.DataColumn("ControleInfoProt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleInfoProt)
            Me.columnControleNFeCabInfoProt = New Global.System.Data.DataColumn("ControleNFeCabInfoProt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleNFeCabInfoProt)
            Me.columnVersaoAplicacaoInfoProt = New Global.System.Data.DataColumn("VersaoAplicacaoInfoProt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersaoAplicacaoInfoProt)
            Me.columnChaveNFeInfoProt = New Global.System.Data.DataColumn("ChaveNFeInfoProt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaveNFeInfoProt)
            Me.columnDhRecbtoInfoProt = New Global.System.Data.DataColumn("DhRecbtoInfoProt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDhRecbtoInfoProt)
            Me.columnnProtocoloInfoProt = New Global.System.Data.DataColumn("nProtocoloInfoProt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnProtocoloInfoProt)
            Me.columnDigValidadorInfoProt = New Global.System.Data.DataColumn("DigValidadorInfoProt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigValidadorInfoProt)
            Me.columncStatusInfoProt = New Global.System.Data.DataColumn("cStatusInfoProt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncStatusInfoProt)
            Me.columnMotivoInfoProt = New Global.System.Data.DataColumn("MotivoInfoProt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivoInfoProt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleInfoProt}, true))
            Me.columnControleInfoProt.AutoIncrement = true
            Me.columnControleInfoProt.AutoIncrementSeed = -1
            Me.columnControleInfoProt.AutoIncrementStep = -1
            Me.columnControleInfoProt.AllowDBNull = false
            Me.columnControleInfoProt.ReadOnly = true
            Me.columnControleInfoProt.Unique = true
            Me.columnVersaoAplicacaoInfoProt.MaxLength = 50
            Me.columnChaveNFeInfoProt.MaxLength = 44
            Me.columnnProtocoloInfoProt.MaxLength = 20
            Me.columnDigValidadorInfoProt.MaxLength = 70
            Me.columnMotivoInfoProt.MaxLength = 2147483647
            Me.Namespace = "http://tempuri.org/DadosNFeDataSet.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewStatusInfoProt_NFeRow() As StatusInfoProt_NFeRow
            Return CType(Me.NewRow,StatusInfoProt_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StatusInfoProt_NFeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StatusInfoProt_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StatusInfoProt_NFeRowChanged(Me, New StatusInfoProt_NFeRowChangeEvent(CType(e.Row,StatusInfoProt_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StatusInfoProt_NFeRowChanging(Me, New StatusInfoProt_NFeRowChangeEvent(CType(e.Row,StatusInfoProt_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StatusInfoProt_NFeRowDeleted(Me, New StatusInfoProt_NFeRowChangeEvent(CType(e.Row,StatusInfoProt_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StatusInfoProt_NFeRowDeleting(Me, New StatusInfoProt_NFeRowChangeEvent(CType(e.Row,StatusInfoProt_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveStatusInfoProt_NFeRow(ByVal row As StatusInfoProt_NFeRow)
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
            attribute2.FixedValue = "StatusInfoProt_NFeDataTable"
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
    Partial Public Class Duplicatas_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Duplicatas_NFeRow)
        
        Private columnControleDup As Global.System.Data.DataColumn
        
        Private columnControleNFeCabDup As Global.System.Data.DataColumn
        
        Private columnControleFatDup As Global.System.Data.DataColumn
        
        Private columnnDuplicataDup As Global.System.Data.DataColumn
        
        Private columndVencimentoDup As Global.System.Data.DataColumn
        
        Private columnvDuplicataDup As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Duplicatas_NFe"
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
        Public ReadOnly Property ControleDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleDup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleNFeCabDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleNFeCabDup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleFatDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleFatDup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nDuplicataDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDuplicataDup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dVencimentoDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndVencimentoDup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vDuplicataDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvDuplicataDup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Duplicatas_NFeRow
            Get
                Return CType(Me.Rows(index),Duplicatas_NFeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Duplicatas_NFeRowChanging As Duplicatas_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Duplicatas_NFeRowChanged As Duplicatas_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Duplicatas_NFeRowDeleting As Duplicatas_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Duplicatas_NFeRowDeleted As Duplicatas_NFeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDuplicatas_NFeRow(ByVal row As Duplicatas_NFeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDuplicatas_NFeRow(ByVal parentCabecalho_NFeRowByCabecalho_NFe_Duplicatas_NFe As Cabecalho_NFeRow, ByVal parentFatura_NFeRowByFatura_NFe_Duplicatas_NFe As Fatura_NFeRow, ByVal nDuplicataDup As String, ByVal dVencimentoDup As Date, ByVal vDuplicataDup As Decimal) As Duplicatas_NFeRow
            Dim rowDuplicatas_NFeRow As Duplicatas_NFeRow = CType(Me.NewRow,Duplicatas_NFeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, nDuplicataDup, dVencimentoDup, vDuplicataDup}
            If (Not (parentCabecalho_NFeRowByCabecalho_NFe_Duplicatas_NFe) Is Nothing) Then
                columnValuesArray(1) = parentCabecalho_NFeRowByCabecalho_NFe_Duplicatas_NFe(0)
            End If
            If (Not (parentFatura_NFeRowByFatura_NFe_Duplicatas_NFe) Is Nothing) Then
                columnValuesArray(2) = parentFatura_NFeRowByFatura_NFe_Duplicatas_NFe(0)
            End If
            rowDuplicatas_NFeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDuplicatas_NFeRow)
            Return rowDuplicatas_NFeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleDup(ByVal ControleDup As Integer) As Duplicatas_NFeRow
            Return CType(Me.Rows.Find(New Object() {ControleDup}),Duplicatas_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Duplicatas_NFeDataTable = CType(MyBase.Clone,Duplicatas_NFeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Duplicatas_NFeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleDup = MyBase.Columns("ControleDup")
            Me.columnControleNFeCabDup = MyBase.Columns("ControleNFeCabDup")
            Me.columnControleFatDup = MyBase.Columns("ControleFatDup")
            Me.columnnDuplicataDup = MyBase.Columns("nDuplicataDup")
            Me.columndVencimentoDup = MyBase.Columns("dVencimentoDup")
            Me.columnvDuplicataDup = MyBase.Columns("vDuplicataDup")
        End Sub
        
    End Class
    
End Class
