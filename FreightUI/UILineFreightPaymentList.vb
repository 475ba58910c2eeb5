' Lists line-freight payments made within a date range chosen with two date pickers, and lets the
' user delete a selected payment. Loading the form, the Refresh button and the preset period combo
' all end in selectFreightByPeriod, which rebuilds the list view from the payments returned for
' the range. Clicking a row copies its currency, freight ID, amount paid and payment ID into form
' fields. The delete command refreshes those fields from the selection, passes them on, then
' reloads the list. The date pickers' close-up handlers keep the start of the range from passing
' its end.
Imports LansaVex
Public Class UILineFreightPaymentList

    ''' <summary>
    ''' These four fields hold the values of the last row read by lvFreight_Click, and three of them
    ''' are what the delete command sends.
    ''' </summary>
    Private curr As String
    Private FreightID As Integer
    Private amtPaid As Decimal
    Private paymentID As Integer

    Private Sub UILineFreightPaymentList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        selectFreightByPeriod()

    End Sub

    Private Sub selectFreightByPeriod()

        Try
            ' A blank freightpayment is built only to call its query method, and the picker values
            ' are passed with their time of day removed.
            Dim freightPayment As New freightpayment(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")
            Dim lstfreightPayment As ArrayList = freightPayment.selectLinefreightpayment(Me.dtpFrom.Value.Date, Me.dtpTo.Value.Date)

            lvFreight.Items.Clear()
            For Each singlefreight As freightpayment In lstfreightPayment
                ' The item text is the currency symbol, so the sub-items that follow run from
                ' index 1: date paid 1, amount paid 8, payment ID 10, freight ID 11.
                ' lvFreight_Click depends on this order.
                Dim lvi As New ListViewItem(singlefreight.invoice.Freight.myfreightcurrency.currencysymbol)

                With lvi.SubItems
                    .Add(singlefreight.datepaid)
                    .Add(singlefreight.invoice.norrarix.oceanmaster.bookingnumber)
                    .Add(singlefreight.invoice.norrarix.oceanmaster.billoflading)
                    .Add(singlefreight.invoice.norrarix.oceanmaster.containernumber)
                    .Add(singlefreight.invoice.Freight.freight)
                    .Add(singlefreight.invoice.Freight.LineFreight)
                    .Add(singlefreight.paymentmode)
                    .Add(singlefreight.amountpaid)
                    .Add(singlefreight.balance)
                    .Add(singlefreight.freightpaymentid)
                    .Add(singlefreight.invoice.Freight.freightid)

                    lvFreight.Items.Add(lvi)

                End With

            Next

        Catch ex As Exception
            ' A failure shows its message and leaves whatever rows were added before it.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub lvFreight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvFreight.Click

        ' Item(0) needs a selected row; the delete command checks for one before calling here.
        Dim lvi As ListViewItem = lvFreight.SelectedItems.Item(0)

        curr = lvi.Text
        ' FreightID and paymentID are Integer fields, so their sub-item text is converted
        ' implicitly, while the amount uses CDec.
        FreightID = lvi.SubItems(11).Text
        amtPaid = CDec(lvi.SubItems(8).Text)
        paymentID = lvi.SubItems(10).Text

    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks Refresh to reload. Text matching no preset
    ''' does nothing, and any error is ignored.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            Dim mydate, tod, lasts As Date
            Dim days, mon, yr, numdays As Integer

            If Me.cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf Me.cboDate.Text = "This month" Then

                days = 1

                numdays = DateTime.DaysInMonth(Now.Year, Now.Month)
                mydate = New DateTime(Now.Year, Now.Month, days)
                lasts = New DateTime(Now.Year, Now.Month, numdays)

                dtpFrom.Value = mydate
                dtpTo.Value = lasts

                btnRefresh.PerformClick()

            ElseIf Me.cboDate.Text = "This month to date" Then

                days = 1

                numdays = DateTime.DaysInMonth(Now.Year, Now.Month)
                mydate = New DateTime(Now.Year, Now.Month, days)
                tod = Date.Today

                dtpFrom.Value = mydate
                dtpTo.Value = tod

                btnRefresh.PerformClick()

            ElseIf Me.cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so subtracting it from today's midnight lands on the
                ' last instant of the previous day, and both pickers get that day.
                Dim diff As New TimeSpan(1)

                mydate = Now.Date.Subtract(diff)

                dtpFrom.Value = mydate
                dtpTo.Value = mydate

                btnRefresh.PerformClick()

            ElseIf Me.cboDate.Text = "Last month" Then
                days = 1
                ' In January, Month - 1 gives 0, so the range becomes day 1 to day 31 of December
                ' in the previous year.
                mon = Now.Month - 1

                If mon = 0 Then
                    mon = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If

                mydate = New DateTime(yr, mon, days)
                numdays = DateTime.DaysInMonth(yr, mon)
                lasts = New DateTime(yr, mon, numdays)

                dtpFrom.Value = mydate
                dtpTo.Value = lasts

                btnRefresh.PerformClick()

            ElseIf Me.cboDate.Text = "This year" Then

                mydate = New DateTime(Now.Year, 1, 1)
                lasts = New DateTime(Now.Year, 12, 31)

                dtpFrom.Value = mydate
                dtpTo.Value = lasts

                btnRefresh.PerformClick()

            ElseIf Me.cboDate.Text = "Last year" Then

                mydate = New DateTime(Now.Year - 1, 1, 1)
                lasts = New DateTime(Now.Year - 1, 12, 31)

                dtpFrom.Value = mydate
                dtpTo.Value = lasts

                btnRefresh.PerformClick()

            ElseIf Me.cboDate.Text = "This year to date" Then

                mydate = New DateTime(Now.Year, 1, 1)
                tod = Date.Today

                dtpFrom.Value = mydate
                dtpTo.Value = tod

                btnRefresh.PerformClick()

            ElseIf Me.cboDate.Text = "Last year to date" Then

                mydate = New DateTime(Now.Year - 1, 1, 1)
                ' The range ends on today's day and month one year back, so it covers the same
                ' part of last year that "This year to date" covers of this year.
                tod = Date.Today.AddYears(-1)

                dtpFrom.Value = mydate
                dtpTo.Value = tod

                btnRefresh.PerformClick()
            End If

        Catch ex As Exception


        End Try

    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp

        Try
            ' Moves the end date up to the new start so the range is never reversed.
            If Me.dtpTo.Value < Me.dtpFrom.Value Then
                Me.dtpTo.Value = Me.dtpFrom.Value

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp

        Try
            ' Moves the start date back to the new end for the same reason.
            If Me.dtpTo.Value < Me.dtpFrom.Value Then
                Me.dtpFrom.Value = Me.dtpTo.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        selectFreightByPeriod()
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click

        Dim freightpayble As New freightpayment(0, 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")


        ' The values are read from the current selection. If no row is selected, nothing is deleted.
        If lvFreight.SelectedItems.Count = 0 Then Exit Sub
        ' Reloads the fields from the selected row, so the delete uses it and not an earlier
        ' click.
        lvFreight_Click(lvFreight, e)
        freightpayble.deleteLinefreightpayment(paymentID, amtPaid, FreightID)
        ' Reloads the list so the deleted payment no longer shows.
        selectFreightByPeriod()

    End Sub

End Class
