''' <summary>
''' Clicking useFree opens SendMessage and then closes this form.
''' </summary>
Public Class AccountCreated

    Private Sub useFree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles useFree.Click
        SendMessage.Show()
        Me.Close()
    End Sub
End Class
