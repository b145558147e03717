Imports System.Data
Imports System.Data.SqlClient

' The program's SQL (the Fatura_NFe table adapter's commands, TabCriadorAlteracaoDeTabelas' DELETE + DBCC batch)
' runs through System.Data.SqlClient against the SQL Server stand-in, which .ci/run starts on 127.0.0.1:14330.
' The tables carry a Teste prefix so that they stay apart from the program's own tables in the same database.
Public Class StandInSqlTests

    Private Const Cs = "Data Source=127.0.0.1,14330;Initial Catalog=DadosNFe;User ID=sa;Password=standin;Encrypt=False"

    Private Shared Sub Exec(c As SqlConnection, sql As String)
        Using cmd As New SqlCommand(sql, c)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function P(name As String, type As SqlDbType, column As String, Optional version As DataRowVersion = DataRowVersion.Current, Optional nullMapping As Boolean = False) As SqlParameter
        Return New SqlParameter(name, type, 0, ParameterDirection.Input, 0, 0, column, version, nullMapping, Nothing, "", "", "")
    End Function

    <Fact>
    Public Sub TableAdapterCommandsInsertReadBackUpdateAndDetectStaleRows()
        Using c As New SqlConnection(Cs)
            c.Open()
            Exec(c, "IF OBJECT_ID('dbo.TesteFatura_NFe') IS NOT NULL DROP TABLE [dbo].[TesteFatura_NFe]")
            Exec(c, "CREATE TABLE [dbo].[TesteFatura_NFe]([ControleFat] [int] IDENTITY(1,1) NOT NULL, [ControleNFeCabFat] [int] NULL," &
                 " [nFaturaFat] [varchar](60) NULL, [vOrigemFat] [money] NULL, [DataFat] [datetime] NULL, [PagoFat] [bit] NULL," &
                 " CONSTRAINT [PK_TesteFatura_NFe] PRIMARY KEY CLUSTERED ([ControleFat] ASC) WITH (PAD_INDEX = OFF) ON [PRIMARY]) ON [PRIMARY]")
            Dim cols = "ControleFat, ControleNFeCabFat, nFaturaFat, vOrigemFat, DataFat, PagoFat"
            Dim da As New SqlDataAdapter("SELECT        TesteFatura_NFe.*" & vbCrLf & "FROM            TesteFatura_NFe", c)
            da.InsertCommand = New SqlCommand("INSERT INTO [TesteFatura_NFe] ([ControleNFeCabFat], [nFaturaFat], [vOrigemFat], [DataFat], [PagoFat]) VALUES (@ControleNFeCabFat, @nFaturaFat, @vOrigemFat, @DataFat, @PagoFat);" & vbCrLf &
                                              "SELECT " & cols & " FROM TesteFatura_NFe WHERE (ControleFat = SCOPE_IDENTITY())", c)
            da.UpdateCommand = New SqlCommand("UPDATE [TesteFatura_NFe] SET [ControleNFeCabFat] = @ControleNFeCabFat, [nFaturaFat] = @nFaturaFat, [vOrigemFat] = @vOrigemFat, [DataFat] = @DataFat, [PagoFat] = @PagoFat" &
                                              " WHERE (([ControleFat] = @Original_ControleFat) AND ((@IsNull_nFaturaFat = 1 AND [nFaturaFat] IS NULL) OR ([nFaturaFat] = @Original_nFaturaFat))" &
                                              " AND ((@IsNull_vOrigemFat = 1 AND [vOrigemFat] IS NULL) OR ([vOrigemFat] = @Original_vOrigemFat)));" & vbCrLf &
                                              "SELECT " & cols & " FROM TesteFatura_NFe WHERE (ControleFat = @ControleFat)", c)
            For Each cmd In {da.InsertCommand, da.UpdateCommand}
                cmd.Parameters.AddRange({P("@ControleNFeCabFat", SqlDbType.Int, "ControleNFeCabFat"), P("@nFaturaFat", SqlDbType.VarChar, "nFaturaFat"),
                                         P("@vOrigemFat", SqlDbType.Money, "vOrigemFat"), P("@DataFat", SqlDbType.DateTime, "DataFat"), P("@PagoFat", SqlDbType.Bit, "PagoFat")})
            Next
            da.UpdateCommand.Parameters.AddRange({P("@Original_ControleFat", SqlDbType.Int, "ControleFat", DataRowVersion.Original),
                P("@IsNull_nFaturaFat", SqlDbType.Int, "nFaturaFat", DataRowVersion.Original, True), P("@Original_nFaturaFat", SqlDbType.VarChar, "nFaturaFat", DataRowVersion.Original),
                P("@IsNull_vOrigemFat", SqlDbType.Int, "vOrigemFat", DataRowVersion.Original, True), P("@Original_vOrigemFat", SqlDbType.Money, "vOrigemFat", DataRowVersion.Original),
                P("@ControleFat", SqlDbType.Int, "ControleFat", DataRowVersion.Original)})

            Dim t As New DataTable()
            da.Fill(t)
            t.Rows.Add(Nothing, 7, "Ação 1", 12.34D, New DateTime(2024, 5, 6, 7, 8, 9), True)
            t.Rows.Add(Nothing, 7, Nothing, Nothing, Nothing, Nothing)
            Assert.Equal(2, da.Update(t))
            Assert.Equal({1, 2}, t.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("ControleFat"))))

            Dim back As New DataTable()
            da.Fill(back)
            Assert.Equal({GetType(Integer), GetType(Integer), GetType(String), GetType(Decimal), GetType(DateTime), GetType(Boolean)},
                         back.Columns.Cast(Of DataColumn).Select(Function(col) col.DataType))
            Assert.Equal({1, 7, "Ação 1", 12.34D, New DateTime(2024, 5, 6, 7, 8, 9), True}, back.Rows(0).ItemArray)
            Assert.True(back.Rows(1).IsNull("nFaturaFat") AndAlso back.Rows(1).IsNull("vOrigemFat") AndAlso back.Rows(1).IsNull("DataFat"))

            back.Rows(1)("nFaturaFat") = "2/3"
            Assert.Equal(1, da.Update(back))
            Exec(c, "UPDATE TesteFatura_NFe SET vOrigemFat = 99 WHERE ControleFat = 1") ' someone else changes row 1
            back.Rows(0)("nFaturaFat") = "stale"
            Assert.Throws(Of DBConcurrencyException)(Sub() da.Update(back))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteAndReseedBatchRestartsNumberingAndABadStatementRaisesSqlException()
        Using c As New SqlConnection(Cs)
            c.Open()
            Exec(c, "IF OBJECT_ID('TesteCCe_NFe') IS NOT NULL DROP TABLE TesteCCe_NFe")
            Exec(c, "CREATE TABLE [dbo].[TesteCCe_NFe]([ControleCCe] [int] IDENTITY(1,1) NOT NULL PRIMARY KEY, [TextoCCe] [varchar](max) NULL)")
            Exec(c, "INSERT INTO TesteCCe_NFe (TextoCCe) VALUES ('a') INSERT INTO TesteCCe_NFe (TextoCCe) VALUES ('b')")
            Exec(c, "DELETE FROM [dbo].[TesteCCe_NFe]" + "DBCC CHECKIDENT (TesteCCe_NFe, RESEED,0)")
            Using cmd As New SqlCommand("INSERT INTO TesteCCe_NFe (TextoCCe) VALUES (@t); SELECT ControleCCe, TextoCCe FROM TesteCCe_NFe WHERE ControleCCe = SCOPE_IDENTITY()", c)
                cmd.Parameters.Add("@t", SqlDbType.VarChar, -1).Value = New String("x"c, 9000)
                Using rd = cmd.ExecuteReader()
                    Assert.True(rd.Read())
                    Assert.Equal(1, rd.GetInt32(0))
                    Assert.Equal(9000, rd.GetString(1).Length)
                End Using
            End Using
            Dim ex = Assert.Throws(Of SqlException)(Sub() Exec(c, "SELECT * FROM [dbo].[TabelaQueNaoExiste]"))
            Assert.Equal(208, ex.Number)
        End Using
    End Sub

End Class
