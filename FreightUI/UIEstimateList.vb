' Shows a date-filtered list of estimates and runs the edit, delete, print, proforma, debit note
' and approval-update actions on whichever estimate was last read from the list. Reading a row (by
' click, arrow key or text search) goes through GetLvEstimateObjects, which copies the row's ids,
' client, bill of lading, dates and flags into private fields and fills the approval editors. The
' toolbar and menu handlers then build their forms from those fields. A row therefore has to be
' read before an action is taken, or the action uses the defaults or the previously read estimate.
' Date presets and the Refresh button both go through btnRefresh, which checks the date order
' before the list is filled again.
Imports LansaVex
Public Class UIEstimateList
#Region "declarations"
    ''' <summary>
    ''' Holds the id of the last estimate read from the list. It stays 0 until a row is read, and
    ''' edit, print, delete and update all act on it.
    ''' </summary>
    Private _estimateid As Integer = 0
    Private _billoflading As String = ""
    Private _housebilloflading As String = ""

    Private _client As String = ""
    Private _clientid As Integer = 0
    Private _ohseid As Integer = 0
    ''' <summary>
    ''' Print, debit note and proforma read this and refuse to open their form when it is greater
    ''' than zero.
    ''' </summary>
    Private _amountpaid As Decimal = 0.0
    Private _invdate As Date
    Private _estimate As String
    Private _amountdue As Decimal = 0.0
    Private _valDate As Date
#End Region

#Region "Methods"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Opens with a five-day range ending on the To picker's date. For example, if the To picker
    ''' shows the 10th, From becomes the 5th of the same month.
    ''' </summary>
    Public Sub New(st As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dtpFrom.Value = DateAdd(DateInterval.Day, -5, dtpTo.Value.Date)
    End Sub

    ''' <summary>
    ''' Callers pass Date values, which become text here and are turned back into dates by CDate
    ''' under the current culture. pClientId is passed through to selectestimateList, and the
    ''' default 0 is what every shown caller uses. Any failure is swallowed, so the list keeps its
    ''' previous rows.
    ''' </summary>
    Private Sub fill_Listview1(ByVal pdate1 As String, ByVal pdate2 As String, Optional ByVal pClientId As Integer = 0)
        Dim count As Integer = 0
        Dim proxy As New estimate
        Try
            Dim p As ArrayList = proxy.selectestimateList(CDate(pdate1), CDate(pdate2), pClientId)
            Me.lvInvoiceList.SetObjects(p)
            ' The new rows come unselected, so Delete stays off until a row is clicked again.
            tsDeleteEstimate.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stops the timer on its first tick and does nothing else.
    ''' </summary>
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        worker.Stop()

    End Sub

    Private Sub UIestimateList_Load(sender As Object, e As EventArgs)
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub

    ''' <summary>
    ''' Goes through the toolbar button so that the paid-amount check in tsPrintEstimate_Click
    ''' applies to the context menu too.
    ''' </summary>
    Private Sub PrintDetailedestimateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles cmsPrintEstimate.Click
        Try
            tsPrintEstimate.PerformClick()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Keeps one open child per form name. If the active MDI child has the same Name as the new
    ''' form, it is closed before the new one is shown. When no child is active, ActiveMdiChild is
    ''' Nothing; the NullReferenceException is caught and the form is shown anyway. Any other
    ''' exception leaves the form unshown. ResumeLayout sits in Finally so that it always pairs with
    ''' the SuspendLayout above.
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
            'avoid previous one being closed
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If

        Finally
            Me.ResumeLayout()
        End Try

    End Sub

    ''' <summary>
    ''' When From is later than To, only a message appears and the list keeps its current rows.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        'check dates
        If dtpFrom.Value.Date > dtpTo.Value.Date Then
            MsgBox("Search from minimum date to maximum date", MsgBoxStyle.Information, "Search")
        Else
            fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
            ' Edit is turned off only on an empty list (delete is turned off by the fill). Print and
            ' debit note stay in whatever state the last row click left them.
            If Me.lvInvoiceList.Items.Count = 0 Then
                tsDeleteEstimate.Enabled = False
                tsEditEstimate.Enabled = False
            End If

        End If
    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
        Try
            ' This matches rows starting with the typed text, from the first row down. With no
            ' match, item is Nothing and the exception is swallowed, so the current selection
            ' stays. A row selected this way loads its values as a click does.
            Dim item As ListViewItem = lvInvoiceList.FindItemWithText(TextBox1.Text, True, 0)
            item.Selected = True
            lvInvoiceList.EnsureVisible(item.Index)
            ' The key event is handed to the click handler, which ignores its arguments and only
            ' reads the selected row.
            lvInvoiceList_Click(sender, e)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The editor is chosen by the QtyInvoice flag of the last row read. The currency-only editor
    ''' also gets the estimate number and notes, and the other editor gets the validity date. Both
    ''' open modally, and the list is not refilled afterwards.
    ''' </summary>
    Private Sub tsEditEstimate_Click(sender As Object, e As EventArgs) Handles tsEditEstimate.Click
        Try
            If Not QtyInvoice Then
                Dim fm As New UINewEstimate(_ohseid, _housebilloflading, _estimateid, _client, _invdate, _clientid, _valDate)
                fm.ShowDialog()
            Else
                Dim fm As New UIAddEstimateCurrencyOnly(_ohseid, _housebilloflading, _estimateid, _client, _invdate, EstNumber, _clientid, EstNotes)
                fm.ShowDialog()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the form's default instance modally with no estimate values, so it starts a new
    ''' estimate.
    ''' </summary>
    Private Sub tsNewEstimate_Click(sender As Object, e As EventArgs) Handles tsNewEstimate.Click
        Try
            UINewEstimate.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsDeleteEstimate_Click(sender As Object, e As EventArgs) Handles tsDeleteEstimate.Click
        Try
            ' Under Mono, PerformClick (the Delete key's path) raises Click even while the button is
            ' disabled, so the handler follows the button's enable rule itself.
            If Not tsDeleteEstimate.Enabled Then Exit Sub
            If MessageBox.Show("Do you want to delete this estimate?", "Delete!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' This deletes the estimate captured on the last row click, search or arrow key,
                ' the row highlighted now. The refresh goes through btnRefresh, so the date check
                ' runs again.
                Dim estimate As New estimate(_estimateid)
                estimate.deleteestimate()
                btnRefresh.PerformClick()
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Goes through PerformClick so that the enable check in tsDeleteEstimate_Click also covers the
    ''' context menu.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click
        Try
            tsDeleteEstimate.PerformClick()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditToolStripMenuItem.Click
        tsEditEstimate.PerformClick()
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then refreshes through btnRefresh, so the date-order check
    ''' runs. The text must match a preset exactly, and any other text changes nothing. Setting the
    ''' pickers in code does not raise their CloseUp handlers.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim lastmnth As Integer
            Dim set_first_day As Integer
            Dim days_in_current_month As Integer
            Dim d1 As Date
            Dim d2 As Date

            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                set_first_day = 1
                days_in_current_month = Date.DaysInMonth(Now.Year, Now.Month)
                d1 = New Date(Now.Year, Now.Month, 1)
                d2 = New Date(Now.Year, Now.Month, days_in_current_month)
                dtpFrom.Value = d1
                dtpTo.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                set_first_day = 1
                days_in_current_month = Date.DaysInMonth(Now.Year, Now.Month)
                d1 = New Date(Now.Year, Now.Month, 1)
                d2 = System.DateTime.Today
                dtpFrom.Value = d1
                dtpTo.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                Dim span As New TimeSpan(1)
                d1 = Now.Date.Subtract(span)
                dtpFrom.Value = d1
                dtpTo.Value = d1
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                ' Month 0 rolls back to December of the previous year. For example, in January
                ' lastmnth becomes 12 and yr becomes last year, so the range runs from 1 to 31
                ' December.
                set_first_day = 1
                lastmnth = Now.Month - 1
                Dim yr As Integer
                If lastmnth = 0 Then
                    lastmnth = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If
                d1 = New Date(yr, lastmnth, 1)
                days_in_current_month = Date.DaysInMonth(yr, lastmnth)
                d2 = New Date(yr, lastmnth, days_in_current_month)

                dtpFrom.Value = d1
                dtpTo.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                d1 = New Date(Now.Year, 1, 1)
                d2 = New Date(Now.Year, 12, 31)
                dtpFrom.Value = d1
                dtpTo.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                d1 = New Date(Now.Year - 1, 1, 1)
                d2 = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = d1
                dtpTo.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                d1 = New Date(Now.Year, 1, 1)
                d2 = Date.Today

                dtpFrom.Value = d1
                dtpTo.Value = d2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                d1 = New Date(Now.Year - 1, 1, 1)
                d2 = Date.Today.AddYears(-1)

                dtpFrom.Value = d1
                dtpTo.Value = d2
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When the From dropdown closes past the To date, To is pulled up to match, which keeps From
    ''' on or before To. Typing a date without opening the dropdown does not run this.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The mirror rule: a To date earlier than From pulls From down to it.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Refuses when any payment is recorded. Otherwise QtyInvoice picks the plain or the currency
    ''' estimate form, and showForm opens it as an MDI child.
    ''' </summary>
    Private Sub tsPrintEstimate_Click(sender As Object, e As EventArgs) Handles tsPrintEstimate.Click
        Try
            If _amountpaid > 0 Then
                MsgBox("Estimate already sent, part or full payment made", vbInformation, "estimate sent")
            Else
                Try
                    If Not QtyInvoice Then
                        Dim fm As New UIEstimate(_estimateid, _clientid, _ohseid)
                        showForm(fm)
                    Else
                        Dim fm As New UIEstimateCurrency(_estimateid, _clientid, _ohseid)
                        showForm(fm)
                    End If

                Catch ex As Exception
                End Try
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same paid check as printing. The wait cursor covers the form's construction and
    ''' showForm.
    ''' </summary>
    Private Sub tsEstimateDebitNote_Click(sender As Object, e As EventArgs) Handles tsEstimateDebitNote.Click
        Try
            If _amountpaid > 0 Then
                MsgBox("Debit note already sent, part or full payment made", vbInformation, "Invoice sent")
            Else
                Cursor.Current = Cursors.WaitCursor
                Dim fm As New UIEstimateDebitNote(_estimateid, _clientid, _ohseid)
                showForm(fm)
                Cursor.Current = Cursors.Default
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Follows the same rule as the debit note: it is refused once a payment exists and is
    ''' otherwise opened as an MDI child for the last estimate read.
    ''' </summary>
    Private Sub tsProforma_Click(sender As Object, e As EventArgs) Handles tsProforma.Click
        Try
            If _amountpaid > 0 Then
                MsgBox("Proforma already sent, part or full payment made", vbInformation, "estimate sent")
            Else
                Cursor.Current = Cursors.WaitCursor
                Dim fm As New UIProforma(_estimateid, _clientid, _ohseid)
                showForm(fm)
                Cursor.Current = Cursors.Default
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsProformaQty_Click(sender As Object, e As EventArgs)
        Try
            Cursor.Current = Cursors.WaitCursor
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the default instance of the currency-only editor modally with no estimate passed in.
    ''' </summary>
    Private Sub tsNewEstimateQty_Click(sender As Object, e As EventArgs) Handles tsNewEstimateQty.Click

        UIAddEstimateCurrencyOnly.ShowDialog()
    End Sub

    Private Sub UIEstimateList_Load_1(sender As Object, e As EventArgs) Handles Me.Load
        loadcombos()
    End Sub
    ''' <summary>
    ''' Fills the remarks and non-approval reason lists. A failure is swallowed, which leaves the
    ''' lists as they were.
    ''' </summary>
    Private Sub loadcombos()
        Dim load As New loadsticombos()
        Try
            load.loadEstimateReasonsForNonApproval(cboReasonsForNonApproval)
            load.loadEstimateRemarks(cboEstimateRemarks)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds a new estimate object that carries only the approval fields and the last read
    ''' estimate id, then saves it with EditestimateDetails. The saved values come from the editors
    ''' that GetLvEstimateObjects filled and the user may have changed.
    ''' </summary>
    Private Sub UpdateEstimate()
        Dim c As New estimate
        Try
            With c
                .DateSent = dtpDateSentToRequester.Value.Date
                .QuoteRequestDate = dtpDateQouteRequested.Value.Date
                .ReasonNotApproved = cboReasonsForNonApproval.Text
                .Remarks = cboEstimateRemarks.Text
                .estimateid = _estimateid
                If chkbxApproval.Checked = True Then
                    .Approved = True
                Else
                    .Approved = False
                End If
                .EditestimateDetails()
            End With

            loadcombos()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvEstimates_DoubleClick(sender As Object, e As EventArgs)
        tsEditEstimate_Click(sender, e)
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Opens the currency quotation for the last estimate read as an MDI child.
            Dim fm As New UIEstimateCurrencyQuotation(_estimateid, _clientid, _ohseid)
            showForm(fm)
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other report handlers, this one opens its form modally, so the wait cursor is
    ''' reset only after the dialog closes.
    ''' </summary>
    Private Sub tsBulkProforma_Click(sender As Object, e As EventArgs) Handles tsBulkProforma.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim fm As New UIEstimateCurrencyBulk(_estimateid, _clientid, _ohseid)
            fm.ShowDialog()

            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsMnuQuotationCurrency_Click(sender As Object, e As EventArgs) Handles tsMnuQuotationCurrency.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Opens this quotation form as an MDI child for the last read estimate, with the wait
            ' cursor shown while it is built.
            Dim fm As New UIEstimateCurrencyDravaVik(_estimateid, _clientid, _ohseid)
            showForm(fm)

            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Properties"
    ''' <summary>
    ''' Is Async so that GetLvEstimateObjects can wait for the list's selection to settle before
    ''' reading it.
    ''' </summary>
    Private Async Sub lvInvoiceList_Click(sender As Object, e As EventArgs) Handles lvInvoiceList.Click
        Await GetLvEstimateObjects()
    End Sub
    ''' <summary>
    ''' These are set from the last row read. QtyInvoice picks between the plain and the currency
    ''' forms, and EstNumber and EstNotes go to the currency-only editor.
    ''' </summary>
    Dim QtyInvoice As Boolean
    Dim EstNumber As String
    Dim EstNotes As String
    ''' <summary>
    ''' The await returns control to the click handler first, so the remaining lines run after the
    ''' click has been handled. Delete is enabled only when a row is selected; the other action
    ''' buttons are enabled even if no row ends up selected.
    ''' </summary>
    Private Async Function GetLvEstimateObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        tsDeleteEstimate.Enabled = lvInvoiceList.SelectedObjects.Count > 0
        tsEditEstimate.Enabled = True
        tsPrintEstimate.Enabled = True

        tsEstimateDebitNote.Enabled = True
        btnUpdate.Enabled = True

        ' With several rows selected, the last one read wins. With none selected, the fields and
        ' editors keep the values of the previously read estimate.
        For Each est As estimate In lvInvoiceList.SelectedObjects
            With est
                _estimateid = .estimateid
                _client = .client.name
                _clientid = .client.clientid
                _ohseid = .norrarix.norrarixid
                _housebilloflading = .norrarix.billoflading
                _invdate = .estimatedate
                _valDate = .ValidityDate
                cboEstimateRemarks.Text = .Remarks
                cboReasonsForNonApproval.Text = .ReasonNotApproved
                ' Loading these dates into the pickers means that Update saves them back unchanged
                ' unless the user edits them.
                dtpDateQouteRequested.Value = .QuoteRequestDate
                dtpDateSentToRequester.Value = .DateSent
                If .Approved = True Then
                    chkbxApproval.Checked = True
                Else
                    chkbxApproval.Checked = False
                End If
                QtyInvoice = .QtyInvoice
                EstNumber = .EstimateNumber
                EstNotes = .notes
            End With
        Next
        Return "OK"
    End Function

    ''' <summary>
    ''' Delete goes through PerformClick so the enable check applies. Arrow keys have already moved
    ''' the selection by KeyUp, so the row under the cursor is read again.
    ''' </summary>
    Private Sub lvInvoiceList_KeyUp(sender As Object, e As KeyEventArgs) Handles lvInvoiceList.KeyUp
        If e.KeyCode = Keys.Delete Then
            tsDeleteEstimate.PerformClick()
        End If
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvInvoiceList_Click(sender, e)
        End If
    End Sub

    Private Sub lvInvoiceList_DoubleClick(sender As Object, e As EventArgs) Handles lvInvoiceList.DoubleClick
        tsEditEstimate_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Update stays disabled until the next row read turns it back on. The refill also disables
    ''' Delete, because its new rows are not selected.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Me.UpdateEstimate()
        btnUpdate.Enabled = False
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
        loadcombos()
    End Sub


#End Region
End Class
