''' <summary>
''' Acts as a launch form that decides which screen opens next and then closes itself. On load it
''' clears the stored member ID unless the saved logged-in flag is set, pings the server and starts
''' the version check. It then opens the welcome, login or send-message form according to the saved
''' settings. A failed ping or any exception shows the same connection error and exits the
''' application. The version check is asynchronous: the result is handled later in
''' VersionChecker_DocumentCompleted, and the menu handlers open other forms, choosing login when no
''' member ID is stored.
''' </summary>
Public Class Start


    Private Sub Start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Keeps memberID in step with loggedIn, so the empty-ID check in the menu handler treats a
        ' logged-out user as signed out.
        If My.Settings.loggedIn = False Then
            My.Settings.memberID = ""
        End If
        Try
            ' Ping can throw instead of returning False when no network is available, so the Catch
            ' repeats the same message and exit.
            If (My.Computer.Network.Ping("www.filetransfer.example")) Then
                Me.CheckForUpdates()
                ' The first-run flag takes priority over the login state, so the welcome form
                ' shows even if loggedIn is True.
                If (My.Settings.firstrun = True) Then
                    Welcome.Show()
                    Me.Close()
                    Me.Opacity = 0
                ElseIf My.Settings.loggedIn = False Then
                    Login.Show()
                    Me.Close()
                Else
                    Me.Opacity = 0
                    SendMessage.Show()
                    Me.Close()
                End If
            Else
                MessageBox.Show("Unable to connect to the DravoVex servers." & vbLf & "Please Ensure you have a network connection.", "Cannot Connect to DravoVex", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Application.Exit()
            End If
        Catch ex As Exception
            MessageBox.Show("Unable to connect to the DravoVex servers." & vbLf & "Please Ensure you have a network connection.", "Cannot Connect to DravoVex", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
        End Try

    End Sub

    Private Sub CheckForUpdates()
        versionChecker.Navigate("http://www.filetransfer.example/version_check/dravovex.htm")
    End Sub

    Private Sub VersionChecker_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles versionChecker.DocumentCompleted
        If versionChecker.DocumentTitle <> Me.ProductVersion Then
            Dim result As DialogResult = MessageBox.Show("An updated verion of DravoVex is available, would you like to download this update now?", "DravoVex Update", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            If result = DialogResult.Yes Then
                Process.Start("https://www.filetransfer.example/update.html")
            End If
        End If
    End Sub

    Private Sub NewMessageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' An empty ID means not signed in, matching the clearing done in Start_Load.
        If My.Settings.memberID <> "" Then
            SendMessage.Show()
        Else
            Login.Show()

        End If

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Options.Show()
    End Sub

    Private Sub MySendHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SendHistory.Show()

    End Sub

End Class
