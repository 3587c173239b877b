''' <summary>
''' Closes itself when Escape reaches the form's KeyDown handler.
''' </summary>
Public Class About2

    Private Sub About2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub
End Class
