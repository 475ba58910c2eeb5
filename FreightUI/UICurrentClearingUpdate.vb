' Loads a set of clearing summary reports into a form. The user picks a date range and may pick a
' client. Each fill method runs a MySQL stored procedure into its own table of the typed dataset
' dsFreight, then refreshes the matching report viewer. report and reportClient first load company
' details, a title row in DsReports and a dates row in dsInvoice, then run the five fill methods
' in a fixed order. Every fill method shares the command _cm and the adapter MySqlDataAdapter1, so
' each sets the command text, adds its parameters and clears them in Finally before the next runs.
' Errors in each step are caught and discarded, so a failed step leaves its table cleared or
' partly filled, and the viewer still refreshes.
Imports MySql.Data.MySqlClient

Public Class UICurrentClearingUpdate
    Dim datefrom As Date
    Dim dateto As Date

    ''' <summary>
    ''' Single command object reused by every fill method. Each one adds the same parameter names,
    ''' so the Finally blocks must clear Parameters or the next call would find them already
    ''' present.
    ''' </summary>
    Dim _cm As New MySqlCommand
    ''' <summary>
    ''' Client filter sent as pClientID. It stays 0 until a client is picked in cboClient and goes
    ''' back to 0 when chkbxAll is unchecked.
    ''' </summary>
    Dim clientID As Integer = 0
    Dim dType As String

    ''' <summary>
    ''' Connection helper: the queries run only when connect returns True, and its _cn is attached
    ''' to the command as the connection.
    ''' </summary>
    Dim mycon As New LansaVex.conn

    ''' <summary>
    ''' Fills the client combo first, so a client can be picked before any report runs, then
    ''' refreshes two viewers before any data has been loaded.
    ''' </summary>
    Private Sub UIBLSummaries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lstCboClient As New loadsticombos
        lstCboClient.loadAllclients(cboClient)
        rptVwrDelivery.RefreshReport()
        rptvwrIDFCCVRINCOMPLETE.RefreshReport()
    End Sub

    ''' <summary>
    ''' Both the refresh button and every preset in cboDate (through PerformClick) end up here.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        report()
    End Sub

    ''' <summary>
    ''' Loads the header data (company details, title and date range) before the five fill methods,
    ''' because each fill method refreshes its viewer as its last step.
    ''' </summary>
    Private Sub report()
        companydetails()

        ExpectedTitle()
        Dates()

        fillDT()
        fillDutyDT()
        fillComplianceDT()
        fillTerminalDT()
        fillDeliveryDT()
    End Sub

    ''' <summary>
    ''' Same sequence as report, but with the fixed client title instead of the rbETA choice. It
    ''' runs after cboClient has already stored the new clientID.
    ''' </summary>
    Private Sub reportClient()
        companydetails()

        ClientTitle()
        Dates()

        fillDT()
        fillDutyDT()
        fillComplianceDT()
        fillTerminalDT()
        fillDeliveryDT()
    End Sub

    ''' <summary>
    ''' Reads the whole companydetails table into dtCompanyDetails using a command of its own, so it
    ''' does not touch the shared _cm or its parameters.
    ''' </summary>
    Private Sub companydetails()
        Dim _cmCompany As New MySqlCommand

        Try
            If mycon.connect = True Then
                With _cmCompany
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With

                MySqlDataAdapter1.SelectCommand = _cmCompany

            End If


            ' Cleared before filling so repeated runs replace the company rows instead of
            ' appending to them.
            Me.dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)

        Catch ex As Exception

        Finally
            ' Closes the connection even when the query throws; the empty Catch above discards the
            ' error.
            If _cmCompany.Connection IsNot Nothing Then _cmCompany.Connection.Close()
            _cmCompany.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtBLJobSummaryInitial for the picked range and client. It then refreshes rvwrInitial
    ''' and rptvwrIDFCCVRINCOMPLETE after the Try, so both redraw whether or not the query
    ''' succeeded.
    ''' </summary>
    Sub fillDT()
        Try
            Me.dsFreight.dtBLJobSummaryInitial.Clear()

            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    ' When exactly one of Consolidation, Import and Export is True, the matching
                    ' procedure variant is chosen. Any other combination, such as none set or two
                    ' set, falls through to the generic procedure.
                    If Consolidation = True And Import = False And Export = False Then
                        .CommandText = "SelectClearingInitialUpdatedConsolidation"
                    ElseIf Consolidation = False And Import = True And Export = False Then
                        .CommandText = "SelectClearingInitialUpdatedImport"
                    ElseIf Consolidation = False And Import = False And Export = True Then
                        .CommandText = "SelectClearingInitialUpdatedExport"
                    Else
                        .CommandText = "SelectClearingInitialUpdated"
                    End If

                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part of each picker is sent. A picker holding a time, as the
                    ' Yesterday preset leaves it, still yields a whole calendar day, and for Today
                    ' both parameters carry the same date.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)


                End With

                MySqlDataAdapter1.SelectCommand = _cm

            End If


            MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummaryInitial)

        Catch ex As Exception

        Finally
            ' Clearing here is what lets the next fill method add pdatefrom, pdateto and pClientID
            ' again on the same _cm.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        rvwrInitial.RefreshReport()
        rptvwrIDFCCVRINCOMPLETE.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same pattern as fillDT, but it fills dtBLJobSummaryBOE from the Duty procedures and
    ''' refreshes rptVwrDuty.
    ''' </summary>
    Sub fillDutyDT()
        Try
            Me.dsFreight.dtBLJobSummaryBOE.Clear()

            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    ' The same flag rule as fillDT picks among the four Duty procedures, so one
                    ' flag combination gives matching variants across the initial, duty and
                    ' compliance reports.
                    If Consolidation = True And Import = False And Export = False Then
                        .CommandText = "SelectClearingDutyUpdatedConsolidation"
                    ElseIf Consolidation = False And Import = True And Export = False Then
                        .CommandText = "SelectClearingDutyUpdatedImport"
                    ElseIf Consolidation = False And Import = False And Export = True Then
                        .CommandText = "SelectClearingDutyUpdatedExport"
                    Else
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
        rptVwrDuty.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same pattern again for dtBLJobSummaryCompliance and rptVwrCompliance, with the same four-way
    ''' choice of procedure.
    ''' </summary>
    Sub fillComplianceDT()
        Try
            Me.dsFreight.dtBLJobSummaryCompliance.Clear()

            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    If Consolidation = True And Import = False And Export = False Then
                        .CommandText = "SelectClearingComplianceUpdatedConsolidation"
                    ElseIf Consolidation = False And Import = True And Export = False Then
                        .CommandText = "SelectClearingComplianceUpdatedImport"
                    ElseIf Consolidation = False And Import = False And Export = True Then
                        .CommandText = "SelectClearingComplianceUpdatedExport"
                    Else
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
        rptVwrCompliance.RefreshReport()
    End Sub

    ''' <summary>
    ''' Unlike the three fills above, the terminal query ignores the Consolidation, Import and
    ''' Export flags and uses a single procedure, while still taking the date range and client.
    ''' </summary>
    Sub fillTerminalDT()
        Try
            Me.dsFreight.dtBLJobSummaryTerminal.Clear()

            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectClearingTerminalUpdated"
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
        rptVwrTerminal.RefreshReport()
    End Sub

    ''' <summary>
    ''' Like fillTerminalDT, it uses one procedure regardless of the flags. It fills
    ''' dtBLJobSummaryDelivery and refreshes rptVwrDelivery.
    ''' </summary>
    Sub fillDeliveryDT()
        Try
            Me.dsFreight.dtBLJobSummaryDelivery.Clear()

            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectClearingDeliveredUpdated"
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
        rptVwrDelivery.RefreshReport()
    End Sub

    ''' <summary>
    ''' Loads dtBLJobSummary with no parameters. That table is shared with fillExpectedClientDT,
    ''' fillNotDelivered and fillDTClient, and each clears it first, so only the last caller's rows
    ''' remain. No viewer is refreshed here; the caller does that.
    ''' </summary>
    Sub fillExpectedDT()
        Try
            Me.dsFreight.dtBLJobSummary.Clear()

            If mycon.connect = True Then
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
    ''' Client variant of the expected list: it sends only pClientID, with no date range.
    ''' </summary>
    Sub fillExpectedClientDT()
        Try
            Me.dsFreight.dtBLJobSummary.Clear()

            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingExpectedClient"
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
    ''' Takes no parameters, so the picked range and client have no effect on this list.
    ''' </summary>
    Sub fillNotDelivered()
        Try
            Me.dsFreight.dtBLJobSummary.Clear()

            If mycon.connect = True Then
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
    ''' Client summary into the shared dtBLJobSummary table, filtered only by pClientID.
    ''' </summary>
    Sub fillDTClient()
        Try
            Me.dsFreight.dtBLJobSummary.Clear()

            If mycon.connect = True Then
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
    ''' Replaces any earlier row in dsInvoice.dtDates with one row holding the picked range, keeping
    ''' dates only and dropping times.
    ''' </summary>
    Sub Dates()
        Try
            dsInvoice.dtDates.Clear()
            Dim datesColumn As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim datesRow As DataRow = dsInvoice.Tables("dtDates").NewRow()
            datesRow("datefrom") = dtpfrom.Value.Date
            datesRow("dateto") = dtpto.Value.Date
            dsInvoice.dtDates.Rows.Add(datesRow)

        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' rbETA decides the wording. When it is checked the title is the expected/pending one;
    ''' otherwise it is the entered-documents one.
    ''' </summary>
    Sub ExpectedTitle()
        Try
            DsReports.dtTitle.Clear()

            Dim datesColumn As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            Dim datesRow As DataRow = DsReports.Tables("dtTitle").NewRow()
            If rbETA.Checked = True Then
                datesRow("Title") = "EXPECTED / PENDING SHIPMENT"
            Else
                datesRow("Title") = "BILL OF LADING DOCUMENTS ENTERED"
            End If

            DsReports.dtTitle.Rows.Add(datesRow)

        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Fixed title used by the not-delivered list, written as the single row of dtTitle after
    ''' clearing it.
    ''' </summary>
    Sub NotDeliveredTitle()
        Try
            DsReports.dtTitle.Clear()

            Dim datesColumn As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            Dim datesRow As DataRow = DsReports.Tables("dtTitle").NewRow()
            datesRow("Title") = "PENDING SHIPMENT / SHIPMENT NOT DELIVERED."

            DsReports.dtTitle.Rows.Add(datesRow)

        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Fixed title used when the reports are rerun for a chosen client.
    ''' </summary>
    Sub ClientTitle()
        Try
            DsReports.dtTitle.Clear()

            Dim datesColumn As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            Dim datesRow As DataRow = DsReports.Tables("dtTitle").NewRow()
            datesRow("Title") = "CLIENT SHIPMENT"

            DsReports.dtTitle.Rows.Add(datesRow)

        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Writes an empty title rather than removing the row, so the title table still holds a row.
    ''' </summary>
    Sub Title()
        Try
            DsReports.dtTitle.Clear()

            Dim datesColumn As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            Dim datesRow As DataRow = DsReports.Tables("dtTitle").NewRow()
            datesRow("Title") = ""

            DsReports.dtTitle.Rows.Add(datesRow)

        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then starts a refresh through btnRefresh. Text that
    ''' matches no preset changes nothing and runs no report.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then

                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                Dim daysnum, monthnum, lastdaynum As Integer
                Dim firstDayOfMonth As Date
                Dim lastDayOfMonth As Date
                monthnum = 1
                ' DaysInMonth gives the last day, for example 30 for April and 29 for February in
                ' a leap year, so the end date is the real month end.
                daysnum = DateTime.DaysInMonth(Now.Year, Now.Month)
                firstDayOfMonth = New DateTime(Now.Year, Now.Month, 1)
                lastDayOfMonth = New DateTime(Now.Year, Now.Month, daysnum)

                dtpfrom.Value = firstDayOfMonth
                dtpto.Value = lastDayOfMonth

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                Dim daysnum, monthnum, lastdaynum As Integer
                Dim firstDayOfMonth As Date
                Dim lastDayOfMonth As Date
                monthnum = 1
                daysnum = DateTime.DaysInMonth(Now.Year, Now.Month)
                firstDayOfMonth = New DateTime(Now.Year, Now.Month, 1)
                ' Ends at today rather than at month end, so the range covers only the days
                ' elapsed so far.
                lastDayOfMonth = Date.Today

                dtpfrom.Value = firstDayOfMonth
                dtpto.Value = lastDayOfMonth

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is a single tick, so the result is the last instant of the previous
                ' day. The fill methods take .Value.Date, so the query still receives the previous
                ' calendar day.
                Dim t As New TimeSpan(1)
                Dim yesterday As Date
                yesterday = Now.Date.Subtract(t)
                dtpfrom.Value = yesterday
                dtpto.Value = yesterday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim daysnum, monthnum, lastdaynum, year As Integer
                ' In January this gives 0, which is turned into month 12 of the previous year. The
                ' year is then used for both the first day and DaysInMonth.
                monthnum = Now.Month - 1
                If monthnum = 0 Then
                    monthnum = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                Dim firstDayOfMonth = New DateTime(year, monthnum, 1)
                daysnum = DateTime.DaysInMonth(year, monthnum)
                Dim lastDayOfMonth = New DateTime(year, monthnum, daysnum)

                dtpfrom.Value = firstDayOfMonth
                dtpto.Value = lastDayOfMonth
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                Dim firstDayOfMonth = New DateTime(Now.Year, 1, 1)
                Dim lastDayOfMonth = New DateTime(Now.Year, 12, 31)

                dtpfrom.Value = firstDayOfMonth
                dtpto.Value = lastDayOfMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim firstDayOfMonth = New DateTime(Now.Year - 1, 1, 1)
                Dim lastDayOfMonth = New DateTime(Now.Year - 1, 12, 31)

                dtpfrom.Value = firstDayOfMonth
                dtpto.Value = lastDayOfMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim firstDayOfMonth = New DateTime(Now.Year, 1, 1)
                Dim lastDayOfMonth = Date.Today

                dtpfrom.Value = firstDayOfMonth
                dtpto.Value = lastDayOfMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim firstDayOfMonth = New DateTime(Now.Year - 1, 1, 1)
                ' AddYears(-1) keeps the month and day, so the range covers the same part of last
                ' year as this year to date. On 29 February it gives 28 February.
                Dim lastDayOfMonth = Date.Today.AddYears(-1)

                dtpfrom.Value = firstDayOfMonth
                dtpto.Value = lastDayOfMonth
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pushes the end date forward when the start is moved past it, so the range is never inverted.
    ''' For example, moving from to one day after to makes to equal from.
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
    ''' Mirror of the handler above: moving the end date before the start pulls the start back to
    ''' match it.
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
    ''' Choosing a client stores its id and immediately reruns all five reports under the client
    ''' title, using the dates already in the pickers.
    ''' </summary>
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            Dim selClient As LansaVex.client
            ' If SelectedItem is not a LansaVex.client, the exception is swallowed, clientID
            ' stays unchanged and no report runs.
            selClient = CType(cboClient.SelectedItem, LansaVex.client)
            clientID = selClient.clientid
            reportClient()
        Catch eee As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With empty client text the unfiltered expected list is loaded; otherwise the client
    ''' procedure runs with the current clientID. Only rvwrInitial is refreshed afterwards.
    ''' </summary>
    Private Sub btnExpected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        companydetails()
        ExpectedTitle()
        If cboClient.Text = "" Then
            fillExpectedDT()
        Else
            fillExpectedClientDT()
        End If
        rvwrInitial.RefreshReport()
    End Sub

    ''' <summary>
    ''' Runs the not-delivered list into dtBLJobSummary under its own title and then redraws
    ''' rvwrInitial.
    ''' </summary>
    Private Sub btnNotDelivered_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        companydetails()
        NotDeliveredTitle()
        fillNotDelivered()
        rvwrInitial.RefreshReport()
    End Sub

    ''' <summary>
    ''' Unchecking sets clientID to Nothing, which for an Integer is 0, so later queries send
    ''' pClientID 0. Checking the box leaves clientID unchanged.
    ''' </summary>
    Private Sub chkbxAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAll.CheckedChanged
        If chkbxAll.Checked = False Then
            clientID = Nothing
        End If
    End Sub
End Class
