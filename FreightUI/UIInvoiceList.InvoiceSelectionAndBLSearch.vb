' Lets the user load invoices matching the text in the master bill-of-lading box and pick one from
' the list view. Clicking the list copies the chosen invoice's details into form-level fields,
' enables the invoice actions and then calls invoicePrintOrView.
Imports System.Data.SqlClient
Imports LansaVex
Imports Microsoft.Reporting.WinForms

Partial Public Class UIInvoiceList
    Inherits System.Windows.Forms.Form

    Private Async Function GetLvObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)

        ' Each selected invoice overwrites the same fields, so with several selected the values
        ' come from the last one enumerated; with none selected, the earlier values stay.
        For Each objinv As clientinvoice In lvInvoiceList.SelectedObjects
            With objinv
                _amountpaid = .totalamountpaid
                _amountdue = .amoundue
                _invoiceid = .clientinvoiceid
                _client = .client.name
                _clientid = .client.clientid
                _ohseid = .norrarix.norrarixid
                _housebilloflading = .norrarix.billoflading
                _invoice = .invoicenumber
                _invdate = .invoicedate
                transport = .norrarix.container_status
                _whtAmt = .wht
                userid = .user.userid
                Curr = .Currency.currencysymbol

                qtyInvoice = .QtyInvoice
            End With
        Next
        ' These actions are enabled even when the selection is empty, because this runs after the
        ' loop unconditionally.
        tsEditBill.Enabled = True
        tsBtnDeleteInvoice.Enabled = True

        cmsDeleteInvoice.Enabled = True
        tsApplyWHT.Enabled = True
        tsPrintInvoice.Enabled = True
        tsInvoicePayments.Enabled = True
        tsDebitNote.Enabled = True
        tsGenDebNote.Enabled = True


        ' Runs only after the fields above have been set.
        invoicePrintOrView()

        Return "OK"
    End Function

    Private Async Sub lvInvoiceList_Click(sender As Object, e As EventArgs) Handles lvInvoiceList.Click
        ' The returned string is not used.
        Await GetLvObjects()
    End Sub

    Private Async Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Await fill_ListByStr(txtMasterBillofLading.Text)

    End Sub


    Private Async Function fill_ListByStr(pStr As String) As System.Threading.Tasks.Task
        Dim counter As Integer = 0
        Dim tot As Decimal = 0
        Dim objinvoice As New clientinvoice()
        Dim data As ArrayList
        Try

            data = Await objinvoice.selectInvoiceListByStrAsync(txtMasterBillofLading.Text)


            lvInvoiceList.SetObjects(data)

        Catch ex As Exception
            ' On any failure, the list is emptied rather than left showing stale rows, and then
            ' the error text is shown.
            lvInvoiceList.SetObjects(New ArrayList())
            MessageBox.Show(ex.Message, "Invoice List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

End Class
