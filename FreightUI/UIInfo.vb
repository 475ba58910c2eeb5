''' <summary>
''' Shown by the licence check when the trial period is over. Activate opens the activation screen,
''' which takes a key from the vendor; the check runs again at the next start.
''' </summary>
Public Class UIInfo

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        Dim act As New activate
        act.ShowDialog()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

End Class
