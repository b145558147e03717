Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Xml_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Xml_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIdXml = New Global.System.Data.DataColumn("IdXml", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdXml)
            Me.columnIdChaveInfNFeXml = New Global.System.Data.DataColumn("IdChaveInfNFeXml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdChaveInfNFeXml)
            Me.columnNumeroNFeXml = New Global.System.Data.DataColumn("NumeroNFeXml", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroNFeXml)
            Me.columnValorProdNFeXml = New Global.System.Data.DataColumn("ValorProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorProdNFeXml)
            Me.columnCFOPProdNFeXml = New Global.System.Data.DataColumn("CFOPProdNFeXml", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFOPProdNFeXml)
            Me.columnICMSProdNFeXml = New Global.System.Data.DataColumn("ICMSProdNFeXml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICMSProdNFeXml)
            Me.columnOrigICMSProdNFeXml = New Global.System.Data.DataColumn("OrigICMSProdNFeXml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigICMSProdNFeXml)
            Me.columnCOSNCSTICMSProdNFeXml = New Global.System.Data.DataColumn("COSNCSTICMSProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOSNCSTICMSProdNFeXml)
            Me.columnModBCICMSProdNFeXml = New Global.System.Data.DataColumn("ModBCICMSProdNFeXml", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModBCICMSProdNFeXml)
            Me.columnVBCICMSProdNFeXml = New Global.System.Data.DataColumn("VBCICMSProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCICMSProdNFeXml)
            Me.columnpICMSProdNFeXml = New Global.System.Data.DataColumn("pICMSProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpICMSProdNFeXml)
            Me.columnvICMSProdNFeXml = New Global.System.Data.DataColumn("vICMSProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSProdNFeXml)
            Me.columnvNotaFiscal1Xml = New Global.System.Data.DataColumn("vNotaFiscal1Xml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvNotaFiscal1Xml)
            Me.columnVNotaFiscal2Xml = New Global.System.Data.DataColumn("VNotaFiscal2Xml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVNotaFiscal2Xml)
            Me.columnCSTIPIProdNFeXML = New Global.System.Data.DataColumn("CSTIPIProdNFeXML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTIPIProdNFeXML)
            Me.columnVBCIPIProdNFeXml = New Global.System.Data.DataColumn("VBCIPIProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCIPIProdNFeXml)
            Me.columnpIPIProdNFeXml = New Global.System.Data.DataColumn("pIPIProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpIPIProdNFeXml)
            Me.columnvIPIProdNFeXml = New Global.System.Data.DataColumn("vIPIProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvIPIProdNFeXml)
            Me.columnCSTPISProdNFeXml = New Global.System.Data.DataColumn("CSTPISProdNFeXml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTPISProdNFeXml)
            Me.columnVBCPISProdNFeXml = New Global.System.Data.DataColumn("VBCPISProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCPISProdNFeXml)
            Me.columnpPISIProdNFeXml = New Global.System.Data.DataColumn("pPISIProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpPISIProdNFeXml)
            Me.columnvPISProdNFeXml = New Global.System.Data.DataColumn("vPISProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvPISProdNFeXml)
            Me.columnCSTCofinsProdNFeXml = New Global.System.Data.DataColumn("CSTCofinsProdNFeXml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTCofinsProdNFeXml)
            Me.columnVBCCofinsProdNFeXml = New Global.System.Data.DataColumn("VBCCofinsProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBCCofinsProdNFeXml)
            Me.columnpCofinsProdNFeXml = New Global.System.Data.DataColumn("pCofinsProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpCofinsProdNFeXml)
            Me.columnvCofinsProdNFeXml = New Global.System.Data.DataColumn("vCofinsProdNFeXml", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvCofinsProdNFeXml)
            Me.columnDadosXml = New Global.System.Data.DataColumn("DadosXml", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDadosXml)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdXml}, true))
            Me.columnIdXml.AutoIncrement = true
            Me.columnIdXml.AutoIncrementSeed = -1
            Me.columnIdXml.AutoIncrementStep = -1
            Me.columnIdXml.AllowDBNull = false
            Me.columnIdXml.ReadOnly = true
            Me.columnIdXml.Unique = true
            Me.columnIdChaveInfNFeXml.MaxLength = 100
            Me.columnICMSProdNFeXml.MaxLength = 10
            Me.columnOrigICMSProdNFeXml.MaxLength = 900
            Me.columnCSTIPIProdNFeXML.MaxLength = 10
            Me.columnCSTPISProdNFeXml.MaxLength = 10
            Me.columnCSTCofinsProdNFeXml.MaxLength = 10
            Me.columnDadosXml.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewXml_NFeRow() As Xml_NFeRow
            Return CType(Me.NewRow,Xml_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Xml_NFeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Xml_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Xml_NFeRowChangedEvent) Is Nothing) Then
                RaiseEvent Xml_NFeRowChanged(Me, New Xml_NFeRowChangeEvent(CType(e.Row,Xml_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Xml_NFeRowChangingEvent) Is Nothing) Then
                RaiseEvent Xml_NFeRowChanging(Me, New Xml_NFeRowChangeEvent(CType(e.Row,Xml_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Xml_NFeRowDeletedEvent) Is Nothing) Then
                RaiseEvent Xml_NFeRowDeleted(Me, New Xml_NFeRowChangeEvent(CType(e.Row,Xml_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Xml_NFeRowDeletingEvent) Is Nothing) Then
                RaiseEvent Xml_NFeRowDeleting(Me, New Xml_NFeRowChangeEvent(CType(e.Row,Xml_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveXml_NFeRow(ByVal row As Xml_NFeRow)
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
            attribute2.FixedValue = "Xml_NFeDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Emitente_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmitente_NFe As Emitente_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmitente_NFe = CType(Me.Table,Emitente_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleEmitente() As Integer
            Get
                Return CType(Me(Me.tableEmitente_NFe.ControleEmitenteColumn),Integer)
            End Get
            Set
                Me(Me.tableEmitente_NFe.ControleEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CnpjEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.CnpjEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CnpjEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.CnpjEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.NomeEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.NomeEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FantasiaEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.FantasiaEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FantasiaEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.FantasiaEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LogradouroEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.LogradouroEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LogradouroEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.LogradouroEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.NumeroEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumeroEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.NumeroEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.ComplEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComplEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.ComplEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BairroEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.BairroEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BairroEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.BairroEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodMunEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.CodMunEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodMunEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.CodMunEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MunicipioEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.MunicipioEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MunicipioEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.MunicipioEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.UFEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.UFEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CepEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.CepEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CepEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.CepEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodPaisEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.CodPaisEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodPaisEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.CodPaisEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomePaisEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.NomePaisEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomePaisEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.NomePaisEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fone1Emitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.Fone1EmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Fone1Emitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.Fone1EmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fone2Emitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.Fone2EmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Fone2Emitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.Fone2EmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IEEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.IEEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IEEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.IEEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IMEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.IMEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IMEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.IMEmitenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNAEEmitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmitente_NFe.CNAEEmitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CNAEEmitente' na tabela 'Emitente_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmitente_NFe.CNAEEmitenteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
