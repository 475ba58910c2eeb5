' Part of a shipment monitoring form: it fills the form's ObjectListView lists for one house bill
' of lading, colours and edits their rows, and answers its checkboxes, combos and context menus.
' LoadAllListsByHouseBL fetches the house's packages once and tries the pickup, free hand,
' groupage and full-load filters in that order, stopping at the first tab that gets rows. The
' combo and checkbox handlers only store IDs, dates and status text in form fields and controls
' for later use. The context menu handlers open edit, manifest and letter forms from form-level
' fields such as MasterBL, MasterBLID and the _FHS and _PickUp values, not from the clicked row.
Imports LansaVex
Imports FreightUI.clsUtility
Imports FreightUI.clsUtility.Push
Imports BrightIdeasSoftware
Imports Stimulsoft.Report
Partial Public Class UIShipmentConsoMonitoring
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shows the packages of the house typed in txtBL and switches to the first tab whose filter
    ''' matches them, with FlagSingleHouse set True while loading. Each filter runs on the same
    ''' fetched list. A package matches when either its ocean master's JobType or its own
    ''' container_status equals the filter text. Example: if every package is "FULL CONTAINER", the
    ''' pickup, free hand and groupage lists are each set to empty and their tabs selected in turn,
    ''' then lvConsoLead is filled and krPageConsoLead is left selected.
    ''' </summary>
    Private Sub LoadAllListsByHouseBL()

        Try
            FlagSingleHouse = True
            Dim package As New package
            Dim shipmentPacklist As ArrayList

            shipmentPacklist = package.selectHouseItemsByBL(txtBL.Text)

            ' The query is only run when SetObjects enumerates it, so GetItemCount right after
            ' shows how many packages matched.
            Dim listPickuppending = (From pkg As package In shipmentPacklist Where pkg.norrarix.oceanmaster.JobType = "PICKUP" Or pkg.norrarix.container_status = "PICKUP" Select pkg)
            If listPickuppending IsNot Nothing Then
                lvPickUpPending1.SetObjects(listPickuppending)
                krNavShipment.SelectedPage = krPagePickup
                If lvPickUpPending1.GetItemCount > 0 Then
                    FlagSingleHouse = False
                    Return
                End If
            End If


            Dim listFreehand = (From pkgFH As package In shipmentPacklist Where pkgFH.norrarix.oceanmaster.JobType = "FREE HAND SHIPMENT" Or pkgFH.norrarix.container_status = "FREE HAND SHIPMENT" Select pkgFH)
            If listFreehand IsNot Nothing Then
                lvFreeHandPending.SetObjects(listFreehand)
                krNavShipment.SelectedPage = krPageFreehand
                If lvFreeHandPending.GetItemCount > 0 Then
                    FlagSingleHouse = False
                    Return
                End If
            End If


            ' A groupage match returns here without running the FlagSingleHouse = False that the
            ' other early returns and the end of the method run.
            Dim ListGroupage = (From pkggp As package In shipmentPacklist Where pkggp.norrarix.oceanmaster.JobType = "CONSOLIDATION" Or pkggp.norrarix.container_status = "CONSOLIDATION" Select pkggp)
            If ListGroupage IsNot Nothing Then
                lvGroupage.SetObjects(ListGroupage)
                krNavShipment.SelectedPage = krPageGroupage
                If lvGroupage.GetItemCount > 0 Then
                    Return
                End If
            End If

            ' The last fallback gathers full container, air waybill and full load packages. It is
            ' reached only when the three lists before it got no rows.
            Dim listConsolidation = (From pkgcl As package In shipmentPacklist Where pkgcl.norrarix.oceanmaster.JobType = "FULL CONTAINER" Or pkgcl.norrarix.container_status = "FULL CONTAINER" Or pkgcl.norrarix.oceanmaster.JobType = "AIR WAYBILL" Or pkgcl.norrarix.container_status = "FULL LOAD" Select pkgcl)
            If listConsolidation IsNot Nothing Then
                lvConsoLead.SetObjects(listConsolidation)
                krNavShipment.SelectedPage = krPageConsoLead
            End If

            FlagSingleHouse = False
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Runs once per cell, but only the CCVRDaysSpent column acts. When the row's CCVRDays is over
    ''' 2 it colours every subitem, so the whole row turns pink. Example: 3 days colours the row, 2
    ''' does not.
    ''' </summary>
    Private Sub lvCCVRPending_FormatCell(ByVal sender As System.Object, ByVal e As BrightIdeasSoftware.FormatCellEventArgs)

        If e.Column.AspectName = "norrarix.CCVRDaysSpent" Then
            Dim pack As package = e.Model
            If pack.norrarix.CCVRDays > 2 Then
                Dim listSub As ListViewItem.ListViewSubItemCollection = e.Item.SubItems
                For Each sub1 As OLVListSubItem In listSub
                    sub1.ForeColor = Color.FromArgb(252, 146, 159)
                Next
            End If

        End If
    End Sub

    ''' <summary>
    ''' Checks a typed package count before ObjectListView stores it. Blank input for
    ''' NoOfPackagesTaken cancels the edit. After that the value is clamped against
    ''' NoOfPackagesLeft, kept in the oldQty field, whichever column was edited. Example: with 5
    ''' left, 8 becomes 5 and -1 also becomes 5, not 0. Any count above 0 ticks the row so it is
    ''' included.
    ''' </summary>
    Private Sub lvPackages_CellEditFinishing(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs)
        If e.Column.AspectName = "NoOfPackagesTaken" Then
            If e.NewValue.ToString = String.Empty Then
                e.Cancel = True
                Exit Sub
            End If
        End If

        oldQty = CType(e.RowObject, package).NoOfPackagesLeft
        If e.NewValue > oldQty Or e.NewValue < 0 Then
            e.NewValue = oldQty
        End If
        If e.NewValue > 0 Then
            e.ListViewItem.Checked = True
        End If

    End Sub

    Private Sub StiButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StiButton6.Click

    End Sub

    ''' <summary>
    ''' Stores only the chosen employee's ID. The handler name differs from the combo it handles,
    ''' cboFreeHandEmployee.
    ''' </summary>
    Private Sub cboExaminationEmployee_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFreeHandEmployee.SelectionChangeCommitted
        FHSEmployeeID = CType(cboFreeHandEmployee.SelectedItem, employee).employeeid
    End Sub

    ''' <summary>
    ''' Same pattern for the pickup combo; pickUpEmployeeID is read later, not here.
    ''' </summary>
    Private Sub cboDeliveryEmployee_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPickUpEmployee.SelectionChangeCommitted
        pickUpEmployeeID = CType(cboPickUpEmployee.SelectedItem, employee).employeeid
    End Sub

    ''' <summary>
    ''' Only containerStatus gets a custom editor: a drop-down list sized to the cell and limited to
    ''' TERMINAL and DELIVERED, so no free text can be typed. Other columns keep ObjectListView's
    ''' default editor.
    ''' </summary>
    Private Sub lvContainers_CellEditStarting(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs)
        Try


            Dim combo As New ComboBox
            Select Case e.Column.AspectName
                Case "containerStatus"
                    combo.SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height)
                    combo.Font = CType(sender, ObjectListView).Font
                    combo.DropDownStyle = ComboBoxStyle.DropDownList
                    combo.Items.Add("TERMINAL")
                    combo.Items.Add("DELIVERED")

                    ' Shows the cell's current status in the combo when it matches one of the two
                    ' items.
                    combo.Text = e.Value
                    e.Control = combo

            End Select

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves a status chosen in the combo straight away. The new text is written to the row object
    ''' first, then a shipmentcontainer is built from the row's ID and the pickup ocean master ID
    ''' and sent through editContainerStatus.
    ''' </summary>
    Private Sub lvContainers_CellEditFinishing(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs)
        Try
            Dim id As Integer = 0
            If TypeOf (e.Control) Is ComboBox Then
                e.NewValue = CType(e.Control, ComboBox).Text
                ' A blank choice is sent to the save as TERMINAL.
                If e.NewValue = "" Then
                    e.NewValue = "TERMINAL"
                End If
                e.Column.PutValue(e.RowObject, CType(e.Control, ComboBox).Text)
                id = CType(e.RowObject, shipmentcontainer).shipmentcontainerid

                Dim shipCon As New shipmentcontainer(id, New OceanMaster(OceanMasterID_PickUp, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), "", "", 0, Nothing, "", e.NewValue, 0, Nothing, Nothing, Nothing, False, 0, Nothing)
                ' A False result from the save, or any exception below, puts the old value back on
                ' the row and cancels the edit. That keeps the list in step with what was stored.
                If Not shipCon.editContainerStatus() Then
                    e.Column.PutValue(e.RowObject, e.Value)
                    e.Cancel = True
                End If

            End If
        Catch ex As Exception
            e.Column.PutValue(e.RowObject, e.Value)
            e.Cancel = True
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ChangeContainerStatus()

    End Sub

    Private Sub btnCritical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCritical.Click
        Try

            ' Marks the house held in NorrarixID_Common as critical. "Done" shows only when
            ' MakeCritical returns True.
            Dim houseC As New norrarix(NorrarixID_Common, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            If houseC.MakeCritical = True Then
                MsgBox("Done")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the pickup list even though its name says delivery. Critical houses turn red. Orange
    ''' for paid admin charges is set afterwards, so a house with both shows orange. An exception
    ''' partway, for example while reading TrackingConso, leaves whatever colour was already set.
    ''' </summary>
    Private Sub lvDeliveryPending_FormatRow(ByVal sender As System.Object, ByVal e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvPickUpPending1.FormatRow
        Try
            Dim pkg As New package
            pkg = e.Model
            If pkg.norrarix.Critical = True Then
                e.Item.ForeColor = Color.Red
            End If
            If pkg.norrarix.TrackingConso.AdminChargesPaid = True Then
                e.Item.ForeColor = Color.Orange
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same red marking for critical houses as the pickup list, with no admin-charge colour.
    ''' </summary>
    Private Sub lvFreeHandPending_FormatRow(ByVal sender As System.Object, ByVal e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvFreeHandPending.FormatRow
        Try
            Dim pkg As New package
            pkg = e.Model
            If pkg.norrarix.Critical = True Then
                e.Item.ForeColor = Color.Red
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Ticking Show All clears FlagSingleHouse and unticking sets it, so this box and
    ''' LoadAllListsByHouseBL both write the same flag.
    ''' </summary>
    Private Sub chkbxShowAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxShowAll.CheckedChanged
        If chkbxShowAll.Checked = True Then
            FlagSingleHouse = False
        Else
            FlagSingleHouse = True
        End If
    End Sub

    ''' <summary>
    ''' Passes the tick state to DeleteConsoTrackingStatus for the status currently typed in
    ''' cboFreeHandStatus. Any exception is dropped silently.
    ''' </summary>
    Private Sub chkbxDel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxDel.CheckedChanged
        Try
            Dim conso As New trackingconsolidation
            conso.TrackingStatus = cboFreeHandStatus.Text
            conso.DeleteConsoTrackingStatus(IIf(chkbxDel.Checked = True, True, False))

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Ticking records a delivery order release as of today and sets the free hand status text.
    ''' Unticking disables the date picker, gives it the fixed date in the string (converted with
    ''' the current culture), clears examStartDate and puts the awaiting text in both status and
    ''' remarks.
    ''' </summary>
    Private Sub chkbxIntDelOrder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxIntDelOrder.CheckedChanged
        If chkbxIntDelOrder.Checked = True Then
            dtpIntDelOrder.Enabled = True
            dtpIntDelOrder.Value = Now.Date
            cboFreeHandStatus.Text = "D/O RELEASED"
        Else
            dtpIntDelOrder.Enabled = False
            dtpIntDelOrder.Value = "01-01-2001"
            examStartDate = False
            cboFreeHandStatus.Text = "AWAITING D/O RELEASE"

            txtFreehandRemarks.Text = "AWAITING D/O RELEASE"
        End If
    End Sub

    ''' <summary>
    ''' Keeps the selected currency's ID in CurrID. If the cast fails, for example with no
    ''' selection, CurrID keeps its previous value.
    ''' </summary>
    Private Sub cboCurrency_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectionChangeCommitted
        Try
            CurrID = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads all four shipment lists in this order, each through its own loader, without reading
    ''' txtBL.
    ''' </summary>
    Private Sub lnkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        loadFreeHandShipment()

        loadShipmentConsoLeadShipment()

        loadPickUpPendingShipment()

        loadGroupageShipment()

    End Sub

    Private Sub lnkClient_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkClient.LinkClicked
        AddClients.ShowDialog()
    End Sub

    ''' <summary>
    ''' Master and manifest forms open as non-modal MDI children of MainForm1. The house, package
    ''' and client forms open as modal dialogs.
    ''' </summary>
    Private Sub EditMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditMasterToolStripMenuItem.Click
        Dim frmMaster As New AddMasterOcean(MasterBL, MasterBLID)
        frmMaster.MdiParent = MainForm1
        frmMaster.Show()
    End Sub
    Private Sub EditHouseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditHouseToolStripMenuItem.Click
        Dim fphouse As New AddHouseOcean(MasterBLID, MasterBL, "Import")
        fphouse.ShowDialog()
    End Sub

    Private Sub EditPackageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditPackageToolStripMenuItem.Click
        ' AddPackage gets a client built only from the free hand client ID and name, with every
        ' other client field blank or zero.
        Dim fppack As New AddPackage(BillOfLadingNo_FHS, NorrarixID_FHS, New client(ClientID_FHS, ClientName_FHS, "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0), 0)
        fppack.ShowDialog()
    End Sub

    Private Sub ClientDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientDetailsToolStripMenuItem.Click
        Dim frmClient As New AddClients(ClientID_FHS)
        frmClient.ShowDialog()
    End Sub
    Private Sub ManifestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManifestToolStripMenuItem.Click
        Dim frmCargoManifest As New UIManifestDravavik(MasterBL, "")
        frmCargoManifest.MdiParent = MainForm1
        frmCargoManifest.WindowState = FormWindowState.Maximized
        frmCargoManifest.Show()
    End Sub
    Private Sub DOPickupLetterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DOReleaseLetterToolStripMenuItem.Click
        Dim frmReleaseLetter As New UIDeliveryOrderLetter(MasterBL)
        frmReleaseLetter.MdiParent = MainForm1
        frmReleaseLetter.WindowState = FormWindowState.Maximized
        frmReleaseLetter.Show()
    End Sub

    ''' <summary>
    ''' The cmuPickup handlers repeat the menu handlers above, but package and client actions use
    ''' the _PickUp fields instead of the _FHS ones.
    ''' </summary>
    Private Sub cmuPickupEditMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuPickupEditMaster.Click
        Dim frmMaster As New AddMasterOcean(MasterBL, MasterBLID)
        frmMaster.MdiParent = MainForm1
        frmMaster.Show()
    End Sub

    Private Sub cmuPickupEditHouseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuPickupEditHouse.Click
        Dim fphouse As New AddHouseOcean(MasterBLID, MasterBL, "Import")
        fphouse.ShowDialog()
    End Sub

    Private Sub cmuPickupEditPackageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuPickupEditPackage.Click
        Dim fppack As New AddPackage(BillOfLadingNo_PickUp, NorrarixID_PickUp, New client(ClientID_PickUp, ClientName_PickUp, "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0), 0)
        fppack.ShowDialog()
    End Sub

    Private Sub cmuPickupClientDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuPickupClientDetails.Click
        Dim frmClient As New AddClients(ClientID_PickUp)
        frmClient.ShowDialog()
    End Sub

    Private Sub cmuPickupManifestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmuPickupEditManifest.Click
        Dim frmCargoManifest As New UIManifestDravavik(MasterBL, "")
        frmCargoManifest.MdiParent = MainForm1
        frmCargoManifest.WindowState = FormWindowState.Maximized
        frmCargoManifest.Show()
    End Sub

    Private Sub cmuPickupDOPickupLetterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmuPickupDOReleaseLetter.Click
        Dim frmReleaseLetter As New UIDeliveryOrderLetter(MasterBL)
        frmReleaseLetter.MdiParent = MainForm1
        frmReleaseLetter.WindowState = FormWindowState.Maximized
        frmReleaseLetter.Show()
    End Sub


    ''' <summary>
    ''' Same as cboCurrency, but for the pickup tab's CurrIDPickUp.
    ''' </summary>
    Private Sub cboPickUpCurrency_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPickUpCurrency.SelectionChangeCommitted
        Try
            CurrIDPickUp = CType(cboPickUpCurrency.SelectedItem, freightcurrency).freightcurrencyid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Ticking sets the pickup date to today. Unticking gives it the fixed date string, converted
    ''' at run time.
    ''' </summary>
    Private Sub chkbxPickup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxPickup.CheckedChanged
        If chkbxPickup.Checked = True Then
            dtpPickupDate.Value = Now.Date
        Else
            dtpPickupDate.Value = "01-01-2001"
        End If
    End Sub

    ''' <summary>
    ''' Ticking sets the booking date to today. Unticking gives it the fixed date string.
    ''' </summary>
    Private Sub chkbxPickUpBooked_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxPickUpBooked.CheckedChanged
        If chkbxPickUpBooked.Checked = True Then

            dtpDateBooked.Value = Now.Date

        Else
            dtpDateBooked.Value = "01-01-2001"
        End If
    End Sub

    ''' <summary>
    ''' Ticking enables the pickup D/O date and sets it to today. Unticking only resets the date to
    ''' the fixed string and leaves the picker's Enabled state as it was.
    ''' </summary>
    Private Sub chkbxPickupDORelease_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxPickupDORelease.CheckedChanged
        If chkbxPickupDORelease.Checked = True Then
            dtpPickUpIntDelOrder.Enabled = True
            dtpPickUpIntDelOrder.Value = Now.Date

        Else
            dtpPickUpIntDelOrder.Value = "01-01-2001"
        End If
    End Sub
End Class
