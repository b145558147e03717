Imports System.Data
Imports System.Data.SqlClient
Imports BraveRio
Imports BraveRio.DadosNFeDataSetTableAdapters

' DadosNFeDataSet, its table adapters and SQLServer2014 against the SQL Server stand-in on
' 127.0.0.1:14330 (started by .ci/run; the program's connection string points at it).
<Collection("DadosNFe")>
Public Class DadosNFeTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so criarTabelaeCampos runs before
    ''' every test. That is also what restores the tables the first test drops.
    ''' </summary>
    Public Sub New()
        ' "Atualiza Campos": creates what the database lacks; nothing on the next runs.
        Call New SQLServer2014().criarTabelaeCampos()
    End Sub

    ''' <summary>
    ''' "N" formats the GUID as 32 hex digits without hyphens. The first 10 of them make a suffix
    ''' that keeps names apart from rows left by earlier runs, since these tests never clean up what
    ''' they insert.
    ''' </summary>
    Friend Shared Function Marca() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    ' The program's own setting (My.Settings of BraveRio).
    Friend Shared ReadOnly Property ConexaoDoPrograma As String
        Get
            ' VB generates My.MySettings as Friend to the BraveRio assembly, so the type is found
            ' by name. Its shared Default instance is then read through reflection.
            Dim settings = GetType(SQLServer2014).Assembly.GetType("BraveRio.My.MySettings")
            Dim padrao = settings.GetProperty("Default").GetValue(Nothing)
            Return CStr(settings.GetProperty("DadosNFeConnectionString").GetValue(padrao))
        End Get
    End Property

    ''' <summary>
    ''' Executa only forwards to Janelas.Consulta. The tests use its result as a single value: a
    ''' count or one column.
    ''' </summary>
    Friend Shared Function Executa(sql As String) As Object
        Return Janelas.Consulta(sql)
    End Function

    <Fact>
    Public Sub AtualizaCamposCreatesMissingTablesAndFields()
        ' An older database: TAB_VENDEDOR missing, TAB_USUARIOS with two of its fields.
        Executa("DROP TABLE TAB_VENDEDOR")
        Executa("DROP TABLE TAB_USUARIOS")
        ' The table is rebuilt with just two columns and one row. This lets the test see both that
        ' the missing columns get added and that existing data survives the update.
        Executa("CREATE TABLE TAB_USUARIOS (ControleUsuario int IDENTITY(1,1) NOT NULL PRIMARY KEY, Usuario varchar(50) NULL)")
        Executa("INSERT INTO TAB_USUARIOS (Usuario) VALUES ('antigo')")

        ' The "Atualiza Campos" button of TabCriadorAlteracaoDeTabelas.
        Using tela As New TabCriadorAlteracaoDeTabelas()
            tela.Show()
            ' VB compiles a WithEvents field into a property, so Button1 is read with GetProperty.
            ' The NonPublic flag is needed because designer fields are Friend.
            Dim botao = CType(tela.GetType().GetProperty("Button1", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(tela), Windows.Forms.Button)
            ' Checking the caption first makes the test fail plainly if Button1 is no longer the
            ' update button.
            Assert.Equal("Atualiza Campos", botao.Text)
            botao.PerformClick()
        End Using

        Dim usuarios As New DataTable()
        Using adaptador As New SqlDataAdapter("SELECT * FROM TAB_USUARIOS", ConexaoDoPrograma)
            adaptador.Fill(usuarios)
        End Using
        Dim ds As New DadosNFeDataSet()
        ' Each column the typed DataSet expects must now exist in the database table. The column
        ' name is passed as the message, so a failure names the missing column.
        For Each coluna As DataColumn In ds.TAB_USUARIOS.Columns
            Assert.True(usuarios.Columns.Contains(coluna.ColumnName), coluna.ColumnName)
        Next
        ' Rows(0) is the single row inserted before the update, so this shows ALTERs kept the old
        ' data.
        Assert.Equal("antigo", usuarios.Rows(0)("Usuario"))

        ' The recreated table takes rows through the manager, its identity read back.
        Dim vendedor = ds.TAB_VENDEDOR.NewTAB_VENDEDORRow()
        vendedor.NomeVendedor = "Vendedor " & DadosNFeTests.Marca()
        vendedor.HoraEntraVendedor = New Date(2024, 5, 6, 8, 0, 0)
        ds.TAB_VENDEDOR.AddTAB_VENDEDORRow(vendedor)
        Dim manager As New TableAdapterManager()
        manager.TAB_VENDEDORTableAdapter = New TAB_VENDEDORTableAdapter()
        ' Only the vendor adapter is set on the manager, and one row is added, so UpdateAll must
        ' report 1.
        Assert.Equal(1, manager.UpdateAll(ds))
        ' New rows get negative temporary keys in the DataSet (see the -1 case below). A key above
        ' zero shows the identity was read back.
        Assert.True(vendedor.ControleVendedor > 0)
        Assert.Equal(vendedor.NomeVendedor, Executa("SELECT NomeVendedor FROM TAB_VENDEDOR WHERE ControleVendedor = " & vendedor.ControleVendedor))
    End Sub

    <Fact>
    Public Sub ClienteIsInsertedFoundChangedAndDeleted()
        Dim nome As String = "Cliente " & DadosNFeTests.Marca()
        Dim ds As New DadosNFeDataSet()
        Dim adapter As New TAB_CLIENTETableAdapter()
        Dim cliente = ds.TAB_CLIENTE.NewTAB_CLIENTERow()
        cliente.NomeCliente = nome
        cliente.CidadeCliente = "Belém"
        cliente.LimiteCliente = 1500.5D
        cliente.FisicaCliente = True
        cliente.DataCadastroCliente = New Date(2024, 1, 31)
        ds.TAB_CLIENTE.AddTAB_CLIENTERow(cliente)
        Assert.Equal(1, adapter.Update(ds.TAB_CLIENTE))
        ' After Update the row holds the database identity rather than its temporary key, and
        ' later steps find the row by that value.
        Dim controle As Integer = cliente.ControleCliente
        Assert.True(controle > 0)

        Dim achados As New DadosNFeDataSet()
        ' nome.Substring(4) drops "Clie", so "Cliente 1a2b..." is searched as "nte 1a2b...". A
        ' part of the name must find the record.
        adapter.FillNomeLikeCliente(achados.TAB_CLIENTE, nome.Substring(4))
        ' Single throws on zero rows or more than one, so this also checks that the search matched
        ' exactly this client.
        Dim achado = achados.TAB_CLIENTE.Single()
        Assert.Equal(controle, achado.ControleCliente)
        Assert.Equal("Belém", achado.CidadeCliente)
        Assert.Equal(1500.5D, achado.LimiteCliente)
        Assert.True(achado.FisicaCliente)
        ' CpfCliente was never set, so it must come back as database null.
        Assert.True(achado.IsCpfClienteNull())

        achado.CidadeCliente = "Santarém"
        Assert.Equal(1, adapter.Update(achados.TAB_CLIENTE))
        ' The refill goes into the same table that was just updated. Single then requires one row
        ' for the client, not a duplicate.
        adapter.FillNomeLikeCliente(achados.TAB_CLIENTE, nome)
        Assert.Equal("Santarém", achados.TAB_CLIENTE.Single().CidadeCliente)

        achados.TAB_CLIENTE.Single().Delete()
        ' Delete only marks the row; Update sends the DELETE and then drops the row from the
        ' table. The refill must therefore bring nothing back.
        Assert.Equal(1, adapter.Update(achados.TAB_CLIENTE))
        adapter.FillNomeLikeCliente(achados.TAB_CLIENTE, nome)
        Assert.Empty(achados.TAB_CLIENTE)
    End Sub

    <Fact>
    Public Sub OneSearchTextFindsTheCarrierByNameOrByCode()
        Dim nome As String = "Transportes " & DadosNFeTests.Marca()
        Dim ds As New DadosNFeDataSet()
        Dim adapter As New Transportadora_NFeTableAdapter()
        ' A second carrier with another name is saved, so the name search has to filter rather
        ' than return everything.
        For Each n As String In {nome, "Outra " & DadosNFeTests.Marca()}
            Dim transportadora = ds.Transportadora_NFe.NewTransportadora_NFeRow()
            transportadora.NomeCadTransp = n
            ds.Transportadora_NFe.AddTransportadora_NFeRow(transportadora)
        Next
        adapter.Update(ds.Transportadora_NFe)
        ' Index 0 is the first row added, the carrier named nome.
        Dim controle As Integer = ds.Transportadora_NFe(0).ControleCadTransp

        ' FrmConsultaTransportadora passes the search box's text as both parameters.
        Dim achados As New DadosNFeDataSet()
        ' "Transportes " is 12 characters, so Substring(12) leaves just the Marca suffix as the
        ' search text.
        adapter.FillControleNomeTransporta(achados.Transportadora_NFe, nome.Substring(12), nome.Substring(12))
        Assert.Equal(controle, achados.Transportadora_NFe.Single().ControleCadTransp)
        adapter.FillControleNomeTransporta(achados.Transportadora_NFe, CStr(controle), CStr(controle))
        ' The row is picked by its key, so other rows the code search returns do not fail the
        ' test.
        Assert.Equal(nome, achados.Transportadora_NFe.Single(Function(r) r.ControleCadTransp = controle).NomeCadTransp)
    End Sub

    <Fact>
    Public Sub UpdateAllInsertsParentsFirstDeletesChildrenFirstAndRollsBackOnError()
        Dim ds As New DadosNFeDataSet()
        Dim manager As New TableAdapterManager()
        manager.Emitente_NFeTableAdapter = New Emitente_NFeTableAdapter()
        manager.Cabecalho_NFeTableAdapter = New Cabecalho_NFeTableAdapter()
        ' The CST adapter is only needed for the failing save at the end of the test.
        manager.CST_NFeTableAdapter = New CST_NFeTableAdapter()
        ' The tables in the order their rows change (refreshed from the database, then accepted).
        Dim ordem As New List(Of String)
        Dim anota = Sub(tabela As String)
                        ' A table is noted only when it differs from the last entry. Consecutive
                        ' RowChanged events of one table therefore count once.
                        If ordem.Count = 0 OrElse ordem.Last() <> tabela Then ordem.Add(tabela)
                    End Sub
        AddHandler ds.Emitente_NFe.RowChanged, Sub(s, e) anota("Emitente")
        AddHandler ds.Cabecalho_NFe.RowChanged, Sub(s, e) anota("Cabecalho")

        Dim emitente = ds.Emitente_NFe.NewEmitente_NFeRow()
        emitente.NomeEmitente = "Emitente " & DadosNFeTests.Marca()
        ds.Emitente_NFe.AddEmitente_NFeRow(emitente)
        Dim nota = ds.Cabecalho_NFe.NewCabecalho_NFeRow()
        nota.NomeEmitNFeCab = emitente.NomeEmitente
        ds.Cabecalho_NFe.AddCabecalho_NFeRow(nota)
        ' Adding the rows fires RowChanged too, so the list is cleared to keep only what UpdateAll
        ' causes.
        ordem.Clear()
        Assert.Equal(2, manager.UpdateAll(ds))
        ' Emitente is saved before Cabecalho, and neither is accepted until both are saved. That
        ' is why each name appears twice, in the same order.
        Assert.Equal({"Emitente", "Cabecalho", "Emitente", "Cabecalho"}, ordem)
        Assert.True(emitente.ControleEmitente > 0 AndAlso nota.ControleNFeCab > 0)
        Dim lido As New DadosNFeDataSet()
        Call New Emitente_NFeTableAdapter().FillControle(lido.Emitente_NFe, emitente.ControleEmitente)
        Assert.Equal(emitente.NomeEmitente, lido.Emitente_NFe.Single().NomeEmitente)

        ordem.Clear()
        nota.Delete()
        emitente.Delete()
        Assert.Equal(2, manager.UpdateAll(ds))
        ' Deletes go child first, Cabecalho before Emitente, the reverse of the insert order.
        Assert.Equal({"Cabecalho", "Emitente"}, ordem)

        ' A failing insert undoes the whole save: the DataSet's first CST row takes the temporary
        ' key -1, which the database already holds.
        Executa("DELETE FROM CST_NFe WHERE ControleMCCST = -1")
        Executa("INSERT INTO CST_NFe (CST, ControleMCCST) VALUES (0, -1)")
        Dim nome As String = "Emitente " & DadosNFeTests.Marca()
        Dim outro = ds.Emitente_NFe.NewEmitente_NFeRow()
        outro.NomeEmitente = nome
        ds.Emitente_NFe.AddEmitente_NFeRow(outro)
        Dim cst = ds.CST_NFe.NewCST_NFeRow()
        cst.CST = 10
        ds.CST_NFe.AddCST_NFeRow(cst)
        Assert.ThrowsAny(Of SqlException)(Sub() manager.UpdateAll(ds))
        ' The Emitente insert and the failing CST insert are in different tables. A count of 0
        ' shows the whole save was undone, not just the failing statement.
        Assert.Equal(0, CInt(Executa("SELECT COUNT(*) FROM Emitente_NFe WHERE NomeEmitente = '" & nome & "'")))
        ' The row is still Added, so its changes were not accepted, and a later save would try it
        ' again.
        Assert.Equal(DataRowState.Added, outro.RowState)
    End Sub

    <Fact>
    Public Sub AStaleCorrectionLetterIsAConcurrencyError()
        Dim adapter As New CCe_NFeTableAdapter()
        Dim ds As New DadosNFeDataSet()
        Dim cce = ds.CCe_NFe.NewCCe_NFeRow()
        ' The header key -7 is the filter used below to read the letter back into a second
        ' DataSet.
        cce.ControleNFeCabCCe = -7
        cce.TextoCorrecao = "texto"
        ds.CCe_NFe.AddCCe_NFeRow(cce)
        adapter.Update(ds.CCe_NFe)

        Dim outra As New DadosNFeDataSet()
        adapter.FillControleCabNFe(outra.CCe_NFe, -7)
        ' Letters under -7 are never deleted, so earlier runs leave more of them. The row is
        ' therefore picked by its own key.
        Dim mesma = outra.CCe_NFe.Single(Function(r) r.ControleCCe = cce.ControleCCe)
        mesma.TextoCorrecao = "corrigido por outro"
        Assert.Equal(1, adapter.Update(outra.CCe_NFe))

        cce.TextoCorrecao = "corrigido aqui"
        ' The row in ds still holds "texto" as its original value, while the database now has the
        ' other edit. The test expects that UPDATE to match no row, which the adapter reports as
        ' DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(ds.CCe_NFe))
    End Sub

End Class

' The jobs that empty or recreate tables that other windows read run alone, after the rest.
<CollectionDefinition("DadosNFe sozinho", DisableParallelization:=True)>
Public Class DadosNFeSozinhoCollection
End Class

<Collection("DadosNFe sozinho")>
Public Class DadosNFeSozinhoTests

    ''' <summary>
    ''' This has the same setup as DadosNFeTests, so the tables exist even when this class runs
    ''' first.
    ''' </summary>
    Public Sub New()
        Call New SQLServer2014().criarTabelaeCampos()
    End Sub

    <Fact>
    Public Sub AtualizaCidadesLoadsTheMunicipalitiesAndFillCidadeFindsThem()
        ' The count of 5570 is checked after the load, so a repeated run of AtualizaCidades must
        ' leave that many rows, not add more.
        Call New SQLServer2014().AtualizaCidades()
        Dim ds As New DadosNFeDataSet()
        Dim adapter As New Cad_Cidade_IBGETableAdapter()
        adapter.FillCidade(ds.Cad_Cidade_IBGE, "Belém")
        ' The row is picked by state, since the name search may return more than one city.
        Dim belem = ds.Cad_Cidade_IBGE.Single(Function(r) r.Estado = "Pará")
        Assert.Equal(1501402, belem.Codigo)
        Assert.Equal(15, belem.cEstado)
        ' The code is the state number followed by five digits of the city: 15 * 100000 + 1402 =
        ' 1501402.
        Assert.Equal(1402, belem.cCidade)
        Assert.Equal(5570, CInt(DadosNFeTests.Executa("SELECT COUNT(*) FROM Cad_Cidade_IBGE")))
    End Sub

    <Fact>
    Public Sub DeletaRegistrosEmptiesTheInvoiceTablesAndTheNextInvoiceGetsControle1()
        Dim ds As New DadosNFeDataSet()
        Dim adapter As New Cabecalho_NFeTableAdapter()
        ' An empty header row is saved so the table has a row to delete and its identity has moved
        ' past 1.
        ds.Cabecalho_NFe.AddCabecalho_NFeRow(ds.Cabecalho_NFe.NewCabecalho_NFeRow())
        adapter.Update(ds.Cabecalho_NFe)

        Using tela As New TabCriadorAlteracaoDeTabelas()
            ' The box of success, not the one with the SQL error.
            Assert.Equal({"Executa instrução"}, FechaMensagens.Durante(Sub() tela.DeletaRegistros()))
        End Using

        Dim nova As New DadosNFeDataSet()
        adapter.Fill(nova.Cabecalho_NFe)
        Assert.Empty(nova.Cabecalho_NFe)
        Dim nota = nova.Cabecalho_NFe.NewCabecalho_NFeRow()
        nota.NumeroNFeCab = 1
        nova.Cabecalho_NFe.AddCabecalho_NFeRow(nota)
        adapter.Update(nova.Cabecalho_NFe)
        ' A plain SQL Server DELETE keeps the identity counter. Getting 1 here means
        ' DeletaRegistros also reset the numbering.
        Assert.Equal(1, nota.ControleNFeCab)
        adapter.FillNumNFe(nova.Cabecalho_NFe, 1)
        ' The table was emptied, so this is the only row with number 1 and Single can find it.
        Assert.Equal(1, nova.Cabecalho_NFe.Single().ControleNFeCab)
    End Sub

End Class
