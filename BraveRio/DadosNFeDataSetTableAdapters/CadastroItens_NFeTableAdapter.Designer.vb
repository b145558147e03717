Option Strict Off
Option Explicit On

Namespace DadosNFeDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CadastroItens_NFeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CadastroItens_NFe"
            tableMapping.ColumnMappings.Add("ControleCadItensNFe", "ControleCadItensNFe")
            tableMapping.ColumnMappings.Add("cProdutoCadItensNFe", "cProdutoCadItensNFe")
            tableMapping.ColumnMappings.Add("cEANCadItensNFe", "cEANCadItensNFe")
            tableMapping.ColumnMappings.Add("NomeProdutoCadItensNFe", "NomeProdutoCadItensNFe")
            tableMapping.ColumnMappings.Add("NCMCadItensNFe", "NCMCadItensNFe")
            tableMapping.ColumnMappings.Add("NveOpcCadItensNFe", "NveOpcCadItensNFe")
            tableMapping.ColumnMappings.Add("EXTIPECadItensNFe", "EXTIPECadItensNFe")
            tableMapping.ColumnMappings.Add("CFOPCadItensNFe", "CFOPCadItensNFe")
            tableMapping.ColumnMappings.Add("uComercializacaoCadItensNFe", "uComercializacaoCadItensNFe")
            tableMapping.ColumnMappings.Add("qComercializacaoCadItensNFe", "qComercializacaoCadItensNFe")
            tableMapping.ColumnMappings.Add("vUnComercializacaoCadItensNFe", "vUnComercializacaoCadItensNFe")
            tableMapping.ColumnMappings.Add("cEANTributacaoCadItensNFe", "cEANTributacaoCadItensNFe")
            tableMapping.ColumnMappings.Add("uTributacaoCadItensNFe", "uTributacaoCadItensNFe")
            tableMapping.ColumnMappings.Add("qTributacaoCadItensNFe", "qTributacaoCadItensNFe")
            tableMapping.ColumnMappings.Add("vUnTributacaoCadItensNFe", "vUnTributacaoCadItensNFe")
            tableMapping.ColumnMappings.Add("OrigemImpCadItensNFe", "OrigemImpCadItensNFe")
            tableMapping.ColumnMappings.Add("CSTImpCadItensNFe", "CSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("CSOSNImpCadItensNFe", "CSOSNImpCadItensNFe")
            tableMapping.ColumnMappings.Add("ModBaseCalcImpCadItensNFe", "ModBaseCalcImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pRedBCImpCadItensNFe", "pRedBCImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vBaseCalcImpCadItensNFe", "vBaseCalcImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pICMSImpCadItensNFe", "pICMSImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vICMSImpCadItensNFe", "vICMSImpCadItensNFe")
            tableMapping.ColumnMappings.Add("ModBaseCalcSTImpCadItensNFe", "ModBaseCalcSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pMVASTImpCadItensNFe", "pMVASTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pRedBCSTImpCadItensNFe", "pRedBCSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vBaseCalcSTImpCadItensNFe", "vBaseCalcSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pICMSSTImpCadItensNFe", "pICMSSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vICMSSTImpCadItensNFe", "vICMSSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vBaseCalcSTRetImpCadItensNFe", "vBaseCalcSTRetImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vICMSRetImpCadItensNFe", "vICMSRetImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vBCSTDestImpCadItensNFe", "vBCSTDestImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vICMSSTDestImpCadItensNFe", "vICMSSTDestImpCadItensNFe")
            tableMapping.ColumnMappings.Add("MotDestICMSImpCadItensNFe", "MotDestICMSImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pBCOpImpCadItensNFe", "pBCOpImpCadItensNFe")
            tableMapping.ColumnMappings.Add("UFSTImpCadItensNFe", "UFSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pCredSNImpCadItensNFe", "pCredSNImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vCredICMSSNImpCadItensNFe", "vCredICMSSNImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vICMSDesonImpCadItensNFe", "vICMSDesonImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vICMSOpImpCadItensNFe", "vICMSOpImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pDifImpCadItensNFe", "pDifImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vICMSDIFImpCadItensNFe", "vICMSDIFImpCadItensNFe")
            tableMapping.ColumnMappings.Add("clEnqImpCadItensNFe", "clEnqImpCadItensNFe")
            tableMapping.ColumnMappings.Add("CNPJProdImpCadItensNFe", "CNPJProdImpCadItensNFe")
            tableMapping.ColumnMappings.Add("cSeloImpCadItensNFe", "cSeloImpCadItensNFe")
            tableMapping.ColumnMappings.Add("cEnqImpCadItensNFe", "cEnqImpCadItensNFe")
            tableMapping.ColumnMappings.Add("CSTIPIImpCadItensNFe", "CSTIPIImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vBaseCalcIPIImpCadItensNFe", "vBaseCalcIPIImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pIPIImpCadItensNFe", "pIPIImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vIPIImpCadItensNFe", "vIPIImpCadItensNFe")
            tableMapping.ColumnMappings.Add("qUnidImpCadItensNFe", "qUnidImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vUnidImpCadItensNFe", "vUnidImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vBaseCalcIInfoImpCadItensNFe", "vBaseCalcIInfoImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vDespAduImpCadItensNFe", "vDespAduImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vIInfoImpCadItensNFe", "vIInfoImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vIOFImpCadItensNFe", "vIOFImpCadItensNFe")
            tableMapping.ColumnMappings.Add("CSTPISImpCadItensNFe", "CSTPISImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vBaseCalcPISImpCadItensNFe", "vBaseCalcPISImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pPISImpCadItensNFe", "pPISImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vPISImpCadItensNFe", "vPISImpCadItensNFe")
            tableMapping.ColumnMappings.Add("qBaseCalcProdPISImpCadItensNFe", "qBaseCalcProdPISImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vAliqProdPISImpCadItensNFe", "vAliqProdPISImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vBaseCalcPISSTImpCadItensNFe", "vBaseCalcPISSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pPISSTImpCadItensNFe", "pPISSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vPISSTImpCadItensNFe", "vPISSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("qBaseCalcProdPISSTImpCadItensNFe", "qBaseCalcProdPISSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vAliqProdPISSTImpCadItensNFe", "vAliqProdPISSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("CSTCofinsImpCadItensNFe", "CSTCofinsImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vBaseCalcCofinsImpCadItensNFe", "vBaseCalcCofinsImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pCofinsImpCadItensNFe", "pCofinsImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vCofinsImpCadItensNFe", "vCofinsImpCadItensNFe")
            tableMapping.ColumnMappings.Add("qBaseCalcProdCofinsImpCadItensNFe", "qBaseCalcProdCofinsImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vAliqProdCofinsImpCadItensNFe", "vAliqProdCofinsImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vBaseCalcCofinsSTImpCadItensNFe", "vBaseCalcCofinsSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("pCofinsSTImpCadItensNFe", "pCofinsSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vCofinsSTImpCadItensNFe", "vCofinsSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("qBaseCalcCofinsSTImpCadItensNFe", "qBaseCalcCofinsSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vAliqProdCofinsSTImpCadItensNFe", "vAliqProdCofinsSTImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vBaseCalcISSQNImpCadItensNFe", "vBaseCalcISSQNImpCadItensNFe")
            tableMapping.ColumnMappings.Add("vAliqSSQNImpCadItensNFe", "vAliqSSQNImpCadItensNFe")
            tableMapping.ColumnMappings.Add("cMunFGSSQNImpCadItensNFe", "cMunFGSSQNImpCadItensNFe")
            tableMapping.ColumnMappings.Add("cLisServSSQNImpCadItensNFe", "cLisServSSQNImpCadItensNFe")
            tableMapping.ColumnMappings.Add("cSitTribSSQNImpCadItensNFe", "cSitTribSSQNImpCadItensNFe")
            tableMapping.ColumnMappings.Add("InfoAdicionalProdCadItensNFe", "InfoAdicionalProdCadItensNFe")
            tableMapping.ColumnMappings.Add("CESTCadItensNFe", "CESTCadItensNFe")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [CadastroItens_NFe] WHERE ([ControleCadItensNFe] = @Original_Control"& _ 
                "eCadItensNFe)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControleCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleCadItensNFe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [CadastroItens_NFe] ([cProdutoCadItensNFe], [cEANCadItensNFe], [Nome"& _ 
                "ProdutoCadItensNFe], [NCMCadItensNFe], [NveOpcCadItensNFe], [EXTIPECadItensNFe],"& _ 
                " [CFOPCadItensNFe], [uComercializacaoCadItensNFe], [qComercializacaoCadItensNFe]"& _ 
                ", [vUnComercializacaoCadItensNFe], [cEANTributacaoCadItensNFe], [uTributacaoCadI"& _ 
                "tensNFe], [qTributacaoCadItensNFe], [vUnTributacaoCadItensNFe], [OrigemImpCadIte"& _ 
                "nsNFe], [CSTImpCadItensNFe], [CSOSNImpCadItensNFe], [ModBaseCalcImpCadItensNFe],"& _ 
                " [pRedBCImpCadItensNFe], [vBaseCalcImpCadItensNFe], [pICMSImpCadItensNFe], [vICM"& _ 
                "SImpCadItensNFe], [ModBaseCalcSTImpCadItensNFe], [pMVASTImpCadItensNFe], [pRedBC"& _ 
                "STImpCadItensNFe], [vBaseCalcSTImpCadItensNFe], [pICMSSTImpCadItensNFe], [vICMSS"& _ 
                "TImpCadItensNFe], [vBaseCalcSTRetImpCadItensNFe], [vICMSRetImpCadItensNFe], [vBC"& _ 
                "STDestImpCadItensNFe], [vICMSSTDestImpCadItensNFe], [MotDestICMSImpCadItensNFe],"& _ 
                " [pBCOpImpCadItensNFe], [UFSTImpCadItensNFe], [pCredSNImpCadItensNFe], [vCredICM"& _ 
                "SSNImpCadItensNFe], [vICMSDesonImpCadItensNFe], [vICMSOpImpCadItensNFe], [pDifIm"& _ 
                "pCadItensNFe], [vICMSDIFImpCadItensNFe], [clEnqImpCadItensNFe], [CNPJProdImpCadI"& _ 
                "tensNFe], [cSeloImpCadItensNFe], [cEnqImpCadItensNFe], [CSTIPIImpCadItensNFe], ["& _ 
                "vBaseCalcIPIImpCadItensNFe], [pIPIImpCadItensNFe], [vIPIImpCadItensNFe], [qUnidI"& _ 
                "mpCadItensNFe], [vUnidImpCadItensNFe], [vBaseCalcIInfoImpCadItensNFe], [vDespAdu"& _ 
                "ImpCadItensNFe], [vIInfoImpCadItensNFe], [vIOFImpCadItensNFe], [CSTPISImpCadIten"& _ 
                "sNFe], [vBaseCalcPISImpCadItensNFe], [pPISImpCadItensNFe], [vPISImpCadItensNFe],"& _ 
                " [qBaseCalcProdPISImpCadItensNFe], [vAliqProdPISImpCadItensNFe], [vBaseCalcPISST"& _ 
                "ImpCadItensNFe], [pPISSTImpCadItensNFe], [vPISSTImpCadItensNFe], [qBaseCalcProdP"& _ 
                "ISSTImpCadItensNFe], [vAliqProdPISSTImpCadItensNFe], [CSTCofinsImpCadItensNFe], "& _ 
                "[vBaseCalcCofinsImpCadItensNFe], [pCofinsImpCadItensNFe], [vCofinsImpCadItensNFe"& _ 
                "], [qBaseCalcProdCofinsImpCadItensNFe], [vAliqProdCofinsImpCadItensNFe], [vBaseC"& _ 
                "alcCofinsSTImpCadItensNFe], [pCofinsSTImpCadItensNFe], [vCofinsSTImpCadItensNFe]"& _ 
                ", [qBaseCalcCofinsSTImpCadItensNFe], [vAliqProdCofinsSTImpCadItensNFe], [vBaseCa"& _ 
                "lcISSQNImpCadItensNFe], [vAliqSSQNImpCadItensNFe], [cMunFGSSQNImpCadItensNFe], ["& _ 
                "cLisServSSQNImpCadItensNFe], [cSitTribSSQNImpCadItensNFe], [InfoAdicionalProdCad"& _ 
                "ItensNFe], [CESTCadItensNFe]) VALUES (@cProdutoCadItensNFe, @cEANCadItensNFe, @N"& _ 
                "omeProdutoCadItensNFe, @NCMCadItensNFe, @NveOpcCadItensNFe, @EXTIPECadItensNFe, "& _ 
                "@CFOPCadItensNFe, @uComercializacaoCadItensNFe, @qComercializacaoCadItensNFe, @v"& _ 
                "UnComercializacaoCadItensNFe, @cEANTributacaoCadItensNFe, @uTributacaoCadItensNF"& _ 
                "e, @qTributacaoCadItensNFe, @vUnTributacaoCadItensNFe, @OrigemImpCadItensNFe, @C"& _ 
                "STImpCadItensNFe, @CSOSNImpCadItensNFe, @ModBaseCalcImpCadItensNFe, @pRedBCImpCa"& _ 
                "dItensNFe, @vBaseCalcImpCadItensNFe, @pICMSImpCadItensNFe, @vICMSImpCadItensNFe,"& _ 
                " @ModBaseCalcSTImpCadItensNFe, @pMVASTImpCadItensNFe, @pRedBCSTImpCadItensNFe, @"& _ 
                "vBaseCalcSTImpCadItensNFe, @pICMSSTImpCadItensNFe, @vICMSSTImpCadItensNFe, @vBas"& _ 
                "eCalcSTRetImpCadItensNFe, @vICMSRetImpCadItensNFe, @vBCSTDestImpCadItensNFe, @vI"& _ 
                "CMSSTDestImpCadItensNFe, @MotDestICMSImpCadItensNFe, @pBCOpImpCadItensNFe, @UFST"& _ 
                "ImpCadItensNFe, @pCredSNImpCadItensNFe, @vCredICMSSNImpCadItensNFe, @vICMSDesonI"& _ 
                "mpCadItensNFe, @vICMSOpImpCadItensNFe, @pDifImpCadItensNFe, @vICMSDIFImpCadItens"& _ 
                "NFe, @clEnqImpCadItensNFe, @CNPJProdImpCadItensNFe, @cSeloImpCadItensNFe, @cEnqI"& _ 
                "mpCadItensNFe, @CSTIPIImpCadItensNFe, @vBaseCalcIPIImpCadItensNFe, @pIPIImpCadIt"& _ 
                "ensNFe, @vIPIImpCadItensNFe, @qUnidImpCadItensNFe, @vUnidImpCadItensNFe, @vBaseC"& _ 
                "alcIInfoImpCadItensNFe, @vDespAduImpCadItensNFe, @vIInfoImpCadItensNFe, @vIOFImp"& _ 
                "CadItensNFe, @CSTPISImpCadItensNFe, @vBaseCalcPISImpCadItensNFe, @pPISImpCadIten"& _ 
                "sNFe, @vPISImpCadItensNFe, @qBaseCalcProdPISImpCadItensNFe, @vAliqProdPISImpCadI"& _ 
                "tensNFe, @vBaseCalcPISSTImpCadItensNFe, @pPISSTImpCadItensNFe, @vPISSTImpCadIten"& _ 
                "sNFe, @qBaseCalcProdPISSTImpCadItensNFe, @vAliqProdPISSTImpCadItensNFe, @CSTCofi"& _ 
                "nsImpCadItensNFe, @vBaseCalcCofinsImpCadItensNFe, @pCofinsImpCadItensNFe, @vCofi"& _ 
                "nsImpCadItensNFe, @qBaseCalcProdCofinsImpCadItensNFe, @vAliqProdCofinsImpCadIten"& _ 
                "sNFe, @vBaseCalcCofinsSTImpCadItensNFe, @pCofinsSTImpCadItensNFe, @vCofinsSTImpC"& _ 
                "adItensNFe, @qBaseCalcCofinsSTImpCadItensNFe, @vAliqProdCofinsSTImpCadItensNFe, "& _ 
                "@vBaseCalcISSQNImpCadItensNFe, @vAliqSSQNImpCadItensNFe, @cMunFGSSQNImpCadItensN"& _ 
                "Fe, @cLisServSSQNImpCadItensNFe, @cSitTribSSQNImpCadItensNFe, @InfoAdicionalProd"& _ 
                "CadItensNFe, @CESTCadItensNFe);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ControleCadItensNFe, cProdutoCadItensNFe, cEANCadItensNFe, NomeProdutoCad"& _ 
                "ItensNFe, NCMCadItensNFe, NveOpcCadItensNFe, EXTIPECadItensNFe, CFOPCadItensNFe,"& _ 
                " uComercializacaoCadItensNFe, qComercializacaoCadItensNFe, vUnComercializacaoCad"& _ 
                "ItensNFe, cEANTributacaoCadItensNFe, uTributacaoCadItensNFe, qTributacaoCadItens"& _ 
                "NFe, vUnTributacaoCadItensNFe, OrigemImpCadItensNFe, CSTImpCadItensNFe, CSOSNImp"& _ 
                "CadItensNFe, ModBaseCalcImpCadItensNFe, pRedBCImpCadItensNFe, vBaseCalcImpCadIte"& _ 
                "nsNFe, pICMSImpCadItensNFe, vICMSImpCadItensNFe, ModBaseCalcSTImpCadItensNFe, pM"& _ 
                "VASTImpCadItensNFe, pRedBCSTImpCadItensNFe, vBaseCalcSTImpCadItensNFe, pICMSSTIm"& _ 
                "pCadItensNFe, vICMSSTImpCadItensNFe, vBaseCalcSTRetImpCadItensNFe, vICMSRetImpCa"& _ 
                "dItensNFe, vBCSTDestImpCadItensNFe, vICMSSTDestImpCadItensNFe, MotDestICMSImpCad"& _ 
                "ItensNFe, pBCOpImpCadItensNFe, UFSTImpCadItensNFe, pCredSNImpCadItensNFe, vCredI"& _ 
                "CMSSNImpCadItensNFe, vICMSDesonImpCadItensNFe, vICMSOpImpCadItensNFe, pDifImpCad"& _ 
                "ItensNFe, vICMSDIFImpCadItensNFe, clEnqImpCadItensNFe, CNPJProdImpCadItensNFe, c"& _ 
                "SeloImpCadItensNFe, cEnqImpCadItensNFe, CSTIPIImpCadItensNFe, vBaseCalcIPIImpCad"& _ 
                "ItensNFe, pIPIImpCadItensNFe, vIPIImpCadItensNFe, qUnidImpCadItensNFe, vUnidImpC"& _ 
                "adItensNFe, vBaseCalcIInfoImpCadItensNFe, vDespAduImpCadItensNFe, vIInfoImpCadIt"& _ 
                "ensNFe, vIOFImpCadItensNFe, CSTPISImpCadItensNFe, vBaseCalcPISImpCadItensNFe, pP"& _ 
                "ISImpCadItensNFe, vPISImpCadItensNFe, qBaseCalcProdPISImpCadItensNFe, vAliqProdP"& _ 
                "ISImpCadItensNFe, vBaseCalcPISSTImpCadItensNFe, pPISSTImpCadItensNFe, vPISSTImpC"& _ 
                "adItensNFe, qBaseCalcProdPISSTImpCadItensNFe, vAliqProdPISSTImpCadItensNFe, CSTC"& _ 
                "ofinsImpCadItensNFe, vBaseCalcCofinsImpCadItensNFe, pCofinsImpCadItensNFe, vCofi"& _ 
                "nsImpCadItensNFe, qBaseCalcProdCofinsImpCadItensNFe, vAliqProdCofinsImpCadItensN"& _ 
                "Fe, vBaseCalcCofinsSTImpCadItensNFe, pCofinsSTImpCadItensNFe, vCofinsSTImpCadIte"& _ 
                "nsNFe, qBaseCalcCofinsSTImpCadItensNFe, vAliqProdCofinsSTImpCadItensNFe, vBaseCa"& _ 
                "lcISSQNImpCadItensNFe, vAliqSSQNImpCadItensNFe, cMunFGSSQNImpCadItensNFe, cLisSe"& _ 
                "rvSSQNImpCadItensNFe, cSitTribSSQNImpCadItensNFe, InfoAdicionalProdCadItensNFe, "& _ 
                "CESTCadItensNFe FROM CadastroItens_NFe WHERE (ControleCadItensNFe = SCOPE_IDENTI"& _ 
                "TY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cProdutoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cProdutoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cEANCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cEANCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeProdutoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeProdutoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NCMCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NCMCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NveOpcCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NveOpcCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EXTIPECadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EXTIPECadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFOPCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFOPCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uComercializacaoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uComercializacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qComercializacaoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qComercializacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vUnComercializacaoCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vUnComercializacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cEANTributacaoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cEANTributacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uTributacaoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uTributacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTributacaoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTributacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vUnTributacaoCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vUnTributacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrigemImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrigemImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSTImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSOSNImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSOSNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModBaseCalcImpCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModBaseCalcImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pRedBCImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pRedBCImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pICMSImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pICMSImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModBaseCalcSTImpCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModBaseCalcSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pMVASTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pMVASTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pRedBCSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pRedBCSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pICMSSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pICMSSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcSTRetImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcSTRetImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSRetImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSRetImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBCSTDestImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBCSTDestImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSSTDestImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSSTDestImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MotDestICMSImpCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MotDestICMSImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pBCOpImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pBCOpImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFSTImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UFSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pCredSNImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pCredSNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vCredICMSSNImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vCredICMSSNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSDesonImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSDesonImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSOpImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSOpImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pDifImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pDifImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSDIFImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSDIFImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@clEnqImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "clEnqImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CNPJProdImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CNPJProdImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cSeloImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cSeloImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cEnqImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cEnqImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSTIPIImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSTIPIImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcIPIImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcIPIImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pIPIImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pIPIImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vIPIImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIPIImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qUnidImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qUnidImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vUnidImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vUnidImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcIInfoImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcIInfoImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vDespAduImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vDespAduImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vIInfoImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIInfoImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vIOFImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIOFImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSTPISImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSTPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcPISImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pPISImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vPISImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qBaseCalcProdPISImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qBaseCalcProdPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vAliqProdPISImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vAliqProdPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcPISSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcPISSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pPISSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pPISSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vPISSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vPISSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qBaseCalcProdPISSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qBaseCalcProdPISSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vAliqProdPISSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vAliqProdPISSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSTCofinsImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSTCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcCofinsImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pCofinsImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vCofinsImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qBaseCalcProdCofinsImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qBaseCalcProdCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vAliqProdCofinsImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vAliqProdCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcCofinsSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcCofinsSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pCofinsSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pCofinsSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vCofinsSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vCofinsSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qBaseCalcCofinsSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qBaseCalcCofinsSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vAliqProdCofinsSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vAliqProdCofinsSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcISSQNImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcISSQNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vAliqSSQNImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vAliqSSQNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cMunFGSSQNImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cMunFGSSQNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cLisServSSQNImpCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cLisServSSQNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cSitTribSSQNImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cSitTribSSQNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfoAdicionalProdCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfoAdicionalProdCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CESTCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CESTCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [CadastroItens_NFe] SET [cProdutoCadItensNFe] = @cProdutoCadItensNFe, [cE"& _ 
                "ANCadItensNFe] = @cEANCadItensNFe, [NomeProdutoCadItensNFe] = @NomeProdutoCadIte"& _ 
                "nsNFe, [NCMCadItensNFe] = @NCMCadItensNFe, [NveOpcCadItensNFe] = @NveOpcCadItens"& _ 
                "NFe, [EXTIPECadItensNFe] = @EXTIPECadItensNFe, [CFOPCadItensNFe] = @CFOPCadItens"& _ 
                "NFe, [uComercializacaoCadItensNFe] = @uComercializacaoCadItensNFe, [qComercializ"& _ 
                "acaoCadItensNFe] = @qComercializacaoCadItensNFe, [vUnComercializacaoCadItensNFe]"& _ 
                " = @vUnComercializacaoCadItensNFe, [cEANTributacaoCadItensNFe] = @cEANTributacao"& _ 
                "CadItensNFe, [uTributacaoCadItensNFe] = @uTributacaoCadItensNFe, [qTributacaoCad"& _ 
                "ItensNFe] = @qTributacaoCadItensNFe, [vUnTributacaoCadItensNFe] = @vUnTributacao"& _ 
                "CadItensNFe, [OrigemImpCadItensNFe] = @OrigemImpCadItensNFe, [CSTImpCadItensNFe]"& _ 
                " = @CSTImpCadItensNFe, [CSOSNImpCadItensNFe] = @CSOSNImpCadItensNFe, [ModBaseCal"& _ 
                "cImpCadItensNFe] = @ModBaseCalcImpCadItensNFe, [pRedBCImpCadItensNFe] = @pRedBCI"& _ 
                "mpCadItensNFe, [vBaseCalcImpCadItensNFe] = @vBaseCalcImpCadItensNFe, [pICMSImpCa"& _ 
                "dItensNFe] = @pICMSImpCadItensNFe, [vICMSImpCadItensNFe] = @vICMSImpCadItensNFe,"& _ 
                " [ModBaseCalcSTImpCadItensNFe] = @ModBaseCalcSTImpCadItensNFe, [pMVASTImpCadIten"& _ 
                "sNFe] = @pMVASTImpCadItensNFe, [pRedBCSTImpCadItensNFe] = @pRedBCSTImpCadItensNF"& _ 
                "e, [vBaseCalcSTImpCadItensNFe] = @vBaseCalcSTImpCadItensNFe, [pICMSSTImpCadItens"& _ 
                "NFe] = @pICMSSTImpCadItensNFe, [vICMSSTImpCadItensNFe] = @vICMSSTImpCadItensNFe,"& _ 
                " [vBaseCalcSTRetImpCadItensNFe] = @vBaseCalcSTRetImpCadItensNFe, [vICMSRetImpCad"& _ 
                "ItensNFe] = @vICMSRetImpCadItensNFe, [vBCSTDestImpCadItensNFe] = @vBCSTDestImpCa"& _ 
                "dItensNFe, [vICMSSTDestImpCadItensNFe] = @vICMSSTDestImpCadItensNFe, [MotDestICM"& _ 
                "SImpCadItensNFe] = @MotDestICMSImpCadItensNFe, [pBCOpImpCadItensNFe] = @pBCOpImp"& _ 
                "CadItensNFe, [UFSTImpCadItensNFe] = @UFSTImpCadItensNFe, [pCredSNImpCadItensNFe]"& _ 
                " = @pCredSNImpCadItensNFe, [vCredICMSSNImpCadItensNFe] = @vCredICMSSNImpCadItens"& _ 
                "NFe, [vICMSDesonImpCadItensNFe] = @vICMSDesonImpCadItensNFe, [vICMSOpImpCadItens"& _ 
                "NFe] = @vICMSOpImpCadItensNFe, [pDifImpCadItensNFe] = @pDifImpCadItensNFe, [vICM"& _ 
                "SDIFImpCadItensNFe] = @vICMSDIFImpCadItensNFe, [clEnqImpCadItensNFe] = @clEnqImp"& _ 
                "CadItensNFe, [CNPJProdImpCadItensNFe] = @CNPJProdImpCadItensNFe, [cSeloImpCadIte"& _ 
                "nsNFe] = @cSeloImpCadItensNFe, [cEnqImpCadItensNFe] = @cEnqImpCadItensNFe, [CSTI"& _ 
                "PIImpCadItensNFe] = @CSTIPIImpCadItensNFe, [vBaseCalcIPIImpCadItensNFe] = @vBase"& _ 
                "CalcIPIImpCadItensNFe, [pIPIImpCadItensNFe] = @pIPIImpCadItensNFe, [vIPIImpCadIt"& _ 
                "ensNFe] = @vIPIImpCadItensNFe, [qUnidImpCadItensNFe] = @qUnidImpCadItensNFe, [vU"& _ 
                "nidImpCadItensNFe] = @vUnidImpCadItensNFe, [vBaseCalcIInfoImpCadItensNFe] = @vBa"& _ 
                "seCalcIInfoImpCadItensNFe, [vDespAduImpCadItensNFe] = @vDespAduImpCadItensNFe, ["& _ 
                "vIInfoImpCadItensNFe] = @vIInfoImpCadItensNFe, [vIOFImpCadItensNFe] = @vIOFImpCa"& _ 
                "dItensNFe, [CSTPISImpCadItensNFe] = @CSTPISImpCadItensNFe, [vBaseCalcPISImpCadIt"& _ 
                "ensNFe] = @vBaseCalcPISImpCadItensNFe, [pPISImpCadItensNFe] = @pPISImpCadItensNF"& _ 
                "e, [vPISImpCadItensNFe] = @vPISImpCadItensNFe, [qBaseCalcProdPISImpCadItensNFe] "& _ 
                "= @qBaseCalcProdPISImpCadItensNFe, [vAliqProdPISImpCadItensNFe] = @vAliqProdPISI"& _ 
                "mpCadItensNFe, [vBaseCalcPISSTImpCadItensNFe] = @vBaseCalcPISSTImpCadItensNFe, ["& _ 
                "pPISSTImpCadItensNFe] = @pPISSTImpCadItensNFe, [vPISSTImpCadItensNFe] = @vPISSTI"& _ 
                "mpCadItensNFe, [qBaseCalcProdPISSTImpCadItensNFe] = @qBaseCalcProdPISSTImpCadIte"& _ 
                "nsNFe, [vAliqProdPISSTImpCadItensNFe] = @vAliqProdPISSTImpCadItensNFe, [CSTCofin"& _ 
                "sImpCadItensNFe] = @CSTCofinsImpCadItensNFe, [vBaseCalcCofinsImpCadItensNFe] = @"& _ 
                "vBaseCalcCofinsImpCadItensNFe, [pCofinsImpCadItensNFe] = @pCofinsImpCadItensNFe,"& _ 
                " [vCofinsImpCadItensNFe] = @vCofinsImpCadItensNFe, [qBaseCalcProdCofinsImpCadIte"& _ 
                "nsNFe] = @qBaseCalcProdCofinsImpCadItensNFe, [vAliqProdCofinsImpCadItensNFe] = @"& _ 
                "vAliqProdCofinsImpCadItensNFe, [vBaseCalcCofinsSTImpCadItensNFe] = @vBaseCalcCof"& _ 
                "insSTImpCadItensNFe, [pCofinsSTImpCadItensNFe] = @pCofinsSTImpCadItensNFe, [vCof"& _ 
                "insSTImpCadItensNFe] = @vCofinsSTImpCadItensNFe, [qBaseCalcCofinsSTImpCadItensNF"& _ 
                "e] = @qBaseCalcCofinsSTImpCadItensNFe, [vAliqProdCofinsSTImpCadItensNFe] = @vAli"& _ 
                "qProdCofinsSTImpCadItensNFe, [vBaseCalcISSQNImpCadItensNFe] = @vBaseCalcISSQNImp"& _ 
                "CadItensNFe, [vAliqSSQNImpCadItensNFe] = @vAliqSSQNImpCadItensNFe, [cMunFGSSQNIm"& _ 
                "pCadItensNFe] = @cMunFGSSQNImpCadItensNFe, [cLisServSSQNImpCadItensNFe] = @cLisS"& _ 
                "ervSSQNImpCadItensNFe, [cSitTribSSQNImpCadItensNFe] = @cSitTribSSQNImpCadItensNF"& _ 
                "e, [InfoAdicionalProdCadItensNFe] = @InfoAdicionalProdCadItensNFe, [CESTCadItens"& _ 
                "NFe] = @CESTCadItensNFe WHERE ([ControleCadItensNFe] = @Original_ControleCadIten"& _ 
                "sNFe);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ControleCadItensNFe, cProdutoCadItensNFe, cEANCadItensNFe, NomeProdutoCad"& _ 
                "ItensNFe, NCMCadItensNFe, NveOpcCadItensNFe, EXTIPECadItensNFe, CFOPCadItensNFe,"& _ 
                " uComercializacaoCadItensNFe, qComercializacaoCadItensNFe, vUnComercializacaoCad"& _ 
                "ItensNFe, cEANTributacaoCadItensNFe, uTributacaoCadItensNFe, qTributacaoCadItens"& _ 
                "NFe, vUnTributacaoCadItensNFe, OrigemImpCadItensNFe, CSTImpCadItensNFe, CSOSNImp"& _ 
                "CadItensNFe, ModBaseCalcImpCadItensNFe, pRedBCImpCadItensNFe, vBaseCalcImpCadIte"& _ 
                "nsNFe, pICMSImpCadItensNFe, vICMSImpCadItensNFe, ModBaseCalcSTImpCadItensNFe, pM"& _ 
                "VASTImpCadItensNFe, pRedBCSTImpCadItensNFe, vBaseCalcSTImpCadItensNFe, pICMSSTIm"& _ 
                "pCadItensNFe, vICMSSTImpCadItensNFe, vBaseCalcSTRetImpCadItensNFe, vICMSRetImpCa"& _ 
                "dItensNFe, vBCSTDestImpCadItensNFe, vICMSSTDestImpCadItensNFe, MotDestICMSImpCad"& _ 
                "ItensNFe, pBCOpImpCadItensNFe, UFSTImpCadItensNFe, pCredSNImpCadItensNFe, vCredI"& _ 
                "CMSSNImpCadItensNFe, vICMSDesonImpCadItensNFe, vICMSOpImpCadItensNFe, pDifImpCad"& _ 
                "ItensNFe, vICMSDIFImpCadItensNFe, clEnqImpCadItensNFe, CNPJProdImpCadItensNFe, c"& _ 
                "SeloImpCadItensNFe, cEnqImpCadItensNFe, CSTIPIImpCadItensNFe, vBaseCalcIPIImpCad"& _ 
                "ItensNFe, pIPIImpCadItensNFe, vIPIImpCadItensNFe, qUnidImpCadItensNFe, vUnidImpC"& _ 
                "adItensNFe, vBaseCalcIInfoImpCadItensNFe, vDespAduImpCadItensNFe, vIInfoImpCadIt"& _ 
                "ensNFe, vIOFImpCadItensNFe, CSTPISImpCadItensNFe, vBaseCalcPISImpCadItensNFe, pP"& _ 
                "ISImpCadItensNFe, vPISImpCadItensNFe, qBaseCalcProdPISImpCadItensNFe, vAliqProdP"& _ 
                "ISImpCadItensNFe, vBaseCalcPISSTImpCadItensNFe, pPISSTImpCadItensNFe, vPISSTImpC"& _ 
                "adItensNFe, qBaseCalcProdPISSTImpCadItensNFe, vAliqProdPISSTImpCadItensNFe, CSTC"& _ 
                "ofinsImpCadItensNFe, vBaseCalcCofinsImpCadItensNFe, pCofinsImpCadItensNFe, vCofi"& _ 
                "nsImpCadItensNFe, qBaseCalcProdCofinsImpCadItensNFe, vAliqProdCofinsImpCadItensN"& _ 
                "Fe, vBaseCalcCofinsSTImpCadItensNFe, pCofinsSTImpCadItensNFe, vCofinsSTImpCadIte"& _ 
                "nsNFe, qBaseCalcCofinsSTImpCadItensNFe, vAliqProdCofinsSTImpCadItensNFe, vBaseCa"& _ 
                "lcISSQNImpCadItensNFe, vAliqSSQNImpCadItensNFe, cMunFGSSQNImpCadItensNFe, cLisSe"& _ 
                "rvSSQNImpCadItensNFe, cSitTribSSQNImpCadItensNFe, InfoAdicionalProdCadItensNFe, "& _ 
                "CESTCadItensNFe FROM CadastroItens_NFe WHERE (ControleCadItensNFe = @ControleCad"& _ 
                "ItensNFe)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cProdutoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cProdutoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cEANCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cEANCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeProdutoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeProdutoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NCMCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NCMCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NveOpcCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NveOpcCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EXTIPECadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EXTIPECadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFOPCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFOPCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uComercializacaoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uComercializacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qComercializacaoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qComercializacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vUnComercializacaoCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vUnComercializacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cEANTributacaoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cEANTributacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uTributacaoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uTributacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qTributacaoCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qTributacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vUnTributacaoCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vUnTributacaoCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrigemImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrigemImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSTImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSOSNImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSOSNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModBaseCalcImpCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModBaseCalcImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pRedBCImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pRedBCImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pICMSImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pICMSImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModBaseCalcSTImpCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModBaseCalcSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pMVASTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pMVASTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pRedBCSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pRedBCSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pICMSSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pICMSSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcSTRetImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcSTRetImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSRetImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSRetImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBCSTDestImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBCSTDestImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSSTDestImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSSTDestImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MotDestICMSImpCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MotDestICMSImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pBCOpImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pBCOpImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFSTImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UFSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pCredSNImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pCredSNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vCredICMSSNImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vCredICMSSNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSDesonImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSDesonImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSOpImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSOpImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pDifImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pDifImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vICMSDIFImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vICMSDIFImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@clEnqImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "clEnqImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CNPJProdImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CNPJProdImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cSeloImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cSeloImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cEnqImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cEnqImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSTIPIImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSTIPIImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcIPIImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcIPIImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pIPIImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pIPIImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vIPIImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIPIImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qUnidImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qUnidImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vUnidImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vUnidImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcIInfoImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcIInfoImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vDespAduImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vDespAduImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vIInfoImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIInfoImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vIOFImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vIOFImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSTPISImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSTPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcPISImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pPISImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vPISImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qBaseCalcProdPISImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qBaseCalcProdPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vAliqProdPISImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vAliqProdPISImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcPISSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcPISSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pPISSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pPISSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vPISSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vPISSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qBaseCalcProdPISSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qBaseCalcProdPISSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vAliqProdPISSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vAliqProdPISSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSTCofinsImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSTCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcCofinsImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pCofinsImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vCofinsImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qBaseCalcProdCofinsImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qBaseCalcProdCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vAliqProdCofinsImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vAliqProdCofinsImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcCofinsSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcCofinsSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pCofinsSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pCofinsSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vCofinsSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vCofinsSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@qBaseCalcCofinsSTImpCadItensNFe", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "qBaseCalcCofinsSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vAliqProdCofinsSTImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vAliqProdCofinsSTImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vBaseCalcISSQNImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vBaseCalcISSQNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vAliqSSQNImpCadItensNFe", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vAliqSSQNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cMunFGSSQNImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cMunFGSSQNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cLisServSSQNImpCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cLisServSSQNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@cSitTribSSQNImpCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "cSitTribSSQNImpCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InfoAdicionalProdCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InfoAdicionalProdCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CESTCadItensNFe", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CESTCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControleCadItensNFe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleCadItensNFe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControleCadItensNFe", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleCadItensNFe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.BraveRio.My.MySettings.Default.DadosNFeConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ControleCadItensNFe, cProdutoCadItensNFe, cEANCadItensNFe, NomeProdutoCad"& _ 
                "ItensNFe, NCMCadItensNFe, NveOpcCadItensNFe, EXTIPECadItensNFe, CFOPCadItensNFe,"& _ 
                " uComercializacaoCadItensNFe, qComercializacaoCadItensNFe, vUnComercializacaoCad"& _ 
                "ItensNFe, cEANTributacaoCadItensNFe, uTributacaoCadItensNFe, qTributacaoCadItens"& _ 
                "NFe, vUnTributacaoCadItensNFe, OrigemImpCadItensNFe, CSTImpCadItensNFe, CSOSNImp"& _ 
                "CadItensNFe, ModBaseCalcImpCadItensNFe, pRedBCImpCadItensNFe, vBaseCalcImpCadIte"& _ 
                "nsNFe, pICMSImpCadItensNFe, vICMSImpCadItensNFe, ModBaseCalcSTImpCadItensNFe, pM"& _ 
                "VASTImpCadItensNFe, pRedBCSTImpCadItensNFe, vBaseCalcSTImpCadItensNFe, pICMSSTIm"& _ 
                "pCadItensNFe, vICMSSTImpCadItensNFe, vBaseCalcSTRetImpCadItensNFe, vICMSRetImpCa"& _ 
                "dItensNFe, vBCSTDestImpCadItensNFe, vICMSSTDestImpCadItensNFe, MotDestICMSImpCad"& _ 
                "ItensNFe, pBCOpImpCadItensNFe, UFSTImpCadItensNFe, pCredSNImpCadItensNFe, vCredI"& _ 
                "CMSSNImpCadItensNFe, vICMSDesonImpCadItensNFe, vICMSOpImpCadItensNFe, pDifImpCad"& _ 
                "ItensNFe, vICMSDIFImpCadItensNFe, clEnqImpCadItensNFe, CNPJProdImpCadItensNFe, c"& _ 
                "SeloImpCadItensNFe, cEnqImpCadItensNFe, CSTIPIImpCadItensNFe, vBaseCalcIPIImpCad"& _ 
                "ItensNFe, pIPIImpCadItensNFe, vIPIImpCadItensNFe, qUnidImpCadItensNFe, vUnidImpC"& _ 
                "adItensNFe, vBaseCalcIInfoImpCadItensNFe, vDespAduImpCadItensNFe, vIInfoImpCadIt"& _ 
                "ensNFe, vIOFImpCadItensNFe, CSTPISImpCadItensNFe, vBaseCalcPISImpCadItensNFe, pP"& _ 
                "ISImpCadItensNFe, vPISImpCadItensNFe, qBaseCalcProdPISImpCadItensNFe, vAliqProdP"& _ 
                "ISImpCadItensNFe, vBaseCalcPISSTImpCadItensNFe, pPISSTImpCadItensNFe, vPISSTImpC"& _ 
                "adItensNFe, qBaseCalcProdPISSTImpCadItensNFe, vAliqProdPISSTImpCadItensNFe, CSTC"& _ 
                "ofinsImpCadItensNFe, vBaseCalcCofinsImpCadItensNFe, pCofinsImpCadItensNFe, vCofi"& _ 
                "nsImpCadItensNFe, qBaseCalcProdCofinsImpCadItensNFe, vAliqProdCofinsImpCadItensN"& _ 
                "Fe, vBaseCalcCofinsSTImpCadItensNFe, pCofinsSTImpCadItensNFe, vCofinsSTImpCadIte"& _ 
                "nsNFe, qBaseCalcCofinsSTImpCadItensNFe, vAliqProdCofinsSTImpCadItensNFe, vBaseCa"& _ 
                "lcISSQNImpCadItensNFe, vAliqSSQNImpCadItensNFe, cMunFGSSQNImpCadItensNFe, cLisSe"& _ 
                "rvSSQNImpCadItensNFe, cSitTribSSQNImpCadItensNFe, InfoAdicionalProdCadItensNFe, "& _ 
                "CESTCadItensNFe FROM CadastroItens_NFe ORDER BY ControleCadItensNFe DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillDesc(ByVal dataTable As DadosNFeDataSet.CadastroItens_NFeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DadosNFeDataSet.CadastroItens_NFeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace
