' Handles the shipping line release section of the shipment monitoring form, along with handlers
' for duty paid status, document dates, compliance staff, terminals and list search boxes. Records
' are keyed by form-level ids such as NorrarixID_ShippingLine, OceanMasterID_Exam and
' OceanMasterID_delivery, which the handlers read but never set. The Add button runs an update,
' then fillShippingLine reads the stored row back into the controls, so the screen shows what was
' saved. The checkbox handlers chain: ticking D.O. release ticks charges paid, whose own handler
' then dates and enables the release date picker.
Imports BrightIdeasSoftware
Imports LansaVex

Partial Public Class UIShipmentMonitoring
    Inherits Form

    ''' <summary>
    ''' Only the duty paid date column is checked; a row whose date part equals the fixed date gets
    ''' white text in that cell. Any error, such as a model that is not a package, leaves the cell
    ''' as it was.
    ''' </summary>
    Private Sub lvDeliveryPending_FormatCell(sender As Object, e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvDeliveryPending.FormatCell
        Try

            If e.Column.AspectName = "norrarix.boe.datedutypaid" Then
                Dim pkg As New package(0)
                pkg = e.Model
                If pkg.norrarix.boe.datedutypaid.Date = CDate("01-01-2001") Then
                    e.SubItem.ForeColor = Color.White
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Only DateDocReceived is set on a record built for NorrarixID_IDF; the other constructor
    ''' arguments are defaults. A False result and an exception both show a message, and the
    ''' exception's text is added.
    ''' </summary>
    Private Sub dtpDateDocumentReceived_CloseUp(sender As Object, e As System.EventArgs) Handles dtpDateDocumentReceived.CloseUp
        Try
            Dim i As New norrarix(NorrarixID_IDF, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            i.DateDocReceived = dtpDateDocumentReceived.Value.Date
            If Not i.UpdateDateDocsReceived() Then MsgBox("Date not saved")
        Catch ex As Exception
            MsgBox("Date not saved: " & ex.Message)

        End Try
    End Sub
    Private Sub StiComboBox1_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboBOEStatus.SelectionChangeCommitted
        Try
            ' Committing "DUTY PAID" ticks the duty-paid box. Every other status
            ' clears the box.
            If cboBOEStatus.Text = "DUTY PAID" Then
                chkbxDutyPaid.Checked = True
            Else
                chkbxDutyPaid.Checked = False
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Every change that leaves text in the box resets the endorsed date to today, so typing "123"
    ''' sets it three times. Clearing the box keeps the last date.
    ''' </summary>
    Private Sub txtBOE_TextChanged(sender As Object, e As EventArgs) Handles txtBOE.TextChanged
        If txtBOE.TextLength > 0 Then
            dtpEndorsed.Value = Now.Date
        End If
    End Sub


    ''' <summary>
    ''' With no selection, CType gives Nothing and reading employeeid throws; the catch leaves
    ''' complEmployeeID at its previous value.
    ''' </summary>
    Private Sub cboCompliancePersonnel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCompliancePersonnel.SelectedIndexChanged
        Try
            complEmployeeID = CType(cboCompliancePersonnel.SelectedItem, employee).employeeid
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Non-empty text filters lvPending to rows matching it and highlights the matches. Empty text
    ''' removes both the filter and the highlight renderer.
    ''' </summary>
    Private Sub txtIDFSearchList_TextChanged(sender As Object, e As EventArgs) Handles txtIDFSearchList.TextChanged
        Try
            If Not String.IsNullOrEmpty(txtIDFSearchList.Text) Then
                Dim filter As New BrightIdeasSoftware.TextMatchFilter(lvPending, txtIDFSearchList.Text)
                lvPending.ModelFilter = filter
                lvPending.DefaultRenderer = New BrightIdeasSoftware.HighlightTextRenderer(filter)
            Else
                lvPending.ModelFilter = Nothing
                lvPending.DefaultRenderer = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' An empty ContainersDelivered entry cancels the edit and nothing is saved.
    ''' </summary>
    Private Sub lvContainersLeft_CellEditFinishing(sender As Object, e As CellEditEventArgs) Handles lvContainersLeft.CellEditFinishing
        If e.Column.AspectName = "ContainersDelivered" Then
            If e.NewValue.ToString = String.Empty Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        Dim ft = CType(e.RowObject, OceanMaster)
        ' The update uses the form-level OceanMasterID_delivery, not the edited row. CInt raises
        ' on text such as "abc", and there is no Try in this handler. The delivered list is
        ' reloaded only when the update returns True.
        Dim lm As New OceanMaster(OceanMasterID_delivery)
        lm.ContainersDelivered = CInt(e.NewValue)
        lm.oceanmasterid = OceanMasterID_delivery
        If lm.UpdateContainersLeft() Then
            selectContainersDelivered()
        End If
    End Sub
    Private Sub updateContainersLeft()

    End Sub

    ''' <summary>
    ''' Same as the IDF search, applied to lvMDA: non-empty text filters and highlights, empty text
    ''' clears both.
    ''' </summary>
    Private Sub txtPermitSearchList_TextChanged(sender As Object, e As EventArgs) Handles txtPermitSearchList.TextChanged
        Try
            If Not String.IsNullOrEmpty(txtPermitSearchList.Text) Then
                Dim filter As New BrightIdeasSoftware.TextMatchFilter(lvMDA, txtPermitSearchList.Text)
                lvMDA.ModelFilter = filter
                lvMDA.DefaultRenderer = New BrightIdeasSoftware.HighlightTextRenderer(filter)
            Else
                lvMDA.ModelFilter = Nothing
                lvMDA.DefaultRenderer = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub dtpDutyAdviceDate_CloseUp(sender As Object, e As EventArgs) Handles dtpDutyAdviceDate.CloseUp
        Try
            ' Both conditions must hold, and Contains is case-sensitive. Remarks "AWAITING DOCS"
            ' become "AWAITING DOCS - DUTY ADVICE"; a second close-up finds the text and appends
            ' nothing. The status changes only while duty paid is unticked.
            If dtpDutyAdviceDate.Value > CDate("01-01-2001") And Not txtBOERemarks.Text.Contains("DUTY ADVICE") Then
                txtBOERemarks.Text &= " - DUTY ADVICE"
                If chkbxDutyPaid.Checked = False Then
                    cboBOEStatus.Text = "DUTY ADVICE"
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAddTerminal_Click(sender As System.Object, e As System.EventArgs) Handles btnAddTerminal.Click
        Dim frm As New AddTerminal(dischargePortName_Exam)
        ' ShowDialog waits until the new form is closed, so the terminal list below is reloaded
        ' after it is used and a terminal added there appears in the list.
        frm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here once
        ' the dialog returns.
        frm.Dispose()
        ld.loadterminal(cboDischargeTerminal, dischargePortID_Exam)
    End Sub
    ''' <summary>
    ''' Only the terminal id from the selected item is sent. The examination view is reloaded only
    ''' on success. With no selection the cast gives Nothing, and the exception is swallowed.
    ''' </summary>
    Private Sub cboDischargeTerminal_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDischargeTerminal.SelectionChangeCommitted
        Try
            Dim ft As New OceanMaster
            ft.oceanmasterid = OceanMasterID_Exam
            ft.dischargeterminal = New terminal(CType(cboDischargeTerminal.SelectedItem, terminal).terminalid, "", Nothing, "")
            If ft.editoceanmasterTerminal() Then
                loadShipmentExamination()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' For example, 12 returned rows set the label to "12 BLs". A Nothing result shows a message
    ''' before the list is set.
    ''' </summary>
    Private Sub loadShippingLineReleaseItems()
        Try
            Dim lm As New package
            Dim llst As ArrayList
            llst = lm.selectClientShippingLineRelease
            If llst Is Nothing Then MsgBox("Shipping line BLs could not be loaded")
            lvShippingLine.SetObjects(llst)
            lblShippingLineBLs.Text = lvShippingLine.Items.Count & " BLs"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub lvShippingLine_KeyUp(sender As Object, e As KeyEventArgs) Handles lvShippingLine.KeyUp
        ' KeyData includes modifier keys, so only plain F5 reloads; Ctrl+F5 does not.
        If e.KeyData = Keys.F5 Then
            loadShippingLineReleaseItems()
        End If
    End Sub
    Private Sub btnAddShipLineRelase_Click(sender As Object, e As EventArgs) Handles btnAddShipLineRelase.Click
        ' A status is required before anything runs. After the update, the form re-reads the
        ' stored row and the status list in that order.
        If cboShipingLineStatus.Text = "" Then
            MsgBox("Update message Required")
            Exit Sub
        Else
            CheckUpDateDates()
            ShippingLineUpdateinfo()
            fillShippingLine()
            loadShippingLineStatus()
        End If
    End Sub
    Private Sub loadShippingLineStatus()
        ld.loadShippinglineStatus(cboShipingLineStatus)
    End Sub
    Private Sub loadExaminationStatus()
        ld.loadExaminationStatus(cboExamStatus)
    End Sub
    ''' <summary>
    ''' The record is read for NorrarixID_ShippingLine. Fields are filled only when exactly one row
    ''' comes back; with zero or several rows they keep their previous values.
    ''' </summary>
    Private Sub fillShippingLine()
        Try
            Dim lm As New trackingshippingline
            lvShippingLineRel.Items.Clear()
            Dim llst As ArrayList
            llst = lm.selectRelExam(NorrarixID_ShippingLine)
            lvShippingLineRel.SetObjects(llst)
            If lvShippingLineRel.Items.Count = 1 Then
                lvShippingLineRel.Items(0).Selected = True
                For Each item As trackingshippingline In lvShippingLineRel.SelectedObjects
                    With item
                        ld.loadFieldemployees(cboShippingLineEmployee)
                        cboShippingLineEmployee.Text = .Employee.CompleteName

                        txtShippingLineCharges.Text = .ShippinglineCharges
                        cboShippingLineChargesCurrency.Text = .ShippingLineCurrency.currencysymbol
                        ' D.O. release is set first, because its handler ticks charges paid and
                        ' sets the status. The stored values set below then win.
                        If .DORelease Then
                            chkbxDORelease.Checked = True
                        Else
                            chkbxDORelease.Checked = False
                        End If
                        ' The checkbox is set before the date because its CheckedChanged handler
                        ' writes today or the fixed date; the stored ShipReleaseDate then replaces
                        ' that value.
                        If .ShipLineChargesPaid Then
                            chkbxShippingLineChargesPaid.Checked = True
                            dtpShippingReleaseDateChagesPaid.Value = .ShipReleaseDate
                        Else
                            chkbxShippingLineChargesPaid.Checked = False
                            dtpShippingReleaseDateChagesPaid.Value = CDate("01-01-2001")
                        End If
                        ' Status is set after both checkboxes, so the stored text replaces the
                        ' "D.O. RELEASE" written by the D.O. handler.
                        cboShipingLineStatus.Text = .ShippinglineStatus
                        txtShippingLineRemarks.Text = .ShippinglineRemarks
                        dtpDateShippiglineUpdated.Value = .DateUpdated
                        'demmurage
                        txtDemmurageCharges.Text = CType(.DemurrageAmount, String)
                        txtDemurragePaidByCompany.Text = CType(.DemurragePaidByCompany, String)
                        txtDemurragePaidByConsignee.Text = CType(.DemurragePaidByonsignee, String)
                        dtpDateDemurragePaid.Value = .DateDemurragePaid

                    End With
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the same record as ShippingLineUpdateinfo, but without the demurrage split, and adds
    ''' it rather than editing it. Any exception, such as CDec on empty demurrage text, is
    ''' swallowed, so nothing is saved and no message appears.
    ''' </summary>
    Private Sub ShippingLineSaveinfo()
        Try
            Dim lm As New trackingshippingline
            Dim house As New norrarix(NorrarixID_ShippingLine, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            With lm
                ' The norrarix object supplies only NorrarixID_ShippingLine; the other constructor
                ' arguments are defaults.
                .myitem = house
                .DemurrageCurrency = New freightcurrency(DemurrageCurID, "", Nothing, "", Nothing, Nothing, "", "")
                .DemurrageAmount = CDec(txtDemmurageCharges.Text)

                ' IIf evaluates both branches and returns Object: empty text gives 0, and "150"
                ' passes the string on for the property's own conversion.
                .ShippinglineCharges = IIf(txtShippingLineCharges.Text = "", 0, txtShippingLineCharges.Text)
                .ShippingLineCurrency = New freightcurrency(ShipLineCurID, "", Nothing, "", Nothing, Nothing, "", "")
                If chkbxShippingLineChargesPaid.Checked Then
                    .ShipLineChargesPaid = True
                    .ShipReleaseDate = dtpShippingReleaseDateChagesPaid.Value.Date
                Else
                    .ShipLineChargesPaid = False
                    .ShipReleaseDate = CDate("01-01-2001")
                End If

                .ShippinglineStatus = cboShipingLineStatus.Text
                .ShippinglineRemarks = txtShippingLineRemarks.Text
                ' AddTrackingStatus runs after status and remarks are assigned, but before D.O.
                ' release, update date, user and employee are assigned.
                .AddTrackingStatus()
                If chkbxDORelease.Checked Then
                    .DORelease = True
                Else
                    .DORelease = False
                End If
                .DateUpdated = Now.Date
                .User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                ' The employee carries shipLineEmployeeID, and the status argument is "ON DUTY".
                .Employee = New employee(shipLineEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            End With
            If lm.addtrackingshippinglineRelease() Then
                lblShipLineSaveInfo.Text = "Save successful"
                loadShippingLineReleaseItems()
                ' Email is tried only after a successful save with the send box ticked. An address
                ' that fails IsValidEMailAddress shows a message and sends nothing. The body is
                ' the IDF remarks text.
                If chkbxShipLineSendEmail.Checked Then

                    If IsValidEMailAddress(txtShipLineConsigneeEmail.Text) Then
                        If ld.SendMailOneAttachment(txtShipLineConsigneeEmail.Text, _emailSubject, txtIDFRemarks.Text, "") Then
                            lblSaveResults.Text = "Email Sent"
                        Else
                            lblSaveResults.Text = "Email not Sent"
                        End If
                    Else
                        MessageBox.Show("Email not valid")
                    End If
                End If

            Else
                lblShipLineSaveInfo.Text = "Not saved"
            End If
            ' The worker starts whether or not the save succeeded, but not if an exception came
            ' first.
            worker.Start()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clearing D.O. release first does not change the status, because its handler acts only on
    ''' ticking. Clearing charges paid then fires its handler, which sets the fixed date and
    ''' disables the picker.
    ''' </summary>
    Private Sub ShipLineCleaner()
        txtShippingLineRemarks.Text = ""
        cboShipingLineStatus.Text = ""
        txtShippinlineCharges.Text = CType(0, String)
        txtDemmurageCharges.Text = CType(0, String)
        txtDemurragePaidByCompany.Text = CType(0, String)
        txtDemurragePaidByConsignee.Text = CType(0, String)
        chkbxDORelease.Checked = False
        chkbxShippingLineChargesPaid.Checked = False
        dtpDateDemurragePaid.Value = CDate("01-01-2001")
    End Sub
    Private Sub btnShippingExit_Click(sender As Object, e As EventArgs) Handles btnShippingLineExit.Click
        ShipLineCleaner()
    End Sub
    ''' <summary>
    ''' NorrarixID_ShippingLine must differ from its type's default, for example 0 for a number, and
    ''' ComplianceDone must be True; otherwise a message is shown and nothing is sent.
    ''' </summary>
    Private Sub ShippingLineUpdateinfo()
        Try
            If NorrarixID_ShippingLine = Nothing Then MsgBox("Please select BL") : Exit Sub
            If Not ComplianceDone Then
                MsgBox("Compliance not Done", MsgBoxStyle.Information, "Compliance")
                Exit Sub
            End If
            Dim lm As New trackingshippingline
            Dim house As New norrarix(NorrarixID_ShippingLine, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            With lm
                .myitem = house
                .DemurrageCurrency = New freightcurrency(DemurrageCurID, "", Nothing, "", Nothing, Nothing, "", "")
                .DemurrageAmount = CDec(txtDemmurageCharges.Text)
                .ShippinglineCharges = IIf(txtShippingLineCharges.Text = "", 0, txtShippingLineCharges.Text)
                .ShippingLineCurrency = New freightcurrency(ShipLineCurID, "", Nothing, "", Nothing, Nothing, "", "")
                If chkbxShippingLineChargesPaid.Checked Then
                    .ShipLineChargesPaid = True
                    .ShipReleaseDate = dtpShippingReleaseDateChagesPaid.Value.Date
                Else
                    .ShipLineChargesPaid = False
                    .ShipReleaseDate = CDate("01-01-2001")
                End If

                ' The status is trimmed, so " D.O. RELEASE " is stored as "D.O. RELEASE".
                .ShippinglineStatus = cboShipingLineStatus.Text.Trim
                .ShippinglineRemarks = txtShippingLineRemarks.Text
                .AddTrackingStatus()
                If chkbxDORelease.Checked Then
                    .DORelease = True
                Else
                    .DORelease = False
                End If
                .DateUpdated = Now.Date
                .User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                .Employee = New employee(shipLineEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)

                ' The update also sends the demurrage paid date and the company/consignee split.
                ' Each CDec throws on empty or non-numeric text, ending the update with a
                ' message.
                .DateDemurragePaid = dtpDateDemurragePaid.Value.Date
                ' Each CDec throws on text like "" or "12,5x". The catch then sets "Not updated"
                ' and shows the exception message.
                .DemurragePaidByonsignee = CDec(txtDemurragePaidByConsignee.Text)
                .DemurragePaidByCompany = CDec(txtDemurragePaidByCompany.Text)
                .DemurrageAmount = CDec(txtDemmurageCharges.Text)
            End With
            ' A successful edit reloads the release list. If the email is then tried, its result
            ' replaces "Update successful" in the same label.
            If lm.edittrackingshippinglineRelease Then
                lblShipLineSaveInfo.Text = "Update successful"
                loadShippingLineReleaseItems()
                If chkbxShipLineSendEmail.Checked Then

                    If IsValidEMailAddress(txtShipLineConsigneeEmail.Text) Then
                        If ld.SendMailOneAttachment(txtShipLineConsigneeEmail.Text, _emailSubject, txtIDFRemarks.Text, "") Then
                            lblShipLineSaveInfo.Text = "Email Sent"
                        Else
                            lblShipLineSaveInfo.Text = "Email not Sent"
                        End If
                    Else
                        MessageBox.Show("Email not valid")
                    End If
                End If
            Else
                lblShipLineSaveInfo.Text = "Not updated"
            End If
            worker.Start()
        Catch ex As Exception
            lblShipLineSaveInfo.Text = "Not updated"
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' This also fires when fillShippingLine or ShipLineCleaner set Checked, but only when the
    ''' value actually changes. Ticked gives today with the picker enabled; unticked gives the fixed
    ''' date with the picker disabled.
    ''' </summary>
    Private Sub chkbxShippingLineChargesPaid_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxShippingLineChargesPaid.CheckedChanged
        If chkbxShippingLineChargesPaid.Checked Then
            dtpShippingReleaseDateChagesPaid.Value = Now.Date
            dtpShippingReleaseDateChagesPaid.Enabled = True
        Else
            dtpShippingReleaseDateChagesPaid.Value = CDate("01-01-2001")
            dtpShippingReleaseDateChagesPaid.Enabled = False
        End If
    End Sub
    Private Sub txtShippingLineRemarks_TextChanged(sender As Object, e As EventArgs) Handles txtShippingLineRemarks.TextChanged

    End Sub
    ''' <summary>
    ''' Ticking ticks charges paid, which fires that handler and dates it today, and sets the status
    ''' to "D.O. RELEASE". Unticking leaves both unchanged.
    ''' </summary>
    Private Sub chkbxDORelease_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxDORelease.CheckedChanged
        If chkbxDORelease.Checked Then
            If Not chkbxShippingLineChargesPaid.Checked Then
                chkbxShippingLineChargesPaid.Checked = True
            End If
            cboShipingLineStatus.Text = "D.O. RELEASE"
        End If

    End Sub

End Class
