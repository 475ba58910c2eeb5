''' <summary>
''' Expands every node of tvNavigate when the control loads, so the whole tree shows at once.
''' </summary>
Public Class ucNavigationComponent
    Private Sub ucNavigationComponent_Load(sender As Object, e As EventArgs) Handles Me.Load
        tvNavigate.ExpandAll()
    End Sub
End Class
