' Event handlers for the bill-of-lading entry form. They keep its controls consistent as the user
' fills it in. The consignee, forwarder, vessel and port combos turn the picked item into an ID in
' shared fields such as _clientID, _shipperID and _vesID; when text was typed but no ID resolved,
' they press the matching add button. The job type stored in JType decides the field labels, the
' container type, and how the 20FT, 40FT and car counters build the container-mix text and unit
' count. Other handlers open the package, item, vehicle and lookup dialogs and reload the lists
' those dialogs can change.
Imports Stimulsoft.Controls.Win.DesignControls.Pages.DropDown
Imports System.Data.SqlClient
Imports LansaVex.OceanMaster
Imports LansaVex.norrarix
Imports LansaVex.client
Imports LansaVex.country
Imports LansaVex.BlType
Imports LansaVex.port
Imports LansaVex.shippingline
Imports LansaVex.shippingagent
Imports LansaVex.containertype
Imports LansaVex.inputType
Imports LansaVex.terminal
Imports LansaVex.vessel
Imports LansaVex.iffdetail
Imports LansaVex.balh
Imports LansaVex.dept
Imports LansaVex.cfsagent
Imports LansaVex.subdept
Imports LansaVex.UserCategory
Imports System.ComponentModel
Imports LansaVex.User
Imports Lansavex.Role

Imports LansaVex.shipmentcontainer
Imports LansaVex.shipmentContainerStatus
Imports LansaVex.jobtype
Imports LansaVex.packagetype
Imports LansaVex.packagecategory
Imports LansaVex.packageitem
Imports LansaVex.oceanpackage
Imports LansaVex.trackingNewBLsReceived
Partial Public Class FullLoad
    Inherits Form


    ''' <summary>
    ''' This handler is wired to two events, so it can run twice per pick. _clientID is reset to 0
    ''' first; when the item is not a client, the cast throws, the empty catch swallows it and
    ''' _clientID stays 0.
    ''' The add-consignee check below fires only while that value is still 0.
    ''' </summary>
    Private Sub cboConsignee_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboConsignee.SelectionChangeCommitted, cboConsignee.SelectedIndexChanged
        ' Reset first so that a failed cast below leaves 0 rather than the ID of the previous
        ' pick.
        _clientID = 0
        Try
            If chkbxDifferentConsignee.Checked = True Then
                ' When a different consignee is ticked, the same ID is also copied into
                ' ConsignedToId; otherwise only _clientID changes.
                _clientID = DirectCast(cboConsignee.SelectedItem, LansaVex.client).clientid
                ConsignedToId = DirectCast(cboConsignee.SelectedItem, LansaVex.client).clientid
            Else
                _clientID = DirectCast(cboConsignee.SelectedItem, LansaVex.client).clientid
            End If
        Catch ex As Exception

        End Try


        If _clientID = 0 And cboConsignee.Text <> "" Then
            btnAddConsignee.PerformClick()
        End If

        ' The notify party always takes the consignee text, whether or not an ID was resolved.
        cboNotify.Text = cboConsignee.Text

    End Sub
    Private Sub btnAddPackages_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddPackages.Click

        ' Only a client object picked from the list passes this check; typed text that matches no
        ' item shows the prompt and stops.
        If Not TypeOf cboConsignee.SelectedItem Is LansaVex.client Then
            MsgBox("Select consignee")
            Exit Sub
        End If
        ' A minimal client is built from the picked ID and the combo text; every other field is
        ' filled with empty strings, zeros or Nothing.
        _cons = New LansaVex.client(DirectCast(cboConsignee.SelectedItem, LansaVex.client).clientid, cboConsignee.Text, "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)

        ' The dialog takes the bill number, ohid, the consignee and the gross weight as raw text,
        ' and opens modally.
        Dim addpackageui As New AddPackage(txtBillLading.Text, ohid, _cons, txtGrossWeight.Text)

        addpackageui.ShowDialog()
    End Sub
    Private Sub cboTransitPort_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboTransitPort.SelectionChangeCommitted

        ' Nothing in this file sets the flag back to False, so once any transit port is committed
        ' it stays set.
        vtransit = True

    End Sub
    Private Sub txtGrossWeight_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtGrossWeight.TextChanged
        Try
            If JType = "AIR WAYBILL" Then
                ' On an air waybill the chargeable weight follows the gross weight on each
                ' keystroke.
                txtWeight.Text = txtGrossWeight.Text
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub nudNoOfPkgs_ValueChanged(sender As Object, e As EventArgs) Handles nudNoOfPkgs.ValueChanged
        Try
            ' For vehicles the car count is raised to at least the package count. For example, 2
            ' cars with 3 packages become 3 cars; it is never lowered.
            If JType = "VEHICLE" Then
                cboContainerType.Text = "CAR CAR"
                If nudCars.Value <= nudNoOfPkgs.Value Then nudCars.Value = nudNoOfPkgs.Value
            End If
            ' The job description is rebuilt on every change. For example, mix "1 X 20FT", 5
            ' packages, type "CARTONS" and description "shoes" give "STC 1 X 20FT  5 CARTONS
            ' SHOES", with two spaces after the mix.
            txtJobDescription.Text = "STC " + txtContainerMix.Text + "  " & nudNoOfPkgs.Value & " " & cboPackageType.Text & " " & txtDescription.Text.ToUpper
        Catch ex As Exception

        End Try
    End Sub
    Private Sub nudNoOfPkgs_KeyUp(sender As Object, e As KeyEventArgs) Handles nudNoOfPkgs.KeyUp
        Try

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnAddPkg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddPkg.Click

        ' The package type list is reloaded only after the modal dialog closes, so any newly added
        ' type appears in cboPackageType.
        AddPackageType.ShowDialog()
        Dim sti As New loadsticombos
        sti.loadpackagetypes(cboPackageType)

    End Sub
    Private Sub txtJobNo_TextChanged(sender As Object, e As EventArgs) Handles txtJobNo.TextChanged
        ' cleaner() runs before the search controls are toggled, on every change to the job
        ' number.
        cleaner()

        ' With no job number, the job search button is disabled and the free-text and container
        ' searches are enabled again; a job number clears both search boxes instead.
        If txtJobNo.Text = "" Then
            btnSearch1.Enabled = False
            txtSearch.Enabled = True
            txtSearchContainerNo.Enabled = True
        Else
            txtSearch.Text = ""
            txtSearch.Enabled = False
            txtSearchContainerNo.Text = ""
            btnSearch1.Enabled = True
        End If
    End Sub
    Private Sub rbAirWayBill_CheckedChanged(sender As Object, e As EventArgs)
        ToggleLineTypes()
    End Sub
    Private Sub txtBillLading_TextChanged(sender As Object, e As EventArgs) Handles txtBillLading.TextChanged
        ' For air waybills and waybills the container and seal fields mirror the bill number,
        ' since those jobs hide the container number.
        If JType = "AIR WAYBILL" Then
            txtContainerNo.Text = txtBillLading.Text
            txtSealNumber.Text = txtBillLading.Text
        ElseIf JType = "WAYBILL" Then
            txtContainerNo.Text = txtBillLading.Text
            txtSealNumber.Text = txtBillLading.Text
        End If

        ' The booking number and seal always follow the bill number, whatever the job type.
        txtBookNo.Text = txtBillLading.Text
        txtSealNumber.Text = txtBillLading.Text
    End Sub
    Private Sub chkbxETA_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkbxETA.CheckedChanged
        If chkbxETA.Checked = True Then
            ' Ticking the box sets the ETA picker to a fixed value; unticking leaves the value
            ' unchanged.
            dtpETA.Value = "01-01-2001"
        End If

    End Sub
    Private Sub lnkTerminalContainers_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkTerminalContainers.LinkClicked
        ' Opens non-modally with omid and clientID, so the user can keep working on this form.
        Dim shipContainerFrm As New UIShipYardContainers(omid, clientID)
        shipContainerFrm.Show()
    End Sub
    Private Sub lnkMorePkgs_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMorePkgs.LinkClicked
        If Not TypeOf cboConsignee.SelectedItem Is LansaVex.client Then
            MsgBox("Select consignee")
            Exit Sub
        End If
        _cons = New LansaVex.client(DirectCast(cboConsignee.SelectedItem, LansaVex.client).clientid, cboConsignee.Text, "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)

        Dim addpackageui As New AddPackage(txtBillLading.Text, ohid, _cons, txtGrossWeight.Text)

        addpackageui.ShowDialog()
    End Sub
    Private Sub lnkPackageItems_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPackageItems.LinkClicked
        ' Opens modally with the current pkgid and ohid.
        Dim additemsui As New AddItems(pkgid, ohid)

        additemsui.ShowDialog()
    End Sub
    Private Sub chkbxAllVessels_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkbxAllVessels.CheckedChanged
        Try
            ' Ticked loads every vessel; unticked reloads only when a vessel name is present, so
            ' an empty combo is left alone.
            If chkbxAllVessels.Checked = True Then

                loadVessels()
            Else
                If cboVessel.Text <> "" Then
                    loadVessel()
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub btnCategory_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCategory.Click
        AddPackageCategory.ShowDialog()
        ' Categories are reloaded after the modal dialog closes, so a new category is listed.
        loadCategories()
    End Sub
    Private Sub cboContainerType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboContainerType.SelectedIndexChanged
        Try
            ' The number is turned into the text "20" before the search. The checks are not
            ' exclusive, so a name containing both "20" and "40" passes through both blocks.
            If DirectCast(cboContainerType.SelectedItem, LansaVex.containertype).containertypename.Contains(20) Then
                If JType = "PART CONTAINER" Then
                    nud40FT.Value = 0
                    nud20FT.Value = 0
                    ' For part containers the counters are zeroed first. That may fire their
                    ' handlers, which write their own mix text; the "/ PART" text is set
                    ' afterwards so it wins.
                    nudNoOfUnits.Value = 0
                    txtContainerMix.Text = "1 X 20FT / PART"
                Else
                    If nud20FT.Value = 0 Then
                        ' For other jobs a 20FT type raises the 20FT count to 1 only when it is
                        ' still 0. That fires nud20FT_ValueChanged, which rebuilds the mix and the
                        ' unit count.
                        nud20FT.Value = 1
                    End If
                End If

            End If
            If DirectCast(cboContainerType.SelectedItem, LansaVex.containertype).containertypename.Contains(40) Then
                If JType = "PART CONTAINER" Then
                    nud40FT.Value = 0
                    nud20FT.Value = 0
                    txtContainerMix.Text = "1 X 40FT / PART"
                Else
                    If nud40FT.Value = 0 Then
                        nud40FT.Value = 1
                    End If
                End If
            End If
            ' Any type name containing "CAR" sets one car and clears both container counts.
            If DirectCast(cboContainerType.SelectedItem, LansaVex.containertype).containertypename.Contains("CAR") Then
                nudCars.Value = 1
                nud40FT.Value = 0
                nud20FT.Value = 0

                txtContainerMix.Text = "1 X CAR"
            End If
            If DirectCast(cboContainerType.SelectedItem, LansaVex.containertype).containertypename.Contains("TRUCK") Then
                MsgBox("TRUCK IS FOR EXPORT, GOODS ON TRUCKS")
                ' A truck type triggers a message, and the combo text is switched to "CAR".
                cboContainerType.Text = "CAR"

            End If

            ' Only the exact name "NONE" marks the mix as not applicable. When nothing is
            ' selected, every cast throws and the catch ends the handler silently.
            If DirectCast(cboContainerType.SelectedItem, LansaVex.containertype).containertypename = "NONE" Then
                txtContainerMix.Text = "NA"
                nud40FT.Value = 0
                nud20FT.Value = 0
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnMultiEntry_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMultiEntry.Click
        Dim multform As New UIAddMultiBillOfLadingExcel

        multform.ShowDialog()

    End Sub
    Private Sub txtContainerNo_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtContainerNo.TextChanged
    End Sub
    Private Sub cboDischargeTerminal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDischargeTerminal.SelectedIndexChanged

    End Sub
    Private Sub rbPartContainer_CheckedChanged(sender As Object, e As EventArgs)
        ToggleLineTypes()

    End Sub
    Private Sub rbWaybill_CheckedChanged(sender As Object, e As EventArgs)
        ToggleLineTypes()

    End Sub
    Private Sub rbFullLoad_CheckedChanged(sender As Object, e As EventArgs)
        ToggleLineTypes()
    End Sub
    ''' <summary>
    ''' Relabels and shows or hides fields to suit JType. It must run after JType is assigned, and
    ''' it ends by reloading the shipping line list for every job type.
    ''' </summary>
    Private Sub ToggleLineTypes()
        If JType = "AIR WAYBILL" Then
            lblBillNo.Text = "Air way bill No:"
            lblVoyageNo.Text = "Flight No:"

            ' Air waybills have no container, so the container number is hidden and given the bill
            ' number, as is the seal.
            cboContainerType.Text = "NONE"

            lblContainerNo.Visible = False
            txtContainerNo.Visible = False

            lblVessel.Text = "Carrier:"
            lblLine.Text = "Airline:"
            nudNoOfUnits.Value = 0

            txtContainerNo.Text = txtBillLading.Text
            txtSealNumber.Text = txtBillLading.Text

        ElseIf JType = "WAYBILL" Then
            lblBillNo.Text = "Way bill No:"
            lblVoyageNo.Text = "Vehicle No:"

            cboContainerType.Text = "NONE"

            lblContainerNo.Visible = False
            txtContainerNo.Visible = False

            lblVessel.Text = "Vehicle Type:"
            ' Waybills also clear the vessel combo to "NONE", since that field is relabeled as
            ' vehicle type.
            cboVessel.Text = "NONE"
            lblLine.Text = "Truck Company:"
            nudNoOfUnits.Value = 0

            txtContainerNo.Text = txtBillLading.Text
            txtSealNumber.Text = txtBillLading.Text
        ElseIf JType = "PART CONTAINER" Then
            lblBillNo.Text = "Bill of Lading:"
            lblVoyageNo.Text = "Voy. No:"
            lblContainerNo.Visible = True
            txtContainerNo.Visible = True
            lblVessel.Text = "Vessel Name:"
            lblLine.Text = "Shippingline:"
            nudNoOfUnits.Value = 0

        Else
            lblBillNo.Text = "Bill of Lading:"
            lblVoyageNo.Text = "Voy. No:"
            lblContainerNo.Visible = True
            txtContainerNo.Visible = True
            lblVessel.Text = "Vessel Name:"
            lblLine.Text = "Shippingline:"
            ' Only the general branch makes the unit counter visible again; every branch zeroes
            ' it.
            nudNoOfUnits.Visible = True
            nudNoOfUnits.Value = 0
        End If
        loadShippingLine()
    End Sub
    Private Sub cboDept_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboDept.SelectionChangeCommitted
        Try
            ' Unlike the consignee handler, DeptID is not reset first, so a failed cast keeps the
            ' previous department.
            DeptID = DirectCast(cboDept.SelectedItem, LansaVex.dept).deptid
        Catch ex As Exception

        End Try
    End Sub
    Private Sub nud20FT_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nud20FT.ValueChanged
        Try
            ' In part-container mode the user's edit is discarded and both counters are zeroed.
            ' Setting a counter to 0 fires this handler again only if the value changed, so the
            ' recursion stops once both are 0.
            If JType = "PART CONTAINER" Then
                Try

                    nud40FT.Value = 0
                    nud20FT.Value = 0
                    txtContainerMix.Text = "1 X 20FT"
                Catch ex As Exception

                End Try
            Else
                ' The mix is built from both counters, and the unit count is their sum. For
                ' example, 2 x 20FT and 1 x 40FT give "2 X 20FT 1 X 40FT" and 3 units; with only 1
                ' x 40FT the text starts with a space.
                txtContainerMix.Text = IIf(nud20FT.Value > 0, nud20FT.Value & " X 20FT", "") & " " & IIf(nud40FT.Value > 0, nud40FT.Value & " X 40FT", "")
                nudNoOfUnits.Value = nud20FT.Value + nud40FT.Value

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirrors nud20FT_ValueChanged, except that part-container mode writes "1 X 40FT".
    ''' </summary>
    Private Sub nud40FT_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nud40FT.ValueChanged

        Try
            If JType = "PART CONTAINER" Then
                Try

                    nud40FT.Value = 0
                    nud20FT.Value = 0
                    txtContainerMix.Text = "1 X 40FT"
                Catch ex As Exception

                End Try
            Else
                txtContainerMix.Text = IIf(nud20FT.Value > 0, nud20FT.Value & " X 20FT", "") & " " & IIf(nud40FT.Value > 0, nud40FT.Value & " X 40FT", "")
                nudNoOfUnits.Value = nud20FT.Value + nud40FT.Value

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Typing into the counter repeats the value-changed logic on key release, so the mix updates
    ''' as digits are entered.
    ''' </summary>
    Private Sub nud20FT_KeyUp(sender As Object, e As KeyEventArgs) Handles nud20FT.KeyUp

        Try
            If JType = "PART CONTAINER" Then
                Try

                    nud40FT.Value = 0
                    nud20FT.Value = 0
                    txtContainerMix.Text = "1 X 20FT"
                Catch ex As Exception

                End Try
            Else
                txtContainerMix.Text = IIf(nud20FT.Value > 0, nud20FT.Value & " X 20FT", "") & " " & IIf(nud40FT.Value > 0, nud40FT.Value & " X 40FT", "")
                nudNoOfUnits.Value = nud20FT.Value + nud40FT.Value

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub nud40FT_KeyUp(sender As Object, e As KeyEventArgs) Handles nud40FT.KeyUp

        Try
            If JType = "PART CONTAINER" Then
                Try

                    nud40FT.Value = 0
                    nud20FT.Value = 0
                    txtContainerMix.Text = "1 X 40FT"
                Catch ex As Exception

                End Try
            Else
                txtContainerMix.Text = IIf(nud20FT.Value > 0, nud20FT.Value & " X 20FT", "") & " " & IIf(nud40FT.Value > 0, nud40FT.Value & " X 40FT", "")
                nudNoOfUnits.Value = nud20FT.Value + nud40FT.Value

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboLoadingForwarder_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboLoadingForwarder.SelectedIndexChanged
        ' The same resolve-then-prompt pattern as the consignee: reset, cast the picked agent, and
        ' press the add button when text is present but no agent was resolved.
        _shipperID = 0
        Try
            _shipperID = DirectCast(cboLoadingForwarder.SelectedItem, LansaVex.shippingagent).shippingagentid
        Catch ex As Exception

        End Try

        If _shipperID = 0 And cboLoadingForwarder.Text <> "" Then
            btnForwarder.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Wired to two selection events, so one pick can run it twice. The vessel add button is
    ''' pressed when typed text matches no vessel.
    ''' </summary>
    Private Sub cboVessel_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboVessel.SelectionChangeCommitted, cboVessel.SelectedIndexChanged
        _vesID = 0
        Try
            _vesID = DirectCast(cboVessel.SelectedItem, LansaVex.vessel).vesselid
        Catch ex As Exception

        End Try
        If _vesID = 0 And cboVessel.Text <> "" Then
            btnVessel.PerformClick()
        End If
    End Sub
    Private Sub cboShippingLine_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles cboShippingLine.Leave
        ' _shipLineID is set by the shipping line selection handler, which the Enter key also
        ' calls. Leaving with unmatched text prompts to add a line.
        If _shipLineID = 0 And cboShippingLine.Text <> "" Then
            btnShippineline.PerformClick()
        End If
    End Sub
    Private Sub cboLoadingForwarder_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles cboLoadingForwarder.Leave
        If _shipperID = 0 And cboLoadingForwarder.Text <> "" Then
            btnForwarder.PerformClick()
        End If
    End Sub
    Private Sub cboConsignee_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles cboConsignee.Leave
        If _clientID = 0 And cboConsignee.Text <> "" Then
            btnAddConsignee.PerformClick()
        End If
    End Sub
    Private Sub cboPortOfLoading_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles cboPortOfLoading.Leave
        If _portID = 0 And cboPortOfLoading.Text <> "" Then
            btnLoadingPort.PerformClick()
        End If
    End Sub
    Private Sub cboShippingLine_KeyUp(sender As Object, e As KeyEventArgs) Handles cboShippingLine.KeyUp
        ' Enter re-runs the selection handler, so typed text is checked at once and not only on
        ' leaving the combo.
        If e.KeyCode = Keys.Enter Then
            cboShippingLine_SelectedIndexChanged(sender, e)
        End If
    End Sub
    Private Sub cboConsignee_KeyUp(sender As Object, e As KeyEventArgs) Handles cboConsignee.KeyUp
        If e.KeyCode = Keys.Enter Then
            cboConsignee_SelectionChangeCommitted(sender, e)
        End If
    End Sub
    Private Sub cboVessel_KeyUp(sender As Object, e As KeyEventArgs) Handles cboVessel.KeyUp
        ' Tab is also accepted here, so tabbing out of the vessel combo checks typed text.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            cboVessel_SelectedIndexChanged(sender, e)
        End If
    End Sub
    Private Sub cboLoadingForwarder_KeyUp(sender As Object, e As KeyEventArgs) Handles cboLoadingForwarder.KeyUp
        If e.KeyCode = Keys.Enter Then
            cboLoadingForwarder_SelectedIndexChanged(sender, e)
        End If
    End Sub
    Private Sub StiComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboJobType.SelectedIndexChanged
        ' JType is assigned before any control is changed, because the counter and container-type
        ' handlers fired by the resets below read JType.
        JType = cboJobType.Text
        If JType = "BULK/ VESSEL" Or JType = "WAYBILL" Then
            ' Bulk and waybill jobs carry no container, so the container fields are set to "NA"
            ' and both counters are zeroed.
            cboContainerType.Text = "NONE"
            txtContainerNo.Text = "NA"
            txtSealNumber.Text = "NA"
            txtContainerMix.Text = "NA"
            nud20FT.Value = 0
            nud40FT.Value = 0

            txtContainerMix.Text = "NA"
        End If

        If JType = "VEHICLE" Then
            ' Vehicle jobs start with one car and a car container type, and the other unit counts
            ' are zeroed.
            cboContainerType.Text = "CAR CAR"
            txtContainerNo.Text = "NA"
            txtSealNumber.Text = "NA"
            nud20FT.Value = 0
            nud40FT.Value = 0
            nudCars.Value = 1
            nudNoOfUnits.Value = 0
        End If

        If JType = "PART CONTAINER" Then
            nud20FT.Value = 0
            nud40FT.Value = 0
            nudCars.Value = 0
            nudNoOfUnits.Value = 0
        End If
        ' Labels are switched only after the values above are reset.
        ToggleLineTypes()

    End Sub
    Private Sub lnkListCars_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkListCars.LinkClicked
        ' Opens modally, with 0 as the first argument and the current pkgid and ohid.
        Dim newshipmentvehicles As New AddNorraRixVehicles(0, pkgid, ohid)
        newshipmentvehicles.ShowDialog()
    End Sub
    Private Sub cboJobAttribute_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboJobAttribute.SelectionChangeCommitted
        ' An empty attribute falls back to the job type text; otherwise the picked attribute is
        ' stored.
        If cboJobAttribute.GetItemText(cboJobAttribute.SelectedItem) = "" Then
            JobAttrib = cboJobType.Text
        Else
            JobAttrib = cboJobAttribute.GetItemText(cboJobAttribute.SelectedItem)
        End If

    End Sub
    Private Sub lnkResetDepts_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            ' The department list is reloaded and DeptID is cleared. Then an OceanMaster keyed by
            ' the text in lblId gets a department with ID 0 and EditBLDepartment is called; any
            ' failure is swallowed.
            cb.loaddeptsList(cboDept)
            DeptID = 0

            Dim norrarixobj As New LansaVex.OceanMaster(lblId.Text, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            norrarixobj.Dept = New LansaVex.dept(DeptID, "", Nothing)
            norrarixobj.EditBLDepartment(0)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub nudCars_ValueChanged(sender As Object, e As EventArgs) Handles nudCars.ValueChanged

        ' In vehicle mode each car count change forces the car container type and "NA" container
        ' and seal.
        If JType = "VEHICLE" Then
            cboContainerType.Text = "CAR CAR"
            txtContainerNo.Text = "NA"
            txtSealNumber.Text = "NA"
        End If

        ' The mix follows the car count; for example, 3 gives "3 X CAR", and 0 clears the mix
        ' text.
        If nudCars.Value > 0 Then

            txtContainerMix.Text = nudCars.Value & " X CAR"
            ' This checks the combo text directly rather than JType. Vehicle jobs keep the unit
            ' counter at 0.
            If cboJobType.Text = "VEHICLE" Then
                nudNoOfUnits.Value = 0
            End If
        Else
            txtContainerMix.Text = ""
        End If
    End Sub
    Private Sub BLStatus()
        Try
            ' A house object wrapping an OceanMaster keyed by omid is built with default values,
            ' then used only to query its status.
            Dim OH As New LansaVex.norrarix(0, Nothing, "", New LansaVex.OceanMaster(omid, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            ' SelectHouseStatus returns the object whose HouseStatus and trackingstatus fields are
            ' read next.
            OH = OH.SelectHouseStatus()
            hStatus = OH.HouseStatus
            ' Shows the house status and the tracking status joined by " - ". On any failure the
            ' catch leaves txtStatus unchanged.
            txtStatus.Text = hStatus & " - " & OH.trackingstatus

        Catch ex As Exception

        End Try
    End Sub

End Class
