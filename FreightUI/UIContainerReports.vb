''' <summary>
''' On load, refreshes ReportViewer1 so its report renders when first shown.
''' </summary>
Public Class UIContainerReports

    Private Sub UIContainerReports_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
