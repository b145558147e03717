Imports NFeLib

Namespace Global.RM.MontarXml

    ''' <summary>
    ''' Transport group: freight mode, then carrier, vehicle and volumes (NFeLib's classes). A part left
    ''' Nothing is not written, so "9" (no freight) goes out alone.
    ''' </summary>
    Public Class transp
        Public Property modFrete As String
        Public Property transporta As transporta
        Public Property veicTransp As veicTransp
        Public Property vol As vol
    End Class

    ''' <summary>
    ''' Seal of a volume (vol/lacres). vol holds a place for it; nothing in the program fills it.
    ''' </summary>
    Public Class lacres
    End Class

End Namespace
