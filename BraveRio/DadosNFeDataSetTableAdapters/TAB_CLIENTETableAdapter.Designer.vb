Option Strict Off
Option Explicit On

Namespace DadosNFeDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TAB_CLIENTETableAdapter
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
            tableMapping.DataSetTable = "TAB_CLIENTE"
            tableMapping.ColumnMappings.Add("ControleCliente", "ControleCliente")
            tableMapping.ColumnMappings.Add("CodigoCliente", "CodigoCliente")
            tableMapping.ColumnMappings.Add("EnderecoCliente", "EnderecoCliente")
            tableMapping.ColumnMappings.Add("BairroCliente", "BairroCliente")
            tableMapping.ColumnMappings.Add("CidadeCliente", "CidadeCliente")
            tableMapping.ColumnMappings.Add("EstadoCliente", "EstadoCliente")
            tableMapping.ColumnMappings.Add("CepCliente", "CepCliente")
            tableMapping.ColumnMappings.Add("TelefoneCliente", "TelefoneCliente")
            tableMapping.ColumnMappings.Add("RefBanCliente", "RefBanCliente")
            tableMapping.ColumnMappings.Add("DataCadastroCliente", "DataCadastroCliente")
            tableMapping.ColumnMappings.Add("TipoCliente", "TipoCliente")
            tableMapping.ColumnMappings.Add("VendedorCliente", "VendedorCliente")
            tableMapping.ColumnMappings.Add("ObsCliente", "ObsCliente")
            tableMapping.ColumnMappings.Add("eMailCliente", "eMailCliente")
            tableMapping.ColumnMappings.Add("NumCartaoCliente", "NumCartaoCliente")
            tableMapping.ColumnMappings.Add("ValidadeCliente", "ValidadeCliente")
            tableMapping.ColumnMappings.Add("CGCCliente", "CGCCliente")
            tableMapping.ColumnMappings.Add("LimiteCredCliente", "LimiteCredCliente")
            tableMapping.ColumnMappings.Add("ContatoCliente", "ContatoCliente")
            tableMapping.ColumnMappings.Add("InscricaoEstadCliente", "InscricaoEstadCliente")
            tableMapping.ColumnMappings.Add("AtividadeCliente", "AtividadeCliente")
            tableMapping.ColumnMappings.Add("FaxCliente", "FaxCliente")
            tableMapping.ColumnMappings.Add("FisicaCliente", "FisicaCliente")
            tableMapping.ColumnMappings.Add("JuridicaCliente", "JuridicaCliente")
            tableMapping.ColumnMappings.Add("IdentidadeCliente", "IdentidadeCliente")
            tableMapping.ColumnMappings.Add("CpfCliente", "CpfCliente")
            tableMapping.ColumnMappings.Add("NascimentoCliente", "NascimentoCliente")
            tableMapping.ColumnMappings.Add("FiliacaoCliente", "FiliacaoCliente")
            tableMapping.ColumnMappings.Add("ProfissaoCliente", "ProfissaoCliente")
            tableMapping.ColumnMappings.Add("FantasiaApelidoCliente", "FantasiaApelidoCliente")
            tableMapping.ColumnMappings.Add("UlTvendaCliente", "UlTvendaCliente")
            tableMapping.ColumnMappings.Add("InativoCliente", "InativoCliente")
            tableMapping.ColumnMappings.Add("RdMensalCliente", "RdMensalCliente")
            tableMapping.ColumnMappings.Add("EmpresaCliente", "EmpresaCliente")
            tableMapping.ColumnMappings.Add("DataCobrancaCliente", "DataCobrancaCliente")
            tableMapping.ColumnMappings.Add("ComplementoCliente", "ComplementoCliente")
            tableMapping.ColumnMappings.Add("CodRegimeTribCliente", "CodRegimeTribCliente")
            tableMapping.ColumnMappings.Add("RegimeTributarioCliente", "RegimeTributarioCliente")
            tableMapping.ColumnMappings.Add("CelularCliente", "CelularCliente")
            tableMapping.ColumnMappings.Add("CodMunicipioCliente", "CodMunicipioCliente")
            tableMapping.ColumnMappings.Add("NumeroCliente", "NumeroCliente")
            tableMapping.ColumnMappings.Add("TipoPrecoCliente", "TipoPrecoCliente")
            tableMapping.ColumnMappings.Add("CodPaisCliente", "CodPaisCliente")
            tableMapping.ColumnMappings.Add("MatriculaConvenioCliente", "MatriculaConvenioCliente")
            tableMapping.ColumnMappings.Add("TipoDocCliente", "TipoDocCliente")
            tableMapping.ColumnMappings.Add("DataUltFaturaCliente", "DataUltFaturaCliente")
            tableMapping.ColumnMappings.Add("LimiteCliente", "LimiteCliente")
            tableMapping.ColumnMappings.Add("SaldoLimite", "SaldoLimite")
            tableMapping.ColumnMappings.Add("ReceberCliente", "ReceberCliente")
            tableMapping.ColumnMappings.Add("RecebidasCliente", "RecebidasCliente")
            tableMapping.ColumnMappings.Add("VencidasCliente", "VencidasCliente")
            tableMapping.ColumnMappings.Add("UltimaVendaCliente", "UltimaVendaCliente")
            tableMapping.ColumnMappings.Add("DiaPagamentoCliente", "DiaPagamentoCliente")
            tableMapping.ColumnMappings.Add("TipoPrazoCliente", "TipoPrazoCliente")
            tableMapping.ColumnMappings.Add("CaixaCliente", "CaixaCliente")
            tableMapping.ColumnMappings.Add("UsuarioCliente", "UsuarioCliente")
            tableMapping.ColumnMappings.Add("DividaCliente", "DividaCliente")
            tableMapping.ColumnMappings.Add("JurosCliente", "JurosCliente")
            tableMapping.ColumnMappings.Add("ApagarCliente", "ApagarCliente")
            tableMapping.ColumnMappings.Add("RecebimentoEmCliente", "RecebimentoEmCliente")
            tableMapping.ColumnMappings.Add("EmitirReciboCliente", "EmitirReciboCliente")
            tableMapping.ColumnMappings.Add("BancoCliente", "BancoCliente")
            tableMapping.ColumnMappings.Add("AgenciaCliente", "AgenciaCliente")
            tableMapping.ColumnMappings.Add("ContaCliente", "ContaCliente")
            tableMapping.ColumnMappings.Add("nChequeCliente", "nChequeCliente")
            tableMapping.ColumnMappings.Add("EmitenteCliente", "EmitenteCliente")
            tableMapping.ColumnMappings.Add("DepositoCliente", "DepositoCliente")
            tableMapping.ColumnMappings.Add("Devolucao1Cliente", "Devolucao1Cliente")
            tableMapping.ColumnMappings.Add("Devolucao2Cliente", "Devolucao2Cliente")
            tableMapping.ColumnMappings.Add("RepresentacaoCliente", "RepresentacaoCliente")
            tableMapping.ColumnMappings.Add("ImagemCliente", "ImagemCliente")
            tableMapping.ColumnMappings.Add("LiberadoCliente", "LiberadoCliente")
            tableMapping.ColumnMappings.Add("BloqueadoPorAtrazoCliente", "BloqueadoPorAtrazoCliente")
            tableMapping.ColumnMappings.Add("BloqueadoPorAnalizeDeCreditoCliente", "BloqueadoPorAnalizeDeCreditoCliente")
            tableMapping.ColumnMappings.Add("BloqueadoPorCriterioDaGerenciaCliente", "BloqueadoPorCriterioDaGerenciaCliente")
            tableMapping.ColumnMappings.Add("DiasPagMensalCliente", "DiasPagMensalCliente")
            tableMapping.ColumnMappings.Add("DiasPagVencimentoCliente", "DiasPagVencimentoCliente")
            tableMapping.ColumnMappings.Add("CaminhoDaImagemCliente", "CaminhoDaImagemCliente")
            tableMapping.ColumnMappings.Add("ConjugueSocioCliente", "ConjugueSocioCliente")
            tableMapping.ColumnMappings.Add("PedidoVendaCliente", "PedidoVendaCliente")
            tableMapping.ColumnMappings.Add("ContratoFichaCliente", "ContratoFichaCliente")
            tableMapping.ColumnMappings.Add("ValorVencidoCliente", "ValorVencidoCliente")
            tableMapping.ColumnMappings.Add("MarcCliente", "MarcCliente")
            tableMapping.ColumnMappings.Add("IdEmpresaCliente", "IdEmpresaCliente")
            tableMapping.ColumnMappings.Add("NomeCliente", "NomeCliente")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TAB_CLIENTE] WHERE ([ControleCliente] = @Original_ControleCliente)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControleCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [TAB_CLIENTE] ([CodigoCliente], [EnderecoCliente], [BairroCliente], "& _ 
                "[CidadeCliente], [EstadoCliente], [CepCliente], [TelefoneCliente], [RefBanClient"& _ 
                "e], [DataCadastroCliente], [TipoCliente], [VendedorCliente], [ObsCliente], [eMai"& _ 
                "lCliente], [NumCartaoCliente], [ValidadeCliente], [CGCCliente], [LimiteCredClien"& _ 
                "te], [ContatoCliente], [InscricaoEstadCliente], [AtividadeCliente], [FaxCliente]"& _ 
                ", [FisicaCliente], [JuridicaCliente], [IdentidadeCliente], [CpfCliente], [Nascim"& _ 
                "entoCliente], [FiliacaoCliente], [ProfissaoCliente], [FantasiaApelidoCliente], ["& _ 
                "UlTvendaCliente], [InativoCliente], [RdMensalCliente], [EmpresaCliente], [DataCo"& _ 
                "brancaCliente], [ComplementoCliente], [CodRegimeTribCliente], [RegimeTributarioC"& _ 
                "liente], [CelularCliente], [CodMunicipioCliente], [NumeroCliente], [TipoPrecoCli"& _ 
                "ente], [CodPaisCliente], [MatriculaConvenioCliente], [TipoDocCliente], [DataUltF"& _ 
                "aturaCliente], [LimiteCliente], [SaldoLimite], [ReceberCliente], [RecebidasClien"& _ 
                "te], [VencidasCliente], [UltimaVendaCliente], [DiaPagamentoCliente], [TipoPrazoC"& _ 
                "liente], [CaixaCliente], [UsuarioCliente], [DividaCliente], [JurosCliente], [Apa"& _ 
                "garCliente], [RecebimentoEmCliente], [EmitirReciboCliente], [BancoCliente], [Age"& _ 
                "nciaCliente], [ContaCliente], [nChequeCliente], [EmitenteCliente], [DepositoClie"& _ 
                "nte], [Devolucao1Cliente], [Devolucao2Cliente], [RepresentacaoCliente], [ImagemC"& _ 
                "liente], [LiberadoCliente], [BloqueadoPorAtrazoCliente], [BloqueadoPorAnalizeDeC"& _ 
                "reditoCliente], [BloqueadoPorCriterioDaGerenciaCliente], [DiasPagMensalCliente],"& _ 
                " [DiasPagVencimentoCliente], [CaminhoDaImagemCliente], [ConjugueSocioCliente], ["& _ 
                "PedidoVendaCliente], [ContratoFichaCliente], [ValorVencidoCliente], [MarcCliente"& _ 
                "], [IdEmpresaCliente], [NomeCliente]) VALUES (@CodigoCliente, @EnderecoCliente, "& _ 
                "@BairroCliente, @CidadeCliente, @EstadoCliente, @CepCliente, @TelefoneCliente, @"& _ 
                "RefBanCliente, @DataCadastroCliente, @TipoCliente, @VendedorCliente, @ObsCliente"& _ 
                ", @eMailCliente, @NumCartaoCliente, @ValidadeCliente, @CGCCliente, @LimiteCredCl"& _ 
                "iente, @ContatoCliente, @InscricaoEstadCliente, @AtividadeCliente, @FaxCliente, "& _ 
                "@FisicaCliente, @JuridicaCliente, @IdentidadeCliente, @CpfCliente, @NascimentoCl"& _ 
                "iente, @FiliacaoCliente, @ProfissaoCliente, @FantasiaApelidoCliente, @UlTvendaCl"& _ 
                "iente, @InativoCliente, @RdMensalCliente, @EmpresaCliente, @DataCobrancaCliente,"& _ 
                " @ComplementoCliente, @CodRegimeTribCliente, @RegimeTributarioCliente, @CelularC"& _ 
                "liente, @CodMunicipioCliente, @NumeroCliente, @TipoPrecoCliente, @CodPaisCliente"& _ 
                ", @MatriculaConvenioCliente, @TipoDocCliente, @DataUltFaturaCliente, @LimiteClie"& _ 
                "nte, @SaldoLimite, @ReceberCliente, @RecebidasCliente, @VencidasCliente, @Ultima"& _ 
                "VendaCliente, @DiaPagamentoCliente, @TipoPrazoCliente, @CaixaCliente, @UsuarioCl"& _ 
                "iente, @DividaCliente, @JurosCliente, @ApagarCliente, @RecebimentoEmCliente, @Em"& _ 
                "itirReciboCliente, @BancoCliente, @AgenciaCliente, @ContaCliente, @nChequeClient"& _ 
                "e, @EmitenteCliente, @DepositoCliente, @Devolucao1Cliente, @Devolucao2Cliente, @"& _ 
                "RepresentacaoCliente, @ImagemCliente, @LiberadoCliente, @BloqueadoPorAtrazoClien"& _ 
                "te, @BloqueadoPorAnalizeDeCreditoCliente, @BloqueadoPorCriterioDaGerenciaCliente"& _ 
                ", @DiasPagMensalCliente, @DiasPagVencimentoCliente, @CaminhoDaImagemCliente, @Co"& _ 
                "njugueSocioCliente, @PedidoVendaCliente, @ContratoFichaCliente, @ValorVencidoCli"& _ 
                "ente, @MarcCliente, @IdEmpresaCliente, @NomeCliente);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ControleCliente, CodigoCliente, EnderecoCliente, BairroCliente, CidadeCli"& _ 
                "ente, EstadoCliente, CepCliente, TelefoneCliente, RefBanCliente, DataCadastroCli"& _ 
                "ente, TipoCliente, VendedorCliente, ObsCliente, eMailCliente, NumCartaoCliente, "& _ 
                "ValidadeCliente, CGCCliente, LimiteCredCliente, ContatoCliente, InscricaoEstadCl"& _ 
                "iente, AtividadeCliente, FaxCliente, FisicaCliente, JuridicaCliente, IdentidadeC"& _ 
                "liente, CpfCliente, NascimentoCliente, FiliacaoCliente, ProfissaoCliente, Fantas"& _ 
                "iaApelidoCliente, UlTvendaCliente, InativoCliente, RdMensalCliente, EmpresaClien"& _ 
                "te, DataCobrancaCliente, ComplementoCliente, CodRegimeTribCliente, RegimeTributa"& _ 
                "rioCliente, CelularCliente, CodMunicipioCliente, NumeroCliente, TipoPrecoCliente"& _ 
                ", CodPaisCliente, MatriculaConvenioCliente, TipoDocCliente, DataUltFaturaCliente"& _ 
                ", LimiteCliente, SaldoLimite, ReceberCliente, RecebidasCliente, VencidasCliente,"& _ 
                " UltimaVendaCliente, DiaPagamentoCliente, TipoPrazoCliente, CaixaCliente, Usuari"& _ 
                "oCliente, DividaCliente, JurosCliente, ApagarCliente, RecebimentoEmCliente, Emit"& _ 
                "irReciboCliente, BancoCliente, AgenciaCliente, ContaCliente, nChequeCliente, Emi"& _ 
                "tenteCliente, DepositoCliente, Devolucao1Cliente, Devolucao2Cliente, Representac"& _ 
                "aoCliente, ImagemCliente, LiberadoCliente, BloqueadoPorAtrazoCliente, BloqueadoP"& _ 
                "orAnalizeDeCreditoCliente, BloqueadoPorCriterioDaGerenciaCliente, DiasPagMensalC"& _ 
                "liente, DiasPagVencimentoCliente, CaminhoDaImagemCliente, ConjugueSocioCliente, "& _ 
                "PedidoVendaCliente, ContratoFichaCliente, ValorVencidoCliente, MarcCliente, IdEm"& _ 
                "presaCliente, NomeCliente FROM TAB_CLIENTE WHERE (ControleCliente = SCOPE_IDENTI"& _ 
                "TY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnderecoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnderecoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BairroCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BairroCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CidadeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CidadeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstadoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstadoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CepCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CepCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TelefoneCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TelefoneCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefBanCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefBanCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataCadastroCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataCadastroCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VendedorCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObsCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObsCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@eMailCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "eMailCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumCartaoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumCartaoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValidadeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValidadeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CGCCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CGCCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteCredCliente", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LimiteCredCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContatoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContatoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InscricaoEstadCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InscricaoEstadCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AtividadeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AtividadeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FaxCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaxCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FisicaCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FisicaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JuridicaCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JuridicaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdentidadeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdentidadeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CpfCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CpfCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NascimentoCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NascimentoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiliacaoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiliacaoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProfissaoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProfissaoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FantasiaApelidoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FantasiaApelidoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UlTvendaCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UlTvendaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InativoCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InativoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RdMensalCliente", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RdMensalCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmpresaCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmpresaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataCobrancaCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataCobrancaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComplementoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplementoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodRegimeTribCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodRegimeTribCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegimeTributarioCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimeTributarioCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CelularCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CelularCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodMunicipioCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodMunicipioCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPrecoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoPrecoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodPaisCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodPaisCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MatriculaConvenioCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MatriculaConvenioCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataUltFaturaCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataUltFaturaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LimiteCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaldoLimite", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaldoLimite", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReceberCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReceberCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecebidasCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecebidasCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VencidasCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VencidasCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UltimaVendaCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UltimaVendaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiaPagamentoCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiaPagamentoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPrazoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoPrazoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CaixaCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CaixaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DividaCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DividaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JurosCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JurosCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApagarCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApagarCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecebimentoEmCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecebimentoEmCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmitirReciboCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmitirReciboCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BancoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BancoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgenciaCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgenciaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContaCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nChequeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nChequeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmitenteCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmitenteCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepositoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucao1Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucao1Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucao2Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucao2Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RepresentacaoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RepresentacaoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImagemCliente", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImagemCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LiberadoCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LiberadoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BloqueadoPorAtrazoCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloqueadoPorAtrazoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BloqueadoPorAnalizeDeCreditoCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloqueadoPorAnalizeDeCreditoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BloqueadoPorCriterioDaGerenciaCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloqueadoPorCriterioDaGerenciaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiasPagMensalCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiasPagMensalCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiasPagVencimentoCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiasPagVencimentoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CaminhoDaImagemCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CaminhoDaImagemCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConjugueSocioCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConjugueSocioCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedidoVendaCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedidoVendaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContratoFichaCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContratoFichaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorVencidoCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorVencidoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarcCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdEmpresaCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdEmpresaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [TAB_CLIENTE] SET [CodigoCliente] = @CodigoCliente, [EnderecoCliente] = @"& _ 
                "EnderecoCliente, [BairroCliente] = @BairroCliente, [CidadeCliente] = @CidadeClie"& _ 
                "nte, [EstadoCliente] = @EstadoCliente, [CepCliente] = @CepCliente, [TelefoneClie"& _ 
                "nte] = @TelefoneCliente, [RefBanCliente] = @RefBanCliente, [DataCadastroCliente]"& _ 
                " = @DataCadastroCliente, [TipoCliente] = @TipoCliente, [VendedorCliente] = @Vend"& _ 
                "edorCliente, [ObsCliente] = @ObsCliente, [eMailCliente] = @eMailCliente, [NumCar"& _ 
                "taoCliente] = @NumCartaoCliente, [ValidadeCliente] = @ValidadeCliente, [CGCClien"& _ 
                "te] = @CGCCliente, [LimiteCredCliente] = @LimiteCredCliente, [ContatoCliente] = "& _ 
                "@ContatoCliente, [InscricaoEstadCliente] = @InscricaoEstadCliente, [AtividadeCli"& _ 
                "ente] = @AtividadeCliente, [FaxCliente] = @FaxCliente, [FisicaCliente] = @Fisica"& _ 
                "Cliente, [JuridicaCliente] = @JuridicaCliente, [IdentidadeCliente] = @Identidade"& _ 
                "Cliente, [CpfCliente] = @CpfCliente, [NascimentoCliente] = @NascimentoCliente, ["& _ 
                "FiliacaoCliente] = @FiliacaoCliente, [ProfissaoCliente] = @ProfissaoCliente, [Fa"& _ 
                "ntasiaApelidoCliente] = @FantasiaApelidoCliente, [UlTvendaCliente] = @UlTvendaCl"& _ 
                "iente, [InativoCliente] = @InativoCliente, [RdMensalCliente] = @RdMensalCliente,"& _ 
                " [EmpresaCliente] = @EmpresaCliente, [DataCobrancaCliente] = @DataCobrancaClient"& _ 
                "e, [ComplementoCliente] = @ComplementoCliente, [CodRegimeTribCliente] = @CodRegi"& _ 
                "meTribCliente, [RegimeTributarioCliente] = @RegimeTributarioCliente, [CelularCli"& _ 
                "ente] = @CelularCliente, [CodMunicipioCliente] = @CodMunicipioCliente, [NumeroCl"& _ 
                "iente] = @NumeroCliente, [TipoPrecoCliente] = @TipoPrecoCliente, [CodPaisCliente"& _ 
                "] = @CodPaisCliente, [MatriculaConvenioCliente] = @MatriculaConvenioCliente, [Ti"& _ 
                "poDocCliente] = @TipoDocCliente, [DataUltFaturaCliente] = @DataUltFaturaCliente,"& _ 
                " [LimiteCliente] = @LimiteCliente, [SaldoLimite] = @SaldoLimite, [ReceberCliente"& _ 
                "] = @ReceberCliente, [RecebidasCliente] = @RecebidasCliente, [VencidasCliente] ="& _ 
                " @VencidasCliente, [UltimaVendaCliente] = @UltimaVendaCliente, [DiaPagamentoClie"& _ 
                "nte] = @DiaPagamentoCliente, [TipoPrazoCliente] = @TipoPrazoCliente, [CaixaClien"& _ 
                "te] = @CaixaCliente, [UsuarioCliente] = @UsuarioCliente, [DividaCliente] = @Divi"& _ 
                "daCliente, [JurosCliente] = @JurosCliente, [ApagarCliente] = @ApagarCliente, [Re"& _ 
                "cebimentoEmCliente] = @RecebimentoEmCliente, [EmitirReciboCliente] = @EmitirReci"& _ 
                "boCliente, [BancoCliente] = @BancoCliente, [AgenciaCliente] = @AgenciaCliente, ["& _ 
                "ContaCliente] = @ContaCliente, [nChequeCliente] = @nChequeCliente, [EmitenteClie"& _ 
                "nte] = @EmitenteCliente, [DepositoCliente] = @DepositoCliente, [Devolucao1Client"& _ 
                "e] = @Devolucao1Cliente, [Devolucao2Cliente] = @Devolucao2Cliente, [Representaca"& _ 
                "oCliente] = @RepresentacaoCliente, [ImagemCliente] = @ImagemCliente, [LiberadoCl"& _ 
                "iente] = @LiberadoCliente, [BloqueadoPorAtrazoCliente] = @BloqueadoPorAtrazoClie"& _ 
                "nte, [BloqueadoPorAnalizeDeCreditoCliente] = @BloqueadoPorAnalizeDeCreditoClient"& _ 
                "e, [BloqueadoPorCriterioDaGerenciaCliente] = @BloqueadoPorCriterioDaGerenciaClie"& _ 
                "nte, [DiasPagMensalCliente] = @DiasPagMensalCliente, [DiasPagVencimentoCliente] "& _ 
                "= @DiasPagVencimentoCliente, [CaminhoDaImagemCliente] = @CaminhoDaImagemCliente,"& _ 
                " [ConjugueSocioCliente] = @ConjugueSocioCliente, [PedidoVendaCliente] = @PedidoV"& _ 
                "endaCliente, [ContratoFichaCliente] = @ContratoFichaCliente, [ValorVencidoClient"& _ 
                "e] = @ValorVencidoCliente, [MarcCliente] = @MarcCliente, [IdEmpresaCliente] = @I"& _ 
                "dEmpresaCliente, [NomeCliente] = @NomeCliente WHERE ([ControleCliente] = @Origin"& _ 
                "al_ControleCliente);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ControleCliente, CodigoCliente, EnderecoCliente, BairroCliente, CidadeCli"& _ 
                "ente, EstadoCliente, CepCliente, TelefoneCliente, RefBanCliente, DataCadastroCli"& _ 
                "ente, TipoCliente, VendedorCliente, ObsCliente, eMailCliente, NumCartaoCliente, "& _ 
                "ValidadeCliente, CGCCliente, LimiteCredCliente, ContatoCliente, InscricaoEstadCl"& _ 
                "iente, AtividadeCliente, FaxCliente, FisicaCliente, JuridicaCliente, IdentidadeC"& _ 
                "liente, CpfCliente, NascimentoCliente, FiliacaoCliente, ProfissaoCliente, Fantas"& _ 
                "iaApelidoCliente, UlTvendaCliente, InativoCliente, RdMensalCliente, EmpresaClien"& _ 
                "te, DataCobrancaCliente, ComplementoCliente, CodRegimeTribCliente, RegimeTributa"& _ 
                "rioCliente, CelularCliente, CodMunicipioCliente, NumeroCliente, TipoPrecoCliente"& _ 
                ", CodPaisCliente, MatriculaConvenioCliente, TipoDocCliente, DataUltFaturaCliente"& _ 
                ", LimiteCliente, SaldoLimite, ReceberCliente, RecebidasCliente, VencidasCliente,"& _ 
                " UltimaVendaCliente, DiaPagamentoCliente, TipoPrazoCliente, CaixaCliente, Usuari"& _ 
                "oCliente, DividaCliente, JurosCliente, ApagarCliente, RecebimentoEmCliente, Emit"& _ 
                "irReciboCliente, BancoCliente, AgenciaCliente, ContaCliente, nChequeCliente, Emi"& _ 
                "tenteCliente, DepositoCliente, Devolucao1Cliente, Devolucao2Cliente, Representac"& _ 
                "aoCliente, ImagemCliente, LiberadoCliente, BloqueadoPorAtrazoCliente, BloqueadoP"& _ 
                "orAnalizeDeCreditoCliente, BloqueadoPorCriterioDaGerenciaCliente, DiasPagMensalC"& _ 
                "liente, DiasPagVencimentoCliente, CaminhoDaImagemCliente, ConjugueSocioCliente, "& _ 
                "PedidoVendaCliente, ContratoFichaCliente, ValorVencidoCliente, MarcCliente, IdEm"& _ 
                "presaCliente, NomeCliente FROM TAB_CLIENTE WHERE (ControleCliente = @ControleCli"& _ 
                "ente)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnderecoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnderecoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BairroCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BairroCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CidadeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CidadeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstadoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstadoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CepCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CepCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TelefoneCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TelefoneCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefBanCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefBanCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataCadastroCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataCadastroCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VendedorCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObsCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObsCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@eMailCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "eMailCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumCartaoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumCartaoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValidadeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValidadeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CGCCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CGCCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteCredCliente", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LimiteCredCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContatoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContatoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InscricaoEstadCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InscricaoEstadCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AtividadeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AtividadeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FaxCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FaxCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FisicaCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FisicaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JuridicaCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JuridicaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdentidadeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdentidadeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CpfCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CpfCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NascimentoCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NascimentoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiliacaoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiliacaoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProfissaoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProfissaoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FantasiaApelidoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FantasiaApelidoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UlTvendaCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UlTvendaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InativoCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InativoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RdMensalCliente", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RdMensalCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmpresaCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmpresaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataCobrancaCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataCobrancaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComplementoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComplementoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodRegimeTribCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodRegimeTribCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegimeTributarioCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimeTributarioCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CelularCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CelularCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodMunicipioCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodMunicipioCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumeroCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPrecoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoPrecoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodPaisCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodPaisCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MatriculaConvenioCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MatriculaConvenioCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataUltFaturaCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataUltFaturaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LimiteCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaldoLimite", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaldoLimite", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReceberCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReceberCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecebidasCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecebidasCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VencidasCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VencidasCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UltimaVendaCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UltimaVendaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiaPagamentoCliente", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiaPagamentoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPrazoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoPrazoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CaixaCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CaixaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DividaCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DividaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JurosCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JurosCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApagarCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApagarCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecebimentoEmCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecebimentoEmCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmitirReciboCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmitirReciboCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BancoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BancoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgenciaCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgenciaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContaCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nChequeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nChequeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmitenteCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmitenteCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepositoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucao1Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucao1Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucao2Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucao2Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RepresentacaoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RepresentacaoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImagemCliente", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImagemCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LiberadoCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LiberadoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BloqueadoPorAtrazoCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloqueadoPorAtrazoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BloqueadoPorAnalizeDeCreditoCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloqueadoPorAnalizeDeCreditoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BloqueadoPorCriterioDaGerenciaCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloqueadoPorCriterioDaGerenciaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiasPagMensalCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiasPagMensalCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiasPagVencimentoCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiasPagVencimentoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CaminhoDaImagemCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CaminhoDaImagemCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConjugueSocioCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConjugueSocioCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedidoVendaCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedidoVendaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContratoFichaCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContratoFichaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorVencidoCliente", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorVencidoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarcCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdEmpresaCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdEmpresaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControleCliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControleCliente", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ControleCliente, CodigoCliente, EnderecoCliente, BairroCliente, CidadeCli"& _ 
                "ente, EstadoCliente, CepCliente, TelefoneCliente, RefBanCliente, DataCadastroCli"& _ 
                "ente, TipoCliente, VendedorCliente, ObsCliente, eMailCliente, NumCartaoCliente, "& _ 
                "ValidadeCliente, CGCCliente, LimiteCredCliente, ContatoCliente, InscricaoEstadCl"& _ 
                "iente, AtividadeCliente, FaxCliente, FisicaCliente, JuridicaCliente, IdentidadeC"& _ 
                "liente, CpfCliente, NascimentoCliente, FiliacaoCliente, ProfissaoCliente, Fantas"& _ 
                "iaApelidoCliente, UlTvendaCliente, InativoCliente, RdMensalCliente, EmpresaClien"& _ 
                "te, DataCobrancaCliente, ComplementoCliente, CodRegimeTribCliente, RegimeTributa"& _ 
                "rioCliente, CelularCliente, CodMunicipioCliente, NumeroCliente, TipoPrecoCliente"& _ 
                ", CodPaisCliente, MatriculaConvenioCliente, TipoDocCliente, DataUltFaturaCliente"& _ 
                ", LimiteCliente, SaldoLimite, ReceberCliente, RecebidasCliente, VencidasCliente,"& _ 
                " UltimaVendaCliente, DiaPagamentoCliente, TipoPrazoCliente, CaixaCliente, Usuari"& _ 
                "oCliente, DividaCliente, JurosCliente, ApagarCliente, RecebimentoEmCliente, Emit"& _ 
                "irReciboCliente, BancoCliente, AgenciaCliente, ContaCliente, nChequeCliente, Emi"& _ 
                "tenteCliente, DepositoCliente, Devolucao1Cliente, Devolucao2Cliente, Representac"& _ 
                "aoCliente, ImagemCliente, LiberadoCliente, BloqueadoPorAtrazoCliente, BloqueadoP"& _ 
                "orAnalizeDeCreditoCliente, BloqueadoPorCriterioDaGerenciaCliente, DiasPagMensalC"& _ 
                "liente, DiasPagVencimentoCliente, CaminhoDaImagemCliente, ConjugueSocioCliente, "& _ 
                "PedidoVendaCliente, ContratoFichaCliente, ValorVencidoCliente, MarcCliente, IdEm"& _ 
                "presaCliente, NomeCliente FROM TAB_CLIENTE"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ControleCliente, CodigoCliente, EnderecoCliente, BairroCliente, CidadeCli"& _ 
                "ente, EstadoCliente, CepCliente, TelefoneCliente, RefBanCliente, DataCadastroCli"& _ 
                "ente, TipoCliente, VendedorCliente, ObsCliente, eMailCliente, NumCartaoCliente, "& _ 
                "ValidadeCliente, CGCCliente, LimiteCredCliente, ContatoCliente, InscricaoEstadCl"& _ 
                "iente, AtividadeCliente, FaxCliente, FisicaCliente, JuridicaCliente, IdentidadeC"& _ 
                "liente, CpfCliente, NascimentoCliente, FiliacaoCliente, ProfissaoCliente, Fantas"& _ 
                "iaApelidoCliente, UlTvendaCliente, InativoCliente, RdMensalCliente, EmpresaClien"& _ 
                "te, DataCobrancaCliente, ComplementoCliente, CodRegimeTribCliente, RegimeTributa"& _ 
                "rioCliente, CelularCliente, CodMunicipioCliente, NumeroCliente, TipoPrecoCliente"& _ 
                ", CodPaisCliente, MatriculaConvenioCliente, TipoDocCliente, DataUltFaturaCliente"& _ 
                ", LimiteCliente, SaldoLimite, ReceberCliente, RecebidasCliente, VencidasCliente,"& _ 
                " UltimaVendaCliente, DiaPagamentoCliente, TipoPrazoCliente, CaixaCliente, Usuari"& _ 
                "oCliente, DividaCliente, JurosCliente, ApagarCliente, RecebimentoEmCliente, Emit"& _ 
                "irReciboCliente, BancoCliente, AgenciaCliente, ContaCliente, nChequeCliente, Emi"& _ 
                "tenteCliente, DepositoCliente, Devolucao1Cliente, Devolucao2Cliente, Representac"& _ 
                "aoCliente, ImagemCliente, LiberadoCliente, BloqueadoPorAtrazoCliente, BloqueadoP"& _ 
                "orAnalizeDeCreditoCliente, BloqueadoPorCriterioDaGerenciaCliente, DiasPagMensalC"& _ 
                "liente, DiasPagVencimentoCliente, CaminhoDaImagemCliente, ConjugueSocioCliente, "& _ 
                "PedidoVendaCliente, ContratoFichaCliente, ValorVencidoCliente, MarcCliente, IdEm"& _ 
                "presaCliente, NomeCliente FROM TAB_CLIENTE WHERE (NomeCliente LIKE '%' + @NomeCl"& _ 
                "iente + '%')"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomeCliente", Global.System.Data.SqlDbType.VarChar, 800, Global.System.Data.ParameterDirection.Input, 0, 0, "NomeCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DadosNFeDataSet.TAB_CLIENTEDataTable) As Integer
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillNomeLikeCliente(ByVal dataTable As DadosNFeDataSet.TAB_CLIENTEDataTable, ByVal NomeCliente As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (NomeCliente Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NomeCliente,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DadosNFeDataSet.TAB_CLIENTEDataTable) As Integer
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
