' Page orientation for reports: Retrato (zero, the default) or Paisagem.
Namespace Danfes
Public Enum TypeRpt
    Retrato
    Paisagem
End Enum
End Namespace
