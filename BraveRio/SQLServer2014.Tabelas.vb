Imports System.Data.SqlClient
Imports System.IO

Partial Public Class SQLServer2014

    ' The 22 tables of DadosNFeDataSet: the table name, then each field with its T-SQL type as the
    ' DataSet and its table adapters have it (identity keys read back through SCOPE_IDENTITY();
    ' CST_NFe and CFOP_NFe get their keys from the program).
    Private Shared ReadOnly Tabelas As String()() = {
        New String() {"Emitente_NFe", "[ControleEmitente] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[CnpjEmitente] varchar(18) NULL", _
            "[NomeEmitente] varchar(120) NULL", "[FantasiaEmitente] varchar(120) NULL", "[LogradouroEmitente] varchar(100) NULL", _
            "[NumeroEmitente] varchar(10) NULL", "[ComplEmitente] varchar(100) NULL", "[BairroEmitente] varchar(80) NULL", _
            "[CodMunEmitente] varchar(20) NULL", "[MunicipioEmitente] varchar(50) NULL", "[UFEmitente] varchar(2) NULL", _
            "[CepEmitente] varchar(15) NULL", "[CodPaisEmitente] varchar(8) NULL", "[NomePaisEmitente] varchar(20) NULL", _
            "[Fone1Emitente] varchar(12) NULL", "[Fone2Emitente] varchar(12) NULL", "[IEEmitente] varchar(10) NULL", "[IMEmitente] varchar(10) NULL", _
            "[CNAEEmitente] varchar(10) NULL", "[RegimeContabilCRTEmitente] varchar(80) NULL", "[ResponsEmitente] varchar(80) NULL", _
            "[EmailEmitente] varchar(200) NULL", "[IdCertEmitente] varchar(500) NULL", "[LogoEmitente] image NULL", "[GeraTributoEmitente] bit NULL"},
        New String() {"Cabecalho_NFe", "[ControleNFeCab] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[InfNFeVersaoNFeCab] varchar(10) NULL", _
            "[IdNFeCab] varchar(47) NULL", "[CodUfNFeCab] varchar(2) NULL", "[CodNfNFeCab] varchar(50) NULL", "[NatOperacNFeCab] varchar(500) NULL", _
            "[IndicadorPagNFeCab] varchar(50) NULL", "[ModNFeCab] varchar(2) NULL", "[NumeroNFeCab] int NULL", "[DhEmissaoNFeCab] datetime NULL", _
            "[DhSaidaEntNFeCab] datetime NULL", "[TpNFNfeCab] varchar(15) NULL", "[IdDestNFeCab] varchar(20) NULL", _
            "[CodMunFGNFeCab] varchar(20) NULL", "[TipoImpressNFeCab] varchar(50) NULL", "[TipoEmissaoNFeCab] varchar(50) NULL", _
            "[CDVerificadorNFeCab] int NULL", "[TipoAmbienteNFeCab] varchar(30) NULL", "[FinalidadeNFeCab] varchar(60) NULL", _
            "[IndConsFinalNFeCab] varchar(10) NULL", "[IndPresencaNFeCab] varchar(60) NULL", "[ProcEmissaoNFeCab] varchar(50) NULL", _
            "[VersaoProcNFeCab] varchar(50) NULL", "[ReferenciaNFeCab] varchar(44) NULL", "[CNPJDestNFeCab] varchar(18) NULL", _
            "[NomeDestNFeCab] varchar(500) NULL", "[LogradouroDestNFeCab] varchar(100) NULL", "[NumeroDestNFeCab] varchar(10) NULL", _
            "[ComplementoDestNFeCab] varchar(100) NULL", "[BairroDestNFeCab] varchar(50) NULL", "[CodMunDestNFeCab] varchar(20) NULL", _
            "[MunicipioDestNFeCab] varchar(50) NULL", "[UFDestNFeCab] varchar(2) NULL", "[CepDestNFeCab] varchar(15) NULL", _
            "[CodPaisDestNFeCab] varchar(8) NULL", "[NomePaisDestNFeCab] varchar(50) NULL", "[FoneDestNFeCab] varchar(12) NULL", _
            "[IndInscEstadualDestNFeCab] varchar(150) NULL", "[InscricaoEstadualSufDestNFeCab] varchar(10) NULL", _
            "[EmailDestNFeCab] varchar(160) NULL", "[vBaseCalcNFeCab] money NULL", "[vICMSNFeCab] money NULL", "[vICMSDesonNFeCab] money NULL", _
            "[vBCSTNFeCab] money NULL", "[vSubsTribNFeCab] money NULL", "[vProdutosNFeCab] money NULL", "[vFreteNFeCab] money NULL", _
            "[vSeguroNFeCab] money NULL", "[vDescontoNFeCab] money NULL", "[vIINFeCab] money NULL", "[vIPINFeCab] money NULL", _
            "[vPISNFeCab] money NULL", "[vConfinsNFeCab] money NULL", "[vOutroNFeCab] money NULL", "[vNotaFiscalNFeCab] money NULL", _
            "[vTotalTributosNFeCab] money NULL", "[ModFreteTranspNFeCab] varchar(50) NULL", "[CnpjTransportaNFeCab] varchar(18) NULL", _
            "[NomeTransportaNFeCab] varchar(100) NULL", "[EnderecoTransportaNFeCab] varchar(100) NULL", _
            "[MunicipioTransportaNFeCab] varchar(50) NULL", "[UFTransportaNFeCab] varchar(2) NULL", "[PlacaVeicNFeCab] varchar(8) NULL", _
            "[UFVeicNFeCab] varchar(2) NULL", "[RNTCVeicNFeCab] varchar(50) NULL", "[qVolumesVolNFeCab] float NULL", _
            "[EspecieVolNFeCab] varchar(50) NULL", "[MarcaVolNFeCab] varchar(50) NULL", "[nVolumesVolNFeCab] float NULL", _
            "[PesoLiqVolNFeCab] varchar(12) NULL", "[PesoBrutoVolNFeCab] varchar(12) NULL", "[InfComplementarNFeCab] varchar(600) NULL", _
            "[InfAdicionalFiscal] varchar(600) NULL", "[PendenteNFeCab] bit NULL", "[SemRetornoNFeCab] bit NULL", "[AutorizadaNFeCab] bit NULL", _
            "[DenegadaNFeCab] bit NULL", "[RejeitadaNFeCab] bit NULL", "[CanceladaNFeCab] bit NULL", "[InultilizadaNFeCab] bit NULL", _
            "[DataCanceladaNFeCab] datetime NULL", "[ControleEmitNFeCab] int NULL", "[NomeEmitNFeCab] varchar(100) NULL", _
            "[CodBarraChaveAcesso] image NULL", "[InscricaoEstadualCadDest] varchar(30) NULL", "[IdEmpresaCabNFe] int NULL", _
            "[InscEstadualTransportaNFeCab] varchar(50) NULL", "[SerieNFeCab] varchar(4) NULL"},
        New String() {"Itens_NFe", "[ControleItensNFe] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[ControleNFeCabItensNFe] int NULL", _
            "[NumeroNFeCabItensNFe] int NULL", "[nItemNFe] int NULL", "[cProdutoItensNFe] varchar(200) NULL", "[cEANItensNFe] varchar(14) NULL", _
            "[NomeProdutoItensNFe] varchar(120) NULL", "[NCMItensNFe] varchar(9) NULL", "[CESTItensNFe] varchar(9) NULL", _
            "[NveOpcItensNFe] varchar(300) NULL", "[EXTIPEItensNFe] varchar(3) NULL", "[CFOPItensNFe] int NULL", _
            "[uComercializacaoItensNFe] varchar(6) NULL", "[qComercializacaoItensNFe] money NULL", "[vUnComercializacaoItensNFe] money NULL", _
            "[vProdutosItensNFe] money NULL", "[cEANTributacaoItensNFe] varchar(14) NULL", "[uTributacaoItensNFe] varchar(6) NULL", _
            "[qTributacaoItensNFe] money NULL", "[vUnTributacaoItensNFe] money NULL", "[vFreteItensNFe] money NULL", "[vSeguroItensNFe] money NULL", _
            "[vDescontoItensNFe] money NULL", "[vOutrosItensNFe] money NULL", "[vTotalTribItensNFe] money NULL", "[IndicadorTotal] int NULL", _
            "[DadosImportacaoItensNFe] varchar(200) NULL", "[DetExportacaoOpcItensNFe] varchar(100) NULL", _
            "[DetEspecificoItensNFe] varchar(200) NULL", "[xPedidoItensNFe] varchar(15) NULL", "[nItemPedidoItensNFe] varchar(6) NULL", _
            "[nFCIOpcItensNFe] varchar(36) NULL", "[VeiculoProdItensNFe] varchar(50) NULL", "[MedicamentoItensNFe] varchar(50) NULL", _
            "[ArmamentosItensNFe] varchar(50) NULL", "[CombustiveisItensNFe] varchar(50) NULL", "[nRECOPI] varchar(50) NULL", _
            "[OrigemImpItensNFe] varchar(5) NULL", "[CSTImpItensNFe] varchar(3) NULL", "[ModBaseCalcImpItensNFe] int NULL", _
            "[pRedBCImpItensNFe] float NULL", "[vBaseCalcImpItensNFe] money NULL", "[pICMSImpItensNFe] float NULL", "[vICMSImpItensNFe] money NULL", _
            "[ModBaseCalcSTImpItensNFe] int NULL", "[pMVASTImpItensNFe] float NULL", "[pRedBCSTImpItensNFe] float NULL", _
            "[vBaseCalcSTImpItensNFe] money NULL", "[pICMSSTImpItensNFe] float NULL", "[vICMSSTImpItensNFe] money NULL", _
            "[vBaseCalcSTRetImpItensNFe] money NULL", "[vICMSRetImpItensNFe] money NULL", "[vBCSTDestImpItensNFe] money NULL", _
            "[vICMSSTDestImpItensNFe] money NULL", "[MotDestICMSImpItensNFe] int NULL", "[pBCOpImpItensNFe] float NULL", _
            "[UFSTImpItensNFe] varchar(3) NULL", "[pCredSNImpItensNFe] float NULL", "[vCredICMSSNImpItensNFe] money NULL", _
            "[vICMSDesonImpItensNFe] money NULL", "[vICMSOpImpItensNFe] money NULL", "[pDifImpItensNFe] float NULL", _
            "[vICMSDIFImpItensNFe] money NULL", "[clEnqImpItensNFe] varchar(20) NULL", "[CNPJProdImpItensNFe] varchar(18) NULL", _
            "[cSeloImpItensNFe] varchar(50) NULL", "[cEnqImpItensNFe] float NULL", "[CSTIPIImpItensNFe] varchar(4) NULL", _
            "[vBaseCalcIPIImpItensNFe] money NULL", "[pIPIImpItensNFe] float NULL", "[vIPIImpItensNFe] money NULL", "[qUnidImpItensNFe] float NULL", _
            "[vUnidImpItensNFe] money NULL", "[vBaseCalcIInfoImpItensNFe] money NULL", "[vDespAduImpItensNFe] money NULL", _
            "[vIInfoImpItensNFe] money NULL", "[vIOFImpItensNFe] money NULL", "[CSTPISImpItensNFe] varchar(4) NULL", _
            "[vBaseCalcPISImpItensNFe] money NULL", "[pPISImpItensNFe] float NULL", "[vPISImpItensNFe] money NULL", _
            "[qBaseCalcProdPISImpItensNFe] float NULL", "[vAliqProdPISImpItensNFe] money NULL", "[vBaseCalcPISSTImpItensNFe] money NULL", _
            "[pPISSTImpItensNFe] float NULL", "[vPISSTImpItensNFe] money NULL", "[qBaseCalcProdPISSTImpItensNFe] float NULL", _
            "[vAliqProdPISSTImpItensNFe] money NULL", "[CSTCofinsImpItensNFe] varchar(4) NULL", "[vBaseCalcCofinsImpItensNFe] money NULL", _
            "[pCofinsImpItensNFe] float NULL", "[vCofinsImpItensNFe] money NULL", "[qBaseCalcProdCofinsImpItensNFe] float NULL", _
            "[vAliqProdCofinsImpItensNFe] money NULL", "[vBaseCalcCofinsSTImpItensNFe] money NULL", "[pCofinsSTImpItensNFe] float NULL", _
            "[vCofinsSTImpItensNFe] money NULL", "[qBaseCalcCofinsSTImpItensNFe] float NULL", "[vAliqProdCofinsSTImpItensNFe] money NULL", _
            "[vBaseCalcISSQNImpItensNFe] money NULL", "[vAliqSSQNImpItensNFe] money NULL", "[cMunFGSSQNImpItensNFe] varchar(20) NULL", _
            "[cLisServSSQNImpItensNFe] int NULL", "[cSitTribSSQNImpItensNFe] varchar(4) NULL", "[InfoAdicionalProdItensNFe] varchar(500) NULL", _
            "[IdEmpresaItensNFe] int NULL"},
        New String() {"Fatura_NFe", "[ControleFat] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[ControleNFeCabFat] int NULL", "[nFaturaFat] int NULL", _
            "[vOrigemFat] money NULL", "[vDescFat] money NULL", "[vLiquidoFat] money NULL"},
        New String() {"Duplicatas_NFe", "[ControleDup] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[ControleNFeCabDup] int NULL", _
            "[ControleFatDup] int NULL", "[nDuplicataDup] varchar(50) NULL", "[dVencimentoDup] datetime NULL", "[vDuplicataDup] money NULL"},
        New String() {"StatusInfoProt_NFe", "[ControleInfoProt] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[ControleNFeCabInfoProt] int NULL", _
            "[VersaoAplicacaoInfoProt] varchar(50) NULL", "[ChaveNFeInfoProt] varchar(44) NULL", "[DhRecbtoInfoProt] datetime NULL", _
            "[nProtocoloInfoProt] varchar(20) NULL", "[DigValidadorInfoProt] varchar(70) NULL", "[cStatusInfoProt] int NULL", _
            "[MotivoInfoProt] varchar(max) NULL"},
        New String() {"CCe_NFe", "[ControleCCe] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[ControleNFeCabCCe] int NULL", "[SeqEventoCCe] int NULL", _
            "[ChaveNFeCCe] varchar(44) NULL", "[CNPJEmpresaCCe] varchar(18) NULL", "[TextoCorrecao] varchar(500) NULL", "[cStatusCCe] int NULL", _
            "[MotivoStatusCCe] varchar(500) NULL", "[TipoEventoCCe] varchar(50) NULL", "[EventoCCe] varchar(50) NULL", "[DhRecbtoCCe] datetime NULL", _
            "[ProtocoloCCe] varchar(20) NULL"},
        New String() {"Inultilzacao_NFe", "[ControleInult] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[ControleNFeCabInult] int NULL", _
            "[CnpjEmpresaInult] varchar(18) NULL", "[ModNFeInult] int NULL", "[AnoInult] varchar(2) NULL", "[SerieInult] int NULL", _
            "[NumInicialInult] int NULL", "[NumFinalInult] int NULL", "[MotivoInult] varchar(500) NULL"},
        New String() {"CST_NFe", "[CST] int NOT NULL", "[Descricao] varchar(255) NULL", "[ModBC] bit NULL", "[PRedBC] bit NULL", "[VBC] bit NULL", _
            "[PICMS] bit NULL", "[VICMS] bit NULL", "[ModBCST] bit NULL", "[PRedBCST] bit NULL", "[VBCST] bit NULL", "[PICMSST] bit NULL", _
            "[VICMSST] bit NULL", "[PMVA] bit NULL", "[CFOP] int NULL", "[CFOPEnt] int NULL", "[CodRegime] int NULL", _
            "[InfAdicional] varchar(500) NULL", "[ControleMCCST] int NOT NULL PRIMARY KEY"},
        New String() {"CFOP_NFe", "[CodCFOP] int NOT NULL", "[DescricaoCFOP] varchar(255) NULL", "[ControleCFOP] int NOT NULL PRIMARY KEY"},
        New String() {"CadastroItens_NFe", "[ControleCadItensNFe] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[cProdutoCadItensNFe] varchar(14) NULL", _
            "[cEANCadItensNFe] varchar(14) NULL", "[NomeProdutoCadItensNFe] varchar(120) NULL", "[NCMCadItensNFe] varchar(8) NULL", _
            "[NveOpcCadItensNFe] varchar(300) NULL", "[EXTIPECadItensNFe] varchar(3) NULL", "[CFOPCadItensNFe] int NULL", _
            "[uComercializacaoCadItensNFe] varchar(6) NULL", "[qComercializacaoCadItensNFe] varchar(15) NULL", _
            "[vUnComercializacaoCadItensNFe] money NULL", "[cEANTributacaoCadItensNFe] varchar(14) NULL", "[uTributacaoCadItensNFe] varchar(6) NULL", _
            "[qTributacaoCadItensNFe] varchar(15) NULL", "[vUnTributacaoCadItensNFe] money NULL", "[OrigemImpCadItensNFe] varchar(5) NULL", _
            "[CSTImpCadItensNFe] varchar(3) NULL", "[CSOSNImpCadItensNFe] varchar(4) NULL", "[ModBaseCalcImpCadItensNFe] int NULL", _
            "[pRedBCImpCadItensNFe] float NULL", "[vBaseCalcImpCadItensNFe] money NULL", "[pICMSImpCadItensNFe] float NULL", _
            "[vICMSImpCadItensNFe] money NULL", "[ModBaseCalcSTImpCadItensNFe] int NULL", "[pMVASTImpCadItensNFe] float NULL", _
            "[pRedBCSTImpCadItensNFe] float NULL", "[vBaseCalcSTImpCadItensNFe] money NULL", "[pICMSSTImpCadItensNFe] float NULL", _
            "[vICMSSTImpCadItensNFe] money NULL", "[vBaseCalcSTRetImpCadItensNFe] money NULL", "[vICMSRetImpCadItensNFe] money NULL", _
            "[vBCSTDestImpCadItensNFe] money NULL", "[vICMSSTDestImpCadItensNFe] money NULL", "[MotDestICMSImpCadItensNFe] int NULL", _
            "[pBCOpImpCadItensNFe] float NULL", "[UFSTImpCadItensNFe] varchar(3) NULL", "[pCredSNImpCadItensNFe] float NULL", _
            "[vCredICMSSNImpCadItensNFe] money NULL", "[vICMSDesonImpCadItensNFe] money NULL", "[vICMSOpImpCadItensNFe] money NULL", _
            "[pDifImpCadItensNFe] float NULL", "[vICMSDIFImpCadItensNFe] money NULL", "[clEnqImpCadItensNFe] varchar(20) NULL", _
            "[CNPJProdImpCadItensNFe] varchar(18) NULL", "[cSeloImpCadItensNFe] varchar(50) NULL", "[cEnqImpCadItensNFe] float NULL", _
            "[CSTIPIImpCadItensNFe] varchar(4) NULL", "[vBaseCalcIPIImpCadItensNFe] money NULL", "[pIPIImpCadItensNFe] float NULL", _
            "[vIPIImpCadItensNFe] money NULL", "[qUnidImpCadItensNFe] float NULL", "[vUnidImpCadItensNFe] money NULL", _
            "[vBaseCalcIInfoImpCadItensNFe] money NULL", "[vDespAduImpCadItensNFe] money NULL", "[vIInfoImpCadItensNFe] money NULL", _
            "[vIOFImpCadItensNFe] money NULL", "[CSTPISImpCadItensNFe] varchar(4) NULL", "[vBaseCalcPISImpCadItensNFe] money NULL", _
            "[pPISImpCadItensNFe] float NULL", "[vPISImpCadItensNFe] money NULL", "[qBaseCalcProdPISImpCadItensNFe] float NULL", _
            "[vAliqProdPISImpCadItensNFe] money NULL", "[vBaseCalcPISSTImpCadItensNFe] money NULL", "[pPISSTImpCadItensNFe] float NULL", _
            "[vPISSTImpCadItensNFe] money NULL", "[qBaseCalcProdPISSTImpCadItensNFe] float NULL", "[vAliqProdPISSTImpCadItensNFe] money NULL", _
            "[CSTCofinsImpCadItensNFe] varchar(4) NULL", "[vBaseCalcCofinsImpCadItensNFe] money NULL", "[pCofinsImpCadItensNFe] float NULL", _
            "[vCofinsImpCadItensNFe] money NULL", "[qBaseCalcProdCofinsImpCadItensNFe] float NULL", "[vAliqProdCofinsImpCadItensNFe] money NULL", _
            "[vBaseCalcCofinsSTImpCadItensNFe] money NULL", "[pCofinsSTImpCadItensNFe] float NULL", "[vCofinsSTImpCadItensNFe] money NULL", _
            "[qBaseCalcCofinsSTImpCadItensNFe] float NULL", "[vAliqProdCofinsSTImpCadItensNFe] money NULL", _
            "[vBaseCalcISSQNImpCadItensNFe] money NULL", "[vAliqSSQNImpCadItensNFe] money NULL", "[cMunFGSSQNImpCadItensNFe] varchar(20) NULL", _
            "[cLisServSSQNImpCadItensNFe] int NULL", "[cSitTribSSQNImpCadItensNFe] varchar(4) NULL", _
            "[InfoAdicionalProdCadItensNFe] varchar(500) NULL", "[CESTCadItensNFe] varchar(9) NULL"},
        New String() {"Destinatario_NFe", "[ControleCadDest] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[CNPJCadDest] varchar(18) NULL", _
            "[NomeCadDest] varchar(500) NULL", "[LogradouroCadDest] varchar(100) NULL", "[NumeroCadDest] varchar(10) NULL", _
            "[ComplementoCadDest] varchar(100) NULL", "[BairroCadDest] varchar(50) NULL", "[CodMunCadDest] varchar(20) NULL", _
            "[MunicipioCadDest] varchar(50) NULL", "[UFCadDest] varchar(2) NULL", "[CepCadDest] varchar(12) NULL", _
            "[CodPaisCadDest] varchar(6) NULL", "[NomePaisCadDest] varchar(50) NULL", "[FoneCadDest] varchar(12) NULL", _
            "[IndInscricaoEstadualCadDest] varchar(10) NULL", "[InscricaoEstadualCadDest] varchar(10) NULL", _
            "[InscricaoEstadualSFCadDest] varchar(12) NULL", "[IncricaoMunicipalCadDest] varchar(12) NULL", "[EmailCadDest] varchar(200) NULL"},
        New String() {"Transportadora_NFe", "[ControleCadTransp] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[CNPJCadTransp] varchar(18) NULL", _
            "[NomeCadTransp] varchar(200) NULL", "[IECadTransp] varchar(12) NULL", "[EnderecoCadTransp] varchar(100) NULL", _
            "[MunicipioCadTransp] varchar(50) NULL", "[UFCadTransp] varchar(2) NULL", "[PlacaVeicCadTransp] varchar(8) NULL", _
            "[UFVeicCadTransp] varchar(2) NULL", "[RNTCVeicCadTransp] varchar(50) NULL", "[qVolumesVolCadTransp] float NULL", _
            "[EspecieVolCadTransp] varchar(50) NULL", "[MarcaVolCadTransp] varchar(50) NULL", "[nVolumesCadTransp] float NULL", _
            "[PesoLiqCadTransp] varchar(12) NULL", "[PesoBrutoCadTransp] varchar(12) NULL"},
        New String() {"IBPTAX_NFe", "[Codigo] int NULL", "[Ex] int NULL", "[Tipo] int NULL", "[Descricao] varchar(500) NULL", _
            "[NacionalFederal] money NULL", "[ImportadosFederal] money NULL", "[Estadual] money NULL", "[Municipal] money NULL", _
            "[VigenciaInicio] datetime NULL", "[VigenciaFim] datetime NULL", "[Chave] varchar(6) NULL", "[Versao] varchar(6) NULL", _
            "[Fonte] varchar(4) NULL"},
        New String() {"TAB_CLIENTE", "[ControleCliente] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[CodigoCliente] varchar(8) NULL", _
            "[EnderecoCliente] varchar(60) NULL", "[BairroCliente] varchar(20) NULL", "[CidadeCliente] varchar(30) NULL", _
            "[EstadoCliente] varchar(2) NULL", "[CepCliente] varchar(9) NULL", "[TelefoneCliente] varchar(30) NULL", _
            "[RefBanCliente] varchar(30) NULL", "[DataCadastroCliente] datetime NULL", "[TipoCliente] int NULL", _
            "[VendedorCliente] varchar(50) NULL", "[ObsCliente] varchar(max) NULL", "[eMailCliente] varchar(40) NULL", _
            "[NumCartaoCliente] varchar(17) NULL", "[ValidadeCliente] varchar(7) NULL", "[CGCCliente] varchar(18) NULL", _
            "[LimiteCredCliente] float NULL", "[ContatoCliente] varchar(40) NULL", "[InscricaoEstadCliente] varchar(20) NULL", _
            "[AtividadeCliente] varchar(40) NULL", "[FaxCliente] varchar(20) NULL", "[FisicaCliente] bit NULL", "[JuridicaCliente] bit NULL", _
            "[IdentidadeCliente] varchar(20) NULL", "[CpfCliente] varchar(14) NULL", "[NascimentoCliente] datetime NULL", _
            "[FiliacaoCliente] varchar(60) NULL", "[ProfissaoCliente] varchar(30) NULL", "[FantasiaApelidoCliente] varchar(60) NULL", _
            "[UlTvendaCliente] datetime NULL", "[InativoCliente] bit NULL", "[RdMensalCliente] float NULL", "[EmpresaCliente] varchar(15) NULL", _
            "[DataCobrancaCliente] datetime NULL", "[ComplementoCliente] varchar(80) NULL", "[CodRegimeTribCliente] int NULL", _
            "[RegimeTributarioCliente] varchar(15) NULL", "[CelularCliente] varchar(30) NULL", "[CodMunicipioCliente] int NULL", _
            "[NumeroCliente] varchar(10) NULL", "[TipoPrecoCliente] varchar(50) NULL", "[CodPaisCliente] int NULL", _
            "[MatriculaConvenioCliente] varchar(15) NULL", "[TipoDocCliente] varchar(50) NULL", "[DataUltFaturaCliente] datetime NULL", _
            "[LimiteCliente] money NULL", "[SaldoLimite] money NULL", "[ReceberCliente] money NULL", "[RecebidasCliente] money NULL", _
            "[VencidasCliente] datetime NULL", "[UltimaVendaCliente] datetime NULL", "[DiaPagamentoCliente] datetime NULL", _
            "[TipoPrazoCliente] varchar(50) NULL", "[CaixaCliente] varchar(50) NULL", "[UsuarioCliente] varchar(50) NULL", _
            "[DividaCliente] money NULL", "[JurosCliente] money NULL", "[ApagarCliente] money NULL", "[RecebimentoEmCliente] varchar(50) NULL", _
            "[EmitirReciboCliente] bit NULL", "[BancoCliente] varchar(50) NULL", "[AgenciaCliente] varchar(50) NULL", _
            "[ContaCliente] varchar(50) NULL", "[nChequeCliente] varchar(50) NULL", "[EmitenteCliente] varchar(50) NULL", _
            "[DepositoCliente] varchar(50) NULL", "[Devolucao1Cliente] varchar(50) NULL", "[Devolucao2Cliente] varchar(50) NULL", _
            "[RepresentacaoCliente] varchar(50) NULL", "[ImagemCliente] image NULL", "[LiberadoCliente] bit NULL", _
            "[BloqueadoPorAtrazoCliente] bit NULL", "[BloqueadoPorAnalizeDeCreditoCliente] bit NULL", _
            "[BloqueadoPorCriterioDaGerenciaCliente] bit NULL", "[DiasPagMensalCliente] int NULL", "[DiasPagVencimentoCliente] int NULL", _
            "[CaminhoDaImagemCliente] varchar(200) NULL", "[ConjugueSocioCliente] varchar(300) NULL", "[PedidoVendaCliente] int NULL", _
            "[ContratoFichaCliente] varchar(50) NULL", "[ValorVencidoCliente] money NULL", "[MarcCliente] varchar(3) NULL", _
            "[IdEmpresaCliente] int NULL", "[NomeCliente] varchar(800) NULL"},
        New String() {"TAB_ESTOQUE", "[ControleEstoque] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[CodigoBarrasEstoque] varchar(20) NULL", _
            "[CodigoAtacOrigemEstoque] varchar(20) NULL", "[CodigoBarrasAdicionalEstoque] varchar(20) NULL", _
            "[CodigoCaixaAtacadoEstoque] varchar(20) NULL", "[ProdutoEstoque] varchar(150) NULL", "[UnidadeEstoque] varchar(20) NULL", _
            "[ApresentacaoEstoque] varchar(150) NULL", "[UNAtacadoEstoque] varchar(20) NULL", "[QuantidadeAtacadoEstoque] int NULL", _
            "[UNEmbalagemEstoque] varchar(50) NULL", "[QuantidadeEmbalagemEstoque] int NULL", "[PesoEstoque] varchar(50) NULL", _
            "[TamanhoEstoque] money NULL", "[CorEstoque] varchar(20) NULL", "[MarcaEstoque] varchar(50) NULL", _
            "[FornecedorEstoque] varchar(50) NULL", "[GrupoEstoque] varchar(50) NULL", "[SubGrupoEstoque] varchar(50) NULL", _
            "[BaseCompPrincAtivoEstoque] varchar(50) NULL", "[ClasseEstoque] varchar(50) NULL", "[FotoProdutoEstoque] image NULL", _
            "[DataCadastroInfEstoque] datetime NULL", "[DataUltimaSaidaInfEstoque] datetime NULL", "[DataValidadeInfEstoque] datetime NULL", _
            "[QuantidadeCompraInfEstoque] money NULL", "[MediaSaidaDiaInfEstoque] money NULL", "[PrecoCompraInfEstoque] money NULL", _
            "[DataAlteracaoInfEstoque] datetime NULL", "[UltimoUsuarioInfEstoque] varchar(50) NULL", "[QtdMinimaEstoque] money NULL", _
            "[SaldoQtdEstoque] money NULL", "[QtdDepositoEstoque] money NULL", "[QtdCompraEstoque] money NULL", "[SaldoQtdTotalEstoque] money NULL", _
            "[SaldoQtdFiscalEstoque] money NULL", "[PrCustoEstoque] money NULL", "[PrCustoAtacadoEstoque] money NULL", _
            "[PrCustoMedioEstoque] money NULL", "[PrCustoMedioAtacadoEstoque] money NULL", "[PercMargem1Estoque] money NULL", _
            "[PercMargem2Estoque] money NULL", "[PercMargem3Estoque] money NULL", "[PercMargem4Estoque] money NULL", _
            "[PrVendaVarejo1Estoque] money NULL", "[PrVendaVarejo2Estoque] money NULL", "[PrVendaVarejo3Estoque] money NULL", _
            "[PrVendaVarejo4Estoque] money NULL", "[PercMargem1AtacEstoque] money NULL", "[PercMargem2AtacEstoque] money NULL", _
            "[PercMargem3AtacEstoque] money NULL", "[PercMargem4AtacEstoque] money NULL", "[PrVendaAtac1Estoque] money NULL", _
            "[PrVendaAtac2Estoque] money NULL", "[PrVendaAtac3Estoque] money NULL", "[PrVendaAtac4Estoque] money NULL", _
            "[PerMargemMedioEstoque] money NULL", "[PrVendaMedioEstoque] money NULL", "[PrFracaoEmbalagemEstoque] money NULL", _
            "[PrTotFracaoEmbalagemEstoque] money NULL", "[ComisaoPercEstoque] money NULL", "[ComisaoVlFxEstoque] money NULL", _
            "[DescPromocionalEstoque] money NULL", "[VasioVsEstoque] int NULL", "[CheioVsEstoque] int NULL", "[TotalVsEstoque] int NULL", _
            "[OrigemTrbEstoque] int NULL", "[CFOPSaidaPdEstoque] int NULL", "[CFOPEntraPdEstoque] int NULL", "[SituacaoTrbEstoque] int NULL", _
            "[AliquotaICMSEstoque] money NULL", "[PercRedBcICMSEstoque] money NULL", "[AliquotaMVAEstoque] money NULL", _
            "[NCMSHEstoque] varchar(9) NULL", "[CESTEstoque] varchar(9) NULL", "[OrigemNomeEstoque] varchar(50) NULL", _
            "[CFOPSaidaNomeEstoque] varchar(50) NULL", "[CFOPEntraNomeEstoque] varchar(50) NULL", "[SituacaoTrbNomeEstoque] varchar(50) NULL", _
            "[FixaAliqInternaBitEstoque] bit NULL", "[FixaOrigemInternaBitEstoque] bit NULL", "[ModBaseCalcICMSEstoque] varchar(50) NULL", _
            "[ModBaseCalcICMSSTEstoque] varchar(50) NULL", "[AliqIPiEstoque] money NULL", "[CodIPiEstoque] money NULL", _
            "[CSTICMSEstoque] varchar(50) NULL", "[TaxaEstoque] money NULL", "[SituacaoTrbIPiEstoque] varchar(50) NULL", _
            "[AliquotaIPiPercEstoque] money NULL", "[SituacaoTrbPIsEstoque] varchar(50) NULL", "[AliquotaPIsPercEstoque] money NULL", _
            "[SituacaoTrbConfinsEstoque] varchar(50) NULL", "[AliquotaConfinPercEstoque] money NULL", "[TipoItemEstoque] varchar(50) NULL", _
            "[SituacaoItemEstoque] varchar(50) NULL", "[CodContabilNumEstoque] int NULL", "[CodContaNomeEstoque] varchar(50) NULL", _
            "[ServicoBitEstoque] bit NULL", "[InativoBitEstoque] bit NULL", "[GradProdutosBitEstoque] bit NULL", _
            "[ItemFracionadoBitEstoque] bit NULL", "[ItemEtiquetaBitBalancaEstoque] bit NULL", "[PrAtualizadoBitEstoque] bit NULL", _
            "[AgregacaoBitComposicaoEstoque] bit NULL", "[ItemMaisBitCodigoEstoque] bit NULL", "[ConvenioBitEstoque] bit NULL", _
            "[PrMonitorBitEstoque] bit NULL", "[GenericoBitEstoque] bit NULL", "[ObsEstoque] varchar(500) NULL", "[SimplesInfoCusto] bit NULL", _
            "[PresumidoInfoCusto] bit NULL", "[LucroRealInfoCusto] bit NULL", "[PrecoCompraInfoCusto] money NULL", "[ValorIPIInfoCusto] money NULL", _
            "[IpiPercCompInfoCusto] money NULL", "[RetencaoCompInfoCusto] money NULL", "[FretePercCompInfoCusto] money NULL", _
            "[FreteValorCompInfoCusto] money NULL", "[ICMSPercCompInfoCusto] money NULL", "[ValorICMSCompInfoCusto] money NULL", _
            "[ReducaoPercCompInfoCusto] money NULL", "[ValorReducaoCompInfoCusto] money NULL", "[PISPercCompInfoCusto] money NULL", _
            "[ValorPISCompInfoCusto] money NULL", "[ConfinsPercCompInfoCusto] money NULL", "[ValorConfinsInfoCusto] money NULL", _
            "[NCMCompInfoCusto] varchar(50) NULL", "[ICMSPercVendaInfoCusto] money NULL", "[ValorICMSVendaInfoCusto] money NULL", _
            "[ReducaoPercVendaInfoCusto] money NULL", "[ValorReducaoVendaInfoCusto] money NULL", "[SimplesPercVendaInfoCusto] money NULL", _
            "[ValorPercVendaInfoCusto] money NULL", "[ValorSimplesVendaInfoCusto] money NULL", "[PISPercVendaInfoCusto] money NULL", _
            "[ValorPISVendaInfoCusto] money NULL", "[ConfinsPercVendaInfoCusto] money NULL", "[ValorConfinsVendaInfoCusto] money NULL", _
            "[IRPJPercVendaInfoCusto] money NULL", "[ValorIRPJVendaInfoCusto] money NULL", "[ContSocialPercVendaInfoCusto] money NULL", _
            "[ValorContSocialVendaInfoCusto] money NULL", "[DFixasPercVendaInfoCusto] money NULL", "[ValorDFixasVendaInfoCusto] money NULL", _
            "[ComissaoPercVendaInfoCusto] money NULL", "[ValorComissaoVendaInfoCusto] money NULL", "[DescMaxPercVendaInfoCusto] money NULL", _
            "[ValorDescMaxVendaInfoCusto] money NULL", "[MargemPercVendaInfoCusto] money NULL", "[LocalizacaoEstoque] varchar(100) NULL", _
            "[LocacaoEstoque] varchar(100) NULL", "[vProdutosEstoque] money NULL", "[LaboratorioFarmEstoque] varchar(200) NULL", _
            "[vOutrosEstoque] money NULL", "[PercOutrosEstoque] money NULL", "[IdEmpresaEstoque] int NULL"},
        New String() {"TAB_USUARIOS", "[ControleUsuario] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[Nivel] int NULL", "[Usuario] varchar(50) NULL", _
            "[Senha] varchar(50) NULL", "[Imagem] image NULL", "[DataAcessoUlt] datetime NULL", "[HoraAcessoUlt] time NULL", _
            "[AcessoEmpresa] bit NULL", "[AcessoFornecedor] bit NULL", "[AcessoClientes] bit NULL", "[AcessoCompras] bit NULL", _
            "[AcessoEstoque] bit NULL", "[AcessoVendas] bit NULL", "[AcessoReceber] bit NULL", "[AcessoPagar] bit NULL", "[AcessoConfig] bit NULL", _
            "[AcessoLogin] bit NULL", "[AcessoCaixa] bit NULL", "[AcessoWeb] bit NULL", "[AcessoAjuda] bit NULL", "[AcessoSair] bit NULL", _
            "[AcessoAtualizarSistema] bit NULL", "[AcessoLogAcessos] bit NULL", "[AcessoCadVendedores] bit NULL", "[MarcarTodos] bit NULL", _
            "[DesmarcarTodos] bit NULL", "[CaixaUsuario] varchar(50) NULL"},
        New String() {"TAB_VENDA", "[ComputadorVenda] varchar(100) NULL", "[VendedorVenda] varchar(100) NULL", "[ItemVenda] int NULL", _
            "[DataVenda] datetime NULL", "[NomeCliVenda] varchar(100) NULL", "[CPFCNPJVenda] varchar(100) NULL", "[EnderecoVenda] varchar(100) NULL", _
            "[BairroVenda] varchar(100) NULL", "[CidadeVenda] varchar(100) NULL", "[UFVenda] varchar(100) NULL", "[TelefoneVenda] varchar(50) NULL", _
            "[DocRGVenda] varchar(50) NULL", "[ObsVenda] varchar(50) NULL", "[TipoVenda] varchar(50) NULL", _
            "[StatusVendaOrcPreVenda] varchar(50) NULL", "[HoraVenda] time NULL", "[ServicosVenda] float NULL", "[AtendentesVenda] varchar(50) NULL", _
            "[VolumesVenda] int NULL", "[CaixaVenda] varchar(50) NULL", "[UsuarioVenda] varchar(50) NULL", "[ParcelasVendas] int NULL", _
            "[FormasPagVenda] varchar(50) NULL", "[ImpostosVenda] float NULL", "[ImagemCliVenda] image NULL", "[TipoDePrazoVenda] varchar(50) NULL", _
            "[ControleCaixa1Venda] int NULL", "[PedidoVenda] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[CodNomeCliVenda] varchar(50) NULL", _
            "[SubTotalVenda] money NULL", "[DescontoVenda] money NULL", "[AcrescimoVenda] money NULL", "[TotalComDescVenda] money NULL", _
            "[AVistaVenda] money NULL", "[ValorPagoVenda] money NULL", "[APrazoVenda] money NULL", "[TrocoVenda] money NULL", _
            "[ContratoFichaVenda] varchar(20) NULL", "[TributosVenda] money NULL", "[DescPercentualVenda] money NULL", _
            "[PercComissaoVenda] money NULL", "[ValorComissaoVenda] money NULL", "[ID_ChaveNFeVenda] varchar(50) NULL", _
            "[ModNFeVenda] varchar(2) NULL", "[IndPagtoNFeVenda] varchar(50) NULL", "[SerieNFeVenda] varchar(2) NULL", _
            "[NumNFeVenda] varchar(2) NULL", "[TipoAmbNFeVenda] varchar(50) NULL", "[nProtNFeVenda] varchar(200) NULL", _
            "[ImageQrCodeNFCeVenda] image NULL", "[SeriePlacaVenda] varchar(200) NULL", "[EquipamentoVeiculoVenda] varchar(200) NULL"},
        New String() {"TAB_VENDA_PRODUTOS", "[CodigoBarrasProd] varchar(100) NULL", "[ProdutoProd] varchar(100) NULL", "[UNProd] varchar(8) NULL", _
            "[VendedorProd] varchar(100) NULL", "[MarcaProd] varchar(100) NULL", "[CorProd] varchar(100) NULL", "[TamanhoProd] varchar(100) NULL", _
            "[PesoProd] varchar(100) NULL", "[LocalizacaoProd] varchar(100) NULL", "[QuantVarejoProd] float NULL", "[QuantDepositoProd] float NULL", _
            "[DescPercentualItemProd] float NULL", "[TipoDeQuantidadeProd] varchar(50) NULL", "[CasasDecimaisProd] int NULL", _
            "[CaixaProd] varchar(50) NULL", "[FormaPagProd] varchar(50) NULL", "[UsuarioProd] varchar(50) NULL", "[TipoPrazoProd] varchar(50) NULL", _
            "[StatusProd] varchar(50) NULL", "[DataCancelProd] datetime NULL", "[TipoVendaProd] varchar(50) NULL", "[nItemProd] int NULL", _
            "[CodCliProd] varchar(50) NULL", "[PreSaldoProd] float NULL", "[VolumesVendaProd] float NULL", "[PedidoVendaProduto] int NULL", _
            "[ControleProduto] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[QuantidadeProd] float NOT NULL", "[PrecoUntProd] money NULL", _
            "[PrecoTotalProd] money NULL", "[DescontoProd] money NULL", "[DataProd] datetime NULL", "[AliquotaProd] float NULL", _
            "[TributosProd] money NULL", "[ImpostosProd] money NULL", "[QtdAtualEstoqueProd] money NULL", "[ValorLiquidoProd] money NULL", _
            "[CustoMedioEstoqueProd] money NULL", "[MargemMediaLucroEstoqueProd] money NULL"},
        New String() {"TAB_VENDEDOR", "[ControleVendedor] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[CodigoVendedor] int NULL", _
            "[NomeVendedor] varchar(50) NULL", "[CPFVendedor] varchar(20) NULL", "[SenhaVendedor] varchar(30) NULL", _
            "[EnderecoVendedor] varchar(80) NULL", "[ComplementoVendedor] varchar(80) NULL", "[BairroVendedor] varchar(40) NULL", _
            "[CidadeTailandia] varchar(30) NULL", "[UFVendedor] varchar(2) NULL", "[CEPVendedor] varchar(10) NULL", _
            "[TelefoneVendedor] varchar(12) NULL", "[CelularVendedor] varchar(12) NULL", "[eMailVendedor] varchar(80) NULL", _
            "[HoraEntraVendedor] datetime NULL", "[HoraSaidaVendedor] datetime NULL", "[CmPercAvistaVendedor] float NULL", _
            "[CmPercPrazoVendedor] float NULL", "[CmPercRecVendedor] float NULL", "[EntradAvistaVendedor] float NULL", _
            "[EntradPrazoVendedor] float NULL", "[TotalDeVendasVendedor] float NULL", "[RecebimentosVendedor] float NULL", _
            "[RecCmValorVistaVendedor] float NULL", "[RecCmValorPrazoVendedor] float NULL", "[RecCmRecebimentosVendedor] float NULL", _
            "[RecCmRecebimentosAvistaVendedor] float NULL", "[ValorTotalDeCmReceberVendedor] float NULL", "[NrVendasVendedor] float NULL", _
            "[NrRecebimentosVendedor] float NULL", "[DataCadVendedor] datetime NULL", "[DataPesqVendedor] datetime NULL", "[Inativo] bit NULL"},
        New String() {"Cad_Cidade_IBGE", "[Codigo] int NOT NULL", "[cEstado] int NULL", "[Estado] nvarchar(255) NULL", "[cCidade] int NULL", _
            "[Cidade] nvarchar(255) NULL", "[Id] int IDENTITY(1,1) NOT NULL PRIMARY KEY"},
        New String() {"Xml_NFe", "[IdXml] int IDENTITY(1,1) NOT NULL PRIMARY KEY", "[IdChaveInfNFeXml] varchar(100) NULL", "[NumeroNFeXml] int NULL", _
            "[ValorProdNFeXml] money NULL", "[CFOPProdNFeXml] int NULL", "[ICMSProdNFeXml] varchar(10) NULL", _
            "[OrigICMSProdNFeXml] varchar(900) NULL", "[COSNCSTICMSProdNFeXml] money NULL", "[ModBCICMSProdNFeXml] int NULL", _
            "[VBCICMSProdNFeXml] money NULL", "[pICMSProdNFeXml] money NULL", "[vICMSProdNFeXml] money NULL", "[vNotaFiscal1Xml] money NULL", _
            "[VNotaFiscal2Xml] money NULL", "[CSTIPIProdNFeXML] varchar(10) NULL", "[VBCIPIProdNFeXml] money NULL", "[pIPIProdNFeXml] money NULL", _
            "[vIPIProdNFeXml] money NULL", "[CSTPISProdNFeXml] varchar(10) NULL", "[VBCPISProdNFeXml] money NULL", "[pPISIProdNFeXml] money NULL", _
            "[vPISProdNFeXml] money NULL", "[CSTCofinsProdNFeXml] varchar(10) NULL", "[VBCCofinsProdNFeXml] money NULL", _
            "[pCofinsProdNFeXml] money NULL", "[vCofinsProdNFeXml] money NULL", "[DadosXml] varchar(max) NULL"}}

    ' Creates every table that the database lacks and adds to the others the fields they lack.
    Public Sub criarTabelaeCampos()
        ' Each entry is handled on its own, in array order. Element 0 is the table name, and every
        ' later element is one column definition that opens with the bracketed column name. No
        ' definition refers to another table, so the order in which tables are created does not
        ' matter for the statements built here.
        For Each tabela As String() In Tabelas
            ' There is one probe per table, each on its own connection. Nothing means the probe's
            ' SELECT raised a SqlException, which this loop takes as the table being absent. A
            ' connection that cannot be opened throws out of this method instead, so tables after
            ' that point are neither created nor altered.
            Dim campos As List(Of String) = CamposDaTabela(tabela(0))
            ' Nothing, not an empty list, marks the absent table. An existing table always yields
            ' at least one column name, because SELECT * cannot return a result with no columns.
            If campos Is Nothing Then
                ' String.Join with start index 1 and count Length - 1 skips the name and joins
                ' every column definition. For CFOP_NFe this gives CREATE TABLE [dbo].[CFOP_NFe]
                ' ([CodCFOP] int NOT NULL, [DescricaoCFOP] varchar(255) NULL, [ControleCFOP] int
                ' NOT NULL PRIMARY KEY). Key, identity and nullability therefore come straight
                ' from the array text.
                ExecuteSQLStmt("CREATE TABLE [dbo].[" & tabela(0) & "] (" & String.Join(", ", tabela, 1, tabela.Length - 1) & ")")
            Else
                ' Holds one ALTER statement per missing column, so the whole table is brought up
                ' to date with a single call below rather than one round trip per column.
                Dim falta As New List(Of String)
                ' Starts at 1 to skip the table name held in element 0.
                For i As Integer = 1 To tabela.Length - 1
                    ' Takes the text between the opening bracket and the first closing bracket,
                    ' which needs each definition to start with [ and its name to hold no ]. For
                    ' "[CodCFOP] int NOT NULL", IndexOf finds ] at index 8, and Substring(1, 7)
                    ' gives CodCFOP.
                    Dim campo As String = tabela(i).Substring(1, tabela(i).IndexOf("]") - 1)
                    ' Both sides are compared in upper case, because CamposDaTabela upper-cases
                    ' the database's names, so a column already present under different letter
                    ' case is not added again. Only names are compared: an existing column whose
                    ' type, size or nullability differs from the array is left as it is.
                    If Not campos.Contains(campo.ToUpperInvariant()) Then
                        ' The whole definition is appended as written, so the new column gets the
                        ' array's type, size and nullability, and any clause such as NOT NULL or
                        ' IDENTITY goes into the ALTER unchanged.
                        falta.Add("ALTER TABLE [dbo].[" & tabela(0) & "] ADD " & tabela(i))
                    End If
                Next
                ' The statements are joined with a semicolon and a line break into one batch. Two
                ' missing columns give "ALTER TABLE [dbo].[T] ADD [A] int NULL;" followed on the
                ' next line by "ALTER TABLE [dbo].[T] ADD [B] int NULL". When no column is missing
                ' nothing runs, so a second call on an up-to-date database executes only the
                ' probes.
                If falta.Count > 0 Then ExecuteSQLStmt(String.Join(";" & vbNewLine, falta))
            End If
        Next
    End Sub

    ' The field names (upper case) of a table, or Nothing when the database has no such table.
    Private Function CamposDaTabela(ByVal tabela As String) As List(Of String)
        ' Builds a fresh connection from the DadosNFeConnectionString setting. The Using closes
        ' and disposes it on every way out, including the Return inside the Catch and any
        ' exception that is not caught here.
        Using conexao As New SqlConnection(My.Settings.DadosNFeConnectionString)
            ' Opened outside the Try, so a failure to connect is not caught below. It propagates
            ' to the caller rather than being read as a missing table.
            conexao.Open()
            ' The Try guards only the probe query. SQL Server answers a SELECT from a table that
            ' does not exist with an error, which SqlClient raises as SqlException. Every
            ' SqlException at this stage, whatever its cause, ends in Nothing.
            Try
                ' WHERE 1 = 0 matches no row, so the server returns the result's column list
                ' without any data, which is all GetName needs. The table name is spliced into the
                ' text between brackets; the caller above passes names taken from the Tabelas
                ' array.
                Using comando As New SqlCommand("SELECT * FROM [dbo].[" & tabela & "] WHERE 1 = 0", conexao)
                    ' reader is not declared in this method, so this assignment replaces a
                    ' variable that lives beyond the call. It is closed below before the method
                    ' returns.
                    reader = comando.ExecuteReader()
                    ' Names are added in the reader's column order. The caller only tests
                    ' membership, so the order carries no meaning.
                    Dim campos As New List(Of String)
                    ' FieldCount comes from the result's schema even though no row is read, so the
                    ' loop covers every column of the table.
                    For i As Integer = 0 To reader.FieldCount - 1
                        ' ToUpperInvariant keeps the key independent of the machine's culture, so
                        ' the same column name gives the same key on any locale.
                        campos.Add(reader.GetName(i).ToUpperInvariant())
                    Next
                    ' The reader is not wrapped in a Using, so it is closed here. The connection's
                    ' Using then disposes a connection with no open reader on it.
                    reader.Close()
                    ' Returning from inside the Using blocks still disposes the command first and
                    ' then the connection.
                    Return campos
                End Using
            Catch ex As SqlException
                ' Nothing is the only signal the caller gets; the exception's number and message
                ' are dropped.
                Return Nothing
            End Try
        End Using
    End Function

    ' Creates Cad_Cidade_IBGE anew and loads it with the IBGE municipalities of the file
    ' Cad_Cidade_IBGE.txt beside the program (a line per municipality: UF code, UF name,
    ' municipality code within the UF, municipality name, separated by tabs).
    Public Sub AtualizaCidades()
        ' Runs before the CREATE below, which SQL Server refuses while a table of that name still
        ' exists.
        DropTabelaIBGe()
        ' The columns come from the same Tabelas entry that criarTabelaeCampos uses, so both
        ' methods create an identical Cad_Cidade_IBGE.
        For Each tabela As String() In Tabelas
            ' Only the entry with this exact name matches. If it were renamed or taken out of the
            ' array, no table would be created and the inserts below would fail.
            If tabela(0) = "Cad_Cidade_IBGE" Then
                ' In this definition Id is IDENTITY and Codigo is NOT NULL. That is why the INSERT
                ' below names every column except Id and always supplies Codigo.
                ExecuteSQLStmt("CREATE TABLE [dbo].[" & tabela(0) & "] (" & String.Join(", ", tabela, 1, tabela.Length - 1) & ")")
            End If
        Next
        ' The path is built from the program's base directory, not the current directory, so the
        ' file is found however the program was started. All lines are read into memory at once
        ' and decoded as UTF-8, so accented names come through. A missing or unreadable file
        ' throws here, after the table has already been recreated, which leaves it with no rows.
        Dim linhas As String() = File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Cad_Cidade_IBGE.txt"), System.Text.Encoding.UTF8)
        ' One connection serves every batch. No transaction is opened, so each INSERT commits on
        ' its own: if a batch fails, the batches before it stay in the table and later ones never
        ' run. An empty file runs no batch at all and leaves the table empty.
        Using conexao As New SqlConnection(My.Settings.DadosNFeConnectionString)
            conexao.Open()
            ' 400 municipalities (2000 parameters) per command: SQL Server takes at most 2100.
            For inicio As Integer = 0 To linhas.Length - 1 Step 400
                ' A new command per batch starts with an empty parameter list. Every batch can
                ' therefore reuse the names @Codigo0 to @Cidade399 without a clash.
                Using comando As New SqlCommand()
                    ' Every command runs on the single connection opened above.
                    comando.Connection = conexao
                    ' Collects one VALUES row per line of the batch; the rows are joined into the
                    ' INSERT after the inner loop.
                    Dim valores As New List(Of String)
                    For i As Integer = inicio To Math.Min(inicio + 399, linhas.Length - 1)
                        ' A line must hold at least four tab-separated parts; extra parts are
                        ' ignored. A line with fewer, such as a blank trailing line that splits
                        ' into one empty part, throws IndexOutOfRangeException below. That ends
                        ' the load before this batch is sent.
                        Dim partes As String() = linhas(i).Split(ControlChars.Tab)
                        Dim n As Integer = i - inicio
                        ' For n = 3 the row is (@Codigo3, @cEstado3, @Estado3, @cCidade3,
                        ' @Cidade3). Values travel only as parameters, so apostrophes in names
                        ' need no escaping.
                        valores.Add(String.Format("(@Codigo{0}, @cEstado{0}, @Estado{0}, @cCidade{0}, @Cidade{0})", n))
                        ' Codigo joins the UF code and the municipality code as text before
                        ' converting, so the municipality code keeps its leading zeros inside the
                        ' key: parts 12 and 00013 give 1200013. Text that is not a whole number,
                        ' or a joined value above Integer.MaxValue, makes CInt throw.
                        comando.Parameters.Add("@Codigo" & n, SqlDbType.Int).Value = CInt(partes(0) & partes(2))
                        ' cEstado is the UF code alone, converted on its own.
                        comando.Parameters.Add("@cEstado" & n, SqlDbType.Int).Value = CInt(partes(0))
                        ' Estado is sent as nvarchar with size 255, the width of its column, and
                        ' keeps the UF name's text as read.
                        comando.Parameters.Add("@Estado" & n, SqlDbType.NVarChar, 255).Value = partes(1)
                        ' cCidade is converted without the UF code, so its leading zeros are
                        ' dropped: 00013 is stored as 13, while Codigo above still carries them.
                        comando.Parameters.Add("@cCidade" & n, SqlDbType.Int).Value = CInt(partes(2))
                        ' Cidade takes the fourth part as read. ReadAllLines has already removed
                        ' the line breaks, so no carriage return ends up in the name.
                        comando.Parameters.Add("@Cidade" & n, SqlDbType.NVarChar, 255).Value = partes(3)
                    Next
                    ' Sends one multi-row INSERT per batch, and leaves out Id so SQL Server
                    ' numbers the rows. Besides the parameter limit, a VALUES list may hold at
                    ' most 1000 rows, and 400 rows stay under both limits.
                    comando.CommandText = "INSERT INTO [Cad_Cidade_IBGE] ([Codigo], [cEstado], [Estado], [cCidade], [Cidade]) VALUES " & String.Join(", ", valores)
                    ' The row count this returns is ignored. A server error raises SqlException
                    ' here and ends the method.
                    comando.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

End Class
