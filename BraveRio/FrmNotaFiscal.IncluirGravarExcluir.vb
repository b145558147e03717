Imports System.IO
Imports RM.Autorizacao
Imports RM.Diretorio.Pub
Imports RM.MontarXml

Partial Public Class FrmNotaFiscal
  Inherits System.Windows.Forms.Form

#Region "Declaração de variaveis"
  Dim SomaNFe As Double = 0
  Dim SomavICMS As Double = 0
  ''' <summary>
  ''' These paths depend on the working directory, not the executable's folder.
  ''' </summary>
  Dim pathXsdV_310 As String = Directory.GetCurrentDirectory & "\Xsd310\nfe_v3.10.xsd"
  Dim pathXsdV_40 As String = Directory.GetCurrentDirectory & "\Xsd40\nfe_v4.00.xsd"
  Dim pathImg As String = Directory.GetCurrentDirectory & "\img\"
#End Region

  'Instruções executadas no construtor da janela.
  Public Sub New()

    ' Esta chamada é exigida pelo designer.
    InitializeComponent()

    ' Adicione qualquer inicialização após a chamada InitializeComponent().
    ' Mono needs each bound list's choice written to the record (EscolhaDaLista).
    Dim pilha As New Stack(Of Control)({Me})
    While pilha.Count > 0
      For Each controle As Control In pilha.Pop().Controls
        pilha.Push(controle)
        Dim lista = TryCast(controle, ComboBox)
        If lista Is Nothing OrElse lista.DataBindings.Count = 0 Then Continue For
        GravaEscolha(lista)
      Next
    End While


  End Sub
  ''' <summary>
  ''' Order matters. AddNew creates the header row that the following steps fill.
  ''' CarregaConfiguracao runs after PreencheCamposIDe, so its settings replace the hardcoded UF,
  ''' model and emission type. GravarNFe then saves the row before the recipient and product lookups
  ''' run.
  ''' </summary>
  Public Sub NovaNFe()
    Cabecalho_NFeBindingSource.AddNew()
    ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
    Cabecalho_NFeBindingSource.MoveLast()
    PreencheCamposIDe()
    PreencheTotaisNFe()
    CarregaConfiguracao()
    ModFreteTranspNFeCabComboBox.Text = "9 - Sem Frete."
    TabControl1.SelectedTab = TabPage3
    PendenteNFeCabRadioButton.Checked = True
    GravarNFe()
    CarregaDadosAtual()
    ConsultaDestinatario()
    ConsultaProdutos()
    ' Mono's ShowDialog disables every open window and enables them again only when the dialog is closed; the
    ' options window ends hidden, so this window and the main one stay disabled.
    Me.Enabled = True
    FrmPrincipalNFe.Enabled = True
  End Sub
  Private Sub AbreOpçõesNota()
    FrmOpcoesTipoNota.ShowDialog()
    ' This is the form's default instance. Hide keeps it alive (Close would dispose it), so its
    ' TextBoxNumero is still there when PreencheCamposIDe reads it later.
    FrmOpcoesTipoNota.Hide()
  End Sub
  Public Sub PreencheCamposIDe()

    If NumeroNFeCabTextBox.Text = "" Then
      NumeroNFeCabTextBox.Text = "0"
    End If
    If ControleNFeCabTextBox.Text = "" Then
      ControleNFeCabTextBox.Text = "0"
    End If

    ' CInt throws if the options form's number box is empty or not an integer, so the options
    ' dialog must have set it first.
    Dim numeroDaNota As String = CStr(NumeracaoNFe.GerarNumeroNFe(CInt(FrmOpcoesTipoNota.TextBoxNumero.Text)))

    InfNFeVersaoNFeCabTextBox.Text = My.Settings.VersaoXMLSefa
    IdNFeCabTextBox.Text = ""
    CodUfNFeCabComboBox.Text = "15"
    CodNfNFeCabTextBox.Text = "1"
    NatOperacNFeCabComboBox.Text = "VENDA"
    IndicadorPagNFeCabComboBox.Text = "0 - pagamento à vista;"
    ModNFeCabComboBox.Text = "55"
    SerieNFeCabComboBox.Text = My.Settings.SerieNFe
    NumeroNFeCabTextBox.Text = numeroDaNota
    ' The date goes through a string in the current culture, which drops fractions of a second.
    DhEmissaoNFeCabMaskedTextBox.Text = CStr(CDate(DateTime.Now.ToString))
    DhSaidaEntNFeCabMaskedTextBox.Text = CStr(CDate(DateTime.Now.ToString))
    TpNFNfeCabComboBox.Text = "1 - SAÍDA"
    IdDestNFeCabComboBox.Text = "1"
    CodMunFGNFeCabTextBox.Text = "1507953"
    TipoImpressNFeCabComboBox.Text = "1 - DANFE normal, Retrato;"
    TipoEmissaoNFeCabComboBox.Text = "1 - Normal - emissão normal;"
    CDVerificadorNFeCabTextBox.Text = "0"
    TipoAmbienteNFeCabComboBox.Text = My.Settings.Ambiente
    FinalidadeNFeCabComboBox.Text = "1 - NF-e normal;"
    IndConsFinalNFeCabComboBox.Text = "1 - Sim;"
    IndPresencaNFeCabComboBox.Text = "1 - Operação presencial;"
    ProcEmissaoNFeCabComboBox.Text = "0 - emissão de NF-e com aplicativo do contribuinte"
    VersaoProcNFeCabTextBox.Text = "Emissor Exemplo 4.0" 'nome e versão do programa emissor
    ReferenciaNFeCabTextBox.Text = ""
    If PendenteNFeCabRadioButton.Checked = True Then
      NomeEmitNFeCabTextBox.Text = NomeEmitenteTextBox.Text
      ControleEmitNFeCabTextBox.Text = ControleEmitenteTextBox.Text
    End If
  End Sub

  Private Sub PreencheTotaisNFe()
    ' Totals use a comma decimal separator and are read back under a culture that expects it.
    VBaseCalcNFeCabTextBox.Text = "0,00"
    VICMSNFeCabTextBox.Text = "0,00"
    VICMSDesonNFeCabTextBox.Text = "0,00"
    VBCSTNFeCabTextBox.Text = "0,00"
    VSubsTribNFeCabTextBox.Text = "0,00"
    VProdutosNFeCabTextBox.Text = "0,00"
    VFreteNFeCabTextBox.Text = "0,00"
    VSeguroNFeCabTextBox.Text = "0,00"
    VDescontoNFeCabTextBox.Text = "0,00"
    VIINFeCabTextBox.Text = "0,00"
    VIPINFeCabTextBox.Text = "0,00"
    VPISNFeCabTextBox.Text = "0,00"
    VConfinsNFeCabTextBox.Text = "0,00"
    VOutroNFeCabTextBox.Text = "0,00"
    VNotaFiscalNFeCabTextBox.Text = "0,00"
    VTotalTributosNFeCabTextBox.Text = "0,00"


    ' The emitter name and control are copied only while the invoice is pending, so saved invoices
    ' keep their original emitter.
    If PendenteNFeCabRadioButton.Checked = True Then
      NomeEmitNFeCabTextBox.Text = NomeEmitenteTextBox.Text
      ControleEmitNFeCabTextBox.Text = ControleEmitenteTextBox.Text
    End If
  End Sub

  Public Sub IncluirStatusProtocolo()
    StatusInfoProt_NFeBindingSource.AddNew()
    StatusInfoProt_NFeBindingSource.EndEdit()
  End Sub

  Private Sub ExcluirStatusProtocolo()
    StatusInfoProt_NFeBindingSource.RemoveCurrent()
    StatusInfoProt_NFeBindingSource.EndEdit()
  End Sub

  Public Sub GravarProtocoloStatus()
    ' Validate pushes the focused control's pending value first. EndEdit commits it to the
    ' DataTable. Update then writes the added, changed and deleted rows. Calling Update before
    ' EndEdit would skip the row being edited.
    Me.Validate()
    Me.StatusInfoProt_NFeBindingSource.EndEdit()
    Me.StatusInfoProt_NFeTableAdapter.Update(Me.DadosNFeDataSet.StatusInfoProt_NFe)
  End Sub

#Region "Carrega Notas"
  Public Sub GravarNFe()

    Me.Validate()
    Me.Cabecalho_NFeBindingSource.EndEdit()
    Me.Cabecalho_NFeTableAdapter.Update(Me.DadosNFeDataSet.Cabecalho_NFe)
    ' Mono's bindings miss the number the insert gives the new row; show the saved row again.
    Me.Cabecalho_NFeBindingSource.ResetBindings(False)

  End Sub

  Private Sub ExcluirNFe()
    ' This changes only the DataSet. The deletion reaches the database on the next GravarNFe.
    Me.Cabecalho_NFeBindingSource.RemoveCurrent()
  End Sub
  Private Sub incluirItens()
    Itens_NFeBindingSource.AddNew()
    ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
    Itens_NFeBindingSource.MoveLast()
    Itens_NFeBindingSource.EndEdit()
    ' Mono's grid counts the new row twice (added, then committed); a reset shows one row per record.
    Itens_NFeBindingSource.ResetBindings(False)
  End Sub

  Private Sub ExcluirItens()
    ' As with the header, the removal is saved only by GravarItens.
    Itens_NFeBindingSource.RemoveCurrent()
    Itens_NFeBindingSource.EndEdit()
  End Sub

  Public Sub GravarItens()
    Me.Validate()
    Me.Itens_NFeBindingSource.EndEdit()
    Me.Itens_NFeTableAdapter.Update(Me.DadosNFeDataSet.Itens_NFe)
  End Sub
  Private Sub IncluirFatura()
    ' No EndEdit here, so the new row stays pending until GravarFatura commits it.
    Fatura_NFeBindingSource.AddNew()
  End Sub

  Private Sub ExcluirFatura()
    Me.Validate()
    Fatura_NFeBindingSource.RemoveCurrent()
    Fatura_NFeBindingSource.EndEdit()
  End Sub

  Private Sub GravarFatura()
    Me.Validate()
    Fatura_NFeBindingSource.EndEdit()
    Fatura_NFeTableAdapter.Update(Me.DadosNFeDataSet.Fatura_NFe)
  End Sub

  Private Sub IncluirDuplicatas()
    Duplicatas_NFeBindingSource.AddNew()
    ' Mono's AddNew leaves the binding on the record shown before; the new row is the last one.
    Duplicatas_NFeBindingSource.MoveLast()
    Duplicatas_NFeBindingSource.EndEdit()
    ' Mono's grid counts the new row twice (added, then committed); a reset shows one row per record.
    Duplicatas_NFeBindingSource.ResetBindings(False)
  End Sub
  Private Sub GravarDuplicatas()
    Me.Validate()
    Duplicatas_NFeBindingSource.EndEdit()
    Duplicatas_NFeTableAdapter.Update(Me.DadosNFeDataSet.Duplicatas_NFe)
    ' Shown only if Update returns without an exception.
    MessageBox.Show("Gravado!", "Mensagem", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

  End Sub
  Private Sub ExcluirDuplicatas()
    ' The removal is saved only by a later GravarDuplicatas.
    Duplicatas_NFeBindingSource.RemoveCurrent()

  End Sub

  Public Sub FiltrarNotaNFeCab()
    ' CInt throws when the control number on the search form is blank or not numeric.
    Me.Cabecalho_NFeTableAdapter.FillControleNFeCab(Me.DadosNFeDataSet.Cabecalho_NFe, CInt(FrmConsultaNFe.ControleNFeCabTextBox.Text))

  End Sub
#End Region
#Region "Mostra DADOS da conta"

  Private Sub CarregaConfiguracao()
    TipoAmbienteNFeCabComboBox.Text = My.Settings.Ambiente
    CodUfNFeCabComboBox.Text = My.Settings.UF
    ModNFeCabComboBox.Text = My.Settings.Modelo
    TipoEmissaoNFeCabComboBox.Text = My.Settings.TipoEmissao
    ' CasasDecimais is used as the composite format string, so a malformed setting raises
    ' FormatException here.
    QComercializacaoItensNFeTextBox.Text = String.Format(My.Settings.CasasDecimais, QComercializacaoItensNFeTextBox.Text)
  End Sub
#End Region

End Class
