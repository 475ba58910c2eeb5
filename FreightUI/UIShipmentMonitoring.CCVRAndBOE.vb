' Handles the customs steps of the shipment monitoring form: the CCVR assessment dates and status,
' and the bill of entry (BOE) record with its duty, vehicle values and post entries. The CCVR date
' pickers, the received checkbox and the status combo all drive each other through their event
' handlers, so setting one control can fire the handlers of the others. The date "01-01-2001" is
' used throughout as the value for a date that is not set. Saving a BOE runs validation first,
' then the record, vehicle and post-entry saves, and finally reloads the BOE list from storage.
Imports System.IO
Imports MailKit.Search
Imports LansaVex
Imports Stimulsoft.Report.Engine
Imports Stimulsoft.Report
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base
Imports Stimulsoft
Imports Stimulsoft.Report.Dictionary
Imports System.Data.SqlClient
Imports BrightIdeasSoftware

Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    Private Sub DateTimePicker1_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCCVRReceived.CloseUp
        Try
            ' Both dates are first pulled up to the IDF submitted date, and only then is issued
            ' compared with received. For example, with IDF on the 10th, received on the 8th and
            ' issued on the 12th, both become the 10th, neither later branch fires, and the
            ' received box is checked.
            If dtpCCVRReceived.Value.Date < dtpDateIDFSubmitted.Value.Date Or dtpCCVRDateIssued.Value.Date < dtpDateIDFSubmitted.Value.Date Then
                MsgBox("Date before IDF Submitted", MsgBoxStyle.Information, "CCVR Date")
                dtpCCVRDateIssued.Value = dtpDateIDFSubmitted.Value.Date
                dtpCCVRReceived.Value = dtpDateIDFSubmitted.Value.Date
            End If
            If dtpCCVRDateIssued.Value.Date > dtpCCVRReceived.Value.Date Then
                MsgBox("Date received cannot be later than issued", MsgBoxStyle.Information, "CCVR Dates")
                dtpCCVRDateIssued.Value = dtpCCVRReceived.Value
            ElseIf dtpCCVRReceived.Value.Date > Now.Date Then
                MsgBox("Date in future", MsgBoxStyle.Information, "CCVR Date")
                dtpCCVRReceived.Value = Now.Date
            ElseIf dtpCCVRReceived.Value.Date >= dtpCCVRDateIssued.Value.Date Then
                ' Checking the box fires chkbxFCVRReceived_CheckedChanged only if it was unchecked
                ' before. That handler then sets received to the issued date and the status to
                ' ASSESSMENT RECEIVED.
                chkbxCCVRReceived.Checked = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub chkbxFCVRReceived_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCCVRReceived.CheckedChanged
        ' Checked means the CCVR is received. If the issued date is still unset, both dates become
        ' today; otherwise received is copied from issued, so that received is never earlier than
        ' issued.
        If chkbxCCVRReceived.Checked Then
            dtpCCVRReceived.Enabled = True
            If dtpCCVRDateIssued.Value = "01-01-2001" Then
                dtpCCVRDateIssued.Value = Now.Date
                dtpCCVRReceived.Value = Now.Date
            ElseIf dtpCCVRDateIssued.Value > "01-01-2001" Then
                dtpCCVRReceived.Value = dtpCCVRDateIssued.Value
            End If
            If dtpCCVRDateIssued.Value = "01-01-2001" Then
                dtpCCVRDateIssued.Value = Now.Date
            End If
            cboCCVRStatus.Text = "ASSESSMENT RECEIVED"
        Else
            ' On uncheck the received date goes back to the unset value and the picker is locked,
            ' so the status and the dates stay consistent.
            dtpCCVRReceived.Value = "01-01-2001"
            cboCCVRStatus.Text = "YET TO FILE FOR ASSESSMENT"
            dtpCCVRReceived.Enabled = False
        End If
    End Sub

    Private Sub lnkPersonnel_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkCCVRPersonnel.LinkClicked
        ' Opens the personnel task dialog for the CCVR house and task as a modal window. The
        ' dialog is disposed once the user closes it.
        Dim newuiPersonnel As New UIProjectTask(norrarixID_CCVR, myEmployeeID, "", taskID_CCVR, "trackingfcvr")
        newuiPersonnel.ShowDialog()
        newuiPersonnel.Dispose()
    End Sub

    Private Sub chkbxPetitionResolved_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxPetitionResolved.CheckedChanged
        If chkbxPetitionResolved.Checked Then
            pnlPetitionResolved.Visible = True
            dtpCCVRDateResolved.Value = Now.Date
            ' The note is appended on a check unless the remarks already hold it, and is not removed
            ' on uncheck.
            Dim resolvedNote As String = " PETITION RESOLVED ON " + dtpCCVRDateResolved.Value.ToString("dd - MM - yyyy")
            If Not txtCCVRRemarks.Text.Contains(resolvedNote) Then txtCCVRRemarks.Text += resolvedNote
        Else
            pnlPetitionResolved.Visible = False
            dtpCCVRDateResolved.Value = "01-01-2001"
        End If
    End Sub

    Private Sub cboCCVRStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCCVRStatus.SelectedIndexChanged
        ' Each petition-related status ticks the petitioned box and stamps today as the petition
        ' date. Any other status clears the box but leaves the date alone.
        If cboCCVRStatus.Text = "ASSESSMENT PETITIONED" Or cboCCVRStatus.Text = "ASSESSMENT TO BE PETITIONED" Or cboCCVRStatus.Text = "AWAITING DOCS TO PETITION" Then
            chkbxCCVRPetitioned.Checked = True
            dtpCCVRDatePetitioned.Value = Now.Date
        Else
            chkbxCCVRPetitioned.Checked = False
        End If

        If cboCCVRStatus.Text = "ASSESSMENT ACCEPTED" Or cboCCVRStatus.Text = "ASSESSMENT RECEIVED" Then
            ' The checkbox handler overwrites the status text with ASSESSMENT RECEIVED, so the
            ' selected status is kept and restored after checking the box.
            Dim selectedStatus As String = cboCCVRStatus.Text
            chkbxCCVRReceived.Checked = True
            cboCCVRStatus.Text = selectedStatus
        End If
    End Sub

    Private Sub lvCCVRPending_FormatRow(sender As Object, e As FormatRowEventArgs) Handles lvCCVRPending.FormatRow
        Dim pakage As New package
        pakage = e.Model
        ' Critical is applied after QUERIED, so a row that is both shows red.
        If pakage.norrarix.fcvr.CCVRStatus = "QUERIED" Then e.Item.ForeColor = Color.Gray
        If pakage.norrarix.Critical Then e.Item.ForeColor = Color.Red
    End Sub

    Private Sub lvCCVRPending_KeyUp(sender As Object, e As KeyEventArgs) Handles lvCCVRPending.KeyUp
        ' F5 reloads the pending list. Because KeyUp fires after an arrow key has already moved
        ' the selection, the click handler then runs with the new row selected.
        If e.KeyData = Keys.F5 Then loadCCVRPendingShipment()
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            lvCCVRPending_Click(sender, e)
        End If
    End Sub

    Private Sub loadShipmentBOE()
        Try
            Dim pkg As New package
            ' If the load returns Nothing, the message is shown but the list is still given that
            ' value, and the count label is then set from whatever the list holds.
            Dim pkgArray As ArrayList = pkg.selectClientPackagesBOE
            If pkgArray Is Nothing Then MsgBox("BOE BLs could not be loaded")
            lvBOEStatus.SetObjects(pkgArray)
            lblBOEBLs.Text = lvBOEStatus.Items.Count & " BLs"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub loadShipmentBOEByHouseID()
        Dim pkg As New package
        Dim lstBl As New ArrayList
        Dim pkgArray As ArrayList = pkg.selectHouseItems()
        ' The query is deferred and is only enumerated when SetObjects reads it. Only packages
        ' whose house ID equals UnifiedHouseID are shown.
        Dim packageList = From p As package In pkgArray Where p.norrarix.norrarixid = UnifiedHouseID Select p
        lvBOEStatus.SetObjects(packageList)
    End Sub

    Private Sub KryptonLinkLabel2_LinkClicked(sender As Object, e As EventArgs)
        loadShipmentBOEByHouseID()
    End Sub


    Private Sub btnBOEAdd_Click(sender As Object, e As EventArgs) Handles btnBOEAdd.Click
        ' A DUTY PAID status without the duty paid box ticked is rejected before any dates are
        ' checked or anything is saved.
        If cboBOEStatus.Text = "DUTY PAID" And chkbxDutyPaid.Checked = False Then
            MsgBox("Please Check Duty Paid Box")
        Else
            CheckUpDateDates()
            'Do not provide for export houses and CCCVR NOT Received
            If DIR <> "Export" And jbType <> "EX-WAREHOUSING" And jbType <> "RE-EXPORT" Then
                If CCVRDate = "01-01-2001" Then
                    MsgBox("BL Assessment Not Complete in system")
                    Exit Sub
                ElseIf cboBOEStatus.Text = "" Then
                    MsgBox("BL Assessment Not Complete in system")
                    Exit Sub
                End If
            End If
            ' The saves run in this order and fillBOE comes last, so the list and the inputs are
            ' reloaded from the stored record after every save.
            BOEupdateinfo()
            SaveVehicleDetails()
            SavePostEntry()
            fillBOE()
        End If
    End Sub

    Private Sub SaveVehicleDetails()
        Try
            ' One object is reused for every row, and each field is overwritten before
            ' UpdateHouseVehiclesValues is called. The currency and rate come from the form and
            ' are the same for every vehicle, while FOB and duty come from each row. An exception
            ' stops the remaining rows and is shown in a message box.
            Dim vehicle As New norrarixvehicle
            For Each item As LansaVex.norrarixvehicle In lvVehicles.Objects
                With vehicle
                    .AssessedFOB = item.AssessedFOB
                    .CurrencyRate = txtDutyCurrencyRate.Text
                    .DutyAmount = item.DutyAmount
                    .DutyCurrency = cboCurrency.Text
                    .norrarixvehicleid = item.norrarixvehicleid
                    .UpdateHouseVehiclesValues()
                End With
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Vehicle Details")
        End Try
    End Sub

    Private Sub fillBOE()
        Try
            Dim stb As New trackingboe
            Dim stbs As Collections.ArrayList
            Dim stbi As trackingboe
            Dim lviTmp As ListViewItem
            ' The list is cleared first, so a Nothing result from selecttrackingboe leaves it
            ' empty.
            lvBOE.Items.Clear()
            stbs = stb.selecttrackingboe(norrarixID_BOE)
            If stbs IsNot Nothing Then
                For Each stbi In stbs
                    ' The column order set here is the same order fillBOE reads by index further
                    ' down. Adding, removing or moving a column means changing both places.
                    lviTmp = New ListViewItem(stbi.boenumber)
                    With lviTmp.SubItems
                        .Add(stbi.dateendorsed)
                        ' IIf evaluates both branches. The unset paid date is shown as the text
                        ' "Duty Not Paid", and the check at index 2 below depends on that exact
                        ' text.
                        .Add(IIf(stbi.datedutypaid = CDate("01/01/2001"), "Duty Not Paid", stbi.datedutypaid))
                        ' Column 3 holds the formatted amount for display and column 4 holds the
                        ' raw value that is read back into the input. For example, 12345.6 shows
                        ' as "12,345.60" in column 3, while "12345.6" goes to txtDutyAmount.
                        .Add(FormatNumber(stbi.DutyAmount, 2))
                        .Add(stbi.DutyAmount)
                        .Add(stbi.BOERemarks)
                        .Add(stbi.UnifiedManifest)
                        .Add(stbi.OfficeTrackingNo)
                        .Add(stbi.DutyAdviceDate)
                        .Add(stbi.BOEStatus)
                        .Add(stbi.DutyCurrency)
                        .Add(stbi.BOEDateUpdated)
                        .Add(stbi.OffenceReason)
                        .Add(stbi.PenaltyRaised)
                        .Add(stbi.DutyDifference)
                        .Add(stbi.OffenseDate)
                        .Add(stbi.FOB)
                        .Add(stbi.FOBCurrency)
                        .Add(stbi.CurrencyRate)
                        .Add(stbi.DutyPaidByEntity)
                    End With
                    lvBOE.Items.Add(lviTmp)
                Next
            End If

            ' The form is filled only when exactly one bill of entry exists; with none or several,
            ' the inputs keep whatever they held before. Any conversion failure below jumps to the
            ' Catch, which shows it, and the fields after it are left unchanged.
            If lvBOE.Items.Count = 1 Then
                With lvBOE.Items(0)
                    txtBOE.Text = .Text
                    ' The column text is converted back to a date by Visual Basic's implicit
                    ' conversion, which uses the current culture.
                    dtpEndorsed.Value = .SubItems.Item(1).Text
                    txtDutyAmount.Text = .SubItems.Item(4).Text
                    If .SubItems.Item(2).Text = "Duty Not Paid" Then
                        chkbxDutyPaid.Checked = False
                    Else
                        chkbxDutyPaid.Checked = True
                        dtpDutyPaid.Value = .SubItems.Item(2).Text
                    End If
                    txtBOERemarks.Text = .SubItems.Item(5).Text
                    ' CBool parses the "True" or "False" text that was written from
                    ' UnifiedManifest.
                    If CBool(.SubItems.Item(6).Text) Then
                        chkbxBOEUnifiedManifest.Checked = True
                    Else
                        chkbxBOEUnifiedManifest.Checked = False
                    End If
                    txtOfficeTrackingNo1.Text = .SubItems.Item(7).Text
                    dtpDutyAdviceDate.Value = .SubItems.Item(8).Text
                    cboBOEStatus.Text = .SubItems.Item(9).Text
                    cboCurrency.Text = .SubItems.Item(10).Text
                    dtpBOEDateUpdated.Value = .SubItems.Item(11).Text
                    txtCoreOffence.Text = .SubItems.Item(12).Text
                    txtPenaltyRaised.Text = .SubItems.Item(13).Text
                    txtDutyDifference.Text = .SubItems.Item(14).Text
                    dtpDutyOffenseDate.Value = .SubItems.Item(15).Text
                    txtFOB.Text = .SubItems.Item(16).Text
                    cboFOBCurrency.Text = .SubItems.Item(17).Text
                    txtDutyCurrencyRate.Text = .SubItems.Item(18).Text
                    cboDutyPaidBy.Text = .SubItems.Item(19).Text
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BOEsaveinfo()
        Try
            Dim boe As New trackingboe
            Dim norrarix As New norrarix(norrarixID_BOE)
            With boe
                ' The BOE number is stored upper-cased. An unticked duty paid box stores the unset
                ' date, and fillBOE later reads that date back as "Duty Not Paid".
                .boenumber = txtBOE.Text.ToUpper
                .dateendorsed = dtpEndorsed.Value.Date
                .myitem = norrarix
                .DutyAmount = txtDutyAmount.Text
                .DutyCurrency = cboCurrency.Text
                If chkbxDutyPaid.Checked Then
                    .DutyPaid = True
                    .datedutypaid = dtpDutyPaid.Value.Date
                Else
                    .DutyPaid = False
                    .datedutypaid = CDate("01-01-2001")
                End If
                .BOERemarks = txtBOERemarks.Text
                If Me.chkbxBOEUnifiedManifest.Checked Then
                    .UnifiedManifest = True
                Else
                    .UnifiedManifest = False
                End If
                .DutyAdviceDate = dtpDutyAdviceDate.Value.Date
                .BOEStatus = cboBOEStatus.Text
                .BOEDateUpdated = dtpBOEDateUpdated.Value.Date
                .User = New User(myuserid)
            End With
            ' The list reload and the optional email only happen when addtrackingboe returns True.
            ' The email sends the remarks to the consignee address, but only if that address
            ' passes IsValidEMailAddress.
            If boe.addtrackingboe Then
                lblBOESaveResults.Text = "Save successful"
                loadShipmentBOE()
                If chkbxBOESendEmail.Checked Then
                    If ModMain.IsValidEMailAddress(txtBOEConsigneeEmail.Text) Then
                        If ld.SendMailOneAttachment(txtBOEConsigneeEmail.Text, _emailSubject, txtBOERemarks.Text, "") Then
                            lblBOESaveResults.Text = "Email Sent"
                        Else
                            lblBOESaveResults.Text = "Email not Sent"
                        End If
                    Else
                        MessageBox.Show("Email not valid")
                    End If
                End If
            Else
                lblBOESaveResults.Text = "Not saved"
            End If
            ' The worker and BOEcleaner run whether or not the save succeeded. They are skipped
            ' only if an exception is thrown earlier in the method.
            worker.Start()
            BOEcleaner()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Bill of Entry")
        End Try
    End Sub

    Private Sub SavePostEntries()
        Try
            ' One postentry instance is reused, and every field is reassigned for each row before
            ' addpostentry is called. Only the row's own ID, entry number, date, reason and
            ' remarks come from the list.
            Dim pe As New postentry
            Dim house As norrarix

            For Each item As LansaVex.postentry In lvPackages.Objects
                With pe
                    .postentryid = item.postentryid
                    .EntryNumber = item.EntryNumber
                    ' Every row is saved against NorrarixID_Delivery, whatever house the row was
                    ' loaded with.
                    house = New norrarix(NorrarixID_Delivery)
                    .NorraRix = house
                    .postentryDate = item.postentryDate
                    .ReasonCode = item.ReasonCode
                    .Remarks = item.Remarks
                    .addpostentry()
                End With
            Next
        Catch ex As Exception

        End Try
    End Sub

End Class
