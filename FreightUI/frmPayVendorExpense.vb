' Records payments against the open master expense invoices of a shipping line or a shipping
' agent. The radio buttons choose the vendor kind and refill cboVendor. Committing a vendor puts
' its id in lblVendorId, and loadinvoices then fills lvInvoices with that vendor's open invoices.
' Picking a row, or having only one, copies it into the entry labels through showInvoice, and
' btnAdd checks the amount and cheque fields before saveinfo writes a masterpayment, reloads the
' list and clears the entry fields. lblVendorId, lblExpenseId and lblAmountDue carry state between
' these steps and are parsed back into numbers when saving.
Imports LansaVex
Public Class frmPayVendorExpense
    ''' <summary>
    ''' The same user object is attached to every payment this form saves, as its userdetail.
    ''' </summary>
    Private auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Switching between the two radio buttons fires this handler and the one below, and both pick
    ''' the same vendor kind, so the combo is loaded twice with the same list. "s" goes with the
    ''' shipping line button and "a" with the shipping agent button.
    ''' </summary>
    Private Sub rbShippingline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShippingline.CheckedChanged
        If rbShippingline.Checked Then
            Dim loadsticombos As New loadsticombos
            loadsticombos.loadexpensevendor(cboVendor, "s")
        Else
            Dim loadsticombos As New loadsticombos
            loadsticombos.loadexpensevendor(cboVendor, "a")
        End If

    End Sub
    Private Sub rbShippingagent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShippingagent.CheckedChanged
        If rbShippingagent.Checked Then
            Dim loadsticombos As New loadsticombos
            loadsticombos.loadexpensevendor(cboVendor, "a")
        Else
            Dim loadsticombos As New loadsticombos
            loadsticombos.loadexpensevendor(cboVendor, "s")
        End If
    End Sub

    Private Sub cboVendor_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVendor.SelectionChangeCommitted
        Try
            ' The combo holds shipping agents or shipping lines according to the radio button, so
            ' the cast must match it. A mismatch throws and is swallowed, which leaves the
            ' previous vendor id in place.
            If rbShippingagent.Checked Then
                Dim item As shippingagent = DirectCast(cboVendor.SelectedItem, shippingagent)
                lblVendorId.Text = item.shippingagentid
            Else
                Dim item As shippingline = DirectCast(cboVendor.SelectedItem, shippingline)
                lblVendorId.Text = item.shippinglineid
            End If
            loadinvoices()
            ' With more than one invoice nothing is chosen yet, so the due amount is blanked until
            ' a row is clicked. With exactly one, loadinvoices has already shown it.
            If lvInvoices.Items.Count > 1 Then
                lblAmountPaid.Text = 0
                lblAmountDue.Text = ""
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadinvoices()
        Try
            Dim masterexpenses As New masterexpenses(0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, Nothing)
            Dim othertype As Char
            If rbShippingagent.Checked Then
                othertype = "a"
            Else
                othertype = "s"
            End If
            ' Non-numeric vendor id text throws here; the Catch below then shows the error and
            ' leaves the list as it was.
            Dim othervendorid As Integer = CType(lblVendorId.Text, Integer)
            Dim al As ArrayList = masterexpenses.selectopenmasterexpenses(othertype, othervendorid)
            ' The list is cleared before the null check, so a vendor with no open invoices leaves
            ' an empty list.
            lvInvoices.Items.Clear()
            If al Is Nothing Then Exit Sub
            For Each invoice As masterexpenses In al
                ' A zero master invoice amount stops the loop at that row and keeps only the rows
                ' added before it. It also skips the single-invoice auto-select below.
                If invoice.masterinvoiceamount = 0 Then
                    lblMessage.Text = "This client has not been masterinvoiced"
                    Exit Sub
                Else
                    Dim item As New ListViewItem(invoice.masterinvoicenumber)
                    ' The sub-item order fixes the indexes showInvoice reads: 0 is the invoice
                    ' number, 1 the bill of lading, 2 the amount, 3 the date, 4 the expense id, 5
                    ' the ocean master id, 6 the notes and 7 the container number.
                    With item.SubItems
                        .Add(invoice.OceanMaster.BillOfLading)
                        .Add(invoice.masterinvoiceamount)
                        .Add(invoice.masterinvoicedate)
                        .Add(invoice.masterexpenseid)
                        .Add(invoice.OceanMaster.OceanMasterId)
                        .Add(invoice.notes)
                        .Add(invoice.OceanMaster.ContainerNumber)
                    End With
                    lvInvoices.Items.Add(item)
                End If

            Next
            If lvInvoices.Items.Count = 1 Then
                showInvoice(lvInvoices.Items(0))

                pnlMain.Enabled = True
            End If

        Catch ex As Exception
            lblMessage.Text = ex.Message
        End Try
    End Sub

    Private Sub lvInvoices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvInvoices.Click
        ' The panel is enabled before the selection is read. A click with no selected row throws
        ' on the index, the error is swallowed, and the fields keep their earlier values.
        pnlMain.Enabled = True
        Try
            showInvoice(lvInvoices.SelectedItems(0))
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the invoice row in the entry fields, by the sub-item indexes set in loadinvoices.
    ''' </summary>
    Private Sub showInvoice(ByVal item As ListViewItem)
        lblContainerNo.Text = item.SubItems(7).Text
        lblAmountDue.Text = item.SubItems(2).Text
        lblAmountPaid.Text = 0
        txtNotes.Text = item.SubItems(6).Text
        lblExpenseId.Text = item.SubItems(4).Text
        lblMasterID.Text = item.SubItems(5).Text
    End Sub
    ''' <summary>
    ''' Sets or clears each field's error marker but returns nothing, so callers repeat the same
    ''' tests to decide whether to go on.
    ''' </summary>
    Private Sub myerrors()
        If cboVendor.Text = "" Then
            ErrorProvider1.SetError(cboVendor, "Please select client to accept payment from")
        Else
            ErrorProvider1.SetError(cboVendor, "")
        End If
        If cboPayMode.Text = "" Then
            ErrorProvider1.SetError(cboPayMode, "Please select mode of payment")
        Else
            ErrorProvider1.SetError(cboPayMode, "")
        End If
        If pnlCheque.Visible = True And txtChequeNumber.Text = "" Then
            ErrorProvider1.SetError(txtChequeNumber, "Please enter cheque number")
        Else
            ErrorProvider1.SetError(txtChequeNumber, "")
        End If
        If txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(txtAmountPaid, "Please enter amount paid")
        Else
            ErrorProvider1.SetError(txtAmountPaid, "")
        End If

    End Sub

    Private Sub saveinfo()
        Call myerrors()
        If cboVendor.Text = "" Or cboPayMode.Text = "" Or txtAmountPaid.Text = "" Then
            lblMessage.Text = "Please check payment details"
        Else
            If pnlCheque.Visible = True And txtChequeNumber.Text = "" Then
                lblMessage.Text = "Please enter cheque number"
            Else
                Try
                    ' Saving goes ahead only when an expense id is set and the amount due is not
                    ' zero.
                    If CType(lblExpenseId.Text, Double) <> 0 And Convert.ToDouble(CType(lblAmountDue.Text, Decimal)) <> 0 Then
                        Dim invoice As New masterexpenses(CType(lblExpenseId.Text, Integer), Nothing, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", 0, Nothing)
                        Dim masterpayment As New masterpayment(0, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing)
                        ' An overpayment is capped at the amount due: paid 150 against a due of
                        ' 120 rewrites the text box to 120 before it is stored.
                        If CType(txtAmountPaid.Text, Decimal) > CType(lblAmountDue.Text, Decimal) Then
                            txtAmountPaid.Text = lblAmountDue.Text
                        End If
                        masterpayment.amountpaid = CType(txtAmountPaid.Text, Decimal)
                        masterpayment.invoice = invoice
                        masterpayment.userdetail = auser
                        masterpayment.amountdue = CType(lblAmountDue.Text, Decimal)
                        masterpayment.datepaid = dtpDatePaid.Value.Date
                        If cboPayMode.Text = "" Then
                            masterpayment.paymentmode = "Cash"
                        Else
                            masterpayment.paymentmode = cboPayMode.Text
                        End If
                        masterpayment.chequenumber = txtChequeNumber.Text
                        ' The list, fields and panel are reset only when addmasterpayment reports
                        ' success. Otherwise the entered values stay for another try.
                        If masterpayment.addmasterpayment Then
                            Call loadinvoices()
                            Call cleaner()
                            pnlMain.Enabled = False
                        End If
                    Else
                        lblMessage.Text = "Please select an invoice"
                    End If

                Catch ex As Exception
                    lblMessage.Text = ex.Message
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resetting lblExpenseId to "0" makes saveinfo answer "Please select an invoice" until another
    ''' row is shown.
    ''' </summary>
    Private Sub cleaner()
        txtAmountPaid.Text = ""
        txtChequeNumber.Text = ""
        lblAmountDue.Text = 0
        lblAmountPaid.Text = ""
        txtChange.Text = 0
        lblExpenseId.Text = "0"
        pnlChange.Visible = False
        pnlCheque.Visible = False
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        myerrors()
        Try
            ' A non-numeric amount throws in the Decimal conversion, and the Catch below ignores
            ' it, so nothing is saved or reported.
            If txtAmountPaid.Text = "" Or txtAmountPaid.Text = "0" Or CType(txtAmountPaid.Text, Decimal) = 0 Then
                lblMessage.Text = "Please enter amount paid"
            Else
                ' For cheques the amount may not exceed the amount due, whereas other payment
                ' modes are capped to it later in saveinfo.
                If CType(txtAmountPaid.Text, Decimal) > CType(lblAmountDue.Text, Decimal) And cboPayMode.Text = "Cheque" Then
                    ErrorProvider1.SetError(txtAmountPaid, "Enter exact amount due for cheques")
                    Exit Sub
                End If
                If pnlCheque.Visible = True And txtChequeNumber.Text = "" Then
                    ErrorProvider1.SetError(txtChequeNumber, "Please enter the cheque number")
                    Exit Sub
                End If

                ' An underpayment, such as 80 against a due of 120, needs a Yes in the prompt
                ' before saving. Equal or larger amounts go straight to saveinfo.
                If CType(txtAmountPaid.Text.Trim, Decimal) < CType(lblAmountDue.Text, Decimal) Then
                    Dim m As Object = MsgBox("Please check amount entered, continue?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Check Amount")
                    If m = MsgBoxResult.No Then Exit Sub
                    saveinfo()
                Else
                    saveinfo()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        ' Any edit re-enables Add, and the KeyUp handler then disables it again when the typed
        ' amount exceeds the amount due.
        btnAdd.Enabled = True
    End Sub

    Private Sub cboPayMode_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMode.SelectionChangeCommitted
        If cboPayMode.Text = "Cheque" Then
            pnlCheque.Visible = True
        Else
            pnlCheque.Visible = False
        End If
    End Sub

    Private Sub txtAmountPaid_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmountPaid.KeyUp
        Try
            ' A red background with Add disabled marks an amount above what is due, and Enter
            ' submits only while the amount is within it. Empty or non-numeric text throws and
            ' leaves the colours and the button as they were.
            If CType(txtAmountPaid.Text, Decimal) > CType(lblAmountDue.Text, Decimal) Then
                txtAmountPaid.BackColor = Color.Red
                txtAmountPaid.ForeColor = Color.White
                btnAdd.Enabled = False
            Else
                txtAmountPaid.BackColor = Color.White
                txtAmountPaid.ForeColor = Color.Red
                btnAdd.Enabled = True
                If e.KeyCode = Keys.Enter Then
                    btnAdd.PerformClick()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
