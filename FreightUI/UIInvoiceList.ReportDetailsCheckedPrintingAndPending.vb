' Loads invoice data into an invoice list form and lets the user print, group, delete and open
' invoices. Each fill function clears a shared typed DataTable, points the shared
' MySqlDataAdapter1 at a command on mycon._cn, fills the table and returns that same table
' instance, so each call overwrites the previous results. Checking list items switches the print
' button into batch mode, and PrintSelectedInvoices prints each checked row and then unchecks them
' all. When the list regroups, per-group totals are written into the group headers and into a
' second summary list. Both list loaders replace the whole list, on success and on failure.
Imports LansaVex
Imports BrightIdeasSoftware
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Partial Public Class UIInvoiceList
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns DAccounting.dtDiscount itself, not a copy. Any exception, including a failed Fill,
    ''' yields Nothing. The Finally block closes the connection the command was given.
    ''' </summary>
    Public Function fillInvoiceDiscounts(ByVal _invoiceid As Integer) As DataTable
        Dim cm As New MySqlCommand


        Try

            DAccounting.dtDiscount.Clear()

            If mycon.connect = True Then

                With cm
                    .Connection = mycon._cn
                    .CommandText = "selectTotalInvoicediscount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cm
            End If
            MySqlDataAdapter1.Fill(DAccounting.dtDiscount)


            Return DAccounting.dtDiscount
        Catch ex As Exception
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The table is cleared before the Try block, so an exception from Clear reaches the caller
    ''' instead of turning into Nothing. Exceptions after that point return Nothing.
    ''' </summary>
    Public Function fillDTInvoicedetails(ByVal pinvoiceid As Integer) As DataTable
        Dim cm As New MySqlCommand
        dsFreight.dtInvoiceDetails.Clear()


        Try


            If mycon.connect = True Then

                With cm
                    .Connection = mycon._cn
                    .CommandText = "invoicedetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                MySqlDataAdapter1.SelectCommand = cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtInvoiceDetails)


            Return dsFreight.dtInvoiceDetails
        Catch ex As Exception
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Runs a plain text query with no parameters. As in fillDTInvoicedetails, Clear runs outside
    ''' the Try block.
    ''' </summary>
    Private Function companydetails() As DataTable
        Dim cm As New MySqlCommand
        dsFreight.dtCompanyDetails.Clear()
        Try

            If mycon.connect = True Then
                With cm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)


            Return dsFreight.dtCompanyDetails
        Catch ex As Exception
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The stored procedure parameter is named pnorrarixid, so hseID is bound to that parameter
    ''' name.
    ''' </summary>
    Private Function loadpkgDescription(ByVal hseID As Integer) As DataTable
        Dim cm As New MySqlCommand
        Try
            dsInvoice.dtPackageDescription.Clear()
            If mycon.connect = True Then
                With cm
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedescription"
                    .Parameters.AddWithValue("pnorrarixid", hseID)
                End With
                MySqlDataAdapter1.SelectCommand = cm
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtPackageDescription)
            Return dsInvoice.dtPackageDescription
        Catch ex As Exception
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Fills dsFreight.dtTransitPort for one house id through the selectShipTransitPort procedure
    ''' and returns that shared table, or Nothing on error.
    ''' </summary>
    Private Function loadTransitPort(hseID As Integer) As DataTable
        Dim cm As New MySqlCommand

        Try
            dsFreight.dtTransitPort.Clear()
            If mycon.connect = True Then
                With cm
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipTransitPort"
                    .Parameters.AddWithValue("phouseid", hseID)
                End With
                MySqlDataAdapter1.SelectCommand = cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtTransitPort)
            Return dsFreight.dtTransitPort
        Catch ex As Exception
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' st is never passed anywhere, so the With block has no effect. Each call uses the checked row
    ''' x.
    ''' </summary>
    Private Sub PrintSelectedInvoices()
        Dim st As New clientinvoice
        Try
            If MsgBox("Please confirm printing", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Printing Confirmation") = MsgBoxResult.Ok Then

                Dim count As Integer = 0
                ' The For Each adds 1 per checked object, so the Do loop ends after one pass. With
                ' 3 checked, count reaches 3 and equals CheckedObjects.Count. With none checked,
                ' count stays 0, which equals 0.
                Do

                    For Each x As clientinvoice In lvInvoiceList.CheckedObjects
                        With st
                            ' If one invoice throws, the Catch below ends the whole batch. Later
                            ' invoices are not printed and the checks are not cleared.
                            PrintForEldatix(x.clientinvoiceid, x.norrarix.norrarixid, x.client.clientid)
                        End With

                        count += 1
                    Next
                Loop Until count = lvInvoiceList.CheckedObjects.Count

                tsPrintInvoice.Text = "Print Invoice"

                ' Unchecking every item raises ItemChecked for each one. That handler then shows
                ' "Invoice Preview" and hides the context menu entry.
                For Each findlistview1 As ListViewItem In lvInvoiceList.Items
                    findlistview1.Checked = False
                Next

            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Printing")
        End Try
    End Sub

    ''' <summary>
    ''' Entering checkbox mode disables print, delete and WHT until an item is checked. Leaving it
    ''' re-enables only the print button; delete and WHT stay disabled.
    ''' </summary>
    Private Sub tsCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsCheckBox.Click

        If lvInvoiceList.CheckBoxes = True Then
            lvInvoiceList.CheckBoxes = False
            tsPrintInvoice.Enabled = True
            tsPrintInvoice.Text = "Print Invoice"

        ElseIf lvInvoiceList.CheckBoxes = False Then
            lvInvoiceList.CheckBoxes = True
            tsPrintInvoice.Text = "Print Checked Invoices"
            tsPrintInvoice.Enabled = False
            tsBtnDeleteInvoice.Enabled = False
            tsApplyWHT.Enabled = False

        End If

    End Sub
    ''' <summary>
    ''' When the last check is removed, the print button text changes but its Enabled state is left
    ''' as it was.
    ''' </summary>
    Private Sub lvInvoices_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvInvoiceList.ItemChecked
        If lvInvoiceList.CheckedItems.Count > 0 Then
            tsPrintInvoice.Text = "Print Checked Invoices"
            tsPrintInvoice.Enabled = True
            cmuPrintCheckedInvoices.Visible = True
        Else
            tsPrintInvoice.Text = "Invoice Preview"
            cmuPrintCheckedInvoices.Visible = False
        End If
    End Sub

    Private Sub PrintCheckedInvoicesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles cmuPrintCheckedInvoices.Click

        PrintSelectedInvoices()

    End Sub
    ''' <summary>
    ''' TotalDue and TotalDiscount are form-level fields, so after grouping they hold the totals of
    ''' the last group processed.
    ''' </summary>
    Private Sub lvInvoiceList_AboutToCreateGroups(ByVal sender As Object, ByVal e As CreateGroupsEventArgs) Handles lvInvoiceList.AboutToCreateGroups

        Dim TotalInvoice As Decimal = 0.0
        Dim Curr As String = ""
        Dim myinvoicelist As New ArrayList
        For Each group As OLVGroup In e.Groups
            TotalInvoice = 0.0
            TotalDue = 0.0
            TotalDiscount = 0.0
            For Each item As OLVListItem In group.Items

                Dim st As clientinvoice = item.RowObject
                TotalInvoice += st.invoiceamount
                TotalDue += st.TotalAmountDue
                TotalDiscount += st.Discount
                ' Curr ends up as the currency symbol of the group's last item. An empty group
                ' reuses the symbol left over from the previous group.
                Curr = st.Currency.currencysymbol
            Next
            ' Builds one synthetic invoice per group carrying only the totals and currency symbol,
            ' so lvInvSummary shows one row per group.
            Dim info As New clientinvoice(0, TotalInvoice, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, TotalDue, "", 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, New freightcurrency(0, "", 0, Curr, Nothing, Nothing, "", ""), Nothing, TotalDiscount, 0, Nothing, Nothing)
            myinvoicelist.Add(info)
            ' Placeholder {0} appears twice, so the original header text is repeated. For header
            ' "USD" with totals 1500 and 1200 in an en-US culture, the result is "(Total
            ' Invoice=USD 1,500.00 | Total Amount Due = USD 1,200.00)".
            group.Header = String.Format("(Total Invoice={0} {1:N} | Total Amount Due = {0} {2:N})", group.Header, TotalInvoice, TotalDue)
        Next
        lvInvSummary.SetObjects(myinvoicelist)
    End Sub


    Private Sub lnkPendingInvoices_LinkClicked(sender As Object, e As EventArgs) Handles lnkPendingInvoices.LinkClicked
        fill_PendingInvoices()
    End Sub

    Private Sub lvInvoiceList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvInvoiceList.DoubleClick
        Try
            ' Opens the editor modally with the form-level fields as they currently stand, not
            ' with values read from the clicked row.
            Dim x As New frmClientInvoice(_ohseid, _housebilloflading, _invoiceid, _client, _invdate, _invoice, _clientid, False)
            x.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Invoice")
        End Try
    End Sub

    Private Sub tsDeleteUnpaidInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDeleteUnpaidInvoice.Click
        Try
            ' Any recorded payment blocks deletion before the confirmation prompt appears.
            If _amountpaid > 0 Then
                MsgBox("Payment Made, Cannot Delete", MsgBoxStyle.Information, "Invoice Delete")
            Else

            Try
                If MessageBox.Show("Do you want to Delete the Invoice?", "Invoice Delete", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    ' Only _invoiceid is meaningful here; every other constructor argument is a
                    ' blank placeholder for the delete call.
                    Dim x As New clientinvoice(_invoiceid, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
                    x.deleteclientinvoice()
                    ' Clicking the refresh button from code reloads the list so the deleted
                    ' invoice disappears.
                    btnRefresh.PerformClick()
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Invoice Delete")
            End Try

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsPrintCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsPrintCategory.Click

        Try

            ' The wait cursor covers building the custom invoice form and showing it. Both paths
            ' restore the default cursor.
            Cursor.Current = Cursors.WaitCursor

            Dim frm As New UIInvoiceCustom(_invoiceid, _clientid, _ohseid, _view)
            showForm(frm)

            Cursor.Current = Cursors.Default

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Invoice")
        End Try
    End Sub
    Private Sub lvInvoiceList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvInvoiceList.SelectedIndexChanged

    End Sub

    Private Sub SimpleInvoieToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SimpleInvoieToolStripMenuItem.Click
        Try
            ' Uses the VB default instance of frmClientInvoice rather than a new one, so state
            ' left on that instance carries over between openings.
            frmClientInvoice.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Invoice")
        End Try
    End Sub

    Private Sub QtyInvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QtyInvoiceToolStripMenuItem.Click
        Try
            ' Like the simple invoice item, shows the default frmClientInvoiceMCurrency instance
            ' modally.
            frmClientInvoiceMCurrency.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Invoice")
        End Try
    End Sub

    ''' <summary>
    ''' Async Sub, so callers cannot await it. If the load fails, the error is shown and the list is
    ''' emptied.
    ''' </summary>
    Private Async Sub fill_Listview1(pdate1 As Date, pdate2 As Date)

        Dim _customeramount As Integer = 0
        Dim _amountdue As Decimal = 0.0
        Dim _disc As New clientdiscount
        Dim _discamount As Decimal = 0.0
        Dim _clinv As New clientinvoice
        Dim myData As ArrayList
        Try

            ' Both dates go to selectInvoiceListAsync. The form stays responsive while awaiting,
            ' and the list is replaced only when results arrive.
            myData = Await _clinv.selectInvoiceListAsync(pdate1, pdate2)
            ' SetObjects replaces the whole list, which regroups it and recomputes the summary
            ' totals.
            lvInvoiceList.SetObjects(myData)

        Catch ex As Exception
            lvInvoiceList.SetObjects(New ArrayList())
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Invoice List")
        End Try
    End Sub

    ''' <summary>
    ''' Async Sub, so callers cannot await it. If the load fails, the error is shown and the list is
    ''' emptied.
    ''' </summary>
    Private Async Sub fill_PendingInvoices()

        Dim _customeramount As Integer = 0
        Dim _amountdue As Decimal = 0.0
        Dim _disc As New clientdiscount
        Dim _discamount As Decimal = 0.0
        Dim _clinv As New clientinvoice
        Dim myData As ArrayList
        Try

            ' Takes no date range, unlike fill_Listview1. The pending set replaces whatever list
            ' was shown.
            myData = Await _clinv.selectPendingInvoices()
            lvInvoiceList.SetObjects(myData)

        Catch ex As Exception
            ' On failure the list is emptied rather than left holding the previous results.
            lvInvoiceList.SetObjects(New ArrayList())
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Invoice List")
        End Try
    End Sub

End Class
