Imports System.Diagnostics
Imports Procedure_Converter
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The start and login jobs, through MainForm as the program opens it, against the SQL Server stand-in.
Public Class LoginTests

    ''' <summary>
    ''' Lab writes the four settings files, so this checks that the connection string the program
    ''' builds matches them, and that the login dialog offers the users it loads.
    ''' </summary>
    <Fact>
    Public Sub StartBuildsTheConnectionFromTheSettingsFilesAndListsTheUsers()
        Using lab As New Lab("/procedures")
            Dim users As New List(Of String)
            Ui.Run(Sub(ui)
                       ui.LoginSteps.Enqueue(Sub(login)
                                                 ' The list is copied inside the step because the
                                                 ' dialog's items can only be read on the UI thread
                                                 ' while the dialog is open.
                                                 users.AddRange(login.cboUserName.Items.Cast(Of String))
                                                 Ui.LogIn("admin", "admin123")(login)
                                             End Sub)
                       Dim form = ui.OpenMainForm()
                       Assert.True(form.Visible)
                   End Sub)
            ' Read after Run returns; Run joins the UI thread, so the list is complete by then.
            Assert.Equal({"admin", "tech"}, users)
            Dim connection As New SqlClient.SqlConnectionStringBuilder(Procedure_Converter.My.MySettings.Default.SqlConnection)
            Assert.Equal("127.0.0.1," & lab.Port, connection.DataSource)
            Assert.Equal("ProCal", connection.InitialCatalog)
            Assert.Equal("sa", connection.UserID)
        End Using
    End Sub

    <Fact>
    Public Sub AdministratorIsLetInAndTheLoginIsRecorded()
        Using lab As New Lab("/procedures")
            Dim role = ""
            Ui.Run(Sub(ui)
                       ui.LoginSteps.Enqueue(Sub(login)
                                                 ' The user is chosen first so that the dialog fills
                                                 ' txtUserLevel for that user before the role is
                                                 ' read.
                                                 login.cboUserName.SelectedItem = "admin"
                                                 role = login.txtUserLevel.Text
                                                 Ui.LogIn("admin", "admin123")(login)
                                             End Sub)
                       ui.OpenMainForm()
                       Assert.Empty(ui.Messages)
                   End Sub)
            Assert.Equal("ADMINISTRATOR", role)
            Assert.True(Globals.app.loggedin)
            Assert.Equal("admin", Globals.app.username)
            ' The empty filter keeps every row, and the descending sort puts the newest row at
            ' index 0; an empty table would throw here.
            Dim row = lab.Query("SELECT LoginHistoryNum, UserID, Action, Application, LoginDate FROM dbo.Logins_History").Select("", "LoginHistoryNum DESC")(0)
            Assert.Equal(42, row("LoginHistoryNum"))
            Assert.Equal(1, row("UserID"))
            Assert.Equal("User Logged In", row("Action"))
            Assert.Equal("Procedure Convertor", row("Application"))
            Assert.InRange(CDate(row("LoginDate")), Now.AddMinutes(-1), Now)
        End Using
    End Sub

    <Fact>
    Public Sub WrongPasswordAndOtherRolesAreRefused()
        Using lab As New Lab("/procedures")
            Ui.Run(Sub(ui)
                       ' Steps run in queue order; each refusal's message box must be closed by
                       ' the timer before the dialog takes the next step.
                       ui.LoginSteps.Enqueue(Ui.LogIn("admin", "wrong"))
                       ui.LoginSteps.Enqueue(Ui.LogIn("tech", "tech123"))
                       ui.LoginSteps.Enqueue(Ui.LogIn("admin", "admin123"))
                       ui.OpenMainForm()
                       Assert.Equal({"Incorrect Username / Password, please try again", "Only Administrators can run this function"}, ui.Messages)
                   End Sub)
            ' Three rows are expected once all three attempts are done.
            Assert.Equal(3, lab.Query("SELECT LoginHistoryNum FROM dbo.Logins_History").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub MissingServerSettingsCloseTheProgramWithoutLogin()
        Using lab As New Lab("/procedures")
            Dim loginShown = False
            ' No working folder is given, so rm runs in Lab's folder and deletes both the slash
            ' path and the literal backslash copy, making the File.Exists check fail.
            Process.Start(New ProcessStartInfo("rm", "C:/ProCal/Programs/SQLServerAddress.dat ""C:\ProCal\Programs\SQLServerAddress.dat""") With {.UseShellExecute = False}).WaitForExit()
            Ui.Run(Sub(ui)
                       ui.LoginSteps.Enqueue(Sub(login)
                                                 loginShown = True
                                                 ' Closing the dialog keeps the test from hanging if
                                                 ' login appears anyway.
                                                 login.Close()
                                             End Sub)
                       ui.OpenMainForm()
                       Assert.Equal({"could Not find Server Settings, application closing"}, ui.Messages)
                   End Sub)
            Assert.False(loginShown)
        End Using
    End Sub
End Class
