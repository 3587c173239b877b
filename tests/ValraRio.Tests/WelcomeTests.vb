''' <summary>
''' Tests the Welcome form. Every test starts as a first run with no logged-in member. The tests
''' create an account, trip each refusal or follow the link to Login, then check the Members rows,
''' settings and open forms.
''' </summary>
Public Class WelcomeTests
    Inherits FormsTest

    ''' <summary>
    ''' Runs after the base constructor, so these values replace its firstrun False and loggedIn
    ''' True.
    ''' </summary>
    Public Sub New()
        Settings.firstrun = True
        Settings.loggedIn = False
        Settings.memberID = ""
    End Sub

    <Fact>
    Public Sub ANewAccountIsStoredAndLeadsToSendMessageAndLogin()
        ' A random address, so the insert is never refused as a duplicate.
        Dim email As String = "new" & Guid.NewGuid().ToString("N").Substring(0, 8) & "@mail.example"
        Dim welcome As ValraRio.Welcome = Forms.Welcome
        welcome.Show()
        welcome.txtEmail.Text = email
        welcome.txtPassword.Text = "first1"
        Assert.Empty(Captions(Sub() welcome.btnCreateAccount.PerformClick()))

        Dim row As DataRow = Query("SELECT passwrd, PlanType, SecureID, ReportingServer, Active FROM Members WHERE Email=@p0", email).Rows(0)
        ' The stored row has the typed password, Free, an empty reporting server and Active 1; the
        ' next line checks that the generated SecureID was also saved as memberID.
        Assert.Equal({"first1", "Free", "", "1"}, {row("passwrd"), row("PlanType"), row("ReportingServer"), CStr(row("Active"))})
        Assert.Equal({email, "Free", row("SecureID"), ""}, {Settings.email, Settings.planType, Settings.memberID, Settings.reportingServer})
        Assert.False(Settings.firstrun)
        Assert.False(IsOpen("Welcome"))
        Assert.True(IsOpen("AccountCreated"))

        ' useFree is clicked through its protected OnClick; it opens SendMessage with a count of
        ' zero.
        Raise(Forms.AccountCreated.useFree, "OnClick", EventArgs.Empty)
        Assert.True(IsOpen("SendMessage"))
        Assert.Equal("0", Forms.SendMessage.lblSentMessages.Text)
        Assert.False(IsOpen("AccountCreated"))

        Forms.SendMessage.Close()
        Settings.memberID = ""
        Forms.Login.Show()
        ' Only the password is typed; the email box is left as Login fills it, which relies on the
        ' lastLogin that CreateAccount saved.
        Forms.Login.txtPassword.Text = "first1"
        Assert.Empty(Captions(Sub() Forms.Login.btnOK.PerformClick()))
        Assert.Equal(row("SecureID"), Settings.memberID)
    End Sub

    <Fact>
    Public Sub EmptyFieldsWarnAndAnExistingEmailIsRefused()
        Dim existing As String = NewMember("Premium", "keep1")
        Settings.memberID = ""
        Dim welcome As ValraRio.Welcome = Forms.Welcome
        welcome.Show()
        welcome.txtPassword.Text = "other1"
        ' An empty email warns first, even with a password typed.
        Assert.Equal({"Enter Email"}, Captions(Sub() welcome.btnCreateAccount.PerformClick()))
        welcome.txtEmail.Text = existing
        welcome.txtPassword.Text = ""
        Assert.Equal({"Enter Password"}, Captions(Sub() welcome.btnCreateAccount.PerformClick()))
        welcome.txtPassword.Text = "other1"
        ' A taken email is refused; the next lines show that one row remains, with its old
        ' password and plan.
        Assert.Equal({"Account Exists"}, Captions(Sub() welcome.btnCreateAccount.PerformClick()))

        Dim rows As DataTable = Query("SELECT passwrd, PlanType FROM Members WHERE Email=@p0", existing)
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal({"keep1", "Premium"}, {rows.Rows(0)(0), rows.Rows(0)(1)})
        ' memberID stays blank and Welcome stays open.
        Assert.Equal("", Settings.memberID)
        Assert.True(IsOpen("Welcome"))
    End Sub

    <Fact>
    Public Sub TheExistingAccountLinkOpensLogin()
        Forms.Welcome.Show()
        ClickLink(Forms.Welcome.linkLogin)
        Assert.True(IsOpen("Login"))
        Assert.False(IsOpen("Welcome"))
    End Sub
End Class
