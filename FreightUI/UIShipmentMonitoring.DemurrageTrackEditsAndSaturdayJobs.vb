' Handles events on the shipment monitoring form. It colours list cells by day counts, opens modal
' dialogs for tracking, demurrage, containers, vehicles, currencies and stand-by officers, and
' keeps related controls in step when a value changes. Edits in the new-BL and tracking lists are
' written through OceanMaster calls, then either reloaded or rolled back when the save fails. The
' six demurrage text-box handlers apply one rule per charge: consignee and company payments
' together may not exceed the charge, and the paid-date picker follows whether anything was paid.
' The Saturday check box both reads and writes a scheduled job through trackingRelExam, keyed by
' NorrarixID_Exam.
Imports System.ComponentModel
Imports System.Data.Odbc
Imports LansaVex
Imports BrightIdeasSoftware
Imports System.Windows.Forms


Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for every cell as lvBOEStatus draws, but only two columns are tested, and a model in
    ''' those columns is cast to package. For example, WaitingForDutyDays of 3 turns the OlvColumn95
    ''' cell red, while 2 leaves it at the default colour.
    ''' </summary>
    Private Sub lvBOEStatus_FormatCell(sender As Object, e As FormatCellEventArgs) Handles lvBOEStatus.FormatCell

        If e.ColumnIndex = OlvColumn95.Index Then
            Dim i As package
            i = e.Model
            If i.norrarix.WaitingForDutyDays > 2 Then
                e.SubItem.BackColor = Color.Red
            End If
        End If

        ' DaysInPort above 2 gets dark red with white text so the number stays readable; exactly 2
        ' days is not highlighted.
        If e.ColumnIndex = OlvColumn124.Index Then
            Dim pkg As package
            pkg = e.Model
            If pkg.norrarix.DaysInPort > 2 Then
                e.SubItem.BackColor = Color.DarkRed
                e.SubItem.ForeColor = Color.White
            End If

        End If

    End Sub

    Private Sub lblTrackBL_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblTrackBL.LinkClicked
        Dim uii As UITrackingRecords

        ' Reads the form-level NorrarixID_Common and BillOfLadingNo_Common, so those must be set
        ' before the link is clicked. Dispose is called because a form shown with ShowDialog is
        ' not disposed when it closes.
        uii = New UITrackingRecords(NorrarixID_Common, BillOfLadingNo_Common)
        uii.ShowDialog()
        uii.Dispose()

    End Sub

    Private Sub cmusDocument_Opening(sender As Object, e As CancelEventArgs) Handles cmusDocument.Opening
        ' Evaluated each time the context menu opens, so the Add Document item follows the current
        ' value of Document, not the value at load.
        If Document = False Then

            AddDocumentToolStripMenuItem.Enabled = False

        Else

            AddDocumentToolStripMenuItem.Enabled = True

        End If
    End Sub

    Private Sub lvShippingLine_FormatCell(sender As Object, e As FormatCellEventArgs) Handles lvShippingLine.FormatCell
        If e.ColumnIndex = OlvColumn139.Index Then
            Dim i As package
            i = e.Model
            ' Any positive DaysInDemurrage, even 1, colours the OlvColumn139 cell.
            If i.norrarix.DaysInDemurrage > 0 Then
                e.SubItem.BackColor = Color.DarkMagenta
                e.SubItem.ForeColor = Color.White
            End If
        End If
    End Sub

    Private Sub lnkDemurrageInfo_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDemurrageInfo.LinkClicked

        Dim uii As UIDemmurage
        ' All three demurrage links open the same dialog for OceaanMasterBL; none of them tells
        ' the dialog which charge was clicked.
        uii = New UIDemmurage(OceaanMasterBL)
        uii.ShowDialog()
        uii.Dispose()

    End Sub

    Private Sub lnkExamDemurrageInfo_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkExamDemurrageInfo.LinkClicked

        Dim uii As UIDemmurage
        uii = New UIDemmurage(OceaanMasterBL)
        uii.ShowDialog()
        uii.Dispose()

    End Sub

    Private Sub lnkDeliveryDemurrageInfo_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDeliveryDemurrageInfo.LinkClicked

        Dim uii As UIDemmurage
        uii = New UIDemmurage(OceaanMasterBL)
        uii.ShowDialog()
        uii.Dispose()

    End Sub

    Private Sub dtpDateNewBLSentForDocumentation_ValueChanged(sender As Object, e As EventArgs) Handles dtpDateNewBLSentForDocumentation.ValueChanged
        ' The final-document-received picker gets only the date part of the chosen date. The
        ' status is filled in only when it is blank or "NONE ENTERED", so a status the user
        ' already chose is kept.
        dtpDateFinalDocumentReceived.Value = dtpDateNewBLSentForDocumentation.Value.Date

        If cboNewBLStatus.Text = "" Or cboNewBLStatus.Text = "NONE ENTERED" Then
            cboNewBLStatus.Text = "SENT FOR DOCUMENTATION"
        End If
    End Sub

    Private Sub lvHouseDocuments_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvHouseDocuments.ItemChecked

    End Sub

    Private Sub cboBOEStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBOEStatus.SelectedIndexChanged
        Try
            ' The check box matches the exact text "DUTY PAID"; any other text clears it. A
            ' failure is swallowed by the empty Catch.
            If cboBOEStatus.Text = "DUTY PAID" Then
                chkbxDutyPaid.Checked = True
            Else
                chkbxDutyPaid.Checked = False
            End If

        Catch exp As Exception

        End Try
    End Sub

    Private Sub lvNewBL_CellEditFinishing(sender As Object, e As CellEditEventArgs) Handles lvNewBL.CellEditFinishing

        Try

            ' The object is only used to call updateBillOfLadingNumber; the record it updates is
            ' chosen by NorrarixID_NewBL, not by the constructor arguments.
            Dim opm As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            ' An unchanged value skips both the database write and the list reload.
            If e.Value = e.NewValue Then Exit Sub
            Select Case e.Column.AspectName

                Case "norrarix.oceanmaster.billoflading"
                    opm.updateBillOfLadingNumber(NorrarixID_NewBL, e.NewValue)
                    ' The reload depends on txtBL. When it is empty, the new-BL list is refreshed.
                    ' Otherwise all lists for that house BL are refreshed, so the edited row comes
                    ' back with the saved number.
                    If txtBL.Text = "" Then
                        loadNewBLs()
                    Else
                        LoadAllListsByHouseBL()
                    End If
            End Select
        Catch ex As Exception
            ' Errors are shown to the user, but e.Cancel is not set here, unlike in
            ' lvTrack_CellEditFinishing.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the default editor of the ETA column with a date picker that fills the cell and
    ''' uses the list's font. Other columns keep their default editor; the picker is created for
    ''' them but never attached.
    ''' </summary>
    Private Sub lvTrack_CellEditStarting(sender As Object, e As CellEditEventArgs) Handles lvTrack.CellEditStarting
        Try

            Dim cobx As New DateTimePicker
            Select Case e.Column.AspectName
                Case "norrarix.oceanmaster.eta"


                    cobx.SetBounds(e.CellBounds.X, _
                                                   e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height)

                    cobx.Font = CType(sender, ObjectListView).Font
                    cobx.Format = DateTimePickerFormat.Custom
                    cobx.CustomFormat = "dd . MM . yyyy"
                    ' The picker opens at today's date, not at the ETA already in the cell.
                    cobx.Value = Now.Date

                    e.Control = cobx
            End Select

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvTrack_CellEditFinishing(sender As Object, e As CellEditEventArgs) Handles lvTrack.CellEditFinishing
        Try

            Dim i As Integer = 0

            ' Only picker-based edits, which come from the ETA column, are saved. The value is put
            ' into the row object first so the list shows it at once. EditETA then saves it for
            ' oceanmasterID_All under myuserid.
            If TypeOf e.Control Is DateTimePicker Then
                e.NewValue = CType(e.Control, DateTimePicker).Value
                e.Column.PutValue(e.RowObject, CType(e.Control, DateTimePicker).Value)
                Dim opm As New OceanMaster(oceanmasterID_All, e.NewValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                ' When EditETA returns False, the old e.Value is put back and the edit is
                ' cancelled, so the row matches what is stored.
                If Not opm.EditETA(myuserid) Then
                    e.Column.PutValue(e.RowObject, e.Value)
                    e.Cancel = True
                End If

            End If

        Catch ex As Exception
            ' An exception gets the same rollback as a failed save, and its message is shown as
            ' well.
            e.Column.PutValue(e.RowObject, e.Value)
            e.Cancel = True
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A blank box is set to 0, which raises TextChanged again and re-enters this handler with "0".
    ''' When the two shares exceed the charge, the consignee takes the whole charge and the company
    ''' share is zeroed. Example: charge 500, company 200, consignee typed 400; 600 is over 500, so
    ''' the boxes become 500 and 0.
    ''' </summary>
    Private Sub txtDemurragePaidByConsignee_TextChanged(sender As Object, e As EventArgs) Handles txtDemurragePaidByConsignee.TextChanged
        Try
            If txtDemurragePaidByConsignee.Text = "" Then
                txtDemurragePaidByConsignee.Text = 0
            End If
            ' CDec throws on text that is not a number, including an empty charge box. The empty
            ' Catch then leaves the boxes as typed and the date unchanged.
            If CDec(txtDemurragePaidByConsignee.Text) + CDec(txtDemurragePaidByCompany.Text) > CDec(txtDemmurageCharges.Text) Then
                txtDemurragePaidByConsignee.Text = txtDemmurageCharges.Text
                txtDemurragePaidByCompany.Text = 0
            End If

            ' The paid date becomes today when either share is positive. Otherwise it is set from
            ' the fixed string, which is converted to a Date.
            If CDec(txtDemurragePaidByConsignee.Text) > 0 Or CDec(txtDemurragePaidByCompany.Text) > 0 Then
                dtpDateDemurragePaid.Value = Now.Date
            Else
                dtpDateDemurragePaid.Value = "1-1-2001"
            End If

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Mirrors the consignee handler, except that on overflow the company takes the whole charge
    ''' and the consignee share becomes 0. Setting the other box also runs that box's TextChanged
    ''' handler.
    ''' </summary>
    Private Sub txtDemurragePaidByCompany_TextChanged(sender As Object, e As EventArgs) Handles txtDemurragePaidByCompany.TextChanged
        Try
            If txtDemurragePaidByCompany.Text = "" Then
                txtDemurragePaidByCompany.Text = 0
            End If
            If CDec(txtDemurragePaidByConsignee.Text) + CDec(txtDemurragePaidByCompany.Text) > CDec(txtDemmurageCharges.Text) Then
                txtDemurragePaidByConsignee.Text = 0
                txtDemurragePaidByCompany.Text = txtDemmurageCharges.Text
            End If
            If CDec(txtDemurragePaidByConsignee.Text) > 0 Or CDec(txtDemurragePaidByCompany.Text) > 0 Then
                dtpDateDemurragePaid.Value = Now.Date
            Else
                dtpDateDemurragePaid.Value = "1-1-2001"
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the same rule to the exam charge in txtDemurrageExamAmt, with
    ''' dtpDateDemurrageExamPaid as its date.
    ''' </summary>
    Private Sub txtDemurrageExamPaidByConsignee_TextChanged(sender As Object, e As EventArgs) Handles txtDemurrageExamPaidByConsignee.TextChanged
        Try
            If txtDemurrageExamPaidByConsignee.Text = "" Then
                txtDemurrageExamPaidByConsignee.Text = 0
            End If
            If CDec(txtDemurrageExamPaidByConsignee.Text) + CDec(txtDemurrageExamPaidByCompany.Text) > CDec(txtDemurrageExamAmt.Text) Then
                txtDemurrageExamPaidByConsignee.Text = txtDemurrageExamAmt.Text
                txtDemurrageExamPaidByCompany.Text = 0
            End If

            If CDec(txtDemurrageExamPaidByConsignee.Text) > 0 Or CDec(txtDemurrageExamPaidByCompany.Text) > 0 Then
                dtpDateDemurrageExamPaid.Value = Now.Date
            Else
                dtpDateDemurrageExamPaid.Value = "1-1-2001"
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtDemurrageExamPaidByCompany_TextChanged(sender As Object, e As EventArgs) Handles txtDemurrageExamPaidByCompany.TextChanged
        Try
            If txtDemurrageExamPaidByCompany.Text = "" Then
                txtDemurrageExamPaidByCompany.Text = 0
                ' After a blank box becomes 0, the text is selected so the next keystroke replaces
                ' the 0. Only the two company-side handlers do this.
                txtDemurrageExamPaidByCompany.SelectAll()
            End If
            If CDec(txtDemurrageExamPaidByConsignee.Text) + CDec(txtDemurrageExamPaidByCompany.Text) > CDec(txtDemurrageExamAmt.Text) Then
                txtDemurrageExamPaidByConsignee.Text = 0
                txtDemurrageExamPaidByCompany.Text = txtDemurrageExamAmt.Text
            End If
            If CDec(txtDemurrageExamPaidByConsignee.Text) > 0 Or CDec(txtDemurrageExamPaidByCompany.Text) > 0 Then
                dtpDateDemurrageExamPaid.Value = Now.Date
            Else
                dtpDateDemurrageExamPaid.Value = "1-1-2001"
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the same rule to the delivery charge in txtDemmurageDeliveryCharges, with
    ''' dtpDateDemurrageDeliveryPaid as its date.
    ''' </summary>
    Private Sub txtDemurrageDeliveryPaidByConsignee_TextChanged(sender As Object, e As EventArgs) Handles txtDemurrageDeliveryPaidByConsignee.TextChanged
        Try
            If txtDemurrageDeliveryPaidByConsignee.Text = "" Then
                txtDemurrageDeliveryPaidByConsignee.Text = 0
            End If
            If CDec(txtDemurrageDeliveryPaidByConsignee.Text) + CDec(txtDemurrageDeliveryPaidByCompany.Text) > CDec(txtDemmurageDeliveryCharges.Text) Then
                txtDemurrageDeliveryPaidByConsignee.Text = txtDemmurageDeliveryCharges.Text
                txtDemurrageDeliveryPaidByCompany.Text = 0
            End If

            If CDec(txtDemurrageDeliveryPaidByConsignee.Text) > 0 Or CDec(txtDemurrageDeliveryPaidByCompany.Text) > 0 Then
                dtpDateDemurrageDeliveryPaid.Value = Now.Date
            Else
                dtpDateDemurrageDeliveryPaid.Value = "1-1-2001"
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtDemurrageDeliveryPaidByCompany_TextChanged(sender As Object, e As EventArgs) Handles txtDemurrageDeliveryPaidByCompany.TextChanged
        Try
            If txtDemurrageDeliveryPaidByCompany.Text = "" Then
                txtDemurrageDeliveryPaidByCompany.Text = 0
                ' Selected for the same reason as the exam company box, so typing replaces the 0.
                txtDemurrageDeliveryPaidByCompany.SelectAll()
            End If
            If CDec(txtDemurrageDeliveryPaidByConsignee.Text) + CDec(txtDemurrageDeliveryPaidByCompany.Text) > CDec(txtDemmurageDeliveryCharges.Text) Then
                txtDemurrageDeliveryPaidByConsignee.Text = 0
                txtDemurrageDeliveryPaidByCompany.Text = txtDemmurageDeliveryCharges.Text
            End If
            If CDec(txtDemurrageDeliveryPaidByConsignee.Text) > 0 Or CDec(txtDemurrageDeliveryPaidByCompany.Text) > 0 Then
                dtpDateDemurrageDeliveryPaid.Value = Now.Date
            Else
                dtpDateDemurrageDeliveryPaid.Value = "1-1-2001"
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles nudFreeDays.ValueChanged

    End Sub

    ''' <summary>
    ''' Saves nudFreeDays for the pair _clientID and ShippingLineID, then reloads the release items
    ''' so they reflect the new free days. A False return shows nothing and reloads nothing.
    ''' </summary>
    Private Sub btnSetDemFreeDays_Click(sender As Object, e As EventArgs) Handles btnSetDemFreeDays.Click
        Try
            Dim ct As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

            If ct.UpdateClientShippinglineFreeDays(_clientID, ShippingLineID, CInt(nudFreeDays.Value)) = True Then

                MsgBox("Updated Freedays for Client for this Shipping Line")
                loadShippingLineReleaseItems()

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub DeclarationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeclarationToolStripMenuItem.Click

    End Sub

    Private Sub lnkContainers_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkContainers.LinkClicked
        Dim uii As UIContainers
        ' The containers dialog gets both oceanmasterID_All and the BL number.
        uii = New UIContainers(oceanmasterID_All, OceaanMasterBL)
        uii.ShowDialog()
        uii.Dispose()
    End Sub

    Private Sub lnkExchangeRate_LinkClicked(sender As Object, e As EventArgs) Handles lnkExchangeRate.LinkClicked

        ''''''New currencies
        Dim ls As New loadsticombos()
        ' The default form instance is shown. Both currency combos are reloaded after it closes,
        ' so currencies added there appear in the lists.
        UIManageCurrency.ShowDialog()

        ls.loadfreightcurrencies(cboCurrency)
        ls.loadfreightcurrencies(cboFOBCurrency)
    End Sub

    Private Sub lnkVehicles_LinkClicked(sender As Object, e As EventArgs) Handles lnkVehicles.LinkClicked
        Dim uii As AddNorraRixVehicles
        ' Opens for norrarixID_BOE with zero for the first two arguments. Vehicle details are
        ' reloaded after the dialog closes.
        uii = New AddNorraRixVehicles(0, 0, norrarixID_BOE)
        uii.ShowDialog()
        uii.Dispose()
        LoadVehicleDetails()
    End Sub

    Private Sub ToolStripMenuItem26_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem26.Click

    End Sub

    Private Sub lnkShpStandByEmployee_LinkClicked(sender As Object, e As EventArgs) Handles lnkShpStandByEmployee.LinkClicked, lnkStandByEmpExam.LinkClicked
        ' Both stand-by links share this handler and show the default form instance.
        UIOfficersOnStandBy.ShowDialog()
    End Sub

    Private Sub chkbxSaturday_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxSaturday.CheckedChanged
        ' An empty lvRel gets an exam status and a btnRelAdd click before anything else. This runs
        ' before the BL check below, so it also happens when NorrarixID_Exam is 0.
        If lvRel.Items.Count = 0 Then
            cboExamStatus.Text = "AT EXAMINATION STAGE"
            btnRelAdd.PerformClick()
        End If

        If NorrarixID_Exam = 0 Then
            MsgBox("Please select a BL")
            ' Setting Checked to False here raises this handler again when the box was ticked.
            chkbxSaturday.Checked = False
            Exit Sub
        End If

        ' Both RemoveFromSaturday and SetForSaturday act through this object, which is built
        ' around NorrarixID_Exam.
        Dim trex As New trackingRelExam(New LansaVex.norrarix(NorrarixID_Exam, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), Date.MinValue, Date.MinValue, Date.MinValue, Date.MinValue, Nothing, "", Nothing, False, Date.MinValue, Nothing, 0, 0, Date.MinValue, Nothing, "", 0, 0, 0, Date.MinValue, "", False, "")

        ' Unticking removes the job on any day. Scheduling works only on a Friday, and the date
        ' set is Friday plus one day; on other days the Friday message is shown either way.
        If chkbxSaturday.Checked = False And NorrarixID_Exam > 0 Then
            trex.RemoveFromSaturday()
        End If
        If Now.Date.DayOfWeek = DayOfWeek.Friday Then
            If chkbxSaturday.Checked = True Then
                ' DateAdd of one day from a Friday gives the following Saturday as the job date.
                trex.SetForSaturday(DateAdd(DateInterval.Day, 1, Now.Date))
            End If
        Else
            MsgBox("Please do this on Friday", MsgBoxStyle.Information, "Saturday Jobs")
        End If

    End Sub

    ''' <summary>
    ''' Ticks the box when SelectBLSaturdayJob returns a positive count and clears it otherwise. A
    ''' change in Checked runs chkbxSaturday_CheckedChanged. That handler can remove or set the job,
    ''' click btnRelAdd when lvRel is empty, or show the Friday message on other days.
    ''' </summary>
    Private Sub SelectSaturdayJob()
        Dim trex As New trackingRelExam(New LansaVex.norrarix(NorrarixID_Exam, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), Date.MinValue, Date.MinValue, Date.MinValue, Date.MinValue, Nothing, "", Nothing, False, Date.MinValue, Nothing, 0, 0, Date.MinValue, Nothing, "", 0, 0, 0, Date.MinValue, "", False, "")

        If trex.SelectBLSaturdayJob() > 0 Then

            chkbxSaturday.Checked = True

        Else

            chkbxSaturday.Checked = False

        End If
    End Sub

End Class
