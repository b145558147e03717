' Runs SQL statements against the database whose connection string comes from the application
' settings. The public drop method builds its statement and hands it to a private executor. The
' shared fields keep the last connection and command between calls.
Imports System.Data.SqlClient

Partial Public Class SQLServer2014
    Private reader As SqlDataReader = Nothing
    Private conn As SqlConnection = Nothing
    Private cmd As SqlCommand = Nothing
    Private sql As String = Nothing
    Dim connectionstring As String

    Private Sub ExecuteSQLStmt(ByVal sql As String)
        conn = New SqlConnection(connectionstring)
        If conn.State = ConnectionState.Open Then conn.Close()
        ' The field is read in the line above before it is set here, so the first call creates the
        ' connection with no string and only then gets one.
        connectionstring = My.Settings.DadosNFeConnectionString
        conn.ConnectionString = connectionstring
        conn.Open()
        cmd = New SqlCommand(sql, conn)
        Try
            ' A SqlException is caught and ignored, so the caller sees nothing, while Finally
            ' still closes the connection.
            cmd.ExecuteNonQuery()
        Catch ex As SqlException
        Finally
            conn.Close()
        End Try
    End Sub
    Private Sub ExecuteSQLStmtSQL2019(ByVal sql As String)
        conn = New SqlConnection(connectionstring)
        If conn.State = ConnectionState.Open Then conn.Close()
        connectionstring = My.Settings.DadosNFeConnectionString
        conn.ConnectionString = connectionstring
        conn.Open()
        cmd = New SqlCommand(sql, conn)
        Try
            cmd.ExecuteNonQuery()
            ' This success text names NFeXml whatever statement was run; here errors are shown
            ' rather than ignored.
            MsgBox("Sucesso! Tabela NFeXml Criada!", MsgBoxStyle.Information, "Executa instrução")
        Catch ex As SqlException
            MessageBox.Show(ex.Message.ToString())
        Finally
            conn.Close()
        End Try
    End Sub

    Public Sub DropTabelaIBGe()
        Dim drop As String = ""
        drop = vbNewLine & "drop table Cad_Cidade_IBGE"
        ' If Cad_Cidade_IBGE does not exist, the drop fails and the executor hides the error.
        ExecuteSQLStmt(drop)
    End Sub

End Class
