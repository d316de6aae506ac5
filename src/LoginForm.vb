' Shows a login dialog that loads user names into a combo box. Picking a name fills in that user's
' role and stores their user ID in the shared Globals.app state. OK accepts only the ADMINISTRATOR
' role: SQL Server hashes the typed password and checks it in a stored procedure. On success the
' form records the user name and logged-in flag globally, appends a login-history row and closes.
' A name must be picked before OK, because the OK handler reads SelectedItem.
Imports System.Data
Imports System.Data.SqlClient

Public Class LoginForm

    Private Sub LoginForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.UserDBTableAdapter.Fill(Me.SQLDataset.UserDB)

        ' Add the items to the list.
        For Each row As SQLDataset.UserDBRow In SQLDataset.UserDB
            cboUserName.Items.Add(row.UserName)
        Next


    End Sub

    Private Sub cboUserName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboUserName.SelectedIndexChanged

        If cboUserName.SelectedItem <> "" Or Nothing Then
            ' The role shown here is what gates the OK handler, and the user ID set next is reused
            ' for the login-history row.
            txtUserLevel.Text = UserDBTableAdapter.getRolebyUserName(cboUserName.SelectedItem.ToString)
            Globals.app.userID = UserDBTableAdapter.getUserIDbyUserName(cboUserName.SelectedItem.ToString)
        End If

    End Sub


    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If txtUserLevel.Text = "ADMINISTRATOR" Then
            ' Open the Connection and Select the Password from the User Table.
            Dim result As Boolean = False

            Dim CN As New SqlConnection(My.Settings("SqlConnection"))
            ' HASHBYTES builds the SHA2_512 hash on the server, so the plain password travels only
            ' as the @password parameter. The final SELECT returns the procedure's output message
            ' as the first column.
            Dim CMD As New SqlCommand("DECLARE @responseMessage nvarchar(250), @hash varbinary(64) set @hash = HASHBYTES('SHA2_512',@password)EXEC dbo.uspLogin @pLoginName = @loginName,@pPassword = @hash,@responseMessage = @responseMessage OUTPUT SELECT  @responseMessage as N'@responseMessage'") With {
                .Connection = CN,
                .CommandType = CommandType.Text
            }
            CMD.Parameters.Add("@password", SqlDbType.VarChar, 8000).Value = txtpassword.Text
            CMD.Parameters.Add("@loginName", SqlDbType.NVarChar, 4000).Value = cboUserName.SelectedItem.ToString

            Dim Data_Reader As SqlDataReader = Nothing

            Try
                CN.Open()
                CMD.CommandTimeout = 500
                Data_Reader = CMD.ExecuteReader()

                Do While Data_Reader.Read() = True
                    ' Each row overwrites result, so only the last row counts. Its string is
                    ' converted to Boolean, so success needs a message that converts to True.
                    result = Data_Reader.GetString(0)
                Loop
            Finally
                ' This runs even when Open or ExecuteReader throws, so the connection is never
                ' left open.
                If Data_Reader IsNot Nothing Then Data_Reader.Close()
                CN.Close()
            End Try
            ' Compare the Password that was selected. 
            If result = True Then
                Globals.app.username = cboUserName.SelectedItem.ToString
                Globals.app.loggedin = True

                Logins_HistoryTableAdapter.Fill(SQLDataset.Logins_History)

                Dim loginHistoryNum As Integer
                loginHistoryNum = Logins_HistoryTableAdapter.getLoginHistoryNum

                ' The new history number is the current one plus one, so 41 gives 42.
                Logins_HistoryTableAdapter.InsertQuery(loginHistoryNum + 1, Globals.app.userID, "User Logged In", "Procedure Convertor", Now())

                Me.Close()
            Else
                MsgBox("Incorrect Username / Password, please try again")
            End If
        Else
            MsgBox("Only Administrators can run this function")
        End If
    End Sub

    Private Sub txtpassword_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtpassword.KeyPress
        'If press enter in the password
        If e.KeyChar = Chr(Keys.Enter) Then
            'Click on the button
            btnOK.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        End
    End Sub
End Class
