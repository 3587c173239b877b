Imports System.Net.Mail

''' <summary>
''' Bumped? no
''' </summary>
Public Class SendMessage

    Private Sub SendMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.memberID = "" Then
            Login.Show()
            Me.Close()
            Exit Sub
        End If
        Try
            Dim sentThisMonth As Integer = 0
            For Each row As GetSecureMessages.SecureMessagesRow In SecureMessagesTableAdapter.GetData(My.Settings.memberID)
                If Not row.IsDateSentNull AndAlso row.DateSent.Year = Today.Year AndAlso row.DateSent.Month = Today.Month Then
                    sentThisMonth += 1
                End If
            Next
            lblSentMessages.Text = sentThisMonth
        Catch ex As Exception
            MessageBox.Show("Cannot connect to DravoVex website", "Cannot Connect to DravoVex", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        If txtToEmail.Text = "" Then
            MessageBox.Show("Please enter the recipient's email", "Enter Email", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf txtMessage.Text = "" Then
            MessageBox.Show("Please enter your message", "Enter Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Me.Cursor = Cursors.WaitCursor
            StoreAndMail(ForgotPassword.GenerateRandomString(10, False))
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Stores the message, mails its link to the recipient, then shows the sent screen for the
    ''' member's plan; that screen reads lblSecureID and lblSentMessages in its Load.
    ''' </summary>
    Private Sub StoreAndMail(ByVal secureMessageID As String)
        Dim messageLink As String = "http://www.msgdrop.example/message.aspx?id=" & secureMessageID
        Try
            SecureMessagesTableAdapter.Insert(secureMessageID, My.Settings.memberID, My.Settings.email, txtToEmail.Text, txtSubject.Text, txtMessage.Text,
                                              Nothing, 0, 0, 0, Today, 1, 0, 0, If(My.Settings.planType = "Free", 1, 0), My.Settings.reportingServer)

            Dim _SmtpClient As New SmtpClient
            _SmtpClient.Credentials = New System.Net.NetworkCredential("referral@filetransfer.example", "<SMTP_PASSWORD>")
            _SmtpClient.Port = 25
            _SmtpClient.Host = "mail.filetransfer.example"
            Dim _Message As New MailMessage(My.Settings.email, txtToEmail.Text)
            _Message.Subject = My.Settings.email + " has sent you a secure message: " + txtSubject.Text
            _Message.Body = My.Settings.email + " has sent you a secure message with DravoVex." & vbLf & vbLf &
                "You may read it at: " & messageLink
            _SmtpClient.Send(_Message)
        Catch ex As Exception
            MessageBox.Show("Error sending message, please try again later.", "Error Sending Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        lblSecureID.Text = secureMessageID
        If My.Settings.planType = "Free" Then
            MessageSentFree.Show()
        Else
            MessageSent.Show()
        End If
        Me.Close()
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Options.Show()
    End Sub

    Private Sub MySendHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MySendHistoryToolStripMenuItem.Click
        SendHistory.Show()
    End Sub

    Private Sub TellAFriendToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TellAFriendToolStripMenuItem.Click
        TellAFriend.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
