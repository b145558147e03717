''' <summary>
''' Distinguishes CNPJ, CPF and IE document numbers, valued 0 to 2.
''' </summary>
Public Enum TypeDoc
    CNPJ
    CPF
    IE
End Enum
