Public Class UIReleaseDate

    ''' <summary>
    ''' The designer sets the caption after ControlBox = False; Mono had sized the window for no caption and keeps that
    ''' size, so the caption covered the bottom strip. The client size is set again once the caption exists.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        If Not IsHandleCreated Then Me.ClientSize = Me.ClientSize
    End Sub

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
