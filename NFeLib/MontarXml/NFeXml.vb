Imports NFeLib

Namespace Global.RM.MontarXml

    ''' <summary>
    ''' Builds the NF-e document from the parts the invoice window fills in DiretorioPublico.
    ''' </summary>
    Public NotInheritable Class NFeXml

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Puts the parts together under infNFe and gives it its Id: "NFe" and the 44-digit access
        ''' key cUF, yyMM, CNPJ, mod, serie (3 digits), nNF (9), tpEmis, cNF (8) and the check
        ''' digit, which also goes into ide.cDV. The referenced key goes into ide only when given;
        ''' the billing group only when there is a bill number or an instalment.
        ''' </summary>
        Public Shared Function GerarNFe(versao As String, ide As ide, ref As NFref, emit As emit, dest As dest,
                                        itens As List(Of det), fat As fat, dups As List(Of dup), total As total,
                                        transp As transp, pags As List(Of pag), infAdic As infAdic,
                                        yyMM As String) As NFe

            Dim chave As String = ide.cUF & yyMM & emit.CNPJ & ide.mod & ide.serie.PadLeft(3, "0"c) &
                                  ide.nNF.PadLeft(9, "0"c) & ide.tpEmis & ide.cNF.PadLeft(8, "0"c)
            ide.cDV = Funcoes.CalculaDVModulo11(chave).ToString()
            If ref IsNot Nothing AndAlso Not String.IsNullOrEmpty(ref.refNFe) Then ide.NFref = ref

            Dim inf As New infNFe With {
                .versao = versao,
                .Id = "NFe" & chave & ide.cDV,
                .ide = ide,
                .emit = emit,
                .dest = dest,
                .det = itens,
                .total = total,
                .transp = transp,
                .pag = pags,
                .infAdic = infAdic
            }
            If (fat IsNot Nothing AndAlso Not String.IsNullOrEmpty(fat.nFat)) OrElse (dups IsNot Nothing AndAlso dups.Count > 0) Then
                inf.cobr = New cobr With {
                    .fat = If(fat IsNot Nothing AndAlso Not String.IsNullOrEmpty(fat.nFat), fat, Nothing),
                    .dup = dups
                }
            End If

            Return New NFe With {.infNFe = inf}
        End Function

    End Class

End Namespace
