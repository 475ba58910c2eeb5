' Windows form that lists company deposits awaiting refund in lvDeposits and lets staff request,
' record, approve, edit or delete refunds against them. The form-level cat object loads an
' ArrayList of companydeposit records into _ar: on load, on refresh, after a delete, or for a date
' range. fill_Listview1 turns each record into one row, looking up the vendor and consignee names
' and adding status columns. Clicking a row copies its column texts into the r-prefixed fields,
' and the toolbar and context-menu handlers pass those fields to dialogs or to companydeposit
' methods, so a row must be clicked before those actions act on it. The cboDate presets set the
' two date pickers and then trigger btnList, which reloads _ar for that range.
Imports LansaVex

Public Class UICompanyRefundsRecord
    Private rvendorname As String
    ''' <summary>
    ''' Deposit id read from column 12 when a row is clicked. It is the key passed to requestRefund,
    ''' to the deletion and to both dialogs.
    ''' </summary>
    Private rDepositid As Integer
    Private rDepositAmt As Decimal
    Private rchqNumber As String
    Private rDepPayMode As String
    ''' <summary>
    ''' Vendor type letter from column 14. fill_Listview1 treats "s" as a shipping line and any
    ''' other value as a shipping agent.
    ''' </summary>
    Private rvendType As Char
    Private rpayMode As String
    Private rBL As String
    ''' <summary>
    ''' Filled from column 3, which holds the date paid, by converting its "dd MMMM yyyy" text back
    ''' to a Date.
    ''' </summary>
    Private rRefDate As Date
    ''' <summary>
    ''' Holds 0 when column 7 reads "No" and 1 otherwise. cmsDeleteInvoice_Click compares it with
    ''' False, which VB treats as 0, so only 0 allows a delete.
    ''' </summary>
    Private refunded As Integer
    Private refundAmt As Decimal
    Private refundChqNo As String = ""
    ''' <summary>
    ''' Running sum rebuilt on every fill and shown in txtTotDepositPending.
    ''' </summary>
    Private totalNonRefunded As Decimal
    ''' <summary>
    ''' Current result set of companydeposit objects. fill_Listview1 reads it but never reloads it,
    ''' so handlers that want fresh data query cat first.
    ''' </summary>
    Private _ar As ArrayList
    ''' <summary>
    ''' Deposit built from empty values and used only to call the select queries that fill _ar.
    ''' </summary>
    Private cat As New companydeposit(0, Decimal.Zero, Date.MinValue, Nothing, "", Nothing, ChrW(0), Nothing, "", "", Date.MinValue, False, False, False, Nothing, Nothing, Nothing, Nothing, False)
    ''' <summary>
    ''' Converted from the column 15 text on click and passed on to UICompanyRefunds.
    ''' </summary>
    Private vConsignee As Boolean = False


    ''' <summary>
    ''' Loads the deposits not yet refunded before the first fill; btnRefresh repeats the same two
    ''' steps.
    ''' </summary>
    Private Sub UICompanyRefundsRecord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _ar = cat.selectDepositNotRefunded()
        fill_Listview1()

    End Sub
    ''' <summary>
    ''' Rebuilds lvDeposits from _ar, one row per deposit. The order of the Add calls fixes the
    ''' SubItems indices that lvdeposits_Click and tsApprove_Click read: 0 bill of lading (item
    ''' text), 1 vendor, 2 consignee, 3 date paid, 4 cheque, 5 amount, 6 requested, 7 refunded, 8
    ''' due date, 9 approved, 10 refund amount, 11 refund cheque, 12 deposit id, 13 payment mode, 14
    ''' vendor type, 15 consignee paid. Moving or adding a column means updating those indices.
    ''' </summary>
    Private Sub fill_Listview1()
        Dim BLlistItem As ListViewItem
        Dim ven As shippingline
        Dim agent As shippingagent
        lvDeposits.Items.Clear()
        'Fill colum
        totalNonRefunded = 0
        ' Any exception while building a row lands in the empty Catch. The rows added so far stay,
        ' and the total and worker.Start lines are skipped.
        Try
            ' With no rows the method returns after clearing the list, before the total box is
            ' written and before worker.Start runs.
            If _ar.Count = 0 Then
                Exit Sub
            End If
            For Each dep As companydeposit In _ar
                BLlistItem = New ListViewItem(dep.BillofLading)
                ' The vendor property is cast to the class that matches vendortype, and the full
                ' record is reloaded by id to get its name.
                If dep.vendortype = "s" Then
                    ven = New shippingline(0, "", "", "", "", "", "", "", "", "", Nothing, 12, Decimal.Zero)
                    ven = ven.selectshippinglinebyid(CType(dep.vendor, LansaVex.shippingline).shippinglineid)
                    BLlistItem.SubItems.Add(ven.name)
                Else
                    agent = New LansaVex.shippingagent(0, "", "", "", "", "", "", "", "")
                    agent = agent.selectshippingagentbyid(CType(dep.vendor, LansaVex.shippingagent).shippingagentid)
                    BLlistItem.SubItems.Add(agent.name)
                End If
                Dim dbilling As New norrarix(0, Nothing, "", Nothing, "", Decimal.Zero, Decimal.Zero, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                ' The consignee name comes from the record that selectCustomerbyMBL returns for
                ' this bill of lading. The empty norrarix built above serves only to make that
                ' call.
                dbilling = dbilling.selectCustomerbyMBL(dep.BillofLading)
                BLlistItem.SubItems.Add(dbilling.consignee.name)
                BLlistItem.SubItems.Add(dep.datepaid.ToString("dd MMMM yyyy"))
                BLlistItem.SubItems.Add(dep.cheque.Number)
                BLlistItem.SubItems.Add(dep.amountpaid)

                If dep.RefundRequested = False Then
                    BLlistItem.SubItems.Add("No")
                Else
                    BLlistItem.SubItems.Add("Yes")
                End If
                If dep.Refunded = False Then
                    BLlistItem.SubItems.Add("No")
                Else
                    BLlistItem.SubItems.Add("Yes")

                End If
                BLlistItem.SubItems.Add(dep.RefundDueDate.ToString("dd MMMM yyyy"))
                ' Rows that are refunded but not yet approved turn bold blue. This rule and the
                ' red one below need opposite Refunded values, so a row never gets both.
                If dep.RefundApproved = False And dep.Refunded = True Then
                    Dim f As New Font(New FontFamily("Arial"), 8, FontStyle.Bold, GraphicsUnit.Point)
                    BLlistItem.UseItemStyleForSubItems = True
                    BLlistItem.ForeColor = Color.Blue
                    BLlistItem.Font = f
                    BLlistItem.ToolTipText = "Not yet approved"
                End If
                ' Unrefunded rows due today or earlier turn red. UseItemStyleForSubItems makes the
                ' whole row take the colour.
                If dep.RefundDueDate <= Now.Date And dep.Refunded = False Then
                    BLlistItem.UseItemStyleForSubItems = True
                    BLlistItem.ForeColor = Color.Red
                    BLlistItem.ToolTipText = "Refund Date Due"
                End If
                If dep.RefundApproved = False Then
                    BLlistItem.SubItems.Add("No")
                Else
                    BLlistItem.SubItems.Add("Yes")
                End If
                BLlistItem.SubItems.Add(dep.Refund.amountpaid)
                BLlistItem.SubItems.Add(dep.Refund.cheque.Number)
                ' Columns 12 to 15 hold the values the click handler copies into fields: the
                ' deposit id, payment mode, vendor type and consignee flag.
                BLlistItem.SubItems.Add(dep.Depositpaymentid)
                BLlistItem.SubItems.Add(dep.paymentmode)
                BLlistItem.SubItems.Add(dep.vendortype)
                BLlistItem.SubItems.Add(dep.ConsigneePaid)
                ' The deposit object is kept in Tag, though the click handler reads the column
                ' texts instead.
                BLlistItem.Tag = dep
                lvDeposits.Items.Add(BLlistItem)
                ' Together these two tests add every unrefunded deposit, whatever its due date.
                ' For example, 500 overdue, 300 due next month and 200 already refunded give a
                ' total of 800.
                If dep.RefundDueDate <= Now.Date And dep.Refunded = False Then
                    totalNonRefunded = totalNonRefunded + dep.amountpaid
                End If
                If dep.RefundDueDate > Now.Date And dep.Refunded = False Then
                    totalNonRefunded = totalNonRefunded + dep.amountpaid
                End If
            Next
            txtTotDepositPending.Text = totalNonRefunded
            worker.Start()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Enables the row actions and applies group permissions, then copies the selected row's column
    ''' texts into the fields used by the other handlers. With no selection, SelectedItems(0) throws
    ''' into the empty Catch after the buttons are enabled, so the fields keep the previous row's
    ''' values.
    ''' </summary>
    Private Sub lvdeposits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvDeposits.Click
        Try
            tsEditRefund.Enabled = True

            ' Delete is allowed for the Accounting, Boss and Accounts groups; approval is shown
            ' only to Boss.
            If UserGroup = "Accounting" Or UserGroup = "Boss" Or UserGroup = "Accounts" Then
                cmsDeleteInvoice.Enabled = True
            Else
                cmsDeleteInvoice.Enabled = False
            End If
            If UserGroup = "Boss" Then
                tsApprove.Visible = True
            Else
                tsApprove.Visible = False
            End If
            tsEditRefund.Enabled = True
            tsRefPayment.Enabled = True
            tsRefRequested.Enabled = True

            With lvDeposits.SelectedItems(0)
                rBL = .Text
                rchqNumber = .SubItems(4).Text
                ' The amount and id texts are converted implicitly to Decimal and Integer. The
                ' amount is the text fill_Listview1 wrote from amountpaid.
                rDepositAmt = .SubItems(5).Text
                rDepositid = .SubItems(12).Text
                rDepPayMode = .SubItems(13).Text
                rRefDate = .SubItems(3).Text
                ' Assigning the text to a Char keeps its first character.
                rvendType = .SubItems(14).Text
                rvendorname = .SubItems(1).Text
                refundChqNo = .SubItems(11).Text
                If .SubItems(7).Text = "No" Then
                    refunded = 0
                Else
                    refunded = 1

                End If
                ' The refund amount comes from column 10 and the consignee flag from the text of
                ' column 15, converted to Boolean.
                refundAmt = .SubItems(10).Text
                vConsignee = .SubItems(15).Text
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a new UICompanyDeposit preloaded with the fields from the last clicked row. The list
    ''' is not reloaded when it closes.
    ''' </summary>
    Private Sub tsEditRefund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsEditRefund.Click
        Try
            Dim frm As New UICompanyDeposit(rDepositid, rDepositAmt, rchqNumber, rDepPayMode, rBL, rvendType, rvendorname, rRefDate)

            frm.ShowDialog()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Re-queries all unrefunded deposits, which drops any date range applied through btnList.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        _ar = cat.selectDepositNotRefunded()
        fill_Listview1()

    End Sub

    Private Sub tsEnterRefund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsEnterRefund.Click
        ' Uses the VB default form instance of UICompanyDeposit rather than building one from the
        ' selected row as tsEditRefund does.
        UICompanyDeposit.ShowDialog()
    End Sub

    Private Sub tsRefPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRefPayment.Click
        Dim frmref As UICompanyRefunds
        Try
            ' Passes the selected deposit, its refund cheque text from column 11 and the consignee
            ' flag to the refund payment dialog.
            frmref = New UICompanyRefunds(rDepositid, rDepositAmt, rBL, rvendType, rvendorname, refundChqNo, vConsignee)
            frmref.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Marks the last clicked deposit as refund requested. On success, fill_Listview1 redraws from
    ''' the _ar already in memory without querying again.
    ''' </summary>
    Private Sub tsRefRequested_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRefRequested.Click
        Dim d As New companydeposit(0, Decimal.Zero, Date.MinValue, Nothing, "", Nothing, ChrW(0), Nothing, "", "", Date.MinValue, False, False, False, Nothing, Nothing, Nothing, Nothing, False)
        Try
            If d.requestRefund(rDepositid) Then
                MsgBox("Refund Requested")
                fill_Listview1()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        Try
            ' Selects the first row whose text or any subitem begins with the typed text,
            ' searching from index 0. With no match the call returns Nothing and the next line
            ' throws into the empty Catch. Selecting this way does not raise Click, so the
            ' r-fields still hold the last clicked row.
            Dim exactMatchItem As ListViewItem = lvDeposits.FindItemWithText(TextBox1.Text, True, 0)
            exactMatchItem.Selected = True
            lvDeposits.EnsureVisible(exactMatchItem.Index)
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Approves every checked row by the deposit id in column 12, after the user confirms.
    ''' </summary>
    Private Sub tsApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsApprove.Click
        Dim dRef As New companydeposit(0, Decimal.Zero, Date.MinValue, Nothing, "", Nothing, ChrW(0), Nothing, "", "", Date.MinValue, False, False, False, Nothing, Nothing, Nothing, Nothing, False)
        Dim cnt As Integer = 0
        If lvDeposits.CheckedItems.Count = 0 Then
            MsgBox("Please select items to approve")
            Exit Sub
        End If

        If MsgBox("Please check the amount refunded.", vbQuestion + vbYesNo, "Approval Confirmation") = vbYes Then
            Try
                ' The For Each visits each checked item once, and cnt indexes the same items.
                ' After one pass cnt equals CheckedItems.Count and the Do loop ends. With 3
                ' checked rows, approveRefund runs for indices 0, 1 and 2.
                Do
                    For Each st As ListViewItem In lvDeposits.CheckedItems
                        With dRef
                            'refund deposit should be updated
                            .approveRefund(lvDeposits.CheckedItems.Item(cnt).SubItems(12).Text)
                        End With
                        cnt = cnt + 1

                    Next
                Loop Until cnt = lvDeposits.CheckedItems.Count

                MsgBox("Items Approved")
                ' Redraws from the _ar already loaded, which also clears every check mark.
                fill_Listview1()
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub cmsDeleteInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsDeleteInvoice.Click
        ' Deletion is allowed only when the last clicked row's Refunded column read "No". It uses
        ' that row's deposit id and, on success, reloads all unrefunded deposits, which drops any
        ' date range.
        If refunded = False Then
            If MsgBox("Are you sure you want to delete the selected record", vbQuestion + vbYesNo, "Deletion Confirmation") = vbYes Then
                Dim erc As New companydeposit(0, Decimal.Zero, Date.MinValue, Nothing, "", Nothing, ChrW(0), Nothing, "", "", Date.MinValue, False, False, False, Nothing, Nothing, Nothing, Nothing, False)
                Try
                    erc.Depositpaymentid = rDepositid
                    If erc.deletecompanyDeposit() Then
                        _ar = cat.selectDepositNotRefunded()
                        fill_Listview1()
                    End If
                Catch ex As Exception

                End Try
            End If
        Else
            MsgBox("Already refunded", MsgBoxStyle.Information, "Refund")

        End If


    End Sub

    Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click
        ' Reloads _ar for the picker range; every cboDate preset ends by clicking this button.
        _ar = cat.selectDepositNotRefundedbyDate(dtpFrom.Value, dtpTo.Value)
        fill_Listview1()

    End Sub
    Private Sub fill_Listview2()
        Dim _ar As ArrayList = Nothing
        Dim cat As New companydeposit(0, Decimal.Zero, Date.MinValue, Nothing, "", Nothing, ChrW(0), Nothing, "", "", Date.MinValue, False, False, False, Nothing, Nothing, Nothing, Nothing, False)
        Dim BLlistItem As ListViewItem
        Dim ven As shippingline
        Dim agent As shippingagent
        lvDeposits.Items.Clear()
        totalNonRefunded = 0
        Try
            If _ar.Count = 0 Then
                Exit Sub
            End If
            For Each dep As companydeposit In _ar
                BLlistItem = New ListViewItem(dep.BillofLading)
                If dep.vendortype = "s" Then
                    ven = New shippingline(0, "", "", "", "", "", "", "", "", "", Nothing, 12, Decimal.Zero)
                    ven = ven.selectshippinglinebyid(CType(dep.vendor, LansaVex.shippingline).shippinglineid)
                    BLlistItem.SubItems.Add(ven.name)
                Else
                    agent = New LansaVex.shippingagent(0, "", "", "", "", "", "", "", "")
                    agent = agent.selectshippingagentbyid(CType(dep.vendor, LansaVex.shippingagent).shippingagentid)
                    BLlistItem.SubItems.Add(agent.name)
                End If
                Dim dbilling As New norrarix(0, Nothing, "", Nothing, "", Decimal.Zero, Decimal.Zero, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                dbilling = dbilling.selectCustomerbyMBL(dep.BillofLading)
                BLlistItem.SubItems.Add(dbilling.consignee.name)
                BLlistItem.SubItems.Add(dep.datepaid.ToString("dd MMMM yyyy"))
                BLlistItem.SubItems.Add(dep.cheque.Number)
                BLlistItem.SubItems.Add(dep.amountpaid)


                If dep.RefundRequested = False Then
                    BLlistItem.SubItems.Add("No")
                Else
                    BLlistItem.SubItems.Add("Yes")
                End If
                If dep.Refunded = False Then
                    BLlistItem.SubItems.Add("No")
                Else
                    BLlistItem.SubItems.Add("Yes")
                End If

                BLlistItem.SubItems.Add(dep.RefundDueDate.ToString("dd MMMM yyyy"))
                If dep.RefundApproved = False And dep.Refunded = True Then
                    Dim f As New Font(New FontFamily("Arial"), 8, FontStyle.Bold, GraphicsUnit.Point)
                    BLlistItem.UseItemStyleForSubItems = True
                    BLlistItem.ForeColor = Color.Blue
                    BLlistItem.Font = f
                    BLlistItem.ToolTipText = "Not yet approved"
                End If
                If dep.RefundDueDate <= Now.Date And dep.Refunded = False Then
                    BLlistItem.UseItemStyleForSubItems = True
                    BLlistItem.ForeColor = Color.Red
                    BLlistItem.ToolTipText = "Refund Date Due"
                End If

                If dep.ConsigneePaid = 1 Then
                    BLlistItem.UseItemStyleForSubItems = True
                    BLlistItem.ForeColor = Color.DarkGray
                    BLlistItem.ToolTipText = "Refund Date Due"
                End If

                If dep.RefundApproved = False Then
                    BLlistItem.SubItems.Add("No")
                Else
                    BLlistItem.SubItems.Add("Yes")
                End If
                BLlistItem.SubItems.Add(dep.Refund.amountpaid)
                BLlistItem.SubItems.Add(dep.Depositpaymentid)
                BLlistItem.SubItems.Add(dep.paymentmode)
                BLlistItem.SubItems.Add(dep.vendortype)
                BLlistItem.Tag = dep
                lvDeposits.Items.Add(BLlistItem)
                If dep.RefundDueDate <= Now.Date And dep.Refunded = False Then
                    totalNonRefunded = totalNonRefunded + dep.amountpaid
                End If
                If dep.RefundDueDate > Now.Date And dep.Refunded = False Then
                    totalNonRefunded = totalNonRefunded + dep.amountpaid
                End If
            Next
            txtTotDepositPending.Text = totalNonRefunded
            worker.Start()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim m As Integer
            Dim days As Integer
            Dim nDate As Date
            Dim nDate2 As Date
            ' Each preset sets both pickers and then clicks btnList to reload. Text that matches
            ' no preset changes nothing.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnList.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                m = 1
                ' DaysInMonth gives the last day of the month, for example 30 in April, so the
                ' range covers the whole month.
                days = DateTime.DaysInMonth(Now.Year, Now.Month)
                nDate = New Date(Now.Year, Now.Month, 1)
                nDate2 = New Date(Now.Year, Now.Month, days)
                dtpFrom.Value = nDate
                dtpTo.Value = nDate2
                btnList.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                m = 1
                days = DateTime.DaysInMonth(Now.Year, Now.Month)
                nDate = New Date(Now.Year, Now.Month, 1)
                ' Same start as "This month", but the range ends today instead of on the last day
                ' of the month.
                nDate2 = Date.Today
                dtpFrom.Value = nDate
                dtpTo.Value = nDate2
                btnList.PerformClick()


            ElseIf cboDate.Text = "Yesterday" Then

                ' New TimeSpan(1) is one tick, so nDate is the last instant of the day before,
                ' 23:59:59.9999999 yesterday, and both pickers get that value.
                Dim ts As New TimeSpan(1)
                nDate = Now.Date.Subtract(ts)
                dtpFrom.Value = nDate
                dtpTo.Value = nDate
                btnList.PerformClick()

            ElseIf cboDate.Text = "Last month" Then

                m = 1
                ' In January Month becomes 0, so it wraps to 12 and the year drops by one, giving
                ' 1 to 31 December of the previous year.
                Dim Month As Integer = Now.Month - 1
                Dim year As Integer
                If Month = 0 Then
                    Month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year

                End If
                nDate = New Date(year, Month, 1)
                days = DateTime.DaysInMonth(year, Month)
                nDate2 = New Date(year, Month, days)
                dtpFrom.Value = nDate
                dtpTo.Value = nDate2
                btnList.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                nDate = New Date(Now.Year, 1, 1)
                nDate2 = New Date(Now.Year, 12, 31)
                dtpFrom.Value = nDate
                dtpTo.Value = nDate2
                btnList.PerformClick()


            ElseIf cboDate.Text = "Last year" Then

                nDate = New Date(Now.Year - 1, 1, 1)
                nDate2 = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = nDate
                dtpTo.Value = nDate2
                btnList.PerformClick()


            ElseIf cboDate.Text = "This year to date" Then
                nDate = New Date(Now.Year, 1, 1)
                nDate2 = DateTime.Today
                dtpFrom.Value = nDate
                dtpTo.Value = nDate2
                btnList.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                nDate = New Date(Now.Year - 1, 1, 1)
                ' The range ends one year before today. On 29 February, AddYears(-1) yields 28
                ' February.
                nDate2 = DateTime.Today.AddYears(-1)
                dtpFrom.Value = nDate
                dtpTo.Value = nDate2
                btnList.PerformClick()



            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Closing the From calendar on a date after To moves To up to match, so the range never runs
    ''' backwards; dtpTo_CloseUp does the reverse. CloseUp is raised only when the drop-down
    ''' calendar closes.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checking any row disables refund payment, which acts on a single clicked row. Unchecking
    ''' does not re-enable it, but the next row click does.
    ''' </summary>
    Private Sub lvDeposits_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvDeposits.ItemChecked
        If lvDeposits.CheckedItems.Count > 0 Then
            tsRefPayment.Enabled = False
        End If

    End Sub
End Class
