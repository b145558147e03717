Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Destinatario_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Destinatario_NFeRow)
        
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
            attribute2.FixedValue = "Destinatario_NFeDataTable"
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
    Partial Public Class Transportadora_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Transportadora_NFeRow)
        
        Private columnControleCadTransp As Global.System.Data.DataColumn
        
        Private columnCNPJCadTransp As Global.System.Data.DataColumn
        
        Private columnNomeCadTransp As Global.System.Data.DataColumn
        
        Private columnIECadTransp As Global.System.Data.DataColumn
        
        Private columnEnderecoCadTransp As Global.System.Data.DataColumn
        
        Private columnMunicipioCadTransp As Global.System.Data.DataColumn
        
        Private columnUFCadTransp As Global.System.Data.DataColumn
        
        Private columnPlacaVeicCadTransp As Global.System.Data.DataColumn
        
        Private columnUFVeicCadTransp As Global.System.Data.DataColumn
        
        Private columnRNTCVeicCadTransp As Global.System.Data.DataColumn
        
        Private columnqVolumesVolCadTransp As Global.System.Data.DataColumn
        
        Private columnEspecieVolCadTransp As Global.System.Data.DataColumn
        
        Private columnMarcaVolCadTransp As Global.System.Data.DataColumn
        
        Private columnnVolumesCadTransp As Global.System.Data.DataColumn
        
        Private columnPesoLiqCadTransp As Global.System.Data.DataColumn
        
        Private columnPesoBrutoCadTransp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Transportadora_NFe"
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
        Public ReadOnly Property ControleCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CNPJCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNPJCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IECadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIECadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnderecoCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnderecoCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MunicipioCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipioCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UFCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlacaVeicCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacaVeicCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UFVeicCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFVeicCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RNTCVeicCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRNTCVeicCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qVolumesVolCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqVolumesVolCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EspecieVolCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEspecieVolCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarcaVolCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcaVolCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nVolumesCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnVolumesCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PesoLiqCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesoLiqCadTransp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PesoBrutoCadTranspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesoBrutoCadTransp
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Transportadora_NFeRow
            Get
                Return CType(Me.Rows(index),Transportadora_NFeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Transportadora_NFeRowChanging As Transportadora_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Transportadora_NFeRowChanged As Transportadora_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Transportadora_NFeRowDeleting As Transportadora_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Transportadora_NFeRowDeleted As Transportadora_NFeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTransportadora_NFeRow(ByVal row As Transportadora_NFeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTransportadora_NFeRow(ByVal CNPJCadTransp As String, ByVal NomeCadTransp As String, ByVal IECadTransp As String, ByVal EnderecoCadTransp As String, ByVal MunicipioCadTransp As String, ByVal UFCadTransp As String, ByVal PlacaVeicCadTransp As String, ByVal UFVeicCadTransp As String, ByVal RNTCVeicCadTransp As String, ByVal qVolumesVolCadTransp As Double, ByVal EspecieVolCadTransp As String, ByVal MarcaVolCadTransp As String, ByVal nVolumesCadTransp As Double, ByVal PesoLiqCadTransp As String, ByVal PesoBrutoCadTransp As String) As Transportadora_NFeRow
            Dim rowTransportadora_NFeRow As Transportadora_NFeRow = CType(Me.NewRow,Transportadora_NFeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CNPJCadTransp, NomeCadTransp, IECadTransp, EnderecoCadTransp, MunicipioCadTransp, UFCadTransp, PlacaVeicCadTransp, UFVeicCadTransp, RNTCVeicCadTransp, qVolumesVolCadTransp, EspecieVolCadTransp, MarcaVolCadTransp, nVolumesCadTransp, PesoLiqCadTransp, PesoBrutoCadTransp}
            rowTransportadora_NFeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTransportadora_NFeRow)
            Return rowTransportadora_NFeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleCadTransp(ByVal ControleCadTransp As Integer) As Transportadora_NFeRow
            Return CType(Me.Rows.Find(New Object() {ControleCadTransp}),Transportadora_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Transportadora_NFeDataTable = CType(MyBase.Clone,Transportadora_NFeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Transportadora_NFeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleCadTransp = MyBase.Columns("ControleCadTransp")
            Me.columnCNPJCadTransp = MyBase.Columns("CNPJCadTransp")
            Me.columnNomeCadTransp = MyBase.Columns("NomeCadTransp")
            Me.columnIECadTransp = MyBase.Columns("IECadTransp")
            Me.columnEnderecoCadTransp = MyBase.Columns("EnderecoCadTransp")
            Me.columnMunicipioCadTransp = MyBase.Columns("MunicipioCadTransp")
            Me.columnUFCadTransp = MyBase.Columns("UFCadTransp")
            Me.columnPlacaVeicCadTransp = MyBase.Columns("PlacaVeicCadTransp")
            Me.columnUFVeicCadTransp = MyBase.Columns("UFVeicCadTransp")
            Me.columnRNTCVeicCadTransp = MyBase.Columns("RNTCVeicCadTransp")
            Me.columnqVolumesVolCadTransp = MyBase.Columns("qVolumesVolCadTransp")
            Me.columnEspecieVolCadTransp = MyBase.Columns("EspecieVolCadTransp")
            Me.columnMarcaVolCadTransp = MyBase.Columns("MarcaVolCadTransp")
            Me.columnnVolumesCadTransp = MyBase.Columns("nVolumesCadTransp")
            Me.columnPesoLiqCadTransp = MyBase.Columns("PesoLiqCadTransp")
            Me.columnPesoBrutoCadTransp = MyBase.Columns("PesoBrutoCadTransp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleCadTransp = New Global.System.Data.DataColumn("ControleCadTransp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleCadTransp)
            Me.columnCNPJCadTransp = New Global.System.Data.DataColumn("CNPJCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNPJCadTransp)
            Me.columnNomeCadTransp = New Global.System.Data.DataColumn("NomeCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeCadTransp)
            Me.columnIECadTransp = New Global.System.Data.DataColumn("IECadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIECadTransp)
            Me.columnEnderecoCadTransp = New Global.System.Data.DataColumn("EnderecoCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnderecoCadTransp)
            Me.columnMunicipioCadTransp = New Global.System.Data.DataColumn("MunicipioCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipioCadTransp)
            Me.columnUFCadTransp = New Global.System.Data.DataColumn("UFCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFCadTransp)
            Me.columnPlacaVeicCadTransp = New Global.System.Data.DataColumn("PlacaVeicCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacaVeicCadTransp)
            Me.columnUFVeicCadTransp = New Global.System.Data.DataColumn("UFVeicCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFVeicCadTransp)
            Me.columnRNTCVeicCadTransp = New Global.System.Data.DataColumn("RNTCVeicCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRNTCVeicCadTransp)
            Me.columnqVolumesVolCadTransp = New Global.System.Data.DataColumn("qVolumesVolCadTransp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqVolumesVolCadTransp)
            Me.columnEspecieVolCadTransp = New Global.System.Data.DataColumn("EspecieVolCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEspecieVolCadTransp)
            Me.columnMarcaVolCadTransp = New Global.System.Data.DataColumn("MarcaVolCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcaVolCadTransp)
            Me.columnnVolumesCadTransp = New Global.System.Data.DataColumn("nVolumesCadTransp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnVolumesCadTransp)
            Me.columnPesoLiqCadTransp = New Global.System.Data.DataColumn("PesoLiqCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoLiqCadTransp)
            Me.columnPesoBrutoCadTransp = New Global.System.Data.DataColumn("PesoBrutoCadTransp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoBrutoCadTransp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleCadTransp}, true))
            Me.columnControleCadTransp.AutoIncrement = true
            Me.columnControleCadTransp.AutoIncrementSeed = -1
            Me.columnControleCadTransp.AutoIncrementStep = -1
            Me.columnControleCadTransp.AllowDBNull = false
            Me.columnControleCadTransp.ReadOnly = true
            Me.columnControleCadTransp.Unique = true
            Me.columnCNPJCadTransp.MaxLength = 18
            Me.columnNomeCadTransp.MaxLength = 200
            Me.columnIECadTransp.MaxLength = 12
            Me.columnEnderecoCadTransp.MaxLength = 100
            Me.columnMunicipioCadTransp.MaxLength = 50
            Me.columnUFCadTransp.MaxLength = 2
            Me.columnPlacaVeicCadTransp.MaxLength = 8
            Me.columnUFVeicCadTransp.MaxLength = 2
            Me.columnRNTCVeicCadTransp.MaxLength = 50
            Me.columnEspecieVolCadTransp.MaxLength = 50
            Me.columnMarcaVolCadTransp.MaxLength = 50
            Me.columnPesoLiqCadTransp.MaxLength = 12
            Me.columnPesoBrutoCadTransp.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTransportadora_NFeRow() As Transportadora_NFeRow
            Return CType(Me.NewRow,Transportadora_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Transportadora_NFeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Transportadora_NFeRow)
        End Function
        
    End Class
    
End Class
