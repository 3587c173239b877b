''' <summary>
''' Loads the signed-in member's secure messages into a grid and swaps two flag columns for status
''' icons. If no member is signed in, it shows the login form instead.
''' </summary>
Public Class SendHistory

    Private Sub SendHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Without a stored member ID, the form opens Login and closes itself, so the fill below
        ' never runs.
        If My.Settings.memberID = "" Then
            Login.Show()
            Close()
            Exit Sub
        End If
        Me.SecureMessagesTableAdapter.Fill(Me.GetSecureMessages.SecureMessages, My.Settings.memberID)
        ' Cells 4 and 6 are text flags. "1" gives a checkmark in cells 5 and 7. Any other value,
        ' such as "0", gives the delete or wait icon.
        For Each row As DataGridViewRow In dataGridViewMessages.Rows
            If row.Cells(4).Value = "1" Then
                row.Cells(5).Value = My.Resources.checkmark
            Else
                row.Cells(5).Value = My.Resources.delete
            End If
            If row.Cells(6).Value = "1" Then
                row.Cells(7).Value = My.Resources.checkmark
            Else
                row.Cells(7).Value = My.Resources.wait
            End If
        Next
        ' Stops the grid from showing its first row as selected after loading.
        dataGridViewMessages.ClearSelection()
    End Sub


End Class
