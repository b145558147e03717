Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Emitente_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Emitente_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleEmitente = New Global.System.Data.DataColumn("ControleEmitente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleEmitente)
            Me.columnCnpjEmitente = New Global.System.Data.DataColumn("CnpjEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCnpjEmitente)
            Me.columnNomeEmitente = New Global.System.Data.DataColumn("NomeEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeEmitente)
            Me.columnFantasiaEmitente = New Global.System.Data.DataColumn("FantasiaEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFantasiaEmitente)
            Me.columnLogradouroEmitente = New Global.System.Data.DataColumn("LogradouroEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogradouroEmitente)
            Me.columnNumeroEmitente = New Global.System.Data.DataColumn("NumeroEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroEmitente)
            Me.columnComplEmitente = New Global.System.Data.DataColumn("ComplEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplEmitente)
            Me.columnBairroEmitente = New Global.System.Data.DataColumn("BairroEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairroEmitente)
            Me.columnCodMunEmitente = New Global.System.Data.DataColumn("CodMunEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodMunEmitente)
            Me.columnMunicipioEmitente = New Global.System.Data.DataColumn("MunicipioEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipioEmitente)
            Me.columnUFEmitente = New Global.System.Data.DataColumn("UFEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFEmitente)
            Me.columnCepEmitente = New Global.System.Data.DataColumn("CepEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCepEmitente)
            Me.columnCodPaisEmitente = New Global.System.Data.DataColumn("CodPaisEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPaisEmitente)
            Me.columnNomePaisEmitente = New Global.System.Data.DataColumn("NomePaisEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomePaisEmitente)
            Me.columnFone1Emitente = New Global.System.Data.DataColumn("Fone1Emitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFone1Emitente)
            Me.columnFone2Emitente = New Global.System.Data.DataColumn("Fone2Emitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFone2Emitente)
            Me.columnIEEmitente = New Global.System.Data.DataColumn("IEEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEEmitente)
            Me.columnIMEmitente = New Global.System.Data.DataColumn("IMEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMEmitente)
            Me.columnCNAEEmitente = New Global.System.Data.DataColumn("CNAEEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNAEEmitente)
            Me.columnRegimeContabilCRTEmitente = New Global.System.Data.DataColumn("RegimeContabilCRTEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimeContabilCRTEmitente)
            Me.columnResponsEmitente = New Global.System.Data.DataColumn("ResponsEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsEmitente)
            Me.columnEmailEmitente = New Global.System.Data.DataColumn("EmailEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailEmitente)
            Me.columnIdCertEmitente = New Global.System.Data.DataColumn("IdCertEmitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCertEmitente)
            Me.columnLogoEmitente = New Global.System.Data.DataColumn("LogoEmitente", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoEmitente)
            Me.columnGeraTributoEmitente = New Global.System.Data.DataColumn("GeraTributoEmitente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeraTributoEmitente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleEmitente}, true))
            Me.columnControleEmitente.AutoIncrement = true
            Me.columnControleEmitente.AutoIncrementSeed = -1
            Me.columnControleEmitente.AutoIncrementStep = -1
            Me.columnControleEmitente.AllowDBNull = false
            Me.columnControleEmitente.ReadOnly = true
            Me.columnControleEmitente.Unique = true
            Me.columnCnpjEmitente.MaxLength = 18
            Me.columnNomeEmitente.MaxLength = 120
            Me.columnFantasiaEmitente.MaxLength = 120
            Me.columnLogradouroEmitente.MaxLength = 100
            Me.columnNumeroEmitente.MaxLength = 10
            Me.columnComplEmitente.MaxLength = 100
            Me.columnBairroEmitente.MaxLength = 80
            Me.columnCodMunEmitente.MaxLength = 20
            Me.columnMunicipioEmitente.MaxLength = 50
            Me.columnUFEmitente.MaxLength = 2
            Me.columnCepEmitente.MaxLength = 15
            Me.columnCodPaisEmitente.MaxLength = 8
            Me.columnNomePaisEmitente.MaxLength = 20
            Me.columnFone1Emitente.MaxLength = 12
            Me.columnFone2Emitente.MaxLength = 12
            Me.columnIEEmitente.MaxLength = 10
            Me.columnIMEmitente.MaxLength = 10
            Me.columnCNAEEmitente.MaxLength = 10
            Me.columnRegimeContabilCRTEmitente.MaxLength = 80
            Me.columnResponsEmitente.MaxLength = 80
            Me.columnEmailEmitente.MaxLength = 200
            Me.columnIdCertEmitente.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewEmitente_NFeRow() As Emitente_NFeRow
            Return CType(Me.NewRow,Emitente_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Emitente_NFeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Emitente_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Emitente_NFeRowChangedEvent) Is Nothing) Then
                RaiseEvent Emitente_NFeRowChanged(Me, New Emitente_NFeRowChangeEvent(CType(e.Row,Emitente_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Emitente_NFeRowChangingEvent) Is Nothing) Then
                RaiseEvent Emitente_NFeRowChanging(Me, New Emitente_NFeRowChangeEvent(CType(e.Row,Emitente_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Emitente_NFeRowDeletedEvent) Is Nothing) Then
                RaiseEvent Emitente_NFeRowDeleted(Me, New Emitente_NFeRowChangeEvent(CType(e.Row,Emitente_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Emitente_NFeRowDeletingEvent) Is Nothing) Then
                RaiseEvent Emitente_NFeRowDeleting(Me, New Emitente_NFeRowChangeEvent(CType(e.Row,Emitente_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveEmitente_NFeRow(ByVal row As Emitente_NFeRow)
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
            attribute2.FixedValue = "Emitente_NFeDataTable"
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
    Partial Public Class StatusInfoProt_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of StatusInfoProt_NFeRow)
        
        Private columnControleInfoProt As Global.System.Data.DataColumn
        
        Private columnControleNFeCabInfoProt As Global.System.Data.DataColumn
        
        Private columnVersaoAplicacaoInfoProt As Global.System.Data.DataColumn
        
        Private columnChaveNFeInfoProt As Global.System.Data.DataColumn
        
        Private columnDhRecbtoInfoProt As Global.System.Data.DataColumn
        
        Private columnnProtocoloInfoProt As Global.System.Data.DataColumn
        
        Private columnDigValidadorInfoProt As Global.System.Data.DataColumn
        
        Private columncStatusInfoProt As Global.System.Data.DataColumn
        
        Private columnMotivoInfoProt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StatusInfoProt_NFe"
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
        Public ReadOnly Property ControleInfoProtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleInfoProt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleNFeCabInfoProtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleNFeCabInfoProt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VersaoAplicacaoInfoProtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersaoAplicacaoInfoProt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ChaveNFeInfoProtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChaveNFeInfoProt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DhRecbtoInfoProtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDhRecbtoInfoProt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nProtocoloInfoProtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnProtocoloInfoProt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DigValidadorInfoProtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigValidadorInfoProt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cStatusInfoProtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncStatusInfoProt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MotivoInfoProtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivoInfoProt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StatusInfoProt_NFeRow
            Get
                Return CType(Me.Rows(index),StatusInfoProt_NFeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StatusInfoProt_NFeRowChanging As StatusInfoProt_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StatusInfoProt_NFeRowChanged As StatusInfoProt_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StatusInfoProt_NFeRowDeleting As StatusInfoProt_NFeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event StatusInfoProt_NFeRowDeleted As StatusInfoProt_NFeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddStatusInfoProt_NFeRow(ByVal row As StatusInfoProt_NFeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddStatusInfoProt_NFeRow(ByVal parentCabecalho_NFeRowByCabecalho_NFe_StatusInfoProt_NFe As Cabecalho_NFeRow, ByVal VersaoAplicacaoInfoProt As String, ByVal ChaveNFeInfoProt As String, ByVal DhRecbtoInfoProt As Date, ByVal nProtocoloInfoProt As String, ByVal DigValidadorInfoProt As String, ByVal cStatusInfoProt As Integer, ByVal MotivoInfoProt As String) As StatusInfoProt_NFeRow
            Dim rowStatusInfoProt_NFeRow As StatusInfoProt_NFeRow = CType(Me.NewRow,StatusInfoProt_NFeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, VersaoAplicacaoInfoProt, ChaveNFeInfoProt, DhRecbtoInfoProt, nProtocoloInfoProt, DigValidadorInfoProt, cStatusInfoProt, MotivoInfoProt}
            If (Not (parentCabecalho_NFeRowByCabecalho_NFe_StatusInfoProt_NFe) Is Nothing) Then
                columnValuesArray(1) = parentCabecalho_NFeRowByCabecalho_NFe_StatusInfoProt_NFe(0)
            End If
            rowStatusInfoProt_NFeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStatusInfoProt_NFeRow)
            Return rowStatusInfoProt_NFeRow
        End Function
        
    End Class
    
End Class
