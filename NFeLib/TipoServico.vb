''' <summary>
''' Names the web service a call targets; values run from zero in declaration order.
''' </summary>
Public Enum TipoServico
    NfeInutilizacao
    NfeConsultaProtocolo
    NfeStatusServico
    RecepcaoEvento
    NFeAutorizacao
    NFeRetAutorizacao
    NfeConsultaCadastro
    NFeDistribuicaoDFe
    NfeDownloadNF
    Autorizacao
End Enum
