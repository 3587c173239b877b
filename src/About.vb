''' <summary>
''' About dialog with an OK button, a website link and an update check. The update check loads a
''' page into the embedded browser, and the DocumentCompleted handler then compares that page's
''' title with the product version. Holding Ctrl while clicking OK also opens About2.
''' </summary>
Public Class About

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
        ' The handler keeps running after Close, so the Ctrl check still runs and can show About2.
        If My.Computer.Keyboard.CtrlKeyDown = True Then
            About2.Show()
        End If
    End Sub

    Private Sub linkWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkWebsite.LinkClicked
        Process.Start("http://www.vendor.example")
    End Sub
    Private Sub linkCheckUpdates_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkCheckUpdates.LinkClicked
        ' The wait cursor is reset only in DocumentCompleted, once the page has loaded.
        Me.Cursor = Cursors.WaitCursor
        browserUpdates.Navigate("http://www.updates.example/version_check/dravovex.htm")
    End Sub
    Private Sub browserUpdates_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles browserUpdates.DocumentCompleted
        Me.Cursor = Cursors.Default
        If browserUpdates.DocumentTitle = Me.ProductVersion Then
            MessageBox.Show("There are no new DravoVex updates at this time.", "No New Updates", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else
            Dim result As DialogResult = MessageBox.Show("An updated verion of DravoVex is available, would you like to download this update now?", "DravoVex Update", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            If result = System.Windows.Forms.DialogResult.Yes Then
                Process.Start("http://www.vendor.example")
            Else
                Exit Sub
            End If
        End If


    End Sub
End Class
