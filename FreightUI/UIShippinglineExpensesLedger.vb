' Builds a shipping-line ledger report in ReportViewer1 for a chosen shipping line, or for all of
' them, over a date range. Picking a shipping line or ticking the all-agents box sets the shared
' fields clid, all and agntname. reportdata then refills four dataset tables (company details, a
' one-row name header, a one-row date range, and the ledger rows from a stored procedure) before
' the viewer is refreshed. Date presets set both pickers and click btnReport, so they take the
' same path. Every query reuses MySqlDataAdapter1 by swapping its SelectCommand, so the load
' methods run one after another.
Imports LansaVex


Public Class UIShippinglineExpensesLedger
    ''' <summary>
    ''' Each query method calls connect on this wrapper and closes the connection in its Finally
    ''' block.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Set from the combo selection and sent as pvendorid; it stays 0 until a shipping line is
    ''' chosen.
    ''' </summary>
    Dim clid As Integer
    ''' <summary>
    ''' Holds "all" while the checkbox is ticked and an empty string otherwise; it is Nothing until
    ''' the combo or checkbox first sets it. It is sent as pall.
    ''' </summary>
    Dim all As String
    ''' <summary>
    ''' Text for the report's name row: the combo text, or a fixed label when all agents are chosen.
    ''' </summary>
    Dim agntname As String = ""

    Private Sub UIShipmentExpensesLedger_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim load_combos As New loadsticombos
        ' Fills cboShippingline for myuserid; the selection handler expects LansaVex.shippingline
        ' items in it.
        load_combos.myshippinglines(cboShippingline, myuserid)
    End Sub
    Sub Dates()
        Try
            ' Clearing first keeps exactly one row in dtDates per report run. Dates go in as
            ' strings built from the pickers' dates at midnight.
            Me.dsInvoice.dtDates.Clear()
            Dim sd As DataColumn = dsInvoice.Tables("dtDates").Columns(0)

            Dim r As DataRow
            r = Me.dsInvoice.Tables("dtDates").NewRow
            r("datefrom") = dtpfrom.Value.Date().ToString
            r("dateto") = dtpto.Value.Date.ToString
            Me.dsInvoice.dtDates.Rows.Add(r)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    Sub AgentName()
        Try
            ' Same single-row pattern as Dates, so the report header shows only the latest
            ' agntname.
            Me.dsOtherExpenses.dtAgentName.Clear()
            Dim sd As DataColumn = dsOtherExpenses.Tables("dtAgentName").Columns(0)

            Dim r As DataRow
            r = Me.dsOtherExpenses.Tables("dtAgentName").NewRow
            r("Name") = agntname

            Me.dsOtherExpenses.dtAgentName.Rows.Add(r)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    Private Sub companydetails()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' Clear sits inside this If, so a failed connect leaves the previous company rows in
            ' place.
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = mycom
                Me.dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' When connect fails, Connection is never assigned and stays Nothing, so this guard
            ' skips Close.
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()

        End Try
    End Sub
    Sub loadstatement()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' Clear runs before the connect check here, so a failed connect leaves the ledger
            ' empty rather than showing stale rows.
            Me.dsOtherExpenses.dtShippinglineLedger.Clear()
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "selectShippinglineLedger"
                    .CommandType = CommandType.StoredProcedure
                    ' Both bounds are sent with the time part stripped, so each is midnight of the
                    ' picked day.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date())
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date())
                    .Parameters.AddWithValue("pvendorid", clid)
                    .Parameters.AddWithValue("pall", all)
                End With
                ' Replacing SelectCommand on the shared adapter means this fill must not overlap
                ' another method's fill.
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtShippinglineLedger)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Same shape as loadstatement but calls selectAgentCashLedger into dtAgentLedgerCash;
    ''' reportdata does not call it.
    ''' </summary>
    Sub loadCashstatement()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsOtherExpenses.dtAgentLedgerCash.Clear()
            If mycon.connect = True Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "selectAgentCashLedger"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date())
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date())
                    .Parameters.AddWithValue("pvendorid", clid)
                    .Parameters.AddWithValue("pall", all)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtAgentLedgerCash)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()

        End Try
    End Sub
    Private Sub cboClients_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboShippingline.SelectionChangeCommitted
        ' If the box was ticked, unchecking it raises CheckedChanged, which disables btnReport.
        ' The lines below reset the same fields, and btnReport is enabled again once the load
        ' succeeds.
        chkbxAllAgents.Checked = False
        all = ""
        agntname = cboShippingline.Text
        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()

            ' SelectedItem must be an LansaVex.shippingline. Any other item throws here, and the
            ' Catch below skips the rest of the load.
            clid = CType(cboShippingline.SelectedItem, LansaVex.shippingline).shippinglineid
            ' The label and panel show the chosen id only after the cast above has succeeded.
            lblshippinglineid.Text = CType(cboShippingline.SelectedItem, LansaVex.shippingline).shippinglineid
            pnlNumber.Visible = True

            ' The viewer is cleared first, then refilled only after all four tables are loaded.
            reportdata()
            ReportViewer1.RefreshReport()
            btnReport.Enabled = True

            Windows.Forms.Cursor.Current = Cursors.Default
        Catch ex As Exception
            Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' The fixed order fills company, name and date rows before the ledger query, so each refresh
    ''' sees all four tables current.
    ''' </summary>
    Private Sub reportdata()
        companydetails()
        AgentName()
        Dates()
        loadstatement()

    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        ' Each preset sets both pickers and then clicks btnReport. PerformClick raises Click only
        ' when the button can be selected, so while btnReport is disabled a preset just moves the
        ' dates.
        Select Case cboDate.Text
            Case "Today"
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnReport.PerformClick()
            Case "This month"
                Dim startday As Integer = 1
                ' DaysInMonth gives the last day, so in a 30-day month t is the 30th.
                Dim y As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim s As DateTime
                Dim t As DateTime
                s = New DateTime(Now.Year, Now.Month, 1)
                t = New DateTime(Now.Year, Now.Month, y)
                dtpfrom.Value = s
                dtpto.Value = t
                btnReport.PerformClick()
            Case "This month to date"
                Dim startday As Integer = 1
                Dim y As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim s As DateTime
                Dim t As DateTime
                s = New DateTime(Now.Year, Now.Month, 1)
                t = Date.Today
                dtpfrom.Value = s
                dtpto.Value = t
                btnReport.PerformClick()
            Case "Yesterday"
                Dim dayoffset As New TimeSpan(1)
                Dim i As DateTime

                i = Now.Date.Subtract(dayoffset)
                dtpfrom.Value = i
                dtpto.Value = i
                btnReport.PerformClick()
            Case "Last month"
                Dim startday As Integer = 1
                ' In January cmonth becomes 0, which wraps to 12 with the previous year, so the
                ' range is the whole of the previous December.
                Dim cmonth As Integer = Now.Month - 1
                Dim y As Integer
                Dim cyear As Integer
                If cmonth = 0 Then
                    cmonth = 12
                    cyear = Now.Year - 1
                Else
                    cyear = Now.Year
                End If
                Dim s As DateTime
                Dim t As DateTime
                s = New DateTime(cyear, cmonth, 1)
                y = DateTime.DaysInMonth(cyear, cmonth)
                t = New DateTime(cyear, cmonth, y)
                dtpfrom.Value = s
                dtpto.Value = t
                btnReport.PerformClick()
            Case "This year"
                Dim s As DateTime
                Dim t As DateTime
                s = New DateTime(Now.Year, 1, 1)
                t = New DateTime(Now.Year, 12, 31)
                dtpfrom.Value = s
                dtpto.Value = t
                btnReport.PerformClick()
            Case "Last year"
                Dim s As DateTime
                Dim t As DateTime
                s = New DateTime(Now.Year - 1, 1, 1)
                t = New DateTime(Now.Year - 1, 12, 31)
                dtpfrom.Value = s
                dtpto.Value = t
                btnReport.PerformClick()
            Case "This year to date"
                Dim s As DateTime
                Dim t As DateTime
                s = New DateTime(Now.Year, 1, 1)
                t = Date.Today
                dtpfrom.Value = s
                dtpto.Value = t
                btnReport.PerformClick()
            Case "Last year to date"
                Dim s As DateTime
                Dim t As DateTime
                s = New DateTime(Now.Year - 1, 1, 1)
                ' AddYears(-1) keeps the day and month, except that 29 February maps to 28
                ' February.
                t = Date.Today.AddYears(-1)
                dtpfrom.Value = s
                dtpto.Value = t
                btnReport.PerformClick()
        End Select
    End Sub

    Private Sub dtpFrom_CloseUp(sender As System.Object, e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Closing the from picker past the to date drags the to date forward, keeping from not
            ' later than to.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As System.Object, e As System.EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                ' Mirror of the from handler: an earlier to date pulls the from date back.
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkbxAllAgents_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkbxAllAgents.CheckedChanged
        If chkbxAllAgents.Checked = True Then
            ' With "all", the stored procedure gets pall set while clid still holds the last
            ' chosen id, or 0.
            all = "all"
            btnReport.Enabled = True
            agntname = "All Agencies and Agents"
        Else
            all = ""
            ' Unticking disables the button until a shipping line is chosen again through the
            ' combo.
            btnReport.Enabled = False
            agntname = cboShippingline.Text
        End If
    End Sub

    Private Sub btnReport_Click(sender As System.Object, e As System.EventArgs) Handles btnReport.Click
        ' Reached both by a user click and by the date presets' PerformClick.
        reportdata()
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' Reloads all four tables on each viewer refresh request before redrawing.
        reportdata()
        ReportViewer1.RefreshReport()

    End Sub
End Class
