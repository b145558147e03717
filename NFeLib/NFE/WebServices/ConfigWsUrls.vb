' Looks up web-service endpoint settings through UrlsServWeb and completes each returned
' ConfigWsUrls with a timeout, the UF and a numeric UF code. Each factory builds a UrlsServWeb
' from environment and document model, asks it for the entry matching UF, emission type and
' service name, then fills in the remaining fields. The overloads differ only in where the timeout
' comes from.
Imports System.Collections.Generic
Imports NFeLib.NFE.Utils

Namespace NFE.WebServices
Public Class ConfigWsUrls
  Public Property CodigoUf() As String
  Public Property Uf() As String
  Public Property TimeoutWS() As Integer
  Public Property Servico() As String
  Public Property Versao() As String
  Public Property Url() As String
  Public Property SefazAut() As String
  Public Property ModeloDoc() As String
  Public Property TipoAmbiente() As String

  ''' <summary>
  ''' Uses a fixed 60000 ms timeout instead of a configured one.
  ''' </summary>
  Public Shared Function ConfigServico(ByVal tipoEmissao As String,
                                       ByVal uf As String,
                                       ByVal tpAmb As String,
                                       ByVal modNF As String,
                                       ByVal servico As TipoServico) As ConfigWsUrls

    Dim conUrl As New UrlsServWeb(tpAmb, modNF)

    Dim conWs As ConfigWsUrls = conUrl.UrlServico(uf, tipoEmissao, servico.ToString)
    conWs.TimeoutWS = 60000
    conWs.Uf = uf
    ' The code is the Estado member's underlying integer as text. Enum.Parse is case-sensitive
    ' here and throws ArgumentException for an unknown uf, which happens after the URL lookup has
    ' run.
    conWs.CodigoUf = CInt([Enum].Parse(GetType(Estado), uf)).ToString
    Return conWs
  End Function


  ''' <summary>
  ''' Here tipoEmissao comes last, and the timeout is taken from nfeConfig.
  ''' </summary>
  Public Shared Function ConfigServico(ByVal nfeConfig As NFeConfig,
                                       ByVal uf As String,
                                       ByVal tpAmb As String,
                                       ByVal modNF As String,
                                       ByVal servico As TipoServico,
                                       ByVal tipoEmissao As String) As ConfigWsUrls

    Dim conUrl As New UrlsServWeb(tpAmb, modNF)

    Dim conWs As ConfigWsUrls = conUrl.UrlServico(uf, tipoEmissao, servico.ToString)
    conWs.TimeoutWS = nfeConfig.TimeoutWS
    conWs.Uf = uf
    conWs.CodigoUf = CInt([Enum].Parse(GetType(Estado), uf)).ToString
    Return conWs
  End Function


  Public Shared Function ListaConfigServico(ByVal nfeConfig As NFeConfig,
                                            ByVal uf As String,
                                            ByVal tpAmb As String,
                                            ByVal servico As String) As List(Of ConfigWsUrls)

    ' Model "55" and emission type "1" are fixed, so only environment, UF and service vary.
    Dim conUrl As New UrlsServWeb(tpAmb, "55")
    Dim lista As List(Of ConfigWsUrls) = conUrl.ListaUrlServico(uf, "1", servico.ToString)
    ' Items are changed in place. An empty list skips the Enum.Parse and is returned unchanged.
    lista.ForEach(Sub(item)
                    With item
                      .TimeoutWS = nfeConfig.TimeoutWS
                      .Uf = uf
                      .CodigoUf = CInt([Enum].Parse(GetType(Estado), uf)).ToString
                    End With
                  End Sub)

    Return lista
  End Function
End Class
End Namespace
