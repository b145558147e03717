' Stand-in for the ConsultaCNPJ library: the Receita Federal CNPJ lookup form that FrmClientes
' (ButtonPesquisa) shows and AutorizacaoNFe's BuscarDadosReceita loads. The Receita Federal's service
' can't be reached here, so the form asks for nothing outside: it shows the CNPJ field and lets the
' user type the company's data.

Public Class frmConsultaCNPJ

    ''' <summary>Readies the form's fields for the company of the CNPJ typed: with no lookup service
    ''' they are left open for the user to fill.</summary>
    Public Sub CarregaDadosNoFormulario()
        For Each caixa In New TextBox() {TextBoxRazaoSocial, TextBoxNomeFantasia, TextBoxEndereco, TextBoxMunicipio, TextBoxUF, TextBoxSituacao}
            caixa.ReadOnly = False
        Next
        LabelAviso.Text = "Consulta à Receita Federal indisponível: digite os dados da empresa."
        TextBoxRazaoSocial.Focus()
    End Sub

    Private Sub ButtonConsultar_Click(sender As Object, e As EventArgs) Handles ButtonConsultar.Click
        CarregaDadosNoFormulario()
    End Sub

    Private Sub ButtonFechar_Click(sender As Object, e As EventArgs) Handles ButtonFechar.Click
        Close()
    End Sub
End Class
