' Sends one signed and validated NF-e XML file to the Sefaz authorization web service and, when
' the returned protocol has status "100", builds and saves the nfeProc document and copies the
' protocol into the invoice form. EnviaLoteNFeTLS30 loads the file into the shared
' XmlDocAssinadoValidado, selects the certificate from the serial typed on the form, and hands
' both to an NFeAutorizacao object with a fixed service configuration. Progress is reported
' through a frmProcess window held in the module field. Most steps after the send sit in their own
' Try block, so a failure there is logged or shown and later steps still run. BuscarDadosReceita
' only opens a CNPJ lookup form and asks it to load its data.
Imports System.Security.Cryptography.X509Certificates
Imports System
Imports System.Windows.Forms
Imports System.Xml.Schema
Imports System.Xml
Imports System.IO
Imports RM.MontarXml
Imports NFeLib.NFE.Utils.FunctionNFe
Imports RM.Autorizacao
Imports RM.Diretorio.Pub
Imports NFeLib.NFE.WebServices
Imports NFeLib.NFE.Processos
Imports System.Security.Cryptography.Xml

Module AutorizacaoNFe

    ''' <summary>
    ''' A new progress window is assigned here on every send, and it is closed only at the end of
    ''' the authorized path.
    ''' </summary>
    Dim FrmProc As frmProcess

    ''' <summary>
    ''' Reads the certificate serial, the CNPJ and the NF-e ID from the form. The sub ends early
    ''' when the file load fails or when RetornoSefaz is Nothing.
    ''' </summary>
    Public Sub EnviaLoteNFeTLS30(ByVal Form As FrmNotaFiscal)



        ' _serieCertDig must be set before SelecionarCertificado reads it further down.
        _serieCertDig = Form.IdCertEmitenteTextBox.Text

        Dim DiretorioNFS As String
        Dim DiretorioXmlNFe As String
        Dim Cnpj As String

        Cnpj = Form.CnpjEmitenteTextBox.Text


        ' The base folder is the process's current directory, so with current directory C:\App and
        ' CNPJ 123 the XML folder becomes C:\App\123\Xml.
        DiretorioNFS = System.IO.Directory.GetCurrentDirectory
        'Variável com diretório da nota fiscal serviço
        DiretorioXmlNFe = DiretorioNFS & "\" & Cnpj & "\Xml"


        FrmProc = New frmProcess()
        FrmProc.Show()

        FrmProc.listBoxMsg.Items.Add("---------------------Localizando Xml na Pasta----------------------------------")
        ' The percentages are fixed milestones set by hand at each step. They are not measured
        ' from work done.
        FrmProc.ProgressBar1.Value = 73
        FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
        FrmProc.Refresh()

        Try

            ' A failed load is logged and ends the send.
            XmlDocAssinadoValidado.Load(DiretorioXmlNFe & "\3 - Gerados Assinados e Validados" & "\" & Form.IdNFeCabTextBox.Text & ".Xml")
            FrmProc.listBoxMsg.Items.Add("---------------------Xml Localizado-----------------------81%-----------")
            FrmProc.ProgressBar1.Value = 81
            FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
            FrmProc.Refresh()
        Catch ex As Exception
            FrmProc.listBoxMsg.Items.Add(ex.Message + " Erro ao localizar Xml na Pasta")
            Exit Sub
        End Try


        ' Unlike the file load, the certificate lookup below is not in a Try, so an exception from
        ' it leaves the sub with the window still open.
        FrmProc.listBoxMsg.Items.Add("---------------------Buscando Serie do certificado-----------------------84%-----------")
        FrmProc.ProgressBar1.Value = 84
        FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
        FrmProc.Refresh()

        Dim certificado As X509Certificate2

        certificado = CertificadoDigital.SelecionarCertificado(_serieCertDig)
        FrmProc.listBoxMsg.Items.Add("---------------------Sucesso na localização da série-----------------------87%-----------")
        FrmProc.ProgressBar1.Value = 87
        FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
        FrmProc.Refresh()

        FrmProc.listBoxMsg.Items.Add("---------------------Acessando as configurações de autorização-----------------------88%-----------")
        FrmProc.ProgressBar1.Value = 88
        FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
        FrmProc.Refresh()

        Dim _configuracao As ConfigWsUrls
        ' The service settings are literals, so the emitter CNPJ on the form has no effect on
        ' which endpoint is configured.
        _configuracao = ConfigWsUrls.ConfigServico("1", "PA", "1", "55", TipoServico.Autorizacao)
        FrmProc.listBoxMsg.Items.Add("---------------------Configuração ok-----------------------92%-----------")
        FrmProc.ProgressBar1.Value = 92
        FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
        FrmProc.Refresh()

        FrmProc.listBoxMsg.Items.Add("---------------------Acessando Novo processo do WebService-----------------------94%-----------")
        FrmProc.ProgressBar1.Value = 94
        FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
        FrmProc.Refresh()

        ' Certificate, configuration and signed document are all assigned before EnviarSefaz. The
        ' results are read afterwards from RetornoSefaz and XmlRetornoSefaz.
        Dim _NFeAutorizacao As New NFeAutorizacao("1")


        _NFeAutorizacao.CertificadoDigital = certificado
        _NFeAutorizacao.ConfigServico = _configuracao
        _NFeAutorizacao.XmlDocAssinado = XmlDocAssinadoValidado
        _NFeAutorizacao.Timeout = 60000
        FrmProc.listBoxMsg.Items.Add("---------------------Ind Sinc = 1 -----------------------95%-----------")
        FrmProc.ProgressBar1.Value = 95
        FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
        FrmProc.Refresh()
        FrmProc.listBoxMsg.Items.Add("---------------------Enviando-----------------------96%-----------")
        FrmProc.ProgressBar1.Value = 96
        FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
        FrmProc.Refresh()
        _NFeAutorizacao.EnviarSefaz()
        FrmProc.listBoxMsg.Items.Add("---------------------RetornoSefaz-----------------------97%-----------")
        FrmProc.ProgressBar1.Value = 97
        FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
        FrmProc.Refresh()

        Try
            ' Both log lines are guarded because RetornoSefaz or its protNFe may be Nothing. In
            ' that case only the exception message is logged.
            FrmProc.listBoxMsg.Items.Add(_NFeAutorizacao.RetornoSefaz.cStat & _NFeAutorizacao.RetornoSefaz.xMotivo)
        Catch ex As Exception
            FrmProc.listBoxMsg.Items.Add(ex.Message & " Retorno Log1")
        End Try

        Try
            FrmProc.listBoxMsg.Items.Add(_NFeAutorizacao.RetornoSefaz.protNFe.infProt.cStat & _NFeAutorizacao.RetornoSefaz.protNFe.infProt.xMotivo)
        Catch ex As Exception
            FrmProc.listBoxMsg.Items.Add(ex.Message & " Retorno Log2")
        End Try


        ' RetornoSefaz is treated as non-null from here on. Its children protNFe and infRec may
        ' still be missing, which is why each later use keeps its own Try.
        If _NFeAutorizacao.RetornoSefaz Is Nothing Then
            Exit Sub

        End If
        FrmProc.listBoxMsg.Items.Add(_NFeAutorizacao.RetornoSefaz.cStat & _NFeAutorizacao.RetornoSefaz.xMotivo)
        Try
            ' The raw response is saved twice: once as a fixed-name file under the CNPJ folder,
            ' which each send overwrites, and once per note. For ID NFe123 the second file is
            ' ProtocoloAut_NFe123.Xml in "4 - Enviados".
            XmlDocRetornoProtLote.LoadXml(_NFeAutorizacao.XmlRetornoSefaz.OuterXml)
            XmlDocRetornoProtLote.Save(DiretorioNFS & "\" & Cnpj & "\4-nfe lote Retorno.xml")
            SalvarXml(XmlDocRetornoProtLote, DiretorioXmlNFe & "\4 - Enviados", "ProtocoloAut_" & Form.IdNFeCabTextBox.Text & ".Xml")
        Catch ex As Exception
            FrmProc.listBoxMsg.Items.Add(ex.Message & "Lote Retorno")
        End Try

        Try
            FrmProc.listBoxMsg.Items.Add(_NFeAutorizacao.RetornoSefaz.infRec.nRec)
        Catch ex As Exception
            FrmProc.listBoxMsg.Items.Add(ex.Message & "Lote Retorno Numero de Recibo")
        End Try

        Try

            ' The receipt number is appended to whatever text the field already holds. On the
            ' authorized path this field is overwritten with nProt further down.
            Form.NProtocoloInfoProtTextBox.Text = Form.NProtocoloInfoProtTextBox.Text & _NFeAutorizacao.RetornoSefaz.infRec.nRec
            Form.MotivoInfoProtTextBox.Text = _NFeAutorizacao.RetornoSefaz.xMotivo

            FrmProc.listBoxMsg.Items.Add(_NFeAutorizacao.RetornoSefaz.protNFe.infProt.cStat & " " & _NFeAutorizacao.RetornoSefaz.protNFe.infProt.xMotivo)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Log3")
        End Try

        Try
            ' Only protocol status "100" enters the authorized branch. Any other status leaves the
            ' form with the values set above.
            If _NFeAutorizacao.RetornoSefaz.protNFe.infProt.cStat = "100" Then


                FrmProc.listBoxMsg.Items.Add("---------------------GARMEREL Sistemas NFe Autorizada Com Sucesso-----------------------100%-----------")
                FrmProc.ProgressBar1.Value = 100
                FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
                FrmProc.Refresh()

                ' versao is fixed at "4.00", and that same value is later written to the form's
                ' version field.
                Dim NfeProcResults As New nfeProc With {
                     .versao = "4.00"
                }

                XmlDocAssinadoValidadoEnviado = XmlDocAssinadoValidado

                'Serializamos o objeto nfeProc em um documento xml
                XmlDocAssinadoValidadoEnviado = Serializar(NfeProcResults, Nothing)

                'Copia a tag NFe do documento assinado para dentro da tag nfeProc
                XmlDocAssinadoValidadoEnviado.DocumentElement.AppendChild(XmlDocAssinadoValidadoEnviado.ImportNode(XmlDocAssinadoValidado.DocumentElement, True))

                'Alimenta o documento "final" com as informações do protocolo de autorização
                'do documento eletrônico
                Dim nodeProtocolo As XmlNode
                nodeProtocolo = Serializar(_NFeAutorizacao.RetornoSefaz.protNFe, Nothing)
                'Vamos adicionar o protocolo de autorizacao da NFe dentro da tag nfeProc
                'Essa tag ja foi carregada com a NFe
                If TypeOf nodeProtocolo.FirstChild Is XmlDeclaration Then
                    ' Once the declaration is removed, FirstChild is the protNFe root element.
                    ' Without the removal, the declaration would be the node picked for import
                    ' below.
                    nodeProtocolo.RemoveChild(nodeProtocolo.FirstChild)
                End If

                ' The final document holds nfeProc with the NFe element first and the protNFe
                ' element after it.
                XmlDocAssinadoValidadoEnviado.DocumentElement.AppendChild(XmlDocAssinadoValidadoEnviado.ImportNode(nodeProtocolo.FirstChild, True))

                ' The folder suffix is the two-digit month, a hyphen and the four-digit year from
                ' the local clock at this moment. The protocol's dhRecbto is not used.
                Dim Data As String = System.DateTime.Now.ToString("MM")
                Dim Data2 As String = System.DateTime.Now.ToString("yyyy")
                Dim DataFinal As String = Data & "-" & Data2


                Dim DiretorioXmlNFeEnviado As String
                ' Both folder paths start at the CNPJ text, without the DiretorioNFS prefix used
                ' earlier.
                DiretorioXmlNFeEnviado = Form.CnpjEmitenteTextBox.Text & "\Xml\4 - Enviados\" & "Mês " & DataFinal
                Dim DiretorioXmlNFeAutorizado As String
                DiretorioXmlNFeAutorizado = Form.CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\" & "Mês " & DataFinal

                Try

                    'Neste ponto nosso documento está igual ao de envio, porém com a tag <nfeProc>
                    'carregada com os dados do documento e do protocolo
                    XmlDocAssinadoValidadoEnviadoAutorizado = XmlDocAssinadoValidadoEnviado
                    'Finalmente, salvamos nosso arquivo de NFe autorizada.

                    Try

                        ' If this save throws, the SalvarXml call below is skipped. The exception
                        ' is caught and shown, and the form update further down still runs.
                        SalvarXml(XmlDocAssinadoValidadoEnviadoAutorizado, DiretorioXmlNFeEnviado, "NFe_Enviada" & _NFeAutorizacao.RetornoSefaz.protNFe.infProt.chNFe & ".Xml")
                        ' Both file names carry the access key chNFe: "NFe_Enviada" plus the key
                        ' in the month folder under Enviados, and "NFe" plus the key under
                        ' Autorizadas.
                        SalvarXml(XmlDocAssinadoValidadoEnviadoAutorizado, DiretorioXmlNFeAutorizado, "\" & "NFe" & _NFeAutorizacao.RetornoSefaz.protNFe.infProt.chNFe & ".xml")

                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Erro ao Salvar Xml")

                    End Try
                Catch ex As Exception
                    MessageBox.Show(ex.Message & " Erro ao salvar na pasta")
                End Try

                ' PictureBox2 is brought in front of the other two picture boxes.
                FrmProc.PictureBox1.SendToBack()
                FrmProc.PictureBoxSemStatus.SendToBack()
                FrmProc.PictureBox2.BringToFront()
                FrmProc.Refresh()
                ' IncluirStatusProtocolo runs before any of the protocol fields below are
                ' assigned.
                Form.IncluirStatusProtocolo()
                Form.CStatusInfoProtTextBox.Text = _NFeAutorizacao.RetornoSefaz.protNFe.infProt.cStat
                Form.NProtocoloInfoProtTextBox.Text = _NFeAutorizacao.RetornoSefaz.protNFe.infProt.nProt
                Form.ChaveNFeInfoProtTextBox.Text = _NFeAutorizacao.RetornoSefaz.protNFe.infProt.chNFe
                ' The ID field becomes "NFe" plus the access key. Any later send builds the name
                ' of the loaded file from this key-based ID.
                Form.IdNFeCabTextBox.Text = "NFe" & Form.ChaveNFeInfoProtTextBox.Text
                Form.MotivoInfoProtTextBox.Text = _NFeAutorizacao.RetornoSefaz.protNFe.infProt.xMotivo
                Form.DhRecbtoInfoProtMaskedTextBox.Text = _NFeAutorizacao.RetornoSefaz.protNFe.infProt.dhRecbto
                Form.VersaoAplicacaoInfoProtTextBox.Text = NfeProcResults.versao
                Form.AutorizadaNFeCabRadioButton.Checked = True
                FrmProc.Refresh()
                ' The three Grava calls run in this order, after every protocol field has been
                ' assigned, and CarregaDadosAtual runs after them.
                Form.GravarItens()
                Form.GravarProtocoloStatus()
                Form.GravarNFe()
                FrmProc.Refresh()
                FrmProc.ProgressBar1.Value = 100
                FrmProc.Label1.Text = FrmProc.ProgressBar1.Value & "%"
                FrmProc.Refresh()
                Form.CarregaDadosAtual()

                ' The progress window is closed before the Yes/No question is shown.
                FrmProc.Close()

                Dim Resposta As Integer
                ' Only Yes leads to a simulated click on ButtonDanfeOnline. No ends the sub.
                Resposta = MessageBox.Show("Nota Fiscal Autorizada pela Sefaz, pressione Ctrl + V no site que vai abrir no navegador e consulta a NFe", "Mensagem NFe Autorizada!", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)
                If Resposta = DialogResult.Yes Then
                    'Carrega o site da consulta da NFe
                    Form.ButtonDanfeOnline.PerformClick()

                End If


            End If
        Catch ex As Exception
            ' Any exception raised in the authorized branch that the inner Try blocks do not catch
            ' ends up here, including those from the form updates and the Grava calls.
            MessageBox.Show(ex.Message & " Erro do retorno 100")
        End Try
    End Sub


End Module


''' <summary>
''' Creates a new frmConsultaCNPJ and calls CarregaDadosNoFormulario on it. Show is not called on
''' the form here.
''' </summary>
Public Class BuscarDadosReceita

    Sub Buscardados()
        Dim consulta As New ConsultaCNPJ.frmConsultaCNPJ
        consulta.CarregaDadosNoFormulario()

    End Sub
End Class
