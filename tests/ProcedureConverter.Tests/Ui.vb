Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Procedure_Converter

' Drives the program's forms on one UI thread as a user would: a timer answers the login dialog with the steps a
' test queues, and reads and closes every message box (the program's own or one shown from its worker thread).
Public Class Ui
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly LoginSteps As New Queue(Of Action(Of LoginForm))
    Private answering As Boolean

    Private Sub Tick(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                SyncLock Messages
                    Messages.Add(CStr(text))
                End SyncLock
                If f.InvokeRequired Then f.BeginInvoke(New Action(AddressOf f.Close)) Else f.Close()
                Return
            End If
        Next
        Dim login = Application.OpenForms.OfType(Of LoginForm).FirstOrDefault()
        If login IsNot Nothing AndAlso login.Visible AndAlso LoginSteps.Count > 0 AndAlso Not answering Then
            answering = True
            Dim [step] = LoginSteps.Dequeue()
            login.BeginInvoke(Sub()
                                  [step](login)
                                  answering = False
                              End Sub)
        End If
    End Sub

    ' A login step: choose the user, type the password and press Log In.
    Public Shared Function LogIn(user As String, password As String) As Action(Of LoginForm)
        Return Sub(form)
                   form.cboUserName.SelectedItem = user
                   form.txtpassword.Text = password
                   form.btnOK.PerformClick()
               End Sub
    End Function

    ' Opens the program's main form, whose Load shows the login dialog until someone is let in.
    Public Function OpenMainForm() As MainForm
        Globals.app.loggedin = False
        Globals.app.qrefloadfailed = False
        Dim form As New MainForm()
        form.Show()
        Return form
    End Function

    ' Runs a test's body on its own STA thread with the answering timer going, and rethrows what it throws.
    Public Shared Sub Run(body As Action(Of Ui))
        Dim ui As New Ui()
        Dim failure As Exception = Nothing
        Dim thread As New Thread(CType(Sub()
                                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                                     AddHandler timer.Tick, AddressOf ui.Tick
                                     timer.Start()
                                     Try
                                         body(ui)
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         timer.Dispose()
                                         For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             f.Dispose()
                                         Next
                                     End Try
                                 End Sub, ThreadStart))
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub
End Class
