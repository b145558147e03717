Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadastroItens_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTPISImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.CSTPISImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTPISImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.CSTPISImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcPISImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vBaseCalcPISImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcPISImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vBaseCalcPISImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pPISImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pPISImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pPISImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pPISImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vPISImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vPISImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vPISImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vPISImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBaseCalcProdPISImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.qBaseCalcProdPISImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qBaseCalcProdPISImpCadItensNFe' na tabela 'CadastroItens_NFe' é"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.qBaseCalcProdPISImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vAliqProdPISImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vAliqProdPISImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vAliqProdPISImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vAliqProdPISImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcPISSTImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vBaseCalcPISSTImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcPISSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vBaseCalcPISSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pPISSTImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pPISSTImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pPISSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pPISSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vPISSTImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vPISSTImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vPISSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vPISSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBaseCalcProdPISSTImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.qBaseCalcProdPISSTImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qBaseCalcProdPISSTImpCadItensNFe' na tabela 'CadastroItens_NFe' "& _ 
                            "é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.qBaseCalcProdPISSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vAliqProdPISSTImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vAliqProdPISSTImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vAliqProdPISSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vAliqProdPISSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTCofinsImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.CSTCofinsImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTCofinsImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.CSTCofinsImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcCofinsImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vBaseCalcCofinsImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcCofinsImpCadItensNFe' na tabela 'CadastroItens_NFe' é "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vBaseCalcCofinsImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pCofinsImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pCofinsImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pCofinsImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pCofinsImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vCofinsImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vCofinsImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vCofinsImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vCofinsImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBaseCalcProdCofinsImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.qBaseCalcProdCofinsImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qBaseCalcProdCofinsImpCadItensNFe' na tabela 'CadastroItens_NFe'"& _ 
                            " é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.qBaseCalcProdCofinsImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vAliqProdCofinsImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vAliqProdCofinsImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vAliqProdCofinsImpCadItensNFe' na tabela 'CadastroItens_NFe' é "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vAliqProdCofinsImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcCofinsSTImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vBaseCalcCofinsSTImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcCofinsSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vBaseCalcCofinsSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pCofinsSTImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pCofinsSTImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pCofinsSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pCofinsSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vCofinsSTImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vCofinsSTImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vCofinsSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vCofinsSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBaseCalcCofinsSTImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.qBaseCalcCofinsSTImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qBaseCalcCofinsSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.qBaseCalcCofinsSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vAliqProdCofinsSTImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vAliqProdCofinsSTImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vAliqProdCofinsSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vAliqProdCofinsSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcISSQNImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vBaseCalcISSQNImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcISSQNImpCadItensNFe' na tabela 'CadastroItens_NFe' é DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vBaseCalcISSQNImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vAliqSSQNImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vAliqSSQNImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vAliqSSQNImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vAliqSSQNImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cMunFGSSQNImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.cMunFGSSQNImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cMunFGSSQNImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.cMunFGSSQNImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cLisServSSQNImpCadItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.cLisServSSQNImpCadItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cLisServSSQNImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.cLisServSSQNImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cSitTribSSQNImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.cSitTribSSQNImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cSitTribSSQNImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.cSitTribSSQNImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InfoAdicionalProdCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.InfoAdicionalProdCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InfoAdicionalProdCadItensNFe' na tabela 'CadastroItens_NFe' é D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.InfoAdicionalProdCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CESTCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.CESTCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CESTCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.CESTCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscProdutoCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.cProdutoCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcProdutoCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.cProdutoCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscEANCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.cEANCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcEANCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.cEANCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomeProdutoCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.NomeProdutoCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomeProdutoCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.NomeProdutoCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNCMCadItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableCadastroItens_NFe.NCMCadItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNCMCadItensNFeNull()
            Me(Me.tableCadastroItens_NFe.NCMCadItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
