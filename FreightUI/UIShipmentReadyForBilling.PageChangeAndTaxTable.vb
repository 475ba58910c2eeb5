' Event handlers for the billing form: tab changes reload the matching shipment list, arrow keys
' re-run the row-click logic, and list checkboxes switch between single and multi-row selection
' through the shared flagMulti. Tax figures come from the entries of the tax table chosen in
' cboTaxTable (taxTableID). calc_Levy runs first because it resets tottax and totLevy and its levy
' feeds the tax base. calc_total_amounttax then writes both totals and derives the other-charges
' amount. The selection readers copy the chosen package's ids, bill of lading and bill figures
' into form fields, which other buttons and dialogs read later.
Imports LansaVex
Imports LansaVex.utility
Imports BrightIdeasSoftware
Imports neCode
Imports LansaVex.package.NotifyMessageEventArgs

Partial Public Class UIShipmentReadyForBilling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only a bare Up or Down arrow matches, because KeyData includes modifiers (Shift+Up does
    ''' not), and the click handler then refreshes the detail fields for the newly selected row.
    ''' </summary>
    Private Sub lvPaymentShipmentList_KeyUp(sender As Object, e As KeyEventArgs) Handles lvPaymentShipmentList.KeyUp

        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            Call lvPaymentShipmentList_Click(sender, e)
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Call loadPaymentPendingShipment()
    End Sub
#Region "KRYPTON PAGE CHANGE"
    ''' <summary>
    ''' Clearing NorrarixID_Bill stops actions on the new tab from using a record picked on the
    ''' previous tab until a row is selected again. Each page is matched by its control Name,
    ''' compared exactly, so "krpagePickup" must keep its lowercase p.
    ''' </summary>
    Private Sub KryptonNavigator1_SelectedPageChanged(sender As Object, e As EventArgs) Handles KryptonNavigator1.SelectedPageChanged

        NorrarixID_Bill = 0

        If CType(KryptonNavigator1.SelectedPage, Control).Name = "krPageClearingJobs" Then
            Call loadFilesClosedByOperations()
        End If
        If CType(KryptonNavigator1.SelectedPage, Control).Name = "krPageBilled" Then
            Call loadClearingPendingShipmentBilled()
        End If
        If CType(KryptonNavigator1.SelectedPage, Control).Name = "krPageFilesReceived" Then
            Call loadClearingPendingShipmentFilesReceived()
        End If
        If CType(KryptonNavigator1.SelectedPage, Control).Name = "krPageDispatched" Then
            Call loadClearingPendingShipmentDispatched()
            ' 01-01-2001 is the same date this form writes when it clears the delivered-by
            ' selection.
            dtpDateDelivered.Value = CDate("01-01-2001")
        End If
        If CType(KryptonNavigator1.SelectedPage, Control).Name = "krPagePayments" Then
            Call loadPaymentPendingShipment()
        End If
        If CType(KryptonNavigator1.SelectedPage, Control).Name = "krPageFreehand" Then
            Call loadPendingFreightCharges()
        End If
        If CType(KryptonNavigator1.SelectedPage, Control).Name = "krpagePickup" Then
            Call loadPendingPickUpCharges()
        End If
    End Sub
#End Region

    Private Sub chkbxPartialPayment_CheckedChanged_1(sender As Object, e As EventArgs) Handles chkbxPartialPayment.CheckedChanged

    End Sub

    ''' <summary>
    ''' Unchecking clears every row check before hiding the boxes, so no checked rows stay hidden.
    ''' flagMulti is shared with the three clearing-list toggles below, so the toggle changed last
    ''' decides its value.
    ''' </summary>
    Private Sub chkbxPayment_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxPayment.CheckedChanged
        If chkbxPayment.Checked Then
            lvPaymentShipmentList.CheckBoxes = True
            flagMulti = True
        Else
            lvPaymentShipmentList.UncheckAll()
            lvPaymentShipmentList.CheckBoxes = False
            flagMulti = False
        End If
    End Sub
    ''' <summary>
    ''' Sums amt × taxValue over the non-levy entries and rounds to 2 decimals after each addition.
    ''' For example, amt 1025 with a single 0.15 entry gives 153.75. Errors are swallowed, leaving
    ''' tottax at whatever was summed before the failure.
    ''' </summary>
    Private Sub calc_tax(ByVal amt As Decimal)
        Try

            tottax = 0
            Dim taxentry As taxTableEntry = New taxTableEntry With {
                .taxTable = New taxtable(taxTableID)
            }
            Dim taxEntries As ArrayList = taxentry.selecttaxTableEntry()
            For Each item As taxTableEntry In taxEntries
                If item.Levy = False Then
                    tottax = Math.Round(tottax + (amt * item.taxValue), 2)

                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Resets tottax as well as totLevy, so it must run before calc_tax. For example, amt 1000 with
    ''' one 0.025 levy entry gives totLevy 25.
    ''' </summary>
    Private Sub calc_Levy(ByVal amt As Decimal)
        Try

            tottax = 0
            totLevy = 0
            Dim taxentry As taxTableEntry = New taxTableEntry With {
                .taxTable = New taxtable(taxTableID)
            }
            Dim taxEntries As ArrayList = taxentry.selecttaxTableEntry()
            For Each item As taxTableEntry In taxEntries
                If item.Levy = True Then
                    totLevy = Math.Round(totLevy + (amt * item.taxValue), 2)
                End If
            Next

        Catch ex As Exception


        End Try
    End Sub
    ''' <summary>
    ''' Other amount = total − (taxable + tax + levy), with empty boxes read as 0. For example, 1200
    ''' − (1000 + 153.75 + 25) = 21.25. Writing txtOtherInvAmount raises its TextChanged, which
    ''' routes back here when the text has more than one character.
    ''' </summary>
    Private Sub calc_total_amounttax()
        txtTax.Text = tottax
        txtLevy.Text = totLevy
        txtOtherInvAmount.Text = CDec(IIf(txtTotalInvoiceAmount.Text = "", 0, txtTotalInvoiceAmount.Text)) - (CDec(IIf(txtTaxableAmount.Text = "", 0, txtTaxableAmount.Text)) + tottax + totLevy)
    End Sub
#Region "TAX TABLE"
    Private Sub loadTaxTables()
        Dim sc As loadsticombos = New loadsticombos
        sc.loadTaxTables(cboTaxTable)
    End Sub
#End Region
    ''' <summary>
    ''' Only the OlvColumn63 cell is coloured, and only when more than 3 days have passed since the
    ''' file was received: 4 turns red, 3 does not.
    ''' </summary>
    Private Sub lvClearingBillingFilesReceived_FormatCell(sender As Object, e As FormatCellEventArgs) Handles lvClearingBillingFilesReceived.FormatCell

        If e.ColumnIndex = OlvColumn63.Index Then
            Dim ship As package = CType(e.Model, package)
            If ship.FileReceivedDays > 3 Then
                e.SubItem.BackColor = Color.Red
            End If
        End If

    End Sub

    Private Sub lvClearingBillingBilled_FormatCell(sender As Object, e As FormatCellEventArgs) Handles lvClearingBillingBilled.FormatCell

        ' Same rule as the files-received list, but using BilledDays on OlvColumn109.
        If e.ColumnIndex = OlvColumn109.Index Then
            Dim ship As package = CType(e.Model, package)
            If ship.BilledDays > 3 Then
                e.SubItem.BackColor = Color.Red
            End If
        End If
    End Sub

    Private Sub lvPaymentShipmentList_FormatCell(sender As Object, e As FormatCellEventArgs) Handles lvPaymentShipmentList.FormatCell

        ' The payment list uses a wider threshold: DeliveredDays of 8 or more turns the
        ' OlvColumn14 cell red.
        If e.ColumnIndex = OlvColumn14.Index Then
            Dim ship As package = CType(e.Model, package)
            If ship.DeliveredDays > 7 Then
                e.SubItem.BackColor = Color.Red
            End If
        End If

    End Sub

    Private Sub cboBillStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBillStatus.SelectedIndexChanged
        ' The checkbox only follows the status text; the exact string "FILE RECEIVED" is required.
        If Me.cboBillStatus.Text = "FILE RECEIVED" Then
            chkbxFilesReceived.Checked = True
        Else
            chkbxFilesReceived.Checked = False
        End If
    End Sub

    Private Sub chkbxClearingCheckboxesFilesReceived_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxClearingCheckboxesFilesReceived.CheckedChanged
        If chkbxClearingCheckboxesFilesReceived.Checked Then
            lvClearingBillingFilesReceived.CheckBoxes = True
            flagMulti = True
        Else
            lvClearingBillingFilesReceived.UncheckAll()
            lvClearingBillingFilesReceived.CheckBoxes = False
            flagMulti = False
        End If
    End Sub

    Private Sub chkbxClearingCheckboxesBilled_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxClearingCheckboxesBilled.CheckedChanged
        If chkbxClearingCheckboxesBilled.Checked Then
            lvClearingBillingBilled.CheckBoxes = True
            flagMulti = True
        Else
            lvClearingBillingBilled.UncheckAll()
            lvClearingBillingBilled.CheckBoxes = False
            flagMulti = False
        End If
    End Sub

    Private Sub chkbxClearingCheckboxesDispatched_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxClearingCheckboxesDispatched.CheckedChanged
        If chkbxClearingCheckboxesDispatched.Checked Then
            lvClearingBillingDispatched.CheckBoxes = True
            flagMulti = True
        Else
            lvClearingBillingDispatched.UncheckAll()
            lvClearingBillingDispatched.CheckBoxes = False
            flagMulti = False
        End If
    End Sub

    Private Sub lnkBLInfo_LinkClicked(sender As Object, e As EventArgs) Handles lnkBLInfo.LinkClicked
        ' Opens the load view for the bill of lading stored by the last selection, as a child of
        ' MainForm1.
        Dim BL As New FullLoad(OceaanMasterBL, 0, "")
        BL.MdiParent = MainForm1
        BL.Show()
    End Sub

    Private Sub lvClearingBilling_KeyUp(sender As Object, e As KeyEventArgs) Handles lvClearingBilling.KeyUp
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            ' Arrow keys on the pending list go through lvClearingPending_Click, which loads the
            ' release details asynchronously.
            Call lvClearingPending_Click(sender, e)
        End If
    End Sub

    Private Sub lvClearingBillingFilesReceived_KeyUp(sender As Object, e As KeyEventArgs) Handles lvClearingBillingFilesReceived.KeyUp
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            Call lvClearingBillingFilesReceived_Click(sender, e)
        End If
    End Sub

    Private Sub lvClearingBillingBilled_KeyUp(sender As Object, e As KeyEventArgs) Handles lvClearingBillingBilled.KeyUp
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            Call lvClearingBillingBilled_Click(sender, e)
        End If
    End Sub

    Private Sub lvClearingBillingDispatched_KeyUp(sender As Object, e As KeyEventArgs) Handles lvClearingBillingDispatched.KeyUp
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            Call lvClearingBillingDispatched_Click(sender, e)
        End If
    End Sub

    Private Sub chkbxFullPayment_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxFullPayment.CheckedChanged
        ' Checking stamps today's date. Unchecking disables the picker and resets it to
        ' 2001-01-01.
        If chkbxFullPayment.Checked Then
            dtpFullPayment.Enabled = True
            dtpFullPayment.Value = Now.Date
        Else
            dtpFullPayment.Enabled = False
            dtpFullPayment.Value = CDate("2001-01-01")
        End If
    End Sub

    Private Sub cmusNewInvoice_Click(sender As Object, e As EventArgs) Handles cmusNewInvoice.Click
        ' Uses the ids set by the files-received selection reader. NorrarixID_Bill is 0 if the tab
        ' changed since the last row click.
        Dim invcl = New frmClientInvoice(NorrarixID_Bill, clientID, clientName, masterID)
        invcl.ShowDialog()
    End Sub

    Private Sub cboFileReceivedStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFileReceivedStatus.SelectedIndexChanged
        Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtBillNumber_TextChanged(sender As Object, e As EventArgs) Handles txtBillNumber.TextChanged
        ' Any bill number longer than two characters marks the file as bill completed.
        If txtBillNumber.TextLength > 2 Then
            cboFileReceivedStatus.Text = "BILL COMPLETED"
        End If
    End Sub

    ''' <summary>
    ''' Although it is named for txtInvAmount, this handler is attached to txtOtherInvAmount, and it
    ''' recalculates only once the text is at least two characters long.
    ''' </summary>
    Private Sub txtInvAmount_TextChanged(sender As Object, e As EventArgs) Handles txtOtherInvAmount.TextChanged
        If txtOtherInvAmount.TextLength > 1 Then
            Call calc_total_amounttax()
        End If
    End Sub

    ''' <summary>
    ''' Levy is computed on the taxable amount first, then tax on taxable plus levy. For example,
    ''' taxable 1000 with a 2.5% levy gives 25, and 15% tax on 1025 gives 153.75. Non-numeric text
    ''' makes CDec throw, and the catch leaves the other boxes unchanged.
    ''' </summary>
    Private Sub txtTaxableAmount_TextChanged(sender As Object, e As EventArgs) Handles txtTaxableAmount.TextChanged
        Try
            calc_Levy(CDec(txtTaxableAmount.Text))
            calc_tax((CDec(txtTaxableAmount.Text) + totLevy))
            calc_total_amounttax()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtTotalInvoiceAmount_TextChanged(sender As Object, e As EventArgs) Handles txtTotalInvoiceAmount.TextChanged
        ' Needs at least two characters and a positive value. "5" alone does not trigger it, "50"
        ' does.
        If txtTotalInvoiceAmount.TextLength > 1 AndAlso CType(txtTotalInvoiceAmount.Text, Decimal) > 0 Then
            cboFileReceivedStatus.Text = "BILL COMPLETED"
        End If
    End Sub

    Private Sub cboTaxTable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTaxTable.SelectedIndexChanged
        Try
            btnAddTaxTable.Enabled = True
            ' Casting a missing selection throws and is caught. The new taxTableID only affects
            ' the next calculation; figures already shown are not recomputed.
            taxTableID = CType(cboTaxTable.SelectedItem, taxtable).taxTableID
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAddTaxTable_Click(sender As Object, e As EventArgs) Handles btnAddTaxTable.Click
        ' Reloads the combo after the dialog closes so newly added tax tables appear.
        AddTax.ShowDialog()
        Call loadTaxTables()
    End Sub

    Private Sub btnPaymentDetails_Click(sender As Object, e As EventArgs) Handles btnPaymentDetails.Click
        ' Passes _clientID and _clientname, not the clientID and clientName set by the selection
        ' reader, together with the current NorrarixID_Bill.
        Dim pay = New AcceptPayment(_clientID, _clientname, NorrarixID_Bill, "RFB")
        pay.ShowDialog()
    End Sub

    Private Sub cboBillDeliveredBY_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboBillDeliveredBY.SelectionChangeCommitted
        Try
            ' The committed item is expected to be an employee. Anything else leaves DeliveredByID
            ' unchanged.
            DeliveredByID = CType(cboBillDeliveredBY.SelectedItem, employee).employeeid
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkDispDeliveredByRefresh_LinkClicked(sender As Object, e As EventArgs) Handles lnkDispDeliveredByRefresh.LinkClicked
        ' Reloading the list drops the previous selection, so the stored id and date are reset
        ' with it.
        lb.loademployees(cboBillDeliveredBY)
        DeliveredByID = 0
        dtpDateDelivered.Value = CDate("01-01-2001")
    End Sub

    Private Sub UIShipmentReadyForBilling_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Writes an activity record with the user and host address each time the form closes.
        With log
            .Createdby = myUserName
            .Activity = "CLOSED ACCOUNTS BL UPDATE FORM"
            .ActivityCategory = "FORMCLOSED"
            .CreatorId = myuserid
            .HostDescription = GetIp()
            .Log()
        End With
    End Sub

    Private Sub QtyInvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim invcl = New frmClientInvoiceMCurrency(OceaanMasterBL)
        invcl.ShowDialog()
    End Sub

    ''' <summary>
    ''' Async Sub so the UI stays responsive. The returned string is ignored and any exception is
    ''' swallowed.
    ''' </summary>
    Private Async Sub lvClearingPending_Click(sender As Object, e As System.EventArgs) Handles lvClearingBilling.Click
        Try
            Dim prop As String = Await GetLvClearingShipmentObjects()

        Catch ex As Exception

        End Try


    End Sub
    Private Async Function GetLvClearingShipmentObjects() As Task(Of String)
        Releasecleaner()

        Try

            ' Awaiting the 10 ms delay hands control back to the UI thread before SelectedObjects
            ' is read. When several rows are selected, the last one's values are kept.
            Await Threading.Tasks.Task.Delay(10)
            For Each pkg As package In lvClearingBilling.SelectedObjects
                Dim selPkg As package = pkg
                NorrarixID_Bill = pkg.norrarix.norrarixid
                OceaanMasterBL = pkg.norrarix.oceanmaster.billoflading
                dateDelivered = pkg.norrarix.rel.datedelivered
                selPkg = Nothing
            Next
            Call fillRelease()

            Return "OK"
        Catch ex As Exception
            ' Both paths return "OK", so the caller cannot tell whether the fields were filled.
            Return "OK"
        End Try
    End Function
    Private Async Function GetLvClearingShipmentFilesReceivedObjects() As Task(Of String)
        ' Clears the release fields first, so a failed read leaves them empty rather than showing
        ' the previous row.
        ReleasecleanerFilesReceived()

        Try

            Await Threading.Tasks.Task.Delay(10)
            For Each pkg As package In lvClearingBillingFilesReceived.SelectedObjects
                Dim selPkg As package = pkg
                NorrarixID_Bill = pkg.norrarix.norrarixid
                OceaanMasterBL = pkg.norrarix.oceanmaster.billoflading
                clientID = pkg.norrarix.consignee.clientid
                clientName = pkg.norrarix.consignee.name
                masterID = pkg.norrarix.oceanmaster.oceanmasterid
                dateDelivered = pkg.norrarix.rel.datedelivered

                Dim norrarixBill As LansaVex.trackingBLBill = pkg.norrarix.Bil

                ' Setting txtTotalInvoiceAmount may set the status to "BILL COMPLETED". Setting
                ' txtTaxableAmount fires its handler, which recomputes levy, tax and other amount
                ' from the current tax table over the values just loaded. The stored other charges
                ' are then written last.
                txtTotalInvoiceAmount.Text = norrarixBill.BillAmount
                txtTax.Text = norrarixBill.Tax
                txtLevy.Text = norrarixBill.BillLevy
                txtTaxableAmount.Text = norrarixBill.ServiceCharge
                txtOtherInvAmount.Text = norrarixBill.OtherCharges

                norrarixBill = Nothing
                selPkg = Nothing
            Next
            Call fillReleaseFilesReceived()

            Return "OK"
        Catch ex As Exception
            Return "OK"
        End Try
    End Function
End Class
