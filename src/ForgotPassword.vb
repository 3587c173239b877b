Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Net

Public Class ForgotPassword

    Private Sub btnSendPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendPassword.Click

        If (txtEmailAddress.Text = "") Then
            MessageBox.Show("Please enter your email address", "Enter Email Address", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Cursor = Cursors.WaitCursor
            UpdatePassword()
            Cursor = Cursors.Default
        End If

    End Sub
    ''' <summary>
    ''' Gives the member whose Email equals the text box a new temporary password, then mails it.
    ''' SendEmail runs only when the UPDATE changed at least one row.
    ''' </summary>
    Private Sub UpdatePassword()

        Dim connSQL As SqlConnection = New SqlConnection
        Dim sqlDa As SqlDataAdapter = New SqlDataAdapter
        Dim sqlSent As String
        Dim tempPassword As String

        ' Five random lowercase letters or digits, then the fixed suffix, for a nine-character
        ' password such as "k3x9a3743".
        tempPassword = GenerateRandomString(5, False) & "3743"

        sqlSent = "UPDATE Members SET passwrd=@passwrd WHERE Email=@Email"

        Try
            connSQL.ConnectionString = "Data Source=sql.hosting.example;Initial Catalog=DravoVex;User ID=appuser;Password=YOUR_DB_PASSWORD"
            connSQL.Open()
            sqlDa.UpdateCommand = New SqlCommand(sqlSent, connSQL)
            sqlDa.UpdateCommand.Parameters.AddWithValue("@passwrd", tempPassword)
            sqlDa.UpdateCommand.Parameters.AddWithValue("@Email", txtEmailAddress.Text)
            ' Zero affected rows means no member has that address. Exit Sub still passes through
            ' Finally, so the connection is closed on this path too.
            If sqlDa.UpdateCommand.ExecuteNonQuery() = 0 Then
                MessageBox.Show("Invalid Email Address", "Invalid Email", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            connSQL.Close()
            SendEmail(tempPassword)
        Catch ex As Exception
            ' SendEmail handles its own exceptions, so this message covers failures in opening the
            ' connection or running the update.
            MessageBox.Show("Cannot connect to DravoVex website", "Cannot Connect to DravoVex", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            connSQL.Close()
        End Try

    End Sub
    ''' <summary>
    ''' The ByRef arguments are only read, never changed.
    ''' </summary>
    Function GenerateRandomString(ByRef len As Integer, ByRef upper As Boolean) As String
        Dim characters() As Char
        Dim i As Integer
        Dim rnd As New System.Security.Cryptography.RNGCryptoServiceProvider
        Dim buffer(3) As Byte
        characters = "abcdefghijklmnopqrstuvwxyz0123456789".ToCharArray
        Dim result As String = String.Empty

        For i = 0 To len - 1
            rnd.GetBytes(buffer)
            ' Each character uses four fresh random bytes read as an unsigned 32-bit value, taken
            ' modulo 36 to index the 36-character set. For example, a value of 100 gives 100 mod
            ' 36 = 28, which is "2", since indexes 0-25 are letters and 26 is "0".
            result += characters(CInt(BitConverter.ToUInt32(buffer, 0) Mod CUInt(characters.Length)))
        Next
        rnd.Dispose()

        ' IIf evaluates both branches and returns Object, which is converted back to String on
        ' return.
        Return IIf(upper, result.ToUpper, result)
    End Function
    ''' <summary>
    ''' Sends over SMTP port 25. Any failure here shows only a generic message and leaves the form
    ''' open, even though the stored password was already changed.
    ''' </summary>
    Private Sub SendEmail(ByVal tempPassword As String)
        Try
            Dim smtp As New SmtpClient
            Dim Message As New MailMessage

            smtp.Credentials = New NetworkCredential("alert@mailer.example", "YOUR_SMTP_PASSWORD")
            smtp.Port = 25
            smtp.Host = "mail.mailer.example"

            Message.From = New MailAddress("Support@filedrop.example")
            Message.To.Add(txtEmailAddress.Text)
            Message.Subject = "DravoVex Password Reset"
            Message.Body = "Your password has been reset for DravoVex." & vbLf & vbLf &
                "Your temporary password is: " & vbLf & tempPassword & vbLf &
                "You may change your password after you login to your account with this new password." & vbLf & vbLf &
                "DravoVex Support" & vbLf & "Support@filedrop.example"
            smtp.Send(Message)

            MessageBox.Show("A new temporary password has been sent to: " & txtEmailAddress.Text & vbLf &
                            "If you do not receive an email you may contact us at Support@filedrop.example",
                            "Password Sent", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' The form closes only after the send succeeds.
            Me.Close()
        Catch ex As Exception
            MsgBox("Error sending email, please contact Support@filedrop.example")
        End Try
    End Sub
End Class
