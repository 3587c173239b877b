''' <summary>
''' Builds a message link from the secure ID on the SendMessage form's label and copies that ID into
''' its own label, which the link click reads to open the page with read=1 appended in the default
''' browser. Send Another reopens SendMessage and closes this form, Exit ends the application, and
''' errors while loading or opening are ignored.
''' </summary>
Public Class MessageSent


    Private Sub MessageSent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            linkMessage.Text = "http://www.msgdrop.example/message.aspx?id=" & SendMessage.lblSecureID.Text
            lblSecureID.Text = SendMessage.lblSecureID.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub linkMessage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkMessage.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://www.msgdrop.example/message.aspx?id=" & lblSecureID.Text & "&read=1")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

    Private Sub btnSendAnother_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendAnother.Click
        SendMessage.Show()
        Me.Close()
    End Sub
End Class
