Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CST_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRedBCSTNull() As Boolean
            Return Me.IsNull(Me.tableCST_NFe.PRedBCSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRedBCSTNull()
            Me(Me.tableCST_NFe.PRedBCSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVBCSTNull() As Boolean
            Return Me.IsNull(Me.tableCST_NFe.VBCSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVBCSTNull()
            Me(Me.tableCST_NFe.VBCSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPICMSSTNull() As Boolean
            Return Me.IsNull(Me.tableCST_NFe.PICMSSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPICMSSTNull()
            Me(Me.tableCST_NFe.PICMSSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVICMSSTNull() As Boolean
            Return Me.IsNull(Me.tableCST_NFe.VICMSSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVICMSSTNull()
            Me(Me.tableCST_NFe.VICMSSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPMVANull() As Boolean
            Return Me.IsNull(Me.tableCST_NFe.PMVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPMVANull()
            Me(Me.tableCST_NFe.PMVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFOPNull() As Boolean
            Return Me.IsNull(Me.tableCST_NFe.CFOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFOPNull()
            Me(Me.tableCST_NFe.CFOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCFOPEntNull() As Boolean
            Return Me.IsNull(Me.tableCST_NFe.CFOPEntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCFOPEntNull()
            Me(Me.tableCST_NFe.CFOPEntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodRegimeNull() As Boolean
            Return Me.IsNull(Me.tableCST_NFe.CodRegimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodRegimeNull()
            Me(Me.tableCST_NFe.CodRegimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInfAdicionalNull() As Boolean
            Return Me.IsNull(Me.tableCST_NFe.InfAdicionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInfAdicionalNull()
            Me(Me.tableCST_NFe.InfAdicionalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CFOP_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableCFOP_NFe As CFOP_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCFOP_NFe = CType(Me.Table,CFOP_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodCFOP() As Integer
            Get
                Return CType(Me(Me.tableCFOP_NFe.CodCFOPColumn),Integer)
            End Get
            Set
                Me(Me.tableCFOP_NFe.CodCFOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescricaoCFOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFOP_NFe.DescricaoCFOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescricaoCFOP' na tabela 'CFOP_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFOP_NFe.DescricaoCFOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleCFOP() As Integer
            Get
                Return CType(Me(Me.tableCFOP_NFe.ControleCFOPColumn),Integer)
            End Get
            Set
                Me(Me.tableCFOP_NFe.ControleCFOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescricaoCFOPNull() As Boolean
            Return Me.IsNull(Me.tableCFOP_NFe.DescricaoCFOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescricaoCFOPNull()
            Me(Me.tableCFOP_NFe.DescricaoCFOPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CadastroItens_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableCadastroItens_NFe As CadastroItens_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCadastroItens_NFe = CType(Me.Table,CadastroItens_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleCadItensNFe() As Integer
            Get
                Return CType(Me(Me.tableCadastroItens_NFe.ControleCadItensNFeColumn),Integer)
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.ControleCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cProdutoCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.cProdutoCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cProdutoCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.cProdutoCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cEANCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.cEANCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cEANCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.cEANCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeProdutoCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.NomeProdutoCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeProdutoCadItensNFe' na tabela 'CadastroItens_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.NomeProdutoCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCMCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.NCMCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NCMCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.NCMCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NveOpcCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.NveOpcCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NveOpcCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.NveOpcCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXTIPECadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.EXTIPECadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EXTIPECadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.EXTIPECadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFOPCadItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.CFOPCadItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CFOPCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.CFOPCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uComercializacaoCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.uComercializacaoCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'uComercializacaoCadItensNFe' na tabela 'CadastroItens_NFe' é D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.uComercializacaoCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qComercializacaoCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.qComercializacaoCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qComercializacaoCadItensNFe' na tabela 'CadastroItens_NFe' é D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.qComercializacaoCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vUnComercializacaoCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vUnComercializacaoCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vUnComercializacaoCadItensNFe' na tabela 'CadastroItens_NFe'"& _ 
                            " é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vUnComercializacaoCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cEANTributacaoCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.cEANTributacaoCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cEANTributacaoCadItensNFe' na tabela 'CadastroItens_NFe' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.cEANTributacaoCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uTributacaoCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.uTributacaoCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'uTributacaoCadItensNFe' na tabela 'CadastroItens_NFe' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.uTributacaoCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTributacaoCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.qTributacaoCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qTributacaoCadItensNFe' na tabela 'CadastroItens_NFe' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.qTributacaoCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vUnTributacaoCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vUnTributacaoCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vUnTributacaoCadItensNFe' na tabela 'CadastroItens_NFe' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vUnTributacaoCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrigemImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.OrigemImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'OrigemImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.OrigemImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.CSTImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.CSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSOSNImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.CSOSNImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSOSNImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.CSOSNImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModBaseCalcImpCadItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.ModBaseCalcImpCadItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ModBaseCalcImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.ModBaseCalcImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pRedBCImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pRedBCImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pRedBCImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pRedBCImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vBaseCalcImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vBaseCalcImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pICMSImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pICMSImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pICMSImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pICMSImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vICMSImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vICMSImpCadItensNFeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
