' Lists the sales in a date range in a ListView, totals their amounts, and lets the user delete a
' clicked sale or record a transport expense against it. Loading, the List button and the preset
' range combo all end in fill_Listview1, which queries sale.selectsale and rebuilds every row.
' Each row keeps its sale object in Tag and its sale and petty-cash ids in subitems 7 and 8.
' Clicking a row copies its subitems into form fields, and the delete and expense handlers read
' only those fields, not the current selection.
Imports LansaVex
Public Class UISaleList
    Private Sub UISaleList_Load(sender As Object, e As EventArgs) Handles Me.Load
        fill_Listview1()
    End Sub
    Private Sub fill_Listview1()
        Dim sales As ArrayList
        Dim s As New sale
        ' Reset before the rows are rebuilt so the label shows only this query's total; when the
        ' query returns Nothing the label is set to 0 and the list stays empty.
        TotSale = 0
        lvExpenses.Items.Clear()
        Try
            ' Only the date parts of the pickers are passed, so choosing the same day in both asks
            ' for that single day.
            sales = s.selectsale(dtpFrom.Value.Date, dtpTo.Value.Date)
            If sales Is Nothing Then
                lblTotProfit.Text = 0
                MsgBox("The sales could not be loaded")
                Exit Sub
            End If
            For Each sl As sale In sales
                Dim col As ListViewItem = New ListViewItem(sl.Saledate)
                With col.SubItems
                    .Add(sl.VehicleNumber)
                    .Add(sl.Origin.destinationName)
                    .Add(sl.Destination.destinationName)
                    .Add(sl.BillofLading)
                    .Add(sl.saledescription)
                    .Add(sl.Saleamount)
                    ' lvExpenses_Click reads subitems by position (1 vehicle, 2 origin, 3
                    ' destination, 4 bill of lading, 7 sale id, 8 petty-cash id), so any change in
                    ' order here must be matched there.
                    .Add(sl.Saleid) 'index 7
                    .Add(sl.paypettycashtransaction.pettycashtransid) 'index 8
                End With
                col.Tag = sl
                ' Summed as Decimal; for example, amounts of 1200.50 and 300 show a total of
                ' 1500.50.
                TotSale = TotSale + sl.Saleamount
                lvExpenses.Items.Add(col)
            Next
            lblTotProfit.Text = TotSale
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private saleid As Integer
    Private pettycashtransid As Integer
    Private saleAmt As Decimal
    Private BLNo As String = ""
    Private carNo As String = ""
    Private Orig As String = ""
    Private dest As String = ""
    Private totExp As Decimal
    Private TotSale As Decimal
    Private TotProfit As Decimal
    Private Sub lvExpenses_Click(sender As Object, e As EventArgs) Handles lvExpenses.Click
        ' The expense button only becomes usable once a row has been clicked and the fields below
        ' hold its values.
        tsRecordTransExpense.Enabled = True
        Dim lvit As ListViewItem = lvExpenses.SelectedItems(0)
        ' The subitem text is converted back to Integer implicitly, so these ids must come back
        ' from the list as numeric text.
        saleid = lvit.SubItems(7).Text
        pettycashtransid = lvit.SubItems(8).Text
        BLNo = lvit.SubItems(4).Text
        carNo = lvit.SubItems(1).Text
        Orig = lvit.SubItems(2).Text
        dest = lvit.SubItems(3).Text
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim nextMonth As Integer
        Dim daysInMonth As Integer
        Dim fromDate As Date
        Dim toDate As Date
        Dim nn As Integer
        Try
            ' Each branch sets both pickers and then clicks List to refill the view; text that
            ' matches no branch leaves the range unchanged.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnList.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                nextMonth = 1
                daysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                fromDate = New Date(Now.Year, Now.Month, 1)
                toDate = New Date(Now.Year, Now.Month, daysInMonth)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate
                btnList.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                nextMonth = 1
                daysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                fromDate = New Date(Now.Year, Now.Month, 1)
                toDate = Date.Today
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate
                btnList.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim oneday As New TimeSpan(1)
                ' The one-tick span moves midnight back to the last instant of the previous day,
                ' and fill_Listview1 keeps only .Date, so the query covers yesterday.
                fromDate = Now.Date.Subtract(oneday)
                dtpFrom.Value = fromDate
                dtpTo.Value = fromDate
                btnList.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                nextMonth = 1
                nn = Now.Month - nextMonth
                Dim yr As Integer
                ' In January nn becomes 0, so the range wraps to 1 to 31 December of the previous
                ' year.
                If nn = 0 Then
                    nn = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If
                fromDate = New Date(yr, nn, 1)
                daysInMonth = Date.DaysInMonth(yr, nn)
                toDate = New Date(yr, nn, daysInMonth)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate
                btnList.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                fromDate = New Date(Now.Year, 1, 1)
                toDate = New Date(Now.Year, 12, 31)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate
                btnList.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                fromDate = New Date(Now.Year - 1, 1, 1)
                toDate = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate
                btnList.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                fromDate = New Date(Now.Year, 1, 1)
                toDate = Date.Today
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate
                btnList.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                fromDate = New Date(Now.Year - 1, 1, 1)
                ' AddYears keeps the same day of the year before; on 29 February it lands on 28
                ' February.
                toDate = Date.Today.AddYears(-1)
                dtpFrom.Value = fromDate
                dtpTo.Value = toDate
                btnList.PerformClick()
            End If
        Catch ex As Exception
        End Try
    End Sub

    
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Closing the From picker pushes To forward, while closing the To picker pulls From
            ' back, so the range stays ordered.
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click
        fill_Listview1()
    End Sub
    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
        Try
            ' The search starts at row 0 and includes subitems. When nothing matches, item is
            ' Nothing and the resulting exception is swallowed, leaving the selection as it was.
            Dim item As ListViewItem = Me.lvExpenses.FindItemWithText(Me.TextBox1.Text, True, 0)
            item.Selected() = True
            Me.lvExpenses.EnsureVisible(item.Index)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsEnterRefund_Click(sender As Object, e As EventArgs) Handles tsEnterRefund.Click
        ' The dialog is modal, and the list is not refilled after it closes.
        UISales.ShowDialog()
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
    End Sub

    Private Sub tsDeleteSale_Click(sender As Object, e As EventArgs) Handles tsDeleteSale.Click
        Try
            If MsgBox("Delete Sale?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                ' Only the sale id, petty-cash id, vehicle number and bill of lading come from the
                ' last clicked row. Every other argument is zero, empty or Nothing.
                Dim s As New sale(saleid, New pettycashtransaction(pettycashtransid), 0D, Date.MinValue, Nothing, Nothing, 0D, "", Nothing, "", carNo, BLNo, "", Nothing, Nothing, Nothing)
                ' Only a result of 1 shows a message and refills the list; any other result does
                ' nothing visible.
                If s.deletesale = 1 Then
                    MsgBox("Deleted")
                    fill_Listview1()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

   
    Private Sub tsRecordTransExpense_Click(sender As Object, e As EventArgs) Handles tsRecordTransExpense.Click
        Try
            ' The four values passed here all come from the row last clicked in lvExpenses_Click.
            Dim f As New frmotherexpenses(BLNo, carNo, Orig, dest)
            f.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
End Class
