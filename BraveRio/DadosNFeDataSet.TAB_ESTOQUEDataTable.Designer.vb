Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.SerializableAttribute(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TAB_ESTOQUEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_ESTOQUERow)
        
        Private columnControleEstoque As Global.System.Data.DataColumn
        
        Private columnCodigoBarrasEstoque As Global.System.Data.DataColumn
        
        Private columnCodigoAtacOrigemEstoque As Global.System.Data.DataColumn
        
        Private columnCodigoBarrasAdicionalEstoque As Global.System.Data.DataColumn
        
        Private columnCodigoCaixaAtacadoEstoque As Global.System.Data.DataColumn
        
        Private columnProdutoEstoque As Global.System.Data.DataColumn
        
        Private columnUnidadeEstoque As Global.System.Data.DataColumn
        
        Private columnApresentacaoEstoque As Global.System.Data.DataColumn
        
        Private columnUNAtacadoEstoque As Global.System.Data.DataColumn
        
        Private columnQuantidadeAtacadoEstoque As Global.System.Data.DataColumn
        
        Private columnUNEmbalagemEstoque As Global.System.Data.DataColumn
        
        Private columnQuantidadeEmbalagemEstoque As Global.System.Data.DataColumn
        
        Private columnPesoEstoque As Global.System.Data.DataColumn
        
        Private columnTamanhoEstoque As Global.System.Data.DataColumn
        
        Private columnCorEstoque As Global.System.Data.DataColumn
        
        Private columnMarcaEstoque As Global.System.Data.DataColumn
        
        Private columnFornecedorEstoque As Global.System.Data.DataColumn
        
        Private columnGrupoEstoque As Global.System.Data.DataColumn
        
        Private columnSubGrupoEstoque As Global.System.Data.DataColumn
        
        Private columnBaseCompPrincAtivoEstoque As Global.System.Data.DataColumn
        
        Private columnClasseEstoque As Global.System.Data.DataColumn
        
        Private columnFotoProdutoEstoque As Global.System.Data.DataColumn
        
        Private columnDataCadastroInfEstoque As Global.System.Data.DataColumn
        
        Private columnDataUltimaSaidaInfEstoque As Global.System.Data.DataColumn
        
        Private columnDataValidadeInfEstoque As Global.System.Data.DataColumn
        
        Private columnQuantidadeCompraInfEstoque As Global.System.Data.DataColumn
        
        Private columnMediaSaidaDiaInfEstoque As Global.System.Data.DataColumn
        
        Private columnPrecoCompraInfEstoque As Global.System.Data.DataColumn
        
        Private columnDataAlteracaoInfEstoque As Global.System.Data.DataColumn
        
        Private columnUltimoUsuarioInfEstoque As Global.System.Data.DataColumn
        
        Private columnQtdMinimaEstoque As Global.System.Data.DataColumn
        
        Private columnSaldoQtdEstoque As Global.System.Data.DataColumn
        
        Private columnQtdDepositoEstoque As Global.System.Data.DataColumn
        
        Private columnQtdCompraEstoque As Global.System.Data.DataColumn
        
        Private columnSaldoQtdTotalEstoque As Global.System.Data.DataColumn
        
        Private columnSaldoQtdFiscalEstoque As Global.System.Data.DataColumn
        
        Private columnPrCustoEstoque As Global.System.Data.DataColumn
        
        Private columnPrCustoAtacadoEstoque As Global.System.Data.DataColumn
        
        Private columnPrCustoMedioEstoque As Global.System.Data.DataColumn
        
        Private columnPrCustoMedioAtacadoEstoque As Global.System.Data.DataColumn
        
        Private columnPercMargem1Estoque As Global.System.Data.DataColumn
        
        Private columnPercMargem2Estoque As Global.System.Data.DataColumn
        
        Private columnPercMargem3Estoque As Global.System.Data.DataColumn
        
        Private columnPercMargem4Estoque As Global.System.Data.DataColumn
        
        Private columnPrVendaVarejo1Estoque As Global.System.Data.DataColumn
        
        Private columnPrVendaVarejo2Estoque As Global.System.Data.DataColumn
        
        Private columnPrVendaVarejo3Estoque As Global.System.Data.DataColumn
        
        Private columnPrVendaVarejo4Estoque As Global.System.Data.DataColumn
        
        Private columnPercMargem1AtacEstoque As Global.System.Data.DataColumn
        
        Private columnPercMargem2AtacEstoque As Global.System.Data.DataColumn
        
        Private columnPercMargem3AtacEstoque As Global.System.Data.DataColumn
        
        Private columnPercMargem4AtacEstoque As Global.System.Data.DataColumn
        
        Private columnPrVendaAtac1Estoque As Global.System.Data.DataColumn
        
        Private columnPrVendaAtac2Estoque As Global.System.Data.DataColumn
        
        Private columnPrVendaAtac3Estoque As Global.System.Data.DataColumn
        
        Private columnPrVendaAtac4Estoque As Global.System.Data.DataColumn
        
        Private columnPerMargemMedioEstoque As Global.System.Data.DataColumn
        
        Private columnPrVendaMedioEstoque As Global.System.Data.DataColumn
        
        Private columnPrFracaoEmbalagemEstoque As Global.System.Data.DataColumn
        
        Private columnPrTotFracaoEmbalagemEstoque As Global.System.Data.DataColumn
        
        Private columnComisaoPercEstoque As Global.System.Data.DataColumn
        
        Private columnComisaoVlFxEstoque As Global.System.Data.DataColumn
        
        Private columnDescPromocionalEstoque As Global.System.Data.DataColumn
        
        Private columnVasioVsEstoque As Global.System.Data.DataColumn
        
        Private columnCheioVsEstoque As Global.System.Data.DataColumn
        
        Private columnTotalVsEstoque As Global.System.Data.DataColumn
        
        Private columnOrigemTrbEstoque As Global.System.Data.DataColumn
        
        Private columnCFOPSaidaPdEstoque As Global.System.Data.DataColumn
        
        Private columnCFOPEntraPdEstoque As Global.System.Data.DataColumn
        
        Private columnSituacaoTrbEstoque As Global.System.Data.DataColumn
        
        Private columnAliquotaICMSEstoque As Global.System.Data.DataColumn
        
        Private columnPercRedBcICMSEstoque As Global.System.Data.DataColumn
        
        Private columnAliquotaMVAEstoque As Global.System.Data.DataColumn
        
        Private columnNCMSHEstoque As Global.System.Data.DataColumn
        
        Private columnCESTEstoque As Global.System.Data.DataColumn
        
        Private columnOrigemNomeEstoque As Global.System.Data.DataColumn
        
        Private columnCFOPSaidaNomeEstoque As Global.System.Data.DataColumn
        
        Private columnCFOPEntraNomeEstoque As Global.System.Data.DataColumn
        
        Private columnSituacaoTrbNomeEstoque As Global.System.Data.DataColumn
        
        Private columnFixaAliqInternaBitEstoque As Global.System.Data.DataColumn
        
        Private columnFixaOrigemInternaBitEstoque As Global.System.Data.DataColumn
        
        Private columnModBaseCalcICMSEstoque As Global.System.Data.DataColumn
        
        Private columnModBaseCalcICMSSTEstoque As Global.System.Data.DataColumn
        
        Private columnAliqIPiEstoque As Global.System.Data.DataColumn
        
        Private columnCodIPiEstoque As Global.System.Data.DataColumn
        
        Private columnCSTICMSEstoque As Global.System.Data.DataColumn
        
        Private columnTaxaEstoque As Global.System.Data.DataColumn
        
        Private columnSituacaoTrbIPiEstoque As Global.System.Data.DataColumn
        
        Private columnAliquotaIPiPercEstoque As Global.System.Data.DataColumn
        
        Private columnSituacaoTrbPIsEstoque As Global.System.Data.DataColumn
        
        Private columnAliquotaPIsPercEstoque As Global.System.Data.DataColumn
        
        Private columnSituacaoTrbConfinsEstoque As Global.System.Data.DataColumn
        
        Private columnAliquotaConfinPercEstoque As Global.System.Data.DataColumn
        
        Private columnTipoItemEstoque As Global.System.Data.DataColumn
        
        Private columnSituacaoItemEstoque As Global.System.Data.DataColumn
        
        Private columnCodContabilNumEstoque As Global.System.Data.DataColumn
        
        Private columnCodContaNomeEstoque As Global.System.Data.DataColumn
        
        Private columnServicoBitEstoque As Global.System.Data.DataColumn
        
        Private columnInativoBitEstoque As Global.System.Data.DataColumn
        
        Private columnGradProdutosBitEstoque As Global.System.Data.DataColumn
        
        Private columnItemFracionadoBitEstoque As Global.System.Data.DataColumn
        
        Private columnItemEtiquetaBitBalancaEstoque As Global.System.Data.DataColumn
        
        Private columnPrAtualizadoBitEstoque As Global.System.Data.DataColumn
        
        Private columnAgregacaoBitComposicaoEstoque As Global.System.Data.DataColumn
        
        Private columnItemMaisBitCodigoEstoque As Global.System.Data.DataColumn
        
        Private columnConvenioBitEstoque As Global.System.Data.DataColumn
        
        Private columnPrMonitorBitEstoque As Global.System.Data.DataColumn
        
        Private columnGenericoBitEstoque As Global.System.Data.DataColumn
        
        Private columnObsEstoque As Global.System.Data.DataColumn
        
        Private columnSimplesInfoCusto As Global.System.Data.DataColumn
        
        Private columnPresumidoInfoCusto As Global.System.Data.DataColumn
        
        Private columnLucroRealInfoCusto As Global.System.Data.DataColumn
        
        Private columnPrecoCompraInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorIPIInfoCusto As Global.System.Data.DataColumn
        
        Private columnIpiPercCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnRetencaoCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnFretePercCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnFreteValorCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnICMSPercCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorICMSCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnReducaoPercCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorReducaoCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnPISPercCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorPISCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnConfinsPercCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorConfinsInfoCusto As Global.System.Data.DataColumn
        
        Private columnNCMCompInfoCusto As Global.System.Data.DataColumn
        
        Private columnICMSPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorICMSVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnReducaoPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorReducaoVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnSimplesPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorSimplesVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnPISPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorPISVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnConfinsPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorConfinsVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnIRPJPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorIRPJVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnContSocialPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorContSocialVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnDFixasPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorDFixasVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnComissaoPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorComissaoVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnDescMaxPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnValorDescMaxVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnMargemPercVendaInfoCusto As Global.System.Data.DataColumn
        
        Private columnLocalizacaoEstoque As Global.System.Data.DataColumn
        
        Private columnLocacaoEstoque As Global.System.Data.DataColumn
        
        Private columnvProdutosEstoque As Global.System.Data.DataColumn
        
        Private columnLaboratorioFarmEstoque As Global.System.Data.DataColumn
        
        Private columnvOutrosEstoque As Global.System.Data.DataColumn
        
        Private columnPercOutrosEstoque As Global.System.Data.DataColumn
        
        Private columnIdEmpresaEstoque As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_ESTOQUERowChanging As TAB_ESTOQUERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_ESTOQUERowChanged As TAB_ESTOQUERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_ESTOQUERowDeleting As TAB_ESTOQUERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_ESTOQUERowDeleted As TAB_ESTOQUERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_ESTOQUE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoBarrasEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoBarrasEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoAtacOrigemEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAtacOrigemEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoBarrasAdicionalEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoBarrasAdicionalEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoCaixaAtacadoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCaixaAtacadoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProdutoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdutoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnidadeEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidadeEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApresentacaoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApresentacaoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNAtacadoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNAtacadoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantidadeAtacadoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantidadeAtacadoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNEmbalagemEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNEmbalagemEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantidadeEmbalagemEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantidadeEmbalagemEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PesoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TamanhoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanhoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CorEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarcaEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcaEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FornecedorEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFornecedorEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrupoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubGrupoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubGrupoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCompPrincAtivoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCompPrincAtivoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClasseEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FotoProdutoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFotoProdutoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataCadastroInfEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCadastroInfEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataUltimaSaidaInfEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataUltimaSaidaInfEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataValidadeInfEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataValidadeInfEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantidadeCompraInfEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantidadeCompraInfEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MediaSaidaDiaInfEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMediaSaidaDiaInfEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecoCompraInfEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecoCompraInfEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataAlteracaoInfEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataAlteracaoInfEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UltimoUsuarioInfEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimoUsuarioInfEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdMinimaEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdMinimaEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoQtdEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoQtdEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdDepositoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdDepositoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdCompraEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdCompraEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoQtdTotalEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoQtdTotalEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoQtdFiscalEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoQtdFiscalEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrCustoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrCustoAtacadoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustoAtacadoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrCustoMedioEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustoMedioEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrCustoMedioAtacadoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustoMedioAtacadoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercMargem1EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercMargem1Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercMargem2EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercMargem2Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercMargem3EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercMargem3Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercMargem4EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercMargem4Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrVendaVarejo1EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrVendaVarejo1Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrVendaVarejo2EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrVendaVarejo2Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrVendaVarejo3EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrVendaVarejo3Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrVendaVarejo4EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrVendaVarejo4Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercMargem1AtacEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercMargem1AtacEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercMargem2AtacEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercMargem2AtacEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercMargem3AtacEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercMargem3AtacEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercMargem4AtacEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercMargem4AtacEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrVendaAtac1EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrVendaAtac1Estoque
            End Get
        End Property
        
    End Class
    
End Class
