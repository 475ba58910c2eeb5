' Lists client invoices for a chosen date range and routes the list's commands to dialogs. The
' preset handler and the Refresh button both set or read the two date pickers; Refresh checks
' their order and then calls fill_Listview1, which runs the invoice query and binds the result to
' lvInvoiceList. Context-menu items and the Delete key only forward to toolbar buttons through
' PerformClick, so each action's logic lives in one handler. The edit and credit-note dialogs take
' the current selection from form fields such as _invoiceid and _amountdue.
Imports LansaVex
Partial Public Class UIInvoiceList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks clientinvoice.selectInvoiceListClient for the invoices between the two date strings for
    ''' the given client id, and binds the returned ArrayList straight to the list.
    ''' </summary>
    Private Sub fill_Listview1(pdate1 As String, pdate2 As String, vClid As Integer)
        Dim prognumber As Integer = 0

        Dim pclntduecol As ArrayList
        Dim clInv As New clientdiscount
        Dim totalincome As Decimal = 0
        Dim tdinv As New clientinvoice

        Try
            pclntduecol = tdinv.selectInvoiceListClient(pdate1, pdate2, vClid)
            ' SetObjects replaces the whole list; if the query throws, the list is emptied.
            lvInvoiceList.SetObjects(pclntduecol)
        Catch ex As Exception
            lvInvoiceList.SetObjects(New ArrayList())
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Invoice List")
        End Try

    End Sub
    ''' <summary>
    ''' Works as a one-shot timer: it clears lblresults and stops itself, so it fires once for each
    ''' Start.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles worker.Tick

        lblresults.Text = ""
        worker.Stop()
    End Sub
    Private Sub loadclients()
        Dim lsticombos As New loadsticombos
        lsticombos.loadclients(cboClients)
    End Sub
    Private Sub UIInvoiceList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the Accounting and Boss user groups get the edit context menu; for any other group
        ' it keeps its designer visibility.
        If ModMain.UserGroup = "Accounting" Or ModMain.UserGroup = "Boss" Then

            cmsEdit.Visible = True


        End If

        ' Loads the list for the pickers' initial range before the client combo is filled.
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
        loadclients()
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Forwards to the toolbar print button; any exception it raises is swallowed here.
    ''' </summary>
    Private Sub PrintDetailedInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsPrintDetailedInvoice.Click
        Try
            tsPrintInvoice.PerformClick()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' If the active MDI child has the same Name as formname, that child is closed first, so the
    ''' form opens as a fresh child. Otherwise the form is added next to the open children.
    ''' ResumeLayout sits in Finally, so it pairs with SuspendLayout even when an exception occurs.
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
        Catch Ex As Exception
            ' With no active child, ActiveMdiChild is Nothing and reading its Name throws; this
            ' branch then shows the form as the first child. Any other exception is shown and
            ' leaves the form unshown.
            If TypeOf Ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            Else
                MsgBox(Ex.Message)
            End If

        Finally
            Me.ResumeLayout()
        End Try

    End Sub


    ''' <summary>
    ''' Serves as the single refresh entry point for the presets and the credit-note flow. It
    ''' compares dates only, so the same day in both pickers is a valid range. A reversed range
    ''' shows a message and leaves the list as it was.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            If dtpFrom.Value.Date > dtpTo.Value.Date Then
                MsgBox("Search from minimum date to maximum date", MsgBoxStyle.Information, "Search")
            Else : fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
                ' An empty result disables Delete and Edit; this handler never re-enables them.
                If lvInvoiceList.Items.Count = 0 Then
                    tsBtnDeleteInvoice.Enabled = False
                    tsEditBill.Enabled = False
                End If
            End If

        Catch Ex As Exception

        End Try
    End Sub

    Private Sub tsEditBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsEditBill.Click
        Try
            ' Opens the invoice form modally for the invoice described by the selection fields,
            ' passing False as its last argument.
            Dim vClientInvoiceForm As New frmClientInvoice(_ohseid, _housebilloflading, _invoiceid, _client, _invdate, _invoice, _clientid, False)
            vClientInvoiceForm.ShowDialog()
        Catch Ex As Exception
            MsgBox(Ex.Message, MsgBoxStyle.Exclamation, "Invoice")
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is attached with AddHandler; it shows the
    ''' default frmClientInvoice instance.
    ''' </summary>
    Private Sub tsAddBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            frmClientInvoice.ShowDialog()
        Catch Ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this button opens the credit-note dialog for the selected invoice, and
    ''' only after the user answers Yes.
    ''' </summary>
    Private Sub tsBtnDeleteInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBtnDeleteInvoice.Click
        Try
            ' An amount due of exactly 0 counts as paid; for example, a fully settled invoice gets
            ' the message and no dialog.
            If _amountdue = 0 Then
                MsgBox("Payment Made, cannot Apply Credit Note", MsgBoxStyle.Information + vbOKOnly, "Credit Note")
            Else
                Try
                    If MessageBox.Show("Do you want to Apply Credit Note?", "Credit Note", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                        Dim vCrdUI As New UICreditNote(_ohseid, _housebilloflading, _invoiceid, _client, _invdate, _invoice, _clientid, Curr)
                        vCrdUI.ShowDialog()
                        ' Refreshes after the modal credit-note dialog closes, so the list shows
                        ' the credit.
                        btnRefresh.PerformClick()
                    End If
                Catch ex As Exception

                End Try
            End If
        Catch Ex As Exception

        End Try
    End Sub

    Private Sub lvInvoices_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvInvoiceList.KeyUp
        Try
            ' Delete goes through the credit-note path, including its Yes/No prompt.
            If e.KeyCode = Keys.Delete Then
                tsBtnDeleteInvoice.PerformClick()
            End If
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                ' Reruns the list's click handler after an arrow key has moved the selection, so
                ' the selection state follows keyboard navigation.
                lvInvoiceList_Click(sender, e)
            End If
        Catch Ex As Exception

        End Try
    End Sub



    ''' <summary>
    ''' Forwards to the toolbar's unpaid-invoice delete button.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsDeleteInvoice.Click
        Try
            tsDeleteUnpaidInvoice.PerformClick()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        tsEditBill.PerformClick()
    End Sub

    Private Sub tsPayBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsReceivePayment.Click
        ' Shows the default AcceptPayment instance modally; the list is not refreshed afterwards.
        AcceptPayment.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks Refresh, so the date-order check and the
    ''' reload run as they do for a manual search. Text that matches no preset does nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim vMonth As Integer
            Dim vDay As Integer
            Dim vDays As Integer
            Dim vYear As Integer

            Dim vDate1 As Date
            Dim vDate2 As Date

            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                vDay = 1
                ' For example, a February in a leap year gives 29, so the range runs from the 1st
                ' to the 29th.
                vDays = DateTime.DaysInMonth(Now.Year, Now.Month)
                vDate1 = New DateTime(Now.Year, Now.Month, 1)
                vDate2 = New DateTime(Now.Year, Now.Month, vDays)
                dtpFrom.Value = vDate1
                dtpTo.Value = vDate2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                vDay = 1
                vDays = DateTime.DaysInMonth(Now.Year, Now.Month)
                vDate1 = New DateTime(Now.Year, Now.Month, 1)
                vDate2 = Date.Today()

                dtpFrom.Value = vDate1
                dtpTo.Value = vDate2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim vTsp As New TimeSpan(1)
                vDate1 = (Now.Date).Subtract(vTsp)
                dtpFrom.Value = vDate1
                dtpTo.Value = vDate1
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then

                vDay = 1
                ' In January, vMonth becomes 0, so the range switches to December of the previous
                ' year with 31 days.
                vMonth = Now.Month - 1
                If vMonth = 0 Then
                    vMonth = 12
                    vYear = Now.Year - 1
                Else
                    vYear = Now.Year
                End If
                vDate1 = New DateTime(vYear, vMonth, 1)

                vDays = DateTime.DaysInMonth(vYear, vMonth)
                vDate2 = New DateTime(vYear, vMonth, vDays)
                dtpFrom.Value = vDate1
                dtpTo.Value = vDate2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then

                vDate1 = New DateTime(Now.Year, 1, 1)
                vDate2 = New DateTime(Now.Year, 12, 31)
                dtpFrom.Value = vDate1
                dtpTo.Value = vDate2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then

                vDate1 = New DateTime(Now.Year - 1, 1, 1)
                vDate2 = New DateTime(Now.Year - 1, 12, 31)
                dtpFrom.Value = vDate1
                dtpTo.Value = vDate2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then

                vDate1 = New DateTime(Now.Year, 1, 1)
                vDate2 = Date.Today()
                dtpFrom.Value = vDate1
                dtpTo.Value = vDate2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then

                vDate1 = New DateTime(Now.Year - 1, 1, 1)
                ' Ends on today's month and day one year back; on 29 February, AddYears gives 28
                ' February.
                vDate2 = Date.Today.AddYears(-1)
                dtpFrom.Value = vDate1
                dtpTo.Value = vDate2
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the range ordered by pulling To up to From. It compares full Value, time included, and
    ''' does not reload the list.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            ' Mirrors the From handler: a To date earlier than From pulls From down to match.
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
