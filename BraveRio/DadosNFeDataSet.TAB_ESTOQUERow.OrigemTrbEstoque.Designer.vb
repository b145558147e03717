Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_ESTOQUERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrigemTrbEstoque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.OrigemTrbEstoqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'OrigemTrbEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.OrigemTrbEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFOPSaidaPdEstoque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.CFOPSaidaPdEstoqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CFOPSaidaPdEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.CFOPSaidaPdEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFOPEntraPdEstoque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.CFOPEntraPdEstoqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CFOPEntraPdEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.CFOPEntraPdEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SituacaoTrbEstoque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SituacaoTrbEstoqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SituacaoTrbEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SituacaoTrbEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AliquotaICMSEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.AliquotaICMSEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AliquotaICMSEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.AliquotaICMSEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercRedBcICMSEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercRedBcICMSEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercRedBcICMSEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercRedBcICMSEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AliquotaMVAEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.AliquotaMVAEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AliquotaMVAEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.AliquotaMVAEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCMSHEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.NCMSHEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NCMSHEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.NCMSHEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CESTEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.CESTEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CESTEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.CESTEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrigemNomeEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.OrigemNomeEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'OrigemNomeEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.OrigemNomeEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFOPSaidaNomeEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.CFOPSaidaNomeEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CFOPSaidaNomeEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.CFOPSaidaNomeEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFOPEntraNomeEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.CFOPEntraNomeEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CFOPEntraNomeEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.CFOPEntraNomeEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SituacaoTrbNomeEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SituacaoTrbNomeEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SituacaoTrbNomeEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SituacaoTrbNomeEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixaAliqInternaBitEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.FixaAliqInternaBitEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FixaAliqInternaBitEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.FixaAliqInternaBitEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixaOrigemInternaBitEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.FixaOrigemInternaBitEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FixaOrigemInternaBitEstoque' na tabela 'TAB_ESTOQUE' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.FixaOrigemInternaBitEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModBaseCalcICMSEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ModBaseCalcICMSEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ModBaseCalcICMSEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ModBaseCalcICMSEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModBaseCalcICMSSTEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ModBaseCalcICMSSTEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ModBaseCalcICMSSTEstoque' na tabela 'TAB_ESTOQUE' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ModBaseCalcICMSSTEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AliqIPiEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.AliqIPiEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AliqIPiEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.AliqIPiEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodIPiEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.CodIPiEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodIPiEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.CodIPiEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTICMSEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.CSTICMSEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTICMSEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.CSTICMSEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxaEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.TaxaEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TaxaEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.TaxaEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SituacaoTrbIPiEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SituacaoTrbIPiEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SituacaoTrbIPiEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SituacaoTrbIPiEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AliquotaIPiPercEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.AliquotaIPiPercEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AliquotaIPiPercEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.AliquotaIPiPercEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SituacaoTrbPIsEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SituacaoTrbPIsEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SituacaoTrbPIsEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SituacaoTrbPIsEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AliquotaPIsPercEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.AliquotaPIsPercEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AliquotaPIsPercEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.AliquotaPIsPercEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SituacaoTrbConfinsEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SituacaoTrbConfinsEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SituacaoTrbConfinsEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SituacaoTrbConfinsEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AliquotaConfinPercEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.AliquotaConfinPercEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AliquotaConfinPercEstoque' na tabela 'TAB_ESTOQUE' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.AliquotaConfinPercEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoItemEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.TipoItemEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoItemEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.TipoItemEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SituacaoItemEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SituacaoItemEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SituacaoItemEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SituacaoItemEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodContabilNumEstoque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.CodContabilNumEstoqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodContabilNumEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.CodContabilNumEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodContaNomeEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.CodContaNomeEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodContaNomeEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.CodContaNomeEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServicoBitEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ServicoBitEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ServicoBitEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ServicoBitEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InativoBitEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.InativoBitEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InativoBitEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.InativoBitEstoqueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
