''' <summary>
''' Tests the Options, SendHistory and TellAFriend forms against the database and the mail log. Each
''' test makes a fresh member current with NewMember, opens a form and drives its controls. It then
''' checks labels, grid cells, message-box captions, stored rows and sent mail.
''' </summary>
Public Class OptionsTests
    Inherits FormsTest

    <Theory>
    <InlineData("Free", True)>
    <InlineData("Premium", False)>
    Public Sub ShowsTheAccountWithUpgradeOnlyForFree(ByVal plan As String, ByVal upgrade As Boolean)
        Dim email As String = NewMember(plan)
        ' Every test starts with loggedIn True, so setting it False here makes the last assert
        ' check the box against a False setting.
        Settings.loggedIn = False
        Forms.Options.Show()
        Pump()
        Assert.Equal(email, Forms.Options.lblAccountEmail.Text)
        Assert.Equal(plan, Forms.Options.lblAccountType.Text)
        ' The two data rows show that the Upgrade label is visible for Free and hidden for
        ' Premium.
        Assert.Equal(upgrade, Forms.Options.lblUpgrade.Visible)
        Assert.False(Forms.Options.chkStayLoggedIn.Checked)
    End Sub

    <Fact>
    Public Sub ChangePasswordNeedsTheCurrentOneAndAMatchingConfirmation()
        Dim email As String = NewMember("Free", "old1")
        Dim options As ValraRio.Options = Forms.Options
        options.Show()
        ' Change password is pressed before the three password boxes are filled.
        options.btnChangePassword.PerformClick()
        options.txtCurrentPassword.Text = "wrong"
        options.txtNewPassword.Text = "new1"
        options.txtConfirmPassword.Text = "new1"
        ' A wrong current password is refused even though the new password and its confirmation
        ' match.
        Assert.Equal({"Incorrect Password"}, Captions(Sub() options.btnOK.PerformClick()))
        options.txtCurrentPassword.Text = "old1"
        options.txtConfirmPassword.Text = "new2"
        ' With the right current password, a confirmation that differs from the new one is
        ' refused. After both refusals the stored password is still "old1".
        Assert.Equal({"Confirmation Password Doesn't Match"}, Captions(Sub() options.btnOK.PerformClick()))
        Assert.Equal("old1", Query("SELECT passwrd FROM Members WHERE Email=@p0", email).Rows(0)(0))

        ' A 51-character new password is expected to give the update-error caption and leave the
        ' stored password unchanged.
        options.txtNewPassword.Text = New String("n"c, 51)
        options.txtConfirmPassword.Text = options.txtNewPassword.Text
        Assert.Equal({"Error Updating Password"}, Captions(Sub() options.btnOK.PerformClick()))
        Assert.Equal("old1", Query("SELECT passwrd FROM Members WHERE Email=@p0", email).Rows(0)(0))

        options.txtNewPassword.Text = "new1"
        options.txtConfirmPassword.Text = "new1"
        ' A valid change shows two boxes in this order and then closes Options.
        Assert.Equal({"Password Updated", "Options Saved"}, Captions(Sub() options.btnOK.PerformClick()))
        Assert.Equal("new1", Query("SELECT passwrd FROM Members WHERE Email=@p0", email).Rows(0)(0))
        Assert.False(IsOpen("Options"))
    End Sub

    <Fact>
    Public Sub LogoutClearsTheMemberAndOpensLogin()
        NewMember("Free")
        Forms.SendMessage.Show()
        Forms.Options.Show()
        ' Logout is pressed while SendMessage is also open; it blanks the member id, closes both
        ' forms and opens Login.
        Forms.Options.btnLogout.PerformClick()
        Assert.Equal("", Settings.memberID)
        Assert.True(IsOpen("Login"))
        Assert.False(IsOpen("SendMessage"))
        Assert.False(IsOpen("Options"))
    End Sub
End Class

Public Class SendHistoryTests
    Inherits FormsTest

    <Fact>
    Public Sub ListsOnlyTheMembersMessagesNewestFirstWithTheirIcons()
        NewMember("Premium")
        Dim member As String = Settings.memberID
        Const insert As String = "INSERT INTO SecureMessages (SecureMessageID, SecureID, ToEmail, Subject, DateSent, Active, Received) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)"
        ' Three rows, all dated today. h1 belongs to this member and is active but not received.
        ' h2 belongs to another member. h3 belongs to this member and is inactive but received.
        Query(insert, "h1", member, "a@mail.example", "older", Today, 1, 0)
        Query(insert, "h2", "someone-else", "b@mail.example", "not mine", Today, 1, 1)
        Query(insert, "h3", member, "c@mail.example", "newer", Today, 0, 1)
        Forms.SendHistory.Show()
        Pump()

        Dim rows As DataGridViewRowCollection = Forms.SendHistory.dataGridViewMessages.Rows
        ' Column 2 holds the subject. Only the member's two rows are listed, h3 before h1, and the
        ' other member's row is absent.
        Assert.Equal({"newer", "older"}, rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)))
        Dim icon As Func(Of DataGridViewRow, Integer, Size) = Function(r, i) CType(r.Cells(i).Value, Image).Size
        ' Icons are compared by image size. Row 0 (h3: inactive, received) has delete in column 5
        ' and checkmark in column 7. Row 1 (h1: active, not received) has checkmark in 5 and wait
        ' in 7. So column 5 follows Active and column 7 follows Received.
        Assert.Equal(ValraRio.My.Resources.delete.Size, icon(rows(0), 5))
        Assert.Equal(ValraRio.My.Resources.checkmark.Size, icon(rows(0), 7))
        Assert.Equal(ValraRio.My.Resources.checkmark.Size, icon(rows(1), 5))
        Assert.Equal(ValraRio.My.Resources.wait.Size, icon(rows(1), 7))
    End Sub
End Class

Public Class TellAFriendTests
    Inherits FormsTest

    <Theory>
    <InlineData("friend.one@mail.example")>
    <InlineData(" 7+f@mail.example ")>
    Public Sub MailsAValidAddressFromTheMember(ByVal address As String)
        Dim email As String = NewMember("Free")
        Dim tell As ValraRio.TellAFriend = Forms.TellAFriend
        tell.Show()
        ' The message box opens prefilled, beginning with the member's email.
        Assert.StartsWith(email, tell.txtMessage.Text)
        tell.txtFriendsEmail.Text = address
        Dim start As Long = MailLength()
        Assert.Equal({"Message Sent"}, Captions(Sub() tell.btnSend.PerformClick()))
        Dim mail As String = MailSince(start)
        Assert.Contains("From: " & email, mail)
        ' The sender is the current member's email, taken from the settings NewMember set.
        Assert.Contains("To: " & address.Trim, mail)
        Assert.False(IsOpen("TellAFriend"))
    End Sub

    <Fact>
    Public Sub EmptyFieldsWarnAndAMalformedAddressSendsNothing()
        NewMember("Free")
        Dim tell As ValraRio.TellAFriend = Forms.TellAFriend
        tell.Show()
        Dim start As Long = MailLength()
        ' With the prefilled message but no friend address, exactly one warning shows; with an
        ' address but an empty message, exactly one warning shows again.
        Assert.Single(Captions(Sub() tell.btnSend.PerformClick()))
        tell.txtFriendsEmail.Text = "friend.two@mail.example"
        tell.txtMessage.Text = ""
        Assert.Single(Captions(Sub() tell.btnSend.PerformClick()))
        tell.txtMessage.Text = "Try it"
        tell.txtFriendsEmail.Text = "friend.two@@mail"
        ' A malformed address shows no message box, yet nothing is mailed and the form stays open.
        Assert.Empty(Captions(Sub() tell.btnSend.PerformClick()))
        Assert.Equal("", MailSince(start))
        Assert.True(IsOpen("TellAFriend"))
    End Sub
End Class
