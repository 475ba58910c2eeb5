' Fills the delivery detail controls from list selections and handles clicks on the
' pending-delivery list: clear the form, await a loader, then call loadContainers only if the
' loader returned "OK", reporting any exception in a message box.
#Region "Imports"

Imports System.Collections.Concurrent
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports System.Data.SqlClient
Imports LansaVex

#End Region


Partial Public Class UITransportMonitoring
    Inherits System.Windows.Forms.Form

    Private Async Function GetLvDeliveryObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)

        Dim tracking As trackingtransportdelivery
        Dim obj As trackingtransportdelivery
        ' Each selected row overwrites the controls, so the last one's values remain; with nothing
        ' selected the controls are unchanged and "OK" is still returned.
        For Each tracking In lvRelease1.SelectedObjects
            obj = tracking
            dtpATAFPODate.Value = tracking.ATAFPODate
            dtpDocCompleteDate.Value = tracking.DocCompleteDate
            txtFinalDestination.Text = obj.FinalDestination
            txtDeliveryRemarks.Text = obj.Remarks
            obj = Nothing

        Next
        Return "OK"
    End Function

    Private Async Sub lvDeliveryPending_Click(sender As Object, e As EventArgs) Handles lvDeliveryPending.Click
        Try
            Releasecleaner()
            ' Any other result stops here, before loadContainers.
            If Await GetLvDeliveryShipmentObjects() <> "OK" Then
                MsgBox("The selected delivery could not be loaded", vbExclamation)
                Return
            End If
            loadContainers()
        Catch es As Exception
            MsgBox(es.Message, vbExclamation)
        End Try

    End Sub

End Class
