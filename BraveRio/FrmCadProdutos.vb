''' <summary>
''' Edits product stock records: loading fills the TAB_ESTOQUE table and keeps its highest
''' ControleEstoque in Label3 as a code counter. Novo adds a row with default fiscal values and the
''' next code. Gravar asks to confirm the CST, then writes the row through the table adapter.
''' Excluir removes the current row and writes at once. Label3 is shared: Novo reads it and Gravar
''' advances it to the saved code.
''' </summary>
Public Class FrmCadProdutos
 
    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        Me.Close()

    End Sub

    Private Sub BtnNovo_Click(sender As Object, e As EventArgs) Handles BtnNovo.Click
        TABESTOQUEBindingSource.AddNew()
        ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
        TABESTOQUEBindingSource.MoveLast()
        NomeProdutoCadItensNFeTextBox.Focus()
        ' The new code is one above the counter; if Label3 holds 41, the new product gets 42.
        CProdutoCadItensNFeTextBox.Text = Val(Label3.Text) + 1
        NCMCadItensNFeTextBox.Text = "00000000"
        UComercializacaoCadItensNFeComboBox.Text = "UN"
        CFOPCadItensNFeTextBox.Text = "5405"
        OrigemImpItensNFeTextBox.Text = "0"
        CSTImpItensNFeTextBox.Text = "500"
        QComercializacaoCadItensNFeTextBox.Text = "1"
        VUnComercializacaoCadItensNFeTextBox.Text = "0"


        BtnGravar.Enabled = True
    End Sub

    Private Sub BtnGravar_Click(sender As Object, e As EventArgs) Handles BtnGravar.Click
        Dim ResulMessCst As Integer
        ResulMessCst = MessageBox.Show("Confirma CST=" + CSTImpItensNFeTextBox.Text, "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Any answer but Yes saves nothing and puts the CST text selected under the cursor so it
        ' can be retyped.
        Select Case ResulMessCst
            Case vbYes
                ' The company id is set before Validate and EndEdit so that it is part of the
                ' committed row.
                IdEmpresaEstoqueTextBox.Text = FrmPrincipalNFe.ControleEmitenteTextBox.Text

                Me.Validate()
                ' EndEdit moves the pending edit from the binding source into the DataTable;
                ' without it Update would not see the new values.
                Me.TABESTOQUEBindingSource.EndEdit()
                Me.TAB_ESTOQUETableAdapter.Update(Me.DadosNFeDataSet.TAB_ESTOQUE)
                ' Advancing the counter to the saved code lets the next Novo continue from it.
                Label3.Text = CProdutoCadItensNFeTextBox.Text
                Me.BtnGravar.Enabled = False
            Case Else
                CSTImpItensNFeTextBox.Focus()
                CSTImpItensNFeTextBox.SelectAll()

        End Select


    End Sub

    Private Sub FrmCadProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono needs the choice of these lists written to the record (EscolhaDaLista).
        GravaEscolha(UComercializacaoCadItensNFeComboBox)
        Try
            Me.TAB_ESTOQUETableAdapter.Fill(Me.DadosNFeDataSet.TAB_ESTOQUE)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Seeds the code counter from the highest control field after filling.
        Label3.Text = Me.DadosNFeDataSet.TAB_ESTOQUE.Compute("MAX(ControleEstoque)", "").ToString
    End Sub

    Private Sub VUnComercializacaoCadItensNFeTextBox_TextChanged(sender As Object, e As EventArgs) Handles VUnComercializacaoCadItensNFeTextBox.TextChanged

        VUnTributacaoCadItensNFeTextBox.Text = VUnComercializacaoCadItensNFeTextBox.Text
        ' The tax quantity is copied when the price changes and when the quantity changes.
        QTributacaoCadItensNFeTextBox.Text = QComercializacaoCadItensNFeTextBox.Text
    End Sub

    Private Sub QComercializacaoCadItensNFeTextBox_TextChanged(sender As Object, e As EventArgs) Handles QComercializacaoCadItensNFeTextBox.TextChanged
        QTributacaoCadItensNFeTextBox.Text = QComercializacaoCadItensNFeTextBox.Text
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub BtnLocalizar_Click(sender As Object, e As EventArgs) Handles BtnLocalizar.Click
        FrmConsultaProdutosLORVETRA.ShowDialog()
        FrmConsultaProdutosLORVETRA.Close()
    End Sub

    Private Sub excluir()


        Me.Validate()
        ' RemoveCurrent only marks the row deleted in the DataTable; the following Update sends
        ' the deletion.
        Me.TABESTOQUEBindingSource.RemoveCurrent()

        Me.TAB_ESTOQUETableAdapter.Update(Me.DadosNFeDataSet.TAB_ESTOQUE)
        Me.BtnGravar.Enabled = True


    End Sub

    Private Sub BtnExcluir_Click(sender As Object, e As EventArgs) Handles BtnExcluir.Click
        Dim Result As Integer
        Result = MessageBox.Show("Excluir Item?", "Mensagem", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If Result = vbYes Then
            excluir()
        End If
    End Sub
End Class
