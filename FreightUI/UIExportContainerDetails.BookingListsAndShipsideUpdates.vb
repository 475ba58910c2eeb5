' Handles booking lookup and shipside updates on the export container form. It fills a booking
' result list and loads a single match into the editing fields. It keeps the combo boxes and the
' ids behind them (shipLineID, vesselID, clID, destinationID, shipYardID) in step with what the
' user selects. It sends containers to a ship yard and writes shipside tracking records for chosen
' rows. The booking editor's mode is held in the captions of btnAddShiplineBooking and
' btnExitShiplineBooking, and fillMainList and btnBookingExit_Click switch between them. Many
' handlers swallow exceptions, so a failed step leaves the earlier state in place instead of
' stopping the form.
Imports System.Runtime.InteropServices
Imports LansaVex


Partial Public Class UIExportContainerDetails
   Inherits Form
#Region "Booking Procedures"

   ''' <summary>
   ''' Fills the booking list from _ar, one row per booking. The subitem order below is fixed: the
   ''' single-result block further down reads the fields back by index (1 number, 3 client, 10
   ''' booking id, 14 destination, 19 ETD). Inserting or removing a subitem shifts every index
   ''' after it. If a booking throws, for example because of a missing related object, that
   ''' booking is skipped and the fill goes on with the rest.
   ''' </summary>
   Private Sub fillMainList()
       Try
           Dim cnt As Integer = 0
           For Each myBK As booking In _ar
               Try
               Dim lvi As New ListViewItem(CStr(myBK.bookingDate))
               lvi.SubItems.Add(myBK.BookingNumber)
               lvi.SubItems.Add(myBK.ShippingLine.name)
               lvi.SubItems.Add(myBK.client.name)
               lvi.SubItems.Add(myBK.BookingStatus)
               lvi.SubItems.Add(myBK.Vessel.name)
               lvi.SubItems.Add(CStr(myBK.ShippingLine.shippinglineid))
               lvi.SubItems.Add(CStr(myBK.Vessel.vesselid))
               lvi.SubItems.Add(myBK.Mainclient.name)
               lvi.SubItems.Add(myBK.BookingDetails)
               lvi.SubItems.Add(CStr(myBK.bookingid))
               lvi.SubItems.Add(myBK.client.clientnumber)
               lvi.SubItems.Add(myBK.Mainclient.clientnumber)
               lvi.SubItems.Add(CStr(myBK.Destination.portid))
               lvi.SubItems.Add(myBK.Destination.name)
               lvi.SubItems.Add(myBK.BookingCode)
               lvi.SubItems.Add(CStr(myBK.BookingCutOffDate))
               lvi.SubItems.Add(CStr(myBK.GateCloseDate))
               lvi.SubItems.Add(CStr(myBK.GateOpenDate))
               lvi.SubItems.Add(CStr(myBK.ETD))

               lvi.Tag = myBK
               lvBookingResults.Items.Add(lvi)
               cnt = cnt + 1
               Catch rowEx As Exception
               End Try
           Next

           If lvBookingResults.Items.Count = 1 Then
               With lvBookingResults.Items(0)
                   ' The row text came from CStr(bookingDate), and CDate parses it back. The round
                   ' trip depends on both conversions using the same culture format.
                   dtpDateBooked.Value = CDate(.Text)
                   txtBookingNo.Text = .SubItems(1).Text
                   cboShippingline.Text = .SubItems(2).Text
                   ' This shows the client as name plus client number, for example "Name [ 123 ]"
                   ' from subitems 3 and 11.
                   cboClient.Text = .SubItems(3).Text + " [ " + .SubItems(11).Text + " ]"
                   cboStatus.Text = .SubItems(4).Text
                   cboVessel.Text = .SubItems(5).Text
                   txtDetails.Text = .SubItems(9).Text
                   BookID = .SubItems(10).Text
                   cboDestination.Text = .SubItems(14).Text
                   lblCompanyCodeBooking.Text = .SubItems(15).Text
                   ' If any CDate here throws, the outer Catch swallows it. The fields already
                   ' assigned keep their new values, and the mode switch below is skipped.
                   dtpBookingCutOff.Value = CDate(.SubItems(16).Text)
                   dtpGateClose.Value = CDate(.SubItems(17).Text)
                   dtpGateOpen.Value = CDate(.SubItems(18).Text)
                   dtpETD.Value = CDate(.SubItems(19).Text)
               End With
               ' Exactly one result puts the editor into view mode: the panel is locked, delete is
               ' enabled, and the buttons read Edit and Cancel. btnBookingExit_Click checks these
               ' captions to decide what Cancel does.
               btnDeleteBooking.Enabled = True
               pnlBookingmain.Enabled = False
               btnAddShiplineBooking.Text = "&Edit"
               btnExitShiplineBooking.Text = "&Cancel"
           End If
       Catch ex As Exception
       End Try
   End Sub

   ''' <summary>
   ''' Resets the booking editor to its empty state and then repopulates every lookup combo, so a
   ''' cancelled edit starts from fresh lists.
   ''' </summary>
   Private Sub BookingCleaner()
       txtBookingNo.Text = ""
       lblCompanyCode.Text = "."
       lblCompanyCodeBooking.Text = "."
       ' shipLineID is cleared before the combos reload. If reloading fires cboShippingline's
       ' selection handler, that handler sets it again and reloads the vessels.
       shipLineID = 0
       BookingLoadcombos()
   End Sub

   Private Sub BookingLoadcombos()
       loadShippingLine()
       cb.loadclientNames(cboMainClient)
       cb.loadclientNames(cboClient)
       cb.loadports(cboDestination)
   End Sub

   ''' <summary>
   ''' worker acts as a one-shot timer: it stops on its first tick. The shipside update loops
   ''' restart it after each row they process.
   ''' </summary>
   Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
       worker.Stop()
   End Sub
#End Region


#Region "ShipLine Bookings"
   Private Sub btnBookingExit_Click(sender As Object, e As EventArgs) Handles btnExitShiplineBooking.Click
       ' The exit button's caption is the mode flag. "E&xit" means no edit is in progress, so the
       ' form closes. Any other caption, such as "&Cancel", resets the editor. The comparison
       ' includes the mnemonic ampersand, so the captions set elsewhere must match exactly.
       Select Case btnExitShiplineBooking.Text = "E&xit"
           Case True
               Me.Close()
           Case False
               BookingCleaner()
               pnlBookingmain.Enabled = False
               btnAddShiplineBooking.Text = "&Add"
               btnExitShiplineBooking.Text = "E&xit"
               lvBookingResults.Enabled = True
               btnDeleteBooking.Enabled = False

       End Select
   End Sub

   Private Sub lnkInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkInfo.LinkClicked
       showForm(New UIResourceCenter(0, NorrarixID))
   End Sub

   Private Sub showForm(ByRef formname As Form)
       ' Layout is suspended while the child form is attached to MainForm1. ResumeLayout sits in
       ' Finally so layout resumes even if Show throws.
       Me.SuspendLayout()
       Try

           If (MainForm1.MdiChildren.Equals(formname)) Then
               formname.MdiParent = MainForm1
               formname.Show()
           Else
               formname.MdiParent = MainForm1
               formname.Show()
           End If


       Catch Ex As Exception
           If TypeOf Ex Is NullReferenceException Then
               formname.MdiParent = MainForm1
               formname.Show()
           End If

       Finally
           Me.ResumeLayout()

       End Try

   End Sub

   ''' <summary>
   ''' This handles both SelectionChangeCommitted and SelectedIndexChanged, so a single user pick
   ''' can reload the vessels twice. If SelectedItem is Nothing or not a shippingline, the cast or
   ''' member access throws, the Catch swallows it, and shipLineID keeps its previous value.
   ''' </summary>
   Private Sub cboShippingline_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShippingline.SelectionChangeCommitted, cboShippingline.SelectedIndexChanged
       Try
           shipLineID = CType(cboShippingline.SelectedItem, shippingline).shippinglineid
           loadvessel()

       Catch ex As Exception

       End Try
   End Sub
   ''' <summary>
   ''' The vessel list is filtered by the current shipLineID, so it must be set before this runs.
   ''' </summary>
   Private Sub loadvessel()
       Dim combos As New loadsticombos
       combos.loadvessels(cboVessel, shipLineID)
   End Sub

   Private Sub btnNewShippingLine_Click(sender As Object, e As EventArgs) Handles btnNewShippingLine.Click
       ' ShowDialog blocks until the add dialog closes. Reloading afterwards makes any newly added
       ' shipping line appear in the combo. The vessel, client and port handlers below follow the
       ' same pattern.
       AddShippingLine.ShowDialog()
       loadShippingLine()
   End Sub
   Private Sub loadShippingLine()
       Try
           ' JType picks the carrier source: "AIR WAYBILL" loads airlines, "WAYBILL" loads truck
           ' companies, and any other value loads shipping lines for myuserid. The comparison is
           ' against exact strings.
           If JType = "AIR WAYBILL" Then
               cb.LoadAirlines(cboShippingline, myuserid)
           ElseIf JType = "WAYBILL" Then
               cb.LoadTruckCompanies(cboShippingline, myuserid)
           Else
               cb.myshippinglines(cboShippingline, myuserid)
           End If
       Catch ex As Exception

       End Try

   End Sub

   Private Sub btnNewVessel_Click(sender As Object, e As EventArgs) Handles btnNewVessel.Click
       AddVessel.ShowDialog()
       cb.loadvessels(cboVessel, shipLineID)
   End Sub

   Private Sub btnNewCustomer_Click(sender As Object, e As EventArgs) Handles btnNewCustomer.Click
       AddClients.ShowDialog()
       cb.loadclientNames(cboClient)
   End Sub

   Private Sub btnDestination_Click(sender As Object, e As EventArgs) Handles btnDestination.Click
       AddPort.ShowDialog()
       cb.loadports(cboDestination)
   End Sub

   Private Sub cboDestination_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDestination.SelectedIndexChanged
       Try
           ' A selection that is not a port leaves destinationID unchanged, because the failed
           ' cast is swallowed. The vessel and client handlers below work the same way for
           ' vesselID and clID.
           destinationID = CType(cboDestination.SelectedItem, port).portid

       Catch ex As Exception

       End Try
   End Sub

   Private Sub cboVessel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVessel.SelectedIndexChanged
       Try
           vesselID = CType(cboVessel.SelectedItem, vessel).vesselid
       Catch ex As Exception

       End Try
   End Sub

   Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
       Try
           clID = CType(cboClient.SelectedItem, client).clientid
       Catch ex As Exception

       End Try
   End Sub

   Private Sub cboTerminalContainerStatus_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboTerminalContainerStatus.SelectionChangeCommitted
       ' The terminal update button is enabled only by a committed user choice, not by
       ' programmatic index changes.
       btnTerminalUpdate.Enabled = True
   End Sub
   Private Sub cboPayments_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboPayments.SelectionChangeCommitted

   End Sub

   Private Sub lnkShipmentContDetails_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkShipmentContDetails.LinkClicked
       ' This passes 0 as the last argument, whereas btnContainers_Click passes LogID for the same
       ' form.
       Dim ContainerList As New UITransportContainers(MasterBLID, OceanMasterBL, ClientID, 0)
       ContainerList.ShowDialog()
   End Sub

#End Region

   Private Sub loadYards()
       ' Populates cboTerminal with ship yards. Choosing one there sets shipYardID, which the
       ' evacuation routines send.
       Dim xLoad As New loadsticombos
       xLoad.loadShipYards(cboTerminal)
   End Sub

   ''' <summary>
   ''' Works on the checked rows. The single shipmentcontainer is reused, and every field it sends
   ''' is reassigned on each pass before EvacuateToShipYard runs. An exception on one container
   ''' is reported, and the rest are still evacuated.
   ''' </summary>
   Private Sub EvacuateToShipSide()
       Try
           Dim shpContainer As New shipmentcontainer

           For Each tc As package In lvTerminal.CheckedObjects
               Try
               ' The yard container carries zero ids and only the target yard, built from
               ' shipYardID. If no terminal has been committed, the value from earlier use of the
               ' form is sent.
               shpContainer.YardContainer = New yardContainer(0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New yard(shipYardID))
               ' The log book keeps the container's existing LogID and attaches the consignee as
               ' the client. The empty strings and Nothing arguments leave the other fields unset.
               shpContainer.LogBook = New LogBook(tc.norrarix.oceanmaster.ShipmentContainer.LogBook.LogID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", New client(tc.norrarix.consignee.clientid))
               shpContainer.shipmentcontainerid = tc.norrarix.oceanmaster.ShipmentContainer.shipmentcontainerid
               shpContainer.Booking = New booking(tc.norrarix.oceanmaster.ShipmentContainer.Booking.bookingid)
               ' Only the date part of the evacuation picker is passed, together with the ocean
               ' master's ETA.
               shpContainer.EvacuateToShipYard(dtpEvacDate.Value.Date, tc.norrarix.oceanmaster.eta)
               Catch rowEx As Exception
                   MsgBox(rowEx.Message)
               End Try
           Next

       Catch ex As Exception

       End Try

   End Sub

   ''' <summary>
   ''' This is identical to EvacuateToShipSide except that it iterates the highlighted rows
   ''' (SelectedObjects) instead of the checked ones.
   ''' </summary>
   Private Sub EvacuateToShipSideMultiSelect()
       Try
           Dim shpContainer As New shipmentcontainer

           For Each tc As package In lvTerminal.SelectedObjects
               Try
               shpContainer.YardContainer = New yardContainer(0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New yard(shipYardID))
               shpContainer.LogBook = New LogBook(tc.norrarix.oceanmaster.ShipmentContainer.LogBook.LogID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", New client(tc.norrarix.consignee.clientid))
               shpContainer.shipmentcontainerid = tc.norrarix.oceanmaster.ShipmentContainer.shipmentcontainerid
               shpContainer.Booking = New booking(tc.norrarix.oceanmaster.ShipmentContainer.Booking.bookingid)
               shpContainer.EvacuateToShipYard(dtpEvacDate.Value.Date, tc.norrarix.oceanmaster.eta)
               Catch rowEx As Exception
                   MsgBox(rowEx.Message)
               End Try
           Next

       Catch ex As Exception

       End Try

   End Sub

   Private Sub cboTerminal_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTerminal.SelectionChangeCommitted
       Try
           ' shipYardID changes only on a committed user selection. Loading the yards alone does
           ' not set it.
           shipYardID = CType(cboTerminal.SelectedItem, yard).yardid
       Catch ex As Exception

       End Try
   End Sub

   Private Sub btnShpsideUpdate_Click(sender As Object, e As EventArgs) Handles btnShpsideUpdate.Click
       ' oldStatus holds the status last shown. Saving an unchanged status needs explicit
       ' confirmation, and answering No returns focus to the status box without saving.
       If oldStatus = cboShipSideStatus.Text Then
           If MsgBox("Status has not changed. Do you still want to up date?", vbQuestion + vbYesNo, "Status") = vbNo Then
               cboShipSideStatus.Focus()
               Exit Sub
           End If

       End If
       Try
           ' Checked rows are always processed. Highlighted rows are processed only when two or
           ' more are selected, so a single highlighted row is saved only if it is also checked.
           If lvShipside.CheckedItems.Count > 0 Then
               RelUpdateCheckedShipYardInfo()
           End If
           If lvShipside.SelectedItems.Count > 1 Then
               RelUpdateSelectedShipYardInfo()
           End If
           ' The shipside list reloads after either path, whatever the save results were.
           loadShipsideShipment()
       Catch ex As Exception
       End Try
   End Sub

   Private Sub RelUpdateCheckedShipYardInfo()
       Try
           ' Both conditions must hold to exit early. With no checked rows the loop simply does
           ' nothing, so a zero NorrarixID does not by itself block saving.
           If NorrarixID = 0 And lvShipside.CheckedItems.Count = 0 Then Exit Sub

           For Each tc As package In lvShipside.CheckedObjects
               Try
               ' The status check runs inside the loop. An empty status exits the whole method on
               ' the first row, and no rows are saved.
               If cboShipSideStatus.Text = "" Then
                   MsgBox("Put in the Status")
                   Exit Sub
               End If
               ' A new tracking record is built for each row. Only the norrarix and shipment
               ' container ids come from the row; every other field is copied from the shared form
               ' controls.
               Dim tce As New trackingcontainerexport
               Dim oh As New norrarix(tc.norrarix.norrarixid)
               With tce
                   .DateUpdated = Now.Date
                   .mynorrarix = oh
                   .containerStatus = cboShipSideStatus.Text
                   .ContainerRemarks = txtShipSideRemarks.Text
                   .AddContainerExportTrackingStatus()
                   .User = New User(myuserid)
                   .ShipmentContainer = New shipmentcontainer(tc.norrarix.oceanmaster.ShipmentContainer.shipmentcontainerid)
                   ' Each flag mirrors its checkbox, so an unchecked box writes False rather than
                   ' leaving the stored value alone.
                   If chkbxLoaded.Checked Then
                       .ShipLoaded = True
                   Else
                       .ShipLoaded = False
                   End If
                   If chkbxVesselDeparture.Checked Then
                       .VesselDeparture = True
                       .VesselDepartureDate = dtpShipsideETD.Value.Date
                   Else
                       .VesselDeparture = False
                       ' When departure is not ticked, the departure date is still filled, here
                       ' with today's date.
                       .VesselDepartureDate = Now.Date
                   End If
                   If chkbxShippingLineChargesPaid.Checked Then
                       .ShippingLineChargesPaid = True
                   Else
                       .ShippingLineChargesPaid = False
                   End If
                   If chkbxOBLGenerated.Checked Then
                       .OBLGenerated = True
                   Else
                       .OBLGenerated = False
                   End If
                   If chkbxReadyForBilling.Checked Then
                       .ReadyForBilling = True
                   Else
                       .ReadyForBilling = False
                   End If
                   If chkbxClientInvoiceRaised.Checked Then
                       .InvoiceRaised = True
                   Else
                       .InvoiceRaised = False
                   End If
               End With

               ' lblShipsideSaveResults is overwritten for each row, so after the loop it shows
               ' the outcome of the last row only.
               If tce.addtrackingContainerExportShipside = True Then
                   lblShipsideSaveResults.Text = "Update Successful"
                   ' The status detail is refreshed only when a single row is checked. With
                   ' several rows, the caller's loadShipsideShipment reload is the refresh.
                   If Not lvShipside.CheckedItems.Count > 1 Then
                       fillShipsideStatus()
                   End If
               Else
                   lblShipsideSaveResults.Text = "Not Updated"

               End If
               Catch rowEx As Exception
                   lblShipsideSaveResults.Text = "Not Updated"
                   MsgBox(rowEx.Message)
               End Try
               ' This runs after every row, including failed ones, and restarts the one-shot
               ' worker timer.
               worker.Start()

           Next

       Catch ex As Exception

       End Try
   End Sub
   Private Sub RelUpdateSelectedShipYardInfo()
       Try
           ' Unlike the checked variant, this uses Or, so a zero NorrarixID alone is enough to
           ' skip the update.
           If NorrarixID = 0 Or lvShipside.SelectedItems.Count = 0 Then Exit Sub

           For Each tc As package In lvShipside.SelectedObjects
               Try
               If cboShipSideStatus.Text = "" Then
                   MsgBox("Put in the Status")
                   Exit Sub
               End If
               Dim tce As New trackingcontainerexport
               Dim oh As New norrarix(tc.norrarix.norrarixid)
               With tce
                   .DateUpdated = Now.Date
                   .mynorrarix = oh
                   .containerStatus = cboShipSideStatus.Text
                   .ContainerRemarks = txtShipSideRemarks.Text
                   .AddContainerExportTrackingStatus()
                   .User = New User(myuserid)
                   .ShipmentContainer = New shipmentcontainer(tc.norrarix.oceanmaster.ShipmentContainer.shipmentcontainerid)
                   If chkbxLoaded.Checked Then
                       .ShipLoaded = True
                   Else
                       .ShipLoaded = False
                   End If
                   If chkbxVesselDeparture.Checked Then
                       .VesselDeparture = True
                       .VesselDepartureDate = dtpShipsideETD.Value.Date
                   Else
                       .VesselDeparture = False
                       ' When departure is not ticked, this variant assigns a fixed date string,
                       ' which VB converts implicitly to a Date.
                       .VesselDepartureDate = "2001-01-01"
                   End If
                   If chkbxShippingLineChargesPaid.Checked Then
                       .ShippingLineChargesPaid = True
                   Else
                       .ShippingLineChargesPaid = False
                   End If
                   If chkbxOBLGenerated.Checked Then
                       .OBLGenerated = True
                   Else
                       .OBLGenerated = False
                   End If
                   If chkbxReadyForBilling.Checked Then
                       .ReadyForBilling = True
                   Else
                       .ReadyForBilling = False
                   End If
                   If chkbxClientInvoiceRaised.Checked Then
                       .InvoiceRaised = True
                   Else
                       .InvoiceRaised = False
                   End If
               End With

               If tce.addtrackingContainerExportShipside = True Then
                   lblShipsideSaveResults.Text = "Update Successful"
                   ' Unlike the checked variant, this refreshes the status detail after every
                   ' successful row.
                   fillShipsideStatus()
               Else
                   lblShipsideSaveResults.Text = "Not Updated"

               End If
               Catch rowEx As Exception
                   lblShipsideSaveResults.Text = "Not Updated"
                   MsgBox(rowEx.Message)
               End Try
               worker.Start()

           Next

       Catch ex As Exception

       End Try
   End Sub

   Private Sub chkbxEvacuatedToShipside_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxEvacuatedToShipside.CheckedChanged
       If chkbxEvacuatedToShipside.Checked Then
       End If
   End Sub

   Private Sub chkbxTerminalChargesPaid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxTerminalChargesPaid.CheckedChanged
       ' The evacuated option is usable only while terminal charges are marked paid. Disabling it
       ' does not clear its checked state.
       If chkbxTerminalChargesPaid.Checked Then
           chkbxEvacuatedToShipside.Enabled = True
       Else
           chkbxEvacuatedToShipside.Enabled = False
       End If
   End Sub

   Private Sub DeletePayment()
       ' payID must already identify the chosen payment. The payment list is reloaded only when
       ' deletepayment reports success, so a failed delete leaves the list as it was.
       Dim pay As New exportpaymentmade(payID)
       If pay.deletepayment Then
           SelectContainerPaymentsMade()
       End If
   End Sub
   Private Sub DeletePaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeletePaymentToolStripMenuItem.Click
       DeletePayment()
   End Sub

   Private Sub btnContainers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContainers.Click
       Try
           ' This opens the container list for the current master bill and client with LogID, as a
           ' modal dialog. Any exception during construction or display is swallowed.
           Dim cExpFrm As New UITransportContainers(MasterBLID, OceanMasterBL, ClientID, LogID)
           cExpFrm.ShowDialog()
       Catch ex As Exception
       End Try
   End Sub
End Class
