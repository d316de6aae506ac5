' Stands in for SQL Server: listens on 127.0.0.1, speaks the TDS protocol as Mono's System.Data.SqlClient uses it
' (pre-login without encryption, SQL login, SQL batches, RPC sp_executesql) and carries out exactly the statement
' forms that the Procedure Converter sends, on tables kept in a DataSet saved to an XML file after each change.
' mono SqlServerStandIn.exe --port 14330 --user sa --password X --db /path/db.xml [--seed seed.sql] --procpath /folder
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions

Module SqlServerStandIn
    ReadOnly Db As New DataSet("StandIn")
    ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)
    ReadOnly Collation As Byte() = {9, 4, &HD0, 0, &H34}
    ReadOnly Types As New Dictionary(Of String, Type)(StringComparer.OrdinalIgnoreCase) From {
        {"int", GetType(Integer)}, {"smallint", GetType(Short)}, {"bit", GetType(Boolean)},
        {"datetime", GetType(DateTime)}, {"nvarchar", GetType(String)}, {"varbinary", GetType(Byte())}}
    ReadOnly Fixed As New Dictionary(Of Type, Byte()) From {{GetType(Integer), {&H38, &H26, 4}}, {GetType(Short), {&H34, &H26, 2}},
        {GetType(Boolean), {&H32, &H68, 1}}, {GetType(DateTime), {&H3D, &H6F, 8}}}
    ReadOnly MissingParam As New Object
    Dim DbPath, LoginName, LoginPassword As String

    Const Id = "(?:\[[^\]]+\]|[A-Za-z_][\w$#]*)"
    Const Tbl = "(?:(?:\[dbo\]|dbo)\.)?" & Id
    Const Val = "(?:@\w+|N?'(?:[^']|'')*'|-?\d+|0x[0-9A-Fa-f]*|NULL|HASHBYTES\('SHA2_512',\s*(?:@\w+|'(?:[^']|'')*')\))"
    Const ColDef = Id & "\s+\[?\w+\]?(?:\s*\(\s*(?:\d+|max)\s*\))?(?:\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\))?\s+(?:NOT\s+)?NULL"
    Const Opt = RegexOptions.IgnoreCase Or RegexOptions.Singleline
    ReadOnly SetRx As New Regex("\G\s*SET\s+(?!@)\w+\s+(?:ON|OFF)\s*;?", Opt)
    ReadOnly ObjectIdRx As New Regex("\G\s*SELECT\s+OBJECT_ID\s*\(\s*N?'(?<name>[^']*)'\s*\)\s*;?", Opt)
    ReadOnly AggRx As New Regex($"\G\s*SELECT\s+(?<fn>COUNT|MAX)\s*\(\s*(?<col>\*|{Id})\s*\)\s+FROM\s+(?<t>{Tbl})\s*;?", Opt)
    ReadOnly SelectRx As New Regex($"\G\s*SELECT\s+(?<cols>{Id}(?:\s*,\s*{Id})*)\s+FROM\s+(?<t>{Tbl})(?:\s+WHERE\s+(?<p>\()?\s*(?<wc>{Id})\s*=\s*(?<wv>{Val}|SCOPE_IDENTITY\(\))\s*(?(p)\)))?\s*;?", Opt)
    ReadOnly InsertRx As New Regex($"\G\s*INSERT\s+INTO\s+(?<t>{Tbl})\s*\((?<cols>\s*{Id}(?:\s*,\s*{Id})*)\s*\)\s*VALUES\s*\((?<vals>\s*{Val}(?:\s*,\s*{Val})*)\s*\)\s*;?", Opt)
    ReadOnly CreateRx As New Regex($"\G\s*CREATE\s+TABLE\s+(?<t>{Tbl})\s*\(\s*(?<c>{ColDef})(?:\s*,\s*(?<c>{ColDef}))*(?:\s*,\s*CONSTRAINT\s+(?<pk>{Id})\s+PRIMARY\s+KEY(?:\s+CLUSTERED)?\s*\(\s*(?<k>{Id})(?:\s+ASC)?\s*\)(?:\s*WITH\s*\([^)]*\))?(?:\s*ON\s+\[PRIMARY\])?)?\s*\)(?:\s*ON\s+\[PRIMARY\])?(?:\s*TEXTIMAGE_ON\s+\[PRIMARY\])?\s*;?", Opt)
    ReadOnly ColRx As New Regex($"^(?<n>{Id})\s+\[?(?<ty>\w+)\]?(?:\s*\(\s*(?<len>\d+|max)\s*\))?(?<id>\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\))?\s+(?<nn>NOT\s+)?NULL$", Opt)
    ReadOnly LoginRx As New Regex("\G\s*DECLARE\s+@responseMessage\s+nvarchar\(250\)\s*,\s*@hash\s+varbinary\(64\)\s+SET\s+@hash\s*=\s*HASHBYTES\('SHA2_512',\s*(?<pw>@\w+)\)\s*EXEC\s+dbo\.uspLogin\s+@pLoginName\s*=\s*(?<name>@\w+)\s*,\s*@pPassword\s*=\s*@hash\s*,\s*@responseMessage\s*=\s*@responseMessage\s+OUTPUT\s+SELECT\s+@responseMessage\s+AS\s+N'@responseMessage'\s*;?", Opt)

    Class SqlError
        Inherits Exception
        Public ReadOnly Number, Cls, State As Integer, Terminated As Boolean
        Sub New(number As Integer, text As String, Optional cls As Integer = 16, Optional state As Integer = 1, Optional terminated As Boolean = False)
            MyBase.New(text)
            Me.Number = number : Me.Cls = cls : Me.State = state : Me.Terminated = terminated
        End Sub
    End Class

    Class AnsiText
        Public ReadOnly Bytes As Byte()
        Sub New(b As Byte())
            Bytes = b
        End Sub
        Public Overrides Function ToString() As String
            Return Ansi.GetString(Bytes)
        End Function
    End Class

    Class Result
        Public Cols As DataColumn(), Rows As New List(Of Object()), Count As Integer = -1, Cmd As Integer
    End Class

    Sub Main(args As String())
        Dim o As New Dictionary(Of String, String) From {{"port", "14330"}, {"user", "sa"}, {"password", ""}, {"db", "standin-db.xml"},
            {"seed", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.sql")}, {"procpath", ""}}
        For i = 0 To args.Length - 2 Step 2
            o(args(i).TrimStart("-"c).ToLowerInvariant()) = args(i + 1)
        Next
        LoginName = o("user") : LoginPassword = o("password") : DbPath = Path.GetFullPath(o("db"))
        If File.Exists(DbPath) Then
            Db.ReadXml(DbPath, XmlReadMode.ReadSchema)
        Else
            Dim prm As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase) From {{"@procpath", o("procpath")}}
            Execute(Regex.Replace(File.ReadAllText(o("seed")), "(?m)^\s*--.*$", ""), prm, "", "master", New List(Of Result))
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(o("port")))
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Do
            Dim th As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
            th.Start(listener.AcceptTcpClient())
        Loop
    End Sub

    Sub Serve(client As Object)
        Dim s = CType(client, TcpClient).GetStream(), type As Byte, dbName = "master"
        Try
            Do
                Dim msg = ReadMessage(s, type)
                If msg Is Nothing Then Exit Do
                Dim ms As New MemoryStream, w As New BinaryWriter(ms), ok = True
                Select Case type
                    ' The pre-login reply is one fixed block sent whatever options the client
                    ' asked for, whereas SQL Server builds its answer from the client's request
                    ' and its own settings.
                    Case &H12 : w.Write(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF, 15, 0, 7, &HD0, 0, 0, 2, 0, 0})
                    Case &H10 : ok = Login(msg, w, dbName)
                    Case 1, 3 : Run(type = 3, msg, w, dbName)
                    ' An attention request only gets a done reply. No work is cancelled here,
                    ' because each batch has already finished before the next message is read.
                    Case 6 : Done(w, &HFD, &H20, 0, 0)
                End Select
                Send(s, ms.ToArray())
                If Not ok Then Exit Do
            Loop
        Catch ex As Exception
        Finally
            CType(client, TcpClient).Close()
        End Try
    End Sub

    Function ReadMessage(s As Stream, ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream, h(7) As Byte
        Do
            If Not ReadFull(s, h) Then Return Nothing
            type = h(0)
            Dim body(h(2) * 256 + h(3) - 9) As Byte
            If Not ReadFull(s, body) Then Return Nothing
            ms.Write(body, 0, body.Length)
        Loop Until (h(1) And 1) = 1
        Return ms.ToArray()
    End Function

    Function ReadFull(s As Stream, buf As Byte()) As Boolean
        Dim got = 0
        While got < buf.Length
            Dim n = s.Read(buf, got, buf.Length - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Sub Send(s As Stream, data As Byte())
        Dim pos = 0, id = 1, last As Boolean
        Do
            Dim n = Math.Min(4088, data.Length - pos)
            last = pos + n >= data.Length
            s.Write(New Byte() {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, CByte(id And 255), 0}, 0, 8)
            s.Write(data, pos, n)
            pos += n : id += 1
        Loop Until last
    End Sub

    Function Login(msg As Byte(), w As BinaryWriter, ByRef dbName As String) As Boolean
        Dim str = Function(at As Integer) Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, at), BitConverter.ToUInt16(msg, at + 2) * 2)
        Dim user = str(40), off = BitConverter.ToUInt16(msg, 44), pw(BitConverter.ToUInt16(msg, 46) * 2 - 1) As Byte
        For i = 0 To pw.Length - 1
            Dim b = msg(off + i) Xor &HA5
            pw(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        If Not user.Equals(LoginName, StringComparison.OrdinalIgnoreCase) OrElse Encoding.Unicode.GetString(pw) <> LoginPassword Then
            Message(w, &HAA, New SqlError(18456, $"Login failed for user '{user}'.", 14))
            Done(w, &HFD, 2, 0, 0)
            Return False
        End If
        ' The database named at login is only echoed back and used in error text. Every connection
        ' sees the same tables, unlike SQL Server, where the chosen database decides which catalog
        ' is used.
        dbName = If(str(68) = "", "master", str(68))
        Token(w, &HE3, {1}, BVar(dbName), BVar("master"))
        Token(w, &HE3, {7, 5}, Collation, {0})
        Token(w, &HAD, {1, &H74, 0, 0, 4}, BVar("Microsoft SQL Server"), {15, 0, 7, &HD0})
        Done(w, &HFD, 0, 0, 0)
        Return True
    End Function

    Sub Run(rpc As Boolean, msg As Byte(), w As BinaryWriter, dbName As String)
        Dim results As New List(Of Result), tok As Byte = If(rpc, &HFF, &HFD)
        Try
            Dim r As New BinaryReader(New MemoryStream(msg))
            r.ReadBytes(r.ReadInt32() - 4)
            Dim prm As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), sql = "", defs = ""
            If rpc Then
                Dim n = r.ReadUInt16(), proc = If(n = &HFFFF, r.ReadUInt16().ToString(), Encoding.Unicode.GetString(r.ReadBytes(n * 2)))
                r.ReadUInt16()
                ' Only sp_executesql runs, whether called by name or by procedure id 10. Every
                ' other procedure gets error 2812, even one SQL Server would have.
                If proc <> "10" AndAlso Not proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then Throw New SqlError(2812, $"Could not find stored procedure '{proc}'.", 16, 62)
                Dim i = 0
                While r.BaseStream.Position < r.BaseStream.Length
                    Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2)), status = r.ReadByte(), v = ReadParam(r, i + 1)
                    If i = 0 Then sql = v.ToString() Else If i = 1 Then defs = v.ToString() Else prm(name) = If((status And 2) = 0, v, MissingParam)
                    i += 1
                End While
            Else
                sql = Encoding.Unicode.GetString(r.ReadBytes(msg.Length))
            End If
            Execute(sql, prm, defs, dbName, results)
            WriteResults(w, results, tok, Not rpc)
            If rpc Then Done(w, &HFE, 0, 0, 0)
        Catch ex As Exception
            Dim e = If(TryCast(ex, SqlError), New SqlError(50000, ex.Message))
            WriteResults(w, results, tok, False)
            Message(w, &HAA, e)
            If e.Terminated Then Message(w, &HAB, New SqlError(3621, "The statement has been terminated.", 0))
            Done(w, If(rpc, &HFE, &HFD), 2, 0, 0)
        End Try
    End Sub

    Function ReadParam(r As BinaryReader, ordinal As Integer) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 1 : Return CInt(r.ReadByte())
                    Case 2 : Return r.ReadInt16()
                    Case 4 : Return r.ReadInt32()
                    Case Else : Return r.ReadInt64()
                End Select
            Case &H68
                r.ReadByte()
                Return If(r.ReadByte() = 0, DBNull.Value, CObj(r.ReadByte() <> 0))
            Case &H6F
                r.ReadByte()
                If r.ReadByte() = 0 Then Return DBNull.Value
                Dim days = r.ReadInt32()
                Return New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Floor(r.ReadUInt32() / 0.3 + 0.5))
            Case &HE7, &HA7, &HA5, &H63, &H23
                Dim isLong = type = &H63 OrElse type = &H23, max = If(isLong, r.ReadInt32(), r.ReadUInt16()), data As Byte()
                If type <> &HA5 Then r.ReadBytes(5)
                If max = &HFFFF AndAlso Not isLong Then
                    Dim ms As New MemoryStream
                    If r.ReadUInt64() = UInt64.MaxValue Then Return DBNull.Value
                    Do
                        Dim n = r.ReadInt32()
                        If n = 0 Then Exit Do
                        ms.Write(r.ReadBytes(n), 0, n)
                    Loop
                    data = ms.ToArray()
                Else
                    Dim n = If(isLong, r.ReadInt32(), r.ReadUInt16())
                    If n = -1 OrElse (n = &HFFFF AndAlso Not isLong) Then Return DBNull.Value
                    data = r.ReadBytes(n)
                End If
                If type = &HA5 Then Return data
                If type = &HA7 OrElse type = &H23 Then Return New AnsiText(data)
                Return Encoding.Unicode.GetString(data)
        End Select
        Throw New SqlError(8009, $"The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Parameter {ordinal}: Data type 0x{type:X2} is unknown.")
    End Function

    Sub Execute(sql As String, prm As Dictionary(Of String, Object), defs As String, dbName As String, results As List(Of Result))
        Dim pos = 0, scopeId As Object = DBNull.Value, m As Match = Nothing
        Dim value = Function(v As String) Evaluate(v, prm, defs)
        ' One lock covers a whole batch for all connections, so batches never run side by side as
        ' they can on SQL Server.
        SyncLock Db
            ' Only the statement forms matched below are carried out, each starting where the last
            ' match ended. Any other text, valid T-SQL included, stops the batch with error 102
            ' naming its first word. SET options are accepted but change nothing.
            Do Until sql.Substring(pos).Trim(" "c, ";"c, ChrW(13), ChrW(10), ChrW(9)) = ""
                If Hit(SetRx, sql, pos, m) Then
                ElseIf Hit(ObjectIdRx, sql, pos, m) Then
                    Dim t = Db.Tables(Bare(m.Groups("name").Value))
                    ' Gives 1000 plus the table's position in the data set rather than a real
                    ' object id. Only tables are known, so any other object name gives NULL.
                    results.Add(Rowset({New DataColumn("", GetType(Integer))}, If(t Is Nothing, DBNull.Value, CObj(1000 + Db.Tables.IndexOf(t)))))
                ElseIf Hit(AggRx, sql, pos, m) Then
                    Dim t = FindTable(m.Groups("t").Value)
                    If m.Groups("fn").Value.ToUpperInvariant() = "COUNT" Then
                        If m.Groups("col").Value <> "*" Then Throw New SqlError(102, "Incorrect syntax near 'COUNT'.", 15)
                        results.Add(Rowset({New DataColumn("", GetType(Integer))}, t.Rows.Count))
                    Else
                        Dim c = FindCol(t, m.Groups("col").Value)
                        Dim vals = t.Rows.Cast(Of DataRow)().Select(Function(row) row(c)).Where(Function(v) Not IsDBNull(v)).ToList()
                        results.Add(Rowset({New DataColumn("", c.DataType) With {.MaxLength = c.MaxLength}}, If(vals.Count = 0, DBNull.Value, vals.Max())))
                    End If
                ElseIf Hit(SelectRx, sql, pos, m) Then
                    Dim t = FindTable(m.Groups("t").Value)
                    Dim cols = Regex.Matches(m.Groups("cols").Value, Id).Cast(Of Match)().Select(Function(x) FindCol(t, x.Value)).ToArray()
                    ' Rows always come back sorted by the first primary key column (table order if
                    ' there is none), an order SQL Server does not promise without ORDER BY.
                    Dim rows As IEnumerable(Of DataRow) = t.Select("", If(t.PrimaryKey.Length = 0, "", $"[{t.PrimaryKey(0).ColumnName}]"))
                    If m.Groups("wc").Success Then
                        Dim wc = FindCol(t, m.Groups("wc").Value), wv = m.Groups("wv").Value
                        Dim key = ToColumnType(If(wv.StartsWith("SCOPE_IDENTITY", StringComparison.OrdinalIgnoreCase), scopeId, value(wv)), wc)
                        rows = rows.Where(Function(row) SqlEquals(row(wc), key))
                    End If
                    Dim res As New Result With {.Cols = cols, .Cmd = &HC1}
                    res.Rows.AddRange(rows.Select(Function(row) cols.Select(Function(c) row(c)).ToArray()))
                    res.Count = res.Rows.Count
                    results.Add(res)
                ElseIf Hit(InsertRx, sql, pos, m) Then
                    Dim t = FindTable(m.Groups("t").Value)
                    Dim cols = Regex.Matches(m.Groups("cols").Value, Id).Cast(Of Match)().Select(Function(x) FindCol(t, x.Value)).ToList()
                    Dim vals = Regex.Matches(m.Groups("vals").Value, Val).Cast(Of Match)().Select(Function(x) value(x.Value)).ToList()
                    If cols.Count > vals.Count Then Throw New SqlError(109, "There are more columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.", 15)
                    If cols.Count < vals.Count Then Throw New SqlError(110, "There are fewer columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.", 15)
                    Dim row = t.NewRow()
                    For i = 0 To cols.Count - 1
                        Dim v = ToColumnType(vals(i), cols(i))
                        ' Only string values are checked against the column length. A varbinary
                        ' value of any size is stored, where SQL Server would reject one longer
                        ' than the column.
                        If TypeOf v Is String AndAlso cols(i).MaxLength >= 0 AndAlso CStr(v).Length > cols(i).MaxLength Then Throw New SqlError(8152, "String or binary data would be truncated.", 16, 14, True)
                        row(cols(i)) = v
                    Next
                    For Each c As DataColumn In t.Columns
                        If Not c.AllowDBNull AndAlso IsDBNull(row(c)) Then Throw New SqlError(515, $"Cannot insert the value NULL into column '{c.ColumnName}', table '{dbName}.dbo.{t.TableName}'; column does not allow nulls. INSERT fails.", 16, 2, True)
                    Next
                    If t.PrimaryKey.Length > 0 AndAlso t.Rows.Find(row(t.PrimaryKey(0))) IsNot Nothing Then
                        Dim pk = t.Constraints.OfType(Of UniqueConstraint)().First(Function(u) u.IsPrimaryKey).ConstraintName
                        Throw New SqlError(2627, $"Violation of PRIMARY KEY constraint '{pk}'. Cannot insert duplicate key in object 'dbo.{t.TableName}'. The duplicate key value is ({row(t.PrimaryKey(0))}).", 14, 1, True)
                    End If
                    t.Rows.Add(row)
                    For Each c As DataColumn In t.Columns
                        If c.AutoIncrement Then scopeId = row(c)
                    Next
                    Save()
                    results.Add(New Result With {.Count = 1, .Cmd = &HC3})
                ElseIf Hit(CreateRx, sql, pos, m) Then
                    Dim name = Bare(m.Groups("t").Value)
                    If Db.Tables.Contains(name) Then Throw New SqlError(2714, $"There is already an object named '{name}' in the database.", 16, 6)
                    Dim t As New DataTable(name)
                    For Each cap As Capture In m.Groups("c").Captures
                        Dim cm = ColRx.Match(cap.Value)
                        ' Only the six type names in Types can be created, and IDENTITY is
                        ' accepted only as (1, 1). Any other SQL Server type gives error 2715.
                        If Not Types.ContainsKey(cm.Groups("ty").Value) Then Throw New SqlError(2715, $"Column, parameter, or variable #{t.Columns.Count + 1}: Cannot find data type {cm.Groups("ty").Value}.", 16, 6)
                        Dim c = t.Columns.Add(Bare(cm.Groups("n").Value), Types(cm.Groups("ty").Value))
                        c.AllowDBNull = Not cm.Groups("nn").Success
                        If cm.Groups("id").Success Then c.AutoIncrement = True : c.AutoIncrementSeed = 1
                        If c.DataType Is GetType(String) AndAlso Char.IsDigit(cm.Groups("len").Value.FirstOrDefault()) Then c.MaxLength = CInt(cm.Groups("len").Value)
                        If c.DataType Is GetType(DateTime) Then c.DateTimeMode = DataSetDateTime.Unspecified
                    Next
                    If m.Groups("pk").Success Then t.Constraints.Add(New UniqueConstraint(Bare(m.Groups("pk").Value), FindCol(t, m.Groups("k").Value), True))
                    Db.Tables.Add(t)
                    Save()
                    results.Add(New Result With {.Cmd = &HC6})
                ElseIf Hit(LoginRx, sql, pos, m) Then
                    ' The uspLogin call is never run. The login name and the SHA-512 hash of the
                    ' password are matched straight against dbo.UserDB, and the reply is the text
                    ' True or False.
                    Dim users = FindTable("dbo.UserDB"), hash = value($"HASHBYTES('SHA2_512',{m.Groups("pw").Value})")
                    Dim name = ToColumnType(value(m.Groups("name").Value), users.Columns("UserName"))
                    Dim ok = TypeOf hash Is Byte() AndAlso users.Rows.Cast(Of DataRow)().Any(Function(row) SqlEquals(row("UserName"), name) AndAlso
                        TypeOf row("PasswordHash") Is Byte() AndAlso CType(row("PasswordHash"), Byte()).SequenceEqual(CType(hash, Byte())))
                    results.Add(Rowset({New DataColumn("@responseMessage", GetType(String)) With {.MaxLength = 250}}, If(ok, "True", "False")))
                Else
                    Throw New SqlError(102, $"Incorrect syntax near '{Regex.Match(sql.Substring(pos), "\w+|[^\s\w]").Value}'.", 15)
                End If
                pos = m.Index + m.Length
            Loop
        End SyncLock
    End Sub

    Function Hit(rx As Regex, sql As String, pos As Integer, ByRef m As Match) As Boolean
        m = rx.Match(sql, pos)
        Return m.Success
    End Function

    Function Rowset(cols As DataColumn(), value As Object) As Result
        Dim res As New Result With {.Cols = cols, .Count = 1, .Cmd = &HC1}
        res.Rows.Add({value})
        Return res
    End Function

    Function Bare(name As String) As String
        Return Regex.Replace(name, "^(\[dbo\]|dbo)\.", "", RegexOptions.IgnoreCase).Trim("["c, "]"c)
    End Function

    Function FindTable(name As String) As DataTable
        Dim t = Db.Tables(Bare(name))
        If t Is Nothing Then Throw New SqlError(208, $"Invalid object name '{name.Replace("[", "").Replace("]", "")}'.")
        Return t
    End Function

    Function FindCol(t As DataTable, name As String) As DataColumn
        Dim c = t.Columns(Bare(name))
        If c Is Nothing Then Throw New SqlError(207, $"Invalid column name '{Bare(name)}'.")
        Return c
    End Function

    Function Evaluate(v As String, prm As Dictionary(Of String, Object), defs As String) As Object
        If v.StartsWith("@") Then
            If Not prm.ContainsKey(v) Then Throw New SqlError(137, $"Must declare the scalar variable ""{v}"".", 15, 2)
            If prm(v) Is MissingParam Then Throw New SqlError(8178, $"The parameterized query '({defs})' expects the parameter '{v}', which was not supplied.")
            Return prm(v)
        ElseIf v.StartsWith("HASHBYTES", StringComparison.OrdinalIgnoreCase) Then
            Dim s = Evaluate(Regex.Match(v, ",\s*(.*)\)$").Groups(1).Value, prm, defs)
            If IsDBNull(s) Then Return s
            Dim data = If(TypeOf s Is AnsiText, CType(s, AnsiText).Bytes, If(TypeOf s Is Byte(), CType(s, Byte()), Encoding.Unicode.GetBytes(s.ToString())))
            Using sha = SHA512.Create()
                Return sha.ComputeHash(data)
            End Using
        ElseIf v.EndsWith("'") Then
            Dim text = v.Substring(v.IndexOf("'"c) + 1, v.Length - v.IndexOf("'"c) - 2).Replace("''", "'")
            Return If(v.StartsWith("N", StringComparison.OrdinalIgnoreCase), text, CObj(New AnsiText(Ansi.GetBytes(text))))
        ElseIf v.Equals("NULL", StringComparison.OrdinalIgnoreCase) Then
            Return DBNull.Value
        ElseIf v.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then
            Return Enumerable.Range(0, (v.Length - 2) \ 2).Select(Function(i) Convert.ToByte(v.Substring(2 + i * 2, 2), 16)).ToArray()
        End If
        Return Integer.Parse(v, CultureInfo.InvariantCulture)
    End Function

    Function ToColumnType(v As Object, c As DataColumn) As Object
        If TypeOf v Is AnsiText Then v = v.ToString()
        If IsDBNull(v) OrElse v.GetType() Is c.DataType Then Return v
        Try
            Return Convert.ChangeType(v, c.DataType, CultureInfo.InvariantCulture)
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            Dim from = Types.FirstOrDefault(Function(p) p.Value Is v.GetType()).Key
            Throw New SqlError(245, $"Conversion failed when converting the {from} value '{v}' to data type {Types.First(Function(p) p.Value Is c.DataType).Key}.")
        End Try
    End Function

    Function SqlEquals(a As Object, b As Object) As Boolean
        If IsDBNull(a) OrElse IsDBNull(b) Then Return False
        If TypeOf a Is String Then Return String.Equals(CStr(a).TrimEnd(" "c), CStr(b).TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
        Return a.Equals(b)
    End Function

    Sub Save()
        Db.WriteXml(DbPath, XmlWriteMode.WriteSchema)
    End Sub

    Sub WriteResults(w As BinaryWriter, results As List(Of Result), tok As Byte, final As Boolean)
        For i = 0 To results.Count - 1
            Dim res = results(i)
            If res.Cols IsNot Nothing Then
                w.Write(CByte(&H81)) : w.Write(CUShort(res.Cols.Length))
                For Each c In res.Cols
                    w.Write(0) : w.Write(CUShort(If(c.AllowDBNull, 1, 0) Or If(c.AutoIncrement, &H10, 0)))
                    If c.DataType Is GetType(String) Then
                        w.Write(CByte(&HE7)) : w.Write(CUShort(If(IsMax(c), &HFFFF, c.MaxLength * 2))) : w.Write(Collation)
                    ElseIf c.DataType Is GetType(Byte()) Then
                        ' Every varbinary column is described to the client with a length of 8000,
                        ' whatever length it was declared with.
                        w.Write(CByte(&HA5)) : w.Write(CUShort(8000))
                    ElseIf c.AllowDBNull Then
                        w.Write(Fixed(c.DataType), 1, 2)
                    Else
                        w.Write(Fixed(c.DataType)(0))
                    End If
                    w.Write(BVar(c.ColumnName))
                Next
                For Each values In res.Rows
                    w.Write(CByte(&HD1))
                    For j = 0 To res.Cols.Length - 1
                        WriteValue(w, res.Cols(j), values(j))
                    Next
                Next
            End If
            Done(w, tok, If(res.Count >= 0, &H10, 0) Or If(final AndAlso i = results.Count - 1, 0, 1), res.Cmd, Math.Max(res.Count, 0))
        Next
        If final AndAlso results.Count = 0 Then Done(w, tok, 0, 0, 0)
    End Sub

    Function IsMax(c As DataColumn) As Boolean
        Return c.MaxLength < 0 OrElse c.MaxLength > 4000
    End Function

    Sub WriteValue(w As BinaryWriter, c As DataColumn, v As Object)
        Dim data As Byte() = Nothing
        If Not IsDBNull(v) Then
            Select Case c.DataType
                Case GetType(String) : data = Encoding.Unicode.GetBytes(CStr(v))
                Case GetType(Byte()) : data = CType(v, Byte())
                Case GetType(Integer) : data = BitConverter.GetBytes(CInt(v))
                Case GetType(Short) : data = BitConverter.GetBytes(CShort(v))
                Case GetType(Boolean) : data = {CByte(If(CBool(v), 1, 0))}
                Case GetType(DateTime)
                    Dim d = CDate(v), days = (d.Date - New DateTime(1900, 1, 1)).Days, ticks = CInt(Math.Floor(d.TimeOfDay.Ticks / 10000.0 * 0.3 + 0.5))
                    If ticks >= 25920000 Then days += 1 : ticks = 0
                    data = BitConverter.GetBytes(days).Concat(BitConverter.GetBytes(ticks)).ToArray()
            End Select
        End If
        If c.DataType Is GetType(String) AndAlso IsMax(c) Then
            w.Write(If(data Is Nothing, UInt64.MaxValue, CULng(data.Length)))
            If data Is Nothing Then Return
            If data.Length > 0 Then w.Write(data.Length) : w.Write(data)
            w.Write(0)
        ElseIf c.DataType Is GetType(String) OrElse c.DataType Is GetType(Byte()) Then
            w.Write(If(data Is Nothing, UShort.MaxValue, CUShort(data.Length)))
            If data IsNot Nothing Then w.Write(data)
        Else
            If c.AllowDBNull Then w.Write(CByte(If(data Is Nothing, 0, data.Length)))
            If data IsNot Nothing Then w.Write(data)
        End If
    End Sub

    Function BVar(s As String) As Byte()
        Return {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
    End Function

    Sub Token(w As BinaryWriter, type As Byte, ParamArray parts As Byte()())
        Dim body = parts.SelectMany(Function(p) p).ToArray()
        w.Write(type) : w.Write(CUShort(body.Length)) : w.Write(body)
    End Sub

    Sub Message(w As BinaryWriter, type As Byte, e As SqlError)
        Token(w, type, BitConverter.GetBytes(e.Number), {CByte(e.State), CByte(e.Cls)}, BitConverter.GetBytes(CUShort(e.Message.Length)),
              Encoding.Unicode.GetBytes(e.Message), BVar("STANDIN"), BVar(""), BitConverter.GetBytes(1))
    End Sub

    Sub Done(w As BinaryWriter, type As Byte, status As Integer, cmd As Integer, count As Long)
        w.Write(type) : w.Write(CUShort(status)) : w.Write(CUShort(cmd)) : w.Write(count)
    End Sub
End Module
