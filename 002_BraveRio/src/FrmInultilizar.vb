''' <summary>
''' Controls and bindings are built in the designer partial; hand-written logic belongs here.
''' </summary>
Public Class FrmInultilizar

End Class
