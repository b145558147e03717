Namespace DadosNFeDataSetTableAdapters
    
    Partial Public Class Itens_NFeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.BraveRio.My.MySettings.Default.DadosNFeConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Itens_NFe.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Itens_NF"& _ 
                "e"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ArmamentosItensNFe, CESTItensNFe, CFOPItensNFe, CNPJProdImpItensNFe, CSTC"& _ 
                "ofinsImpItensNFe, CSTIPIImpItensNFe, CSTImpItensNFe, CSTPISImpItensNFe, Combusti"& _ 
                "veisItensNFe, ControleItensNFe, ControleNFeCabItensNFe, DadosImportacaoItensNFe,"& _ 
                " DetEspecificoItensNFe, DetExportacaoOpcItensNFe, EXTIPEItensNFe, IdEmpresaItens"& _ 
                "NFe, IndicadorTotal, InfoAdicionalProdItensNFe, MedicamentoItensNFe, ModBaseCalc"& _ 
                "ImpItensNFe, ModBaseCalcSTImpItensNFe, MotDestICMSImpItensNFe, NCMItensNFe, Nome"& _ 
                "ProdutoItensNFe, NumeroNFeCabItensNFe, NveOpcItensNFe, OrigemImpItensNFe, UFSTIm"& _ 
                "pItensNFe, VeiculoProdItensNFe, cEANItensNFe, cEANTributacaoItensNFe, cEnqImpIte"& _ 
                "nsNFe, cLisServSSQNImpItensNFe, cMunFGSSQNImpItensNFe, cProdutoItensNFe, cSeloIm"& _ 
                "pItensNFe, cSitTribSSQNImpItensNFe, clEnqImpItensNFe, nFCIOpcItensNFe, nItemNFe,"& _ 
                " nItemPedidoItensNFe, nRECOPI, pBCOpImpItensNFe, pCofinsImpItensNFe, pCofinsSTImp"& _ 
                "ItensNFe, pCredSNImpItensNFe, pDifImpItensNFe, pICMSImpItensNFe, pICMSSTImpItens"& _ 
                "NFe, pIPIImpItensNFe, pMVASTImpItensNFe, pPISImpItensNFe, pPISSTImpItensNFe, pRed"& _ 
                "BCImpItensNFe, pRedBCSTImpItensNFe, qBaseCalcCofinsSTImpItensNFe, qBaseCalcProdC"& _ 
                "ofinsImpItensNFe, qBaseCalcProdPISImpItensNFe, qBaseCalcProdPISSTImpItensNFe, qC"& _ 
                "omercializacaoItensNFe, qTributacaoItensNFe, qUnidImpItensNFe, uComercializacaoI"& _ 
                "tensNFe, uTributacaoItensNFe, vAliqProdCofinsImpItensNFe, vAliqProdCofinsSTImpIt"& _ 
                "ensNFe, vAliqProdPISImpItensNFe, vAliqProdPISSTImpItensNFe, vAliqSSQNImpItensNFe"& _ 
                ", vBCSTDestImpItensNFe, vBaseCalcCofinsImpItensNFe, vBaseCalcCofinsSTImpItensNFe,"& _ 
                " vBaseCalcIInfoImpItensNFe, vBaseCalcIPIImpItensNFe, vBaseCalcISSQNImpItensNFe, v"& _ 
                "BaseCalcImpItensNFe, vBaseCalcPISImpItensNFe, vBaseCalcPISSTImpItensNFe, vBaseCal"& _ 
                "cSTImpItensNFe, vBaseCalcSTRetImpItensNFe, vCofinsImpItensNFe, vCofinsSTImpItensN"& _ 
                "Fe, vCredICMSSNImpItensNFe, vDescontoItensNFe, vDespAduImpItensNFe, vFreteItensNF"& _ 
                "e, vICMSDIFImpItensNFe, vICMSDesonImpItensNFe, vICMSImpItensNFe, vICMSOpImpItensN"& _ 
                "Fe, vICMSRetImpItensNFe, vICMSSTDestImpItensNFe, vICMSSTImpItensNFe, vIInfoImpIt"& _ 
                "ensNFe, vIOFImpItensNFe, vIPIImpItensNFe, vOutrosItensNFe, vPISImpItensNFe, vPISS"& _ 
                "TImpItensNFe, vProdutosItensNFe, vSeguroItensNFe, vTotalTribItensNFe, vUnCom"& _ 
                "ercializacaoItensNFe, vUnTributacaoItensNFe, vUnidImpItensNFe, xPedidoItensNFe F"& _ 
                "ROM Itens_NFe WHERE (ControleNFeCabItensNFe = @ControleNFeCabItens)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControleNFeCabItens", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleNFeCabItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As DadosNFeDataSet.Itens_NFeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As DadosNFeDataSet.Itens_NFeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DadosNFeDataSet.Itens_NFeDataTable = New DadosNFeDataSet.Itens_NFeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillControleCabItens(ByVal dataTable As DadosNFeDataSet.Itens_NFeDataTable, ByVal ControleNFeCabItens As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (ControleNFeCabItens.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ControleNFeCabItens.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataBy(ByVal ControleNFeCabItens As Global.System.Nullable(Of Integer)) As DadosNFeDataSet.Itens_NFeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (ControleNFeCabItens.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ControleNFeCabItens.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DadosNFeDataSet.Itens_NFeDataTable = New DadosNFeDataSet.Itens_NFeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As DadosNFeDataSet.Itens_NFeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As DadosNFeDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Itens_NFe")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
