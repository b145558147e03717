Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CCe_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CCe_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleCCeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleCCe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleNFeCabCCeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleNFeCabCCe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SeqEventoCCeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeqEventoCCe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ChaveNFeCCeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaveNFeCCe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CNPJEmpresaCCeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNPJEmpresaCCe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TextoCorrecaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextoCorrecao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cStatusCCeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncStatusCCe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MotivoStatusCCeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivoStatusCCe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoEventoCCeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoEventoCCe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EventoCCeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventoCCe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DhRecbtoCCeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDhRecbtoCCe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProtocoloCCeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocoloCCe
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CCe_NFeRow
            Get
                Return CType(Me.Rows(index),CCe_NFeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CCe_NFeRowChanging As CCe_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CCe_NFeRowChanged As CCe_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CCe_NFeRowDeleting As CCe_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CCe_NFeRowDeleted As CCe_NFeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCCe_NFeRow(ByVal row As CCe_NFeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCCe_NFeRow(ByVal parentCabecalho_NFeRowByCabecalho_NFe_CCe_NFe As Cabecalho_NFeRow, ByVal SeqEventoCCe As Integer, ByVal ChaveNFeCCe As String, ByVal CNPJEmpresaCCe As String, ByVal TextoCorrecao As String, ByVal cStatusCCe As Integer, ByVal MotivoStatusCCe As String, ByVal TipoEventoCCe As String, ByVal EventoCCe As String, ByVal DhRecbtoCCe As Date, ByVal ProtocoloCCe As String) As CCe_NFeRow
            Dim rowCCe_NFeRow As CCe_NFeRow = CType(Me.NewRow,CCe_NFeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, SeqEventoCCe, ChaveNFeCCe, CNPJEmpresaCCe, TextoCorrecao, cStatusCCe, MotivoStatusCCe, TipoEventoCCe, EventoCCe, DhRecbtoCCe, ProtocoloCCe}
            If (Not (parentCabecalho_NFeRowByCabecalho_NFe_CCe_NFe) Is Nothing) Then
                columnValuesArray(1) = parentCabecalho_NFeRowByCabecalho_NFe_CCe_NFe(0)
            End If
            rowCCe_NFeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCCe_NFeRow)
            Return rowCCe_NFeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleCCe(ByVal ControleCCe As Integer) As CCe_NFeRow
            Return CType(Me.Rows.Find(New Object() {ControleCCe}),CCe_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CCe_NFeDataTable = CType(MyBase.Clone,CCe_NFeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CCe_NFeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleCCe = MyBase.Columns("ControleCCe")
            Me.columnControleNFeCabCCe = MyBase.Columns("ControleNFeCabCCe")
            Me.columnSeqEventoCCe = MyBase.Columns("SeqEventoCCe")
            Me.columnChaveNFeCCe = MyBase.Columns("ChaveNFeCCe")
            Me.columnCNPJEmpresaCCe = MyBase.Columns("CNPJEmpresaCCe")
            Me.columnTextoCorrecao = MyBase.Columns("TextoCorrecao")
            Me.columncStatusCCe = MyBase.Columns("cStatusCCe")
            Me.columnMotivoStatusCCe = MyBase.Columns("MotivoStatusCCe")
            Me.columnTipoEventoCCe = MyBase.Columns("TipoEventoCCe")
            Me.columnEventoCCe = MyBase.Columns("EventoCCe")
            Me.columnDhRecbtoCCe = MyBase.Columns("DhRecbtoCCe")
            Me.columnProtocoloCCe = MyBase.Columns("ProtocoloCCe")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleCCe = New Global.System.Data.DataColumn("ControleCCe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleCCe)
            Me.columnControleNFeCabCCe = New Global.System.Data.DataColumn("ControleNFeCabCCe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleNFeCabCCe)
            Me.columnSeqEventoCCe = New Global.System.Data.DataColumn("SeqEventoCCe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeqEventoCCe)
            Me.columnChaveNFeCCe = New Global.System.Data.DataColumn("ChaveNFeCCe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChaveNFeCCe)
            Me.columnCNPJEmpresaCCe = New Global.System.Data.DataColumn("CNPJEmpresaCCe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNPJEmpresaCCe)
            Me.columnTextoCorrecao = New Global.System.Data.DataColumn("TextoCorrecao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextoCorrecao)
            Me.columncStatusCCe = New Global.System.Data.DataColumn("cStatusCCe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncStatusCCe)
            Me.columnMotivoStatusCCe = New Global.System.Data.DataColumn("MotivoStatusCCe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivoStatusCCe)
            Me.columnTipoEventoCCe = New Global.System.Data.DataColumn("TipoEventoCCe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEventoCCe)
            Me.columnEventoCCe = New Global.System.Data.DataColumn("EventoCCe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventoCCe)
            Me.columnDhRecbtoCCe = New Global.System.Data.DataColumn("DhRecbtoCCe", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDhRecbtoCCe)
            Me.columnProtocoloCCe = New Global.System.Data.DataColumn("ProtocoloCCe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocoloCCe)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleCCe}, true))
            Me.columnControleCCe.AutoIncrement = true
            Me.columnControleCCe.AutoIncrementSeed = -1
            Me.columnControleCCe.AutoIncrementStep = -1
            Me.columnControleCCe.AllowDBNull = false
            Me.columnControleCCe.ReadOnly = true
            Me.columnControleCCe.Unique = true
            Me.columnChaveNFeCCe.MaxLength = 44
            Me.columnCNPJEmpresaCCe.MaxLength = 18
            Me.columnTextoCorrecao.MaxLength = 500
            Me.columnMotivoStatusCCe.MaxLength = 500
            Me.columnTipoEventoCCe.MaxLength = 50
            Me.columnEventoCCe.MaxLength = 50
            Me.columnProtocoloCCe.MaxLength = 20
            Me.Namespace = "http://tempuri.org/DadosNFeDataSet.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCCe_NFeRow() As CCe_NFeRow
            Return CType(Me.NewRow,CCe_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CCe_NFeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CCe_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CCe_NFeRowChangedEvent) Is Nothing) Then
                RaiseEvent CCe_NFeRowChanged(Me, New CCe_NFeRowChangeEvent(CType(e.Row,CCe_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CCe_NFeRowChangingEvent) Is Nothing) Then
                RaiseEvent CCe_NFeRowChanging(Me, New CCe_NFeRowChangeEvent(CType(e.Row,CCe_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CCe_NFeRowDeletedEvent) Is Nothing) Then
                RaiseEvent CCe_NFeRowDeleted(Me, New CCe_NFeRowChangeEvent(CType(e.Row,CCe_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CCe_NFeRowDeletingEvent) Is Nothing) Then
                RaiseEvent CCe_NFeRowDeleting(Me, New CCe_NFeRowChangeEvent(CType(e.Row,CCe_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCCe_NFeRow(ByVal row As CCe_NFeRow)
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
            attribute2.FixedValue = "CCe_NFeDataTable"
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
    Partial Public Class Destinatario_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Destinatario_NFeRow)
        
        Private columnControleCadDest As Global.System.Data.DataColumn
        
        Private columnCNPJCadDest As Global.System.Data.DataColumn
        
        Private columnNomeCadDest As Global.System.Data.DataColumn
        
        Private columnLogradouroCadDest As Global.System.Data.DataColumn
        
        Private columnNumeroCadDest As Global.System.Data.DataColumn
        
        Private columnComplementoCadDest As Global.System.Data.DataColumn
        
        Private columnBairroCadDest As Global.System.Data.DataColumn
        
        Private columnCodMunCadDest As Global.System.Data.DataColumn
        
        Private columnMunicipioCadDest As Global.System.Data.DataColumn
        
        Private columnUFCadDest As Global.System.Data.DataColumn
        
        Private columnCepCadDest As Global.System.Data.DataColumn
        
        Private columnCodPaisCadDest As Global.System.Data.DataColumn
        
        Private columnNomePaisCadDest As Global.System.Data.DataColumn
        
        Private columnFoneCadDest As Global.System.Data.DataColumn
        
        Private columnIndInscricaoEstadualCadDest As Global.System.Data.DataColumn
        
        Private columnInscricaoEstadualCadDest As Global.System.Data.DataColumn
        
        Private columnInscricaoEstadualSFCadDest As Global.System.Data.DataColumn
        
        Private columnIncricaoMunicipalCadDest As Global.System.Data.DataColumn
        
        Private columnEmailCadDest As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Destinatario_NFe"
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
        
    End Class
    
End Class
