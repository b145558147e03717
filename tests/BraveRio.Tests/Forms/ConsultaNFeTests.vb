Imports System.Windows.Forms
Imports BraveRio

' The invoice list of the last company, its rows totalled by status; the items grid shows the
' items of the invoice chosen.
<Collection("DadosNFe")>
Public Class ConsultaNFeTests

    <Fact>
    Public Sub InvoiceListTotalsEachStatusAndShowsTheChosenInvoicesItems()
        Call New SQLServer2014().criarTabelaeCampos()
        Janelas.Consulta("INSERT INTO Emitente_NFe (CnpjEmitente, NomeEmitente) VALUES ('44555666000177', @p0)", "EMITENTE " & Janelas.Marca())
        ' MAX gives the emitter row just inserted, whose key the headers and the settings use.
        Dim emitente = CInt(Janelas.Consulta("SELECT MAX(ControleEmitente) FROM Emitente_NFe"))
        ' One invoice per status with its own value (5, 10, 20), so each total label can be
        ' matched to a single row.
        For Each nota In {New With {.Status = "AutorizadaNFeCab", .Valor = 5D}, New With {.Status = "DenegadaNFeCab", .Valor = 10D}, New With {.Status = "CanceladaNFeCab", .Valor = 20D}}
            ' Exactly one status flag is true per row; the destination name is set to the status,
            ' so each row can be found by it below.
            Janelas.Consulta("INSERT INTO Cabecalho_NFe (ControleEmitNFeCab, NomeDestNFeCab, vNotaFiscalNFeCab, PendenteNFeCab, AutorizadaNFeCab, DenegadaNFeCab, RejeitadaNFeCab, CanceladaNFeCab, InultilizadaNFeCab) " &
                             "VALUES (@p0, @p5, @p1, 0, @p2, @p3, 0, @p4, 0)", emitente, nota.Valor,
                             nota.Status = "AutorizadaNFeCab", nota.Status = "DenegadaNFeCab", nota.Status = "CanceladaNFeCab", nota.Status)
            ' Each item hangs on the header just inserted (the highest ControleNFeCab) and carries
            ' the status as its product name.
            Janelas.Consulta("INSERT INTO Itens_NFe (ControleNFeCabItensNFe, NomeProdutoItensNFe) VALUES ((SELECT MAX(ControleNFeCab) FROM Cabecalho_NFe), @p0)", nota.Status)
        Next
        Dim anterior = Global.BraveRio.My.MySettings.Default.EmitenteUltimo
        Global.BraveRio.My.MySettings.Default.EmitenteUltimo = emitente
        Try
            Dim consulta = Janelas.Padrao(Of FrmConsultaNFe)()
            consulta.Show()
            ' The grid must show only the three invoices of this emitter.
            Assert.Equal(3, consulta.Cabecalho_NFeDataGridView.RowCount)
            Assert.Equal(FormatNumber(5), consulta.LabelAutorizadas.Text)
            Assert.Equal(FormatNumber(10), consulta.LabelDenegadas.Text)
            Assert.Equal(FormatNumber(20), consulta.LabelCanceladas.Text)
            ' No rejected invoice was inserted, so its total is zero.
            Assert.Equal(FormatNumber(0), consulta.LabelRejeitadas.Text)
            For Each status In {"DenegadaNFeCab", "AutorizadaNFeCab"}
                ' Moving the header position must make the items grid show that invoice's item,
                ' whose name is the status.
                consulta.Cabecalho_NFeBindingSource.Position = consulta.Cabecalho_NFeBindingSource.Find("NomeDestNFeCab", status)
                Assert.Equal(status, consulta.Itens_NFeDataGridView.Rows(0).Cells(consulta.DataGridViewTextBoxColumn28.Index).Value)
            Next
            Janelas.Fecha(consulta)
        Finally
            Global.BraveRio.My.MySettings.Default.EmitenteUltimo = anterior
            ' Rows of its own company only: the other windows' tests open the latest invoice.
            Janelas.Consulta("DELETE FROM Itens_NFe WHERE ControleNFeCabItensNFe IN (SELECT ControleNFeCab FROM Cabecalho_NFe WHERE ControleEmitNFeCab = @p0)", emitente)
            Janelas.Consulta("DELETE FROM Cabecalho_NFe WHERE ControleEmitNFeCab = @p0", emitente)
            Janelas.Consulta("DELETE FROM Emitente_NFe WHERE ControleEmitente = @p0", emitente)
        End Try
    End Sub

End Class
