''' <summary>
''' Three status-service operation names, valued 0 to 2 by declaration order.
''' </summary>
Public Enum StatusServicoSefaz
    nfeStatusServicoNF
    nfeStatusServicoNF2
    nfeStatusServicoNF3
End Enum
