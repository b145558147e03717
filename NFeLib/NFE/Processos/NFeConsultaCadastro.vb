' Queries a taxpayer's registration. EnviarSefaz builds an infConsEnv with service CONS-CAD, the
' UF and the document number, wraps it in ConsCad with the configured version, and posts it to
' CadConsultaCadastro4. The typed reply, the raw reply and the errors are stored on the base
' class.
Imports NFeLib.NFE.BaseNF.Servicos
Imports NFeLib.NFE.Utils
Imports NFeLib.NFE.WebServices

Namespace NFE.Processos
    Public Class NFeConsultaCadastro
        Inherits BaseEnvioSefaz(Of BaseNF.Servicos.ConsultaCadastro.retConsCad)


        Private UF As String = String.Empty
        Private numDoc As String = String.Empty
        ''' <summary>
        ''' CNPJ unless the constructor passes another type.
        ''' </summary>
        Private tipoDoc As TypeDoc = TypeDoc.CNPJ

        Public Sub New(UF As String, numDoc As String, tipoDoc As TypeDoc)
            Me.UF = UF
            Me.numDoc = numDoc
            Me.tipoDoc = tipoDoc
            Me.RetornoSefaz = Nothing
            Me.GetErros() = String.Empty
        End Sub

        Public Sub EnviarSefaz()
            Try
                Dim xInfConsEnv = New BaseNF.Servicos.ConsultaCadastro.infConsEnv()
                With xInfConsEnv
                    .xServ = "CONS-CAD"
                    .UF = Me.UF
                    ' Only one of CNPJ, CPF or IE is filled; any TypeDoc other than CNPJ or CPF
                    ' goes to IE.
                    If Me.tipoDoc = TypeDoc.CNPJ Then
                        .CNPJ = numDoc
                    ElseIf tipoDoc = TypeDoc.CPF Then
                        .CPF = numDoc
                    Else
                        .IE = numDoc
                    End If

                End With

                Dim cCaddCad = New BaseNF.Servicos.ConsultaCadastro.ConsCad() With {
                .versao = Me.ConfigServico.Versao,
                .infCons = xInfConsEnv
            }
                Dim xmlCadCad = FunctionNFe.Serializar(cCaddCad)


                Dim wsConsCad As IWebService = New WebRequestWS(Me.ConfigServico, Me.CertificadoDigital,
                                                                  "CadConsultaCadastro4")

                wsConsCad.Timeout = If(Me.Timeout = 0, 60000, Me.Timeout)

                Me.RetornoSefaz = wsConsCad.NFeConsultaCadastro(xmlCadCad)

                Me.XmlRetornoSefaz = wsConsCad.XmlRetornoSefaz

                If (Me.RetornoSefaz IsNot Nothing AndAlso wsConsCad.GetErros.Length = 0) Then
                    Me.XmlRetornoSefaz = wsConsCad.XmlRetornoSefaz
                End If
                ' Set whether or not a reply came back, so an empty string means the web service
                ' reported no error.
                Me.GetErros = wsConsCad.GetErros

            Catch ex As Exception
                ' Exceptions, including a NullReferenceException when ConfigServico is Nothing,
                ' end up here instead of reaching the caller.
                Me.GetErros = ex.Message
            End Try
        End Sub
    End Class
End Namespace
