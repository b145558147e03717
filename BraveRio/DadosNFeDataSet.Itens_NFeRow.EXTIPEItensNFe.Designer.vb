Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Itens_NFeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXTIPEItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.EXTIPEItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EXTIPEItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.EXTIPEItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFOPItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.CFOPItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CFOPItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.CFOPItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uComercializacaoItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.uComercializacaoItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'uComercializacaoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.uComercializacaoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qComercializacaoItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.qComercializacaoItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qComercializacaoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.qComercializacaoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vUnComercializacaoItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vUnComercializacaoItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vUnComercializacaoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vUnComercializacaoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vProdutosItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vProdutosItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vProdutosItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vProdutosItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cEANTributacaoItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.cEANTributacaoItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cEANTributacaoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.cEANTributacaoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uTributacaoItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.uTributacaoItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'uTributacaoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.uTributacaoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTributacaoItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.qTributacaoItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qTributacaoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.qTributacaoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vUnTributacaoItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vUnTributacaoItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vUnTributacaoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vUnTributacaoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vFreteItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vFreteItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vFreteItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vFreteItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vSeguroItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vSeguroItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vSeguroItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vSeguroItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vDescontoItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vDescontoItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vDescontoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vDescontoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vOutrosItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vOutrosItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vOutrosItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vOutrosItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vTotalTribItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vTotalTribItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vTotalTribItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vTotalTribItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndicadorTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.IndicadorTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IndicadorTotal' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.IndicadorTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DadosImportacaoItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.DadosImportacaoItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DadosImportacaoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.DadosImportacaoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DetExportacaoOpcItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.DetExportacaoOpcItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DetExportacaoOpcItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.DetExportacaoOpcItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DetEspecificoItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.DetEspecificoItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DetEspecificoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.DetEspecificoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xPedidoItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.xPedidoItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'xPedidoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.xPedidoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nItemPedidoItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.nItemPedidoItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nItemPedidoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.nItemPedidoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nFCIOpcItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.nFCIOpcItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nFCIOpcItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.nFCIOpcItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VeiculoProdItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.VeiculoProdItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VeiculoProdItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.VeiculoProdItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MedicamentoItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.MedicamentoItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MedicamentoItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.MedicamentoItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArmamentosItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.ArmamentosItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ArmamentosItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.ArmamentosItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CombustiveisItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.CombustiveisItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CombustiveisItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.CombustiveisItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nRECOPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.nRECOPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nRECOPI' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.nRECOPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrigemImpItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.OrigemImpItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'OrigemImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.OrigemImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSTImpItensNFe() As String
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.CSTImpItensNFeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.CSTImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModBaseCalcImpItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.ModBaseCalcImpItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ModBaseCalcImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.ModBaseCalcImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pRedBCImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pRedBCImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pRedBCImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pRedBCImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vBaseCalcImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vBaseCalcImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vBaseCalcImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vBaseCalcImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pICMSImpItensNFe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.pICMSImpItensNFeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'pICMSImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.pICMSImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vICMSImpItensNFe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.vICMSImpItensNFeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vICMSImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.vICMSImpItensNFeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModBaseCalcSTImpItensNFe() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableItens_NFe.ModBaseCalcSTImpItensNFeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ModBaseCalcSTImpItensNFe' na tabela 'Itens_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItens_NFe.ModBaseCalcSTImpItensNFeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
