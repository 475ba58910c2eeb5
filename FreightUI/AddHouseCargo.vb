''' <summary>
''' Form whose StiButton9 click opens the AddItems dialog modally; its other two click handlers take
''' no action.
''' </summary>
Public Class AddHouseCargo

    Private Sub StiButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StiButton9.Click
        ' Uses the VB default AddItems form instance, so this handler waits until that dialog
        ' closes.
        AddItems.ShowDialog()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

    End Sub

    Private Sub StiButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StiButton6.Click

    End Sub
End Class
