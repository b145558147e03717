''' <summary>
''' Loads the Servicos row matching a class name: DAL builds the parameterized query and the
''' inherited Find maps the selected columns onto these properties.
''' </summary>
Public Class Servicos
    Inherits DataCommand

    Public Property NomeClasse As String
    Public Property Wsdl As String
    Public Property NomeMetodo As String

    Public Shared Shadows Function Servico(ByVal nomeclasse As String) As Servicos
        Dim strSQL As New System.Text.StringBuilder

        strSQL.Append("Select ")
        strSQL.Append("NomeClasse,Wsdl,NomeMetodo ")
        strSQL.Append("From Servicos W ")
        strSQL.Append("where NomeClasse = @nomeclasse ")

        Dim cmd As IDbCommand = DAL.ObjectCommand(strSQL.ToString)

        ' The name is bound as a parameter, not concatenated into the SQL text.
        cmd.Parameters.Add(DAL.ObjectParameter("@nomeclasse", nomeclasse))

        Return Find(Of Servicos)(cmd)
    End Function

End Class
