Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_ESTOQUERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GradProdutosBitEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.GradProdutosBitEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'GradProdutosBitEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.GradProdutosBitEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemFracionadoBitEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ItemFracionadoBitEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ItemFracionadoBitEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ItemFracionadoBitEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemEtiquetaBitBalancaEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ItemEtiquetaBitBalancaEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ItemEtiquetaBitBalancaEstoque' na tabela 'TAB_ESTOQUE' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ItemEtiquetaBitBalancaEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrAtualizadoBitEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrAtualizadoBitEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrAtualizadoBitEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrAtualizadoBitEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgregacaoBitComposicaoEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.AgregacaoBitComposicaoEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AgregacaoBitComposicaoEstoque' na tabela 'TAB_ESTOQUE' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.AgregacaoBitComposicaoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemMaisBitCodigoEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ItemMaisBitCodigoEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ItemMaisBitCodigoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ItemMaisBitCodigoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConvenioBitEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ConvenioBitEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ConvenioBitEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ConvenioBitEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrMonitorBitEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrMonitorBitEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrMonitorBitEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrMonitorBitEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GenericoBitEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.GenericoBitEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'GenericoBitEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.GenericoBitEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ObsEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ObsEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ObsEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ObsEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SimplesInfoCusto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SimplesInfoCustoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SimplesInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SimplesInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PresumidoInfoCusto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PresumidoInfoCustoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PresumidoInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PresumidoInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LucroRealInfoCusto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.LucroRealInfoCustoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LucroRealInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.LucroRealInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrecoCompraInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrecoCompraInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrecoCompraInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrecoCompraInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorIPIInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorIPIInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorIPIInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorIPIInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IpiPercCompInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.IpiPercCompInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IpiPercCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.IpiPercCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RetencaoCompInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.RetencaoCompInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RetencaoCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.RetencaoCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FretePercCompInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.FretePercCompInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FretePercCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.FretePercCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreteValorCompInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.FreteValorCompInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FreteValorCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.FreteValorCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ICMSPercCompInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ICMSPercCompInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ICMSPercCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ICMSPercCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorICMSCompInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorICMSCompInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorICMSCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorICMSCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReducaoPercCompInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ReducaoPercCompInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ReducaoPercCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ReducaoPercCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorReducaoCompInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorReducaoCompInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorReducaoCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorReducaoCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PISPercCompInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PISPercCompInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PISPercCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PISPercCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorPISCompInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorPISCompInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorPISCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorPISCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConfinsPercCompInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ConfinsPercCompInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ConfinsPercCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ConfinsPercCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorConfinsInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorConfinsInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorConfinsInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorConfinsInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCMCompInfoCusto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.NCMCompInfoCustoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NCMCompInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.NCMCompInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ICMSPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ICMSPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ICMSPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ICMSPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorICMSVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorICMSVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorICMSVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorICMSVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReducaoPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ReducaoPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ReducaoPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ReducaoPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorReducaoVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ValorReducaoVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorReducaoVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ValorReducaoVendaInfoCustoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SimplesPercVendaInfoCusto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SimplesPercVendaInfoCustoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SimplesPercVendaInfoCusto' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SimplesPercVendaInfoCustoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
