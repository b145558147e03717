''' <summary>
''' Event kinds with explicit six-digit values, so casting yields that code.
''' </summary>
Public Enum TipoEvento
    CartaCorrecao = 110110
    CancelamentoNFe = 110111
    ConfirmacaoOperacao = 210200
    CienciaOperacao = 210210
    DesconhecimentoOperacao = 210220
    OperacaoNaoRealizada = 210240
End Enum
