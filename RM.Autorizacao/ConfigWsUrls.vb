' Holds the endpoint settings for one web service call: URL, version, environment, document model,
' state and timeout. Every property only reads or writes its own backing field. ConfigServico
' builds an instance by asking UrlsServWeb, created for an environment and document model, for the
' URL entry of a state, emission type and service. It then fills in the timeout, the state
' abbreviation and the numeric state code.
Namespace Global.RM.Autorizacao

Public Class ConfigWsUrls
  Private m_CodigoUf As String
  Private m_Uf As String
  Private m_TimeoutWS As Integer
  Private m_Servico As String
  Private m_Versao As String
  Private m_Url As String
  Private m_SefazAut As String
  Private m_ModeloDoc As String
  Private m_TipoAmbiente As String

  Public Property CodigoUf As String
    Get
      Return m_CodigoUf
    End Get
    Set(value As String)
      m_CodigoUf = value
    End Set
  End Property

  Public Property Uf As String
    Get
      Return m_Uf
    End Get
    Set(value As String)
      m_Uf = value
    End Set
  End Property

  Public Property TimeoutWS As Integer
    Get
      Return m_TimeoutWS
    End Get
    Set(value As Integer)
      m_TimeoutWS = value
    End Set
  End Property

  Public Property Servico As String
    Get
      Return m_Servico
    End Get
    Set(value As String)
      m_Servico = value
    End Set
  End Property

  Public Property Versao As String
    Get
      Return m_Versao
    End Get
    Set(value As String)
      m_Versao = value
    End Set
  End Property

  Public Property Url As String
    Get
      Return m_Url
    End Get
    Set(value As String)
      m_Url = value
    End Set
  End Property

  Public Property SefazAut As String
    Get
      Return m_SefazAut
    End Get
    Set(value As String)
      m_SefazAut = value
    End Set
  End Property

  Public Property ModeloDoc As String
    Get
      Return m_ModeloDoc
    End Get
    Set(value As String)
      m_ModeloDoc = value
    End Set
  End Property

  Public Property TipoAmbiente As String
    Get
      Return m_TipoAmbiente
    End Get
    Set(value As String)
      m_TipoAmbiente = value
    End Set
  End Property

  Public Shared Function ConfigServico(tipoEmissao As String, uf As String, tpAmb As String, modNF As String, servico As TipoServico) As ConfigWsUrls
    Dim urls As New UrlsServWeb(tpAmb, modNF)
    ' The service is passed by its enum member name, not its number.
    Dim objUrls As ConfigWsUrls = urls.UrlServico(uf, tipoEmissao, servico.ToString)
    ' Every service gets the same fixed timeout of 60000.
    objUrls.TimeoutWS = 60000
    objUrls.Uf = uf
    ' Parses the state abbreviation as an Estado member name and stores that member's underlying
    ' integer as text, e.g. a member with value 35 gives "35"; the match is case-sensitive, and a
    ' name that is not a member throws.
    objUrls.CodigoUf = CInt([Enum].Parse(GetType(Estado), uf)).ToString
    Return objUrls
  End Function

End Class

End Namespace
