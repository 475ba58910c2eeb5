' Lists client credit payments (deposits) in a ListView and lets the user search, pick a date
' preset, open a deposit slip or delete a payment. fill_Listview1 is the one loader: it queries by
' search text when there is any, otherwise by the dtpFrom/dtpTo dates. It writes each payment as a
' row whose column order the selection handler depends on. Selecting a row copies ids and values
' from those columns into the class fields, which the deposit slip and delete actions then read,
' so both act on the last row that was selected without error. Date presets set both pickers and
' then click Refresh, which clears the search text so the date query runs.
Imports vb = Microsoft.VisualBasic
Imports LansaVex
Public Class UIDepositList
    ''' <summary>
    ''' The fields that the selection handler assigns carry the selected row's values to
    ''' tsDepositSlip_Click and tsDeleteDeposit_Click, and they keep their old values when the
    ''' selection is lost.
    ''' </summary>
    Dim _clientid As Integer
    Dim _balance As Decimal
    Dim _clientname As String
    Dim _hseBL As String
    Dim _banktransid As Integer
    Dim _userid As Integer
    Dim _houseid As Integer
    Dim _paymentID As Integer
    Dim _amountpaid As Decimal
    Dim _paymentmode As String
    Dim _datepaid As Date


    ''' <summary>
    ''' Shows formname as a child of MainForm1. When the active child has the same Name, that child
    ''' is closed first, so only one window of that kind stays open. When there is no active child,
    ''' reading its Name throws NullReferenceException and the catch shows the form anyway; any
    ''' other exception is swallowed and the form is not shown. ResumeLayout sits in Finally so that
    ''' layout resumes on every path.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try
            Dim currentChildForm As Form = MainForm1.ActiveMdiChild
            If currentChildForm.Name = formname.Name Then
                MainForm1.ActiveMdiChild.Close()
                formname.MdiParent = MainForm1
                formname.Show()
            Else
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Catch ex As Exception
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Finally
            Me.ResumeLayout()
        End Try


    End Sub
    Private Sub fill_Listview1()
        Dim nRecords As Integer = 0
        Dim allPayments As ArrayList = Nothing

        ' This instance serves only to call selectcreditpayment; the loop below reuses the same
        ' variable for each returned payment.
        Dim aPayment As New clientcreditpayment(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")

        lvPaymentList.Items.Clear()
        ' The cleared list has no row selected, so Delete stays off until a row is clicked again.
        tsDeleteDeposit.Enabled = False

        ' An empty search box means a date-range query on only the date parts of both pickers; any
        ' text switches to the search overload and ignores the dates.
        If txtSearchNumber.Text = "" Then
            allPayments = aPayment.selectcreditpayment(dtpFrom.Value.Date, dtpTo.Value.Date)
        Else
            allPayments = aPayment.selectcreditpayment(txtSearchNumber.Text)
        End If

        ' A Nothing or empty result leaves the list empty and the record-count label unchanged.
        If allPayments Is Nothing OrElse allPayments.Count = 0 Then
            Exit Sub
        End If

        For Each aPayment In allPayments
            ' Column positions matter. The item text is column 0 (the payment id), and the
            ' subitems added below become columns 1 to 15 in order. The selection handler reads
            ' values back by these positions, for example the client id from 9, the house id from
            ' 13 and the payment mode from 15, so inserting or removing a column here shifts every
            ' index there.
            Dim lvItem As New ListViewItem(aPayment.clientcreditpaymentid)
            With lvItem.SubItems
                .Add(aPayment.myclient.clientnumber)
                .Add(aPayment.myclient.name)
                .Add(aPayment.house.oceanmaster.containernumber)
                .Add(aPayment.house.billoflading)
                .Add(aPayment.house.oceanmaster.billoflading)
                .Add(aPayment.amountpaid)
                .Add(aPayment.datepaid)
                .Add(aPayment.userdetail.name)
                .Add(aPayment.myclient.clientid)
                .Add(aPayment.house.norrarixid)
                .Add(aPayment.cheque.chequenumberid)
                .Add(aPayment.userdetail.userid)
                .Add(aPayment.house.norrarixid)
                .Add(aPayment.clientcreditpaymentid)
                .Add(aPayment.paymentmode) '15
            End With

            ' The whole payment object is stored on the row, though the selection handler reads
            ' the column text instead.
            lvItem.Tag = aPayment

            lvPaymentList.Items.Add(lvItem)
            nRecords = nRecords + 1
        Next

        ' The singular wording is used only for exactly one row; zero never reaches here because
        ' of the early exit.
        If nRecords = 1 Then
            tsLblNumber.Text = 1 & " Record Found"
        Else
            tsLblNumber.Text = nRecords & " Records Found"
        End If
    End Sub

    Private Sub UIPaymentList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fill_Listview1()
    End Sub


    ''' <summary>
    ''' Handles both SelectedIndexChanged and Click, so it runs on keyboard and mouse selection and
    ''' also when a click lands on the row that is already selected. Column text is turned back into
    ''' numbers with CType; a non-numeric cell throws into the catch, and fields assigned before
    ''' that point keep their new values.
    ''' </summary>
    Private Sub lvpaymentlist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvPaymentList.SelectedIndexChanged, lvPaymentList.Click
        tsDepositSlip.Enabled = True
        tsDeleteDeposit.Enabled = True

        Try
            ' With no row selected this line throws. The catch then turns Delete off, since the
            ' fields still hold the previous selection.
            Dim clistviewItem As ListViewItem = lvPaymentList.SelectedItems.Item(0)
            lblPaymentId.Text = clistviewItem.SubItems(0).Text
            _clientid = CType(clistviewItem.SubItems(9).Text, Integer)
            _clientname = clistviewItem.SubItems(2).Text
            ' Column 4 is the house bill of lading and column 13 the house id; these two fields
            ' are what the deposit slip is built from.
            _hseBL = clistviewItem.SubItems(4).Text
            _banktransid = CType(clistviewItem.SubItems(11).Text, Integer)
            _userid = CType(clistviewItem.SubItems(12).Text, Integer)
            _houseid = CType(clistviewItem.SubItems(13).Text, Integer)
            _paymentID = CType(clistviewItem.SubItems(14).Text, Integer)
            _amountpaid = CType(clistviewItem.SubItems(6).Text, Decimal)
            _paymentmode = clistviewItem.SubItems(15).Text

        Catch ex As Exception
            tsDeleteDeposit.Enabled = False
        End Try

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Clearing the search text makes fill_Listview1 take the date-range branch.
        txtSearchNumber.Text = ""
        fill_Listview1()
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            ' Each preset writes both pickers and then clicks Refresh, which clears the search box
            ' and reloads by date. Text that matches no preset changes nothing, and exceptions
            ' from any branch are swallowed.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = vb.DateAndTime.Now.Date
                dtpTo.Value = vb.DateAndTime.Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim day1 As Integer
                Dim lastdayofmonth As Integer
                Dim numofdays As Integer
                Dim startmonth As Date
                Dim endmonth As Date

                day1 = 1
                ' Date.DaysInMonth gives the last day, for example 29 for February in a leap year
                ' or 30 for April, so the range covers the whole calendar month including days
                ' still to come.
                numofdays = Date.DaysInMonth(vb.DateAndTime.Now.Year, vb.DateAndTime.Now.Month)
                lastdayofmonth = numofdays
                startmonth = New Date(vb.DateAndTime.Now.Year, vb.DateAndTime.Now.Month, day1)
                endmonth = New Date(vb.DateAndTime.Now.Year, vb.DateAndTime.Now.Month, lastdayofmonth)
                dtpFrom.Value = startmonth
                dtpTo.Value = endmonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim day1 As Integer
                Dim lastdayofmonth As Integer
                Dim numofdays As Integer
                Dim startmonth As Date
                Dim endmonth As Date
                day1 = 1
                numofdays = Date.DaysInMonth(vb.DateAndTime.Now.Year, vb.DateAndTime.Now.Month)
                lastdayofmonth = numofdays
                startmonth = New Date(vb.DateAndTime.Now.Year, vb.DateAndTime.Now.Month, day1)
                endmonth = Date.Today
                dtpFrom.Value = startmonth
                dtpTo.Value = endmonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim oneTick As New TimeSpan(1)
                Dim yesterdate As New Date

                ' Subtracting one tick from today's midnight lands on the last tick of the
                ' previous day; fill_Listview1 passes .Date, so the query sees yesterday's date.
                yesterdate = vb.DateAndTime.Now.Date.Subtract(oneTick)
                dtpFrom.Value = yesterdate
                dtpTo.Value = yesterdate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim day1 As Integer
                Dim lastdayofmonth As Integer
                Dim numofdays As Integer
                Dim startmonth As Date
                Dim endmonth As Date
                Dim lastmonth As Integer
                Dim yearvar As Integer

                day1 = 1
                ' In January, Month - 1 is 0, so the month wraps to 12 and the year steps back by
                ' one.
                lastmonth = vb.DateAndTime.Now.Month - 1
                If lastmonth = 0 Then
                    lastmonth = 12
                    yearvar = vb.DateAndTime.Now.Year - 1
                Else
                    yearvar = vb.DateAndTime.Now.Year
                End If
                startmonth = New Date(yearvar, lastmonth, day1)
                numofdays = Date.DaysInMonth(yearvar, lastmonth)
                lastdayofmonth = numofdays
                endmonth = New Date(yearvar, lastmonth, lastdayofmonth)
                dtpFrom.Value = startmonth
                dtpTo.Value = endmonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim startdate As Date
                Dim enddate As Date

                startdate = New Date(vb.DateAndTime.Now.Year, 1, 1)
                enddate = New Date(vb.DateAndTime.Now.Year, 12, 31)
                dtpFrom.Value = startdate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim startdate As Date
                Dim enddate As Date

                startdate = New Date(vb.DateAndTime.Now.Year - 1, 1, 1)
                enddate = New Date(vb.DateAndTime.Now.Year - 1, 12, 31)
                dtpFrom.Value = startdate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim startdate As Date
                Dim enddate As Date

                startdate = New Date(vb.DateAndTime.Now.Year, 1, 1)
                enddate = Date.Today
                dtpFrom.Value = startdate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim startdate As Date
                Dim enddate As Date

                startdate = New Date(vb.DateAndTime.Now.Year - 1, 1, 1)
                ' AddYears keeps the month and day one year back, so the range runs from the first
                ' of January last year to the same day last year; a leap day falls back to the
                ' 28th of February.
                enddate = Date.Today.AddYears(-1)
                dtpFrom.Value = startdate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try

    End Sub


    Private Sub tsNewDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsNewDeposit.Click
        ' Opens the payment entry form modally with its deposit checkbox forced on and locked, so
        ' the form is used here only to record a deposit.
        Dim deposit As New AcceptPaymentMulti
        deposit.chkboxDeposit.Checked = True
        deposit.chkboxDeposit.Enabled = False
        deposit.Width = 700
        deposit.Text = "Client Deposit"
        deposit.ShowDialog()


    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        Try
            Dim lvItem1 As ListViewItem

            ' FindItemWithText with includeSubItems True matches the first row, searching from
            ' index 0, whose text or any subitem begins with the typed text. No match returns
            ' Nothing, and the exception that follows is swallowed, so nothing is selected.
            ' Selecting a row raises SelectedIndexChanged, which loads that row's fields.
            lvItem1 = lvPaymentList.FindItemWithText(TextBox1.Text, True, 0)
            lvItem1.Selected = True
            lvPaymentList.EnsureVisible(lvItem1.Index)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Keeps To no earlier than From by moving To forward. This runs only when the calendar
            ' dropdown closes, not on typed edits.
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            ' Mirrors dtpFrom_CloseUp: a To date earlier than From pulls From back to it.
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub tsDepositSlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDepositSlip.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Uses the bill of lading and house id of the last selected row, then opens the slip
            ' through showForm, which replaces an open slip window of the same Name.
            Dim depositslip As New UIDepositSlip(_hseBL, _houseid)
            showForm(depositslip)
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try

    End Sub

    Private Sub tsDeleteDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDeleteDeposit.Click
        Try

            ' Deletion goes ahead only when the user answers Yes.
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                ' Fills a payment object with the ids and values saved from the selected row; the
                ' other constructor arguments are empty strings, zeros, flags or Nothing.
                Dim delPayment As New clientcreditpayment(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
                delPayment.datepaid = _datepaid
                delPayment.amountpaid = _amountpaid
                delPayment.paymentmode = _paymentmode
                delPayment.myclient = New client(_clientid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
                delPayment.userdetail = New User(_userid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                delPayment.clientcreditpaymentid = _paymentID
                delPayment.cheque = New chequenumber(_banktransid, "", "", Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
                delPayment.house = New norrarix(_houseid, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                ' Only a True result reloads the list and turns off both row actions, because the
                ' deleted row's values still sit in the fields. A False result or an exception
                ' leaves the list as it was.
                If delPayment.DeleteClientcreditpayment() = True Then
                    fill_Listview1()
                    tsDeleteDeposit.Enabled = False
                    tsDepositSlip.Enabled = False
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnSearchNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchNo.Click
        ' Reloads by the search text when there is any, otherwise by the date range.
        fill_Listview1()
    End Sub
End Class
