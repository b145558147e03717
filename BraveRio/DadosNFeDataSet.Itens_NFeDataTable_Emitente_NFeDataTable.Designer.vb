Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Itens_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Itens_NFeRow)
        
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
            attribute2.FixedValue = "Itens_NFeDataTable"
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
    Partial Public Class Emitente_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Emitente_NFeRow)
        
        Private columnControleEmitente As Global.System.Data.DataColumn
        
        Private columnCnpjEmitente As Global.System.Data.DataColumn
        
        Private columnNomeEmitente As Global.System.Data.DataColumn
        
        Private columnFantasiaEmitente As Global.System.Data.DataColumn
        
        Private columnLogradouroEmitente As Global.System.Data.DataColumn
        
        Private columnNumeroEmitente As Global.System.Data.DataColumn
        
        Private columnComplEmitente As Global.System.Data.DataColumn
        
        Private columnBairroEmitente As Global.System.Data.DataColumn
        
        Private columnCodMunEmitente As Global.System.Data.DataColumn
        
        Private columnMunicipioEmitente As Global.System.Data.DataColumn
        
        Private columnUFEmitente As Global.System.Data.DataColumn
        
        Private columnCepEmitente As Global.System.Data.DataColumn
        
        Private columnCodPaisEmitente As Global.System.Data.DataColumn
        
        Private columnNomePaisEmitente As Global.System.Data.DataColumn
        
        Private columnFone1Emitente As Global.System.Data.DataColumn
        
        Private columnFone2Emitente As Global.System.Data.DataColumn
        
        Private columnIEEmitente As Global.System.Data.DataColumn
        
        Private columnIMEmitente As Global.System.Data.DataColumn
        
        Private columnCNAEEmitente As Global.System.Data.DataColumn
        
        Private columnRegimeContabilCRTEmitente As Global.System.Data.DataColumn
        
        Private columnResponsEmitente As Global.System.Data.DataColumn
        
        Private columnEmailEmitente As Global.System.Data.DataColumn
        
        Private columnIdCertEmitente As Global.System.Data.DataColumn
        
        Private columnLogoEmitente As Global.System.Data.DataColumn
        
        Private columnGeraTributoEmitente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Emitente_NFe"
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
        Public ReadOnly Property ControleEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CnpjEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCnpjEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FantasiaEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFantasiaEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LogradouroEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogradouroEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BairroEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBairroEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodMunEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodMunEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MunicipioEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMunicipioEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UFEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CepEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCepEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodPaisEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPaisEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomePaisEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomePaisEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Fone1EmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFone1Emitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Fone2EmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFone2Emitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IEEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIEEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IMEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CNAEEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNAEEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegimeContabilCRTEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimeContabilCRTEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ResponsEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdCertEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCertEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LogoEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogoEmitente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GeraTributoEmitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeraTributoEmitente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Emitente_NFeRow
            Get
                Return CType(Me.Rows(index),Emitente_NFeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Emitente_NFeRowChanging As Emitente_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Emitente_NFeRowChanged As Emitente_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Emitente_NFeRowDeleting As Emitente_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Emitente_NFeRowDeleted As Emitente_NFeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddEmitente_NFeRow(ByVal row As Emitente_NFeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddEmitente_NFeRow(ByVal CnpjEmitente As String, ByVal NomeEmitente As String, ByVal FantasiaEmitente As String, ByVal LogradouroEmitente As String, ByVal NumeroEmitente As String, ByVal ComplEmitente As String, ByVal BairroEmitente As String, ByVal CodMunEmitente As String, ByVal MunicipioEmitente As String, ByVal UFEmitente As String, ByVal CepEmitente As String, ByVal CodPaisEmitente As String, ByVal NomePaisEmitente As String, ByVal Fone1Emitente As String, ByVal Fone2Emitente As String, ByVal IEEmitente As String, ByVal IMEmitente As String, ByVal CNAEEmitente As String, ByVal RegimeContabilCRTEmitente As String, ByVal ResponsEmitente As String, ByVal EmailEmitente As String, ByVal IdCertEmitente As String, ByVal LogoEmitente() As Byte, ByVal GeraTributoEmitente As Boolean) As Emitente_NFeRow
            Dim rowEmitente_NFeRow As Emitente_NFeRow = CType(Me.NewRow,Emitente_NFeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CnpjEmitente, NomeEmitente, FantasiaEmitente, LogradouroEmitente, NumeroEmitente, ComplEmitente, BairroEmitente, CodMunEmitente, MunicipioEmitente, UFEmitente, CepEmitente, CodPaisEmitente, NomePaisEmitente, Fone1Emitente, Fone2Emitente, IEEmitente, IMEmitente, CNAEEmitente, RegimeContabilCRTEmitente, ResponsEmitente, EmailEmitente, IdCertEmitente, LogoEmitente, GeraTributoEmitente}
            rowEmitente_NFeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmitente_NFeRow)
            Return rowEmitente_NFeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleEmitente(ByVal ControleEmitente As Integer) As Emitente_NFeRow
            Return CType(Me.Rows.Find(New Object() {ControleEmitente}),Emitente_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Emitente_NFeDataTable = CType(MyBase.Clone,Emitente_NFeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Emitente_NFeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleEmitente = MyBase.Columns("ControleEmitente")
            Me.columnCnpjEmitente = MyBase.Columns("CnpjEmitente")
            Me.columnNomeEmitente = MyBase.Columns("NomeEmitente")
            Me.columnFantasiaEmitente = MyBase.Columns("FantasiaEmitente")
            Me.columnLogradouroEmitente = MyBase.Columns("LogradouroEmitente")
            Me.columnNumeroEmitente = MyBase.Columns("NumeroEmitente")
            Me.columnComplEmitente = MyBase.Columns("ComplEmitente")
            Me.columnBairroEmitente = MyBase.Columns("BairroEmitente")
            Me.columnCodMunEmitente = MyBase.Columns("CodMunEmitente")
            Me.columnMunicipioEmitente = MyBase.Columns("MunicipioEmitente")
            Me.columnUFEmitente = MyBase.Columns("UFEmitente")
            Me.columnCepEmitente = MyBase.Columns("CepEmitente")
            Me.columnCodPaisEmitente = MyBase.Columns("CodPaisEmitente")
            Me.columnNomePaisEmitente = MyBase.Columns("NomePaisEmitente")
            Me.columnFone1Emitente = MyBase.Columns("Fone1Emitente")
            Me.columnFone2Emitente = MyBase.Columns("Fone2Emitente")
            Me.columnIEEmitente = MyBase.Columns("IEEmitente")
            Me.columnIMEmitente = MyBase.Columns("IMEmitente")
            Me.columnCNAEEmitente = MyBase.Columns("CNAEEmitente")
            Me.columnRegimeContabilCRTEmitente = MyBase.Columns("RegimeContabilCRTEmitente")
            Me.columnResponsEmitente = MyBase.Columns("ResponsEmitente")
            Me.columnEmailEmitente = MyBase.Columns("EmailEmitente")
            Me.columnIdCertEmitente = MyBase.Columns("IdCertEmitente")
            Me.columnLogoEmitente = MyBase.Columns("LogoEmitente")
            Me.columnGeraTributoEmitente = MyBase.Columns("GeraTributoEmitente")
        End Sub
        
    End Class
    
End Class
