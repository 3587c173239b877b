''' <summary>
''' Tests where the Start form sends the user, based on the firstrun and loggedIn settings, and the
''' close actions of the two About forms. ProgramTests runs the whole program on a timer through
''' send, send another and exit.
''' </summary>
Public Class StartTests
    Inherits FormsTest

    <Fact>
    Public Sub FirstRunOpensWelcome()
        ' firstrun True wins over the logged-in state set by the base constructor: Start opens
        ' Welcome and closes itself.
        Settings.firstrun = True
        Forms.Start.Show()
        Assert.True(IsOpen("Welcome"))
        Assert.False(IsOpen("Start"))
    End Sub

    <Fact>
    Public Sub NotLoggedInOpensLoginAndClearsTheMemberID()
        NewMember("Free")
        ' With a member but loggedIn False, Start opens Login and blanks memberID.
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
        ' Start leaves the stored email as NewMember set it.
        Assert.Equal(email, Settings.email)
    End Sub

    <Fact>
    Public Sub AboutOkClosesAboutAndEscapeClosesAbout2()
        Forms.About.Show()
        Forms.About.btnOK.PerformClick()
        Assert.False(IsOpen("About"))
        Forms.About2.Show()
        Assert.True(IsOpen("About2"))
        ' About2 is closed through its protected OnKeyDown with Escape, as a key press would do.
        Raise(Forms.About2, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.False(IsOpen("About2"))
    End Sub
End Class

Public Class ProgramTests
    Inherits FormsTest

    ''' <summary>
    ''' Runs the program as its start does: Start closes itself, and the program goes on until
    ''' its last form closes, also when "Send Another" swaps MessageSent for SendMessage.
    ''' </summary>
    <Fact>
    Public Sub TheProgramLastsUntilItsLastFormCloses()
        NewMember("Premium")
        Dim seen As New List(Of String)
        ' Joins the names of the visible open forms with commas, so "SendMessage" means that form
        ' alone is showing.
        Dim visible As Func(Of String) = Function() String.Join(",", Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Select(Function(f) f.Name))
        ' Runs one step per tick: record the forms, send, press Send Another, record again, then
        ' exit.
        Dim steps As New Queue(Of Action)({
            Sub() seen.Add(visible()),
            Sub()
                Forms.SendMessage.txtToEmail.Text = "to.program@mail.example"
                Forms.SendMessage.txtMessage.Text = "Through the program"
                Forms.SendMessage.btnSend.PerformClick()
            End Sub,
            Sub() Forms.MessageSent.btnSendAnother.PerformClick(),
            Sub() seen.Add(visible()),
            Sub() Forms.SendMessage.ExitToolStripMenuItem.PerformClick()})
        Dim idleTicks As Integer = 0
        Dim driver As New Timer With {.Interval = 400}
        AddHandler driver.Tick, Sub()
                                    If steps.Count > 0 Then
                                        steps.Dequeue()()
                                    Else
                                        idleTicks += 1
                                        ' After the steps run out, ten idle ticks of 400 ms (about
                                        ' 4 s) end the message loop, so a program that never exits
                                        ' still lets the test finish.
                                        If idleTicks = 10 Then Application.ExitThread()
                                    End If
                                End Sub
        driver.Start()
        ' Blocks until the program's last form closes or ExitThread is called.
        ValraRio.My.MyProject.Application.Run(New String() {})
        driver.Stop()

        ' SendMessage is the only visible form both at the start and after Send Another.
        Assert.Equal({"SendMessage", "SendMessage"}, seen)
        ' A count below 10 shows the program ended on its own after Exit, not through the timer's
        ' ExitThread.
        Assert.InRange(idleTicks, 0, 9)
    End Sub
End Class
