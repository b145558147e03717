Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Xml_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COSNCSTICMSProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.COSNCSTICMSProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'COSNCSTICMSProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.COSNCSTICMSProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModBCICMSProdNFeXml() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.ModBCICMSProdNFeXmlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ModBCICMSProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.ModBCICMSProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VBCICMSProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.VBCICMSProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VBCICMSProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.VBCICMSProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pICMSProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.pICMSProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pICMSProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.pICMSProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.vICMSProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.vICMSProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vNotaFiscal1Xml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.vNotaFiscal1XmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vNotaFiscal1Xml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.vNotaFiscal1XmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VNotaFiscal2Xml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.VNotaFiscal2XmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VNotaFiscal2Xml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.VNotaFiscal2XmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTIPIProdNFeXML() As String
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.CSTIPIProdNFeXMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTIPIProdNFeXML' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.CSTIPIProdNFeXMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VBCIPIProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.VBCIPIProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VBCIPIProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.VBCIPIProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pIPIProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.pIPIProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pIPIProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.pIPIProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vIPIProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.vIPIProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vIPIProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.vIPIProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTPISProdNFeXml() As String
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.CSTPISProdNFeXmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTPISProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.CSTPISProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VBCPISProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.VBCPISProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VBCPISProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.VBCPISProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pPISIProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.pPISIProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pPISIProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.pPISIProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vPISProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.vPISProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vPISProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.vPISProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTCofinsProdNFeXml() As String
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.CSTCofinsProdNFeXmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTCofinsProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.CSTCofinsProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VBCCofinsProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.VBCCofinsProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VBCCofinsProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.VBCCofinsProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pCofinsProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.pCofinsProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pCofinsProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.pCofinsProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vCofinsProdNFeXml() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.vCofinsProdNFeXmlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vCofinsProdNFeXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.vCofinsProdNFeXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DadosXml() As String
            Get
                Try 
                    Return CType(Me(Me.tableXml_NFe.DadosXmlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DadosXml' na tabela 'Xml_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableXml_NFe.DadosXmlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIdChaveInfNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.IdChaveInfNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIdChaveInfNFeXmlNull()
            Me(Me.tableXml_NFe.IdChaveInfNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.NumeroNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroNFeXmlNull()
            Me(Me.tableXml_NFe.NumeroNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.ValorProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorProdNFeXmlNull()
            Me(Me.tableXml_NFe.ValorProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFOPProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.CFOPProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFOPProdNFeXmlNull()
            Me(Me.tableXml_NFe.CFOPProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsICMSProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.ICMSProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetICMSProdNFeXmlNull()
            Me(Me.tableXml_NFe.ICMSProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrigICMSProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.OrigICMSProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrigICMSProdNFeXmlNull()
            Me(Me.tableXml_NFe.OrigICMSProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOSNCSTICMSProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.COSNCSTICMSProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOSNCSTICMSProdNFeXmlNull()
            Me(Me.tableXml_NFe.COSNCSTICMSProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModBCICMSProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.ModBCICMSProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModBCICMSProdNFeXmlNull()
            Me(Me.tableXml_NFe.ModBCICMSProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVBCICMSProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.VBCICMSProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVBCICMSProdNFeXmlNull()
            Me(Me.tableXml_NFe.VBCICMSProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspICMSProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.pICMSProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpICMSProdNFeXmlNull()
            Me(Me.tableXml_NFe.pICMSProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvICMSProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.vICMSProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvICMSProdNFeXmlNull()
            Me(Me.tableXml_NFe.vICMSProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvNotaFiscal1XmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.vNotaFiscal1XmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvNotaFiscal1XmlNull()
            Me(Me.tableXml_NFe.vNotaFiscal1XmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVNotaFiscal2XmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.VNotaFiscal2XmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVNotaFiscal2XmlNull()
            Me(Me.tableXml_NFe.VNotaFiscal2XmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSTIPIProdNFeXMLNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.CSTIPIProdNFeXMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCSTIPIProdNFeXMLNull()
            Me(Me.tableXml_NFe.CSTIPIProdNFeXMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVBCIPIProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.VBCIPIProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVBCIPIProdNFeXmlNull()
            Me(Me.tableXml_NFe.VBCIPIProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspIPIProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.pIPIProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpIPIProdNFeXmlNull()
            Me(Me.tableXml_NFe.pIPIProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvIPIProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.vIPIProdNFeXmlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvIPIProdNFeXmlNull()
            Me(Me.tableXml_NFe.vIPIProdNFeXmlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCSTPISProdNFeXmlNull() As Boolean
            Return Me.IsNull(Me.tableXml_NFe.CSTPISProdNFeXmlColumn)
        End Function
        
    End Class
    
End Class
