Public Class StartTests
    Inherits FormsTest

    <Fact>
    Public Sub FirstRunOpensWelcome()
        Settings.firstrun = True
        Forms.Start.Show()
        Assert.True(IsOpen("Welcome"))
        Assert.False(IsOpen("Start"))
    End Sub

    <Fact>
    Public Sub NotLoggedInOpensLoginAndClearsTheMemberID()
        NewMember("Free")
        Settings.loggedIn = False
        Forms.Start.Show()
        Assert.True(IsOpen("Login"))
        Assert.Equal("", Settings.memberID)
    End Sub

    <Fact>
    Public Sub LoggedInOpensSendMessage()
        Dim email As String = NewMember("Free")
        Forms.Start.Show()
        Assert.True(IsOpen("SendMessage"))
        Assert.False(IsOpen("Login"))
        Assert.Equal(email, Settings.email)
    End Sub

    <Fact>
    Public Sub AboutOkClosesAboutAndEscapeClosesAbout2()
        Forms.About.Show()
        Forms.About.btnOK.PerformClick()
        Assert.False(IsOpen("About"))
        Forms.About2.Show()
        Assert.True(IsOpen("About2"))
        Raise(Forms.About2, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.False(IsOpen("About2"))
    End Sub
End Class
