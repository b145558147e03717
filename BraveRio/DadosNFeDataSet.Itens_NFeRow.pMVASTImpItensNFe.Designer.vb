Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Itens_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pMVASTImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pMVASTImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pMVASTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pMVASTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pRedBCSTImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pRedBCSTImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pRedBCSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pRedBCSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcSTImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vBaseCalcSTImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vBaseCalcSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pICMSSTImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pICMSSTImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pICMSSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pICMSSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSSTImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vICMSSTImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vICMSSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcSTRetImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vBaseCalcSTRetImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcSTRetImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vBaseCalcSTRetImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSRetImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vICMSRetImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSRetImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vICMSRetImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBCSTDestImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vBCSTDestImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBCSTDestImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vBCSTDestImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSSTDestImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vICMSSTDestImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSSTDestImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vICMSSTDestImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MotDestICMSImpItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.MotDestICMSImpItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MotDestICMSImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.MotDestICMSImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pBCOpImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pBCOpImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pBCOpImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pBCOpImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFSTImpItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.UFSTImpItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.UFSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pCredSNImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pCredSNImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pCredSNImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pCredSNImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vCredICMSSNImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vCredICMSSNImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vCredICMSSNImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vCredICMSSNImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSDesonImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vICMSDesonImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSDesonImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vICMSDesonImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSOpImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vICMSOpImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSOpImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vICMSOpImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pDifImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pDifImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pDifImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pDifImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSDIFImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vICMSDIFImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSDIFImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vICMSDIFImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property clEnqImpItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.clEnqImpItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'clEnqImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.clEnqImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CNPJProdImpItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.CNPJProdImpItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CNPJProdImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.CNPJProdImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cSeloImpItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.cSeloImpItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cSeloImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.cSeloImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cEnqImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.cEnqImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cEnqImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.cEnqImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTIPIImpItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.CSTIPIImpItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTIPIImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.CSTIPIImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcIPIImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vBaseCalcIPIImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcIPIImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vBaseCalcIPIImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pIPIImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pIPIImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pIPIImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pIPIImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vIPIImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vIPIImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vIPIImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vIPIImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUnidImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.qUnidImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qUnidImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.qUnidImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vUnidImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vUnidImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vUnidImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vUnidImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcIInfoImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vBaseCalcIInfoImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcIInfoImpItensNFe' na tabela 'Itens_NFe' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vBaseCalcIInfoImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vDespAduImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vDespAduImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vDespAduImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vDespAduImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vIInfoImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vIInfoImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vIInfoImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vIInfoImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vIOFImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vIOFImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vIOFImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vIOFImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTPISImpItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.CSTPISImpItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTPISImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.CSTPISImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcPISImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vBaseCalcPISImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcPISImpItensNFe' na tabela 'Itens_NFe' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vBaseCalcPISImpItensNFeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
