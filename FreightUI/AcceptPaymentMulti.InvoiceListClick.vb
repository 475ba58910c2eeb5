' When the invoice list is clicked with chkbxSelectInvoices unchecked, this code fills the payment
' form from the selected invoice and builds a tooltip listing its charges. The click handler
' awaits GetLvInvoiceObjects. That method copies amounts, credit, withholding tax and identifiers
' into labels and form members. It then loads the invoice's detail rows to build the tooltip and
' to pick up a withholding-tax percent. The detail lookup reads InvoiceId, so the field copying
' must come first.
Imports LansaVex
Imports MySql.Data.MySqlClient

Imports System.Drawing.Printing

Partial Public Class AcceptPaymentMulti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns "OK" when the loop finishes. Any exception is passed to the awaiting click handler,
    ''' which reports it.
    ''' </summary>
    Private Async Function GetLvInvoiceObjects() As Task(Of String)

        Await System.Threading.Tasks.Task.Delay(10)
        ' With several rows selected, each pass overwrites the same fields and tooltip, so the
        ' last selected invoice's values remain.
        For Each selInvoice As clientinvoice In lvInvoiceList.SelectedObjects
            Dim invoice As clientinvoice = selInvoice
            If chkbxSelectInvoices.Checked = False Then
                ' The amount to receive is the amount due less any credit. For example, 1000 due
                ' and 250 credit shows "750.00".
                lblAmountToReceive.Text = (invoice.amoundue - invoice.Credit.amountpaid).ToString("N")
                _whtAmt = invoice.wht
                lblAmountdue.Text = (invoice.amoundue - invoice.Credit.amountpaid).ToString("N")
                HseBillOfLading = invoice.norrarix.billoflading
                lblAmountPaid.Text = (invoice.totalamountpaid + invoice.Credit.amountpaid).ToString("N")

                ' A positive credit turns the button into a deposit application and hides the
                ' payment mode. It also forces the amount to receive to 0, which hides pnlAmtToPay
                ' further down.
                If invoice.Credit.amountpaid > 0 Then
                    lblCredits.Text = invoice.Credit.amountpaid
                    btnAdd.Enabled = True
                    btnAdd.Text = "Apply Deposit Payment"
                    lblPayMode.Visible = False
                    pnlPaymode.Visible = False
                    depositpayment = invoice.Credit.amountpaid
                    lblAmountToReceive.Text = 0
                Else
                    pnlPaymode.Visible = True
                    btnAdd.Text = "&Save Payment"
                End If

                txtNotes.Text = invoice.notes
                InvoiceId = invoice.clientinvoiceid
                invid = invoice.clientinvoiceid
                lblInvoiceNo.Text = invoice.clientinvoiceid
                HouseID = invoice.norrarix.norrarixid
                lblInvoiceAmount.Text = invoice.invoiceamount.ToString("N")
                lblWHTAmount.Text = _whtAmt
                clid = invoice.client.clientid
                CurrencyId = invoice.Currency.freightcurrencyid
                cboCurrency.Text = invoice.Currency.currencysymbol

                loadCashTransferFrom()

                ' The link offers to reverse withholding tax when the invoice already carries a
                ' positive amount, and to apply it otherwise.
                If _whtAmt > 0 Then
                    lnkWithholdingTax.Text = "Reverse Withholding Tax"
                Else
                    lnkWithholdingTax.Text = "Apply Withholding Tax"
                End If
                lnkWithholdingTax.Enabled = True


                ' CDbl parses the label text, so both "0" set by the credit branch and "0.00"
                ' count as zero.
                If CDbl(Me.lblAmountToReceive.Text) = 0.0 Then
                    pnlAmtToPay.Visible = False
                Else
                    pnlAmtToPay.Visible = True
                End If

                pnlMain.Enabled = True
                pnlAmountDue.Enabled = True
                txtAmountPaid.Enabled = False

                ' This code never sets lblInvoiceDiscount, so its existing text decides
                ' visibility. Text that CDbl cannot parse throws, and the handler catches it.
                If CDbl(lblInvoiceDiscount.Text) = 0.0 Then
                    Label23.Visible = False
                    lblInvoiceDiscount.Visible = False
                Else
                    Label23.Visible = True
                    lblInvoiceDiscount.Visible = True
                End If

                loadInvoiceCurrency()
            End If


            ' The detail object is filled with zeros except for the invoice id, so
            ' selectclientinvoicedetail can return that invoice's detail rows.
            Dim det As New invoicedetail(0, 0,
                                          0, 0, New clientinvoice(Me.InvoiceId, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing), Nothing, 0, "", 0, 0, Nothing)
            Dim mydetailList As ArrayList = det.selectclientinvoicedetail()
            Dim itemnames As String = ""
            If mydetailList.Count = 0 Then
                Me.ToolTip1.SetToolTip(Me.lvInvoiceList, "No Details Retrieved")
            Else
                For Each detail As invoicedetail In mydetailList
                    Dim chargetopull As New charge(detail.mycharge.chargeid, "", detail.mycharge.type, 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                    ' Each charge adds a line such as "Freight | 500 (Tax:75)". The tax part is
                    ' left out when the tax is zero or less.
                    itemnames = itemnames & vbCrLf & detail.mycharge.chargename & " | " & detail.chargeamount & IIf(detail.chargetax > 0, " (Tax:" & detail.chargetax & ")", "")

                    ' Only charges of type "c" are looked up for a withholding percent. When
                    ' several return one, the last of them sets whtaxPercent.
                    If detail.mycharge.type = "c" Then
                        chargetopull = chargetopull.selectwhtPercent()
                        If chargetopull IsNot Nothing Then
                            Me.whtaxPercent = chargetopull.wihtax
                        End If
                    End If

                Next
                Me.ToolTip1.SetToolTip(Me.lvInvoiceList, itemnames & vbCrLf)
            End If

        Next


        Return "OK"

    End Function

    ''' <summary>
    ''' When the checkbox is checked, the click loads nothing and the form stays as it was.
    ''' </summary>
    Private Async Sub lvInvoiceList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvInvoiceList.Click

        ' Any failure while filling the details is reported to the user and can leave the
        ' fields partly updated.
        Try

            If chkbxSelectInvoices.Checked = False Then
                Await GetLvInvoiceObjects()
            End If

        Catch ex As Exception
            MessageBox.Show("Could not load the invoice details: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
