' Builds a disbursement ledger report over the date range in dtpfrom and dtpto, for one shipping
' line, one agency, or every line and/or agency. The combo handlers and radio handlers set the
' shared fields shiplineid, agentid, allShiplines, allAgents and agntname. reportdata turns those
' fields into dataset rows, running in order the company query, the name and date heading rows,
' and the two ledger stored procedures. Every query reuses mycon and MySqlDataAdapter1, so the
' loaders run one after another. Each loader closes the connection in its Finally.
' ReportViewer1.RefreshReport then renders the filled tables, and the date presets and the Report
' button reach this same path.
Imports MySql.Data.MySqlClient
Imports Stimulsoft.Controls
Imports LansaVex
Public Class UIShippingDisbursementLedger
    Dim mycon As New conn
    ''' <summary>
    ''' Sent as pvendorid to the ledger procedures; each combo handler zeroes the other id, so after
    ''' a combo pick only the picked kind carries a nonzero id.
    ''' </summary>
    Dim agentid, shiplineid As Integer
    Dim allShiplines, allAgents, all As String
    ''' <summary>
    ''' Heading text copied into dtAgentName, either the picked combo text or a fixed label set by
    ''' the radio handlers.
    ''' </summary>
    Dim agntname As String = ""
    ''' <summary>
    ''' Fills both combos; the shipping line list is loaded with the current myuserid passed along.
    ''' </summary>
    Private Sub UIShipmentExpensesLedger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SCombos As New loadsticombos
        SCombos.myshippinglines(cboShippingline, myuserid)
        SCombos.loadagents(cboAgency)
    End Sub
    Sub Dates()
        Try
            ' Clearing first keeps exactly one row, holding the current From and To picker dates
            ' converted to text.
            dsInvoice.dtDates.Clear()
            Dim column As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim rowDates As DataRow = dsInvoice.Tables("dtDates").NewRow()
            rowDates("datefrom") = dtpfrom.Value.Date.ToString
            rowDates("dateto") = dtpto.Value.Date.ToString
            dsInvoice.dtDates.Rows.Add(rowDates)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Sub AgentName()
        Try
            ' Cleared first so the heading table holds only the current agntname.
            dsOtherExpenses.dtAgentName.Clear()
            Dim column As DataColumn = dsOtherExpenses.Tables("dtAgentName").Columns(0)
            Dim rowAgentName As DataRow = dsOtherExpenses.Tables("dtAgentName").NewRow()
            rowAgentName("Name") = agntname
            dsOtherExpenses.dtAgentName.Rows.Add(rowAgentName)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            ' Unlike the ledger loaders, this table is cleared only after connect succeeds, so a
            ' failed connect leaves the earlier company rows in place.
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' cmd.Connection is set only when connect succeeded, so nothing is closed when no
            ' connection was handed over.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub loadstatement()
        Dim cmd As New MySqlCommand
        Try
            ' Cleared before connecting, so a failed connect leaves this ledger empty rather than
            ' showing an earlier result.
            dsOtherExpenses.dtShippinglineLedger.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectShippinglineLedger"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    ' shiplineid is 0 after an agency pick; pall is "all" or an empty string as
                    ' left by reportdata.
                    .Parameters.AddWithValue("pvendorid", shiplineid)
                    .Parameters.AddWithValue("pall", allShiplines)
                End With
                ' The same adapter serves every loader, so its SelectCommand is replaced before
                ' each Fill.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtShippinglineLedger)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub loadstatementAgent()
        Dim cmd As New MySqlCommand
        Try
            dsOtherExpenses.dtAgentLedger.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectAgentLedger"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    ' agentid is 0 after a shipping line pick; pall is "all" or an empty string as
                    ' left by reportdata.
                    .Parameters.AddWithValue("pvendorid", agentid)
                    .Parameters.AddWithValue("pall", allAgents)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtAgentLedger)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub cboShippingLine_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboShippingline.SelectionChangeCommitted
        ' Unchecking the radios raises their CheckedChanged handlers, but with none checked none
        ' of their branches runs, so the fields set below stand.
        rbAllAgencies.Checked = False
        rbAllShippingLines.Checked = False
        rbAll.Checked = False
        allShiplines = ""
        allAgents = ""
        agntname = cboShippingline.Text
        ' The agent ledger is still loaded by reportdata, here with id 0 next to the chosen
        ' shipping line.
        agentid = 0
        Try
            Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()
            ' The selected item is cast to shippingline. A cast failure jumps to the Catch, so
            ' reportdata is skipped; the Catch restores the cursor and reports the error.
            shiplineid = CType(cboShippingline.SelectedItem, shippingline).shippinglineid
            lblshippinglineid.Text = CStr(CType(cboShippingline.SelectedItem, shippingline).shippinglineid)
            pnlShiplineId.Visible = True

            ' Data must be loaded before RefreshReport, or the viewer renders the previous tables.
            reportdata()
            ReportViewer1.RefreshReport()
            btnReport.Enabled = True
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub cboAgency_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAgency.SelectionChangeCommitted
        rbAllAgencies.Checked = False
        rbAllShippingLines.Checked = False
        rbAll.Checked = False
        allShiplines = ""
        allAgents = ""
        ' The shipping line ledger is still loaded by reportdata, here with id 0 next to the
        ' chosen agency.
        shiplineid = 0
        agntname = cboAgency.Text
        Try
            Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()
            ' Same cast pattern as the shipping line handler, here to shippingagent; a failure
            ' skips reportdata and lands in the Catch.
            agentid = CType(cboAgency.SelectedItem, shippingagent).shippingagentid
            lblAgencyId.Text = CStr(CType(cboAgency.SelectedItem, shippingagent).shippingagentid)
            pnlAgentid.Visible = True

            reportdata()
            ReportViewer1.RefreshReport()
            btnReport.Enabled = True
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub reportdata()
        ' Normalises the flags from the radios: with rbAllAgencies checked, allAgents keeps "all"
        ' and allShiplines is cleared; with rbAll checked, both become "all".
        If rbAllAgencies.Checked = False Then allAgents = ""
        If rbAllShippingLines.Checked = False Then allShiplines = ""
        If rbAll.Checked = True Then allAgents = "all" : allShiplines = "all"
        ' Heading rows and both ledgers are refilled on every call, whichever selection is active.
        companydetails()
        AgentName()
        Dates()
        loadstatement()
        loadstatementAgent()
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim days, CurrentMonth, M, month, year As Integer
        Dim sdate, edate As Date
        ' Each preset sets both pickers and then clicks Report, so the reload runs through
        ' btnReport_Click.
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            ' PerformClick raises Click only while the button is enabled, so presets reload only
            ' after a combo or radio handler has enabled btnReport.
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            days = 1
            year = Now.Year
            month = Now.Month
            ' DaysInMonth gives the last day, e.g. April gives 30, so the range is the 1st to the
            ' 30th.
            CurrentMonth = DateTime.DaysInMonth(year, month)

            sdate = New Date(Now.Year, Now.Month, days)
            edate = New Date(Now.Year, Now.Month, CurrentMonth)
            dtpfrom.Value = sdate
            dtpto.Value = edate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            days = 1
            year = Now.Year
            month = Now.Month
            CurrentMonth = DateTime.DaysInMonth(year, month)
            sdate = New Date(Now.Year, Now.Month, days)
            edate = System.DateTime.Today
            dtpfrom.Value = sdate
            dtpto.Value = edate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            ' One tick before today's midnight is the last instant of yesterday; the loaders use
            ' .Date, so both ends become yesterday's date.
            Dim oneTick As New TimeSpan(1)
            sdate = Now.Date.Subtract(oneTick)
            dtpfrom.Value = sdate
            dtpto.Value = sdate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            days = 1
            ' In January M becomes 0, so it wraps to 12 and the year drops by one, giving December
            ' 1 to December 31 of the prior year.
            M = Now.Month - 1
            If M = 0 Then
                M = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If
            sdate = New Date(year, M, days)
            CurrentMonth = DateTime.DaysInMonth(year, M)
            edate = New Date(year, M, CurrentMonth)
            dtpfrom.Value = sdate
            dtpto.Value = edate

            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            sdate = New Date(Now.Year, 1, 1)
            edate = New Date(Now.Year, 12, 31)
            dtpfrom.Value = sdate
            dtpto.Value = edate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            sdate = New Date(Now.Year - 1, 1, 1)
            edate = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = sdate
            dtpto.Value = edate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            sdate = New Date(Now.Year, 1, 1)

            edate = System.DateTime.Today
            dtpfrom.Value = sdate
            dtpto.Value = edate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            sdate = New Date(Now.Year - 1, 1, 1)

            ' AddYears maps February 29 to February 28 when the prior year has no leap day.
            edate = System.DateTime.Today.AddYears(-1)
            dtpfrom.Value = sdate
            dtpto.Value = edate
            btnReport.PerformClick()
        End If
    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Moving From past To drags To along, e.g. From set to the 20th with To on the 10th
            ' makes To the 20th.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub dtpTo_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            ' Moving To before From drags From back to the same date.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Unchecking a radio also raises this event; the If chain acts on whichever radio is now
    ''' checked, and does nothing when none is.
    ''' </summary>
    Private Sub rbAllAgents_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAllAgencies.CheckedChanged
        If rbAllAgencies.Checked = True Then
            allAgents = "all"
            allShiplines = ""
            btnReport.Enabled = True
            agntname = "All Agency Disbursements"
        ElseIf rbAllShippingLines.Checked = True Then
            allAgents = ""
            allShiplines = "all"
            btnReport.Enabled = True
            agntname = "All Shipping Line Disbursements"
        ElseIf rbAll.Checked = True Then
            allAgents = "all"
            allShiplines = "all"
            btnReport.Enabled = True
            agntname = "All Disbursements"
        End If
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' Same reload path as the combo handlers, without changing the selected ids.
        reportdata()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_ReportRefresh(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' Any refresh of the viewer first reloads the tables from the database with the current
        ' fields.
        reportdata()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub rbAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAll.CheckedChanged
        ' Same branch logic as the agencies handler, so checking any radio leaves identical field
        ' values.
        If rbAll.Checked = True Then btnReport.Enabled = True
        If rbAllAgencies.Checked = True Then
            allAgents = "all"
            allShiplines = ""
            btnReport.Enabled = True
            agntname = "All Agency Disbursements"
        ElseIf rbAllShippingLines.Checked = True Then
            allAgents = ""
            allShiplines = "all"
            btnReport.Enabled = True
            agntname = "All Shipping Line Disbursements"
        ElseIf rbAll.Checked = True Then
            allAgents = "all"
            allShiplines = "all"
            btnReport.Enabled = True
            agntname = "All Disbursements"
        End If
    End Sub

    Private Sub rbAllShippingLines_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAllShippingLines.CheckedChanged
        ' Same branch logic as the other radio handlers, so the outcome does not depend on which
        ' radio raised the event.
        If rbAllAgencies.Checked = True Then
            allAgents = "all"
            allShiplines = ""
            btnReport.Enabled = True
            agntname = "All Agency Disbursements"

        ElseIf rbAllShippingLines.Checked = True Then
            allAgents = ""
            allShiplines = "all"
            btnReport.Enabled = True
            agntname = "All Shipping Line Disbursements"

        ElseIf rbAll.Checked = True Then
            allAgents = "all"
            allShiplines = "all"
            btnReport.Enabled = True
            agntname = "All Disbursements"

        End If
    End Sub

End Class
