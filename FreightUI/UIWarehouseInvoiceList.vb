' Lists warehouse invoices for a chosen date range and lets the user open, delete, add or take
' payment against them. Date presets in cboDate set the two pickers and then click Refresh, which
' reloads the list through loadInvoices. The pickers' CloseUp handlers keep From no later than To.
' Clicking or arrowing through the list runs GetLvInvoiceDataSync, which copies the selected
' invoice's IDs and paid amount into form fields. Print and delete read those fields, so they act
' on whichever invoice was last read from the selection.
Imports LansaVex
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Public Class UIWarehouseInvoiceList
    ''' <summary>
    ''' Cached from the last selection read by GetLvInvoiceDataSync; invoiceID and clientID start at
    ''' 0 until a row has been read.
    ''' </summary>
    Dim invoiceID As Integer = 0, clientID As Integer = 0, norrarixID As Integer
    ''' <summary>
    ''' Paid total of the cached invoice; any value above zero blocks deletion.
    ''' </summary>
    Private _amountpaid As Decimal
    ''' <summary>
    ''' If the active MDI child has the same Name as formname, that child is closed and replaced.
    ''' With no active child, reading ActiveMdiChild.Name throws NullReferenceException, which the
    ''' catch turns into a plain show. Any other exception leaves the form unshown.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try

            If MainForm1.ActiveMdiChild.Name = formname.Name Then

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
            ' In Finally so layout resumes even when showing fails.
            Me.ResumeLayout()
        End Try
    End Sub
    Private Sub UIWarehouseInvoiceList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadInvoices()
    End Sub
    Private Sub loadInvoices()
        Try
            Dim x As Collections.ArrayList
            ' This clientinvoice, built from zero, empty and Nothing arguments, is used just to
            ' call selectInvoiceListWarehouse.
            Dim invoicemanager As New clientinvoice(0, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, 0D, Nothing, Nothing, Nothing, Date.MinValue, 0D, Nothing, Nothing, 0D, 0D, Date.MinValue, Nothing, 0D, Nothing, "", 0, False, Nothing)
            ' Only the date parts of the pickers are passed, so the times set by the presets do
            ' not narrow the range.
            x = invoicemanager.selectInvoiceListWarehouse(dtpFrom.Value.Date, dtpTo.Value.Date)
            lvInvoices.SetObjects(x)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        loadInvoices()
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim qLast As Integer
            Dim days, iDays As Integer
            Dim ldstartdate As Date, ldenddate As Date


            ' Each preset sets both pickers and then reloads through btnRefresh, so the list
            ' always matches the pickers. An unrecognised text changes nothing.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
                Return
            ElseIf cboDate.Text = "This month" Then
                days = 1
                ' DaysInMonth gives the last day, for example 29 in a leap-year February, so the
                ' range runs from the 1st to the 29th.
                iDays = DateTime.DaysInMonth(Now.Year, Now.Month)
                ldstartdate = New Date(Now.Year, Now.Month, 1)
                ldenddate = New Date(Now.Year, Now.Month, iDays)
                dtpFrom.Value = ldstartdate
                dtpTo.Value = ldenddate
                btnRefresh.PerformClick()
                Return
            ElseIf cboDate.Text = "This month to date" Then
                days = 1
                iDays = DateTime.DaysInMonth(Now.Year, Now.Month)
                ldstartdate = New Date(Now.Year, Now.Month, 1)
                ldenddate = DateTime.Today
                dtpFrom.Value = ldstartdate
                dtpTo.Value = ldenddate
                btnRefresh.PerformClick()
                Return
            ElseIf cboDate.Text = "Yesterday" Then
                ' Subtracting one tick from midnight lands on the last instant of the previous
                ' day, and its Date part is yesterday.
                ldstartdate = Now.Date.Subtract(New System.TimeSpan(1))
                dtpFrom.Value = ldstartdate
                dtpTo.Value = ldstartdate
                btnRefresh.PerformClick()
                Return
            ElseIf cboDate.Text = "Last month" Then
                days = 1
                ' In January qLast becomes 0, so it wraps to month 12 of the previous year, giving
                ' 1 to 31 December.
                qLast = Now.Month - 1
                Dim iYear As Integer
                If qLast = 0 Then
                    qLast = 12
                    iYear = Now.Year - 1
                Else
                    iYear = Now.Year
                End If

                ldstartdate = New Date(iYear, qLast, 1)
                iDays = DateTime.DaysInMonth(iYear, qLast)
                ldenddate = New Date(iYear, qLast, iDays)
                dtpFrom.Value = ldstartdate
                dtpTo.Value = ldenddate
                btnRefresh.PerformClick()
                Return
            ElseIf cboDate.Text = "This year" Then
                ldstartdate = New Date(Now.Year, 1, 1)
                ldenddate = New Date(Now.Year, 12, 31)
                dtpFrom.Value = ldstartdate
                dtpTo.Value = ldenddate
                btnRefresh.PerformClick()
                Return
            ElseIf cboDate.Text = "Last year" Then
                ldstartdate = New Date(Now.Year - 1, 1, 1)
                ldenddate = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = ldstartdate
                dtpTo.Value = ldenddate
                btnRefresh.PerformClick()
                Return
            ElseIf cboDate.Text = "This year to date" Then
                ldstartdate = New Date(Now.Year, 1, 1)
                ldenddate = DateTime.Today
                dtpFrom.Value = ldstartdate
                dtpTo.Value = ldenddate
                btnRefresh.PerformClick()
                Return
            ElseIf cboDate.Text = "Last year to date" Then
                ldstartdate = New Date(Now.Year - 1, 1, 1)
                ' The end is today's date one year back. AddYears turns 29 February into 28
                ' February.
                ldenddate = DateTime.Today.AddYears(-1)
                dtpFrom.Value = ldstartdate
                dtpTo.Value = ldenddate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Moving From past To drags To forward to match.
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            ' Moving To before From drags From back to match.
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvInvoices_KeyUp(sender As Object, e As KeyEventArgs) Handles lvInvoices.KeyUp
        Try
            If e.KeyCode = Keys.Delete Then
                tsBtnDeleteInvoice.PerformClick()
            End If
            ' Arrow keys move the selection without a Click, so the selection is re-read here to
            ' keep the cached fields current.
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                lvInvoices_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsPrintInvoice_Click(sender As Object, e As EventArgs) Handles tsPrintInvoice.Click
        Try
            ' Built from the cached IDs, so it shows the invoice last read from the selection.
            Dim f As New UIPackageInvoice(invoiceID, clientID, norrarixID)
            showForm(f)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsBtnDeleteInvoice_Click(sender As Object, e As EventArgs) Handles tsBtnDeleteInvoice.Click
        Try
            ' Invoices with any payment recorded cannot be deleted; the check uses the cached
            ' _amountpaid.
            If _amountpaid > 0 Then
                MsgBox("Part Payment Made, cannot delete invoice", vbInformation, "Cannot Delete")

            Else
                Try
                    If MessageBox.Show("Do you want to delete this invoice?", "Delete!", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                        ' Only invoiceID is set, since deleteclientinvoice is called on this
                        ' object for the cached invoice.
                        Dim invoicemanager As New clientinvoice(invoiceID, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, 0D, Nothing, Nothing, Nothing, Date.MinValue, 0D, Nothing, Nothing, 0D, 0D, Date.MinValue, Nothing, 0D, Nothing, "", 0, False, Nothing)
                        invoicemanager.deleteclientinvoice()
                        btnRefresh.PerformClick()
                    End If
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsAddBill_Click(sender As Object, e As EventArgs) Handles tsAddBill.Click
        UIWarehouseInvoice.ShowDialog()
    End Sub

    Private Sub tsReceivePayment_Click(sender As Object, e As EventArgs) Handles tsReceivePayment.Click
        AcceptPayment.ShowDialog()
    End Sub
    Private Async Function GetLvInvoiceDataSync() As Task(Of String)
        Try
            ' Awaiting the delay hands control back to the message loop, so the selection is read
            ' after the current click or key handler has finished.
            Await Threading.Tasks.Task.Delay(10)

            ' With several rows selected, each pass overwrites the fields, so the last selected
            ' invoice wins. With none selected, the fields and buttons keep their previous state.
            For Each x As clientinvoice In lvInvoices.SelectedObjects
                With x
                    invoiceID = x.clientinvoiceid
                    clientID = x.client.clientid
                    norrarixID = x.norrarix.norrarixid
                    _amountpaid = x.totalamountpaid
                    tsBtnDeleteInvoice.Enabled = True
                    tsPrintInvoice.Enabled = True
                End With
            Next
            ' Returns "Finish" on success and Nothing if reading any row throws.
            Return "Finish"
        Catch ex As Exception

        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Async Sub so the UI thread is not blocked while GetLvInvoiceDataSync awaits.
    ''' </summary>
    Private Async Sub lvInvoices_Click(sender As Object, e As EventArgs) Handles lvInvoices.Click
        Try
            Await GetLvInvoiceDataSync()
        Catch ex As Exception

        End Try

    End Sub
End Class
