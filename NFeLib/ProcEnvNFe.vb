''' <summary>
''' Chooses asynchronous or synchronous submission; Assincrono is zero and thus the default.
''' </summary>
Public Enum ProcEnvNFe
    Assincrono
    Sincrono
End Enum
