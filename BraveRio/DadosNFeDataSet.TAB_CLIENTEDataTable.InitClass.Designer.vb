Option Strict Off
Option Explicit On

Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_CLIENTEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_CLIENTERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleCliente = New Global.System.Data.DataColumn("ControleCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleCliente)
            Me.columnCodigoCliente = New Global.System.Data.DataColumn("CodigoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCliente)
            Me.columnEnderecoCliente = New Global.System.Data.DataColumn("EnderecoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnderecoCliente)
            Me.columnBairroCliente = New Global.System.Data.DataColumn("BairroCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairroCliente)
            Me.columnCidadeCliente = New Global.System.Data.DataColumn("CidadeCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidadeCliente)
            Me.columnEstadoCliente = New Global.System.Data.DataColumn("EstadoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoCliente)
            Me.columnCepCliente = New Global.System.Data.DataColumn("CepCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCepCliente)
            Me.columnTelefoneCliente = New Global.System.Data.DataColumn("TelefoneCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefoneCliente)
            Me.columnRefBanCliente = New Global.System.Data.DataColumn("RefBanCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefBanCliente)
            Me.columnDataCadastroCliente = New Global.System.Data.DataColumn("DataCadastroCliente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCadastroCliente)
            Me.columnTipoCliente = New Global.System.Data.DataColumn("TipoCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCliente)
            Me.columnVendedorCliente = New Global.System.Data.DataColumn("VendedorCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorCliente)
            Me.columnObsCliente = New Global.System.Data.DataColumn("ObsCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsCliente)
            Me.columneMailCliente = New Global.System.Data.DataColumn("eMailCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailCliente)
            Me.columnNumCartaoCliente = New Global.System.Data.DataColumn("NumCartaoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCartaoCliente)
            Me.columnValidadeCliente = New Global.System.Data.DataColumn("ValidadeCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidadeCliente)
            Me.columnCGCCliente = New Global.System.Data.DataColumn("CGCCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGCCliente)
            Me.columnLimiteCredCliente = New Global.System.Data.DataColumn("LimiteCredCliente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimiteCredCliente)
            Me.columnContatoCliente = New Global.System.Data.DataColumn("ContatoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoCliente)
            Me.columnInscricaoEstadCliente = New Global.System.Data.DataColumn("InscricaoEstadCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInscricaoEstadCliente)
            Me.columnAtividadeCliente = New Global.System.Data.DataColumn("AtividadeCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAtividadeCliente)
            Me.columnFaxCliente = New Global.System.Data.DataColumn("FaxCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxCliente)
            Me.columnFisicaCliente = New Global.System.Data.DataColumn("FisicaCliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFisicaCliente)
            Me.columnJuridicaCliente = New Global.System.Data.DataColumn("JuridicaCliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuridicaCliente)
            Me.columnIdentidadeCliente = New Global.System.Data.DataColumn("IdentidadeCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentidadeCliente)
            Me.columnCpfCliente = New Global.System.Data.DataColumn("CpfCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpfCliente)
            Me.columnNascimentoCliente = New Global.System.Data.DataColumn("NascimentoCliente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNascimentoCliente)
            Me.columnFiliacaoCliente = New Global.System.Data.DataColumn("FiliacaoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiliacaoCliente)
            Me.columnProfissaoCliente = New Global.System.Data.DataColumn("ProfissaoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfissaoCliente)
            Me.columnFantasiaApelidoCliente = New Global.System.Data.DataColumn("FantasiaApelidoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFantasiaApelidoCliente)
            Me.columnUlTvendaCliente = New Global.System.Data.DataColumn("UlTvendaCliente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlTvendaCliente)
            Me.columnInativoCliente = New Global.System.Data.DataColumn("InativoCliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInativoCliente)
            Me.columnRdMensalCliente = New Global.System.Data.DataColumn("RdMensalCliente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRdMensalCliente)
            Me.columnEmpresaCliente = New Global.System.Data.DataColumn("EmpresaCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpresaCliente)
            Me.columnDataCobrancaCliente = New Global.System.Data.DataColumn("DataCobrancaCliente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCobrancaCliente)
            Me.columnComplementoCliente = New Global.System.Data.DataColumn("ComplementoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplementoCliente)
            Me.columnCodRegimeTribCliente = New Global.System.Data.DataColumn("CodRegimeTribCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodRegimeTribCliente)
            Me.columnRegimeTributarioCliente = New Global.System.Data.DataColumn("RegimeTributarioCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimeTributarioCliente)
            Me.columnCelularCliente = New Global.System.Data.DataColumn("CelularCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelularCliente)
            Me.columnCodMunicipioCliente = New Global.System.Data.DataColumn("CodMunicipioCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodMunicipioCliente)
            Me.columnNumeroCliente = New Global.System.Data.DataColumn("NumeroCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroCliente)
            Me.columnTipoPrecoCliente = New Global.System.Data.DataColumn("TipoPrecoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrecoCliente)
            Me.columnCodPaisCliente = New Global.System.Data.DataColumn("CodPaisCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPaisCliente)
            Me.columnMatriculaConvenioCliente = New Global.System.Data.DataColumn("MatriculaConvenioCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatriculaConvenioCliente)
            Me.columnTipoDocCliente = New Global.System.Data.DataColumn("TipoDocCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocCliente)
            Me.columnDataUltFaturaCliente = New Global.System.Data.DataColumn("DataUltFaturaCliente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataUltFaturaCliente)
            Me.columnLimiteCliente = New Global.System.Data.DataColumn("LimiteCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimiteCliente)
            Me.columnSaldoLimite = New Global.System.Data.DataColumn("SaldoLimite", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoLimite)
            Me.columnReceberCliente = New Global.System.Data.DataColumn("ReceberCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceberCliente)
            Me.columnRecebidasCliente = New Global.System.Data.DataColumn("RecebidasCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecebidasCliente)
            Me.columnVencidasCliente = New Global.System.Data.DataColumn("VencidasCliente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVencidasCliente)
            Me.columnUltimaVendaCliente = New Global.System.Data.DataColumn("UltimaVendaCliente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimaVendaCliente)
            Me.columnDiaPagamentoCliente = New Global.System.Data.DataColumn("DiaPagamentoCliente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaPagamentoCliente)
            Me.columnTipoPrazoCliente = New Global.System.Data.DataColumn("TipoPrazoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrazoCliente)
            Me.columnCaixaCliente = New Global.System.Data.DataColumn("CaixaCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixaCliente)
            Me.columnUsuarioCliente = New Global.System.Data.DataColumn("UsuarioCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioCliente)
            Me.columnDividaCliente = New Global.System.Data.DataColumn("DividaCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDividaCliente)
            Me.columnJurosCliente = New Global.System.Data.DataColumn("JurosCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJurosCliente)
            Me.columnApagarCliente = New Global.System.Data.DataColumn("ApagarCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApagarCliente)
            Me.columnRecebimentoEmCliente = New Global.System.Data.DataColumn("RecebimentoEmCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecebimentoEmCliente)
            Me.columnEmitirReciboCliente = New Global.System.Data.DataColumn("EmitirReciboCliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitirReciboCliente)
            Me.columnBancoCliente = New Global.System.Data.DataColumn("BancoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoCliente)
            Me.columnAgenciaCliente = New Global.System.Data.DataColumn("AgenciaCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenciaCliente)
            Me.columnContaCliente = New Global.System.Data.DataColumn("ContaCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContaCliente)
            Me.columnnChequeCliente = New Global.System.Data.DataColumn("nChequeCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnChequeCliente)
            Me.columnEmitenteCliente = New Global.System.Data.DataColumn("EmitenteCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitenteCliente)
            Me.columnDepositoCliente = New Global.System.Data.DataColumn("DepositoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositoCliente)
            Me.columnDevolucao1Cliente = New Global.System.Data.DataColumn("Devolucao1Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevolucao1Cliente)
            Me.columnDevolucao2Cliente = New Global.System.Data.DataColumn("Devolucao2Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevolucao2Cliente)
            Me.columnRepresentacaoCliente = New Global.System.Data.DataColumn("RepresentacaoCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentacaoCliente)
            Me.columnImagemCliente = New Global.System.Data.DataColumn("ImagemCliente", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagemCliente)
            Me.columnLiberadoCliente = New Global.System.Data.DataColumn("LiberadoCliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiberadoCliente)
            Me.columnBloqueadoPorAtrazoCliente = New Global.System.Data.DataColumn("BloqueadoPorAtrazoCliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueadoPorAtrazoCliente)
            Me.columnBloqueadoPorAnalizeDeCreditoCliente = New Global.System.Data.DataColumn("BloqueadoPorAnalizeDeCreditoCliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueadoPorAnalizeDeCreditoCliente)
            Me.columnBloqueadoPorCriterioDaGerenciaCliente = New Global.System.Data.DataColumn("BloqueadoPorCriterioDaGerenciaCliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueadoPorCriterioDaGerenciaCliente)
            Me.columnDiasPagMensalCliente = New Global.System.Data.DataColumn("DiasPagMensalCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasPagMensalCliente)
            Me.columnDiasPagVencimentoCliente = New Global.System.Data.DataColumn("DiasPagVencimentoCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasPagVencimentoCliente)
            Me.columnCaminhoDaImagemCliente = New Global.System.Data.DataColumn("CaminhoDaImagemCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaminhoDaImagemCliente)
            Me.columnConjugueSocioCliente = New Global.System.Data.DataColumn("ConjugueSocioCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConjugueSocioCliente)
            Me.columnPedidoVendaCliente = New Global.System.Data.DataColumn("PedidoVendaCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoVendaCliente)
            Me.columnContratoFichaCliente = New Global.System.Data.DataColumn("ContratoFichaCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContratoFichaCliente)
            Me.columnValorVencidoCliente = New Global.System.Data.DataColumn("ValorVencidoCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorVencidoCliente)
            Me.columnMarcCliente = New Global.System.Data.DataColumn("MarcCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcCliente)
            Me.columnIdEmpresaCliente = New Global.System.Data.DataColumn("IdEmpresaCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEmpresaCliente)
            Me.columnNomeCliente = New Global.System.Data.DataColumn("NomeCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeCliente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleCliente}, true))
            Me.columnControleCliente.AutoIncrement = true
            Me.columnControleCliente.AutoIncrementSeed = -1
            Me.columnControleCliente.AutoIncrementStep = -1
            Me.columnControleCliente.AllowDBNull = false
            Me.columnControleCliente.ReadOnly = true
            Me.columnControleCliente.Unique = true
            Me.columnCodigoCliente.MaxLength = 8
            Me.columnEnderecoCliente.MaxLength = 60
            Me.columnBairroCliente.MaxLength = 20
            Me.columnCidadeCliente.MaxLength = 30
            Me.columnEstadoCliente.MaxLength = 2
            Me.columnCepCliente.MaxLength = 9
            Me.columnTelefoneCliente.MaxLength = 30
            Me.columnRefBanCliente.MaxLength = 30
            Me.columnVendedorCliente.MaxLength = 50
            Me.columnObsCliente.MaxLength = 2147483647
            Me.columneMailCliente.MaxLength = 40
            Me.columnNumCartaoCliente.MaxLength = 17
            Me.columnValidadeCliente.MaxLength = 7
            Me.columnCGCCliente.MaxLength = 18
            Me.columnContatoCliente.MaxLength = 40
            Me.columnInscricaoEstadCliente.MaxLength = 20
            Me.columnAtividadeCliente.MaxLength = 40
            Me.columnFaxCliente.MaxLength = 20
            Me.columnIdentidadeCliente.MaxLength = 20
            Me.columnCpfCliente.MaxLength = 14
            Me.columnFiliacaoCliente.MaxLength = 60
            Me.columnProfissaoCliente.MaxLength = 30
            Me.columnFantasiaApelidoCliente.MaxLength = 60
            Me.columnEmpresaCliente.MaxLength = 15
            Me.columnComplementoCliente.MaxLength = 80
            Me.columnRegimeTributarioCliente.MaxLength = 15
            Me.columnCelularCliente.MaxLength = 30
            Me.columnNumeroCliente.MaxLength = 10
            Me.columnTipoPrecoCliente.MaxLength = 50
            Me.columnMatriculaConvenioCliente.MaxLength = 15
            Me.columnTipoDocCliente.MaxLength = 50
            Me.columnTipoPrazoCliente.MaxLength = 50
            Me.columnCaixaCliente.MaxLength = 50
            Me.columnUsuarioCliente.MaxLength = 50
            Me.columnRecebimentoEmCliente.MaxLength = 50
            Me.columnBancoCliente.MaxLength = 50
            Me.columnAgenciaCliente.MaxLength = 50
            Me.columnContaCliente.MaxLength = 50
            Me.columnnChequeCliente.MaxLength = 50
            Me.columnEmitenteCliente.MaxLength = 50
            Me.columnDepositoCliente.MaxLength = 50
            Me.columnDevolucao1Cliente.MaxLength = 50
            Me.columnDevolucao2Cliente.MaxLength = 50
            Me.columnRepresentacaoCliente.MaxLength = 50
            Me.columnCaminhoDaImagemCliente.MaxLength = 200
            Me.columnConjugueSocioCliente.MaxLength = 300
            Me.columnContratoFichaCliente.MaxLength = 50
            Me.columnMarcCliente.MaxLength = 3
            Me.columnNomeCliente.MaxLength = 800
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_CLIENTERow() As TAB_CLIENTERow
            Return CType(Me.NewRow,TAB_CLIENTERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_CLIENTERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_CLIENTERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAB_CLIENTERowChangedEvent) Is Nothing) Then
                RaiseEvent TAB_CLIENTERowChanged(Me, New TAB_CLIENTERowChangeEvent(CType(e.Row,TAB_CLIENTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAB_CLIENTERowChangingEvent) Is Nothing) Then
                RaiseEvent TAB_CLIENTERowChanging(Me, New TAB_CLIENTERowChangeEvent(CType(e.Row,TAB_CLIENTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAB_CLIENTERowDeletedEvent) Is Nothing) Then
                RaiseEvent TAB_CLIENTERowDeleted(Me, New TAB_CLIENTERowChangeEvent(CType(e.Row,TAB_CLIENTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAB_CLIENTERowDeletingEvent) Is Nothing) Then
                RaiseEvent TAB_CLIENTERowDeleting(Me, New TAB_CLIENTERowChangeEvent(CType(e.Row,TAB_CLIENTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_CLIENTERow(ByVal row As TAB_CLIENTERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DadosNFeDataSet = New DadosNFeDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TAB_CLIENTEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
