Imports System.Windows.Forms
Imports BraveRio

' Issue 10: the NCM lookup that Enter on the invoice item's empty NCM box opens, driven as the user does.
<Collection("DadosNFe sozinho")>
Public Class FrmNCMTests
    Implements IDisposable

    Private ReadOnly cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    Private ReadOnly anterior As Integer = Global.BraveRio.My.MySettings.Default.EmitenteUltimo
    Private nota As FrmNotaFiscal

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.BraveRio.My.MySettings.Default.EmitenteUltimo = anterior
        If nota IsNot Nothing Then Janelas.Respondendo(DialogResult.No, Sub() Janelas.Fecha(nota))
        Janelas.Fecha(Janelas.Padrao(Of FrmPrincipalNFe)())
        Threading.Thread.CurrentThread.CurrentCulture = cultura
    End Sub

    ' Two NCMs without Ex, as most are. A search by description shows one; the other's code, typed next,
    ' matches no description, so the window searches by code, and Enter on the grid puts that code on the item.
    <Fact>
    Public Sub NcmFoundByCodeAfterADescriptionSearchGoesOnTheItem()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Call New SQLServer2014().criarTabelaeCampos()
        Dim marca = Janelas.Marca()
        Janelas.Consulta("INSERT INTO IBPTAX_NFe (Codigo, Tipo, Descricao, NacionalFederal, ImportadosFederal, Estadual, Municipal) VALUES (87654321, 0, @p0, 13.45, 15.45, 18, 0), (87654322, 0, @p1, 13.45, 15.45, 18, 0)", "NCM A" & marca, "NCM B" & marca)
        Dim nome = "EMPRESA " & marca
        Janelas.Consulta("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente, UFEmitente, RegimeContabilCRTEmitente, IdCertEmitente) VALUES ('44555666000177', @p0, 'PA', '3', '')", nome)
        Dim emitente = CInt(Janelas.Consulta("SELECT ControleEmitente FROM Emitente_NFe WHERE NomeEmitente = @p0", nome))
        Janelas.Consulta("INSERT INTO Cabecalho_NFe (NumeroNFeCab, IdNFeCab, ControleEmitNFeCab, NomeDestNFeCab, ModFreteTranspNFeCab, TipoAmbienteNFeCab, PendenteNFeCab, AutorizadaNFeCab, vNotaFiscalNFeCab) VALUES (1, 'NFe1', @p0, 'CLIENTE', '9 - Sem Frete.', '2 - HOMOLOGAÇÃO', 1, 0, 10)", emitente)
        Global.BraveRio.My.MySettings.Default.EmitenteUltimo = emitente
        nota = Janelas.Padrao(Of FrmNotaFiscal)()
        Janelas.Respondendo(DialogResult.OK, Sub() nota.Show())
        nota.NCMItensNFeTextBox.Text = ""
        Dim fechou = False
        Janelas.Durante(Of FrmNCM)(DialogResult.OK,
            Sub(busca)
                busca.TextBox1.Text = "NCM B" & marca
                busca.TextBox1.Text = "87654321"
                Janelas.Tecla(busca.IBPTAX_NFeDataGridView, Keys.Return)
                ' A close refused would leave ShowDialog waiting: it fails the test instead.
                fechou = Not busca.Visible
                If Not fechou Then busca.DialogResult = DialogResult.Cancel
            End Sub,
            Sub() Janelas.Tecla(nota.NCMItensNFeTextBox, Keys.Enter))
        Assert.True(fechou)
        Assert.Equal("87654321", nota.NCMItensNFeTextBox.Text)
    End Sub

End Class
