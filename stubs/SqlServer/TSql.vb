' Stand-in for SQL Server used here for runs and tests: the T-SQL side. It splits a batch into statements
' (with or without ';'), translates the T-SQL the program sends into SQLite's dialect and runs it through
' Microsoft.Data.Sqlite on the database file. Translated: [dbo]./dbo. prefixes, N'..', SCOPE_IDENTITY()/@@IDENTITY,
' + string concatenation, GETDATE(), ISNULL(), LEN(), TOP n, OBJECT_ID()/COL_LENGTH(), sys.tables/sys.columns/
' INFORMATION_SCHEMA views, IF/ELSE/BEGIN..END, DBCC CHECKIDENT RESEED, TRUNCATE TABLE, SET NOCOUNT, transactions,
' CREATE TABLE (IDENTITY -> INTEGER PRIMARY KEY AUTOINCREMENT, the declared SQL Server types kept for the replies,
' CLUSTERED/WITH(...)/ON [PRIMARY] dropped, text columns case-insensitive) and ALTER TABLE ADD/DROP COLUMN.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

' One statement's outcome: a result set (Names not Nothing), a row count, or an error that ends the batch.
Friend Class Result
    Public Names As String()
    Public Decl As String()
    Public Rows As New List(Of Object())
    Public Count As Long = -1
    Public Cmd As Integer ' DONE CurCmd: &HC1 SELECT, &HC3 INSERT, &HC4 DELETE, &HC5 UPDATE
    Public ErrNum As Integer
    Public ErrMsg As String
End Class

Friend Class SqlError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Friend Class Tok
    Public Kind As Char ' W word, Q [quoted name], S 'string', N number, P @param, O operator
    Public Text As String
    Public Sub New(kind As Char, text As String)
        Me.Kind = kind : Me.Text = text
    End Sub
    Public Function IsW(ParamArray words As String()) As Boolean
        Return Kind = "W"c AndAlso words.Any(Function(x) x.Equals(Text, StringComparison.OrdinalIgnoreCase))
    End Function
    Public Function IsO(s As String) As Boolean
        Return Kind = "O"c AndAlso Text = s
    End Function
    Public ReadOnly Property IsName As Boolean
        Get
            Return Kind = "W"c OrElse Kind = "Q"c
        End Get
    End Property
    Public Overrides Function ToString() As String
        Select Case Kind
            Case "S"c : Return "'" & Text.Replace("'", "''") & "'"
            Case "Q"c : Return "[" & Text & "]"
            Case "P"c : Return Text.ToLowerInvariant()
            Case "N"c : Return If(Text.StartsWith("0x", StringComparison.OrdinalIgnoreCase), "X'" & Text.Substring(2) & "'", Text)
            Case Else : Return Text
        End Select
    End Function
End Class

Friend Class Engine
    Implements IDisposable
    Private ReadOnly con As SqliteConnection
    Public NoCount As Boolean
    Public TranCount As Integer
    Private prms As Dictionary(Of String, Object)
    Private strs As HashSet(Of String)
    Private results As List(Of Result)
    Private Shared ReadOnly likeCache As New Concurrent.ConcurrentDictionary(Of String, Regex)
    Private Shared ReadOnly starts As String() = {"SELECT", "INSERT", "UPDATE", "DELETE", "SET", "DROP", "ALTER", "END", "ELSE", "IF",
        "CREATE", "DBCC", "BEGIN", "DECLARE", "USE", "EXEC", "EXECUTE", "PRINT", "TRUNCATE", "COMMIT", "ROLLBACK", "SAVE", "RETURN", "WHILE", "GO"}

    Public Sub New(path As String)
        con = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = path, .Pooling = False}.ToString())
        con.Open()
        ' SQL Server's default collation is case-insensitive: text columns are made COLLATE NOCASE, and NOCASE and LIKE
        ' here ignore case beyond ASCII too.
        con.CreateCollation("NOCASE", Function(a As String, b As String) CultureInfo.InvariantCulture.CompareInfo.Compare(a, b, CompareOptions.IgnoreCase))
        con.CreateFunction(Of Object, Object, Object)("like", Function(p, v) SqlLike(p, v, Nothing))
        con.CreateFunction(Of Object, Object, Object, Object)("like", Function(p, v, e) SqlLike(p, v, e))
        Exec("PRAGMA journal_mode=WAL; PRAGMA synchronous=NORMAL;
CREATE TEMP VIEW sys_tables AS SELECT name COLLATE NOCASE AS name, lower(name) AS object_id, 'U' AS type, 1 AS schema_id FROM main.sqlite_master WHERE type = 'table';
CREATE TEMP VIEW sys_objects AS SELECT name COLLATE NOCASE AS name, lower(name) AS object_id, CASE type WHEN 'table' THEN 'U' ELSE 'V' END AS type FROM main.sqlite_master WHERE type IN ('table', 'view');
CREATE TEMP VIEW sys_columns AS SELECT lower(m.name) AS object_id, p.name COLLATE NOCASE AS name, p.cid + 1 AS column_id FROM main.sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type = 'table';
CREATE TEMP VIEW information_schema_tables AS SELECT 'dbo' AS TABLE_SCHEMA, name COLLATE NOCASE AS TABLE_NAME, 'BASE TABLE' AS TABLE_TYPE FROM main.sqlite_master WHERE type = 'table';
CREATE TEMP VIEW information_schema_columns AS SELECT 'dbo' AS TABLE_SCHEMA, m.name COLLATE NOCASE AS TABLE_NAME, p.name COLLATE NOCASE AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION, p.type AS DATA_TYPE, CASE p.""notnull"" WHEN 0 THEN 'YES' ELSE 'NO' END AS IS_NULLABLE FROM main.sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type = 'table';")
    End Sub

    Private Shared Function SqlLike(p As Object, v As Object, e As Object) As Object
        If p Is Nothing OrElse p Is DBNull.Value OrElse v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        Dim pat = Convert.ToString(p, CultureInfo.InvariantCulture)
        Dim esc = If(e Is Nothing OrElse e Is DBNull.Value, "", CStr(e))
        Dim rx = likeCache.GetOrAdd(esc & ChrW(0) & pat,
            Function(k)
                Dim sb As New StringBuilder("^")
                Dim i = 0
                While i < pat.Length
                    Dim c = pat(i)
                    If esc <> "" AndAlso c = esc(0) AndAlso i + 1 < pat.Length Then
                        sb.Append(Regex.Escape(pat(i + 1))) : i += 1
                    ElseIf c = "%"c Then
                        sb.Append(".*")
                    ElseIf c = "_"c Then
                        sb.Append("."c)
                    ElseIf c = "["c AndAlso pat.IndexOf("]"c, i + 1) > i + 1 Then
                        Dim e2 = pat.IndexOf("]"c, i + 1)
                        sb.Append("[").Append(pat.Substring(i + 1, e2 - i - 1).Replace("\", "\\")).Append("]") : i = e2
                    Else
                        sb.Append(Regex.Escape(c))
                    End If
                    i += 1
                End While
                Return New Regex(sb.Append("$").ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
            End Function)
        Return rx.IsMatch(Convert.ToString(v, CultureInfo.InvariantCulture))
    End Function

    ' ---------- batch ----------
    Public Function Run(sql As String, parameters As Dictionary(Of String, Object), stringParams As HashSet(Of String)) As List(Of Result)
        prms = parameters : strs = stringParams : results = New List(Of Result)
        Try
            Dim toks = Tokenize(sql)
            Dim pos = 0
            RunList(toks, pos, False, True)
        Catch ex As Exception
            Dim num = 50000, msg = ex.Message
            If TypeOf ex Is SqlError Then
                num = DirectCast(ex, SqlError).Number
            ElseIf TypeOf ex Is SqliteException Then
                ' SQLite's message in SQL Server's words and numbers
                Dim m = DirectCast(ex, SqliteException).Message
                Dim g = Function(p As String) Regex.Match(m, p).Groups(1).Value.Trim(""""c, "["c, "]"c)
                If m.Contains("no such table") Then
                    num = 208 : msg = "Invalid object name '" & g("no such table: ([^']+)") & "'."
                ElseIf m.Contains("no such column") Then
                    num = 207 : msg = "Invalid column name '" & g("no such column: ([^']+)") & "'."
                ElseIf m.Contains("syntax error") OrElse m.Contains("incomplete input") Then
                    num = 102 : msg = "Incorrect syntax near '" & g("near ""(.*)"": syntax") & "'."
                ElseIf m.Contains("UNIQUE constraint") Then
                    ' Every UNIQUE failure gives 2627 in this stub, while SQL Server gives 2627
                    ' for PRIMARY KEY and UNIQUE constraints and 2601 for a unique index.
                    num = 2627 : msg = "Violation of PRIMARY KEY or UNIQUE constraint. Cannot insert duplicate key (" & g("failed: ([^']+)") & ")."
                ElseIf m.Contains("NOT NULL constraint") Then
                    num = 515 : msg = "Cannot insert the value NULL into column '" & g("failed: ([^']+)") & "'; column does not allow nulls."
                ElseIf m.Contains("already exists") Then
                    num = 2714 : msg = "There is already an object named '" & g("(?:table|index|view) (\S+) already exists") & "' in the database."
                End If
            End If
            ' Any error here, including a duplicate key or NULL violation, ends the whole batch
            ' and the statements after it never run, unlike SQL Server, where many such errors end
            ' only the failing statement and the batch goes on.
            results.Add(New Result With {.ErrNum = num, .ErrMsg = msg})
        End Try
        Return results
    End Function

    Private Sub RunList(toks As List(Of Tok), ByRef pos As Integer, block As Boolean, exec As Boolean)
        While pos < toks.Count
            If toks(pos).IsO(";") Then pos += 1 : Continue While
            If block AndAlso toks(pos).IsW("END") Then pos += 1 : Return
            RunOne(toks, pos, exec)
        End While
        If block Then Throw New SqlError(102, "Incorrect syntax: END expected.")
    End Sub

    Private Sub RunOne(toks As List(Of Tok), ByRef pos As Integer, exec As Boolean)
        Dim t = toks(pos)
        If t.IsW("IF") Then
            pos += 1
            Dim cond = Take(toks, pos)
            Dim yes = exec AndAlso Condition(cond)
            RunOne(toks, pos, yes)
            Dim p2 = pos
            While p2 < toks.Count AndAlso toks(p2).IsO(";") : p2 += 1 : End While
            If p2 < toks.Count AndAlso toks(p2).IsW("ELSE") Then
                pos = p2 + 1
                RunOne(toks, pos, exec AndAlso Not yes)
            End If
        ElseIf t.IsW("BEGIN") AndAlso Not (pos + 1 < toks.Count AndAlso toks(pos + 1).IsW("TRAN", "TRANSACTION")) Then
            pos += 1
            RunList(toks, pos, True, exec)
        Else
            Dim st = Take(toks, pos)
            If exec Then Execute(st)
        End If
    End Sub

    ' The tokens of one statement: up to ';' or the keyword that starts the next statement.
    Private Shared Function Take(toks As List(Of Tok), ByRef pos As Integer) As List(Of Tok)
        Dim st As New List(Of Tok)
        Dim depth = 0, caseDepth = 0
        While pos < toks.Count
            Dim t = toks(pos)
            If depth = 0 AndAlso t.IsO(";") Then Exit While
            If depth = 0 AndAlso st.Count > 0 AndAlso t.Kind = "W"c AndAlso starts.Contains(t.Text.ToUpperInvariant()) Then
                Dim prev = st(st.Count - 1), first = st(0)
                Dim nx = If(pos + 1 < toks.Count, toks(pos + 1), Nothing)
                Dim split As Boolean
                Select Case t.Text.ToUpperInvariant()
                    Case "SELECT"
                        split = Not prev.IsW("UNION", "ALL", "EXCEPT", "INTERSECT", "AS") AndAlso
                            Not (first.IsW("INSERT") AndAlso Not st.Any(Function(x) x.IsW("VALUES")))
                    Case "INSERT", "UPDATE", "DELETE" : split = Not prev.IsW("ON")
                    Case "SET" : split = Not (first.IsW("UPDATE", "ALTER") OrElse prev.IsW("DELETE", "UPDATE"))
                    Case "DROP", "ALTER" : split = Not first.IsW("ALTER") OrElse (nx IsNot Nothing AndAlso nx.IsW("TABLE", "INDEX", "VIEW", "PROCEDURE", "PROC", "FUNCTION", "TRIGGER"))
                    Case "END", "ELSE" : split = caseDepth = 0
                    Case "IF" : split = Not prev.IsW("TABLE", "INDEX", "VIEW")
                    Case Else : split = True
                End Select
                If split Then Exit While
            End If
            If t.IsO("(") Then depth += 1
            If t.IsO(")") Then depth -= 1
            If t.IsW("CASE") Then caseDepth += 1
            If t.IsW("END") AndAlso caseDepth > 0 Then caseDepth -= 1
            st.Add(t)
            pos += 1
        End While
        Return st
    End Function

    Private Function Condition(cond As List(Of Tok)) As Boolean
        Using cmd = Command(New List(Of Tok) From {New Tok("W"c, "SELECT CASE WHEN")}.Concat(Translate(cond)).Append(New Tok("W"c, "THEN 1 ELSE 0 END")).ToList())
            Return Convert.ToInt64(cmd.ExecuteScalar()) = 1
        End Using
    End Function

    ' ---------- one statement ----------
    Private Sub Execute(st As List(Of Tok))
        If st.Count = 0 Then Return
        Dim first = st(0).Text.ToUpperInvariant()
        If st(0).Kind <> "W"c Then first = ""
        Select Case first
            Case "SET"
                ' SQL Server assigns the variable; this stub throws instead.
                If st.Count > 1 AndAlso st(1).Kind = "P"c Then Throw New SqlError(50000, "SET @variable is not supported by the stand-in.")
                If st.Count > 2 AndAlso st(1).IsW("NOCOUNT") Then NoCount = st(2).IsW("ON")
            ' These run as no-ops here: USE does not change the database and PRINT sends no
            ' message, where SQL Server switches the database context and returns the printed
            ' text.
            Case "USE", "PRINT", "GO"
            Case "DBCC" : CheckIdent(Translate(st))
            Case "BEGIN" : BeginTran()
            Case "COMMIT" : Commit()
            Case "ROLLBACK"
                Dim name = st.Skip(1).FirstOrDefault(Function(x) Not x.IsW("TRAN", "TRANSACTION", "WORK"))
                If name IsNot Nothing Then RollbackTo(name.Text) Else Rollback()
            Case "SAVE" : Save(st(st.Count - 1).Text)
            Case "TRUNCATE"
                Dim name = TableName(Translate(st)(2).Text)
                Exec("DELETE FROM [" & name & "]")
                If Exec("SELECT count(*) FROM sqlite_master WHERE name = 'sqlite_sequence'") > 0 Then Exec("DELETE FROM sqlite_sequence WHERE name = @t", "@t", name)
            Case "CREATE"
                If st.Count > 2 AndAlso st(1).IsW("TABLE") Then CreateTable(Translate(st)) : Exit Select
                Query(Translate(st), 0) : Return
            Case "ALTER"
                If st.Count > 3 AndAlso st(1).IsW("TABLE") Then AlterTable(Translate(st)) : Exit Select
                Throw New SqlError(50000, "Only ALTER TABLE is supported by the stand-in.")
            Case "DECLARE", "EXEC", "EXECUTE", "WHILE", "RETURN", "ELSE", "END"
                ' SQL Server runs DECLARE, EXEC, WHILE and RETURN; this stub rejects them with
                ' error 50000.
                Throw New SqlError(50000, "Incorrect syntax near '" & st(0).Text & "' (not supported by the stand-in).")
            Case Else
                Query(Translate(st), If(first = "SELECT", &HC1, If(first = "INSERT", &HC3, If(first = "DELETE", &HC4, If(first = "UPDATE", &HC5, 0)))))
                Return
        End Select
        results.Add(New Result())
    End Sub

    Private Function Command(toks As List(Of Tok)) As SqliteCommand
        Dim cmd = con.CreateCommand()
        cmd.CommandText = String.Join(" ", toks)
        For Each t In toks
            If t.Kind <> "P"c OrElse t.Text.StartsWith("@@") Then Continue For
            Dim name = t.Text.ToLowerInvariant()
            If Not cmd.Parameters.Contains(name) Then
                If Not prms.ContainsKey(name) Then Throw New SqlError(137, "Must declare the scalar variable """ & t.Text & """.")
                cmd.Parameters.AddWithValue(name, prms(name))
            End If
        Next
        Return cmd
    End Function

    Private Sub Query(toks As List(Of Tok), kind As Integer)
        Using cmd = Command(toks), rd = cmd.ExecuteReader()
            Dim r As New Result With {.Cmd = kind}
            If rd.FieldCount > 0 Then
                Dim n = rd.FieldCount
                r.Names = Enumerable.Range(0, n).Select(Function(i) rd.GetName(i)).ToArray()
                r.Cmd = &HC1
                While rd.Read()
                    If r.Decl Is Nothing Then r.Decl = DeclTypes(rd)
                    Dim vals(n - 1) As Object
                    rd.GetValues(vals)
                    r.Rows.Add(vals)
                End While
                If r.Decl Is Nothing Then r.Decl = DeclTypes(rd)
                r.Count = r.Rows.Count
            ElseIf kind >= &HC3 Then
                r.Count = rd.RecordsAffected
            End If
            results.Add(r)
        End Using
    End Sub

    ' Declared column types (SQLite keeps the SQL Server type names of CREATE TABLE); Nothing where a value's own
    ' storage class is all there is (expressions), so the reply takes the type from the values.
    Private Shared Function DeclTypes(rd As SqliteDataReader) As String()
        Dim d(rd.FieldCount - 1) As String
        For i = 0 To d.Length - 1
            Try
                d(i) = rd.GetDataTypeName(i)
            Catch ex As Exception
            End Try
            If d(i) IsNot Nothing AndAlso {"BLOB", "REAL", "TEXT"}.Contains(d(i)) Then d(i) = Nothing
        Next
        Return d
    End Function

    Private Function Exec(sql As String, ParamArray args As Object()) As Long
        Using cmd = con.CreateCommand()
            cmd.CommandText = sql
            For i = 0 To args.Length - 2 Step 2 : cmd.Parameters.AddWithValue(CStr(args(i)), args(i + 1)) : Next
            If sql.StartsWith("SELECT") Then Return Convert.ToInt64(cmd.ExecuteScalar())
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Private Function TableName(name As String) As String
        name = name.Trim("["c, "]"c)
        If name.Contains("."c) Then name = name.Substring(name.LastIndexOf("."c) + 1).Trim("["c, "]"c)
        Using cmd = con.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'table' AND lower(name) = lower(@t)"
            cmd.Parameters.AddWithValue("@t", name)
            Dim real = cmd.ExecuteScalar()
            If real Is Nothing Then Throw New SqlError(208, "Invalid object name '" & name & "'.")
            Return CStr(real)
        End Using
    End Function

    ' DBCC CHECKIDENT (T, RESEED, n): the next identity is n + 1 (SQLite's AUTOINCREMENT never hands out 0 or
    ' less to an empty table, so a table that never had a row gets n + 1 too, not n as on SQL Server).
    Private Sub CheckIdent(st As List(Of Tok))
        If Not st(1).IsW("CHECKIDENT") Then Return
        Dim args = SplitTop(st, 3, st.Count - 2)
        Dim name = TableName(args(0)(0).Text)
        If args.Count < 3 OrElse Not args(1)(0).IsW("RESEED") Then Return
        Dim n = Long.Parse(String.Concat(args(2).Select(Function(x) x.Text)), CultureInfo.InvariantCulture)
        If Exec("SELECT count(*) FROM sqlite_master WHERE name = @t AND sql LIKE '%AUTOINCREMENT%'", "@t", name) = 0 Then
            Throw New SqlError(7997, "'" & name & "' does not contain an identity column.")
        End If
        If Exec("UPDATE sqlite_sequence SET seq = @n WHERE name = @t", "@n", n, "@t", name) = 0 Then
            Exec("INSERT INTO sqlite_sequence (name, seq) VALUES (@t, @n)", "@t", name, "@n", n)
        End If
    End Sub

    ' CREATE TABLE: IDENTITY column -> INTEGER PRIMARY KEY AUTOINCREMENT; the other columns keep their SQL Server type.
    Private Sub CreateTable(st As List(Of Tok))
        Dim open = st.FindIndex(Function(x) x.IsO("("))
        Dim name = st(open - 1).Text
        Dim close = Match(st, open)
        Dim items = SplitTop(st, open + 1, close - 1)
        Dim identity As String = Nothing, seed = 1L
        For Each it In items
            Dim i = it.FindIndex(Function(x) x.IsW("IDENTITY"))
            If i > 0 AndAlso Not IsConstraint(it) Then
                identity = it(0).Text
                ' Only the seed is read, so IDENTITY(seed, increment) always counts by 1 here,
                ' whereas SQL Server steps by the declared increment.
                If i + 2 < it.Count AndAlso it(i + 1).IsO("(") Then seed = Long.Parse(it(i + 2).Text, CultureInfo.InvariantCulture)
            End If
        Next
        Dim defs As New List(Of String)
        For Each it In items
            If Not IsConstraint(it) Then defs.Add(ColumnDef(it)) : Continue For
            Dim pk = it.FindIndex(Function(x) x.IsW("PRIMARY"))
            If pk >= 0 AndAlso identity IsNot Nothing Then
                Dim cols = it.Skip(pk).Where(Function(x) x.IsName AndAlso Not x.IsW("PRIMARY", "KEY", "ASC", "DESC")).ToList()
                If cols.Count = 1 AndAlso cols(0).Text.Equals(identity, StringComparison.OrdinalIgnoreCase) Then Continue For
                it(pk) = New Tok("W"c, "UNIQUE") : it.RemoveAt(pk + 1)
            End If
            defs.Add(String.Join(" ", it))
        Next
        Exec("CREATE TABLE [" & name & "] (" & String.Join(", ", defs) & ")")
        If identity IsNot Nothing AndAlso seed <> 1 Then Exec("INSERT INTO sqlite_sequence (name, seq) VALUES (@t, @n)", "@t", name, "@n", seed - 1)
    End Sub

    Private Shared Function IsConstraint(it As List(Of Tok)) As Boolean
        Return it(0).IsW("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX")
    End Function

    Private Shared Function ColumnDef(it As List(Of Tok)) As String
        Dim j = 1, type = ""
        If j < it.Count AndAlso it(j).IsName AndAlso Not it(j).IsW("NOT", "NULL", "IDENTITY", "DEFAULT", "CONSTRAINT", "PRIMARY", "UNIQUE", "CHECK", "REFERENCES", "COLLATE", "AS") Then
            type = it(j).Text : j += 1
            If j < it.Count AndAlso it(j).IsO("(") Then
                Dim e = Match(it, j)
                type &= "(" & String.Join(",", it.Skip(j + 1).Take(e - j - 1).Where(Function(x) Not x.IsO(",")).Select(Function(x) If(x.IsW("MAX"), "2147483647", x.Text))) & ")"
                j = e + 1
            End If
        End If
        Dim rest As New List(Of Tok), ident = False
        While j < it.Count
            If it(j).IsW("IDENTITY") Then
                ident = True
                If j + 1 < it.Count AndAlso it(j + 1).IsO("(") Then j = Match(it, j + 1)
            ElseIf ident AndAlso it(j).IsW("PRIMARY") Then
                j += 1
            ElseIf Not it(j).IsW("ROWGUIDCOL", "SPARSE", "FILESTREAM") Then
                rest.Add(it(j))
            End If
            j += 1
        End While
        ' The identity column always becomes this table's primary key and loses its declared type,
        ' even where SQL Server would keep the identity as a plain non-key column of, say, bigint
        ' or decimal.
        If ident Then Return "[" & it(0).Text & "] INTEGER PRIMARY KEY AUTOINCREMENT " & String.Join(" ", rest)
        Dim isText = Regex.IsMatch(type, "char|text|xml|sysname", RegexOptions.IgnoreCase)
        Return "[" & it(0).Text & "] " & type & If(isText, " COLLATE NOCASE ", " ") & String.Join(" ", rest)
    End Function

    ' ALTER TABLE T ADD col type ..., ... / DROP COLUMN a, b; ALTER COLUMN and constraints are left as they are.
    Private Sub AlterTable(st As List(Of Tok))
        Dim name = TableName(st(2).Text)
        If st(3).IsW("ADD") Then
            For Each it In SplitTop(st, 4, st.Count - 1)
                If IsConstraint(it) Then Continue For
                Dim def = ColumnDef(it)
                ' Without a DEFAULT, the added column becomes nullable here; SQL Server keeps it
                ' NOT NULL and refuses the ALTER only when the table already has rows.
                If Not it.Any(Function(x) x.IsW("DEFAULT")) Then def = Regex.Replace(def, "\bNOT NULL\b", "", RegexOptions.IgnoreCase)
                Exec("ALTER TABLE [" & name & "] ADD COLUMN " & def)
            Next
        ElseIf st(3).IsW("DROP") AndAlso st(4).IsW("COLUMN") Then
            For Each it In SplitTop(st, 5, st.Count - 1)
                Exec("ALTER TABLE [" & name & "] DROP COLUMN [" & it(0).Text & "]")
            Next
        End If
    End Sub

    ' ---------- transactions ----------
    Public Sub BeginTran()
        ' BEGIN IMMEDIATE takes SQLite's write lock on the whole database file, so another
        ' connection's write waits or fails until COMMIT, where SQL Server would lock only the
        ' rows and pages touched.
        If TranCount = 0 Then Exec("BEGIN IMMEDIATE")
        TranCount += 1
    End Sub

    Public Sub Commit()
        If TranCount = 0 Then Throw New SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount -= 1
        If TranCount = 0 Then Exec("COMMIT")
    End Sub

    Public Sub Rollback()
        If TranCount = 0 Then Throw New SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount = 0
        Exec("ROLLBACK")
    End Sub

    Public Sub Save(name As String)
        ' No check on TranCount is made, so SAVE outside a transaction opens a SQLite savepoint,
        ' unlike SQL Server, which refuses SAVE TRANSACTION when no transaction is active.
        Exec("SAVEPOINT [" & name & "]")
    End Sub

    Public Sub RollbackTo(name As String)
        Exec("ROLLBACK TO [" & name & "]")
    End Sub

    Public Sub Reset(rollbackTransaction As Boolean)
        NoCount = False
        If rollbackTransaction AndAlso TranCount > 0 Then Rollback()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If TranCount > 0 Then Rollback()
        con.Dispose()
    End Sub

    ' ---------- tokens ----------
    Public Shared Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            Dim st = i
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                i += If(c = "'"c, 1, 2)
                Dim sb As New StringBuilder()
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then sb.Append("'"c) : i += 2 : Continue While
                        i += 1 : Exit While
                    End If
                    sb.Append(sql(i)) : i += 1
                End While
                r.Add(New Tok("S"c, sb.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim e = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                If e < 0 Then e = n
                r.Add(New Tok("Q"c, sql.Substring(i + 1, e - i - 1))) : i = e + 1
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "@"c Then
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_$#@".Contains(sql(i))) : i += 1 : End While
                r.Add(New Tok(If(c = "@"c, "P"c, "W"c), sql.Substring(st, i - st)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                r.Add(New Tok("N"c, sql.Substring(st, i - st)))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If {"<=", ">=", "<>", "!=", "||", "!<", "!>"}.Contains(two) Then
                    r.Add(New Tok("O"c, If(two = "!<", ">=", If(two = "!>", "<=", two)))) : i += 2
                Else
                    r.Add(New Tok("O"c, c.ToString())) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    Private Shared Function Match(toks As List(Of Tok), open As Integer) As Integer
        Dim depth = 0
        For i = open To toks.Count - 1
            If toks(i).IsO("(") Then depth += 1
            If toks(i).IsO(")") Then depth -= 1 : If depth = 0 Then Return i
        Next
        Throw New SqlError(102, "Incorrect syntax: ')' expected.")
    End Function

    ' Comma-separated items of toks(from..to) at parenthesis depth 0.
    Private Shared Function SplitTop(toks As List(Of Tok), from As Integer, [to] As Integer) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok)) From {New List(Of Tok)}
        Dim depth = 0
        For i = from To [to]
            Dim t = toks(i)
            If t.IsO("(") Then depth += 1
            If t.IsO(")") Then depth -= 1
            If depth = 0 AndAlso t.IsO(",") Then r.Add(New List(Of Tok)) Else r(r.Count - 1).Add(t)
        Next
        Return r.Where(Function(x) x.Count > 0).ToList()
    End Function

    ' T-SQL -> SQLite, token by token.
    Private Function Translate(st As List(Of Tok)) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim limit As String = Nothing, chain = False
        Dim i = 0
        Dim at = Function(k As Integer) If(k < st.Count, st(k), New Tok("O"c, ""))
        While i < st.Count
            Dim t = st(i), nx = at(i + 1), nx2 = at(i + 2)
            Dim prev = If(r.Count > 0, r(r.Count - 1), Nothing)
            If t.IsName AndAlso t.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso nx.IsO(".") Then
                i += 2 : Continue While
            ElseIf t.IsW("sys", "INFORMATION_SCHEMA") AndAlso nx.IsO(".") AndAlso nx2.IsName Then
                r.Add(New Tok("W"c, t.Text.ToLowerInvariant() & "_" & nx2.Text.ToLowerInvariant())) : i += 3 : Continue While
            ElseIf t.IsW("SCOPE_IDENTITY") AndAlso nx.IsO("(") Then
                ' last_insert_rowid() covers the whole connection and gives 0 when nothing was
                ' inserted; SCOPE_IDENTITY() on SQL Server is limited to the current scope and
                ' gives NULL in that case.
                r.Add(New Tok("W"c, "last_insert_rowid()")) : i += 3 : Continue While
            ElseIf t.Kind = "P"c AndAlso t.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then
                r.Add(New Tok("W"c, "last_insert_rowid()")) : i += 1 : Continue While
            ElseIf t.Kind = "P"c AndAlso t.Text.Equals("@@ROWCOUNT", StringComparison.OrdinalIgnoreCase) Then
                ' changes() counts only rows changed by the last INSERT, UPDATE or DELETE, so
                ' after a SELECT it does not give the number of rows returned, as @@ROWCOUNT does
                ' on SQL Server.
                r.Add(New Tok("W"c, "changes()")) : i += 1 : Continue While
            ElseIf t.IsW("GETDATE") AndAlso nx.IsO("(") Then
                r.Add(New Tok("W"c, "strftime('%Y-%m-%d %H:%M:%f', 'now', 'localtime')")) : i += 3 : Continue While
            ElseIf t.IsW("ISNULL", "LEN") AndAlso nx.IsO("(") Then
                ' SQLite's length counts trailing spaces, so LEN('ab  ') gives 4 here but 2 on SQL
                ' Server.
                r.Add(New Tok("W"c, If(t.IsW("LEN"), "length", "ifnull"))) : i += 1 : Continue While
            ElseIf t.IsW("OBJECT_ID", "COL_LENGTH") AndAlso nx.IsO("(") AndAlso nx2.Kind = "S"c Then
                Dim e = Match(st, i + 1)
                Dim tbl = nx2.Text.Replace("[", "").Replace("]", "")
                tbl = tbl.Substring(tbl.LastIndexOf("."c) + 1).Replace("'", "''")
                If t.IsW("OBJECT_ID") Then
                    r.Add(New Tok("W"c, "(SELECT lower(name) FROM main.sqlite_master WHERE type IN ('table', 'view') AND lower(name) = lower('" & tbl & "'))"))
                Else
                    ' This yields 1 when the column exists, not the column's defined length in
                    ' bytes that SQL Server returns, so only NULL checks behave alike.
                    r.Add(New Tok("W"c, "(SELECT 1 FROM pragma_table_info('" & tbl & "') WHERE lower(name) = lower('" & at(i + 4).Text.Replace("'", "''") & "'))"))
                End If
                i = e + 1 : Continue While
            ElseIf t.IsW("TOP") AndAlso prev IsNot Nothing AndAlso prev.IsW("SELECT", "DISTINCT") Then
                If nx.IsO("(") Then limit = nx2.Text : i += 4 Else limit = nx.Text : i += 2
                Continue While
            ElseIf t.IsW("CLUSTERED", "NONCLUSTERED") Then
                i += 1 : Continue While
            ElseIf (t.IsW("ON") AndAlso nx.IsName AndAlso nx.Text.Equals("PRIMARY", StringComparison.OrdinalIgnoreCase) AndAlso Not nx2.IsW("KEY")) OrElse t.IsW("TEXTIMAGE_ON", "COLLATE") Then
                i += 2 : Continue While
            ElseIf t.IsW("WITH") AndAlso nx.IsO("(") AndAlso nx2.IsW("PAD_INDEX", "STATISTICS_NORECOMPUTE", "IGNORE_DUP_KEY", "ALLOW_ROW_LOCKS", "ALLOW_PAGE_LOCKS", "FILLFACTOR", "OPTIMIZE_FOR_SEQUENTIAL_KEY", "DATA_COMPRESSION", "NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READUNCOMMITTED") Then
                i = Match(st, i + 1) + 1 : Continue While
            ElseIf t.IsO("+") Then
                If prev Is Nothing OrElse (prev.Kind = "O"c AndAlso prev.Text <> ")") OrElse prev.IsW("LIKE", "SELECT", "WHERE", "AND", "OR", "NOT", "THEN", "ELSE", "WHEN", "RETURN", "VALUES", "SET", "BETWEEN") Then
                    i += 1 : Continue While ' unary +
                End If
                ' + turns into || only when a string literal or string parameter sits beside it or
                ' is already in the chain, so two text columns added directly are summed
                ' numerically by SQLite rather than joined as on SQL Server.
                If chain OrElse IsString(prev) OrElse IsString(nx) Then
                    chain = True : r.Add(New Tok("O"c, "||")) : i += 1 : Continue While
                End If
            ElseIf (t.Kind = "O"c AndAlso Not {".", ")", "+"}.Contains(t.Text)) OrElse t.IsW("AS", "AND", "OR", "WHEN", "THEN", "ELSE", "END", "LIKE", "FROM", "WHERE", "ON", "SET", "VALUES", "SELECT", "IS", "IN", "NOT", "BETWEEN", "ORDER", "GROUP", "BY") Then
                chain = False
            End If
            r.Add(t)
            i += 1
        End While
        If limit IsNot Nothing Then r.Add(New Tok("W"c, "LIMIT " & limit))
        Return r
    End Function

    Private Function IsString(t As Tok) As Boolean
        Return t IsNot Nothing AndAlso (t.Kind = "S"c OrElse (t.Kind = "P"c AndAlso strs.Contains(t.Text.ToLowerInvariant())))
    End Function
End Class
