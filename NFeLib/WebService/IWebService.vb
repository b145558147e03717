' Contract for a SEFAZ web-service client: each operation takes a request XmlDocument and returns
' the matching typed response object, while properties expose the raw reply XML, error text and a
' timeout setting.
Imports System
Imports System.Xml

Namespace WebService
Public Interface IWebService
    ''' <summary>
    ''' Authorization returns retEnviNFe while the follow-up NFeRetAutorizacao returns
    ''' retConsReciNFe; both types come from the Autorizacao namespace.
    ''' </summary>
    Function NFeAutorizacao(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.Autorizacao.retEnviNFe
    Function NFeRetAutorizacao(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.Autorizacao.retConsReciNFe
    Function NFeConsultaProtocolo(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.ConsSitNFe.retConsSitNFe
    Function RecepcaoEvento(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.RecepcaoEvento.retEnvEvento
    Function NFeStatusServico(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.Status.retConsStatServ
    Function NFeConsultaCadastro(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.ConsultaCadastro.retConsCad
    Function NFeInutilizacao(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.Inutilizacao.retInutNFe
    Function NFeDownloadNF(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.DownloadNFe.retDownloadNFe
    Property XmlRetornoSefaz As XmlDocument
    ReadOnly Property GetErros As String
    ''' <summary>
    ''' Write-only, so callers cannot read back a timeout once it is set.
    ''' </summary>
    WriteOnly Property Timeout As Integer
End Interface
End Namespace
