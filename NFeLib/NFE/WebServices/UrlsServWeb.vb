Imports System.Configuration

Namespace NFE.WebServices
    ''' <summary>
    ''' Web service addresses per service. The base address comes from the program's configuration
    ''' (appSettings key "UrlsServWeb"); each service is at base + service + ".asmx".
    ''' </summary>
    Public Class UrlsServWeb
        Private _tpAmb As String
        Private _modNF As String

        Public Sub New(tpAmb As String, modNF As String)
            _tpAmb = tpAmb
            _modNF = modNF
        End Sub

        ''' <summary>
        ''' servico is a TipoServico name; Url, Versao (layout of the message), TipoAmbiente,
        ''' Servico, SefazAut and ModeloDoc are filled.
        ''' </summary>
        Public Function UrlServico(uf As String, tipoEmissao As String, servico As String) As ConfigWsUrls
            Dim nome As String
            Dim versao As String = "4.00"
            Select Case servico
                Case "NfeStatusServico" : nome = "NFeStatusServico4"
                Case "NFeAutorizacao", "Autorizacao" : nome = "NFeAutorizacao4"
                Case "NFeRetAutorizacao" : nome = "NFeRetAutorizacao4"
                Case "NfeConsultaProtocolo" : nome = "NFeConsultaProtocolo4"
                Case "NfeInutilizacao" : nome = "NFeInutilizacao4"
                Case "RecepcaoEvento" : nome = "NFeRecepcaoEvento4" : versao = "1.00"
                Case "NfeConsultaCadastro" : nome = "CadConsultaCadastro4" : versao = "2.00"
                Case "NFeDistribuicaoDFe" : nome = "NFeDistribuicaoDFe" : versao = "1.01"
                Case Else : nome = servico : versao = "1.00"
            End Select

            Return New ConfigWsUrls With {
                .Servico = nome,
                .Versao = versao,
                .Url = ConfigurationManager.AppSettings("UrlsServWeb") & nome & ".asmx",
                .SefazAut = uf,
                .ModeloDoc = _modNF,
                .TipoAmbiente = _tpAmb
            }
        End Function

        Public Function ListaUrlServico(uf As String, tipoEmissao As String, servico As String) As List(Of ConfigWsUrls)
            Return New List(Of ConfigWsUrls) From {UrlServico(uf, tipoEmissao, servico)}
        End Function
    End Class
End Namespace
