''' <summary>
''' Form whose only shown behavior is closing itself when CloseBtn is clicked.
''' </summary>
Public Class Form3

    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub
End Class
