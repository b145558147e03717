Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDA_PRODUTOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantVarejoProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.QuantVarejoProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QuantVarejoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.QuantVarejoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantDepositoProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.QuantDepositoProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QuantDepositoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.QuantDepositoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescPercentualItemProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.DescPercentualItemProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescPercentualItemProd' na tabela 'TAB_VENDA_PRODUTOS' é"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.DescPercentualItemProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoDeQuantidadeProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.TipoDeQuantidadeProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoDeQuantidadeProd' na tabela 'TAB_VENDA_PRODUTOS' é DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.TipoDeQuantidadeProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CasasDecimaisProd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.CasasDecimaisProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CasasDecimaisProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.CasasDecimaisProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaixaProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.CaixaProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaixaProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.CaixaProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormaPagProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.FormaPagProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FormaPagProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.FormaPagProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsuarioProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.UsuarioProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UsuarioProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.UsuarioProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoPrazoProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.TipoPrazoProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoPrazoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.TipoPrazoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.StatusProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'StatusProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.StatusProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataCancelProd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.DataCancelProdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataCancelProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.DataCancelProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoVendaProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.TipoVendaProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoVendaProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.TipoVendaProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nItemProd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.nItemProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nItemProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.nItemProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodCliProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.CodCliProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodCliProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.CodCliProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreSaldoProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.PreSaldoProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PreSaldoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.PreSaldoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VolumesVendaProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.VolumesVendaProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VolumesVendaProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.VolumesVendaProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedidoVendaProduto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.PedidoVendaProdutoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PedidoVendaProduto' na tabela 'TAB_VENDA_PRODUTOS' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.PedidoVendaProdutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleProduto() As Integer
            Get
                Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.ControleProdutoColumn),Integer)
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.ControleProdutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantidadeProd() As Double
            Get
                Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.QuantidadeProdColumn),Double)
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.QuantidadeProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrecoUntProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.PrecoUntProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrecoUntProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.PrecoUntProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrecoTotalProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.PrecoTotalProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrecoTotalProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.PrecoTotalProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.DescontoProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.DescontoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataProd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.DataProdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.DataProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AliquotaProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.AliquotaProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AliquotaProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.AliquotaProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TributosProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.TributosProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TributosProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.TributosProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImpostosProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.ImpostosProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImpostosProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.ImpostosProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdAtualEstoqueProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.QtdAtualEstoqueProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QtdAtualEstoqueProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.QtdAtualEstoqueProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorLiquidoProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.ValorLiquidoProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorLiquidoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.ValorLiquidoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustoMedioEstoqueProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.CustoMedioEstoqueProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CustoMedioEstoqueProd' na tabela 'TAB_VENDA_PRODUTOS' é DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.CustoMedioEstoqueProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MargemMediaLucroEstoqueProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.MargemMediaLucroEstoqueProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MargemMediaLucroEstoqueProd' na tabela 'TAB_VENDA_PRODUTOS"& _ 
                            "' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.MargemMediaLucroEstoqueProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TAB_VENDARow() As TAB_VENDARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TAB_VENDA_TAB_VENDA_PRODUTOS")),TAB_VENDARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TAB_VENDA_TAB_VENDA_PRODUTOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoBarrasProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.CodigoBarrasProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoBarrasProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.CodigoBarrasProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProdutoProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.ProdutoProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProdutoProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.ProdutoProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUNProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.UNProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUNProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.UNProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVendedorProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.VendedorProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVendedorProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.VendedorProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarcaProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.MarcaProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarcaProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.MarcaProdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
