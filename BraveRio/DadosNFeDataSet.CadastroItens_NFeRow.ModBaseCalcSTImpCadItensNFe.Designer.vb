Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadastroItens_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModBaseCalcSTImpCadItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.ModBaseCalcSTImpCadItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ModBaseCalcSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.ModBaseCalcSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pMVASTImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pMVASTImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pMVASTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pMVASTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pRedBCSTImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pRedBCSTImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pRedBCSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pRedBCSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcSTImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vBaseCalcSTImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vBaseCalcSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pICMSSTImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pICMSSTImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pICMSSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pICMSSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSSTImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vICMSSTImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vICMSSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcSTRetImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vBaseCalcSTRetImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcSTRetImpCadItensNFe' na tabela 'CadastroItens_NFe' é DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vBaseCalcSTRetImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSRetImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vICMSRetImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSRetImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vICMSRetImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBCSTDestImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vBCSTDestImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBCSTDestImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vBCSTDestImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSSTDestImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vICMSSTDestImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSSTDestImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vICMSSTDestImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MotDestICMSImpCadItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.MotDestICMSImpCadItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MotDestICMSImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.MotDestICMSImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pBCOpImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pBCOpImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pBCOpImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pBCOpImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFSTImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.UFSTImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFSTImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.UFSTImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pCredSNImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pCredSNImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pCredSNImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pCredSNImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vCredICMSSNImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vCredICMSSNImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vCredICMSSNImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vCredICMSSNImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSDesonImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vICMSDesonImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSDesonImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vICMSDesonImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSOpImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vICMSOpImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSOpImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vICMSOpImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pDifImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pDifImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pDifImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pDifImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSDIFImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vICMSDIFImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSDIFImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vICMSDIFImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property clEnqImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.clEnqImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'clEnqImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.clEnqImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNPJProdImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.CNPJProdImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CNPJProdImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.CNPJProdImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cSeloImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.cSeloImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cSeloImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.cSeloImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cEnqImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.cEnqImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cEnqImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.cEnqImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTIPIImpCadItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.CSTIPIImpCadItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTIPIImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.CSTIPIImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcIPIImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vBaseCalcIPIImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcIPIImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vBaseCalcIPIImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pIPIImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.pIPIImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pIPIImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.pIPIImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vIPIImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vIPIImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vIPIImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vIPIImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUnidImpCadItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.qUnidImpCadItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qUnidImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.qUnidImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vUnidImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vUnidImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vUnidImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vUnidImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcIInfoImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vBaseCalcIInfoImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcIInfoImpCadItensNFe' na tabela 'CadastroItens_NFe' é D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vBaseCalcIInfoImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vDespAduImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vDespAduImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vDespAduImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vDespAduImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vIInfoImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vIInfoImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vIInfoImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vIInfoImpCadItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vIOFImpCadItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadastroItens_NFe.vIOFImpCadItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vIOFImpCadItensNFe' na tabela 'CadastroItens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCadastroItens_NFe.vIOFImpCadItensNFeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
