' Holds two typed tables nested in a typed DataSet. Cad_Cidade_IBGEDataTable builds the XML schema
' type that describes that table to XML serialization, and adds the DataSet's own schema to the
' caller's schema set unless a byte-identical copy is already there. Xml_NFeDataTable keeps one
' cached DataColumn field per column and exposes each one through a read-only property. The
' deserializing constructor and Clone fill those fields through InitVars. The default constructor
' runs InitClass between BeginInit and EndInit. Rows are added either as ready-made rows or from a
' value array whose slot order must follow the column order.
Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Cad_Cidade_IBGEDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cad_Cidade_IBGERow)
        
        ''' <summary>
        ''' Builds the complex type used when this table is serialized on its own. The type is a
        ''' sequence of two wildcard elements plus two fixed attributes. As a side effect, it
        ''' registers the DataSet schema in xs so that references to the DataSet's namespace
        ''' resolve. The same type object is returned on every path; the only difference between
        ''' paths is whether xs gains a schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and to produce its
            ' serializable schema.
            Dim ds As DadosNFeDataSet = New DadosNFeDataSet()
            ' First wildcard: elements from the XML Schema namespace, zero to unbounded, with Lax
            ' processing. Lax means they are validated only when a matching declaration is known,
            ' so an inline schema can precede the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: diffgram content, required once. MaxOccurs is left at the
            ' XmlSchemaAny default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes name the DataSet namespace and the table type, so a reader can tell
            ' which typed table the element belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Cad_Cidade_IBGEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema that would be added to xs. Its TargetNamespace is the key for the
            ' duplicate check below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' XmlSchemaSet accepts several schemas per namespace. Adding an identical one again
            ' would leave duplicate declarations in the set. So when the namespace is already
            ' present, each existing schema is compared byte-for-byte with dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once into s1 and reused for every candidate in the
                    ' loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written. Otherwise bytes left
                        ' over from a longer earlier candidate would stay at the end and distort
                        ' the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so the byte walk only runs
                        ' when the lengths are equal. Both positions are rewound because writing
                        ' left them at the end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Walks both streams in step and stops at the end of s1 or at the
                            ' first unequal pair. For example, two 5-byte streams that differ at
                            ' their third byte stop with s1.Position at 3, so the check below
                            ' fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 was read to its end, so the candidate is taken as identical and
                            ' the type is returned without adding dsSchema. The Finally block
                            ' still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return, on normal loop exit and on any exception from
                    ' Write or ReadByte, so both MemoryStreams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace, or when no candidate matched. Add
            ' may throw if xs is already compiled or if the schema conflicts with existing
            ' declarations.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Xml_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Xml_NFeRow)
        
        ''' <summary>
        ''' Cached DataColumn references, one per column, read by the typed properties below. They
        ''' stay Nothing until InitVars assigns them, or until InitClass runs in the default
        ''' constructor.
        ''' </summary>
        Private columnIdXml As Global.System.Data.DataColumn
        
        Private columnIdChaveInfNFeXml As Global.System.Data.DataColumn
        
        Private columnNumeroNFeXml As Global.System.Data.DataColumn
        
        Private columnValorProdNFeXml As Global.System.Data.DataColumn
        
        Private columnCFOPProdNFeXml As Global.System.Data.DataColumn
        
        Private columnICMSProdNFeXml As Global.System.Data.DataColumn
        
        Private columnOrigICMSProdNFeXml As Global.System.Data.DataColumn
        
        Private columnCOSNCSTICMSProdNFeXml As Global.System.Data.DataColumn
        
        Private columnModBCICMSProdNFeXml As Global.System.Data.DataColumn
        
        Private columnVBCICMSProdNFeXml As Global.System.Data.DataColumn
        
        Private columnpICMSProdNFeXml As Global.System.Data.DataColumn
        
        Private columnvICMSProdNFeXml As Global.System.Data.DataColumn
        
        Private columnvNotaFiscal1Xml As Global.System.Data.DataColumn
        
        Private columnVNotaFiscal2Xml As Global.System.Data.DataColumn
        
        Private columnCSTIPIProdNFeXML As Global.System.Data.DataColumn
        
        Private columnVBCIPIProdNFeXml As Global.System.Data.DataColumn
        
        Private columnpIPIProdNFeXml As Global.System.Data.DataColumn
        
        Private columnvIPIProdNFeXml As Global.System.Data.DataColumn
        
        Private columnCSTPISProdNFeXml As Global.System.Data.DataColumn
        
        Private columnVBCPISProdNFeXml As Global.System.Data.DataColumn
        
        Private columnpPISIProdNFeXml As Global.System.Data.DataColumn
        
        Private columnvPISProdNFeXml As Global.System.Data.DataColumn
        
        Private columnCSTCofinsProdNFeXml As Global.System.Data.DataColumn
        
        Private columnVBCCofinsProdNFeXml As Global.System.Data.DataColumn
        
        Private columnpCofinsProdNFeXml As Global.System.Data.DataColumn
        
        Private columnvCofinsProdNFeXml As Global.System.Data.DataColumn
        
        Private columnDadosXml As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before BeginInit and InitClass run. EndInit then completes the
            ' deferred initialization in one step.
            MyBase.New
            Me.TableName = "Xml_NFe"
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
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' rebinds the cached fields to those restored columns, without which every column
            ' property would return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column rather than looking it up by name. The result is Nothing on an
        ''' instance where neither InitVars nor InitClass has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdChaveInfNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdChaveInfNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CFOPProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFOPProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ICMSProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnICMSProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrigICMSProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigICMSProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COSNCSTICMSProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOSNCSTICMSProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModBCICMSProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModBCICMSProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VBCICMSProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBCICMSProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pICMSProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpICMSProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vICMSProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvICMSProdNFeXml
            End Get
        End Property
        
        ''' <summary>
        ''' The column properties below follow the same pattern. Their names, including odd
        ''' capitalisation such as VNotaFiscal2 and CSTIPIProdNFeXML, must stay in step with the
        ''' strings used in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vNotaFiscal1XmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvNotaFiscal1Xml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VNotaFiscal2XmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVNotaFiscal2Xml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSTIPIProdNFeXMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTIPIProdNFeXML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VBCIPIProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBCIPIProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pIPIProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpIPIProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vIPIProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvIPIProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSTPISProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTPISProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VBCPISProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBCPISProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pPISIProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpPISIProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vPISProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvPISProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSTCofinsProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSTCofinsProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VBCCofinsProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVBCCofinsProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pCofinsProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpCofinsProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vCofinsProdNFeXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvCofinsProdNFeXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DadosXmlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDadosXml
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the Rows collection, including rows marked deleted that have
                ' not yet been removed by AcceptChanges.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Xml_NFeRow
            Get
                ' Index is zero-based and passed straight to Rows, which throws for an index
                ' outside 0 to Count minus 1. The cast assumes every row in this table is an
                ' Xml_NFeRow.
                Return CType(Me.Rows(index),Xml_NFeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row notifications for this table. Each handler receives Xml_NFeRow-specific event
        ''' arguments instead of the general DataRowChangeEventArgs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Xml_NFeRowChanging As Xml_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Xml_NFeRowChanged As Xml_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Xml_NFeRowDeleting As Xml_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Xml_NFeRowDeleted As Xml_NFeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddXml_NFeRow(ByVal row As Xml_NFeRow)
            ' The row should come from this table's NewRow. DataRowCollection.Add throws if the
            ' row already belongs to this table or to another one, and it enforces the table's
            ' constraints.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddXml_NFeRow(ByVal IdChaveInfNFeXml As String, ByVal NumeroNFeXml As Integer, ByVal ValorProdNFeXml As Decimal, ByVal CFOPProdNFeXml As Integer, ByVal ICMSProdNFeXml As String, ByVal OrigICMSProdNFeXml As String, ByVal COSNCSTICMSProdNFeXml As Decimal, ByVal ModBCICMSProdNFeXml As Integer, ByVal VBCICMSProdNFeXml As Decimal, ByVal pICMSProdNFeXml As Decimal, ByVal vICMSProdNFeXml As Decimal, ByVal vNotaFiscal1Xml As Decimal, ByVal VNotaFiscal2Xml As Decimal, ByVal CSTIPIProdNFeXML As String, ByVal VBCIPIProdNFeXml As Decimal, ByVal pIPIProdNFeXml As Decimal, ByVal vIPIProdNFeXml As Decimal, ByVal CSTPISProdNFeXml As String, ByVal VBCPISProdNFeXml As Decimal, ByVal pPISIProdNFeXml As Decimal, ByVal vPISProdNFeXml As Decimal, ByVal CSTCofinsProdNFeXml As String, ByVal VBCCofinsProdNFeXml As Decimal, ByVal pCofinsProdNFeXml As Decimal, ByVal vCofinsProdNFeXml As Decimal, ByVal DadosXml As String) As Xml_NFeRow
            ' NewRow supplies a detached row carrying the column defaults. The cast succeeds only
            ' because this table creates Xml_NFeRow instances.
            Dim rowXml_NFeRow As Xml_NFeRow = CType(Me.NewRow,Xml_NFeRow)
            ' The array has 27 slots in the same order as the 27 columns; reordering either breaks
            ' the mapping silently whenever the types still convert. The first slot, for IdXml, is
            ' Nothing, meaning no value is given, so the row keeps whatever NewRow assigned to
            ' that column.
            Dim columnValuesArray() As Object = New Object() {Nothing, IdChaveInfNFeXml, NumeroNFeXml, ValorProdNFeXml, CFOPProdNFeXml, ICMSProdNFeXml, OrigICMSProdNFeXml, COSNCSTICMSProdNFeXml, ModBCICMSProdNFeXml, VBCICMSProdNFeXml, pICMSProdNFeXml, vICMSProdNFeXml, vNotaFiscal1Xml, VNotaFiscal2Xml, CSTIPIProdNFeXML, VBCIPIProdNFeXml, pIPIProdNFeXml, vIPIProdNFeXml, CSTPISProdNFeXml, VBCPISProdNFeXml, pPISIProdNFeXml, vPISProdNFeXml, CSTCofinsProdNFeXml, VBCCofinsProdNFeXml, pCofinsProdNFeXml, vCofinsProdNFeXml, DadosXml}
            ' Assigning ItemArray converts each value to its column type. A value that cannot be
            ' converted throws here, before the row is added.
            rowXml_NFeRow.ItemArray = columnValuesArray
            ' The row is attached here. A duplicate key or other constraint violation throws at
            ' this point, leaving the row detached.
            Me.Rows.Add(rowXml_NFeRow)
            Return rowXml_NFeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByIdXml(ByVal IdXml As Integer) As Xml_NFeRow
            ' Looks the row up through the table's primary key, passing a one-element key array.
            ' It returns Nothing when no row has that IdXml, and Find throws if the table has no
            ' primary key.
            Return CType(Me.Rows.Find(New Object() {IdXml}),Xml_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance, without
            ' copying rows. InitVars then points the clone's cached fields at its own columns, not
            ' at this table's.
            Dim cln As Xml_NFeDataTable = CType(MyBase.Clone,Xml_NFeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base class create a correctly typed table when cloning or copying, so the
            ' cast in Clone succeeds.
            Return New Xml_NFeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name and yields Nothing when no column has that name.
            ' Renaming a column therefore needs the matching string here changed as well, or the
            ' typed property will silently return Nothing.
            Me.columnIdXml = MyBase.Columns("IdXml")
            Me.columnIdChaveInfNFeXml = MyBase.Columns("IdChaveInfNFeXml")
            Me.columnNumeroNFeXml = MyBase.Columns("NumeroNFeXml")
            Me.columnValorProdNFeXml = MyBase.Columns("ValorProdNFeXml")
            Me.columnCFOPProdNFeXml = MyBase.Columns("CFOPProdNFeXml")
            Me.columnICMSProdNFeXml = MyBase.Columns("ICMSProdNFeXml")
            Me.columnOrigICMSProdNFeXml = MyBase.Columns("OrigICMSProdNFeXml")
            Me.columnCOSNCSTICMSProdNFeXml = MyBase.Columns("COSNCSTICMSProdNFeXml")
            Me.columnModBCICMSProdNFeXml = MyBase.Columns("ModBCICMSProdNFeXml")
            Me.columnVBCICMSProdNFeXml = MyBase.Columns("VBCICMSProdNFeXml")
            Me.columnpICMSProdNFeXml = MyBase.Columns("pICMSProdNFeXml")
            Me.columnvICMSProdNFeXml = MyBase.Columns("vICMSProdNFeXml")
            Me.columnvNotaFiscal1Xml = MyBase.Columns("vNotaFiscal1Xml")
            Me.columnVNotaFiscal2Xml = MyBase.Columns("VNotaFiscal2Xml")
            Me.columnCSTIPIProdNFeXML = MyBase.Columns("CSTIPIProdNFeXML")
            Me.columnVBCIPIProdNFeXml = MyBase.Columns("VBCIPIProdNFeXml")
            Me.columnpIPIProdNFeXml = MyBase.Columns("pIPIProdNFeXml")
            Me.columnvIPIProdNFeXml = MyBase.Columns("vIPIProdNFeXml")
            Me.columnCSTPISProdNFeXml = MyBase.Columns("CSTPISProdNFeXml")
            Me.columnVBCPISProdNFeXml = MyBase.Columns("VBCPISProdNFeXml")
            Me.columnpPISIProdNFeXml = MyBase.Columns("pPISIProdNFeXml")
            Me.columnvPISProdNFeXml = MyBase.Columns("vPISProdNFeXml")
            Me.columnCSTCofinsProdNFeXml = MyBase.Columns("CSTCofinsProdNFeXml")
            Me.columnVBCCofinsProdNFeXml = MyBase.Columns("VBCCofinsProdNFeXml")
            Me.columnpCofinsProdNFeXml = MyBase.Columns("pCofinsProdNFeXml")
            Me.columnvCofinsProdNFeXml = MyBase.Columns("vCofinsProdNFeXml")
            Me.columnDadosXml = MyBase.Columns("DadosXml")
        End Sub
        
    End Class
    
End Class
