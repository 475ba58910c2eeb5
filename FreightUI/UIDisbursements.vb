' Builds a disbursements report screen that loads cheque-based ledger data for one shipping line,
' one agency or a whole group over a chosen date range and shows it in ReportViewer1. The combo
' boxes and radio buttons only set shared form fields (ids, the "all" flags, the heading name and
' the type letter). reportdata then turns the radio state into final flag values and fills, in
' order, company details, the heading name, the date range, the shipping line ledger and the
' cheque expenses tables. All database loaders share MySqlDataAdapter1 and the mycon connection,
' so the fields must be set before reportdata runs.
Imports FreightUI.LansaVex.MyReports
Imports LansaVex
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Public Class UIDisbursements
    ''' <summary>
    ''' Connection wrapper: connect returns True when it opens, and _cn is then attached to each
    ''' command; every loader closes that connection in its Finally block.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Ids, flags, heading name and type letter written by the selection handlers and read by
    ''' reportdata and the stored procedure calls.
    ''' </summary>
    Dim agentid, shiplineid As Integer
    Dim allType, allAgents, all As String
    Dim agntname As String = ""
    Dim type As Char
    ''' <summary>
    ''' Fills both selection combos; the shipping line list is loaded for the current myuserid, and
    ''' the agency list is loaded without it.
    ''' </summary>
    Private Sub UIShipmentExpensesLedger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim loaduserdata As New loadsticombos
        loaduserdata.myshippinglines(cboShippingline, myuserid)
        loaduserdata.loadagents(cboAgency)
    End Sub
    ''' <summary>
    ''' Writes one row holding the picked range as text, so the report can print the period;
    ''' clearing first keeps the table to a single row on every refresh.
    ''' </summary>
    Public Sub Dates()
        Try
            dsInvoice.dtDates.Clear()
            Dim mycommand As DataColumn = dsInvoice.Tables("dtDates").Columns(0)

            Dim myrows As DataRow = dsInvoice.Tables("dtDates").NewRow
            myrows("datefrom") = dtpfrom.Value.Date.ToString
            myrows("dateto") = dtpto.Value.Date.ToString

            dsInvoice.dtDates.Rows.Add(myrows)
        Catch ex As Exception

        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Puts agntname into a one-row table used as the report heading, so it must run after a
    ''' handler has set that name.
    ''' </summary>
    Public Sub AgentName()
        Try
            dsOtherExpenses.dtAgentName.Clear()
            Dim mycommand As DataColumn = dsOtherExpenses.Tables("dtAgentName").Columns(0)

            Dim myrows As DataRow = dsOtherExpenses.Tables("dtAgentName").NewRow
            myrows("Name") = agntname

            dsOtherExpenses.dtAgentName.Rows.Add(myrows)
        Catch ex As Exception

        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Loads the whole companydetails table for the report header.
    ''' </summary>
    Private Sub companydetails()
        Dim oCommand As New MySqlCommand
        Try
            If mycon.connect = True Then
                With oCommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = oCommand
            End If
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If oCommand.Connection IsNot Nothing Then oCommand.Connection.Close()
            oCommand.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the stored procedure with the date range, the selected vendor id, the allType flag and
    ''' the type letter ("s", "a" or empty), and fills the ledger table the report displays.
    ''' </summary>
    Public Sub loadstatement()
        Dim oCommand As New MySqlCommand
        Try
            dsOtherExpenses.dtShippinglineLedger.Clear()
            If mycon.connect = True Then
                With oCommand
                    .Connection = mycon._cn
                    .CommandText = "selectShippinglineLedgerCheque2"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pvendorid", shiplineid)
                    .Parameters.AddWithValue("pall", allType)
                    .Parameters.AddWithValue("ptype", type)
                End With
                MySqlDataAdapter1.SelectCommand = oCommand
            End If
            MySqlDataAdapter1.Fill(dsOtherExpenses.dtShippinglineLedger)
        Catch ex As Exception

        Finally
            If oCommand.Connection IsNot Nothing Then oCommand.Connection.Close()
            oCommand.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Agency counterpart of loadstatement: it passes agentid and allAgents and sends no type
    ''' letter.
    ''' </summary>
    Public Sub loadstatementAgent()
        Dim oCommand As New MySqlCommand
        Try
            dsOtherExpenses.dtAgentLedger.Clear()
            If mycon.connect = True Then
                With oCommand
                    .Connection = mycon._cn
                    .CommandText = "selectAgentLedgerCheque"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pvendorid", agentid)
                    .Parameters.AddWithValue("pall", allAgents)

                End With
                MySqlDataAdapter1.SelectCommand = oCommand
            End If
            MySqlDataAdapter1.Fill(dsOtherExpenses.dtAgentLedger)
        Catch ex As Exception

        Finally
            If oCommand.Connection IsNot Nothing Then oCommand.Connection.Close()
            oCommand.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Shows one shipping line's ledger. The radio buttons are unchecked before the fields are
    ''' reset, because unchecking can raise their CheckedChanged handlers, which write the same
    ''' fields; the assignments that follow then override whatever those handlers wrote.
    ''' </summary>
    Private Sub cboShippingLine_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShippingline.SelectionChangeCommitted
        rbAllAgencies.Checked = False
        rbAllShippingLines.Checked = False
        rbAll.Checked = False
        allType = ""
        allAgents = ""
        agntname = cboShippingline.Text
        agentid = 0
        type = "s"
        Try
            Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()
            ' The cast needs the combo items to be shippingline objects as loaded by
            ' myshippinglines; a failed cast lands in the empty Catch and skips the report load.
            shiplineid = DirectCast(cboShippingline.SelectedItem, shippingline).shippinglineid
            lblshippinglineid.Text = DirectCast(cboShippingline.SelectedItem, shippingline).shippinglineid
            pnlShiplineId.Visible = True
            Call reportdata()
            ReportViewer1.RefreshReport()
            btnReport.Enabled = True
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Same flow as the shipping line combo, but the type letter is "a" and the id comes from the
    ''' chosen shipping agent.
    ''' </summary>
    Private Sub cboAgency_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAgency.SelectionChangeCommitted
        rbAllAgencies.Checked = False
        rbAllShippingLines.Checked = False
        rbAll.Checked = False
        allType = ""
        allAgents = ""
        shiplineid = 0
        agntname = cboAgency.Text
        type = "a"
        Try
            Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()
            shiplineid = DirectCast(cboAgency.SelectedItem, shippingagent).shippingagentid
            lblAgencyId.Text = DirectCast(cboAgency.SelectedItem, shippingagent).shippingagentid
            pnlAgentid.Visible = True
            Call reportdata()
            ReportViewer1.RefreshReport()
            btnReport.Enabled = True
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Turns the radio state into the flags sent to the stored procedures. Traces: nothing checked
    ''' gives allAgents "allS" and allType "allA"; rbAll gives "allS" and "all"; rbAllAgencies keeps
    ''' "all" from its handler with allType "allA"; rbAllShippingLines gives "allS" and keeps
    ''' "allS".
    ''' </summary>
    Private Sub reportdata()
        If rbAllAgencies.Checked = False Then
            allAgents = "allS"
        End If
        If rbAllShippingLines.Checked = False Then
            allType = "allA"
        End If
        If rbAll.Checked = True Then
            allType = "all"
        End If
        ' Each loader clears its own table before filling it, so a repeated refresh replaces the
        ' data instead of appending to it.
        Call companydetails()
        Call AgentName()
        Call Dates()
        Call loadstatement()
        ChequeExpenses()
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks the report button; PerformClick does nothing
    ''' while the button is disabled, so before any selection a preset only moves the dates.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        If cboDate.Text = "Today" Then

            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This month" Then
            Dim mymonth, firstday, lastdayofmonth As Integer
            Dim date1, date2 As Date
            mymonth = 1
            ' DaysInMonth gives the last day of the month, for example 29 for February in a leap
            ' year and 30 for April.
            lastdayofmonth = Date.DaysInMonth(Now.Year, Now.Month)
            date1 = New Date(Now.Year, Now.Month, 1)
            date2 = New Date(Now.Year, Now.Month, lastdayofmonth)

            dtpfrom.Value = date1
            dtpto.Value = date2

            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim mymonth, firstday, lastdayofmonth As Integer
            Dim date1, date2 As Date
            mymonth = 1
            lastdayofmonth = Date.DaysInMonth(Now.Year, Now.Month)
            date1 = New Date(Now.Year, Now.Month, 1)
            date2 = DateTime.Today()
            dtpfrom.Value = date1
            dtpto.Value = date2

            btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then
            Dim myspan As New TimeSpan(1)
            Dim yesterday As Date = Now.Date.Subtract(myspan)

            dtpfrom.Value = yesterday
            dtpto.Value = yesterday
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last month" Then
            Dim lastmonth, lastyear, lastdayofmonth As Integer
            Dim date1, date2 As Date
            lastmonth = Now.Month - 1
            ' In January the previous month is December of the year before, so both the month and
            ' the year roll back.
            If lastmonth = 0 Then
                lastmonth = 12
                lastyear = Now.Year - 1
            Else
                lastyear = Now.Year
            End If
            date1 = New Date(lastyear, lastmonth, 1)
            lastdayofmonth = Date.DaysInMonth(lastyear, lastmonth)
            date2 = New Date(lastyear, lastmonth, lastdayofmonth)

            dtpfrom.Value = date1
            dtpto.Value = date2

            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year" Then

            Dim date1, date2 As Date

            date1 = New Date(Now.Year, 1, 1)
            date2 = New Date(Now.Year, 12, 31)

            dtpfrom.Value = date1
            dtpto.Value = date2

            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year" Then

            Dim date1, date2 As Date

            date1 = New Date(Now.Year - 1, 1, 1)
            date2 = New Date(Now.Year - 1, 12, 31)

            dtpfrom.Value = date1
            dtpto.Value = date2

            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            Dim date1, date2 As Date

            date1 = New Date(Now.Year, 1, 1)
            date2 = DateTime.Today()

            dtpfrom.Value = date1
            dtpto.Value = date2

            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            Dim date1, date2 As Date

            date1 = New Date(Now.Year - 1, 1, 1)
            ' Ends on today's day and month one year back; AddYears moves 29 February to 28
            ' February when the earlier year has no leap day.
            date2 = DateTime.Today.AddYears(-1)
            dtpfrom.Value = date1
            dtpto.Value = date2

            btnReport.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Keeps the range ordered by pulling the other end along: if "from" is moved past "to", then
    ''' "to" becomes "from".
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the rule above: a "to" earlier than "from" drags "from" back to the same date.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The three radio handlers each check all three buttons, so whichever handler fires last, the
    ''' fields match the button that is now checked.
    ''' </summary>
    Private Sub rbAllAgents_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAllAgencies.CheckedChanged
        If rbAllAgencies.Checked = True Then

            allAgents = "all"
            allType = "allA"
            btnReport.Enabled = True
            agntname = "All Agency Disbursements"
            type = "a"

        ElseIf rbAllShippingLines.Checked = True Then

            allAgents = ""
            allType = "allS"
            btnReport.Enabled = True
            agntname = "All Shipping Line Disbursements"
            type = "s"
        ElseIf rbAll.Checked = True Then

            allAgents = "all"
            allType = "all"
            btnReport.Enabled = True
            agntname = "All Disbursements"
            type = ""

        End If
    End Sub

    ''' <summary>
    ''' Reloads every dataset with the current fields and dates, then redraws the report.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Call reportdata()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Handles the viewer's own refresh button by reloading the datasets before the report is drawn
    ''' again.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Call reportdata()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Also enables the report button when rbAll is checked, then sets the same fields as the other
    ''' radio handlers.
    ''' </summary>
    Private Sub rbAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAll.CheckedChanged
        If rbAll.Checked = True Then
            btnReport.Enabled = True
        End If
        If rbAllAgencies.Checked = True Then

            allAgents = "all"
            allType = "allA"
            btnReport.Enabled = True
            agntname = "All Agency Disbursements"
            type = "a"

        ElseIf rbAllShippingLines.Checked = True Then

            allAgents = ""
            allType = "allS"
            btnReport.Enabled = True
            agntname = "All Shipping Line Disbursements"
            type = "s"
        ElseIf rbAll.Checked = True Then

            allAgents = "all"
            allType = "all"
            btnReport.Enabled = True
            agntname = "All Disbursements"
            type = ""

        End If
    End Sub

    ''' <summary>
    ''' Same branching as the other radio handlers; in the rbAll branch this one leaves type as it
    ''' was.
    ''' </summary>
    Private Sub rbAllShippingLines_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAllShippingLines.CheckedChanged
        If rbAllAgencies.Checked = True Then

            allAgents = "all"
            allType = "allA"
            btnReport.Enabled = True
            agntname = "All Agency Disbursements"
            type = "a"

        ElseIf rbAllShippingLines.Checked = True Then

            allAgents = ""
            allType = "allS"
            btnReport.Enabled = True
            agntname = "All Shipping Line Disbursements"
            type = "s"
        ElseIf rbAll.Checked = True Then

            allAgents = "all"
            allType = "all"
            btnReport.Enabled = True
            agntname = "All Disbursements"

        End If
    End Sub
    ''' <summary>
    ''' Loads cheque expenses filtered only by the date range, so the result does not depend on the
    ''' selected vendor or the radio buttons.
    ''' </summary>
    Public Sub ChequeExpenses()
        Dim oCommand As New MySqlCommand
        Try
            DAccounting.dtChequeExpenses.Clear()
            If mycon.connect = True Then
                With oCommand
                    .Connection = mycon._cn
                    .CommandText = "selectChequeExpenses"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = oCommand
            End If
            ' If an exception is raised, the empty Catch leaves the table as cleared, so the
            ' report shows no rows for this section.
            MySqlDataAdapter1.Fill(DAccounting.dtChequeExpenses)
        Catch ex As Exception

        Finally
            If oCommand.Connection IsNot Nothing Then oCommand.Connection.Close()
            oCommand.Dispose()
        End Try
    End Sub
End Class
