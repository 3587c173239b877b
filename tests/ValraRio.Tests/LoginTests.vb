Public Class LoginTests
    Inherits FormsTest

    <Fact>
    Public Sub RightPasswordOpensSendMessageAndKeepsTheMember()
        Dim email As String = NewMember("Premium", "pass123")
        Settings.memberID = ""
        Settings.loggedIn = False
        Dim login As ValraRio.Login = Forms.Login
        login.Show()
        login.txtEmail.Text = email
        login.txtPassword.Text = "pass123"
        login.chkStayLoggedIn.Checked = True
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
