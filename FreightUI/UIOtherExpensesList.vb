' Lists other-expense records for a date range in a list view and lets the user pick that range
' with two date pickers or with a preset in a combo box. Load and Refresh store the picker range
' in _datefrom and _dateto and call fill_Listview, which gets the matching records from
' otherexpense and builds one row per record. Each preset sets both pickers and then runs the
' Refresh handler through PerformClick, so it uses the same checks. Clicking a row copies its
' columns into the fields, and the print button opens another form for the stored range.
Imports System.Windows.Forms
Imports LansaVex
Public Class UIOtherExpensesList
    ''' <summary>
    ''' Set from the clicked row by lvResults_Click; the column positions they read must match the
    ''' order fill_Listview adds subitems.
    ''' </summary>
    Dim _description As String
    Dim _amount As Decimal
    Dim _date As Date
    Dim _expenseid As Integer
    Dim _details As String
    ''' <summary>
    ''' Range last stored by Load, Refresh or a row click, and the range tsPrintExpenses_Click
    ''' passes on. Changing a picker alone does not update it.
    ''' </summary>
    Dim _datefrom As Date
    Dim _dateto As Date

    Private Sub UIOtherExpensesList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Set before the fill, as Refresh does, so the stored range matches the pickers
            ' even if the load fails.
            _datefrom = dtpFrom.Value.Date
            _dateto = dtpTo.Value.Date
            fill_Listview(dtpFrom.Value.Date, dtpTo.Value.Date)
        Catch ex As Exception
            MsgBox("The expense list could not be loaded: " & ex.Message, vbCritical, "Other expenses")
        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' A reversed range is refused before anything is stored, so the list and the stored range
        ' keep their earlier values.
        If dtpFrom.Value.Date > dtpTo.Value.Date Then
            MsgBox("Search from minimum date to maximum date", vbInformation, "Search")
            Exit Sub
        End If
        Dim adatediff As New TimeSpan
        adatediff = dtpTo.Value.Date - dtpFrom.Value.Date
        _datefrom = dtpFrom.Value.Date
        _dateto = dtpTo.Value.Date
        fill_Listview(dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub

    Private Sub fill_Listview(adatefrom As Date, adateto As Date)
        ' This instance is built with placeholder arguments only so that selectexpenseList can be
        ' called on it.
        Dim aMyOtherExpense As New otherexpense(0, Nothing, 0, "", Nothing, Nothing, "")
        ' Cleared first so a refresh replaces the rows instead of appending to them.
        lvResults.Items.Clear()
        Dim myOtherExpenses As ArrayList = aMyOtherExpense.selectexpenseList(adatefrom, adateto)
        For Each myOtherExpense As otherexpense In myOtherExpenses
            Dim aListItem As New ListViewItem(myOtherExpense.myexpensedescription.expensesdescription.ToString)
            ' Column order is amount 1, details 2, date 3, user 4, id 5; lvResults_Click depends
            ' on these indexes.
            aListItem.SubItems.Add(myOtherExpense.expenseamount)
            aListItem.SubItems.Add(myOtherExpense.expensedetails)
            aListItem.SubItems.Add(myOtherExpense.expensedate)
            aListItem.SubItems.Add(myOtherExpense.expenseuser.userid)
            aListItem.SubItems.Add(myOtherExpense.otherexpenseid.ToString) 'This is reserved for OtherExpenseID
            ' The whole record is kept on the row so code can reach it without parsing the column
            ' text.
            aListItem.Tag = myOtherExpense

            lvResults.Items.Add(aListItem)
        Next
    End Sub

    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Try
            ' With no row selected, indexing throws and the catch leaves every field at its
            ' earlier value.
            Dim aItem As ListViewItem = lvResults.SelectedItems(0)
            _description = aItem.Text
            _amount = CDec(aItem.SubItems(1).Text)
            _details = aItem.SubItems(2).Text
            _date = aItem.SubItems(3).Text
            ' The id is read back from column 5 as text and converted, so that column must hold
            ' the plain integer text.
            _expenseid = CInt(aItem.SubItems(5).Text)
            aItem = Nothing
            _datefrom = dtpFrom.Value.Date
            _dateto = dtpTo.Value.Date
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted

        If cboDate.Text = "Today" Then
            dtpFrom.Value = Now.Date
            dtpTo.Value = Now.Date
            btnRefresh.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            Dim firstDayofthisMonth As New Date
            Dim lastdayofThisMonth As New Date
            Dim adays As Integer
            Dim amonth As Integer
            amonth = 1
            adays = DateTime.DaysInMonth(Now.Year, Now.Month)

            firstDayofthisMonth = New Date(Now.Year, Now.Month, 1)
            lastdayofThisMonth = New Date(Now.Year, Now.Month, adays)

            dtpFrom.Value = firstDayofthisMonth
            dtpTo.Value = lastdayofThisMonth
            btnRefresh.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim firstDayofthisMonth As New Date
            Dim lastdayofThisMonth As New Date
            Dim adays As Integer
            Dim amonth As Integer
            amonth = 1
            adays = DateTime.DaysInMonth(Now.Year, Now.Month)

            firstDayofthisMonth = New Date(Now.Year, Now.Month, 1)
            lastdayofThisMonth = Date.Today

            dtpFrom.Value = firstDayofthisMonth
            dtpTo.Value = lastdayofThisMonth
            btnRefresh.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then
            Dim ayesterday As New Date
            ' TimeSpan(1) is one tick, so the result is the last instant of the day before today.
            ' Refresh takes .Date, so both ends become yesterday's date.
            Dim aspan As New TimeSpan(1)
            ayesterday = Now.Date.Subtract(aspan)
            dtpFrom.Value = ayesterday
            dtpTo.Value = ayesterday
            btnRefresh.PerformClick()

        ElseIf cboDate.Text = "Last month" Then
            ' In January, going back one month lands in December of the previous year, which is
            ' why the year below comes from amonthago and not from Now.
            Dim amonthago As Date = Now.AddMonths(-1)
            Dim amonth As Integer
            amonth = 1
            Dim alastmonth As Integer = amonthago.Month
            Dim firstDayofthisMonth As New Date
            Dim lastdayofThisMonth As New Date
            Dim adays As Integer

            firstDayofthisMonth = New Date(amonthago.Year, alastmonth, 1)
            adays = DateTime.DaysInMonth(amonthago.Year, alastmonth)
            lastdayofThisMonth = New Date(amonthago.Year, alastmonth, adays)
            dtpFrom.Value = firstDayofthisMonth
            dtpTo.Value = lastdayofThisMonth
            btnRefresh.PerformClick()

        ElseIf cboDate.Text = "This year" Then
            Dim firstDayofthisYear As New Date
            Dim lastdayofThisYear As New Date

            firstDayofthisYear = New Date(Now.Year, 1, 1)
            lastdayofThisYear = New Date(Now.Year, 12, 31)
            dtpFrom.Value = firstDayofthisYear
            dtpTo.Value = lastdayofThisYear
            btnRefresh.PerformClick()

        ElseIf cboDate.Text = "Last year" Then
            Dim firstDayofthisYear As New Date
            Dim lastdayofThisYear As New Date

            firstDayofthisYear = New Date(Now.Year - 1, 1, 1)
            lastdayofThisYear = New Date(Now.Year - 1, 12, 31)
            dtpFrom.Value = firstDayofthisYear
            dtpTo.Value = lastdayofThisYear
            btnRefresh.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            Dim firstDayofthisYear As New Date
            Dim lastdayofThisYear As New Date

            firstDayofthisYear = New Date(Now.Year, 1, 1)
            lastdayofThisYear = Date.Today
            dtpFrom.Value = firstDayofthisYear
            dtpTo.Value = lastdayofThisYear
            btnRefresh.PerformClick()

        ElseIf cboDate.Text = "Last year to date" Then
            Dim firstDayofthisYear As New Date
            Dim lastdayofThisYear As New Date

            firstDayofthisYear = New Date(Now.Year - 1, 1, 1)
            ' AddYears keeps the same day of the previous year; a 29 February today becomes 28
            ' February.
            lastdayofThisYear = Date.Today.AddYears(-1)
            dtpFrom.Value = firstDayofthisYear
            dtpTo.Value = lastdayofThisYear
            btnRefresh.PerformClick()
        End If
    End Sub

    Private Sub tsPrintExpenses_Click(sender As Object, e As EventArgs) Handles tsPrintExpenses.Click
        Dim anexpenselist As New UIOtherExpenses(_datefrom, _dateto)
        ' Opened as a maximised MDI child of MainForm1 with the stored range, not the current
        ' picker values.
        anexpenselist.MdiParent = MainForm1
        anexpenselist.WindowState = FormWindowState.Maximized
        anexpenselist.Show()
    End Sub

    Private Sub tsAddOtherExpense_Click(sender As Object, e As EventArgs) Handles tsAddOtherExpense.Click
        ' Shown modally through the form's default instance; the list is not reloaded after the
        ' dialog closes.
        frmotherexpenses.ShowDialog()
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Keeps To from falling before From by moving To up to the new From value.
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            ' Here From is moved back to meet To, so the date the user just picked is the one that
            ' stays.
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtSearch_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyUp
        Try
            ' Finds the first row whose item or subitem text starts with the typed text, starting
            ' at row 0. With no match it returns Nothing, and the handler ends in the catch with
            ' the selection unchanged.
            Dim anItem As ListViewItem = lvResults.FindItemWithText(txtSearch.Text, True, 0)
            anItem.Selected = True
            lvResults.EnsureVisible(anItem.Index)
        Catch ex As Exception

        End Try
    End Sub
End Class
