Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports BraveRio

' A choice the user makes in the invoice window is kept in My.Settings (Save, then Reload) and read back by
' the program's next start, without losing the settings the user did not touch; those and the connection string
' keep what the .config says (here the tests' App.config).
<Collection("DadosNFe")>
Public Class AjustesTests

    <Fact>
    Public Sub ASettingsToggleInTheInvoiceWindowPersists()
        Call New SQLServer2014().criarTabelaeCampos()
        Dim emitente As Integer
        Using conexao As New SqlConnection(DadosNFeTests.ConexaoDoPrograma)
            conexao.Open()
            Using comando As New SqlCommand("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente, UFEmitente, RegimeContabilCRTEmitente, IdCertEmitente) VALUES ('12345678000195', @p0, 'PA', '3', ''); SELECT SCOPE_IDENTITY()", conexao)
                comando.Parameters.AddWithValue("@p0", "EMPRESA " & DadosNFeTests.Marca())
                emitente = CInt(comando.ExecuteScalar())
            End Using
        End Using
        Dim ajustes = Global.BraveRio.My.MySettings.Default
        Dim anterior = ajustes.EmitenteUltimo
        Dim uf = ajustes.UF, ambiente = ajustes.Ambiente
        ajustes.EmitenteUltimo = emitente

        Dim tela = Janelas.Padrao(Of FrmNotaFiscal)()
        FechaMensagens.Durante(Sub() tela.Show())
        Dim caixa = tela.CheckBoxCSToutros
        Dim marcado = caixa.Checked
        Try
            caixa.Checked = Not marcado

            Dim lidos As New Global.BraveRio.My.MySettings()
            Assert.Equal(Not marcado, lidos.PadraoCSTOutros)
            Assert.Equal(uf, lidos.UF)
            Assert.Equal(ambiente, lidos.Ambiente)
            Assert.Equal(uf, ajustes.UF)
            Assert.Equal("NF-e (testes)", lidos.EmailSubject)
            Assert.EndsWith("Application Name=BraveRio.Tests", tela.Emitente_NFeTableAdapter.Connection.ConnectionString)
        Finally
            ajustes.EmitenteUltimo = anterior
            caixa.Checked = marcado
            FechaMensagens.Durante(Sub() tela.Close())
            Global.BraveRio.My.MyProject.Forms.FrmNotaFiscal = Nothing
            Global.BraveRio.My.MyProject.Forms.FrmPrincipalNFe = Nothing
        End Try
        Assert.Equal(marcado, New Global.BraveRio.My.MySettings().PadraoCSTOutros)
    End Sub

End Class
