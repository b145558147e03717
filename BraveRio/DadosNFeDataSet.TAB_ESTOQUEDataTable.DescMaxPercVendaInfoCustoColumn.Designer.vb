Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_ESTOQUEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_ESTOQUERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescMaxPercVendaInfoCustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescMaxPercVendaInfoCusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorDescMaxVendaInfoCustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorDescMaxVendaInfoCusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MargemPercVendaInfoCustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargemPercVendaInfoCusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalizacaoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalizacaoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocacaoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocacaoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vProdutosEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvProdutosEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LaboratorioFarmEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaboratorioFarmEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vOutrosEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvOutrosEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercOutrosEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercOutrosEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdEmpresaEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEmpresaEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_ESTOQUERow
            Get
                Return CType(Me.Rows(index),TAB_ESTOQUERow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_ESTOQUERow(ByVal row As TAB_ESTOQUERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_ESTOQUERow( _
                    ByVal CodigoBarrasEstoque As String,  _
                    ByVal CodigoAtacOrigemEstoque As String,  _
                    ByVal CodigoBarrasAdicionalEstoque As String,  _
                    ByVal CodigoCaixaAtacadoEstoque As String,  _
                    ByVal ProdutoEstoque As String,  _
                    ByVal UnidadeEstoque As String,  _
                    ByVal ApresentacaoEstoque As String,  _
                    ByVal UNAtacadoEstoque As String,  _
                    ByVal QuantidadeAtacadoEstoque As Integer,  _
                    ByVal UNEmbalagemEstoque As String,  _
                    ByVal QuantidadeEmbalagemEstoque As Integer,  _
                    ByVal PesoEstoque As String,  _
                    ByVal TamanhoEstoque As Decimal,  _
                    ByVal CorEstoque As String,  _
                    ByVal MarcaEstoque As String,  _
                    ByVal FornecedorEstoque As String,  _
                    ByVal GrupoEstoque As String,  _
                    ByVal SubGrupoEstoque As String,  _
                    ByVal BaseCompPrincAtivoEstoque As String,  _
                    ByVal ClasseEstoque As String,  _
                    ByVal FotoProdutoEstoque() As Byte,  _
                    ByVal DataCadastroInfEstoque As Date,  _
                    ByVal DataUltimaSaidaInfEstoque As Date,  _
                    ByVal DataValidadeInfEstoque As Date,  _
                    ByVal QuantidadeCompraInfEstoque As Decimal,  _
                    ByVal MediaSaidaDiaInfEstoque As Decimal,  _
                    ByVal PrecoCompraInfEstoque As Decimal,  _
                    ByVal DataAlteracaoInfEstoque As Date,  _
                    ByVal UltimoUsuarioInfEstoque As String,  _
                    ByVal QtdMinimaEstoque As Decimal,  _
                    ByVal SaldoQtdEstoque As Decimal,  _
                    ByVal QtdDepositoEstoque As Decimal,  _
                    ByVal QtdCompraEstoque As Decimal,  _
                    ByVal SaldoQtdTotalEstoque As Decimal,  _
                    ByVal SaldoQtdFiscalEstoque As Decimal,  _
                    ByVal PrCustoEstoque As Decimal,  _
                    ByVal PrCustoAtacadoEstoque As Decimal,  _
                    ByVal PrCustoMedioEstoque As Decimal,  _
                    ByVal PrCustoMedioAtacadoEstoque As Decimal,  _
                    ByVal PercMargem1Estoque As Decimal,  _
                    ByVal PercMargem2Estoque As Decimal,  _
                    ByVal PercMargem3Estoque As Decimal,  _
                    ByVal PercMargem4Estoque As Decimal,  _
                    ByVal PrVendaVarejo1Estoque As Decimal,  _
                    ByVal PrVendaVarejo2Estoque As Decimal,  _
                    ByVal PrVendaVarejo3Estoque As Decimal,  _
                    ByVal PrVendaVarejo4Estoque As Decimal,  _
                    ByVal PercMargem1AtacEstoque As Decimal,  _
                    ByVal PercMargem2AtacEstoque As Decimal,  _
                    ByVal PercMargem3AtacEstoque As Decimal,  _
                    ByVal PercMargem4AtacEstoque As Decimal,  _
                    ByVal PrVendaAtac1Estoque As Decimal,  _
                    ByVal PrVendaAtac2Estoque As Decimal,  _
                    ByVal PrVendaAtac3Estoque As Decimal,  _
                    ByVal PrVendaAtac4Estoque As Decimal,  _
                    ByVal PerMargemMedioEstoque As Decimal,  _
                    ByVal PrVendaMedioEstoque As Decimal,  _
                    ByVal PrFracaoEmbalagemEstoque As Decimal,  _
                    ByVal PrTotFracaoEmbalagemEstoque As Decimal,  _
                    ByVal ComisaoPercEstoque As Decimal,  _
                    ByVal ComisaoVlFxEstoque As Decimal,  _
                    ByVal DescPromocionalEstoque As Decimal,  _
                    ByVal VasioVsEstoque As Integer,  _
                    ByVal CheioVsEstoque As Integer,  _
                    ByVal TotalVsEstoque As Integer,  _
                    ByVal OrigemTrbEstoque As Integer,  _
                    ByVal CFOPSaidaPdEstoque As Integer,  _
                    ByVal CFOPEntraPdEstoque As Integer,  _
                    ByVal SituacaoTrbEstoque As Integer,  _
                    ByVal AliquotaICMSEstoque As Decimal,  _
                    ByVal PercRedBcICMSEstoque As Decimal,  _
                    ByVal AliquotaMVAEstoque As Decimal,  _
                    ByVal NCMSHEstoque As String,  _
                    ByVal CESTEstoque As String,  _
                    ByVal OrigemNomeEstoque As String,  _
                    ByVal CFOPSaidaNomeEstoque As String,  _
                    ByVal CFOPEntraNomeEstoque As String,  _
                    ByVal SituacaoTrbNomeEstoque As String,  _
                    ByVal FixaAliqInternaBitEstoque As Boolean,  _
                    ByVal FixaOrigemInternaBitEstoque As Boolean,  _
                    ByVal ModBaseCalcICMSEstoque As String,  _
                    ByVal ModBaseCalcICMSSTEstoque As String,  _
                    ByVal AliqIPiEstoque As Decimal,  _
                    ByVal CodIPiEstoque As Decimal,  _
                    ByVal CSTICMSEstoque As String,  _
                    ByVal TaxaEstoque As Decimal,  _
                    ByVal SituacaoTrbIPiEstoque As String,  _
                    ByVal AliquotaIPiPercEstoque As Decimal,  _
                    ByVal SituacaoTrbPIsEstoque As String,  _
                    ByVal AliquotaPIsPercEstoque As Decimal,  _
                    ByVal SituacaoTrbConfinsEstoque As String,  _
                    ByVal AliquotaConfinPercEstoque As Decimal,  _
                    ByVal TipoItemEstoque As String,  _
                    ByVal SituacaoItemEstoque As String,  _
                    ByVal CodContabilNumEstoque As Integer,  _
                    ByVal CodContaNomeEstoque As String,  _
                    ByVal ServicoBitEstoque As Boolean,  _
                    ByVal InativoBitEstoque As Boolean,  _
                    ByVal GradProdutosBitEstoque As Boolean,  _
                    ByVal ItemFracionadoBitEstoque As Boolean,  _
                    ByVal ItemEtiquetaBitBalancaEstoque As Boolean,  _
                    ByVal PrAtualizadoBitEstoque As Boolean,  _
                    ByVal AgregacaoBitComposicaoEstoque As Boolean,  _
                    ByVal ItemMaisBitCodigoEstoque As Boolean,  _
                    ByVal ConvenioBitEstoque As Boolean,  _
                    ByVal PrMonitorBitEstoque As Boolean,  _
                    ByVal GenericoBitEstoque As Boolean,  _
                    ByVal ObsEstoque As String,  _
                    ByVal SimplesInfoCusto As Boolean,  _
                    ByVal PresumidoInfoCusto As Boolean,  _
                    ByVal LucroRealInfoCusto As Boolean,  _
                    ByVal PrecoCompraInfoCusto As Decimal,  _
                    ByVal ValorIPIInfoCusto As Decimal,  _
                    ByVal IpiPercCompInfoCusto As Decimal,  _
                    ByVal RetencaoCompInfoCusto As Decimal,  _
                    ByVal FretePercCompInfoCusto As Decimal,  _
                    ByVal FreteValorCompInfoCusto As Decimal,  _
                    ByVal ICMSPercCompInfoCusto As Decimal,  _
                    ByVal ValorICMSCompInfoCusto As Decimal,  _
                    ByVal ReducaoPercCompInfoCusto As Decimal,  _
                    ByVal ValorReducaoCompInfoCusto As Decimal,  _
                    ByVal PISPercCompInfoCusto As Decimal,  _
                    ByVal ValorPISCompInfoCusto As Decimal,  _
                    ByVal ConfinsPercCompInfoCusto As Decimal,  _
                    ByVal ValorConfinsInfoCusto As Decimal,  _
                    ByVal NCMCompInfoCusto As String,  _
                    ByVal ICMSPercVendaInfoCusto As Decimal,  _
                    ByVal ValorICMSVendaInfoCusto As Decimal,  _
                    ByVal ReducaoPercVendaInfoCusto As Decimal,  _
                    ByVal ValorReducaoVendaInfoCusto As Decimal,  _
                    ByVal SimplesPercVendaInfoCusto As Decimal,  _
                    ByVal ValorPercVendaInfoCusto As Decimal,  _
                    ByVal ValorSimplesVendaInfoCusto As Decimal,  _
                    ByVal PISPercVendaInfoCusto As Decimal,  _
                    ByVal ValorPISVendaInfoCusto As Decimal,  _
                    ByVal ConfinsPercVendaInfoCusto As Decimal,  _
                    ByVal ValorConfinsVendaInfoCusto As Decimal,  _
                    ByVal IRPJPercVendaInfoCusto As Decimal,  _
                    ByVal ValorIRPJVendaInfoCusto As Decimal,  _
                    ByVal ContSocialPercVendaInfoCusto As Decimal,  _
                    ByVal ValorContSocialVendaInfoCusto As Decimal,  _
                    ByVal DFixasPercVendaInfoCusto As Decimal,  _
                    ByVal ValorDFixasVendaInfoCusto As Decimal,  _
                    ByVal ComissaoPercVendaInfoCusto As Decimal,  _
                    ByVal ValorComissaoVendaInfoCusto As Decimal,  _
                    ByVal DescMaxPercVendaInfoCusto As Decimal,  _
                    ByVal ValorDescMaxVendaInfoCusto As Decimal,  _
                    ByVal MargemPercVendaInfoCusto As Decimal,  _
                    ByVal LocalizacaoEstoque As String,  _
                    ByVal LocacaoEstoque As String,  _
                    ByVal vProdutosEstoque As Decimal,  _
                    ByVal LaboratorioFarmEstoque As String,  _
                    ByVal vOutrosEstoque As Decimal,  _
                    ByVal PercOutrosEstoque As Decimal,  _
                    ByVal IdEmpresaEstoque As Integer) As TAB_ESTOQUERow
            Dim rowTAB_ESTOQUERow As TAB_ESTOQUERow = CType(Me.NewRow,TAB_ESTOQUERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodigoBarrasEstoque, CodigoAtacOrigemEstoque, CodigoBarrasAdicionalEstoque, CodigoCaixaAtacadoEstoque, ProdutoEstoque, UnidadeEstoque, ApresentacaoEstoque, UNAtacadoEstoque, QuantidadeAtacadoEstoque, UNEmbalagemEstoque, QuantidadeEmbalagemEstoque, PesoEstoque, TamanhoEstoque, CorEstoque, MarcaEstoque, FornecedorEstoque, GrupoEstoque, SubGrupoEstoque, BaseCompPrincAtivoEstoque, ClasseEstoque, FotoProdutoEstoque, DataCadastroInfEstoque, DataUltimaSaidaInfEstoque, DataValidadeInfEstoque, QuantidadeCompraInfEstoque, MediaSaidaDiaInfEstoque, PrecoCompraInfEstoque, DataAlteracaoInfEstoque, UltimoUsuarioInfEstoque, QtdMinimaEstoque, SaldoQtdEstoque, QtdDepositoEstoque, QtdCompraEstoque, SaldoQtdTotalEstoque, SaldoQtdFiscalEstoque, PrCustoEstoque, PrCustoAtacadoEstoque, PrCustoMedioEstoque, PrCustoMedioAtacadoEstoque, PercMargem1Estoque, PercMargem2Estoque, PercMargem3Estoque, PercMargem4Estoque, PrVendaVarejo1Estoque, PrVendaVarejo2Estoque, PrVendaVarejo3Estoque, PrVendaVarejo4Estoque, PercMargem1AtacEstoque, PercMargem2AtacEstoque, PercMargem3AtacEstoque, PercMargem4AtacEstoque, PrVendaAtac1Estoque, PrVendaAtac2Estoque, PrVendaAtac3Estoque, PrVendaAtac4Estoque, PerMargemMedioEstoque, PrVendaMedioEstoque, PrFracaoEmbalagemEstoque, PrTotFracaoEmbalagemEstoque, ComisaoPercEstoque, ComisaoVlFxEstoque, DescPromocionalEstoque, VasioVsEstoque, CheioVsEstoque, TotalVsEstoque, OrigemTrbEstoque, CFOPSaidaPdEstoque, CFOPEntraPdEstoque, SituacaoTrbEstoque, AliquotaICMSEstoque, PercRedBcICMSEstoque, AliquotaMVAEstoque, NCMSHEstoque, CESTEstoque, OrigemNomeEstoque, CFOPSaidaNomeEstoque, CFOPEntraNomeEstoque, SituacaoTrbNomeEstoque, FixaAliqInternaBitEstoque, FixaOrigemInternaBitEstoque, ModBaseCalcICMSEstoque, ModBaseCalcICMSSTEstoque, AliqIPiEstoque, CodIPiEstoque, CSTICMSEstoque, TaxaEstoque, SituacaoTrbIPiEstoque, AliquotaIPiPercEstoque, SituacaoTrbPIsEstoque, AliquotaPIsPercEstoque, SituacaoTrbConfinsEstoque, AliquotaConfinPercEstoque, TipoItemEstoque, SituacaoItemEstoque, CodContabilNumEstoque, CodContaNomeEstoque, ServicoBitEstoque, InativoBitEstoque, GradProdutosBitEstoque, ItemFracionadoBitEstoque, ItemEtiquetaBitBalancaEstoque, PrAtualizadoBitEstoque, AgregacaoBitComposicaoEstoque, ItemMaisBitCodigoEstoque, ConvenioBitEstoque, PrMonitorBitEstoque, GenericoBitEstoque, ObsEstoque, SimplesInfoCusto, PresumidoInfoCusto, LucroRealInfoCusto, PrecoCompraInfoCusto, ValorIPIInfoCusto, IpiPercCompInfoCusto, RetencaoCompInfoCusto, FretePercCompInfoCusto, FreteValorCompInfoCusto, ICMSPercCompInfoCusto, ValorICMSCompInfoCusto, ReducaoPercCompInfoCusto, ValorReducaoCompInfoCusto, PISPercCompInfoCusto, ValorPISCompInfoCusto, ConfinsPercCompInfoCusto, ValorConfinsInfoCusto, NCMCompInfoCusto, ICMSPercVendaInfoCusto, ValorICMSVendaInfoCusto, ReducaoPercVendaInfoCusto, ValorReducaoVendaInfoCusto, SimplesPercVendaInfoCusto, ValorPercVendaInfoCusto, ValorSimplesVendaInfoCusto, PISPercVendaInfoCusto, ValorPISVendaInfoCusto, ConfinsPercVendaInfoCusto, ValorConfinsVendaInfoCusto, IRPJPercVendaInfoCusto, ValorIRPJVendaInfoCusto, ContSocialPercVendaInfoCusto, ValorContSocialVendaInfoCusto, DFixasPercVendaInfoCusto, ValorDFixasVendaInfoCusto, ComissaoPercVendaInfoCusto, ValorComissaoVendaInfoCusto, DescMaxPercVendaInfoCusto, ValorDescMaxVendaInfoCusto, MargemPercVendaInfoCusto, LocalizacaoEstoque, LocacaoEstoque, vProdutosEstoque, LaboratorioFarmEstoque, vOutrosEstoque, PercOutrosEstoque, IdEmpresaEstoque}
            rowTAB_ESTOQUERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_ESTOQUERow)
            Return rowTAB_ESTOQUERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleEstoque(ByVal ControleEstoque As Integer) As TAB_ESTOQUERow
            Return CType(Me.Rows.Find(New Object() {ControleEstoque}),TAB_ESTOQUERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_ESTOQUEDataTable = CType(MyBase.Clone,TAB_ESTOQUEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_ESTOQUEDataTable()
        End Function
        
    End Class
    
End Class
