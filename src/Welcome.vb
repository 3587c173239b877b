' Creates a first account for a new user. The click handler checks that both boxes are filled
' before calling CreateAccount, which inserts a Free-plan row into Members only if no row already
' has that email. On success it copies the new account into My.Settings, opens AccountCreated and
' closes this form. On a database error or a taken email it shows a message and leaves this form
' open so the user can try again.
Imports System.Data.SqlClient

Public Class Welcome

    Private Sub btnCreateAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateAccount.Click
        ' Email is checked before password, so with both boxes empty only the email warning
        ' appears.
        If txtEmail.Text = "" Then
            MessageBox.Show("Please enter your email", "Enter Email", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf txtPassword.Text = "" Then
            MessageBox.Show("Please enter your password", "Enter Password", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Me.Cursor = Cursors.WaitCursor
            ' The id is made once here, so the same value is written to SecureID and later to
            ' My.Settings.memberID.
            CreateAccount(ForgotPassword.GenerateRandomString(10, False))
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Adds the member on the Free plan unless the email is in Members already, then keeps the
    ''' settings Login keeps and shows AccountCreated.
    ''' </summary>
    Private Sub CreateAccount(ByVal memberID As String)
        Dim myConnection As New SqlConnection
        Dim myCommand As New SqlCommand
        Dim added As Integer

        Try
            myConnection.ConnectionString = "Data Source=sql.example;Initial Catalog=DravoVex;User ID=<db-user>;password=<db-password>"
            myConnection.Open()
            myCommand.Connection = myConnection
            ' The duplicate check and the insert are one statement, so ExecuteNonQuery returns 1
            ' for a new email and 0 for an email already in Members.
            myCommand.CommandText = "INSERT INTO Members (Email, passwrd, PlanType, SecureID, ReportingServer, Active) " &
                "SELECT @Email, @passwrd, @PlanType, @SecureID, @ReportingServer, @Active WHERE NOT EXISTS (SELECT Email FROM Members WHERE Email=@Email)"
            myCommand.Parameters.AddWithValue("@Email", txtEmail.Text)
            myCommand.Parameters.AddWithValue("@passwrd", txtPassword.Text)
            myCommand.Parameters.AddWithValue("@PlanType", "Free")
            myCommand.Parameters.AddWithValue("@SecureID", memberID)
            myCommand.Parameters.AddWithValue("@ReportingServer", "")
            myCommand.Parameters.AddWithValue("@Active", "1")
            added = myCommand.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Cannot connect to DravoVex website", "Cannot Connect to DravoVex", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            ' Exit Sub still runs the Finally block, so the connection is closed on this path too.
            Exit Sub
        Finally
            myConnection.Close()
        End Try

        ' A result of 0 means the NOT EXISTS test found the email, so nothing was inserted and the
        ' settings are left untouched.
        If added = 0 Then
            MessageBox.Show("An account already exists for " & txtEmail.Text & "." & vbLf & "Please login, or use Forgot password on the login screen.", "Account Exists", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        My.Settings.email = txtEmail.Text
        My.Settings.planType = "Free"
        My.Settings.memberID = memberID
        My.Settings.reportingServer = ""
        My.Settings.lastLogin = txtEmail.Text
        ' Clearing firstrun means Start no longer sends the user to Welcome.
        My.Settings.firstrun = False
        AccountCreated.Show()
        Me.Close()
    End Sub

    Private Sub linkLogin_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkLogin.LinkClicked
        Login.Show()
        Me.Close()
    End Sub
End Class
