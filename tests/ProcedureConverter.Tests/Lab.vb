Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.IO

' What the start command sets up, for one test: the SQL Server stand-in on a free port with a fresh database whose
' ProcPath names procFolder, and a working folder holding the four settings files, made the current folder.
Public Class Lab
    Implements IDisposable
    Public Const Password As String = "Converter#1"
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "converter-" + Guid.NewGuid().ToString("N"))
    Public ReadOnly Port As Integer
    Private ReadOnly server As Process

    Public Sub New(procFolder As String)
        Directory.CreateDirectory(Path.Combine(Folder, "C:", "ProCal", "Programs"))
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServerStandIn.exe")
        server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" --port 0 --user sa --password {1} --db ""{2}"" --procpath ""{3}""", exe, Password, Path.Combine(Folder, "database.xml"), procFolder)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Port = CInt(server.StandardOutput.ReadLine().Split(":"c).Last())
        For Each setting In {({"SQLServerAddress", "127.0.0.1," & Port}), ({"SQLUserName", "sa"}), ({"SQLPassword", Password}), ({"SQLDBName", "ProCal"})}
            File.WriteAllText(Path.Combine(Folder, "C:", "ProCal", "Programs", setting(0) + ".dat"), setting(1) + vbCrLf)
        Next
        ' MainForm's File.Exists looks for the literal name, which MONO_IOMAP keeps this process from writing itself.
        Process.Start(New ProcessStartInfo("cp", "C:/ProCal/Programs/SQLServerAddress.dat ""C:\ProCal\Programs\SQLServerAddress.dat""") With {.WorkingDirectory = Folder, .UseShellExecute = False}).WaitForExit()
        Directory.SetCurrentDirectory(Folder)
    End Sub

    ' Reads a table back from the stand-in, as SQL Server would be read.
    Public Function Query(sql As String) As DataTable
        Dim table As New DataTable()
        Using adapter As New SqlDataAdapter(sql, String.Format("Data Source=127.0.0.1,{0};Initial Catalog=ProCal;User ID=sa;Password={1}", Port, Password))
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        SqlConnection.ClearAllPools()
    End Sub
End Class
