Public Class UIReleaseDate

    Private Sub dtpReleaseDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpReleaseDate.ValueChanged
        Try
            g_releaseDate = dtpReleaseDate.Value.Date
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            ' ValueChanged never fires if the picker is left untouched, so the shown date is
            ' stored here.
            g_releaseDate = dtpReleaseDate.Value.Date
            Me.Close()
        Catch exx As Exception

        End Try

    End Sub
End Class
