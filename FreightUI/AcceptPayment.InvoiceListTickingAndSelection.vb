' Keeps the payment form's totals and detail fields in step with the invoice list. Ticking or
' unticking an invoice rebuilds the running totals from the checked rows and writes them to the
' labels. When the credits label's text changes, its handler recomputes the total invoice due.
' Clicking the list copies the selected invoice into the form's shared fields (invoice, house,
' client and currency ids, withholding tax), refreshes discounts and credits through the form's
' own loaders, and builds a tooltip listing the invoice's charge lines.
Imports LansaVex

Imports System.Data.SqlClient
Imports FreightUI.helper
Imports FreightUI.Global_Utilities
Imports System.Threading.Tasks
Partial Public Class AcceptPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes every total from zero on each tick change, so an unticked row drops out simply by
    ''' being left out of the sums.
    ''' </summary>
    Private Sub lvInvoiceList_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvInvoiceList.ItemChecked
        Try
            TotalAmountDue = 0
            TotalInvoiceAmount = 0
            TotalAmountPaid = 0
            TotalHouseCredits = 0
            _whtAmt = 0
            For Each item As clientinvoice In lvInvoiceList.CheckedObjects
                With item
                    ' In account mode the amounts are summed and withholding tax is locked.
                    ' Otherwise only withholding tax is summed, so the amount totals stay zero and
                    ' the labels below show 0.00.
                    If chkbxAccount.Checked Then
                        lnkWithholdingTax.Enabled = False
                        TotalInvoiceAmount += .invoiceamount
                        ' Amount due already holds the figure net of withholding tax, so wht is
                        ' not taken off again.
                        TotalAmountDue += .amoundue
                        TotalAmountPaid += .totalamountpaid
                        TotalHouseCredits += ClHouseCredits(item.norrarix.norrarixid)
                        btnAdd.Text = "&Save Payment"
                        If TotalAmountPaid > 0 Then
                            pnlAmountpaid.Visible = True

                        End If

                        pnlMain.Enabled = True
                        pnlAmountDue.Enabled = True
                        txtAmountPaid.Enabled = True
                    Else
                        lnkWithholdingTax.Enabled = True
                        _whtAmt += .wht
                    End If
                End With
            Next
            ' Shows the balance left after payments and credits. For example, invoice 1,000, paid
            ' 300 and credits 200 shows 500.00 here, while the total due below shows 700.00.
            lblAmountDue.Text = (TotalInvoiceAmount - TotalAmountPaid - TotalHouseCredits).ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            ' "#,0.00" with the invariant culture always writes a dot decimal and comma grouping,
            ' so 5 shows as "5.00".
            lblCredits.Text = (TotalHouseCredits).ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            lblTotalDue.Text = (TotalInvoiceAmount - TotalAmountPaid).ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            lblOldAmountdue.Text = TotalAmountDue.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            lblInvoiceAmount.Text = TotalInvoiceAmount.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            lblAmountPaid.Text = TotalAmountPaid.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub lblCredits_TextChanged(sender As Object, e As EventArgs) Handles lblCredits.TextChanged
        ' Credits are used only when they are positive and at least one row is ticked; otherwise
        ' the deposits figure is taken off TotalDue. For example, TotalDue 900 with credits 150
        ' gives 750.
        If CType(IIf(lblCredits.Text = "", 0, lblCredits.Text), Decimal) > 0 _
            And lvInvoiceList.CheckedItems.Count > 0 Then
            lblTotalInvDue.Text = TotalDue - CType(lblCredits.Text, Decimal)
        Else
            lblTotalInvDue.Text = (TotalDue - CType(lblDeposits.Text, Decimal))
        End If

    End Sub

    ''' <summary>
    ''' Returns "OK" on every path. After the delay, the rest runs as a continuation, which in a
    ''' Windows Forms handler resumes on the UI thread, so the controls can still be set.
    ''' </summary>
    Private Async Function GetLvInvoiceObjects() As Task(Of String)
        Await System.Threading.Tasks.Task.Delay(10)
        ' Each selected invoice overwrites the same form fields, so with several selected the last
        ' one's values remain.
        For Each item As clientinvoice In lvInvoiceList.SelectedObjects
            With item
                lblAmountDue.Text = .amoundue
                _whtAmt = .wht
                lblOldAmountdue.Text = .amoundue
                HseBillOfLading = .norrarix.billoflading
                lblAmountPaid.Text = .totalamountpaid
                txtNotes.Text = .notes
                InvoiceId = .clientinvoiceid
                invid = .clientinvoiceid
                lblInvoiceNo.Text = .clientinvoiceid
                HouseID = .norrarix.norrarixid
                lblInvoiceAmount.Text = .invoiceamount
                lblWHTAmount.Text = _whtAmt
                clid = .client.clientid
                CurrencyId = .Currency.freightcurrencyid

                cboCurrency.Text = .Currency.currencysymbol
                loadCashTransferFrom()
                ' The link offers to reverse withholding tax when the invoice already carries
                ' some, and to apply it otherwise.
                If _whtAmt > 0 Then
                    lnkWithholdingTax.Text = "Reverse Withholding Tax"
                Else
                    lnkWithholdingTax.Text = "Apply Withholding Tax"
                End If
                lnkWithholdingTax.Enabled = True
                btnAdd.Text = "&Save Payment"
                totalinvoicediscounts()
                loadclienthousecredits()
                managecredit()

                If CType(lblAmountPaid.Text, Double) > 0 Then
                    pnlAmountpaid.Visible = True
                End If

                pnlMain.Enabled = True
                pnlAmountDue.Enabled = True
                txtAmountPaid.Enabled = False
                ' The discount labels are hidden when their text reads zero, as it stands after
                ' the calls above.
                If CType(lblTotalDiscount.Text, Double) = 0 Then
                    lblTotalDiscount.Visible = False
                    Label25.Visible = False

                Else
                    lblTotalDiscount.Visible = True
                    Label25.Visible = True
                End If

                If CType(lblInvoiceDiscount.Text, Double) = 0 Then
                    Label23.Visible = False
                    lblInvoiceDiscount.Visible = False
                Else
                    Label23.Visible = True
                    lblInvoiceDiscount.Visible = True
                End If

                Me.loadInvoiceCurrency()
                ' Only InvoiceId comes from the form; every other argument is zero, empty or
                ' Nothing.
                Dim objInvoice As New LansaVex.invoicedetail(0, 0, 0, 0, New LansaVex.clientinvoice(InvoiceId, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing), Nothing, 0, "", 0, 0, Nothing)
                Dim results As ArrayList = objInvoice.selectclientinvoicedetail
                Dim invdescription As String = ""
                If results.Count = 0 Then
                    ToolTip1.SetToolTip(Me.lvInvoiceList, "No Details Retrieved")
                Else
                    For Each item1 As invoicedetail In results
                        Dim objCharge As New LansaVex.charge(item1.mycharge.chargeid, "", item1.mycharge.type, 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                        ' Each charge adds a line such as "Freight | 100 (Tax:16)", and the tax
                        ' part appears only when the charge tax is above zero.
                        invdescription = invdescription & vbCrLf & item1.mycharge.chargename & " | " & item1.chargeamount & IIf(item1.chargetax > 0, " (Tax:" & item1.chargetax & ")", "")
                        ' Withholding tax percent is fetched only for charges of type "c"; with
                        ' several such charges, the last result that is not Nothing is kept.
                        If item1.mycharge.type = "c" Then
                            objCharge = objCharge.selectwhtPercent
                            If Not objCharge Is Nothing Then
                                whtaxPercent = objCharge.wihtax
                            End If
                        End If
                    Next
                    ToolTip1.SetToolTip(Me.lvInvoiceList, invdescription & vbCrLf & "")
                End If
            End With
        Next
        Return "OK"
    End Function
    Private Async Sub lvInvoiceList_Click(sender As Object, e As EventArgs) Handles lvInvoiceList.Click
        Try
            ' Exceptions from GetLvInvoiceObjects surface at this Await and are shown here, since
            ' an Async Sub has no caller to pass them to.
            Await Me.GetLvInvoiceObjects()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
End Class
