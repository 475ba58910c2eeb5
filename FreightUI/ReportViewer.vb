''' <summary>
''' Refreshes the ReportViewer1 control when the form loads so the report renders.
''' </summary>
Public Class ReportViewer
    Private Sub ReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
