Imports System.Xml

Namespace NFE.WebServices
    ''' <summary>
    ''' One method per SEFAZ service: each sends the request XML and returns the typed reply, or
    ''' Nothing with the reason in GetErros.
    ''' </summary>
    Public Interface IWebService
        ''' <summary>
        ''' Each method's return type is the class its reply is read into. In WebRequestWS the
        ''' endpoint and the message namespace come from the service given to the constructor, not
        ''' from which method is called.
        ''' </summary>
        Function NFeAutorizacao(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.Autorizacao.retEnviNFe
        Function NFeRetAutorizacao(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.Autorizacao.retConsReciNFe
        Function NFeConsultaProtocolo(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.ConsSitNFe.retConsSitNFe
        Function RecepcaoEvento(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.RecepcaoEvento.retEnvEvento
        Function NFeStatusServico(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.Status.retConsStatServ
        Function NFeConsultaCadastro(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.ConsultaCadastro.retConsCad
        Function NFeInutilizacao(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.Inutilizacao.retInutNFe
        Function NFeDistribuicaoDFe(ByVal xmlDoc As XmlDocument) As Global.NFeLib.NFE.BaseNF.Servicos.DistribuicaoDFe.retDistDFeInt
        ''' <summary>
        ''' In WebRequestWS this is set to Nothing at the start of each call. It is then filled with
        ''' the reply element as its own document, without the SOAP envelope.
        ''' </summary>
        Property XmlRetornoSefaz As XmlDocument
        ''' <summary>
        ''' WebRequestWS writes this only when a call fails and never clears it. A result that is
        ''' not Nothing, not an empty string here, is what marks success.
        ''' </summary>
        ReadOnly Property GetErros As String
        ''' <summary>
        ''' The value is in milliseconds. WebRequestWS uses 60000 until it is set.
        ''' </summary>
        WriteOnly Property Timeout As Integer
    End Interface
End Namespace
