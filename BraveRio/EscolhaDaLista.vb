' Mono's ComboBox raises no TextChanged when an item is chosen, and keeps its old choice when a record shows an
' empty value: a bound list's choice is written to the record, and the old one dropped.
Module EscolhaDaLista

    Public Sub GravaEscolha(lista As ComboBox)
        Dim escolha = lista.DataBindings(0)
        AddHandler lista.SelectedIndexChanged, Sub() If lista.SelectedIndex <> -1 Then escolha.WriteValue()
        AddHandler lista.TextChanged, Sub() If lista.Text = "" AndAlso lista.SelectedIndex <> -1 Then lista.SelectedIndex = -1
    End Sub

End Module
