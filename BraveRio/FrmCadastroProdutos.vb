' A product registration form bound to the CadastroItens_NFe table through a binding source and a
' table adapter manager. On load it fills the table and labels the shown product with its code and
' name. Novo appends a row and fills it with a generated code, an EAN-style number and default tax
' values. Gravar pushes all pending inserts, edits and deletions to the database. The buttons gate
' each other: Novo stays disabled until a save succeeds, and Excluir enables Gravar so that the
' deletion can be written.
Partial Public Class FrmCadastroProdutos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Novo stays disabled until BtnGravar_Click turns it back on, so a second new row cannot be
    ''' started before this one is saved.
    ''' </summary>
    Private Sub NovoCadastro(ByVal CampoFocus As Boolean)
        'Adiciona Registro e preenche com numeros
        Adiciona_E_PreencherCampoItem()
        BtnGravar.Enabled = True
        BtnNovo.Enabled = False
    End Sub
    Private Sub Salvar(ByVal Mensagem As String)

        ' Validate commits the focused control's pending text into the binding before EndEdit
        ' closes the row edit; without it the last field typed could be lost.
        Me.Validate()
        Me.CadastroItensNFeBindingSource.EndEdit()
        ' Rows removed by Excluir are deleted here too, because UpdateAll sends deletions along
        ' with inserts and updates.
        Me.TableAdapterManager.UpdateAll(Me.DadosNFeDataSet)
        ' Mono's bindings miss the number the insert gives the new row; show the saved row again.
        Me.CadastroItensNFeBindingSource.ResetBindings(False)
        BtnGravar.Enabled = False
    End Sub

    'Rotina para Botao Excluir Atual
    Private Sub Excluir()
        ' This only marks the row deleted in the dataset; the database changes on the next Gravar,
        ' which is why Gravar is enabled here.
        CadastroItensNFeBindingSource.RemoveCurrent()
        BtnGravar.Enabled = True
    End Sub

    Private Sub FrmCadastroProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono needs the choice of these lists written to the record (EscolhaDaLista).
        GravaEscolha(UComercializacaoCadItensNFeComboBox)
        GravaEscolha(UTributacaoCadItensNFeComboBox)
        'Carrega Dataset
        Me.CadastroItens_NFeTableAdapter.FillDesc(Me.DadosNFeDataSet.CadastroItens_NFe)

        ' The label is built from the bound text boxes after the fill, so it shows the code and
        ' name of the row the binding is on.
        LabelNomeProd.Text = CProdutoCadItensNFeTextBox.Text + "   " + NomeProdutoCadItensNFeTextBox.Text
    End Sub

    'Rotina Controle de Itens
    Public Sub Adiciona_E_PreencherCampoItem()
        'Declara Variáveis 
        Dim Codigo As String

        'Converter Campo Controle para Inteiro
        If ControleCadItensNFeTextBox.Text = "" Then
            ' An empty control field counts as 0, so the first product gets code 1.
            ControleCadItensNFeTextBox.Text = "0"
        End If
        'Código Produto
        Codigo = (ControleCadItensNFeTextBox.Text) + 1
        Dim CodigoTemporario As String
        CodigoTemporario = Codigo

        Dim AutoCodigoEAN As String
        AutoCodigoEAN = String.Empty
        ' In the custom format, 7, 8 and 9 are literal digits and the ten zeros are digit
        ' placeholders. Code 42 therefore becomes "7890000000042". Integer.Parse throws if the
        ' code is not an integer.
        AutoCodigoEAN = String.Format("{0:7890000000000}", Integer.Parse(CodigoTemporario))

        'Adiciona Registro
        Me.CadastroItensNFeBindingSource.AddNew()
        ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
        Me.CadastroItensNFeBindingSource.MoveLast()

        'Preenche Campos do Produto
        CProdutoCadItensNFeTextBox.Text = CodigoTemporario
        CEANCadItensNFeTextBox.Text = AutoCodigoEAN

        NomeProdutoCadItensNFeTextBox.Text = ""
        NCMCadItensNFeTextBox.Text = "00000000"
        NveOpcCadItensNFeTextBox.Text = ""
        EXTIPECadItensNFeTextBox.Text = ""
        CFOPCadItensNFeTextBox.Text = "5102"

        UComercializacaoCadItensNFeComboBox.Text = "UN"
        QComercializacaoCadItensNFeTextBox.Text = "1"
        VUnComercializacaoCadItensNFeTextBox.Text = "0,0000"

        ' The taxable-unit EAN reuses the commercial EAN generated above.
        CEANTributacaoCadItensNFeTextBox.Text = AutoCodigoEAN
        UTributacaoCadItensNFeComboBox.Text = "UN"
        QTributacaoCadItensNFeTextBox.Text = "1"
        VUnTributacaoCadItensNFeTextBox.Text = "0,0000"

        OrigemImpItensNFeTextBox.Text = "0"
        CSTImpItensNFeTextBox.Text = "102"
        ModBaseCalcImpItensNFeTextBox.Text = "0,0000"
        PRedBCImpItensNFeTextBox.Text = "0,0000"
        VBaseCalcImpItensNFeTextBox.Text = "0,0000"
        PICMSImpItensNFeTextBox.Text = "0,0000"
        VICMSImpItensNFeTextBox.Text = "0,0000"
        ModBaseCalcSTImpItensNFeTextBox.Text = "0,0000"
        PMVASTImpItensNFeTextBox.Text = "0,0000"
        PRedBCSTImpItensNFeTextBox.Text = "0,0000"
        VBaseCalcSTImpItensNFeTextBox.Text = "0,0000"
        PICMSSTImpItensNFeTextBox.Text = "0,0000"
        VICMSSTImpItensNFeTextBox.Text = "0,0000"
        VBaseCalcSTRetImpItensNFeTextBox.Text = "0,0000"
        VICMSRetImpItensNFeTextBox.Text = "0,0000"
        VBCSTDestImpItensNFeTextBox.Text = "0,0000"
        VICMSSTDestImpItensNFeTextBox.Text = "0,0000"

        MotDestICMSImpItensNFeTextBox.Text = "0,0000"

        PBCOpImpItensNFeTextBox.Text = "0,0000"
        UFSTImpItensNFeComboBox.Text = "PA"
        PCredSNImpItensNFeTextBox.Text = "0,0000"
        VCredICMSSNImpItensNFeTextBox.Text = "0,0000"
        VICMSDesonImpItensNFeTextBox.Text = "0,0000"
        VICMSOpImpItensNFeTextBox.Text = "0,0000"
        PDifImpItensNFeTextBox.Text = "0,0000"
        VICMSDIFImpItensNFeTextBox.Text = "0,0000"
    End Sub

    Private Sub ButtonNovaNFe_Click(sender As Object, e As EventArgs) Handles BtnNovo.Click
        ' Focus() is evaluated as the argument, so the name field gets focus before the new record
        ' is created.
        NovoCadastro(NomeProdutoCadItensNFeTextBox.Focus())
    End Sub

    Private Sub BtnGravar_Click(sender As Object, e As EventArgs) Handles BtnGravar.Click
        ' A name that is empty or exactly one or two spaces is rejected. In that case nothing is
        ' saved and Gravar stays enabled.
        If NomeProdutoCadItensNFeTextBox.Text = "" Or NomeProdutoCadItensNFeTextBox.Text = " " Or NomeProdutoCadItensNFeTextBox.Text = "  " Then

            MessageBox.Show("Item com nome Vazio!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            NomeProdutoCadItensNFeTextBox.Focus()
        Else
            Salvar("Gravado")
            MessageBox.Show("Gravado", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            BtnNovo.Enabled = True
            BtnExcluir.Enabled = True
        End If
    End Sub

    Private Sub BtnExcluir_Click(sender As Object, e As EventArgs) Handles BtnExcluir.Click
        Excluir()
        ' Excluir stays disabled until the next successful Gravar re-enables it.
        BtnExcluir.Enabled = False
    End Sub

    Private Sub BtnLocalizar_Click(sender As Object, e As EventArgs) Handles BtnLocalizar.Click
        ' ShowDialog blocks until the search form is closed.
        FrmConsultaProdutos.ShowDialog(Me)
        FrmConsultaProdutos.Close()
    End Sub

    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        Close()
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FrmCadastroProdutos_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
