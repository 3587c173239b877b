Imports System.Net.Mail
Imports System.Text.RegularExpressions

''' <summary>
''' Lets the user email a referral to a friend: btnSend_Click validates the input, then SendMessage
''' builds an HTML message and sends it over SMTP.
''' </summary>
Public Class TellAFriend


    Private Sub TellAFriend_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Prefills an editable default text that starts with the saved email address.
        txtMessage.Text = My.Settings.email + " would like to tell you about a great new application that allows you to send large files via email quickly and easily. You can download DravoVex for free"
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        ' The checks run in order and report only the first empty field.
        If txtFriendsEmail.Text = "" Then
            MessageBox.Show("Please enter your friends email address")
        ElseIf txtMessage.Text = "" Then
            MessageBox.Show("Please enter a message")
        Else
            ' An address that fails validation shows no message and sends nothing.
            If EmailAddressCheck(txtFriendsEmail.Text) Then
                SendMessage()
            End If
        End If
    End Sub

    Private Sub SendMessage()

        Try
            Dim _SmtpClient As New SmtpClient
            Dim _Message As New MailMessage

            _SmtpClient.Credentials = New System.Net.NetworkCredential("referral@filetransfer.example", "<SMTP_PASSWORD>")
            _SmtpClient.Port = 25
            _SmtpClient.Host = "mail.filetransfer.example"

            ' The sender is the user's saved address while SMTP logs in with a fixed account; a
            ' malformed saved address makes MailAddress throw, which the Catch reports as a send
            ' error.
            _Message.From = New System.Net.Mail.MailAddress(My.Settings.email)
            _Message.To.Add(txtFriendsEmail.Text)
            _Message.Subject = My.Settings.email + " would like to share DravoVex with you"
            _Message.IsBodyHtml = True
            ' The user's text is HTML-encoded so characters such as < or & show literally instead
            ' of changing the layout.
            _Message.Body = "<table style='width: 500px; font-size: 12pt; color: #5C87C6; font-family: Arial, Helvetiva, Sans-Serif; '><tr><td style='font-family: Arial, Helvetica, sans-serif;font-size:12pt;font-weight: bold;'>Sending Large Files Made Easy<br /></td></tr><tr><td><div style='padding: 5px; border: medium solid #808080; width: 300px; color: #333333; font-family: Arial, Helvetica, sans-serif; font-size: 10pt;'><br/>" + System.Net.WebUtility.HtmlEncode(txtMessage.Text) + "<br/><br/>You may download DravoVex for Free at: <a href='http://www.filetransfer.example'>http://www.filetransfer.example</a><br/></td><br /></tr><tr><td><a href='http://www.filetransfer.example'><img src='http://www.filetransfer.example/images/logo_small.png' alt='DravoVex' border='0'/></a><br/></td></tr></table>"
            _SmtpClient.Send(_Message)
            MessageBox.Show("Your message has been sent successfully." & vbLf & "Thank you for spreading the word about DravoVex", "Message Sent", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Closing only after Send returns keeps the form open on failure so the user can
            ' retry.
            Me.Close()
        Catch ex As Exception
            MsgBox("Error sending email, please try again later.")
            Exit Sub
        End Try


    End Sub

    Public Function EmailAddressCheck(ByVal emailAddress As String) As Boolean

        Dim pattern As String = _
        "^[\w+-]([\w\.+-]*[\w+-])?@[a-zA-Z0-9][\w\.-]*[a-zA-Z0-9]\.[a-zA-Z][a-zA-Z\.]*[a-zA-Z]$"
        ' Trimming means leading or trailing spaces do not affect the result.
        Dim emailAddressMatch As Match = Regex.Match(emailAddress.Trim, pattern)

        If emailAddressMatch.Success Then
            EmailAddressCheck = True
        Else
            EmailAddressCheck = False
        End If

    End Function
End Class
