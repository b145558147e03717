''' <summary>
''' Checks that both GerarNumeroNFe implementations turn 41 into 42.
''' </summary>
Public Class NumeracaoNFeTests

    <Fact>
    Public Sub NextInvoiceNumberFollowsTheLastOne()
        Assert.Equal(42, NFeLib.NumeracaoNFe.GerarNumeroNFe(41))
        Assert.Equal(42, BraveRio.NumeracaoNFe.GerarNumeroNFe(41))
    End Sub

End Class
