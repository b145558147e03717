' Stand-in for SQL Server used here for runs and tests (no SQL Server can be had on these machines).
' A small TDS 7.4 server on 127.0.0.1 that speaks what System.Data.SqlClient (Mono's, CoreFX's managed client) needs:
' PRELOGIN (no encryption), LOGIN7 (any login), SQL batch, RPC (sp_executesql with typed parameters) and
' transaction requests; it answers LOGINACK, ENVCHANGE, COLMETADATA, ROW, DONE*, RETURNSTATUS and ERROR.
' The SQL itself runs in SQLite (TSql.vb translates the T-SQL the program sends).
' Start: dotnet SqlServer.dll PORT [DATABASE_FILE]   (default file: DadosNFe.sqlite in the working directory)
Imports System.Net
Imports System.Net.Sockets

Module Program
    Public DbPath As String

    Sub Main(args As String())
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 14330)
        DbPath = Path.GetFullPath(If(args.Length > 1, args(1), "DadosNFe.sqlite"))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", database " & DbPath)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim s As New Session(client)
            Dim t As New Threading.Thread(AddressOf s.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Module

' One client connection: reads TDS messages, answers with token streams.
Friend Class Session
    Private Shared spidCounter As Integer = 50
    Private Shared tranCounter As Long = 0
    Private ReadOnly client As TcpClient
    Private ReadOnly net As NetworkStream
    Private ReadOnly spid As Integer
    Private db As Engine
    Private tranId As Long
    Private ReadOnly buf As New MemoryStream()
    Private ReadOnly w As BinaryWriter
    Private ReadOnly collation As Byte() = {&H9, &H4, &HD0, &H0, &H34} ' SQL_Latin1_General_CP1_CI_AS (code page 1252)

    Public Sub New(c As TcpClient)
        client = c
        net = c.GetStream()
        spid = Threading.Interlocked.Increment(spidCounter)
        w = New BinaryWriter(buf, Encoding.Unicode)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Integer, status As Integer
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                If (status And &H18) <> 0 AndAlso db IsNot Nothing Then ' reset connection (pooled connection reused)
                    db.Reset((status And &H10) = 0)
                    If (status And &H10) = 0 Then tranId = 0
                    w.Write(CByte(&HE3)) : w.Write(CUShort(3)) : w.Write(CByte(18)) : w.Write(CByte(0)) : w.Write(CByte(0))
                End If
                Select Case type
                    Case 18 : PreLogin()
                    Case 16 : Login(msg)
                    Case 1 : Batch(msg)
                    Case 3 : Rpc(msg)
                    Case 14 : TransactionRequest(msg)
                    Case 6 : Done(&HFD, &H20, 0, 0) ' attention: the request already ran to its end
                    Case Else
                        WriteError(50000, "Stand-in: TDS message type " & type & " not supported")
                        Done(&HFD, 2, 0, 0)
                End Select
                Send()
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("SQL Server stand-in: " & ex.ToString())
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---------- packets ----------
    Private Function ReadFull(b As Byte(), n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim r = net.Read(b, got, n - got)
            If r <= 0 Then Return False
            got += r
        End While
        Return True
    End Function

    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream()
        Dim first = True
        Do
            Dim h(7) As Byte
            If Not ReadFull(h, 8) Then Return Nothing
            Dim body(h(2) * 256 + h(3) - 9) As Byte
            If Not ReadFull(body, body.Length) Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Sub Send()
        Dim data = buf.ToArray()
        buf.SetLength(0)
        ' Responses are always cut into 4096-byte packets, whatever packet size the client asked
        ' for at login and was told in the ENVCHANGE. SQL Server splits its responses at the
        ' negotiated size.
        Const size = 4096
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(size - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4 : p(1) = If(last, 1, 0) : p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And &HFF)
            p(4) = CByte(spid >> 8) : p(5) = CByte(spid And &HFF) : p(6) = CByte(id And &HFF)
            Array.Copy(data, pos, p, 8, n)
            net.Write(p, 0, p.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
    End Sub

    ' ---------- login ----------
    Private Sub PreLogin()
        ' Encryption is always refused here, so the session is never encrypted. SQL Server can
        ' offer encryption in its PRELOGIN answer.
        Dim opts = {New Byte() {0, 12, 0, 15, 160, 0, 0}, New Byte() {1, 2}, New Byte() {2, 0}, New Byte() {3}, New Byte() {4, 0}}
        Dim off = opts.Length * 5 + 1
        For Each o In opts
            w.Write(o(0)) : w.Write(CByte(off >> 8)) : w.Write(CByte(off And &HFF))
            w.Write(CByte(0)) : w.Write(CByte(o.Length - 1))
            off += o.Length - 1
        Next
        w.Write(CByte(&HFF))
        For Each o In opts : w.Write(o, 1, o.Length - 1) : Next ' version 12.0.4000; encryption 2 = not supported
    End Sub

    Private Sub Login(msg As Byte())
        Dim packetSize = BitConverter.ToInt32(msg, 8)
        Dim dbOff = BitConverter.ToUInt16(msg, 68), dbLen = BitConverter.ToUInt16(msg, 70)
        Dim dbName = Encoding.Unicode.GetString(msg, dbOff, dbLen * 2)
        If dbName = "" Then dbName = "master"
        ' Any login is accepted without checking credentials, and every database name opens the
        ' same SQLite file. SQL Server authenticates the login and opens the database it names.
        db = New Engine(Program.DbPath)
        EnvChange(1, dbName, "master")
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + collation.Length)) : w.Write(CByte(7))
        w.Write(CByte(collation.Length)) : w.Write(collation) : w.Write(CByte(0))
        EnvChange(2, "us_english", "")
        Dim prog = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) : w.Write(CUShort(1 + 4 + 1 + prog.Length * 2 + 4)) : w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4}) : BVarChar(prog) : w.Write(New Byte() {12, 0, 15, 160})
        EnvChange(4, packetSize.ToString(), "4096")
        Done(&HFD, 0, 0, 0)
    End Sub

    ' ---------- requests ----------
    Private Sub Batch(msg As Byte())
        Dim skip = BitConverter.ToInt32(msg, 0) ' ALL_HEADERS
        Dim sql = Encoding.Unicode.GetString(msg, skip, msg.Length - skip)
        WriteResults(db.Run(sql, New Dictionary(Of String, Object)(), New HashSet(Of String)()), False, True)
    End Sub

    Private Sub Rpc(msg As Byte())
        Dim p = BitConverter.ToInt32(msg, 0)
        Try
            RpcCalls(msg, p)
        Catch ex As NotSupportedException
            WriteError(50000, ex.Message)
            Done(&HFE, 2, 0, 0)
        End Try
    End Sub

    Private Sub RpcCalls(msg As Byte(), p As Integer)
        Do
            Dim nameLen As Integer = BitConverter.ToUInt16(msg, p) : p += 2
            Dim proc As String
            If nameLen = &HFFFF Then
                ' Only procedure id 10 is recognised, so every other id ends in error 2812 below.
                ' SQL Server also accepts its other ids, such as its cursor and prepare
                ' procedures.
                proc = If(BitConverter.ToUInt16(msg, p) = 10, "sp_executesql", "proc id " & BitConverter.ToUInt16(msg, p)) : p += 2
            Else
                proc = Encoding.Unicode.GetString(msg, p, nameLen * 2) : p += nameLen * 2
            End If
            p += 2 ' option flags
            Dim values As New List(Of Object), names As New List(Of String), strs As New HashSet(Of String)
            While p < msg.Length AndAlso msg(p) <> &HFF AndAlso msg(p) <> &H80
                Dim nl = msg(p)
                names.Add(Encoding.Unicode.GetString(msg, p + 1, nl * 2).ToLowerInvariant()) : p += 1 + nl * 2 + 1
                Dim isStr = False
                values.Add(ReadValue(msg, p, isStr))
                If isStr Then strs.Add(names(names.Count - 1))
            End While
            Dim more = p < msg.Length
            If more Then p += 1
            If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
                WriteError(2812, "Could not find stored procedure '" & proc & "'.")
                Done(&HFE, If(more, 3, 2), 0, 0)
            Else
                Dim prms As New Dictionary(Of String, Object)
                ' Values from index 2 on become parameters. The type list passed as the second
                ' argument is ignored, and values are bound as ReadValue produced them. SQL Server
                ' converts them to the declared types.
                For i = 2 To values.Count - 1 : prms(names(i)) = values(i) : Next
                ' The return status is always 0 and no RETURNVALUE tokens are written, so OUTPUT
                ' parameters never come back. SQL Server returns them.
                If WriteResults(db.Run(CStr(values(0)), prms, strs), True, False) Then w.Write(CByte(&H79)) : w.Write(0)
                Done(&HFE, If(more, 1, 0) Or If(lastFailed, 2, 0), 0, 0)
            End If
            If Not more Then Exit Do
        Loop
    End Sub

    Private Sub TransactionRequest(msg As Byte())
        Dim p = BitConverter.ToInt32(msg, 0)
        Dim req = BitConverter.ToUInt16(msg, p) : p += 2
        Try
            Select Case req
                Case 5 ' begin
                    db.BeginTran()
                    BeginEnv()
                Case 7, 8 ' commit, rollback
                    Dim name = Encoding.Unicode.GetString(msg, p + 1, msg(p) * 2) : p += 1 + msg(p) * 2
                    Dim flags = If(p < msg.Length, msg(p), CByte(0))
                    If req = 8 AndAlso name <> "" Then
                        db.RollbackTo(name)
                    Else
                        If req = 7 Then db.Commit() Else db.Rollback()
                        If db.TranCount = 0 Then
                            w.Write(CByte(&HE3)) : w.Write(CUShort(11)) : w.Write(CByte(If(req = 7, 9, 10)))
                            w.Write(CByte(0)) : w.Write(CByte(8)) : w.Write(tranId) : tranId = 0
                        End If
                    End If
                    If (flags And 1) <> 0 Then db.BeginTran() : BeginEnv()
                Case 9 ' save
                    db.Save(Encoding.Unicode.GetString(msg, p + 1, msg(p) * 2))
                Case Else
                    ' Only begin, commit, rollback and save are handled. SQL Server also serves
                    ' the distributed-transaction requests, which fail here.
                    Throw New NotSupportedException("transaction request " & req & " not supported by the stand-in")
            End Select
            Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            ' Every failure, whatever its cause, is reported under the one number 3902. SQL Server
            ' raises a number that fits the error.
            WriteError(3902, ex.Message)
            Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    Private Sub BeginEnv()
        tranId = Threading.Interlocked.Increment(tranCounter)
        w.Write(CByte(&HE3)) : w.Write(CUShort(11)) : w.Write(CByte(8)) : w.Write(CByte(8)) : w.Write(tranId) : w.Write(CByte(0))
    End Sub

    Private lastFailed As Boolean

    ' Writes each statement's result; returns True when no statement failed.
    Private Function WriteResults(results As List(Of Result), inProc As Boolean, final As Boolean) As Boolean
        lastFailed = False
        For i = 0 To results.Count - 1
            Dim r = results(i)
            Dim more = Not final OrElse i < results.Count - 1
            If r.ErrMsg IsNot Nothing Then
                WriteError(r.ErrNum, r.ErrMsg)
                lastFailed = True
                Done(If(inProc, &HFF, &HFD), 2 Or If(more, 1, 0), r.Cmd, 0)
                Return False
            End If
            If r.Names IsNot Nothing Then WriteRows(r)
            Dim st = If(more, 1, 0) Or If(r.Count >= 0 AndAlso Not db.NoCount, &H10, 0)
            Done(If(inProc, &HFF, &HFD), st, r.Cmd, Math.Max(r.Count, 0))
        Next
        If results.Count = 0 AndAlso final Then Done(&HFD, 0, 0, 0)
        Return True
    End Function

    ' ---------- tokens ----------
    Private Sub BVarChar(s As String)
        w.Write(CByte(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length))) : w.Write(CByte(type))
        BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Private Sub Done(token As Integer, status As Integer, cmd As Integer, count As Long)
        w.Write(CByte(token)) : w.Write(CUShort(status)) : w.Write(CUShort(cmd)) : w.Write(count)
    End Sub

    Private Sub WriteError(number As Integer, text As String)
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        Dim server = "STANDIN"
        w.Write(CByte(&HAA)) : w.Write(CUShort(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        ' Class 16 and state 1 are fixed for every error, and the server name is always STANDIN.
        ' SQL Server reports each error's own severity and state and its own name.
        w.Write(number) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CUShort(text.Length)) : w.Write(Encoding.Unicode.GetBytes(text))
        BVarChar(server) : BVarChar("") : w.Write(1)
    End Sub

    ' COLMETADATA and ROWs, with the TDS type taken from the column's declared SQL type (else from its values).
    Private Sub WriteRows(r As Result)
        Dim n = r.Names.Length
        Dim kinds(n - 1) As String, big(n - 1) As Boolean, scale(n - 1) As Integer
        For c = 0 To n - 1
            kinds(c) = KindOf(r.Decl(c), r.Rows, c)
            For Each row In r.Rows
                row(c) = ToClr(kinds(c), row(c))
                If row(c) Is Nothing Then Continue For
                If kinds(c) = "string" AndAlso CStr(row(c)).Length > 4000 Then big(c) = True
                If kinds(c) = "binary" AndAlso CType(row(c), Byte()).Length > 8000 Then big(c) = True
                If kinds(c) = "decimal" Then scale(c) = Math.Max(scale(c), (Decimal.GetBits(CDec(row(c)))(3) >> 16) And &HFF)
            Next
        Next
        w.Write(CByte(&H81)) : w.Write(CUShort(n))
        For c = 0 To n - 1
            ' Every column is flagged nullable, whatever the table declares. SQL Server reports
            ' each column's real nullability.
            w.Write(0) : w.Write(CUShort(1)) ' user type, flags: nullable
            Select Case kinds(c)
                Case "int" : w.Write(New Byte() {&H26, 4})
                Case "bigint" : w.Write(New Byte() {&H26, 8})
                Case "smallint" : w.Write(New Byte() {&H26, 2})
                Case "tinyint" : w.Write(New Byte() {&H26, 1})
                Case "bit" : w.Write(New Byte() {&H68, 1})
                Case "float" : w.Write(New Byte() {&H6D, 8})
                Case "real" : w.Write(New Byte() {&H6D, 4})
                Case "money" : w.Write(New Byte() {&H6E, 8})
                ' Precision is always 38. The scale is the largest one found among the values, not
                ' the declared scale that SQL Server would send.
                Case "decimal" : w.Write(New Byte() {&H6A, 17, 38, CByte(scale(c))})
                Case "datetime" : w.Write(New Byte() {&H6F, 8})
                Case "date" : w.Write(CByte(&H28))
                Case "time" : w.Write(New Byte() {&H29, 7})
                Case "datetime2" : w.Write(New Byte() {&H2A, 7})
                Case "guid" : w.Write(New Byte() {&H24, 16})
                Case "binary" : w.Write(CByte(&HA5)) : w.Write(CUShort(If(big(c), &HFFFF, 8000)))
                ' char, varchar, text, xml and other string columns all go out as nvarchar, at
                ' 8000 bytes or max, instead of their declared type and length.
                Case Else : w.Write(CByte(&HE7)) : w.Write(CUShort(If(big(c), &HFFFF, 8000))) : w.Write(collation)
            End Select
            BVarChar(r.Names(c))
        Next
        For Each row In r.Rows
            w.Write(CByte(&HD1))
            For c = 0 To n - 1
                WriteValue(kinds(c), row(c), big(c), scale(c))
            Next
        Next
    End Sub

    Private Shared Function KindOf(decl As String, rows As List(Of Object()), c As Integer) As String
        Dim d = If(decl, "").ToLowerInvariant().Trim()
        If d.Contains("("c) Then d = d.Substring(0, d.IndexOf("("c)).Trim()
        Select Case d
            Case "bigint", "smallint", "tinyint", "bit", "money", "decimal", "datetime", "date", "time", "datetime2"
                Return d
            Case "int", "integer"
                For Each row In rows
                    If TypeOf row(c) Is Long AndAlso (CLng(row(c)) > Integer.MaxValue OrElse CLng(row(c)) < Integer.MinValue) Then Return "bigint"
                Next
                Return "int"
            Case "float", "double" : Return "float"
            Case "real" : Return "real"
            Case "smallmoney" : Return "money"
            Case "numeric" : Return "decimal"
            Case "smalldatetime" : Return "datetime"
            ' datetimeoffset columns go out as datetime2 and lose their offset, unlike SQL Server,
            ' which sends the datetimeoffset type.
            Case "datetimeoffset" : Return "datetime2"
            Case "image", "varbinary", "binary", "blob", "timestamp", "rowversion" : Return "binary"
            Case "uniqueidentifier" : Return "guid"
            Case "text", "ntext", "varchar", "nvarchar", "char", "nchar", "xml", "sysname" : Return "string"
        End Select
        For Each row In rows
            Dim v = row(c)
            If TypeOf v Is Long Then Return KindOf("int", rows, c)
            If TypeOf v Is Double Then Return "float"
            If TypeOf v Is Byte() Then Return "binary"
            If v IsNot Nothing AndAlso v IsNot DBNull.Value Then Return "string"
        Next
        Return "string"
    End Function

    ' SQLite value (Long, Double, String, Byte(), DBNull) -> the CLR value of the TDS type; Nothing for NULL.
    Private Shared Function ToClr(kind As String, v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return Nothing
        Dim inv = Globalization.CultureInfo.InvariantCulture
        Try
            Select Case kind
                Case "int", "bigint", "smallint", "tinyint"
                    If TypeOf v Is String Then Return Long.Parse(CStr(v), inv)
                    Return Convert.ToInt64(v)
                Case "bit"
                    If TypeOf v Is String Then Return CStr(v) = "1" OrElse CStr(v).Equals("true", StringComparison.OrdinalIgnoreCase)
                    Return Convert.ToDouble(v) <> 0
                Case "float" : Return Convert.ToDouble(v, inv)
                Case "real" : Return Convert.ToSingle(v, inv)
                Case "money", "decimal" : Return Convert.ToDecimal(v, inv)
                Case "datetime", "date", "datetime2"
                    If TypeOf v Is String Then Return DateTime.Parse(CStr(v), inv)
                    Return DateTime.FromOADate(Convert.ToDouble(v))
                Case "time" : Return TimeSpan.Parse(CStr(v), inv)
                Case "guid" : Return If(TypeOf v Is Byte(), New Guid(CType(v, Byte())), Guid.Parse(CStr(v)))
                Case "binary" : Return If(TypeOf v Is Byte(), v, Encoding.UTF8.GetBytes(Convert.ToString(v, inv)))
                Case Else : Return If(TypeOf v Is Byte(), Encoding.UTF8.GetString(CType(v, Byte())), Convert.ToString(v, inv))
            End Select
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Sub WriteValue(kind As String, v As Object, big As Boolean, scale As Integer)
        If v Is Nothing Then
            Select Case kind
                Case "string", "binary" : If big Then w.Write(&HFFFFFFFFFFFFFFFFUL) Else w.Write(CUShort(&HFFFF))
                Case Else : w.Write(CByte(0))
            End Select
            Return
        End If
        Select Case kind
            Case "int" : w.Write(CByte(4)) : w.Write(CInt(v))
            Case "bigint" : w.Write(CByte(8)) : w.Write(CLng(v))
            Case "smallint" : w.Write(CByte(2)) : w.Write(CShort(v))
            Case "tinyint" : w.Write(CByte(1)) : w.Write(CByte(v))
            Case "bit" : w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
            Case "float" : w.Write(CByte(8)) : w.Write(CDbl(v))
            Case "real" : w.Write(CByte(4)) : w.Write(CSng(v))
            Case "money"
                Dim m = CLng(Math.Round(CDec(v) * 10000D))
                w.Write(CByte(8)) : w.Write(CInt(m >> 32)) : w.Write(CUInt(m And &HFFFFFFFFL))
            Case "decimal"
                Dim d = CDec(v)
                Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, scale))))
                w.Write(CByte(17)) : w.Write(CByte(If(d < 0, 0, 1)))
                w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
            Case "datetime"
                Dim t = CDate(v)
                Dim days = (t.Date - New DateTime(1900, 1, 1)).Days
                Dim ticks = CLng(Math.Round(t.TimeOfDay.Ticks / (TimeSpan.TicksPerSecond / 300.0)))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
            Case "date" : w.Write(CByte(3)) : Write3(CDate(v).Date.Ticks \ TimeSpan.TicksPerDay)
            Case "time" : w.Write(CByte(5)) : Write5(CType(v, TimeSpan).Ticks)
            Case "datetime2"
                Dim t = CDate(v)
                w.Write(CByte(8)) : Write5(t.TimeOfDay.Ticks) : Write3(t.Date.Ticks \ TimeSpan.TicksPerDay)
            Case "guid" : w.Write(CByte(16)) : w.Write(CType(v, Guid).ToByteArray())
            Case Else
                Dim b = If(kind = "binary", CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                If big Then
                    w.Write(CULng(b.Length))
                    If b.Length > 0 Then w.Write(b.Length) : w.Write(b)
                    w.Write(0)
                Else
                    w.Write(CUShort(b.Length)) : w.Write(b)
                End If
        End Select
    End Sub

    Private Sub Write3(v As Long)
        w.Write(CByte(v And &HFF)) : w.Write(CByte((v >> 8) And &HFF)) : w.Write(CByte((v >> 16) And &HFF))
    End Sub

    Private Sub Write5(v As Long)
        For i = 0 To 4 : w.Write(CByte((v >> (8 * i)) And &HFF)) : Next
    End Sub

    ' ---------- RPC parameter values (TYPE_INFO + value) -> values SQLite binds: Long, Double, String, Byte(), DBNull ----------
    Private Shared Function ReadValue(b As Byte(), ByRef p As Integer, ByRef isStr As Boolean) As Object
        Dim t = b(p) : p += 1
        Dim inv = Globalization.CultureInfo.InvariantCulture
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24, &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3C, &H7A, &H3D, &H3A
                Dim l As Integer
                Select Case t
                    Case &H30, &H32 : l = 1
                    Case &H34 : l = 2
                    Case &H38, &H3B, &H7A, &H3A : l = 4
                    Case &H7F, &H3E, &H3C, &H3D : l = 8
                    Case Else : p += 1 : l = b(p) : p += 1 ' nullable types: max length, then length
                End Select
                If l = 0 Then Return DBNull.Value
                Dim v As Object
                Select Case t
                    Case &H26, &H30, &H34, &H38, &H7F
                        v = If(l = 1, CLng(b(p)), If(l = 2, CLng(BitConverter.ToInt16(b, p)), If(l = 4, CLng(BitConverter.ToInt32(b, p)), BitConverter.ToInt64(b, p))))
                    Case &H68, &H32 : v = If(b(p) <> 0, 1L, 0L)
                    Case &H6D, &H3B, &H3E : v = If(l = 4, CDbl(BitConverter.ToSingle(b, p)), BitConverter.ToDouble(b, p))
                    Case &H6E, &H3C, &H7A
                        ' money parameters become Double here, and decimal ones do too below, so
                        ' digits beyond a Double's precision are lost. SQL Server keeps them
                        ' exact.
                        v = CDbl(If(l = 4, BitConverter.ToInt32(b, p), (CLng(BitConverter.ToInt32(b, p)) << 32) Or BitConverter.ToUInt32(b, p + 4)) / 10000D)
                    Case &H24 : v = New Guid(b.Skip(p).Take(16).ToArray()).ToString().ToUpperInvariant()
                    Case Else ' datetime, smalldatetime
                        Dim d As DateTime
                        If l = 4 Then
                            d = New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, p)).AddMinutes(BitConverter.ToUInt16(b, p + 2))
                        Else
                            d = New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, p)).AddTicks(CLng(Math.Round(BitConverter.ToUInt32(b, p + 4) * 10D / 3D)) * 10000)
                        End If
                        v = d.ToString("yyyy-MM-dd HH:mm:ss.fff", inv)
                End Select
                p += l
                Return v
            Case &H28, &H29, &H2A, &H2B ' date, time, datetime2, datetimeoffset
                Dim sc = If(t = &H28, 0, CInt(b(p))) : If t <> &H28 Then p += 1
                Dim l = b(p) : p += 1
                If l = 0 Then Return DBNull.Value
                Dim tl = If(t = &H28, 0, If(sc <= 2, 3, If(sc <= 4, 4, 5)))
                Dim ticks = 0L
                For i = tl - 1 To 0 Step -1 : ticks = (ticks << 8) Or b(p + i) : Next
                ticks *= CLng(Math.Pow(10, 7 - sc))
                Dim days = If(t = &H29, 0, b(p + tl) Or (CInt(b(p + tl + 1)) << 8) Or (CInt(b(p + tl + 2)) << 16))
                Dim d = New DateTime(1, 1, 1).AddDays(days).AddTicks(ticks)
                If t = &H2B Then d = d.AddMinutes(BitConverter.ToInt16(b, p + tl + 3))
                p += l
                Return If(t = &H28, d.ToString("yyyy-MM-dd", inv), If(t = &H29, New TimeSpan(ticks).ToString("c", inv), d.ToString("yyyy-MM-dd HH:mm:ss.fffffff", inv)))
            Case &H6A, &H6C, &H37, &H3F ' decimal, numeric
                p += 1
                Dim sc = b(p + 1) : p += 2
                Dim l = b(p) : p += 1
                If l = 0 Then Return DBNull.Value
                Dim mag = New Numerics.BigInteger(b.Skip(p + 1).Take(l - 1).Concat({CByte(0)}).ToArray())
                Dim v = CDbl(mag) / Math.Pow(10, sc) * If(b(p) = 0, -1, 1)
                p += l
                Return v
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD, &H23, &H63, &H22 ' (n)(var)char, (var)binary, text, ntext, image
                Dim max As Long
                If t = &H23 OrElse t = &H63 OrElse t = &H22 Then
                    max = -2 : p += 4
                Else
                    max = BitConverter.ToUInt16(b, p) : p += 2
                End If
                Dim binary = (t = &HA5 OrElse t = &HAD OrElse t = &H22)
                Dim codePage = 1252
                If Not binary Then
                    Dim sortId = b(p + 4)
                    If sortId = 0 Then
                        Dim lcid = BitConverter.ToInt32(b, p) And &HFFFFF
                        Try : codePage = Globalization.CultureInfo.GetCultureInfo(lcid).TextInfo.ANSICodePage : Catch ex As Exception : End Try
                    End If
                    p += 5
                End If
                isStr = Not binary
                Dim data As Byte()
                If max = &HFFFF Then
                    Dim total = BitConverter.ToUInt64(b, p) : p += 8
                    If total = &HFFFFFFFFFFFFFFFFUL Then Return DBNull.Value
                    Dim ms As New MemoryStream()
                    Do
                        Dim cl = BitConverter.ToInt32(b, p) : p += 4
                        If cl = 0 Then Exit Do
                        ms.Write(b, p, cl) : p += cl
                    Loop
                    data = ms.ToArray()
                Else
                    Dim l As Integer
                    If max = -2 Then
                        l = BitConverter.ToInt32(b, p) : p += 4
                        If l = -1 Then Return DBNull.Value
                    Else
                        l = BitConverter.ToUInt16(b, p) : p += 2
                        If l = &HFFFF Then Return DBNull.Value
                    End If
                    data = b.Skip(p).Take(l).ToArray() : p += l
                End If
                If binary Then Return data
                If t = &HE7 OrElse t = &HEF OrElse t = &H63 Then Return Encoding.Unicode.GetString(data)
                If codePage = 0 OrElse codePage = 1 Then codePage = 1252
                Return Encoding.GetEncoding(codePage).GetString(data)
            Case Else
                ' xml, sql_variant, table-valued and any other unlisted types fail the whole RPC
                ' with error 50000. SQL Server accepts them.
                Throw New NotSupportedException("parameter TDS type 0x" & t.ToString("X2") & " not supported by the stand-in")
        End Select
    End Function
End Class
