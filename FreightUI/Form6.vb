''' <summary>
''' Form class that attaches a handler to its own Load event through Handles MyBase.Load.
''' </summary>
Public Class Form6
    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
