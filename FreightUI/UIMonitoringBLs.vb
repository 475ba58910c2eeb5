' Fills the pending-delivery list view with the outside-booked containers returned by a package
' query, and shows any error in a message box.
Imports LansaVex
Public Class UIMonitoringBLs
    Private NorrarixID As Integer = 0
    Private Sub UIMonitoringBLs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub loadPendingShipment()
        Try
            ' This package, built from empty and zero values, is used only to call
            ' selectOutsideBookedContainers.
            Dim mypackage As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            Dim myarray As ArrayList = mypackage.selectOutsideBookedContainers
            Me.lvDeliveryPending.SetObjects(myarray)
        Catch ex As Exception
            ' If the query throws, SetObjects is skipped and the list view keeps its previous
            ' contents.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
