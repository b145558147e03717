Partial Public Class DadosNFeDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadastroItens_NFeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CadastroItens_NFeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleCadItensNFe = New Global.System.Data.DataColumn("ControleCadItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleCadItensNFe)
            Me.columncProdutoCadItensNFe = New Global.System.Data.DataColumn("cProdutoCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncProdutoCadItensNFe)
            Me.columncEANCadItensNFe = New Global.System.Data.DataColumn("cEANCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncEANCadItensNFe)
            Me.columnNomeProdutoCadItensNFe = New Global.System.Data.DataColumn("NomeProdutoCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeProdutoCadItensNFe)
            Me.columnNCMCadItensNFe = New Global.System.Data.DataColumn("NCMCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCMCadItensNFe)
            Me.columnNveOpcCadItensNFe = New Global.System.Data.DataColumn("NveOpcCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNveOpcCadItensNFe)
            Me.columnEXTIPECadItensNFe = New Global.System.Data.DataColumn("EXTIPECadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTIPECadItensNFe)
            Me.columnCFOPCadItensNFe = New Global.System.Data.DataColumn("CFOPCadItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFOPCadItensNFe)
            Me.columnuComercializacaoCadItensNFe = New Global.System.Data.DataColumn("uComercializacaoCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuComercializacaoCadItensNFe)
            Me.columnqComercializacaoCadItensNFe = New Global.System.Data.DataColumn("qComercializacaoCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqComercializacaoCadItensNFe)
            Me.columnvUnComercializacaoCadItensNFe = New Global.System.Data.DataColumn("vUnComercializacaoCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvUnComercializacaoCadItensNFe)
            Me.columncEANTributacaoCadItensNFe = New Global.System.Data.DataColumn("cEANTributacaoCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncEANTributacaoCadItensNFe)
            Me.columnuTributacaoCadItensNFe = New Global.System.Data.DataColumn("uTributacaoCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuTributacaoCadItensNFe)
            Me.columnqTributacaoCadItensNFe = New Global.System.Data.DataColumn("qTributacaoCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTributacaoCadItensNFe)
            Me.columnvUnTributacaoCadItensNFe = New Global.System.Data.DataColumn("vUnTributacaoCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvUnTributacaoCadItensNFe)
            Me.columnOrigemImpCadItensNFe = New Global.System.Data.DataColumn("OrigemImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigemImpCadItensNFe)
            Me.columnCSTImpCadItensNFe = New Global.System.Data.DataColumn("CSTImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTImpCadItensNFe)
            Me.columnCSOSNImpCadItensNFe = New Global.System.Data.DataColumn("CSOSNImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSOSNImpCadItensNFe)
            Me.columnModBaseCalcImpCadItensNFe = New Global.System.Data.DataColumn("ModBaseCalcImpCadItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModBaseCalcImpCadItensNFe)
            Me.columnpRedBCImpCadItensNFe = New Global.System.Data.DataColumn("pRedBCImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpRedBCImpCadItensNFe)
            Me.columnvBaseCalcImpCadItensNFe = New Global.System.Data.DataColumn("vBaseCalcImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcImpCadItensNFe)
            Me.columnpICMSImpCadItensNFe = New Global.System.Data.DataColumn("pICMSImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpICMSImpCadItensNFe)
            Me.columnvICMSImpCadItensNFe = New Global.System.Data.DataColumn("vICMSImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSImpCadItensNFe)
            Me.columnModBaseCalcSTImpCadItensNFe = New Global.System.Data.DataColumn("ModBaseCalcSTImpCadItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModBaseCalcSTImpCadItensNFe)
            Me.columnpMVASTImpCadItensNFe = New Global.System.Data.DataColumn("pMVASTImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpMVASTImpCadItensNFe)
            Me.columnpRedBCSTImpCadItensNFe = New Global.System.Data.DataColumn("pRedBCSTImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpRedBCSTImpCadItensNFe)
            Me.columnvBaseCalcSTImpCadItensNFe = New Global.System.Data.DataColumn("vBaseCalcSTImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcSTImpCadItensNFe)
            Me.columnpICMSSTImpCadItensNFe = New Global.System.Data.DataColumn("pICMSSTImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpICMSSTImpCadItensNFe)
            Me.columnvICMSSTImpCadItensNFe = New Global.System.Data.DataColumn("vICMSSTImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSSTImpCadItensNFe)
            Me.columnvBaseCalcSTRetImpCadItensNFe = New Global.System.Data.DataColumn("vBaseCalcSTRetImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcSTRetImpCadItensNFe)
            Me.columnvICMSRetImpCadItensNFe = New Global.System.Data.DataColumn("vICMSRetImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSRetImpCadItensNFe)
            Me.columnvBCSTDestImpCadItensNFe = New Global.System.Data.DataColumn("vBCSTDestImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBCSTDestImpCadItensNFe)
            Me.columnvICMSSTDestImpCadItensNFe = New Global.System.Data.DataColumn("vICMSSTDestImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSSTDestImpCadItensNFe)
            Me.columnMotDestICMSImpCadItensNFe = New Global.System.Data.DataColumn("MotDestICMSImpCadItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotDestICMSImpCadItensNFe)
            Me.columnpBCOpImpCadItensNFe = New Global.System.Data.DataColumn("pBCOpImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpBCOpImpCadItensNFe)
            Me.columnUFSTImpCadItensNFe = New Global.System.Data.DataColumn("UFSTImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFSTImpCadItensNFe)
            Me.columnpCredSNImpCadItensNFe = New Global.System.Data.DataColumn("pCredSNImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpCredSNImpCadItensNFe)
            Me.columnvCredICMSSNImpCadItensNFe = New Global.System.Data.DataColumn("vCredICMSSNImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvCredICMSSNImpCadItensNFe)
            Me.columnvICMSDesonImpCadItensNFe = New Global.System.Data.DataColumn("vICMSDesonImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSDesonImpCadItensNFe)
            Me.columnvICMSOpImpCadItensNFe = New Global.System.Data.DataColumn("vICMSOpImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSOpImpCadItensNFe)
            Me.columnpDifImpCadItensNFe = New Global.System.Data.DataColumn("pDifImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpDifImpCadItensNFe)
            Me.columnvICMSDIFImpCadItensNFe = New Global.System.Data.DataColumn("vICMSDIFImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvICMSDIFImpCadItensNFe)
            Me.columnclEnqImpCadItensNFe = New Global.System.Data.DataColumn("clEnqImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclEnqImpCadItensNFe)
            Me.columnCNPJProdImpCadItensNFe = New Global.System.Data.DataColumn("CNPJProdImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNPJProdImpCadItensNFe)
            Me.columncSeloImpCadItensNFe = New Global.System.Data.DataColumn("cSeloImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncSeloImpCadItensNFe)
            Me.columncEnqImpCadItensNFe = New Global.System.Data.DataColumn("cEnqImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncEnqImpCadItensNFe)
            Me.columnCSTIPIImpCadItensNFe = New Global.System.Data.DataColumn("CSTIPIImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTIPIImpCadItensNFe)
            Me.columnvBaseCalcIPIImpCadItensNFe = New Global.System.Data.DataColumn("vBaseCalcIPIImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcIPIImpCadItensNFe)
            Me.columnpIPIImpCadItensNFe = New Global.System.Data.DataColumn("pIPIImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpIPIImpCadItensNFe)
            Me.columnvIPIImpCadItensNFe = New Global.System.Data.DataColumn("vIPIImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvIPIImpCadItensNFe)
            Me.columnqUnidImpCadItensNFe = New Global.System.Data.DataColumn("qUnidImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUnidImpCadItensNFe)
            Me.columnvUnidImpCadItensNFe = New Global.System.Data.DataColumn("vUnidImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvUnidImpCadItensNFe)
            Me.columnvBaseCalcIInfoImpCadItensNFe = New Global.System.Data.DataColumn("vBaseCalcIInfoImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcIInfoImpCadItensNFe)
            Me.columnvDespAduImpCadItensNFe = New Global.System.Data.DataColumn("vDespAduImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvDespAduImpCadItensNFe)
            Me.columnvIInfoImpCadItensNFe = New Global.System.Data.DataColumn("vIInfoImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvIInfoImpCadItensNFe)
            Me.columnvIOFImpCadItensNFe = New Global.System.Data.DataColumn("vIOFImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvIOFImpCadItensNFe)
            Me.columnCSTPISImpCadItensNFe = New Global.System.Data.DataColumn("CSTPISImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTPISImpCadItensNFe)
            Me.columnvBaseCalcPISImpCadItensNFe = New Global.System.Data.DataColumn("vBaseCalcPISImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcPISImpCadItensNFe)
            Me.columnpPISImpCadItensNFe = New Global.System.Data.DataColumn("pPISImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpPISImpCadItensNFe)
            Me.columnvPISImpCadItensNFe = New Global.System.Data.DataColumn("vPISImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvPISImpCadItensNFe)
            Me.columnqBaseCalcProdPISImpCadItensNFe = New Global.System.Data.DataColumn("qBaseCalcProdPISImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBaseCalcProdPISImpCadItensNFe)
            Me.columnvAliqProdPISImpCadItensNFe = New Global.System.Data.DataColumn("vAliqProdPISImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAliqProdPISImpCadItensNFe)
            Me.columnvBaseCalcPISSTImpCadItensNFe = New Global.System.Data.DataColumn("vBaseCalcPISSTImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcPISSTImpCadItensNFe)
            Me.columnpPISSTImpCadItensNFe = New Global.System.Data.DataColumn("pPISSTImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpPISSTImpCadItensNFe)
            Me.columnvPISSTImpCadItensNFe = New Global.System.Data.DataColumn("vPISSTImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvPISSTImpCadItensNFe)
            Me.columnqBaseCalcProdPISSTImpCadItensNFe = New Global.System.Data.DataColumn("qBaseCalcProdPISSTImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBaseCalcProdPISSTImpCadItensNFe)
            Me.columnvAliqProdPISSTImpCadItensNFe = New Global.System.Data.DataColumn("vAliqProdPISSTImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAliqProdPISSTImpCadItensNFe)
            Me.columnCSTCofinsImpCadItensNFe = New Global.System.Data.DataColumn("CSTCofinsImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSTCofinsImpCadItensNFe)
            Me.columnvBaseCalcCofinsImpCadItensNFe = New Global.System.Data.DataColumn("vBaseCalcCofinsImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcCofinsImpCadItensNFe)
            Me.columnpCofinsImpCadItensNFe = New Global.System.Data.DataColumn("pCofinsImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpCofinsImpCadItensNFe)
            Me.columnvCofinsImpCadItensNFe = New Global.System.Data.DataColumn("vCofinsImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvCofinsImpCadItensNFe)
            Me.columnqBaseCalcProdCofinsImpCadItensNFe = New Global.System.Data.DataColumn("qBaseCalcProdCofinsImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBaseCalcProdCofinsImpCadItensNFe)
            Me.columnvAliqProdCofinsImpCadItensNFe = New Global.System.Data.DataColumn("vAliqProdCofinsImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAliqProdCofinsImpCadItensNFe)
            Me.columnvBaseCalcCofinsSTImpCadItensNFe = New Global.System.Data.DataColumn("vBaseCalcCofinsSTImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcCofinsSTImpCadItensNFe)
            Me.columnpCofinsSTImpCadItensNFe = New Global.System.Data.DataColumn("pCofinsSTImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpCofinsSTImpCadItensNFe)
            Me.columnvCofinsSTImpCadItensNFe = New Global.System.Data.DataColumn("vCofinsSTImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvCofinsSTImpCadItensNFe)
            Me.columnqBaseCalcCofinsSTImpCadItensNFe = New Global.System.Data.DataColumn("qBaseCalcCofinsSTImpCadItensNFe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBaseCalcCofinsSTImpCadItensNFe)
            Me.columnvAliqProdCofinsSTImpCadItensNFe = New Global.System.Data.DataColumn("vAliqProdCofinsSTImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAliqProdCofinsSTImpCadItensNFe)
            Me.columnvBaseCalcISSQNImpCadItensNFe = New Global.System.Data.DataColumn("vBaseCalcISSQNImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvBaseCalcISSQNImpCadItensNFe)
            Me.columnvAliqSSQNImpCadItensNFe = New Global.System.Data.DataColumn("vAliqSSQNImpCadItensNFe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAliqSSQNImpCadItensNFe)
            Me.columncMunFGSSQNImpCadItensNFe = New Global.System.Data.DataColumn("cMunFGSSQNImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncMunFGSSQNImpCadItensNFe)
            Me.columncLisServSSQNImpCadItensNFe = New Global.System.Data.DataColumn("cLisServSSQNImpCadItensNFe", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncLisServSSQNImpCadItensNFe)
            Me.columncSitTribSSQNImpCadItensNFe = New Global.System.Data.DataColumn("cSitTribSSQNImpCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncSitTribSSQNImpCadItensNFe)
            Me.columnInfoAdicionalProdCadItensNFe = New Global.System.Data.DataColumn("InfoAdicionalProdCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfoAdicionalProdCadItensNFe)
            Me.columnCESTCadItensNFe = New Global.System.Data.DataColumn("CESTCadItensNFe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCESTCadItensNFe)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleCadItensNFe}, true))
            Me.columnControleCadItensNFe.AutoIncrement = true
            Me.columnControleCadItensNFe.AutoIncrementSeed = -1
            Me.columnControleCadItensNFe.AutoIncrementStep = -1
            Me.columnControleCadItensNFe.AllowDBNull = false
            Me.columnControleCadItensNFe.ReadOnly = true
            Me.columnControleCadItensNFe.Unique = true
            Me.columncProdutoCadItensNFe.MaxLength = 14
            Me.columncEANCadItensNFe.MaxLength = 14
            Me.columnNomeProdutoCadItensNFe.MaxLength = 120
            Me.columnNCMCadItensNFe.MaxLength = 8
            Me.columnNveOpcCadItensNFe.MaxLength = 300
            Me.columnEXTIPECadItensNFe.MaxLength = 3
            Me.columnuComercializacaoCadItensNFe.MaxLength = 6
            Me.columnqComercializacaoCadItensNFe.MaxLength = 15
            Me.columncEANTributacaoCadItensNFe.MaxLength = 14
            Me.columnuTributacaoCadItensNFe.MaxLength = 6
            Me.columnqTributacaoCadItensNFe.MaxLength = 15
            Me.columnOrigemImpCadItensNFe.MaxLength = 5
            Me.columnCSTImpCadItensNFe.MaxLength = 3
            Me.columnCSOSNImpCadItensNFe.MaxLength = 4
            Me.columnUFSTImpCadItensNFe.MaxLength = 3
            Me.columnclEnqImpCadItensNFe.MaxLength = 20
            Me.columnCNPJProdImpCadItensNFe.MaxLength = 18
            Me.columncSeloImpCadItensNFe.MaxLength = 50
            Me.columnCSTIPIImpCadItensNFe.MaxLength = 4
            Me.columnCSTPISImpCadItensNFe.MaxLength = 4
            Me.columnCSTCofinsImpCadItensNFe.MaxLength = 4
            Me.columncMunFGSSQNImpCadItensNFe.MaxLength = 20
            Me.columncSitTribSSQNImpCadItensNFe.MaxLength = 4
            Me.columnInfoAdicionalProdCadItensNFe.MaxLength = 500
            Me.columnCESTCadItensNFe.MaxLength = 9
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCadastroItens_NFeRow() As CadastroItens_NFeRow
            Return CType(Me.NewRow,CadastroItens_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CadastroItens_NFeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CadastroItens_NFeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CadastroItens_NFeRowChanged(Me, New CadastroItens_NFeRowChangeEvent(CType(e.Row,CadastroItens_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CadastroItens_NFeRowChanging(Me, New CadastroItens_NFeRowChangeEvent(CType(e.Row,CadastroItens_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CadastroItens_NFeRowDeleted(Me, New CadastroItens_NFeRowChangeEvent(CType(e.Row,CadastroItens_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CadastroItens_NFeRowDeleting(Me, New CadastroItens_NFeRowChangeEvent(CType(e.Row,CadastroItens_NFeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCadastroItens_NFeRow(ByVal row As CadastroItens_NFeRow)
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
            attribute2.FixedValue = "CadastroItens_NFeDataTable"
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
