Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_ESTOQUERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorSimplesVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorSimplesVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorSimplesVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorSimplesVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PISPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PISPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PISPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PISPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorPISVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorPISVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorPISVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorPISVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConfinsPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ConfinsPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ConfinsPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ConfinsPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorConfinsVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorConfinsVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorConfinsVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorConfinsVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IRPJPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.IRPJPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IRPJPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.IRPJPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorIRPJVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorIRPJVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorIRPJVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorIRPJVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContSocialPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ContSocialPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContSocialPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ContSocialPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorContSocialVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorContSocialVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorContSocialVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorContSocialVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DFixasPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.DFixasPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DFixasPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.DFixasPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorDFixasVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorDFixasVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorDFixasVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorDFixasVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComissaoPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ComissaoPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComissaoPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ComissaoPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorComissaoVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorComissaoVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorComissaoVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorComissaoVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescMaxPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.DescMaxPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescMaxPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.DescMaxPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorDescMaxVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorDescMaxVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorDescMaxVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorDescMaxVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MargemPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.MargemPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MargemPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.MargemPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalizacaoEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.LocalizacaoEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LocalizacaoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.LocalizacaoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocacaoEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.LocacaoEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LocacaoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.LocacaoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vProdutosEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.vProdutosEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vProdutosEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.vProdutosEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LaboratorioFarmEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.LaboratorioFarmEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LaboratorioFarmEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.LaboratorioFarmEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vOutrosEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.vOutrosEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vOutrosEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.vOutrosEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercOutrosEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercOutrosEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercOutrosEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercOutrosEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdEmpresaEstoque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.IdEmpresaEstoqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IdEmpresaEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.IdEmpresaEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoBarrasEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.CodigoBarrasEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoBarrasEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.CodigoBarrasEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoAtacOrigemEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.CodigoAtacOrigemEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoAtacOrigemEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.CodigoAtacOrigemEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoBarrasAdicionalEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.CodigoBarrasAdicionalEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoBarrasAdicionalEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.CodigoBarrasAdicionalEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoCaixaAtacadoEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.CodigoCaixaAtacadoEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoCaixaAtacadoEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.CodigoCaixaAtacadoEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProdutoEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ProdutoEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProdutoEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.ProdutoEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnidadeEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.UnidadeEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnidadeEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.UnidadeEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsApresentacaoEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.ApresentacaoEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetApresentacaoEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.ApresentacaoEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUNAtacadoEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.UNAtacadoEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUNAtacadoEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.UNAtacadoEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQuantidadeAtacadoEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.QuantidadeAtacadoEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQuantidadeAtacadoEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.QuantidadeAtacadoEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUNEmbalagemEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.UNEmbalagemEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUNEmbalagemEstoqueNull()
            Me(Me.tableTAB_ESTOQUE.UNEmbalagemEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQuantidadeEmbalagemEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_ESTOQUE.QuantidadeEmbalagemEstoqueColumn)
        End Function
        
    End Class
    
End Class
