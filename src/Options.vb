Imports System.Data.SqlClient
''' <summary>
''' Form that shows the signed-in account from My.Settings, saves the stay-logged-in and system-tray
''' choices, and can change the account password in the Members table.
''' </summary>
Public Class Options

    Private Sub btnLogout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogout.Click
        ' Options_Load checks for an empty memberID, so after logout this form sends the user back
        ' to Login instead of loading.
        My.Settings.memberID = ""
        SendMessage.Close()
        Login.Show()
        Me.Close()
    End Sub

    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty memberID means there is no session, so the form opens Login and closes itself
        ' before any control is filled.
        If My.Settings.memberID = "" Then
            Login.Show()
            Me.Close()
            Exit Sub
        End If

        ' The password group starts hidden. btnChangePassword toggles it, and btnOK uses its
        ' visibility to decide whether to attempt a password change.
        groupChangePassword.Visible = False
        Try
            lblAccountEmail.Text = My.Settings.email

            ' Any planType other than "Free" is shown as it is and hides the upgrade link.
            If My.Settings.planType = "Free" Then
                lblAccountType.Text = "Free"
                lblUpgrade.Visible = True
            Else
                lblAccountType.Text = My.Settings.planType
                lblUpgrade.Visible = False
            End If

            If My.Settings.loggedIn = True Then
                chkStayLoggedIn.Checked = True
            Else
                chkStayLoggedIn.Checked = False
            End If

            If My.Settings.systemTray = True Then
                chkShowSystemTray.Checked = True
            Else
                chkShowSystemTray.Checked = False
            End If

        Catch ex As Exception
            MessageBox.Show("Error loading options, please repair DravoVex Application", "Error Loading Options", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnChangePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangePassword.Click
        If groupChangePassword.Visible = False Then
            groupChangePassword.Visible = True
        Else
            groupChangePassword.Visible = False
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Both checkbox settings are written before the password step runs, so they are stored
        ' even when a password change then fails and the form stays open.
        If chkShowSystemTray.Checked = True Then
            My.Settings.systemTray = True
        Else
            My.Settings.systemTray = False
        End If

        If chkStayLoggedIn.Checked = True Then
            My.Settings.loggedIn = True
        Else
            My.Settings.loggedIn = False
        End If

        ' The password step runs only while the group is visible. An empty confirmation box exits
        ' without any message, and the form stays open.
        If groupChangePassword.Visible = True Then

            If txtConfirmPassword.Text = "" Then
                Exit Sub
            Else
                ' The checks run in this order: the current password, then whether the new
                ' password and its confirmation match, then the update. Any failure exits before
                ' the "saved" message and before Me.Close.
                If GetPassword() = True Then
                    If txtConfirmPassword.Text = txtNewPassword.Text Then
                        If UpdatePassword() = False Then
                            Exit Sub
                        End If
                        MessageBox.Show("Your password has been updated.", "Password Updated", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show("New password and confirmation don't match." + vbLf + "Please make sure they are the same", "Confirmation Password Doesn't Match", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                Else
                    MessageBox.Show("Current password is incorrect." + vbLf + "Please enter your login password.", "Incorrect Password", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

            End If

        End If

        MessageBox.Show("Your options have been saved.", "Options Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Me.Close()
    End Sub

    Private Sub lblUpgrade_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblUpgrade.LinkClicked
        Process.Start("https://www.upgrade-portal.example/upgrade.html")
    End Sub

    ''' <summary>
    ''' Returns True only when the first row for the stored email with Active='1' has a passwrd
    ''' equal to txtCurrentPassword. Both branches exit inside the loop, so later rows are never
    ''' read. With no matching row, or after an exception, the result stays at the Boolean default,
    ''' False.
    ''' </summary>
    Function GetPassword() As Boolean
        Dim connection As SqlConnection = New SqlConnection
        Dim command As SqlCommand = New SqlCommand
        Dim commandString As String = "SELECT passwrd from Members WHERE (Email=@Email) AND (Active='1')"

        Try
            connection.ConnectionString = "Data Source=db.example;Initial Catalog=DravoVex;User ID=<db-user>;password=<db-password>"
            connection.Open()
            command.Connection = connection
            command.CommandText = commandString
            ' If() puts an empty string in place of a Nothing email setting, so the parameter
            ' always has a string value.
            command.Parameters.AddWithValue("@Email", If(My.Settings.email, ""))

            Dim dataReader As SqlDataReader
            dataReader = command.ExecuteReader
            While dataReader.Read()

                If txtCurrentPassword.Text = dataReader(0) Then
                    GetPassword = True
                    Exit Function
                Else
                    GetPassword = False
                    Exit Function
                End If
            End While
        Catch ex As Exception
            MessageBox.Show("Cannot connect to DravoVex website", "Cannot Connect to DravoVex", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Finally
            ' Finally closes the connection on every exit path, including the Exit Function calls
            ' inside the loop.
            connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Sets passwrd on every Members row with the stored email; unlike GetPassword, there is no
    ''' Active filter. Returns True after ExecuteNonQuery even if no row was affected. On an
    ''' exception it shows its own error and returns the default False, which makes btnOK exit.
    ''' </summary>
    Private Function UpdatePassword() As Boolean
        Dim connection As SqlConnection = New SqlConnection
        Dim adapter As SqlDataAdapter = New SqlDataAdapter

        Dim commandString As String = "UPDATE Members SET passwrd=@passwrd WHERE Email=@Email"
        Try
            connection.ConnectionString = "Data Source=db.example;Initial Catalog=DravoVex;User ID=<db-user>;Password=<db-password>"
            connection.Open()

            ' The adapter only holds the command. ExecuteNonQuery runs it directly, and no DataSet
            ' is involved.
            adapter.UpdateCommand = New SqlCommand(commandString, connection)
            adapter.UpdateCommand.Parameters.AddWithValue("@passwrd", txtNewPassword.Text)
            adapter.UpdateCommand.Parameters.AddWithValue("@Email", If(My.Settings.email, ""))

            adapter.UpdateCommand.ExecuteNonQuery()
            connection.Close()
            UpdatePassword = True
        Catch ex As Exception
            MessageBox.Show("Error updating password, please contact DravoVex support.", "Error Updating Password", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connection.Close()
        End Try

    End Function

End Class
