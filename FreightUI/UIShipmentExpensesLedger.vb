' Builds an agent ledger report. The user commits an agency in cboAgency or checks the all-agents
' box, then sets a date range with the pickers or the cboDate presets. The selection handlers
' store the agency id, the "all" flag and the display name in form fields. reportdata then reloads
' the company details, agent name, date range and ledger tables from those fields and the pickers,
' and ReportViewer1 is refreshed. Every loader shares mycon and MySqlDataAdapter1, replacing the
' adapter's SelectCommand and closing the connection when done, so the loads run one after
' another.
Imports LansaVex
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

Public Class UIShipmentExpensesLedger
    Dim mycon As New conn
    ''' <summary>
    ''' Agency id passed as pvendorid. It is set only when an agency is committed and stays
    ''' unchanged while the all-agents box is checked, so before any selection the ledger query
    ''' receives 0.
    ''' </summary>
    Dim clid As Integer
    ''' <summary>
    ''' Passed as pall: "all" while the all-agents box is checked, "" otherwise. It is Nothing until
    ''' one of those handlers runs.
    ''' </summary>
    Dim all As String
    ''' <summary>
    ''' Text written into dtAgentName: the committed agency's text, or "All Agencies and Agents".
    ''' </summary>
    Dim agntname As String = ""
    Private Sub UIShipmentExpensesLedger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim slc As New loadsticombos
        slc.loadagents(cboAgency)
    End Sub

    Sub Dates()
        Try
            ' Cleared first so dtDates holds exactly one row with the current range. The dates are
            ' converted with ToString, so their text follows the current culture. Any exception is
            ' swallowed, which can leave the table empty.
            Me.dsInvoice.dtDates.Clear()
            Dim col As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim row As DataRow = Me.dsInvoice.Tables("dtDates").NewRow()
            row("datefrom") = Me.dtpfrom.Value.Date.ToString
            row("dateto") = Me.dtpto.Value.Date.ToString
            Me.dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    Sub AgentName()
        Try
            ' Cleared first so the report sees a single name row. A failure is swallowed silently,
            ' leaving the table empty.
            Me.dsOtherExpenses.dtAgentName.Clear()
            Dim col As DataColumn = Me.dsOtherExpenses.Tables("dtAgentName").Columns(0)
            Dim row As DataRow = Me.dsOtherExpenses.Tables("dtAgentName").NewRow()
            row("Name") = agntname
            Me.dsOtherExpenses.dtAgentName.Rows.Add(row)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            ' If connect returns False, nothing is cleared or loaded, so dtCompanyDetails keeps
            ' whatever it held before.
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.dsFreight.dtCompanyDetails.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and failure alike, closing the connection the command used.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub loadstatement()
        Dim cmd As New MySqlCommand
        Try

            ' Cleared before connecting, so a failed connection or query leaves an empty ledger
            ' rather than the previous agency's rows.
            Me.dsOtherExpenses.dtAgentLedger.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectAgentLedger"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part is sent, so a picker holding a time of day, as the
                    ' Yesterday preset leaves, still queries whole days.
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                    .Parameters.AddWithValue("pvendorid", clid)
                    .Parameters.AddWithValue("pall", all)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtAgentLedger)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same parameters and flow as loadstatement, but it calls selectAgentCashLedger and fills
    ''' dtAgentLedgerCash.
    ''' </summary>
    Sub loadCashstatement()
        Dim cmd As New MySqlCommand
        Try
            Me.dsOtherExpenses.dtAgentLedgerCash.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectAgentCashLedger"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                    .Parameters.AddWithValue("pvendorid", clid)
                    .Parameters.AddWithValue("pall", all)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtAgentLedgerCash)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub cboClients_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboAgency.SelectionChangeCommitted
        ' If the box was checked, unchecking it raises CheckedChanged, which disables btnReport.
        ' The enable further down must therefore stay after this line.
        chkbxAllAgents.Checked = False
        all = ""
        agntname = cboAgency.Text
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()
            ' Items loaded into cboAgency must be shippingagent instances. Any other type throws
            ' here, and the Catch restores the cursor and reports the error.
            clid = DirectCast(cboAgency.SelectedItem, shippingagent).shippingagentid
            lblAgencyId.Text = DirectCast(cboAgency.SelectedItem, shippingagent).shippingagentid
            pnlNumber.Visible = True
            reportdata()
            ReportViewer1.RefreshReport()
            btnReport.Enabled = True
            System.Windows.Forms.Cursor.Current = Cursors.Default

        Catch ex As Exception
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)


        End Try

    End Sub
    ''' <summary>
    ''' Fills every table the report reads. loadstatement uses clid and all, so the handlers must
    ''' set them before this runs.
    ''' </summary>
    Private Sub reportdata()
        companydetails()
        AgentName()
        Dates()
        loadstatement()
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            ' PerformClick raises Click only when btnReport is enabled. With no agency committed
            ' and the box unchecked, each preset just moves the pickers.
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            Dim days As Integer
            Dim StartDate As Date
            Dim EndDate As Date
            ' In a 30-day month, days is 30 and the range runs from the 1st to the 30th.
            days = Date.DaysInMonth(Now.Year, Now.Month)
            StartDate = New Date(Now.Year, Now.Month, 1)
            EndDate = New Date(Now.Year, Now.Month, days)
            dtpfrom.Value = StartDate
            dtpto.Value = EndDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim days As Integer
            Dim StartDate As Date
            Dim EndDate As Date
            ' days is computed but not used, because the range ends today.
            days = Date.DaysInMonth(Now.Year, Now.Month)
            StartDate = New Date(Now.Year, Now.Month, 1)
            EndDate = Today
            dtpfrom.Value = StartDate
            dtpto.Value = EndDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick, so yday is 23:59:59.9999999 on the previous day. Dates and
            ' the loaders take .Date, which turns it back into yesterday.
            Dim time As TimeSpan = New TimeSpan(1)
            Dim yday As Date
            yday = Now.Date.Subtract(time)
            dtpfrom.Value = yday
            dtpto.Value = yday
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            Dim month As Integer
            Dim year As Integer
            Dim days As Integer
            Dim StartDate As Date
            Dim EndDate As Date

            month = Now.Month
            month = month - 1
            ' In January, month becomes 0, so it wraps to 12 and the year drops by one.
            ' DaysInMonth then gives 31 for December.
            If month = 0 Then
                month = 12
                year = Now.Year - 1
            Else : year = Now.Year
            End If
            StartDate = New Date(year, month, 1)
            days = Date.DaysInMonth(year, month)
            EndDate = New Date(year, month, days)
            dtpfrom.Value = StartDate
            dtpto.Value = EndDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            Dim StartDate As Date
            Dim EndDate As Date
            StartDate = New Date(Now.Year, 1, 1)
            EndDate = New Date(Now.Year, 12, 31)
            dtpfrom.Value = StartDate
            dtpto.Value = EndDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            Dim StartDate As Date
            Dim EndDate As Date
            StartDate = New Date(Now.Year - 1, 1, 1)
            EndDate = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = StartDate
            dtpto.Value = EndDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            Dim StartDate As Date
            Dim EndDate As Date
            StartDate = New Date(Now.Year, 1, 1)
            EndDate = Today
            dtpfrom.Value = StartDate
            dtpto.Value = EndDate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            Dim StartDate As Date
            Dim EndDate As Date
            StartDate = New Date(Now.Year - 1, 1, 1)
            ' AddYears keeps the month and day where it can. From 29 February it lands on 28
            ' February of the prior year.
            EndDate = Today.AddYears(-1)
            dtpfrom.Value = StartDate
            dtpto.Value = EndDate
            btnReport.PerformClick()
        End If
    End Sub
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Keeps from no later than to: moving From past To drags To forward. This runs only on
            ' CloseUp, so edits typed into the picker are not adjusted.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' Moving To before From pulls From back to match.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub chkbxAllAgents_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAllAgents.CheckedChanged
        If chkbxAllAgents.Checked Then
            ' clid is left unchanged, so the query receives the last committed agency id alongside
            ' "all".
            all = "all"
            btnReport.Enabled = True
            agntname = "All Agencies and Agents"
        Else
            all = ""
            ' Unchecking disables the report until an agency is committed again, even if one was
            ' already chosen.
            btnReport.Enabled = False
            agntname = cboAgency.Text
        End If
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        ' Reloads every table from the current pickers and fields before redrawing, so range
        ' changes take effect.
        reportdata()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' The viewer's own refresh also re-queries with the current pickers and fields instead of
        ' redrawing stale tables.
        reportdata()
        ReportViewer1.RefreshReport()
    End Sub
End Class
