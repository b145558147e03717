Imports System
Imports System.Xml

Namespace WebService
''' <summary>
''' Has one method per TipoServico member except NFeDistribuicaoDFe; each takes the request XML and
''' returns a typed reply.
''' </summary>
Public Interface IWebService
    Function NFeAutorizacao(ByVal xmlDoc As XmlDocument) As retEnviNFe
    Function NFeRetAutorizacao(ByVal xmlDoc As XmlDocument) As retConsReciNFe
    Function NFeConsultaProtocolo(ByVal xmlDoc As XmlDocument) As retConsSitNFe
    Function RecepcaoEvento(ByVal xmlDoc As XmlDocument) As retEnvEvento
    Function NFeStatusServico(ByVal xmlDoc As XmlDocument) As retConsStatServ
    Function NFeConsultaCadastro(ByVal xmlDoc As XmlDocument) As retConsCad
    Function NFeInutilizacao(ByVal xmlDoc As XmlDocument) As retInutNFe
    Function NFeDownloadNF(ByVal xmlDoc As XmlDocument) As retDownloadNFe
    Property XmlRetornoSefaz As XmlDocument
    ReadOnly Property GetErros As String
    ''' <summary>
    ''' Write-only: it can be set but not read back.
    ''' </summary>
    WriteOnly Property Timeout As Integer
End Interface
End Namespace
