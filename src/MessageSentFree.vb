''' <summary>
''' Confirmation form that, on load, reads the sent count and secure ID from the SendMessage form,
''' shows the count plus one and a message link built from that ID. Its buttons either return to
''' SendMessage or open the upgrade page in the default browser.
''' </summary>
Public Class MessageSentFree

    Private Sub btnSendAnother_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
        SendMessage.Show()
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        SendMessage.Show()
        Me.Close()
    End Sub

    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        System.Diagnostics.Process.Start("https://www.message-portal.example/upgrade.htm")
        Me.Close()
    End Sub

    Private Sub MessageSentFree_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim total As Integer
            ' Text "4" gives 5; non-numeric text makes ToInt32 throw, and the empty Catch then
            ' leaves the link and both labels unset.
            total = Convert.ToInt32(SendMessage.lblSentMessages.Text) + 1
            linkMessage.Text = "http://www.message-portal.example/message.aspx?id=" & SendMessage.lblSecureID.Text
            lblSecureID.Text = SendMessage.lblSecureID.Text
            lblTotalSent.Text = total
        Catch ex As Exception

        End Try
    End Sub

    Private Sub linkMessage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkMessage.LinkClicked
        Try
            ' Uses the ID copied into this form's own label at load, and adds a read flag to the
            ' displayed link.
            System.Diagnostics.Process.Start("http://www.message-portal.example/message.aspx?id=" & lblSecureID.Text & "&read=1")
        Catch ex As Exception

        End Try
    End Sub
End Class
