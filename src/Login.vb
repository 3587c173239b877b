Imports System.Data.SqlClient

''' <summary>
''' Signs a member in by looking up the typed email in the Members table and comparing the typed
''' password with the stored one, then opens the SendMessage form. btnOK_Click shows a wait cursor
''' and checks that both boxes are filled before calling CheckCredentials, and each failure path
''' puts the default cursor back. On success the email, plan type, secure ID, reporting server and
''' the stay-logged-in choice are written to My.Settings. Login_Load refills the email box from the
''' saved setting.
''' </summary>
Public Class Login


    Private Sub CheckCredentials()

        Dim myConnection As New SqlConnection
        Dim myCommand As New SqlCommand
        Dim sqlQuery As String

        ' The email is passed as the @Email parameter, and only rows with Active='1' can match;
        ' the column order here fixes the reader indexes 0 to 3 used below.
        sqlQuery = "SELECT passwrd, PlanType, SecureID, ReportingServer from Members WHERE (Email=@Email) AND (Active='1')"

        Try

            myConnection.ConnectionString = "Data Source=sql.example;Initial Catalog=DravoVex;User ID=<db-user>;password=<db-password>"
            myConnection.Open()
            myCommand.Connection = myConnection
            myCommand.CommandText = sqlQuery
            myCommand.Parameters.AddWithValue("@Email", txtEmail.Text)

            Dim myReader As SqlDataReader = myCommand.ExecuteReader()
            ' Only the first matching row is read; if none matches, indexing the reader throws and
            ' the Catch shows its combined connection-or-credentials message.
            myReader.Read()

            If txtPassword.Text = myReader(0) Then
                My.Settings.email = txtEmail.Text
                My.Settings.planType = myReader(1)
                My.Settings.memberID = myReader(2)
                My.Settings.reportingServer = myReader(3)
                My.Settings.lastLogin = txtEmail.Text
                My.Settings.firstrun = False
                ' Any successful sign-in clears firstrun, while loggedIn follows the checkbox, for
                ' example staying False when it is unticked.
                If chkStayLoggedIn.Checked = True Then
                    My.Settings.loggedIn = True
                Else
                    My.Settings.loggedIn = False
                End If
                SendMessage.Show()
                Me.Close()
            Else
                Me.Cursor = Cursors.Default
                MessageBox.Show("Incorrect username or password, please try again", "Incorrect Username/Password", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show("Cannot connect to DravoVex website, or invalid username/password.", "Cannot Connect to DravoVex", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

        Finally
            ' Runs after success and failure alike, so the connection is closed even when the
            ' lookup throws.
            myConnection.Close()
        End Try

    End Sub

   
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Cursor = Cursors.WaitCursor
        ' These checks reset the cursor themselves because CheckCredentials, which would otherwise
        ' do it, is skipped.
        If txtEmail.Text <> "" Then
            If txtPassword.Text <> "" Then
                CheckCredentials()
            Else
                Me.Cursor = Cursors.Default
                MessageBox.Show("Please enter your password", "Enter Password", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Else
            Me.Cursor = Cursors.Default
            MessageBox.Show("Please enter your email", "Enter Email", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub linkForgotPassword_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkForgotPassword.LinkClicked
        ForgotPassword.Show()
    End Sub

   
    Private Sub Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtEmail.Text = My.Settings.email
            ' The email is already filled from settings, so the password box gets the focus; if
            ' loading the setting throws, the email box is focused instead.
            txtPassword.Focus()
        Catch ex As Exception
            txtEmail.Focus()
        End Try
    End Sub
End Class
