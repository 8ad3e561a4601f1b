' Closes the form when Cancel is clicked, and builds a Hashtable for a container by handing a new
' empty table to AppendControlCollection.
Partial Public Class RangeSetForm
    Inherits System.Windows.Forms.Form

    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        Me.Close()

    End Sub

    Public Shared Function CreateControlCollection(ByVal Container As Control) As Hashtable

        Dim CCollection As New Hashtable()
        ' Each call creates its own table, so separate calls return distinct Hashtables.
        AppendControlCollection(Container, CCollection)
        Return CCollection

    End Function

End Class
