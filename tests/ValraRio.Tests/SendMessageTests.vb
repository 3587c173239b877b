''' <summary>
''' Tests the SendMessage form and the screens it leads to. Fill shows the form and types into its
''' three boxes. Each test then clicks Send or a menu item and checks the SecureMessages row, the
''' mail log, the monthly count labels and which form is open afterwards.
''' </summary>
Public Class SendMessageTests
    Inherits FormsTest

    Private Shared Function Fill(ByVal toEmail As String, ByVal subject As String, ByVal message As String) As ValraRio.SendMessage
        Dim send As ValraRio.SendMessage = Forms.SendMessage
        send.Show()
        ' Queued events run after Show, before the boxes are typed into.
        Pump()
        send.txtToEmail.Text = toEmail
        send.txtSubject.Text = subject
        send.txtMessage.Text = message
        Return send
    End Function

    <Fact>
    Public Sub AnEmptyRecipientOrMessageWarnsAndStoresNothing()
        NewMember("Free")
        Dim send As ValraRio.SendMessage = Fill("", "Hi", "Hello")
        Assert.Equal({"Enter Email"}, Captions(Sub() send.btnSend.PerformClick()))
        send.txtToEmail.Text = "to@mail.example"
        send.txtMessage.Text = ""
        Assert.Equal({"Enter Message"}, Captions(Sub() send.btnSend.PerformClick()))
        ' Neither refused send stores a row for the member.
        Assert.Equal(0, Query("SELECT ID FROM SecureMessages WHERE SecureID=@p0", Settings.memberID).Rows.Count)
        Assert.True(IsOpen("SendMessage"))
    End Sub

    <Fact>
    Public Sub OnTheFreePlanASendIsStoredMailedAndCountedThisMonth()
        Dim email As String = NewMember("Free")
        Dim member As String = Settings.memberID
        ' Only the id, member and date are set; these rows exist just to seed the monthly count.
        Const earlier As String = "INSERT INTO SecureMessages (SecureMessageID, SecureID, DateSent) VALUES (@p0, @p1, @p2)"
        Query(earlier, "this-month", member, Today)
        Query(earlier, "last-year", member, Today.AddYears(-1))
        Dim send As ValraRio.SendMessage = Fill("to.free@mail.example", "Plans", "Meet at noon")
        ' The row from a year ago has the same month but a different year and is not counted, so
        ' the label reads "1", not "2".
        Assert.Equal("1", send.lblSentMessages.Text)
        Dim start As Long = MailLength()
        ' A successful send raises no message box.
        Assert.Empty(Captions(Sub() send.btnSend.PerformClick()))

        Dim row As DataRow = Query("SELECT * FROM SecureMessages WHERE SecureID=@p0 AND Subject=@p1", member, "Plans").Rows(0)
        Dim id As String = row("SecureMessageID")
        ' The new SecureMessageID is ten lowercase letters or digits.
        Assert.Matches("^[a-z0-9]{10}$", id)
        Assert.Equal({email, "to.free@mail.example", "Meet at noon", "report1"}, {row("FromEmail"), row("ToEmail"), row("Message"), row("Server")})
        Assert.Equal(Today, row("DateSent"))
        ' On the Free plan the flags read Active 1 and Ads 1, and Received, NoDownloads,
        ' IncludePassword, ReturnReceipt and DeleteAfterReading are all 0; Password stays NULL.
        Assert.Equal({1, 0, 0, 1, 0, 0, 0}, {"Active", "Received", "NoDownloads", "Ads", "IncludePassword", "ReturnReceipt", "DeleteAfterReading"}.Select(Function(c) CInt(row(c))))
        Assert.True(IsDBNull(row("Password")))
        Dim mail As String = MailSince(start)
        Assert.Contains("To: to.free@mail.example", mail)
        ' The mail links to message.aspx with the stored id.
        Assert.Contains("message.aspx?id=" & id, mail)

        Assert.False(IsOpen("SendMessage"))
        Assert.True(IsOpen("MessageSentFree"))
        ' The total of 2 is the seeded this-month row plus this send.
        Assert.Equal("2", Forms.MessageSentFree.lblTotalSent.Text)
        Assert.EndsWith("id=" & id, Forms.MessageSentFree.linkMessage.Text)
        ' "No" reopens SendMessage with cleared boxes and the count now at 2.
        Forms.MessageSentFree.btnNo.PerformClick()
        Assert.True(IsOpen("SendMessage"))
        Assert.Equal("", Forms.SendMessage.txtToEmail.Text)
        Assert.Equal("2", Forms.SendMessage.lblSentMessages.Text)
    End Sub

    <Fact>
    Public Sub OnAPaidPlanMessageSentShowsTheStoredLink()
        NewMember("Premium")
        Dim send As ValraRio.SendMessage = Fill("to.paid@mail.example", "Report", "Attached")
        Assert.Empty(Captions(Sub() send.btnSend.PerformClick()))
        Dim row As DataRow = Query("SELECT SecureMessageID, Ads FROM SecureMessages WHERE SecureID=@p0", Settings.memberID).Rows(0)
        ' On Premium, Ads is 0, unlike the 1 stored on Free.
        Assert.Equal(0, row("Ads"))
        Assert.True(IsOpen("MessageSent"))
        ' The link text is the full message address built from the stored id.
        Assert.Equal("http://www.msgdrop.example/message.aspx?id=" & row("SecureMessageID"), Forms.MessageSent.linkMessage.Text)
        Forms.MessageSent.btnSendAnother.PerformClick()
        Assert.True(IsOpen("SendMessage"))
        Assert.Equal("", Forms.SendMessage.txtMessage.Text)
    End Sub

    <Fact>
    Public Sub ASendThatCannotBeMailedKeepsTheFormAndItsText()
        NewMember("Premium")
        ' With the sender's email not a valid address, Send is expected to show the error caption,
        ' keep this form and its text, and not open MessageSent.
        Settings.email = "not an address"
        Dim send As ValraRio.SendMessage = Fill("to.fail@mail.example", "Kept", "Still here")
        Assert.Equal({"Error Sending Message"}, Captions(Sub() send.btnSend.PerformClick()))
        Assert.True(IsOpen("SendMessage"))
        Assert.False(IsOpen("MessageSent"))
        Assert.Equal("Still here", send.txtMessage.Text)
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsScreen()
        NewMember("Free")
        Dim send As ValraRio.SendMessage = Fill("", "", "")
        For Each item As KeyValuePair(Of ToolStripMenuItem, String) In New Dictionary(Of ToolStripMenuItem, String) From {
                {send.OptionsToolStripMenuItem, "Options"}, {send.MySendHistoryToolStripMenuItem, "SendHistory"},
                {send.TellAFriendToolStripMenuItem, "TellAFriend"}, {send.AboutToolStripMenuItem, "About"}}
            item.Key.PerformClick()
            ' The form name doubles as the failure message, so a failed assert names the screen
            ' that did not open.
            Assert.True(IsOpen(item.Value), item.Value)
        Next
        ' Exit closes SendMessage itself.
        send.ExitToolStripMenuItem.PerformClick()
        Assert.False(IsOpen("SendMessage"))
    End Sub

    <Fact>
    Public Sub WithNoMemberItOpensLoginInstead()
        ' With no member id, showing SendMessage opens Login instead and does not stay visible.
        Settings.memberID = ""
        Forms.SendMessage.Show()
        Assert.True(IsOpen("Login"))
        Assert.False(IsOpen("SendMessage"))
    End Sub
End Class
