' A stand-in for Microsoft SQL Server, for running IES on this machine: it is not SQL Server. It speaks
' the part of TDS 7.4 that System.Data.SqlClient uses for IES's calls (PRELOGIN without encryption,
' LOGIN7, SQL batches, RPC sp_executesql with nvarchar parameters) and hands the SQL to an in-memory
' SQLite database (Mono.Data.Sqlite).
'
' Usage: mono SqlServer.exe [port] user password [script.sql ...]
'   port defaults to 1433; only 127.0.0.1 is listened on. The scripts (schema, then data) are run in
'   order at start, as they are. Prints "listening on 127.0.0.1:<port>" and serves until killed.
Module Program
    Private Db As SqliteConnection
    Private User, Password As String
    ' SQL_Latin1_General_CP1_CI_AS
    Private ReadOnly Collation As Byte() = {&H9, &H4, &HD0, 0, &H34}

    Sub Main(args As String())
        Dim a As New List(Of String)(args)
        Dim port As Integer
        If a.Count > 0 AndAlso Integer.TryParse(a(0), port) Then a.RemoveAt(0) Else port = 1433
        User = a(0)
        Password = a(1)
        Db = New SqliteConnection("Data Source=:memory:")
        Db.Open()
        For Each f In a.GetRange(2, a.Count - 2)
            Using c = Db.CreateCommand()
                c.CommandText = File.ReadAllText(f)
                c.ExecuteNonQuery()
            End Using
        Next
        Dim l As New TcpListener(IPAddress.Loopback, port)
        l.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Do
            Dim t As New Thread(AddressOf Serve)
            t.IsBackground = True
            t.Start(l.AcceptTcpClient())
        Loop
    End Sub

    Private Sub Serve(c As Object)
        Dim n = CType(c, TcpClient).GetStream(), size = 4096, type As Byte, msg As Byte()
        Try
            Do
                msg = Receive(n, type)
                If msg Is Nothing Then Exit Do
                Dim m As New MemoryStream, w As New BinaryWriter(m)
                Select Case type
                    Case &H12 ' PRELOGIN: version 12.0.2000, encryption not supported
                        w.Write(New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 12, 0, 7, &HD0, 0, 0, 2})
                    Case &H10 ' LOGIN7
                        size = BitConverter.ToInt32(msg, 8)
                        Dim u = Field(msg, 40), pw = Field(msg, 44, True)
                        If u <> User OrElse pw <> Password Then
                            ErrorToken(w, 18456, 14, "Login failed for user '" & u & "'.")
                            Done(w, 2, 0, 0)
                            Send(n, m, size)
                            Exit Do
                        End If
                        Dim db = Field(msg, 68)
                        w.Write(CByte(&HAD))
                        w.Write(CUShort(6 + 2 * 9 + 4))
                        w.Write(New Byte() {1, &H74, 0, 0, 4})
                        BVarChar(w, "SqlServer")
                        w.Write(New Byte() {12, 0, 7, &HD0})
                        w.Write(CByte(&HE3))
                        w.Write(CUShort(3 + 2 * db.Length))
                        w.Write(CByte(1))
                        BVarChar(w, db)
                        BVarChar(w, "")
                        w.Write(New Byte() {&HE3, 8, 0, 7, 5})
                        w.Write(Collation)
                        w.Write(CByte(0))
                        Done(w, 0, 0, 0)
                    Case 1 ' SQL batch, after its ALL_HEADERS
                        Dim h = BitConverter.ToInt32(msg, 0)
                        Run(w, Encoding.Unicode.GetString(msg, h, msg.Length - h), New List(Of KeyValuePair(Of String, Object)))
                    Case 3 ' RPC
                        Rpc(w, msg)
                End Select
                Send(n, m, size)
            Loop
        Catch ex As Exception
        Finally
            CType(c, TcpClient).Close()
        End Try
    End Sub

    ' RPC: sp_executesql (proc id 10) with @stmt, @params and then the named values.
    Private Sub Rpc(w As BinaryWriter, msg As Byte())
        Dim p = BitConverter.ToInt32(msg, 0), v As New List(Of KeyValuePair(Of String, Object))
        Try
            If BitConverter.ToUInt16(msg, p) <> &HFFFF OrElse BitConverter.ToUInt16(msg, p + 2) <> 10 Then
                Throw New NotSupportedException("Only sp_executesql is handled by this stand-in.")
            End If
            p += 6
            While p < msg.Length
                Dim name = Encoding.Unicode.GetString(msg, p + 1, msg(p) * 2)
                p += 2 + msg(p) * 2
                v.Add(New KeyValuePair(Of String, Object)(name, Value(msg, p)))
            End While
        Catch ex As Exception
            ErrorToken(w, 50000, 16, ex.Message)
            Done(w, 2, 0, 0)
            Return
        End Try
        Run(w, CStr(v(0).Value), v.GetRange(2, v.Count - 2))
    End Sub

    ' Runs the SQL in SQLite and writes its results (COLMETADATA, ROW, DONE) or its error.
    Private Sub Run(w As BinaryWriter, sql As String, pars As List(Of KeyValuePair(Of String, Object)))
        Dim m As New MemoryStream, o As New BinaryWriter(m), sel = False
        Try
            SyncLock Db
                Using c = Db.CreateCommand()
                    c.CommandText = ForSqlite(sql)
                    For Each p In pars
                        c.Parameters.AddWithValue(p.Key, p.Value)
                    Next
                    Using r = c.ExecuteReader()
                        Do
                            If r.FieldCount > 0 Then
                                sel = True
                                Done(o, &H11, &HC1, Rows(o, r))
                            End If
                        Loop While r.NextResult()
                        Done(o, If(sel, 0, &H10), 0, r.RecordsAffected)
                    End Using
                End Using
            End SyncLock
            w.Write(m.ToArray())
        Catch ex As Exception
            ErrorToken(w, 50000, 16, ex.Message)
            Done(w, 2, 0, 0)
        End Try
    End Sub

    ' T-SQL's UPDATE t SET ... FROM ... t AS a ... updates the rows of a. SQLite would join another copy
    ' of t, so the target gets an alias of its own and is tied to a by rowid, which a carries as a column
    ' (SQLite gives no rowid of a table in the FROM of an UPDATE).
    Private Function ForSqlite(sql As String) As String
        Dim u = Regex.Match(sql, "^\s*UPDATE\s+(?<t>[\w\[\]]+)\s+SET\s+(?<s>.+?)\s+FROM\s+(?<f>.+?)(?:\s+WHERE\s+(?<w>.+?))?\s*;?\s*$",
                            RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If Not u.Success Then Return sql
        Dim t = u.Groups("t").Value
        Dim a = Regex.Match(u.Groups("f").Value, "(?<![\w.\[])" & Regex.Escape(t) & "(?![\w\].])(?:\s+AS)?\s+(?!(?:INNER|LEFT|RIGHT|FULL|CROSS|OUTER|JOIN|ON|WHERE)\b)(?<a>\w+)",
                            RegexOptions.IgnoreCase)
        If Not a.Success Then Return sql
        Dim x = a.Groups("a").Value
        Return "UPDATE " & t & " AS upd_ SET " & u.Groups("s").Value & " FROM " & u.Groups("f").Value.Remove(a.Index, a.Length).Insert(a.Index,
            "(SELECT rowid AS upd_rowid, * FROM " & t & ") AS " & x) & " WHERE " &
            If(u.Groups("w").Success, "(" & u.Groups("w").Value & ") AND ", "") & "upd_.rowid = " & x & ".upd_rowid"
    End Function

    ' Writes COLMETADATA and one ROW a row, typed by the column's declared type; returns the row count.
    Private Function Rows(w As BinaryWriter, r As SqliteDataReader) As Long
        Dim k(r.FieldCount - 1) As TypeCode, sc(r.FieldCount - 1) As Integer, s(r.FieldCount - 1) As Boolean, n As Long
        w.Write(CByte(&H81))
        w.Write(CUShort(r.FieldCount))
        For i = 0 To r.FieldCount - 1
            k(i) = Type.GetTypeCode(r.GetFieldType(i))
            w.Write(0)
            w.Write(CUShort(1))
            Select Case k(i)
                Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64
                    w.Write(New Byte() {&H26, IntSize(k(i))})
                Case TypeCode.Decimal
                    Dim ps = Regex.Match(r.GetDataTypeName(i), "\((\d+)\s*,\s*(\d+)\)")
                    sc(i) = If(ps.Success, CInt(ps.Groups(2).Value), 0)
                    w.Write(New Byte() {&H6A, 17, CByte(If(ps.Success, ps.Groups(1).Value, 18)), CByte(sc(i))})
                Case TypeCode.DateTime
                    w.Write(New Byte() {&H6F, 8})
                Case Else
                    s(i) = True
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(8000))
                    w.Write(Collation)
            End Select
            BVarChar(w, r.GetName(i))
        Next
        While r.Read()
            n += 1
            w.Write(CByte(&HD1))
            For i = 0 To r.FieldCount - 1
                Dim v = r.GetValue(i)
                If IsDBNull(v) Then
                    If s(i) Then w.Write(UShort.MaxValue) Else w.Write(CByte(0))
                    Continue For
                End If
                Select Case k(i)
                    Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64
                        w.Write(IntSize(k(i)))
                        w.Write(BitConverter.GetBytes(CLng(v)), 0, IntSize(k(i)))
                    Case TypeCode.Decimal
                        Dim d = Decimal.Truncate(Decimal.Round(CDec(v) * CDec(10 ^ sc(i))))
                        Dim b = Decimal.GetBits(Math.Abs(d))
                        w.Write(New Byte() {17, CByte(If(d < 0, 0, 1))})
                        w.Write(b(0))
                        w.Write(b(1))
                        w.Write(b(2))
                        w.Write(0)
                    Case TypeCode.DateTime
                        Dim d = CDate(v)
                        w.Write(CByte(8))
                        w.Write((d.Date - #1/1/1900#).Days)
                        w.Write(CUInt(d.TimeOfDay.TotalMilliseconds * 0.3))
                    Case Else
                        Dim b = Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                        w.Write(CUShort(b.Length))
                        w.Write(b)
                End Select
            Next
        End While
        Return n
    End Function

    Private Function IntSize(k As TypeCode) As Byte
        Return If(k = TypeCode.Int16, 2, If(k = TypeCode.Int32, 4, 8))
    End Function

    ' A parameter value: nvarchar or nchar, NULL included.
    Private Function Value(m As Byte(), ByRef p As Integer) As Object
        If (m(p) <> &HE7 AndAlso m(p) <> &HEF) OrElse BitConverter.ToUInt16(m, p + 1) = &HFFFF Then
            Throw New NotSupportedException("Parameter type " & m(p) & " is not handled by this stand-in.")
        End If
        Dim l = BitConverter.ToUInt16(m, p + 8)
        p += 10
        If l = &HFFFF Then Return DBNull.Value
        p += l
        Return Encoding.Unicode.GetString(m, p - l, l)
    End Function

    ' A LOGIN7 text field by its offset/length pair; the password's bytes have their halves swapped and XOR A5.
    Private Function Field(m As Byte(), at As Integer, Optional pwd As Boolean = False) As String
        Dim b(2 * BitConverter.ToUInt16(m, at + 2) - 1) As Byte
        Array.Copy(m, BitConverter.ToUInt16(m, at), b, 0, b.Length)
        If pwd Then b = Array.ConvertAll(b, Function(x) CByte(((x Xor &HA5) >> 4) Or (((x Xor &HA5) And 15) << 4)))
        Return Encoding.Unicode.GetString(b)
    End Function

    Private Sub BVarChar(w As BinaryWriter, s As String)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub Done(w As BinaryWriter, status As Integer, cmd As Integer, count As Long)
        w.Write(CByte(&HFD))
        w.Write(CUShort(status))
        w.Write(CUShort(cmd))
        w.Write(count)
    End Sub

    Private Sub ErrorToken(w As BinaryWriter, number As Integer, cls As Byte, msg As String)
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + 2 * msg.Length + 1 + 2 * 9 + 1 + 4))
        w.Write(number)
        w.Write(CByte(1))
        w.Write(cls)
        w.Write(CUShort(msg.Length))
        w.Write(Encoding.Unicode.GetBytes(msg))
        BVarChar(w, "SqlServer")
        BVarChar(w, "")
        w.Write(1)
    End Sub

    ' Reads one message: its packets up to the one marked end of message; Nothing when the client left.
    Private Function Receive(n As Stream, ByRef type As Byte) As Byte()
        Dim m As New MemoryStream, h(7) As Byte
        Do
            If Not Fill(n, h) Then Return Nothing
            type = h(0)
            Dim b(h(2) * 256 + h(3) - 9) As Byte
            If Not Fill(n, b) Then Return Nothing
            m.Write(b, 0, b.Length)
        Loop Until (h(1) And 1) = 1
        Return m.ToArray()
    End Function

    Private Function Fill(n As Stream, b As Byte()) As Boolean
        Dim p = 0, r As Integer
        While p < b.Length
            r = n.Read(b, p, b.Length - p)
            If r = 0 Then Return False
            p += r
        End While
        Return True
    End Function

    ' Sends the reply as tabular-result packets of at most the negotiated packet size.
    Private Sub Send(n As Stream, m As MemoryStream, size As Integer)
        Dim d = m.ToArray(), p = 0, id = 1
        Do
            Dim l = Math.Min(size - 8, d.Length - p)
            n.Write(New Byte() {4, CByte(If(p + l = d.Length, 1, 0)), CByte((l + 8) >> 8), CByte((l + 8) And 255), 0, 0, CByte(id And 255), 0}, 0, 8)
            n.Write(d, p, l)
            p += l
            id += 1
        Loop While p < d.Length
    End Sub
End Module
