' Loads, edits and saves the release and delivery record for the house held in
' NorrarixID_Delivery. It copies a trackingrelease into checkboxes, date pickers and text boxes,
' keeps those controls consistent through their change handlers, and writes them back through
' trackingrelease. The form controls are the shared state. Setting one checkbox fires other
' handlers, so the order in which a method sets a box and then its date decides which date
' survives. The string 01-01-2001 stands for "no date" throughout. Bill-of-lading selection and
' search set UnifiedHouseID and reload the form's lists.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports LansaVex
Imports MimeKit
Imports MailKit.Net.Smtp
Imports MailKit
Imports HtmlAgilityPack
Imports MailKit.Net.Imap
Imports System.Net.Mail
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports System.Drawing.Printing
Imports Microsoft.ReportingServices.ReportProcessing.ReportObjectModel
Partial Public Class UIShipmentMonitoring
    Inherits Form


    ''' <summary>
    ''' Shows the packages that have a shortage for the current house in lvPackages. The empty
    ''' ArrayList created first is replaced by the query result.
    ''' </summary>
    Private Sub loadShipmentPkgs()
        Dim pkg As New package
        Dim pkglist As New ArrayList
        pkglist = pkg.SelectPackageShortageByHouse(NorrarixID_Delivery)
        lvPackages.SetObjects(pkglist)
    End Sub

    ''' <summary>
    ''' CheckUpDateDates runs before the update, so any date adjustments it makes are in the pickers
    ''' when Releaseupdateinfo reads them.
    ''' </summary>
    Private Sub btnReleaseAdd_Click(sender As Object, e As EventArgs) Handles btnReleaseAdd.Click
        CheckUpDateDates()
        Call Releaseupdateinfo()


    End Sub
    ''' <summary>
    ''' Copies the stored release of the current house into the edit controls. Controls are filled
    ''' only when exactly one release row comes back. With zero or several rows the list still shows
    ''' them, but the controls keep their previous values.
    ''' </summary>
    Private Sub fillRelease()
        Try

            Dim release As New trackingrelease
            lvRelease1.Items.Clear()
            Dim releaseHouses As ArrayList
            releaseHouses = release.selecttrackingrelease(NorrarixID_Delivery)
            lvRelease1.SetObjects(releaseHouses)

            ' Selecting the single row makes it the only SelectedObjects entry, so the loop below
            ' runs once.
            If lvRelease1.Items.Count = 1 Then
                lvRelease1.Items(0).Selected = True
                For Each item As trackingrelease In lvRelease1.SelectedObjects
                    Dim result As trackingrelease = item
                    'Preventive
                    If item.Preventive = True Then
                        chkbxReleasePreventive.Checked = True
                    Else
                        chkbxReleasePreventive.Checked = False

                    End If
                    dtpReleasePreventiveDate.Value = item.PreventiveDate
                    ' If no preventive date is stored but a release date exists, the release date
                    ' is used. For example, a stored placeholder with a release on day 10 checks
                    ' the box and sets the preventive date to day 10.
                    If dtpReleasePreventiveDate.Value = "01-01-2001" And dtpDelDateReleased.Value.Date > "01-01-2001" Then
                        chkbxReleasePreventive.Checked = True
                        dtpReleasePreventiveDate.Value = dtpDelDateReleased.Value
                    End If
                    txtReleasePreventiveRemarks.Text = item.PreventiveRemarks
                    ' Any change of this box fires KryptonCheckBox4_CheckedChanged, which also
                    ' checks the preventive box if it is clear and sets the gate-out picker. The
                    ' stored date below then overwrites that picker.
                    If item.GatedOut = True Then
                        chkbxGatedOut.Checked = True
                    Else
                        chkbxGatedOut.Checked = False
                    End If

                    dtpGateOut.Value = result.GatedOutDate
                    ' Same fallback as for the preventive date: a gate-out date missing while a
                    ' release date exists is replaced by the release date.
                    If dtpGateOut.Value.Date = "01-01-2001" And dtpDelDateReleased.Value.Date > "01-01-2001" Then
                        chkbxGatedOut.Checked = True
                        dtpGateOut.Value = dtpDelDateReleased.Value
                    End If

                    If result.Warehouse = True Then
                        chkbxWarehouse.Checked = True
                    Else
                        chkbxWarehouse.Checked = False

                    End If
                    If result.delivered = True Then
                        chkbxDelivered.Checked = True


                    Else
                        chkbxDelivered.Checked = False
                    End If
                    If result.CompanyDelivery = True Then
                        chkbxCompanyDelivery.Checked = True
                    Else
                        chkbxCompanyDelivery.Checked = False
                    End If
                    If result.ReadyForBilling = True Then
                        chkbxDeliveryReadyForBilling.Checked = True
                    Else
                        chkbxDeliveryReadyForBilling.Checked = False
                    End If
                    txtDeliveryReceivedBy.Text = result.ReceivedBy
                    txtDeliveryWaybillNo.Text = result.WaybillNo

                    txtDeliveryRemarks.Text = result.DeliveryRemarks
                    dtpDateDelivered.Value = item.datedelivered
                    dtpDeliveryDateUpdated.Value = item.DateUpdated

                    ' selecttrackingrelease does not read the closed date, so it comes back as
                    ' Date.MinValue, which the picker rejects.
                    If item.dateClosed <> Date.MinValue Then dtpDateClosed.Value = item.dateClosed
                    txtDemmurageDeliveryCharges.Text = result.DelDemurrageAmount
                    txtDemurrageDeliveryPaidByCompany.Text = item.DelDemurragePaidByCompany
                    txtDemurrageDeliveryPaidByConsignee.Text = item.DelDemurragePaidByConsignee

                Next
            End If
        Catch ex As Exception
            ' Any failure while loading clears the edit controls, so a half-filled record is not
            ' left on screen before the message appears.
            Call Releasecleaner()
            MsgBox(ex.Message, vbExclamation, "Release")
        End Try

    End Sub
    ''' <summary>
    ''' Builds a new trackingrelease from the controls and adds it with addtrackingrelease. The
    ''' update path in Releaseupdateinfo also sends dateClosed, the employee and the demurrage
    ''' fields; this method does not. After the attempt the form is cleared, whether or not the add
    ''' succeeded.
    ''' </summary>
    Private Sub Releasesaveinfo()
        'trackingrelease
        Try
            Dim relhouse As New trackingrelease
            ' Only NorrarixID_Delivery and cboDeliveryPlace.Text come from the form. Every other
            ' argument is a fixed value.
            Dim house As New norrarix(NorrarixID_Delivery, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "Terms", Nothing, Nothing, Nothing, cboDeliveryPlace.Text, "", "", Nothing, "", "", "", "", "", Nothing)
            With relhouse
                .releasedate = dtpDelDateReleased.Value.Date
                .releaseitem = house
                ' An unchecked box stores the 01-01-2001 no-date value instead of whatever the
                ' picker shows. The preventive and gate-out pairs below follow the same rule.
                If chkbxDelivered.Checked = True Then
                    .datedelivered = dtpDateDelivered.Value.Date
                    .delivered = True
                Else
                    .datedelivered = "01-01-2001"
                    .delivered = False
                End If

                If chkbxReleasePreventive.Checked = True Then
                    .Preventive = True
                    .PreventiveDate = dtpReleasePreventiveDate.Value.Date
                Else
                    .Preventive = False
                    .PreventiveDate = "01-01-2001"
                End If

                .PreventiveRemarks = txtReleasePreventiveRemarks.Text
                If chkbxGatedOut.Checked = True Then
                    .GatedOut = True
                    .GatedOutDate = dtpGateOut.Value.Date
                    .GatedOutRemarks = txtGateOutRemarks.Text
                Else
                    .GatedOut = False
                    .GatedOutDate = "01-01-2001"
                End If
                If chkbxWarehouse.Checked = True Then
                    .Warehouse = True
                Else
                    .Warehouse = False
                End If

                If chkbxCompanyDelivery.Checked = True Then
                    .CompanyDelivery = True
                Else
                    .CompanyDelivery = False

                End If

                If chkbxDeliveryReadyForBilling.Checked = True Then
                    .ReadyForBilling = True
                Else
                    .ReadyForBilling = False
                End If
                .ReceivedBy = txtDeliveryReceivedBy.Text
                .WaybillNo = txtDeliveryWaybillNo.Text
                If chkbxDeliveryBilled.Checked = True Then
                    .Billed = True
                Else

                    .Billed = False
                End If

                .DeliveryRemarks = txtDeliveryRemarks.Text
                .User = New User(myuserid)
                .DateUpdated = Now.Date

            End With

            ' The pending-shipment list is reloaded only on success. worker.Start and the clearing
            ' run in both cases.
            If relhouse.addtrackingrelease = True Then
                Me.lblReleaseSaveResults.Text = "Save successful"
                Call loadDeliveryPendingShipment()
            Else
                Me.lblReleaseSaveResults.Text = "Not saved"
            End If
            worker.Start()
            Call Releasecleaner()
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Release")
        End Try


    End Sub

    ''' <summary>
    ''' Resets every release and delivery control. Unchecking the delivered box fires its handler,
    ''' which writes the no-date value and clears ready-for-billing; today's date is then put in the
    ''' delivered picker.
    ''' </summary>
    Private Sub Releasecleaner()
        chkbxDelivered.Checked = False
        dtpDateDelivered.Value = Now.Date
        txtDeliveryReceivedBy.Text = ""
        txtDeliveryRemarks.Text = ""
        chkbxDelivered.Checked = False
        chkbxDeliveryBilled.Checked = False
        chkbxDeliveryReadyForBilling.Checked = False
        chkbxCompanyDelivery.Checked = False
        ' Unchecking gated-out fires its handler, which re-checks the preventive box. The
        ' preventive box is therefore cleared after this line, which also disables its picker.
        chkbxGatedOut.Checked = False
        chkbxWarehouse.Checked = False
        txtDeliveryReceivedBy.Text = ""
        txtDeliveryWaybillNo.Text = ""
        txtDeliveryRemarks.Text = ""


        chkbxReleasePreventive.Checked = False
        txtReleasePreventiveRemarks.Text = ""
        ' The integer 0 is turned into the text "0", so the demurrage boxes show zero rather than
        ' blank.
        txtDemmurageDeliveryCharges.Text = 0
        txtDemurrageDeliveryPaidByCompany.Text = 0
        txtDemurrageDeliveryPaidByConsignee.Text = 0

    End Sub

    ''' <summary>
    ''' Clears the controls, then replaces the today value that Releasecleaner put in the delivered
    ''' picker with the no-date value, alongside the release date.
    ''' </summary>
    Private Sub btnReleaseCancel_Click(sender As Object, e As EventArgs) Handles btnReleaseCancel.Click
        Call Releasecleaner()

        dtpDelDateReleased.Value = "01-01-2001"
        dtpDateDelivered.Value = "01-01-2001"
    End Sub

    ''' <summary>
    ''' Validates the selection, builds a trackingrelease from every control and saves it with
    ''' edittrackingrelease. On success it also saves shortages and reloads the pending list and the
    ''' release controls. On failure only the status label changes.
    ''' </summary>
    Private Sub Releaseupdateinfo()
        Try
            ' Zero means no house is selected, so nothing is built or sent.
            If NorrarixID_Delivery = 0 Then
                MsgBox("Please select BL")
                Exit Sub
            End If

            ' A delivered shipment must carry a delivery place, because cboDeliveryPlace.Text is
            ' passed into the norrarix below.
            If chkbxDelivered.Checked = True And cboDeliveryPlace.Text = "" Then
                MsgBox("Please Select Delivery Type")
                cboDeliveryPlace.Focus()
                Exit Sub
            End If
            Dim relhouse As New trackingrelease
            ' Only NorrarixID_Delivery and cboDeliveryPlace.Text come from the form. Every other
            ' argument is a fixed value.
            Dim house As New norrarix(NorrarixID_Delivery, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "Terms", Nothing, Nothing, Nothing, cboDeliveryPlace.Text, "", "", Nothing, "", "", "", "", "", Nothing)
            With relhouse
                .releasedate = dtpDelDateReleased.Value.Date
                .releaseitem = house
                If chkbxDelivered.Checked = True Then
                    .datedelivered = dtpDateDelivered.Value.Date
                    .delivered = True
                Else
                    .datedelivered = "01-01-2001"
                    .delivered = False
                End If

                If chkbxReleasePreventive.Checked = True Then
                    .Preventive = True
                    .PreventiveDate = dtpReleasePreventiveDate.Value.Date
                Else
                    .Preventive = False
                    .PreventiveDate = "01-01-2001"
                End If

                .PreventiveRemarks = txtReleasePreventiveRemarks.Text
                If chkbxGatedOut.Checked = True Then
                    .GatedOut = True
                    .GatedOutDate = dtpGateOut.Value.Date
                    .GatedOutRemarks = txtGateOutRemarks.Text
                Else
                    .GatedOut = False
                    .GatedOutDate = "01-01-2001"
                    ' Unlike the checked branch, the remarks are still sent here, so gate-out
                    ' remarks are kept even when the box is clear.
                    .GatedOutRemarks = txtGateOutRemarks.Text
                End If
                If chkbxWarehouse.Checked = True Then
                    .Warehouse = True
                Else
                    .Warehouse = False
                End If

                If chkbxCompanyDelivery.Checked = True Then
                    .CompanyDelivery = True
                Else
                    .CompanyDelivery = False

                End If

                If chkbxDeliveryReadyForBilling.Checked = True Then
                    .ReadyForBilling = True
                Else
                    .ReadyForBilling = False
                End If
                .dateClosed = dtpDateClosed.Value.Date

                .ReceivedBy = txtDeliveryReceivedBy.Text
                .WaybillNo = txtDeliveryWaybillNo.Text
                If chkbxDeliveryBilled.Checked = True Then
                    .Billed = True
                Else

                    .Billed = False
                End If

                .DeliveryRemarks = txtDeliveryRemarks.Text
                .User = New User(myuserid)
                .DateUpdated = Now.Date
                ' delEmployeeID and myuserid come from outside this method and are wrapped in new
                ' objects, not looked up here.
                .Employee = New employee(delEmployeeID)
                .DelDemurragePaidDate = dtpDateDemurrageDeliveryPaid.Value.Date
                .DelDemurragePaidByConsignee = txtDemurrageDeliveryPaidByConsignee.Text
                .DelDemurragePaidByCompany = txtDemurrageDeliveryPaidByCompany.Text
                .DelDemurrageAmount = txtDemmurageDeliveryCharges.Text
            End With

            ' fillRelease runs last, so the controls show what was stored after the save rather
            ' than what was typed.
            If relhouse.edittrackingrelease = True Then
                Me.lblReleaseSaveResults.Text = "Update successful"
                Call SaveShortages()
                Call loadDeliveryPendingShipment()
                Call fillRelease()
            Else
                Me.lblReleaseSaveResults.Text = "Not updated"
            End If
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Release")
        End Try

    End Sub

    ''' <summary>
    ''' Runs when the delivered date dropdown closes and pulls the other dates into line with the
    ''' picked delivery date. Example: released on day 10 and delivered picked as day 8 moves the
    ''' release to day 8. The last block then sees delivered on or after released, so it checks
    ''' delivered and fills any clear preventive or gate-out box with day 8.
    ''' </summary>
    Private Sub dtpdatedelivered_CloseUp(sender As Object, e As EventArgs) Handles dtpDateDelivered.CloseUp
        Try
            ' The no-date value is excluded so that a cleared delivery date never drags the
            ' release date back.
            If dtpDateDelivered.Value.Date < dtpDelDateReleased.Value.Date And dtpDateDelivered.Value.Date <> "01-01-2001" Then
                MsgBox("Date delivered cannot come before date Terminal release done", vbInformation, "Release Dates")
                dtpDelDateReleased.Value = dtpDateDelivered.Value
            End If

            ' A future date is reset to now and the method stops, so none of the later adjustments
            ' run for that pick.
            If dtpDateDelivered.Value.Date > Now.Date Then
                MsgBox("Delivery date cannot be in the future", vbInformation, "Delivery Date")
                dtpDateDelivered.Value = Now
                Exit Sub
            End If
            ' A delivery earlier than the preventive date moves a checked preventive date back to
            ' the delivery date, and checks gate-out at that date if it was clear.
            If dtpDateDelivered.Value.Date < dtpReleasePreventiveDate.Value.Date And dtpDateDelivered.Value.Date <> "01-01-2001" Then
                If chkbxReleasePreventive.Checked = True Then
                    chkbxReleasePreventive.Checked = True
                    dtpReleasePreventiveDate.Value = dtpDateDelivered.Value
                End If
                If chkbxGatedOut.Checked = False Then
                    chkbxGatedOut.Checked = True
                    dtpGateOut.Value = dtpDateDelivered.Value
                End If
            End If
            If dtpDateDelivered.Value.Date >= dtpDelDateReleased.Value.Date Then
                ' Checking the box first fires its handler, which puts today in the picker. The
                ' delivery date is assigned afterwards so it is the value kept; gate-out works the
                ' same way.
                If chkbxReleasePreventive.Checked = False Then
                    chkbxReleasePreventive.Checked = True
                    dtpReleasePreventiveDate.Value = dtpDateDelivered.Value
                End If
                If chkbxGatedOut.Checked = False Then
                    chkbxGatedOut.Checked = True
                    dtpGateOut.Value = dtpDateDelivered.Value
                End If
                chkbxDelivered.Checked = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any change of gated-out, checked or cleared, checks the preventive box if it is clear.
    ''' Checking puts today in the gate-out picker; clearing puts the no-date value.
    ''' </summary>
    Private Sub KryptonCheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxGatedOut.CheckedChanged
        If chkbxReleasePreventive.Checked = False Then
            chkbxReleasePreventive.Checked = True

        End If
        If chkbxGatedOut.Checked = True Then
            dtpGateOut.Value = Now.Date
        Else
            chkbxGatedOut.Checked = False

            dtpGateOut.Value = "01-01-2001"

        End If
    End Sub

    ''' <summary>
    ''' Clearing delivered blanks its date and drops ready-for-billing. Checking stamps today and,
    ''' when the preventive box is clear, checks preventive and gate-out and backdates both to the
    ''' release date. The dates are assigned after the boxes so they replace the today values the
    ''' box handlers write.
    ''' </summary>
    Private Sub chkbxDelivered_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxDelivered.CheckedChanged
        If chkbxDelivered.Checked = False Then
            dtpDateDelivered.Value = "01-01-2001"
            chkbxDeliveryReadyForBilling.Checked = False
        Else
            dtpDateDelivered.Value = Now.Date
            If chkbxReleasePreventive.Checked = False Then
                chkbxReleasePreventive.Checked = True
                chkbxGatedOut.Checked = True
                dtpReleasePreventiveDate.Value = dtpDelDateReleased.Value
                dtpGateOut.Value = dtpDelDateReleased.Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Company delivery can stay checked only while delivered is checked. Otherwise the handler
    ''' unchecks it again, and that re-entry takes the else branch with no further change.
    ''' </summary>
    Private Sub chkbxIssuesWithDelivery_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCompanyDelivery.CheckedChanged
        If chkbxCompanyDelivery.Checked = True Then
            If chkbxDelivered.Checked = False Then
                chkbxCompanyDelivery.Checked = False

            End If
        Else
            chkbxCompanyDelivery.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Checking ready-for-billing on an undelivered shipment marks it delivered. It then forces
    ''' preventive and gate-out on, with the release date as both dates, overriding the today values
    ''' the cascaded handlers set.
    ''' </summary>
    Private Sub chkbxDeliveryReadyForBilling_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxDeliveryReadyForBilling.CheckedChanged
        If chkbxDeliveryReadyForBilling.Checked = True Then
            If chkbxDelivered.Checked = False Then
                chkbxDelivered.Checked = True
                chkbxReleasePreventive.Checked = True
                dtpReleasePreventiveDate.Value = dtpDelDateReleased.Value
                chkbxGatedOut.Checked = True
                dtpGateOut.Value = dtpDelDateReleased.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Billed can stay checked only while ready-for-billing is checked; otherwise the handler
    ''' reverses the tick.
    ''' </summary>
    Private Sub chkbxDeliveryBilled_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxDeliveryBilled.CheckedChanged
        If chkbxDeliveryBilled.Checked = True Then
            If chkbxDeliveryReadyForBilling.Checked = False Then

                chkbxDeliveryBilled.Checked = False

            End If
        Else
            chkbxDeliveryBilled.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' F5 reloads the pending list. Up and Down reuse the click handler, so moving the selection
    ''' with the keyboard loads the row just as a mouse click does.
    ''' </summary>
    Private Sub lvDeliveryPending_KeyUp(sender As Object, e As KeyEventArgs) Handles lvDeliveryPending.KeyUp
        If e.KeyData = Keys.F5 Then
            Call loadDeliveryPendingShipment()
        End If
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            Call lvDeliveryPending_Click(sender, e)
        End If
    End Sub



    ''' <summary>
    ''' Checking enables the picker and defaults it to today. Callers that need another date must
    ''' assign it after checking the box.
    ''' </summary>
    Private Sub chkbxReleasePreventive_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxReleasePreventive.CheckedChanged
        If chkbxReleasePreventive.Checked = True Then
            Me.dtpReleasePreventiveDate.Enabled = True
            Me.dtpReleasePreventiveDate.Value = Now.Date
        Else
            Me.dtpReleasePreventiveDate.Enabled = False
            Me.dtpReleasePreventiveDate.Value = "01-01-2001"
        End If
    End Sub

    ''' <summary>
    ''' UICurrentShipment reports its choice through NewBillofLading. The variable is cleared after
    ''' use so that a later dialog closed without a choice hits the early exit. Setting txtBL.Text
    ''' also fires txtBL_TextChanged before the house lookup and search run.
    ''' </summary>
    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click
        Try
            UICurrentShipment.ShowDialog()
            If NewBillofLading = "" Then Exit Sub
            txtBL.Text = NewBillofLading
            NewBillofLading = ""
            If txtBL.Text.Length > 0 Then
                Dim hse As New norrarix
                hse = hse.selectHouseByHseLading(txtBL.Text)
                UnifiedHouseID = hse.norrarixid
                ' The search repeats the lookup by bill of lading and loads every list by the
                ' house ID.
                btnSearch.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try

            Dim hse As New norrarix
            ' hseBL keeps the searched bill of lading alongside the UnifiedHouseID found for it.
            hseBL = txtBL.Text
            hse = hse.selectHouseByHseLading(txtBL.Text)
            UnifiedHouseID = hse.norrarixid

            Call LoadAllListsByHouseID()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Empty text clears FlagSingleHouse. Four or more characters reload the lists by bill of
    ''' lading on every keystroke; one to three characters do nothing.
    ''' </summary>
    Private Sub txtBL_TextChanged(sender As Object, e As EventArgs) Handles txtBL.TextChanged
        If txtBL.Text = "" Then
            FlagSingleHouse = False
        Else
            If txtBL.TextLength > 3 Then
                LoadAllListsByHouseBL()
            End If
        End If
    End Sub

    Private Sub lnkWarehousePackages_LinkClicked(sender As Object, e As EventArgs) Handles lnkWarehousePackages.LinkClicked
        ' Opens the package form modally for the current house and client. It is disposed
        ' explicitly because a form shown with ShowDialog is not disposed when it closes.
        Dim frmwarehouse As New AddPackage(BillOfLadingNo_Delivery, NorrarixID_Delivery, New client(ClientID_Delivery, ClientName_Delivery, "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing), 0D)
        frmwarehouse.ShowDialog()
        frmwarehouse.Dispose()
    End Sub

    ''' <summary>
    ''' Only the cells of the OlvColumn95 column are coloured. A package with CCVRDays of 3 or more
    ''' turns red, while 2 stays unchanged.
    ''' </summary>
    Private Sub lvCCVRPending_FormatCell(sender As Object, e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvCCVRPending.FormatCell
        If e.ColumnIndex = OlvColumn95.Index Then
            Dim fpkg As package = e.Model

            If fpkg.CCVRDays > 2 Then
                e.SubItem.BackColor = Color.Red
            End If
        End If
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel1.LinkClicked

        ' Shown modelessly, so the user can keep working on this form and open several package
        ' windows.
        Dim uiPkgs As New UIPackageItemCollection(NorrarixID_Delivery)
        uiPkgs.Show()

    End Sub

    ''' <summary>
    ''' Edits to the Shortages column are checked before they are accepted. An empty value cancels
    ''' the edit, and a negative one is clamped, so -3 is stored as 0. Other columns pass through
    ''' untouched.
    ''' </summary>
    Private Sub lvPackages_CellEditFinishing(sender As Object, e As BrightIdeasSoftware.CellEditEventArgs) Handles lvPackages.CellEditFinishing
        Try
            If e.Column.AspectName = "Shortages" Then
                If e.NewValue.ToString = String.Empty Then e.Cancel = True
                If e.NewValue < 0 Then e.NewValue = 0
            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
