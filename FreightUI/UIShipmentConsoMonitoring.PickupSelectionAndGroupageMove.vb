' Handles clicks on the pickup-pending, consolidation-lead and groupage list views and a groupage
' move menu item. Selected objects are copied into form members and controls, or moved, and then
' dependent views are refreshed. Each handler awaits an async helper that first yields with a 10
' ms delay and then loops over the list's selected objects. For the move, the menu handler sets
' the shared housestatus field, which MoveLvPendingShipmentObjects then reads for every selected
' package.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports LansaVex

Partial Public Class UIShipmentConsoMonitoring
    Inherits System.Windows.Forms.Form

#Region "Events"

    Private Async Function GetLvPickUpShipmentObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        Try
            ' With several packages selected, each pass overwrites the same members, so the last
            ' selected package wins. With none selected, fillPickup still runs on whatever values
            ' were set before.
            For Each p As package In lvPickUpPending1.SelectedObjects
                Dim u As package = p
                Me.NorrarixID_PickUp = p.norrarix.norrarixid
                Me.OceanMasterID_PickUp = p.norrarix.oceanmaster.oceanmasterid
                Me.NorrarixID_Common = p.norrarix.norrarixid

                Me.BillOfLadingNo_PickUp = p.norrarix.billoflading
                Me.BillOfLadingNo_FHS = p.norrarix.billoflading
                Me.ClientID_PickUp = p.client.clientid
                Me.ClientName_PickUp = p.client.name

                Me.dtpPickupETA.Value = p.norrarix.oceanmaster.eta
                Me.MasterBL = p.norrarix.oceanmaster.billoflading
                Me.MasterBLID = p.norrarix.oceanmaster.oceanmasterid

                Me.chkbxDocsReceived.Checked = True
                Me.dtpDatePickupDocReceived.Value = p.norrarix.oceanmaster.stamp

            Next
            Call fillPickup()

            Return "OK"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Pickup")
            ' The message is returned to the awaiting caller after it has already been shown to
            ' the user.
            Return ex.Message
        End Try
    End Function
    Private Async Function GetLvPickupObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        ' This method has no Try, unlike GetLvPickUpShipmentObjects, so an exception from a
        ' selected object's property reaches whoever awaits it.
        For Each p As trackingconsolidation In lvPickup.SelectedObjects
            Dim uPickup As trackingconsolidation = p
            Me.dtpDatePickupDocReceived.Value = p.DateDocsReceived
            ' Each checkbox is set explicitly to True or False, so state left over from a previous
            ' selection is replaced.
            If p.ClearingByCompany = True Then Me.chkbxPickUpCompanyClearing.Checked = True Else Me.chkbxPickUpCompanyClearing.Checked = False
            Me.dtpDateBooked.Value = p.BookingDate
            If uPickup.ManifestSent = True Then Me.chkbxPickupManifestSent.Checked = True Else Me.chkbxPickupManifestSent.Checked = False
            If uPickup.DocsReceived = True Then Me.chkbxDocsReceived.Checked = True Else Me.chkbxDocsReceived.Checked = False
            If uPickup.Readyforbilling = True Then Me.chkbxPickupChargesPaid.Checked = True Else Me.chkbxPickupChargesPaid.Checked = False
            Me.txtPickUpLocation.Text = uPickup.PickUpLocation
            Me.txtBookingNo.Text = uPickup.BookingReference

        Next

        Return "OK"
    End Function



    Private Async Sub lvDeliveryPending_Click(sender As Object, e As EventArgs) Handles lvPickUpPending1.Click
        Try
            ' Runs before the new selection is read. The empty Catch swallows errors from both
            ' calls. Errors raised inside GetLvPickUpShipmentObjects are already reported by its
            ' own message box.
            Pickupcleaner()
            Dim a = Await GetLvPickUpShipmentObjects()

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' The returned string is discarded, and the handler only waits for completion.
    ''' </summary>
    Private Async Sub lvConsoLead_Click(sender As Object, e As EventArgs) Handles lvConsoLead.Click
        Dim a = Await GetLvConsoLeadPendingObjects()

    End Sub

    Private Async Sub lvGroupage_Click(sender As Object, e As EventArgs) Handles lvGroupage.Click

        Dim a = Await GetLvGroupagePendingObjects()

    End Sub

    Private Async Function MoveLvPendingShipmentObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        Try
            ' One norrarix is built from fixed constructor arguments and reused for every package.
            ' Only norrarixid is replaced before each MoveHouseConso call.
            Dim house As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            For Each p As package In lvGroupage.SelectedObjects
                Dim u As package = p
                house.norrarixid = p.norrarix.norrarixid
                house.MoveHouseConso(housestatus)
            Next

            ' Reloads the groupage shipments once, after all selected packages have been
            ' processed.
            Call loadGroupageShipment()
            Return "OK"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Move")
            Return ex.Message
        End Try
    End Function

    Private Async Sub ToUnstuffingShippinglineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToUnstuffingShippinglineToolStripMenuItem.Click

        If MsgBox("Are you sure you want to move items to " & ToUnstuffingShippinglineToolStripMenuItem.Text & "?", CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), "Move Confirmation") = MsgBoxResult.Yes Then
            ' housestatus must be set before the await, because MoveLvPendingShipmentObjects
            ' passes this field to MoveHouseConso for each package.
            housestatus = "do"
            Dim a = Await MoveLvPendingShipmentObjects()
        Else
            Exit Sub
        End If

    End Sub


#End Region
End Class
