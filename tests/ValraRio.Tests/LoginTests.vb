''' <summary>
''' Checks the Login and ForgotPassword forms end to end. Each test adds a fresh member with
''' NewMember, blanks the stored member id, types into the form and clicks its buttons. It then
''' reads back the settings, which forms are open, the Members table and the mail log.
''' </summary>
Public Class LoginTests
    Inherits FormsTest

    <Fact>
    Public Sub RightPasswordOpensSendMessageAndKeepsTheMember()
        Dim email As String = NewMember("Premium", "pass123")
        ' Blanking memberID and loggedIn makes the later asserts prove that the login itself
        ' restored them.
        Settings.memberID = ""
        Settings.loggedIn = False
        Dim login As ValraRio.Login = Forms.Login
        login.Show()
        login.txtEmail.Text = email
        login.txtPassword.Text = "pass123"
        login.chkStayLoggedIn.Checked = True
        ' An empty caption list means a correct login raises no message box at all.
        Assert.Empty(Captions(Sub() login.btnOK.PerformClick()))

        Assert.True(IsOpen("SendMessage"))
        Assert.False(IsOpen("Login"))
        Assert.Equal(email, Settings.email)
        Assert.Equal("Premium", Settings.planType)
        Assert.Equal(email.Substring(1, 12), Settings.memberID)
        Assert.Equal("report1", Settings.reportingServer)
        Assert.True(Settings.loggedIn)
    End Sub
End Class

Public Class LoginMistakesTests
    Inherits FormsTest

    ''' <summary>
    ''' In the data rows, the email "member" is swapped for the new member's address. An unknown
    ''' email is expected to show the connection-error caption, not the wrong-password one.
    ''' </summary>
    <Theory>
    <InlineData("", "secret1", "Enter Email")>
    <InlineData("member", "", "Enter Password")>
    <InlineData("member", "wrong", "Incorrect Username/Password")>
    <InlineData("nobody@mail.example", "secret1", "Cannot Connect to DravoVex")>
    Public Sub EachMistakeShowsItsMessageAndKeepsLoginOpen(ByVal email As String, ByVal password As String, ByVal caption As String)
        Dim member As String = NewMember("Free", "secret1")
        Settings.memberID = ""
        Dim login As ValraRio.Login = Forms.Login
        login.Show()
        login.txtEmail.Text = If(email = "member", member, email)
        login.txtPassword.Text = password
        Assert.Equal({caption}, Captions(Sub() login.btnOK.PerformClick()))
        Assert.True(IsOpen("Login"))
        Assert.False(IsOpen("SendMessage"))
        ' A failed attempt never fills in the member id.
        Assert.Equal("", Settings.memberID)
    End Sub

    <Fact>
    Public Sub ForgotPasswordStoresAndMailsANewPassword()
        Dim email As String = NewMember("Free", "secret1")
        Forms.Login.Show()
        ClickLink(Forms.Login.linkForgotPassword)
        Dim forgot As ValraRio.ForgotPassword = Forms.ForgotPassword
        Assert.True(IsOpen("ForgotPassword"))
        ' With the address box empty, the click warns and does nothing else.
        Assert.Equal({"Enter Email Address"}, Captions(Sub() forgot.btnSendPassword.PerformClick()))

        ' Taking the log length before the clicks lets MailSince return only the mail they
        ' produced.
        Dim start As Long = MailLength()
        forgot.txtEmailAddress.Text = "nobody@mail.example"
        Assert.Equal({"Invalid Email"}, Captions(Sub() forgot.btnSendPassword.PerformClick()))
        Assert.Equal("", MailSince(start))

        forgot.txtEmailAddress.Text = email
        Assert.Equal({"Password Sent"}, Captions(Sub() forgot.btnSendPassword.PerformClick()))
        Dim stored As String = Query("SELECT passwrd FROM Members WHERE Email=@p0", email).Rows(0)(0)
        ' The stored password is replaced by one matching this pattern, so the old "secret1" is
        ' gone.
        Assert.Matches("^[a-z0-9]{5}3743$", stored)
        Dim mail As String = MailSince(start)
        Assert.Contains("To: " & email, mail)
        ' The mail carries exactly the stored password, written inside b'...'.
        Assert.Contains("b'" & stored & "'", mail)
        Assert.False(IsOpen("ForgotPassword"))
    End Sub
End Class
