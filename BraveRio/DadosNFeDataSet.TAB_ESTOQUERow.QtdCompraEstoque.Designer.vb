Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_ESTOQUERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdCompraEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.QtdCompraEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QtdCompraEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.QtdCompraEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoQtdTotalEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SaldoQtdTotalEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SaldoQtdTotalEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SaldoQtdTotalEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoQtdFiscalEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SaldoQtdFiscalEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SaldoQtdFiscalEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SaldoQtdFiscalEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrCustoEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrCustoEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrCustoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrCustoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrCustoAtacadoEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrCustoAtacadoEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrCustoAtacadoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrCustoAtacadoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrCustoMedioEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrCustoMedioEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrCustoMedioEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrCustoMedioEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrCustoMedioAtacadoEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrCustoMedioAtacadoEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrCustoMedioAtacadoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrCustoMedioAtacadoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem1Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem1EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem1Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem1EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem2Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem2EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem2Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem2EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem3Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem3EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem3Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem3EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem4Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem4EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem4Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem4EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaVarejo1Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaVarejo1EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaVarejo1Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaVarejo1EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaVarejo2Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaVarejo2EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaVarejo2Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaVarejo2EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaVarejo3Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaVarejo3EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaVarejo3Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaVarejo3EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaVarejo4Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaVarejo4EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaVarejo4Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaVarejo4EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem1AtacEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem1AtacEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem1AtacEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem1AtacEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem2AtacEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem2AtacEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem2AtacEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem2AtacEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem3AtacEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem3AtacEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem3AtacEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem3AtacEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem4AtacEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem4AtacEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem4AtacEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem4AtacEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaAtac1Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaAtac1EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaAtac1Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaAtac1EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaAtac2Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaAtac2EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaAtac2Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaAtac2EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaAtac3Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaAtac3EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaAtac3Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaAtac3EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaAtac4Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaAtac4EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaAtac4Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaAtac4EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerMargemMedioEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PerMargemMedioEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PerMargemMedioEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PerMargemMedioEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaMedioEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaMedioEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaMedioEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaMedioEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrFracaoEmbalagemEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrFracaoEmbalagemEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrFracaoEmbalagemEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrFracaoEmbalagemEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrTotFracaoEmbalagemEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrTotFracaoEmbalagemEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrTotFracaoEmbalagemEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrTotFracaoEmbalagemEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComisaoPercEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ComisaoPercEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComisaoPercEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ComisaoPercEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComisaoVlFxEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ComisaoVlFxEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComisaoVlFxEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ComisaoVlFxEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescPromocionalEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.DescPromocionalEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescPromocionalEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.DescPromocionalEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VasioVsEstoque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.VasioVsEstoqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VasioVsEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.VasioVsEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheioVsEstoque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.CheioVsEstoqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CheioVsEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.CheioVsEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalVsEstoque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.TotalVsEstoqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TotalVsEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.TotalVsEstoqueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
