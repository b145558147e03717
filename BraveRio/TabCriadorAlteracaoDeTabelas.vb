' Windows Forms screen that empties the NF-e billing tables and resets their identity counters. A
' confirmed click on BtnDelRegTabelas goes to DeletaRegistros, which builds one SQL batch and
' passes it to ExecuteSQLStmt. ExecuteSQLStmt opens a connection from the app settings, runs the
' batch once and reports success or the SQL error in a message box. Button1 calls
' criarTabelaeCampos on SQLServer2014.
Imports System.Data.SqlClient
Public Class TabCriadorAlteracaoDeTabelas
    Private reader As SqlDataReader = Nothing
    Private conn As SqlConnection = Nothing
    Private cmd As SqlCommand = Nothing
    Private sql As String = Nothing
    Private connectionstring As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ExecuteSQLStmt(ByVal sql As String)
        'cria os objetos de conexao e comando
        Me.conn = New SqlConnection(connectionstring)
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If

        ' pega as informacoes do arquivo de configuração
        Me.connectionstring = My.Settings.DadosNFeConnectionString

        ' The connection string from the settings is applied here, after the connection object has
        ' already been created.
        Me.conn.ConnectionString = connectionstring

        conn.Open()

        Me.cmd = New SqlCommand(sql, conn)

        ' Only the execution is guarded; if Open fails, the exception reaches the handler in
        ' DeletaRegistros instead.
        Try
            cmd.ExecuteNonQuery()
            MsgBox("Operação realizada com sucesso.", MsgBoxStyle.Information, "Executa instrução")

        Catch ex As SqlException

            MessageBox.Show(ex.Message.ToString)
        Finally
            ' Runs on success and on SqlException, so the connection is released either way.
            cmd.Dispose()
            conn.Dispose()
        End Try
    End Sub

    Public Sub DeletaRegistros()

        Try
            Dim sql As String

            ' Limpa as Tabelas de Faturamento

            sql = "DELETE FROM [dbo].[Cabecalho_NFe]" +
            "DELETE FROM [dbo].[Itens_NFe]" +
            "DELETE FROM [dbo].[Fatura_NFe]" +
            "DELETE FROM [dbo].[Duplicatas_NFe]" +
            "DELETE FROM [dbo].[StatusInfoProt_NFe]" +
            "DELETE FROM [dbo].[CCe_NFe]" +
            "DBCC CHECKIDENT (Cabecalho_NFe, RESEED ,0)" +
            "DBCC CHECKIDENT (Itens_NFe, RESEED ,0)" +
            "DBCC CHECKIDENT (Duplicatas_NFe, RESEED,0)" +
            "DBCC CHECKIDENT (Fatura_NFe, RESEED,0)" +
            "DBCC CHECKIDENT (CCe_NFe, RESEED,0)" +
            "DBCC CHECKIDENT (StatusInfoProt_NFe, RESEED,0)"

            ExecuteSQLStmt(sql)

        Catch ex As Exception
            ' A SqlException is already shown by ExecuteSQLStmt, so this handler sees other
            ' errors, such as a failed connection.
            MessageBox.Show(ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub BtnDelRegTabelas_Click(sender As Object, e As EventArgs) Handles BtnDelRegTabelas.Click
        Dim Resultado As Integer
            Resultado = MessageBox.Show("Excluir registros de Auto incremento? todo o banco de Dados será limpado!", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If Resultado = DialogResult.Yes Then
                DeletaRegistros()
            End If
    End Sub

    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' No data from this form is passed to this call.
        Dim criar As New SQLServer2014
        criar.criarTabelaeCampos()
    End Sub
End Class
