' Lists master expense details for a date range in a ListView and drives editing, printing,
' deposit, reimbursement and deletion for the selected row. The date pickers and a preset combo
' feed btnRefresh, which checks the range and calls fill_Listview to rebuild every row. Clicking a
' row, or reaching it by arrow keys or search, copies its sub-item texts into private fields, and
' the tool-strip handlers open other forms with those cached values. The fields keep the last
' row's values until another row is read, so they survive a refresh that clears the list.
Imports LansaVex
Public Class frmMasterExpenseList
    ''' <summary>
    ''' Loads the expense details dated between the two dates into lvResults. Any failure is
    ''' reported in a message, and the list can end up empty or only partly filled.
    ''' </summary>
    Private Sub fill_Listview(ByVal dateFrom As Date, ByVal dateTo As Date)
        Dim allinvoices As ArrayList
        Try
            ' This object is built with empty arguments only so its selectMasterExpensesList can
            ' be called for the range.
            Dim myinvoice As New masterexpensesdetail(0, 0, Nothing, Nothing, Nothing, "", Nothing)
            lvResults.Items.Clear()
            Dim myvendor As New shippingline(0, "", "", "", "", "", "", "", "", "", Nothing, 12, 0)
            allinvoices = myinvoice.selectMasterExpensesList(dateFrom, dateTo)
            If allinvoices IsNot Nothing AndAlso allinvoices.Count > 0 Then
                For Each myitem In allinvoices
                    ' The sub-item order here is a contract. lvResults_Click reads indexes 4 and 6
                    ' to 9, and the delete index 10, by position, so inserting or reordering a
                    ' sub-item shifts every value they use.
                    Dim lvItem As New ListViewItem(CType(myitem, masterexpensesdetail).invoice.masterinvoicenumber.ToString)
                    lvItem.SubItems.Add(CType(myitem, masterexpensesdetail).invoice.oceanmaster.billoflading & " - " & CType(myitem, masterexpensesdetail).invoice.Norrarix.billoflading)
                    lvItem.SubItems.Add(CType(myitem, masterexpensesdetail).mycharge.chargename)
                    ' Vendor type "s" means invoice.vendor is cast to shippingline, and any other
                    ' value to shippingagent. If the object is not of the expected type, the cast
                    ' throws and the loop stops with the rows added so far. Each row does its own
                    ' vendor lookup by id.
                    If CType(myitem, masterexpensesdetail).invoice.vendortype = "s" Then
                        Dim vendor As New shippingline(0, "", "", "", "", "", "", "", "", "", Nothing, 12, 0)
                        vendor = vendor.selectshippinglinebyid(CType(CType(myitem, masterexpensesdetail).invoice.vendor, shippingline).shippinglineid)
                        lvItem.SubItems.Add(vendor.name)
                    Else
                        Dim vendor As New shippingagent(0, "", "", "", "", "", "", "", "")
                        vendor = vendor.selectshippingagentbyid(CType(CType(myitem, masterexpensesdetail).invoice.vendor, shippingagent).shippingagentid)
                        lvItem.SubItems.Add(vendor.name)
                    End If
                    lvItem.SubItems.Add(CType(myitem, masterexpensesdetail).invoice.masterinvoicedate)
                    lvItem.SubItems.Add(CType(myitem, masterexpensesdetail).masterchargeamount)
                    ' The text is "Yes" only when reimburseamount is above zero. tsEditBill_Click
                    ' compares against this exact text to block editing.
                    lvItem.SubItems.Add(IIf(CType(myitem, masterexpensesdetail).invoice.reimburseamount > 0, "Yes", "No"))
                    lvItem.SubItems.Add(CType(myitem, masterexpensesdetail).invoice.vendortype)
                    lvItem.SubItems.Add(CType(myitem, masterexpensesdetail).invoice.masterexpenseid)
                    lvItem.SubItems.Add(CType(myitem, masterexpensesdetail).invoice.oceanmaster.oceanmasterid)
                    lvItem.SubItems.Add(CType(myitem, masterexpensesdetail).masterexpensesdetailid)
                    ' The Tag holds the full detail object, but the other handlers read only the
                    ' sub-item texts.
                    lvItem.Tag = myitem
                    lvResults.Items.Add(lvItem)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Expenses")
        End Try
    End Sub

    ''' <summary>
    ''' These fields hold the selected row's values. lvResults_Click sets them, and the edit, print,
    ''' deposit and reimburse handlers read them. Until a row is read they keep their defaults, for
    ''' example 0 for _masterexpenseid.
    ''' </summary>
    Private _invoice As String = "", _InvoiceDate As New Date, _billoflading As String = "", _containerno As String = "", _vendortype As Char, _vendor As String = "", _masterexpenseid As Integer, _masterid As Integer
    Private _status As String, _containernumber As String
    Private reimb As String
    ''' <summary>
    ''' This enables the four row actions before reading the row. With no selection, Item(0) throws
    ''' and the catch swallows it, so the tools stay enabled with the previous values. SubItems(0)
    ''' is the item's own Text, so the first added sub-item is index 1. Index 2 holds the charge
    ''' name but is stored in _containernumber. Assignments convert the text implicitly: the date
    ''' string to Date, the type string to its first Char, and the ids to Integer.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        tsEditBill.Enabled = True
        tsPrintExpenses.Enabled = True
        tsDepositPayment.Enabled = True
        tsReimburse.Enabled = True
        Try
            With lvResults.SelectedItems.Item(0)
                _invoice = .Text
                _containernumber = .SubItems(2).Text
                _billoflading = .SubItems(1).Text
                _vendor = .SubItems(3).Text
                _InvoiceDate = .SubItems(4).Text
                _vendortype = .SubItems(7).Text
                _masterexpenseid = .SubItems(8).Text
                _masterid = .SubItems(9).Text
                reimb = .SubItems(6).Text
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The first fill uses whatever the pickers hold at load, without the from-after-to check that
    ''' btnRefresh makes.
    ''' </summary>
    Private Sub UIMainfestList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            fill_Listview(dtpFrom.Value.Date, dtpTo.Value.Date)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This is one of two handlers on dtpTo.CloseUp. The other, dtpTo_CloseUp, pulls dtpFrom back
    ''' when the range is inverted.
    ''' </summary>
    Private Sub dtpYear_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        btnRefresh.PerformClick()
    End Sub

    Private Sub txtSearch_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyUp
        Try
            Dim lvSearch As ListViewItem
            ' This finds the first row, searching sub-items too, whose text starts with the search
            ' text. When there is no match it returns Nothing, and the exception is swallowed.
            ' Selecting in code does not raise Click, so the row is read here as a click would.
            lvSearch = lvResults.FindItemWithText(txtSearch.Text, True, 0)
            lvSearch.Selected = True
            lvResults.EnsureVisible(lvSearch.Index)
            lvResults_Click(sender, e)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' All date filtering goes through here, including every preset in cboDate. The comparison uses
    ''' only the date parts, so times on the pickers do not matter.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            If dtpFrom.Value.Date > dtpTo.Value.Date Then
                MsgBox("Search from minimum date to maximum date", MsgBoxStyle.Information, "Search")
                Exit Sub
            End If
            Dim myspan As TimeSpan = dtpTo.Value.Date - dtpFrom.Value.Date
            fill_Listview(dtpFrom.Value.Date, dtpTo.Value.Date)
            ' An empty result disables editing. A filled one enables the context menu. Printing is
            ' disabled either way until a row is clicked again.
            If lvResults.Items.Count = 0 Then
                tsEditBill.Enabled = False
            Else
                ContextMenuStrip1.Enabled = True
            End If
            tsPrintExpenses.Enabled = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The form opens with the values cached by the last row read, and the list is not refreshed
    ''' after it closes.
    ''' </summary>
    Private Sub tsEditBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsEditBill.Click
        If reimb = "Yes" Then
            Exit Sub
        End If
        Dim myform As New frmMasterExpenses(_invoice, _InvoiceDate, _vendor, _vendortype, _masterexpenseid, _masterid)
        myform.ShowDialog()
    End Sub

    Private Sub tsAddBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsAddBill.Click
        ' This uses the default instance of frmMasterExpenses, so no selection data is passed.
        frmMasterExpenses.ShowDialog()
    End Sub

    Private Sub tsPayBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsReimburse.Click
        ' Only the expense id from the last selected row is set on the object. The list is
        ' refreshed only if its reimbursed property returns True, and errors from it are shown in
        ' a message.
        If MsgBox("Have you raised the invoice for this BL?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Reimbursement") = MsgBoxResult.Yes Then
            Dim myaccountpayment As New masterexpenses(0, 0, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", 0, Nothing)
            myaccountpayment.masterexpenseid = _masterexpenseid
            Try
                If myaccountpayment.reimbursed Then
                    btnRefresh.PerformClick()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Reimbursement")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only on a user choice, not when code changes the selection.
    ''' The text must match one of the listed labels exactly, or nothing happens. Each preset sets
    ''' both pickers and then refreshes.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim mydatefrom As Date, mydateto As Date, daysselected, daysinmonthselected As Integer
            Dim newmonth As Integer
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                daysselected = 1
                daysinmonthselected = Date.DaysInMonth(Now.Year, Now.Month)
                mydatefrom = New Date(Now.Year, Now.Month, 1)
                mydateto = New Date(Now.Year, Now.Month, daysinmonthselected)
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydateto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                daysselected = 1
                daysinmonthselected = Date.DaysInMonth(Now.Year, Now.Month)
                mydatefrom = New Date(Now.Year, Now.Month, 1)
                mydateto = Date.Today
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydateto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is a single tick, so Now.Date minus it is the last tick of the day
                ' before. btnRefresh uses .Date, so that day is searched as both ends.
                Dim oneday As TimeSpan = New TimeSpan(1)
                mydatefrom = Now.Date.Subtract(oneday)
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydatefrom
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                daysselected = 1
                ' In January, the month is 0 and wraps to December of the year before. For
                ' example, in January 2021 the range is 1 to 31 December 2020.
                newmonth = Now.Month - 1
                Dim newyear As Integer
                If newmonth = 0 Then
                    newmonth = 12
                    newyear = Now.Year - 1
                Else
                    newyear = Now.Year
                End If
                mydatefrom = New Date(newyear, newmonth, 1)
                daysinmonthselected = Date.DaysInMonth(newyear, newmonth)
                mydateto = New Date(newyear, newmonth, daysinmonthselected)
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydateto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                mydatefrom = New Date(Now.Year, 1, 1)
                mydateto = New Date(Now.Year, 12, 31)
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydateto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                mydatefrom = New Date(Now.Year - 1, 1, 1)
                mydateto = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydateto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                mydatefrom = New Date(Now.Year, 1, 1)
                mydateto = Date.Today
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydateto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                mydatefrom = New Date(Now.Year - 1, 1, 1)
                ' This covers last year from 1 January to today's month and day. For example, on
                ' 15 March it ends on 15 March of last year. On 29 February, AddYears gives 28
                ' February.
                mydateto = Date.Today.AddYears(-1)
                dtpFrom.Value = mydatefrom
                dtpTo.Value = mydateto
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmDelete.Click
        Try
            ' The confirm dialog comes first. With no selected row, SelectedItems.Item(0) throws
            ' and the catch swallows it.
            ContextMenuStrip1.Enabled = True
            If MsgBox("Do you really want to delete?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Delete Vendor Expense") = MsgBoxResult.No Then Return
            ' The id comes from the hidden detail-id sub-item of the selected row.
            Dim mydeal As New masterexpensesdetail(CInt(lvResults.SelectedItems.Item(0).SubItems(10).Text), 0, Nothing, Nothing, Nothing, "", Nothing)
            If mydeal.deletemasterexpenses() <> 1 Then Exit Sub
            ' The row leaves the list only after the delete returns 1. If the delete fails, the row
            ' stays.
            lvResults.SelectedItems.Item(0).Remove()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closing the From picker on a later date moves To forward to match, so the range is never
    ''' inverted by this picker.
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

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        ' Arrow keys change the selection without raising Click, so the row is read again here.
        ' Delete goes through the same confirmed path as the context menu.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If

        If e.KeyCode = Keys.Delete Then
            ctmDelete.PerformClick()
        End If
    End Sub
    Private Sub tsPrintExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsPrintExpenses.Click
        ' The print form opens non-modally as a maximized MDI child of MainForm1. It gets the
        ' cached type and the value from sub-item 2.
        Dim myform As New UIPrintMasterExpenses(_vendortype, _containernumber)
        myform.MdiParent = MainForm1
        myform.WindowState = FormWindowState.Maximized
        myform.Show()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Try
            tsPrintExpenses.PerformClick()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub rbShippingline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShippingline.CheckedChanged

    End Sub

    Private Sub tsDepositPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDepositPayment.Click
        Try
            ' The deposit form gets the value from sub-item 2 and the ocean master id from
            ' sub-item 9, both cached by the last row read.
            Dim myform As New frmContainerDeposit(_containernumber, _masterid)
            myform.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub rbAgents_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAgents.CheckedChanged
    End Sub

    Private Sub cboDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectedIndexChanged

    End Sub
End Class
