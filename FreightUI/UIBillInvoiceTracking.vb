' Builds shipment-tracking and invoice reports for a chosen date range by filling typed dataset
' tables from MySQL stored procedures and refreshing the report viewers that display them. A
' refresh runs a fixed sequence: company details, a title row, a date-range row, then the tracking
' and invoice fills, each clearing its target table before loading it. Picking a client runs the
' same sequence with client-filtered procedures keyed by the stored clientID. The fills share one
' command object and one connection wrapper, so each fill clears the command's parameters and
' closes the connection in its Finally block before the next fill starts. Date presets and the two
' pickers' close-up handlers set the range and keep the start no later than the end.
Imports LansaVex
Imports ComponentFactory.Krypton.Toolkit
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports MimeKit
Imports MailKit.Net.Smtp
Public Class UIBillInvoiceTracking
    Dim datefrom, dateto As Date
    ''' <summary>
    ''' _cm is reused by every fill method. Parameters added with AddWithValue would pile up on it,
    ''' so each fill's Finally clears them before the next fill adds its own names.
    ''' </summary>
    Dim _cm As New MySqlCommand
    ''' <summary>
    ''' Nothing assigned to an Integer gives 0, so the client-filtered procedures receive 0 until a
    ''' client is picked in cboClient.
    ''' </summary>
    Dim clientID As Integer = Nothing

    Dim dType As String
    ''' <summary>
    ''' mycon supplies the shared connection through _cn. Each fill calls connect at its start and
    ''' closes the connection again at its end.
    ''' </summary>
    Dim mycon As New conn

    ''' <summary>
    ''' Fills cboClient with client objects. The selection handler later casts SelectedItem to
    ''' client, so the combo must hold that type.
    ''' </summary>
    Private Sub UIBLSummaries_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim loadcombos As New loadsticombos
        loadcombos.loadAllclients(cboClient)
    End Sub
    ''' <summary>
    ''' Runs the status-based report sequence, then refreshes ReportViewer2. rvwrInitial and
    ''' ReportViewer1 are refreshed inside fillDT and fillInvoiceDT themselves.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        report()
        ReportViewer2.RefreshReport()
    End Sub
    ''' <summary>
    ''' The company, title and date tables are filled first so that they are already populated when
    ''' fillDT and fillInvoiceDT refresh their viewers at the end of each fill.
    ''' </summary>
    Private Sub report()
        companydetails()
        ExpectedTitle()
        Dates()
        fillDT()
        fillInvoiceDT()
    End Sub
    ''' <summary>
    ''' Client counterpart of report. It runs the same header steps, but the title is fixed and both
    ''' data fills filter by clientID and the date range instead of by cboBillStatus.
    ''' </summary>
    Private Sub reportClient()
        companydetails()
        ClientTitle()
        Dates()
        fillCompletedClientDT()
        fillInvoiceClientDT()
    End Sub
    ''' <summary>
    ''' Loads the companydetails table into dtCompanyDetails using its own local command instead of
    ''' _cm. Unlike the fills, it shows the error text to the user on failure.
    ''' </summary>
    Private Sub companydetails()
        Dim cm As New MySqlCommand
        Try
            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With cm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cm
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' cm.Connection is mycon._cn, so this closes the shared connection. The next fill
            ' reopens it through mycon.connect.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the invoice list for the picked date range and the status in cboBillStatus, then
    ''' refreshes ReportViewer1. The table is cleared first and exceptions are caught without a
    ''' message, so a failed query leaves the viewer showing an empty list.
    ''' </summary>
    Sub fillInvoiceDT()
        Try
            DAccounting.dtClientInvoiceList.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectTrackingCustomerInvoicesByDate"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part of each picker is sent, so any time held by the pickers
                    ' is dropped before it reaches the procedure.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pStatus", cboBillStatus.Text)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(DAccounting.dtClientInvoiceList)
        Catch ex As Exception
        Finally
            ' Clearing here, even after an exception, stops pdatefrom and the other names from
            ' being added twice when the next fill reuses _cm.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Fills the duty table, choosing the procedure from the Consolidation, Import and Export
    ''' flags. Exactly one flag set picks that variant, and all three set picks the unsuffixed
    ''' procedure. For any other combination no assignment runs, so CommandText keeps whatever _cm
    ''' held from its previous use.
    ''' </summary>
    Sub fillDutyDT()
        Try
            dsFreight.dtBLJobSummaryBOE.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    ' For example, Consolidation False, Import True and Export False select
                    ' SelectClearingDutyUpdatedImport.
                    If Consolidation = True And Import = False And Export = False Then
                        .CommandText = "SelectClearingDutyUpdatedConsolidation"
                    ElseIf Consolidation = False And Import = True And Export = False Then
                        .CommandText = "SelectClearingDutyUpdatedImport"
                    ElseIf Consolidation = False And Import = False And Export = True Then
                        .CommandText = "SelectClearingDutyUpdatedExport"
                    ElseIf Consolidation = True And Import = True And Export = True Then
                        .CommandText = "SelectClearingDutyUpdated"
                    End If
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummaryBOE)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same flag-based procedure choice as fillDutyDT and fills the compliance table with
    ''' the date range and clientID.
    ''' </summary>
    Sub fillComplianceDT()
        Try
            dsFreight.dtBLJobSummaryCompliance.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    If Consolidation = True And Import = False And Export = False Then
                        .CommandText = "SelectClearingComplianceUpdatedConsolidation"
                    ElseIf Consolidation = False And Import = True And Export = False Then
                        .CommandText = "SelectClearingComplianceUpdatedImport"
                    ElseIf Consolidation = False And Import = False And Export = True Then
                        .CommandText = "SelectClearingComplianceUpdatedExport"
                    ElseIf Consolidation = True And Import = True And Export = True Then
                        .CommandText = "SelectClearingComplianceUpdated"
                    End If
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummaryCompliance)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same flag-based choice and parameters as fillDutyDT, targeting the terminal table.
    ''' </summary>
    Sub fillTerminalDT()
        Try
            dsFreight.dtBLJobSummaryTerminal.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    If Consolidation = True And Import = False And Export = False Then
                        .CommandText = "SelectClearingTerminalUpdatedConsolidation"
                    ElseIf Consolidation = False And Import = True And Export = False Then
                        .CommandText = "SelectClearingTerminalUpdatedImport"
                    ElseIf Consolidation = False And Import = False And Export = True Then
                        .CommandText = "SelectClearingTerminalUpdatedExport"
                    ElseIf Consolidation = True And Import = True And Export = True Then
                        .CommandText = "SelectClearingTerminalUpdated"
                    End If
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummaryTerminal)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same flag-based choice and parameters as fillDutyDT, targeting the delivery table
    ''' and the Delivered procedure names.
    ''' </summary>
    Sub fillDeliveryDT()
        Try
            dsFreight.dtBLJobSummaryDelivery.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    If Consolidation = True And Import = False And Export = False Then
                        .CommandText = "SelectClearingDeliveredUpdatedConsolidation"
                    ElseIf Consolidation = False And Import = True And Export = False Then
                        .CommandText = "SelectClearingDeliveredUpdatedImport"
                    ElseIf Consolidation = False And Import = False And Export = True Then
                        .CommandText = "SelectClearingDeliveredUpdatedExport"
                    ElseIf Consolidation = True And Import = True And Export = True Then
                        .CommandText = "SelectClearingDeliveredUpdated"
                    End If
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummaryDelivery)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads expected bills with no parameters. Parameters.Clear in Finally still runs, so _cm
    ''' stays empty for the next caller.
    ''' </summary>
    Sub fillExpectedDT()
        Try
            dsFreight.dtBLJobSummary.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingExpected"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummary)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Client version of fillDT. It loads tracking rows for clientID within the date range, with no
    ''' status filter, and refreshes rvwrInitial.
    ''' </summary>
    Sub fillCompletedClientDT()
        Try
            dsTracking.dtInvoiceTracking.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selecttrackingClientBillDeliveredRpt"
                    .CommandType = CommandType.StoredProcedure
                    ' These parameters are added in a different order than in fillDT. The
                    ' procedure's inputs are supplied under the names pClientID, pdatefrom and
                    ' pdateto.
                    .Parameters.AddWithValue("pClientID", clientID)
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsTracking.dtInvoiceTracking)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        rvwrInitial.RefreshReport()
    End Sub
    ''' <summary>
    ''' Client version of fillInvoiceDT. It writes into the same dtClientInvoiceList, so it replaces
    ''' whatever the status-based refresh loaded.
    ''' </summary>
    Sub fillInvoiceClientDT()
        Try
            DAccounting.dtClientInvoiceList.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectTrackingCustomerInvoicesByClientDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pClientID", clientID)
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(DAccounting.dtClientInvoiceList)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads bills not yet delivered, with no date or client filter, into dtBLJobSummary.
    ''' btnNotDelivered_Click calls it.
    ''' </summary>
    Sub fillNotDelivered()
        Try
            dsFreight.dtBLJobSummary.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingSummariesNotDelivered"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummary)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads bill summaries for clientID, without a date range, into the same dtBLJobSummary table
    ''' that fillExpectedDT and fillNotDelivered use. Whichever runs last decides the table's
    ''' content.
    ''' </summary>
    Sub fillDTClient()
        Try
            dsFreight.dtBLJobSummary.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingSummariesByClient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummary)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Replaces dtDates with a single row holding the picker dates, which gives the reports their
    ''' from/to range. Clearing first keeps exactly one row after repeated refreshes.
    ''' </summary>
    Sub Dates()
        Try
            dsInvoice.dtDates.Clear()
            Dim column As DataColumn
            Dim row As DataRow

            column = dsInvoice.Tables("dtDates").Columns(0)

            row = dsInvoice.Tables("dtDates").NewRow()
            row.Item("datefrom") = dtpfrom.Value.Date
            row.Item("dateto") = dtpto.Value.Date
            dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' The title row takes cboBillStatus.Text, so the heading matches the status that fillDT and
    ''' fillInvoiceDT pass as pStatus.
    ''' </summary>
    Sub ExpectedTitle()
        Try
            DsReports.dtTitle.Clear()
            Dim column As DataColumn
            Dim row As DataRow

            column = DsReports.Tables("dtTitle").Columns(0)

            row = DsReports.Tables("dtTitle").NewRow()
            row.Item("Title") = cboBillStatus.Text
            DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Uses the same one-row reset as ExpectedTitle, with a fixed pending-shipment heading used by
    ''' btnNotDelivered_Click.
    ''' </summary>
    Sub NotDeliveredTitle()
        Try
            DsReports.dtTitle.Clear()
            Dim column As DataColumn
            Dim row As DataRow

            column = DsReports.Tables("dtTitle").Columns(0)

            row = DsReports.Tables("dtTitle").NewRow()
            row.Item("Title") = "PENDING SHIPMENT / SHIPMENT NOT DELIVERED."
            DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Uses the same one-row reset, with the fixed heading that reportClient uses.
    ''' </summary>
    Sub ClientTitle()
        Try
            DsReports.dtTitle.Clear()
            Dim column As DataColumn
            Dim row As DataRow

            column = DsReports.Tables("dtTitle").Columns(0)

            row = DsReports.Tables("dtTitle").NewRow()
            row.Item("Title") = "CLIENT SHIPMENT"

            DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Uses the same one-row reset as the other title methods, with a blank title.
    ''' </summary>
    Sub Title()
        Try
            DsReports.dtTitle.Clear()
            Dim column As DataColumn
            Dim row As DataRow

            column = DsReports.Tables("dtTitle").Columns(0)

            row = DsReports.Tables("dtTitle").NewRow()
            row.Item("Title") = ""

            DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks btnRefresh, so the status-based report reruns,
    ''' not the client report. Text that matches no preset leaves the pickers unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now().Date
                dtpto.Value = Now().Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim dt As Integer = 1
                ' For a month with 30 days, DaysInMonth returns 30, so the range runs from day 1
                ' to day 30 of the current month.
                Dim dateMax As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim dateStart As New Date(Now.Year, Now.Month, 1)
                Dim das As New Date(Now.Year, Now.Month, dateMax)

                dtpfrom.Value = dateStart
                dtpto.Value = das
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim dt As Integer = 1
                Dim dateMax As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim dateStart As New Date(Now.Year, Now.Month, 1)
                ' The range ends today, so the report covers day 1 of this month through the
                ' current day.
                Dim das As Date = Date.Today

                dtpfrom.Value = dateStart
                dtpto.Value = das
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, not one day. Subtracting it from midnight lands on the
                ' last tick of the previous day, and the .Date taken in each fill turns that back
                ' into yesterday's date.
                Dim dayreducer As New TimeSpan(1)

                Dim dt As Date = Now.Date
                Dim dateYesterday As Date = dt.Subtract(dayreducer)
                dtpfrom.Value = dateYesterday
                dtpto.Value = dateYesterday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim dt As Integer = 1
                ' In month 3, mt becomes 2 in the same year. In month 1, mt becomes 0, which wraps
                ' to 12 of the previous year, and DaysInMonth then supplies 31 as the last day.
                Dim mt As Integer = Now.Month - 1
                Dim yr As Integer
                If mt = 0 Then
                    mt = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If

                Dim dateStart As New Date(yr, mt, 1)
                Dim dateMax As Integer = DateTime.DaysInMonth(yr, mt)
                Dim dateEnd As New Date(yr, mt, dateMax)
                dtpfrom.Value = dateStart
                dtpto.Value = dateEnd
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim dateStart As New Date(Now.Year, 1, 1)
                ' The range spans the whole calendar year, including dates after today.
                Dim dateEnd As New Date(Now.Year, 12, 31)
                dtpfrom.Value = dateStart
                dtpto.Value = dateEnd
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim dateStart As New Date(Now.Year - 1, 1, 1)
                Dim dateEnd As New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = dateStart
                dtpto.Value = dateEnd
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim dateStart As New Date(Now.Year, 1, 1)
                Dim dateEnd As Date = Date.Today
                dtpfrom.Value = dateStart
                dtpto.Value = dateEnd
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim dateStart As New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) keeps the month and day. On 29 February it yields 28 February,
                ' because the previous year has no 29th.
                Dim dateEnd As Date = Date.Today.AddYears(-1)
                dtpfrom.Value = dateStart
                dtpto.Value = dateEnd
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Moving the start past the end drags the end forward to the same value, so from never
            ' ends up later than to.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' Mirror rule: an end picked before the start pulls the start back to it.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            ' With no item selected, reading clientid raises an exception that the empty Catch
            ' absorbs. clientID then keeps its old value and no report runs.
            clientID = CType(cboClient.SelectedItem, client).clientid
            reportClient()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds the pending-shipment report in rvwrInitial from company details, a fixed title and
    ''' the not-delivered bills. It writes no date-range row.
    ''' </summary>
    Private Sub btnNotDelivered_Click(sender As Object, e As EventArgs)
        companydetails()
        NotDeliveredTitle()
        fillNotDelivered()
        rvwrInitial.RefreshReport()
    End Sub
    ''' <summary>
    ''' This fill runs to completion before report() moves on to fillInvoiceDT. rvwrInitial is
    ''' refreshed only once the fill completes.
    ''' </summary>
    Sub fillDT()
        Try
            ' Writes to dtInvoiceTracking, the same table that fillCompletedClientDT fills, so
            ' each refresh replaces the other's rows.
            dsTracking.dtInvoiceTracking.Clear()
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selecttrackingBillDeliveredRpt"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    ' pStatus is the combo's text, the same value that ExpectedTitle places in the
                    ' report heading.
                    .Parameters.AddWithValue("pStatus", cboBillStatus.Text)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
            End If
            MySqlDataAdapter1.Fill(dsTracking.dtInvoiceTracking)
        Catch ex As Exception
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        rvwrInitial.RefreshReport()
    End Sub
End Class
