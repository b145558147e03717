Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Itens_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Itens_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleItensNFe = New Global.System.Data.DataColumn("ControleItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleItensNFe)
            Me.columnControleNFeCabItensNFe = New Global.System.Data.DataColumn("ControleNFeCabItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleNFeCabItensNFe)
            Me.columnNumeroNFeCabItensNFe = New Global.System.Data.DataColumn("NumeroNFeCabItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroNFeCabItensNFe)
            Me.columnnItemNFe = New Global.System.Data.DataColumn("nItemNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItemNFe)
            Me.columncProdutoItensNFe = New Global.System.Data.DataColumn("cProdutoItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncProdutoItensNFe)
            Me.columncEANItensNFe = New Global.System.Data.DataColumn("cEANItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncEANItensNFe)
            Me.columnNomeProdutoItensNFe = New Global.System.Data.DataColumn("NomeProdutoItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeProdutoItensNFe)
            Me.columnNCMItensNFe = New Global.System.Data.DataColumn("NCMItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCMItensNFe)
            Me.columnCESTItensNFe = New Global.System.Data.DataColumn("CESTItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCESTItensNFe)
            Me.columnNveOpcItensNFe = New Global.System.Data.DataColumn("NveOpcItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNveOpcItensNFe)
            Me.columnEXTIPEItensNFe = New Global.System.Data.DataColumn("EXTIPEItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTIPEItensNFe)
            Me.columnCFOPItensNFe = New Global.System.Data.DataColumn("CFOPItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFOPItensNFe)
            Me.columnuComercializacaoItensNFe = New Global.System.Data.DataColumn("uComercializacaoItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuComercializacaoItensNFe)
            Me.columnqComercializacaoItensNFe = New Global.System.Data.DataColumn("qComercializacaoItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqComercializacaoItensNFe)
            Me.columnvUnComercializacaoItensNFe = New Global.System.Data.DataColumn("vUnComercializacaoItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvUnComercializacaoItensNFe)
            Me.columnvProdutosItensNFe = New Global.System.Data.DataColumn("vProdutosItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvProdutosItensNFe)
            Me.columncEANTributacaoItensNFe = New Global.System.Data.DataColumn("cEANTributacaoItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncEANTributacaoItensNFe)
            Me.columnuTributacaoItensNFe = New Global.System.Data.DataColumn("uTributacaoItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuTributacaoItensNFe)
            Me.columnqTributacaoItensNFe = New Global.System.Data.DataColumn("qTributacaoItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTributacaoItensNFe)
            Me.columnvUnTributacaoItensNFe = New Global.System.Data.DataColumn("vUnTributacaoItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvUnTributacaoItensNFe)
            Me.columnvFreteItensNFe = New Global.System.Data.DataColumn("vFreteItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvFreteItensNFe)
            Me.columnvSeguroItensNFe = New Global.System.Data.DataColumn("vSeguroItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvSeguroItensNFe)
            Me.columnvDescontoItensNFe = New Global.System.Data.DataColumn("vDescontoItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvDescontoItensNFe)
            Me.columnvOutrosItensNFe = New Global.System.Data.DataColumn("vOutrosItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvOutrosItensNFe)
            Me.columnvTotalTribItensNFe = New Global.System.Data.DataColumn("vTotalTribItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvTotalTribItensNFe)
            Me.columnIndicadorTotal = New Global.System.Data.DataColumn("IndicadorTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndicadorTotal)
            Me.columnDadosImportacaoItensNFe = New Global.System.Data.DataColumn("DadosImportacaoItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDadosImportacaoItensNFe)
            Me.columnDetExportacaoOpcItensNFe = New Global.System.Data.DataColumn("DetExportacaoOpcItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetExportacaoOpcItensNFe)
            Me.columnDetEspecificoItensNFe = New Global.System.Data.DataColumn("DetEspecificoItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetEspecificoItensNFe)
            Me.columnxPedidoItensNFe = New Global.System.Data.DataColumn("xPedidoItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxPedidoItensNFe)
            Me.columnnItemPedidoItensNFe = New Global.System.Data.DataColumn("nItemPedidoItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItemPedidoItensNFe)
            Me.columnnFCIOpcItensNFe = New Global.System.Data.DataColumn("nFCIOpcItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnFCIOpcItensNFe)
            Me.columnVeiculoProdItensNFe = New Global.System.Data.DataColumn("VeiculoProdItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeiculoProdItensNFe)
            Me.columnMedicamentoItensNFe = New Global.System.Data.DataColumn("MedicamentoItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicamentoItensNFe)
            Me.columnArmamentosItensNFe = New Global.System.Data.DataColumn("ArmamentosItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArmamentosItensNFe)
            Me.columnCombustiveisItensNFe = New Global.System.Data.DataColumn("CombustiveisItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCombustiveisItensNFe)
            Me.columnnRECOPI = New Global.System.Data.DataColumn("nRECOPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnRECOPI)
            Me.columnOrigemImpItensNFe = New Global.System.Data.DataColumn("OrigemImpItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigemImpItensNFe)
            Me.columnCSTImpItensNFe = New Global.System.Data.DataColumn("CSTImpItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTImpItensNFe)
            Me.columnModBaseCalcImpItensNFe = New Global.System.Data.DataColumn("ModBaseCalcImpItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModBaseCalcImpItensNFe)
            Me.columnpRedBCImpItensNFe = New Global.System.Data.DataColumn("pRedBCImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpRedBCImpItensNFe)
            Me.columnvBaseCalcImpItensNFe = New Global.System.Data.DataColumn("vBaseCalcImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcImpItensNFe)
            Me.columnpICMSImpItensNFe = New Global.System.Data.DataColumn("pICMSImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpICMSImpItensNFe)
            Me.columnvICMSImpItensNFe = New Global.System.Data.DataColumn("vICMSImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSImpItensNFe)
            Me.columnModBaseCalcSTImpItensNFe = New Global.System.Data.DataColumn("ModBaseCalcSTImpItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModBaseCalcSTImpItensNFe)
            Me.columnpMVASTImpItensNFe = New Global.System.Data.DataColumn("pMVASTImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpMVASTImpItensNFe)
            Me.columnpRedBCSTImpItensNFe = New Global.System.Data.DataColumn("pRedBCSTImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpRedBCSTImpItensNFe)
            Me.columnvBaseCalcSTImpItensNFe = New Global.System.Data.DataColumn("vBaseCalcSTImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcSTImpItensNFe)
            Me.columnpICMSSTImpItensNFe = New Global.System.Data.DataColumn("pICMSSTImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpICMSSTImpItensNFe)
            Me.columnvICMSSTImpItensNFe = New Global.System.Data.DataColumn("vICMSSTImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSSTImpItensNFe)
            Me.columnvBaseCalcSTRetImpItensNFe = New Global.System.Data.DataColumn("vBaseCalcSTRetImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcSTRetImpItensNFe)
            Me.columnvICMSRetImpItensNFe = New Global.System.Data.DataColumn("vICMSRetImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSRetImpItensNFe)
            Me.columnvBCSTDestImpItensNFe = New Global.System.Data.DataColumn("vBCSTDestImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBCSTDestImpItensNFe)
            Me.columnvICMSSTDestImpItensNFe = New Global.System.Data.DataColumn("vICMSSTDestImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSSTDestImpItensNFe)
            Me.columnMotDestICMSImpItensNFe = New Global.System.Data.DataColumn("MotDestICMSImpItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotDestICMSImpItensNFe)
            Me.columnpBCOpImpItensNFe = New Global.System.Data.DataColumn("pBCOpImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpBCOpImpItensNFe)
            Me.columnUFSTImpItensNFe = New Global.System.Data.DataColumn("UFSTImpItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFSTImpItensNFe)
            Me.columnpCredSNImpItensNFe = New Global.System.Data.DataColumn("pCredSNImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpCredSNImpItensNFe)
            Me.columnvCredICMSSNImpItensNFe = New Global.System.Data.DataColumn("vCredICMSSNImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvCredICMSSNImpItensNFe)
            Me.columnvICMSDesonImpItensNFe = New Global.System.Data.DataColumn("vICMSDesonImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSDesonImpItensNFe)
            Me.columnvICMSOpImpItensNFe = New Global.System.Data.DataColumn("vICMSOpImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSOpImpItensNFe)
            Me.columnpDifImpItensNFe = New Global.System.Data.DataColumn("pDifImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpDifImpItensNFe)
            Me.columnvICMSDIFImpItensNFe = New Global.System.Data.DataColumn("vICMSDIFImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSDIFImpItensNFe)
            Me.columnclEnqImpItensNFe = New Global.System.Data.DataColumn("clEnqImpItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclEnqImpItensNFe)
            Me.columnCNPJProdImpItensNFe = New Global.System.Data.DataColumn("CNPJProdImpItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNPJProdImpItensNFe)
            Me.columncSeloImpItensNFe = New Global.System.Data.DataColumn("cSeloImpItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncSeloImpItensNFe)
            Me.columncEnqImpItensNFe = New Global.System.Data.DataColumn("cEnqImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncEnqImpItensNFe)
            Me.columnCSTIPIImpItensNFe = New Global.System.Data.DataColumn("CSTIPIImpItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTIPIImpItensNFe)
            Me.columnvBaseCalcIPIImpItensNFe = New Global.System.Data.DataColumn("vBaseCalcIPIImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcIPIImpItensNFe)
            Me.columnpIPIImpItensNFe = New Global.System.Data.DataColumn("pIPIImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpIPIImpItensNFe)
            Me.columnvIPIImpItensNFe = New Global.System.Data.DataColumn("vIPIImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvIPIImpItensNFe)
            Me.columnqUnidImpItensNFe = New Global.System.Data.DataColumn("qUnidImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUnidImpItensNFe)
            Me.columnvUnidImpItensNFe = New Global.System.Data.DataColumn("vUnidImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvUnidImpItensNFe)
            Me.columnvBaseCalcIInfoImpItensNFe = New Global.System.Data.DataColumn("vBaseCalcIInfoImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcIInfoImpItensNFe)
            Me.columnvDespAduImpItensNFe = New Global.System.Data.DataColumn("vDespAduImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvDespAduImpItensNFe)
            Me.columnvIInfoImpItensNFe = New Global.System.Data.DataColumn("vIInfoImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvIInfoImpItensNFe)
            Me.columnvIOFImpItensNFe = New Global.System.Data.DataColumn("vIOFImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvIOFImpItensNFe)
            Me.columnCSTPISImpItensNFe = New Global.System.Data.DataColumn("CSTPISImpItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTPISImpItensNFe)
            Me.columnvBaseCalcPISImpItensNFe = New Global.System.Data.DataColumn("vBaseCalcPISImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcPISImpItensNFe)
            Me.columnpPISImpItensNFe = New Global.System.Data.DataColumn("pPISImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpPISImpItensNFe)
            Me.columnvPISImpItensNFe = New Global.System.Data.DataColumn("vPISImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvPISImpItensNFe)
            Me.columnqBaseCalcProdPISImpItensNFe = New Global.System.Data.DataColumn("qBaseCalcProdPISImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBaseCalcProdPISImpItensNFe)
            Me.columnvAliqProdPISImpItensNFe = New Global.System.Data.DataColumn("vAliqProdPISImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAliqProdPISImpItensNFe)
            Me.columnvBaseCalcPISSTImpItensNFe = New Global.System.Data.DataColumn("vBaseCalcPISSTImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcPISSTImpItensNFe)
            Me.columnpPISSTImpItensNFe = New Global.System.Data.DataColumn("pPISSTImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpPISSTImpItensNFe)
            Me.columnvPISSTImpItensNFe = New Global.System.Data.DataColumn("vPISSTImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvPISSTImpItensNFe)
            Me.columnqBaseCalcProdPISSTImpItensNFe = New Global.System.Data.DataColumn("qBaseCalcProdPISSTImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBaseCalcProdPISSTImpItensNFe)
            Me.columnvAliqProdPISSTImpItensNFe = New Global.System.Data.DataColumn("vAliqProdPISSTImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAliqProdPISSTImpItensNFe)
            Me.columnCSTCofinsImpItensNFe = New Global.System.Data.DataColumn("CSTCofinsImpItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTCofinsImpItensNFe)
            Me.columnvBaseCalcCofinsImpItensNFe = New Global.System.Data.DataColumn("vBaseCalcCofinsImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcCofinsImpItensNFe)
            Me.columnpCofinsImpItensNFe = New Global.System.Data.DataColumn("pCofinsImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpCofinsImpItensNFe)
            Me.columnvCofinsImpItensNFe = New Global.System.Data.DataColumn("vCofinsImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvCofinsImpItensNFe)
            Me.columnqBaseCalcProdCofinsImpItensNFe = New Global.System.Data.DataColumn("qBaseCalcProdCofinsImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBaseCalcProdCofinsImpItensNFe)
            Me.columnvAliqProdCofinsImpItensNFe = New Global.System.Data.DataColumn("vAliqProdCofinsImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAliqProdCofinsImpItensNFe)
            Me.columnvBaseCalcCofinsSTImpItensNFe = New Global.System.Data.DataColumn("vBaseCalcCofinsSTImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcCofinsSTImpItensNFe)
            Me.columnpCofinsSTImpItensNFe = New Global.System.Data.DataColumn("pCofinsSTImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpCofinsSTImpItensNFe)
            Me.columnvCofinsSTImpItensNFe = New Global.System.Data.DataColumn("vCofinsSTImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvCofinsSTImpItensNFe)
            Me.columnqBaseCalcCofinsSTImpItensNFe = New Global.System.Data.DataColumn("qBaseCalcCofinsSTImpItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBaseCalcCofinsSTImpItensNFe)
            Me.columnvAliqProdCofinsSTImpItensNFe = New Global.System.Data.DataColumn("vAliqProdCofinsSTImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAliqProdCofinsSTImpItensNFe)
            Me.columnvBaseCalcISSQNImpItensNFe = New Global.System.Data.DataColumn("vBaseCalcISSQNImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcISSQNImpItensNFe)
            Me.columnvAliqSSQNImpItensNFe = New Global.System.Data.DataColumn("vAliqSSQNImpItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAliqSSQNImpItensNFe)
            Me.columncMunFGSSQNImpItensNFe = New Global.System.Data.DataColumn("cMunFGSSQNImpItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncMunFGSSQNImpItensNFe)
            Me.columncLisServSSQNImpItensNFe = New Global.System.Data.DataColumn("cLisServSSQNImpItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncLisServSSQNImpItensNFe)
            Me.columncSitTribSSQNImpItensNFe = New Global.System.Data.DataColumn("cSitTribSSQNImpItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncSitTribSSQNImpItensNFe)
            Me.columnInfoAdicionalProdItensNFe = New Global.System.Data.DataColumn("InfoAdicionalProdItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfoAdicionalProdItensNFe)
            Me.columnIdEmpresaItensNFe = New Global.System.Data.DataColumn("IdEmpresaItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEmpresaItensNFe)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleItensNFe}, true))
            Me.columnControleItensNFe.AutoIncrement = true
            Me.columnControleItensNFe.AutoIncrementSeed = -1
            Me.columnControleItensNFe.AutoIncrementStep = -1
            Me.columnControleItensNFe.AllowDBNull = false
            Me.columnControleItensNFe.ReadOnly = true
            Me.columnControleItensNFe.Unique = true
            Me.columncProdutoItensNFe.MaxLength = 200
            Me.columncEANItensNFe.MaxLength = 14
            Me.columnNomeProdutoItensNFe.MaxLength = 120
            Me.columnNCMItensNFe.MaxLength = 9
            Me.columnCESTItensNFe.MaxLength = 9
            Me.columnNveOpcItensNFe.MaxLength = 300
            Me.columnEXTIPEItensNFe.MaxLength = 3
            Me.columnuComercializacaoItensNFe.MaxLength = 6
            Me.columncEANTributacaoItensNFe.MaxLength = 14
            Me.columnuTributacaoItensNFe.MaxLength = 6
            Me.columnDadosImportacaoItensNFe.MaxLength = 200
            Me.columnDetExportacaoOpcItensNFe.MaxLength = 100
            Me.columnDetEspecificoItensNFe.MaxLength = 200
            Me.columnxPedidoItensNFe.MaxLength = 15
            Me.columnnItemPedidoItensNFe.MaxLength = 6
            Me.columnnFCIOpcItensNFe.MaxLength = 36
            Me.columnVeiculoProdItensNFe.MaxLength = 50
            Me.columnMedicamentoItensNFe.MaxLength = 50
            Me.columnArmamentosItensNFe.MaxLength = 50
            Me.columnCombustiveisItensNFe.MaxLength = 50
            Me.columnnRECOPI.MaxLength = 50
            Me.columnOrigemImpItensNFe.MaxLength = 5
            Me.columnCSTImpItensNFe.MaxLength = 3
            Me.columnUFSTImpItensNFe.MaxLength = 3
            Me.columnclEnqImpItensNFe.MaxLength = 20
            Me.columnCNPJProdImpItensNFe.MaxLength = 18
            Me.columncSeloImpItensNFe.MaxLength = 50
            Me.columnCSTIPIImpItensNFe.MaxLength = 4
            Me.columnCSTPISImpItensNFe.MaxLength = 4
            Me.columnCSTCofinsImpItensNFe.MaxLength = 4
            Me.columncMunFGSSQNImpItensNFe.MaxLength = 20
            Me.columncSitTribSSQNImpItensNFe.MaxLength = 4
            Me.columnInfoAdicionalProdItensNFe.MaxLength = 500
            Me.Namespace = "http://tempuri.org/DadosNFeDataSet.xsd"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewItens_NFeRow() As Itens_NFeRow
            Return CType(Me.NewRow,Itens_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Itens_NFeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Itens_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Itens_NFeRowChangedEvent) Is Nothing) Then
                RaiseEvent Itens_NFeRowChanged(Me, New Itens_NFeRowChangeEvent(CType(e.Row,Itens_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Itens_NFeRowChangingEvent) Is Nothing) Then
                RaiseEvent Itens_NFeRowChanging(Me, New Itens_NFeRowChangeEvent(CType(e.Row,Itens_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Itens_NFeRowDeletedEvent) Is Nothing) Then
                RaiseEvent Itens_NFeRowDeleted(Me, New Itens_NFeRowChangeEvent(CType(e.Row,Itens_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Itens_NFeRowDeletingEvent) Is Nothing) Then
                RaiseEvent Itens_NFeRowDeleting(Me, New Itens_NFeRowChangeEvent(CType(e.Row,Itens_NFeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveItens_NFeRow(ByVal row As Itens_NFeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
