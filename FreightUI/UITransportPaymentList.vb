''' <summary>
''' Shows transport payments for the date range chosen in two pickers, lets the user search and pick
''' one, and opens a receipt for it. Loading the form, the Refresh button and every preset in the
''' date combo all reload through fill_Listview1, which queries payments for the range and replaces
''' the list rows. Clicking a row copies that payment's id, client and invoice into the form-level
''' fields. The receipt handler reads those fields, so a row should be clicked before printing. The
''' CloseUp handlers keep the From date no later than the To date.
''' </summary>
Public Class UITransportPaymentList
    Private PaymentId
    Dim _clientid As Integer
    Dim _balance As Decimal
    Dim _clientname As String
    Dim invid As Integer
    Private Sub fill_Listview1(ByVal fromdate As Date, ByVal todate As Date)
        Try
            Dim currentitem As Integer = 0
            Dim payItems As ArrayList
            ' An instance is built here only so that its selectPaymentListTransport method can be
            ' called with the range.
            Dim paymade As New LansaVex.clientpaymentmade(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", Nothing, Nothing, "")
            payItems = paymade.selectPaymentListTransport(fromdate, todate)
            ' SetObjects replaces all rows. If the query fails, selectPaymentListTransport shows
            ' the error and returns Nothing, so SetObjects clears the rows.
            Me.lvPayList.SetObjects(payItems)
        Catch ex As Exception
            ' Clearing the rows means results from an earlier range are not left on screen beside
            ' the error message.
            Me.lvPayList.ClearObjects()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Payment List")
        End Try
    End Sub

    Private Sub lvpaymentlist_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim lvitem As ListViewItem = Me.lvPayList.SelectedItems(0)
            PaymentId = lvitem.SubItems(9).Text

            _clientid = lvitem.SubItems(11).Text
            _clientname = lvitem.SubItems(3).Text
            invid = CInt(lvitem.SubItems(11).Text)

            tsReceipt.Enabled = True
        Catch ex As Exception
        End Try
    End Sub
    Private Sub UIPaymentList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On load the pickers still hold their designer or default values, and .Date drops the
        ' time part before the query.
        fill_Listview1(Me.dtpFrom.Value.Date, Me.dtpTo.Value.Date)
    End Sub

    Private Sub txtSearch_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyUp
        Try
            ' This does a prefix match over item text and subitems, starting from row 0. With no
            ' match it returns Nothing, so the next line throws and the empty Catch leaves the
            ' selection as it was.
            Dim item As ListViewItem = Me.lvPayList.FindItemWithText(Me.txtSearch.Text, True, 0)
            ' Select the item and scroll it into view
            item.Selected = True
            Me.lvPayList.EnsureVisible(item.Index)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PrintReceiptToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsReceipt.Click, PrintReceiptToolStripMenuItem.Click
        ' PaymentId is an untyped field, so CInt converts whatever the row click stored. If no row
        ' was clicked, CInt(Nothing) gives 0 and invid is also 0.
        Dim ui As New UIReceipt(CInt(PaymentId), invid, 0)
        ui.Show()
    End Sub

    Private Sub tsEditPayment_Click(ByVal sender As Object, ByVal e As EventArgs)
        If _balance > 0 Then
        Else
            MsgBox("Client balance is zero", , "No Balance")
        End If
    End Sub

    Private Sub tsAcceptPayment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsAcceptPayment.Click
        ' This opens the form's default instance modally and blocks until it closes. The list is
        ' not reloaded here, so new payments show only after Refresh.
        UIClientTransportPayment.ShowDialog()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRefresh.Click
        fill_Listview1(Me.dtpFrom.Value.Date, Me.dtpTo.Value.Date)
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try


            Dim mon As Integer
            Dim lastday As Integer
            Dim firstDayofMonth As Date
            Dim lastDayofMonth As Date


            ' Presets are matched on the combo's visible text, so the item strings must match
            ' exactly, and unknown text does nothing. Each branch sets both pickers and then
            ' reloads through btnRefresh_Click. Setting Value in code does not raise CloseUp, so
            ' the order checks do not run here.
            If cboDate.Text = "Today" Then
                Me.dtpFrom.Value = Now.Date
                Me.dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim day As Integer = 1
                ' The last day comes from DaysInMonth, so a February in a leap year gives 29 and
                ' one in other years gives 28.
                lastday = Date.DaysInMonth(Now.Year, (Now.Month))
                firstDayofMonth = New Date(Now.Year, Now.Month, 1)
                lastDayofMonth = New Date(Now.Year, Now.Month, lastday)
                Me.dtpFrom.Value = firstDayofMonth
                Me.dtpTo.Value = lastDayofMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim day As Integer = 1
                lastday = Date.DaysInMonth(Now.Year, (Now.Month))

                firstDayofMonth = New Date(Now.Year, Now.Month, 1)
                lastDayofMonth = Date.Today
                Me.dtpFrom.Value = firstDayofMonth
                Me.dtpTo.Value = lastDayofMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then

                Dim oneday As New TimeSpan(1)
                Dim yesterday As Date = (Now.Date).Subtract(oneday)
                Me.dtpFrom.Value = yesterday
                Me.dtpTo.Value = yesterday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then

                Dim day As Integer = 1
                ' January wraps round. In January of year Y, mon becomes 0 and then 12 with year
                ' Y−1, so the range is 1 to 31 December of Y−1.
                mon = (Now.Month) - 1
                Dim yr As Integer
                If mon = 0 Then
                    mon = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If

                firstDayofMonth = New Date(yr, mon, 1)
                lastday = Date.DaysInMonth(yr, mon)
                lastDayofMonth = New Date(yr, mon, lastday)
                Me.dtpFrom.Value = firstDayofMonth
                Me.dtpTo.Value = lastDayofMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim StartDate As Date = New Date(Now.Year, 1, 1)
                Dim EndDate As Date = New Date(Now.Year, 12, 31)
                Me.dtpFrom.Value = StartDate
                Me.dtpTo.Value = EndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim StartDate As Date = New Date(Now.Year - 1, 1, 1)
                Dim EndDate As Date = New Date(Now.Year - 1, 12, 31)
                Me.dtpFrom.Value = StartDate
                Me.dtpTo.Value = EndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim StartDate As Date = New Date(Now.Year, 1, 1)
                Dim EndDate As Date = Date.Today
                Me.dtpFrom.Value = StartDate
                Me.dtpTo.Value = EndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim StartDate As Date = New Date(Now.Year - 1, 1, 1)
                ' The end is today shifted back one year. AddYears clamps an impossible day, so 29
                ' February becomes 28 February.
                Dim EndDate As Date = Date.Today.AddYears(-1)
                Me.dtpFrom.Value = StartDate
                Me.dtpTo.Value = EndDate
                btnRefresh.PerformClick()

            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
        Try
            ' This is a second search box with the same prefix match and silent no-match behaviour
            ' as txtSearch.
            Dim item As ListViewItem = Me.lvPayList.FindItemWithText(Me.TextBox1.Text, True, 0)
            ' Select the item and scroll it into view
            item.Selected = True
            Me.lvPayList.EnsureVisible(item.Index)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvPaymentList_KeyUp(sender As Object, e As KeyEventArgs) Handles lvPayList.KeyUp
        Select Case e.KeyCode
            ' Navigation keys leave early so that moving through the list is not undone by the
            ' search below.
            Case Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End
                Exit Sub
        End Select
        Try
            ' Pressing any other key in the list re-runs the TextBox1 search, which moves the
            ' selection back to the first match.
            Dim item As ListViewItem = Me.lvPayList.FindItemWithText(Me.TextBox1.Text, True, 0)
            ' Select the item and scroll it into view
            item.Selected = True
            Me.lvPayList.EnsureVisible(item.Index)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            ' CloseUp fires only when the user closes the calendar drop-down. The comparison uses
            ' the full DateTime values, time included.
            If Me.dtpTo.Value < Me.dtpFrom.Value Then
                ' To is pulled up to From. For example, From on the 10th and To on the 5th makes
                ' To the 10th.
                Me.dtpTo.Value = Me.dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            If Me.dtpTo.Value < Me.dtpFrom.Value Then
                ' Here From is pulled down to To instead, so the picker the user just closed keeps
                ' its value.
                Me.dtpFrom.Value = Me.dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Async Function GetLvComplianceObjects() As Task(Of String)
        ' The short delay means SelectedObjects is read after the click handler has gone back to
        ' the message loop.
        Await Task.Delay(10)
        ' If several rows are selected, the last one wins. If none is selected, the fields keep
        ' their earlier values.
        For Each item As LansaVex.clientpaymentmade In Me.lvPayList.SelectedObjects
            With item
                PaymentId = .clientpaymentid
                _clientid = .Client.clientid

                _clientname = .Client.name
                ' This invoice id is the second value passed to UIReceipt when printing.
                invid = .invoice.clientinvoiceid
            End With
        Next
        Return "OK"
    End Function

    Private Async Sub lvPayList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvPayList.Click
        Await GetLvComplianceObjects()
    End Sub
End Class
