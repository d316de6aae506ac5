' Stand-in for the Microsoft Jet OLE DB 4.0 provider (System.Data.OleDb), which Mono does not implement.
' It reads the .mdb file named by Data Source= with Debian's mdbtools (mdb-export). Compiled in only off Windows.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property CommandType As Global.System.Data.CommandType
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public ReadOnly Property TableMappings As New Global.System.Data.Common.DataTableMappingCollection()

        ''' <summary>
        ''' Unlike the Jet provider, this Fill accepts only a plain SELECT of listed columns from
        ''' one table. It adds no missing columns to dataTable, so every listed column must already
        ''' exist there. Numbers pass through Val, so they arrive as Double rather than in the
        ''' database column's own type.
        ''' </summary>
        Public Function Fill(dataTable As Global.System.Data.DataTable) As Integer
            Dim builder As New Global.System.Data.Common.DbConnectionStringBuilder() With {.ConnectionString = SelectCommand.Connection.ConnectionString}
            Dim path = CStr(builder("Data Source")).Replace("\", "/")
            If Not Global.System.IO.File.Exists(path) Then Throw New Exception("Could not find file '" + path + "'.")
            Dim query = Global.System.Text.RegularExpressions.Regex.Match(SelectCommand.CommandText, "^\s*SELECT\s+(.+)\s+FROM\s+(.+?)\s*$", Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase Or Global.System.Text.RegularExpressions.RegexOptions.Singleline)
            Dim columns = query.Groups(1).Value.Split(","c)
            Dim table = query.Groups(2).Value.Trim("["c, "]"c)
            ' Fields end with ChrW(31), rows with ChrW(30); text is wrapped in ChrW(2); NULL is an empty field.
            Dim export = Global.System.Diagnostics.Process.Start(New Global.System.Diagnostics.ProcessStartInfo("mdb-export", String.Format("-d {0} -R {1} -q {2} ""{3}"" ""{4}""", ChrW(31), ChrW(30), ChrW(2), path, table)) With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True, .StandardOutputEncoding = Global.System.Text.Encoding.UTF8})
            Dim output = export.StandardOutput.ReadToEnd()
            Dim message = export.StandardError.ReadToEnd()
            export.WaitForExit()
            If export.ExitCode <> 0 AndAlso message.StartsWith("Error: Table") Then Throw New Exception("The Microsoft Jet database engine cannot find the input table or query '" + table + "'.  Make sure it exists and that its name is spelled correctly.")
            If export.ExitCode <> 0 Then Throw New Exception("Unrecognized database format '" + path + "'.")
            Dim rows = output.Split(ChrW(30))
            Dim header = UCase(rows(0)).Split(ChrW(31))
            Dim positions(columns.Length - 1) As Integer
            For i = 0 To columns.Length - 1
                columns(i) = columns(i).Trim().Trim("["c, "]"c)
                positions(i) = Array.IndexOf(header, UCase(columns(i)))
                If positions(i) < 0 Then Throw New Exception("No value given for one or more required parameters.")
            Next
            For n = 1 To rows.Length - 2
                Dim fields = rows(n).Split(ChrW(31))
                Dim row = dataTable.NewRow()
                For i = 0 To columns.Length - 1
                    Dim field = fields(positions(i))
                    row(columns(i)) = If(field = "", DBNull.Value, If(field.StartsWith(ChrW(2)), field.Substring(1, field.Length - 2), CObj(Val(field))))
                Next
                dataTable.Rows.Add(row)
                row.AcceptChanges()
            Next
            Return rows.Length - 2
        End Function
    End Class

End Namespace
