Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Itens_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pPISImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pPISImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pPISImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pPISImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vPISImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vPISImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vPISImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vPISImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBaseCalcProdPISImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.qBaseCalcProdPISImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qBaseCalcProdPISImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.qBaseCalcProdPISImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vAliqProdPISImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vAliqProdPISImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vAliqProdPISImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vAliqProdPISImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcPISSTImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vBaseCalcPISSTImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcPISSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vBaseCalcPISSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pPISSTImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pPISSTImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pPISSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pPISSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vPISSTImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vPISSTImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vPISSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vPISSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBaseCalcProdPISSTImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.qBaseCalcProdPISSTImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qBaseCalcProdPISSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.qBaseCalcProdPISSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vAliqProdPISSTImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vAliqProdPISSTImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vAliqProdPISSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vAliqProdPISSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTCofinsImpItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.CSTCofinsImpItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTCofinsImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.CSTCofinsImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcCofinsImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vBaseCalcCofinsImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcCofinsImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vBaseCalcCofinsImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pCofinsImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pCofinsImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pCofinsImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pCofinsImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vCofinsImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vCofinsImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vCofinsImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vCofinsImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBaseCalcProdCofinsImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.qBaseCalcProdCofinsImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qBaseCalcProdCofinsImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.qBaseCalcProdCofinsImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vAliqProdCofinsImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vAliqProdCofinsImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vAliqProdCofinsImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vAliqProdCofinsImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcCofinsSTImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vBaseCalcCofinsSTImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcCofinsSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vBaseCalcCofinsSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pCofinsSTImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pCofinsSTImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pCofinsSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pCofinsSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vCofinsSTImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vCofinsSTImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vCofinsSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vCofinsSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBaseCalcCofinsSTImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.qBaseCalcCofinsSTImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qBaseCalcCofinsSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.qBaseCalcCofinsSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vAliqProdCofinsSTImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vAliqProdCofinsSTImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vAliqProdCofinsSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vAliqProdCofinsSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcISSQNImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vBaseCalcISSQNImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcISSQNImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vBaseCalcISSQNImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vAliqSSQNImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vAliqSSQNImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vAliqSSQNImpItensNFe' na tabela 'Itens_NFe' é DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vAliqSSQNImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cMunFGSSQNImpItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.cMunFGSSQNImpItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cMunFGSSQNImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.cMunFGSSQNImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cLisServSSQNImpItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.cLisServSSQNImpItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cLisServSSQNImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.cLisServSSQNImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cSitTribSSQNImpItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.cSitTribSSQNImpItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cSitTribSSQNImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.cSitTribSSQNImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InfoAdicionalProdItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.InfoAdicionalProdItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InfoAdicionalProdItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.InfoAdicionalProdItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdEmpresaItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.IdEmpresaItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IdEmpresaItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.IdEmpresaItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cabecalho_NFeRow() As Cabecalho_NFeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Cabecalho_NFe_Itens_NFe")),Cabecalho_NFeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Cabecalho_NFe_Itens_NFe"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsControleNFeCabItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableItens_NFe.ControleNFeCabItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetControleNFeCabItensNFeNull()
            Me(Me.tableItens_NFe.ControleNFeCabItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroNFeCabItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableItens_NFe.NumeroNFeCabItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroNFeCabItensNFeNull()
            Me(Me.tableItens_NFe.NumeroNFeCabItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnItemNFeNull() As Boolean
            Return Me.IsNull(Me.tableItens_NFe.nItemNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnItemNFeNull()
            Me(Me.tableItens_NFe.nItemNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscProdutoItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableItens_NFe.cProdutoItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcProdutoItensNFeNull()
            Me(Me.tableItens_NFe.cProdutoItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscEANItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableItens_NFe.cEANItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcEANItensNFeNull()
            Me(Me.tableItens_NFe.cEANItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomeProdutoItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableItens_NFe.NomeProdutoItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomeProdutoItensNFeNull()
            Me(Me.tableItens_NFe.NomeProdutoItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNCMItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableItens_NFe.NCMItensNFeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNCMItensNFeNull()
            Me(Me.tableItens_NFe.NCMItensNFeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCESTItensNFeNull() As Boolean
            Return Me.IsNull(Me.tableItens_NFe.CESTItensNFeColumn)
        End Function
        
    End Class
    
End Class
