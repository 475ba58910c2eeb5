' Builds a bill-of-lading entry report on a form from a date range and an optional client, drawing
' the data from MySQL stored procedures. Each report routine first loads company details, writes a
' one-row title table and a one-row date table, then fills a typed data table and refreshes the
' report viewer. The fill routines share one command object, _cm, and one data adapter: each sets
' the command text, type and parameters, points the adapter's SelectCommand at it, fills its
' table, and clears the parameters in Finally. The date pickers and clientID are read when
' parameters are added, so they must be set before a fill runs.
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIBLEntrySummary
    Dim datefrom, dateto As Date
    ''' <summary>
    ''' Shared by every fill routine (companydetails builds its own command). Each routine clears
    ''' its parameters in Finally so the next one starts with an empty list.
    ''' </summary>
    Private _cm As MySqlCommand = New MySqlCommand
    ''' <summary>
    ''' Sent as pClientID. It starts at 0, is set from the client combo, and goes back to 0 when
    ''' chkbxAll is unchecked.
    ''' </summary>
    Dim clientID As Integer = 0

    Dim dType As String
    Dim mycon As New LansaVex.conn

    ''' <summary>
    ''' Fills the client combo, then draws the viewer with whatever the data sets hold at that
    ''' point, which is nothing on first load.
    ''' </summary>
    Private Sub UIBLSummaries_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim mystimulsoft As New loadsticombos
        mystimulsoft.loadAllclients(cboClient)
        rptvwrIDFCCVRINCOMPLETE.RefreshReport()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to btnRefresh.Click. The preset date handler reaches
    ''' it through PerformClick.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRefresh.Click
        report()
    End Sub
    ''' <summary>
    ''' The supporting tables are filled before fillDT because fillDT ends by refreshing the viewer.
    ''' Any table filled after that would not show until the next refresh.
    ''' </summary>
    Private Sub report()


        companydetails()
        Title()
        Dates()

        fillDT()
    End Sub
    ''' <summary>
    ''' fillDTPending sends no date parameters, so the pickers here only affect the range printed
    ''' from dtDates.
    ''' </summary>
    Private Sub reportPending()


        companydetails()
        TitlePending()
        ' Setting the start picker before Dates() runs means the printed range starts at this
        ' fixed date. Afterwards the picker keeps this value for later reports.
        dtpfrom.Value = "01-01-2001"
        Dates()

        fillDTPending()
    End Sub
    ''' <summary>
    ''' Runs the same procedure as report(), and fillDT reads clientID, which the combo handler sets
    ''' just before calling this. ClientTitle writes the same text as Title.
    ''' </summary>
    Private Sub reportClient()


        companydetails()
        ClientTitle()
        Dates()

        fillDT()
    End Sub

    ''' <summary>
    ''' Uses a local command rather than _cm, so the shared command's parameters are not touched.
    ''' Exceptions are swallowed, so a report still runs without company rows.
    ''' </summary>
    Private Sub companydetails()
        Dim cm As New MySqlCommand
        Try


            If mycon.connect = True Then
                With cm

                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                ' The adapter's SelectCommand is replaced here and in every fill routine, so it
                ' always holds the command of the most recent routine that connected.
                Me.MySqlDataAdapter1.SelectCommand = cm
            End If

            ' Clearing first stops repeated runs from adding the same company rows again.
            Me.dsFreight.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)


        Catch ex As Exception
        Finally
            ' cm.Connection is the same object as mycon._cn, so this closes the shared connection.
            ' Every routine calls mycon.connect before using it again.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

    End Sub
    Sub fillDT()
        'dtBLJobSummaryInitial
        Try
            ' The table is cleared before connecting. If anything fails, the error is shown,
            ' the table stays empty, and RefreshReport below still runs.
            Me.dsFreight.dtBLJobSummaryInitial.Clear()
            ' .Date drops the time of day from each picker. For example, a picker showing 14:30 on
            ' some day is sent as midnight of that day, so the procedure receives whole-day
            ' bounds.
            If mycon.connect = True Then
                With _cm

                    .Connection = mycon._cn
                    .CommandText = "SelectBLEntries"

                    .CommandType = CommandType.StoredProcedure
                    ' These parameter names must match the parameter names of the stored
                    ' procedure.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)

                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummaryInitial)
            End If

        Catch ex As Exception
            ' fillDT is the only fill routine that reports errors to the user; the others swallow
            ' them silently.
            MessageBox.Show(ex.Message)
        Finally
            ' Without this, the parameters added in this run would remain on _cm and be sent again
            ' with the next routine's parameters.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        ' This sits outside the Try, so the viewer redraws even after an error, showing an empty
        ' or partly filled table.
        rptvwrIDFCCVRINCOMPLETE.RefreshReport()
    End Sub
    ''' <summary>
    ''' Fills the same table as fillDT but passes no parameters. The procedure does not get the date
    ''' range or the client.
    ''' </summary>
    Sub fillDTPending()
        'dtBLJobSummaryInitial
        Try
            Me.dsFreight.dtBLJobSummaryInitial.Clear()
            If mycon.connect = True Then
                With _cm

                    .Connection = mycon._cn
                    .CommandText = "SelectBLEntriesPending"

                    .CommandType = CommandType.StoredProcedure


                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If

            ' Fill sits outside the If, so it runs with the adapter's current SelectCommand even
            ' when connect returns False.
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummaryInitial)
        Catch ex As Exception

        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        ' Redraws the viewer after the pending rows are loaded, on success or failure alike.
        rptvwrIDFCCVRINCOMPLETE.RefreshReport()
    End Sub
    ''' <summary>
    ''' The procedure is chosen from the Consolidation, Import and Export flags, and only four
    ''' combinations match. For example, True/False/False picks the Consolidation procedure and
    ''' True/True/True picks the general one. Any other combination keeps the CommandText left by
    ''' the previous routine.
    ''' </summary>
    Public Sub fillDutyDT()
        'dtBLJobSummaryBOE
        Try
            ' This routine does not refresh the viewer, so the caller must do it after filling.
            Me.dsFreight.dtBLJobSummaryBOE.Clear()
            If mycon.connect = True Then
                With _cm

                    .Connection = mycon._cn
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
                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummaryBOE)
        Catch ex As Exception

        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same flag-based choice as fillDutyDT, with the Compliance procedures, and fills
    ''' dtBLJobSummaryCompliance. It also leaves refreshing the viewer to the caller.
    ''' </summary>
    Public Sub fillComplianceDT()
        'dtBLJobSummaryCompliance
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
                    ElseIf Consolidation = True And Import = True And Export = True Then
                        .CommandText = "SelectClearingComplianceUpdated"
                    End If
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientID", clientID)

                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummaryCompliance)
        Catch ex As Exception

        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Uses one fixed procedure with the date range and client, fills dtBLJobSummaryTerminal, and
    ''' does not refresh the viewer.
    ''' </summary>
    Public Sub fillTerminalDT()
        'dtBLJobSummaryTerminal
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
                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummaryTerminal)
        Catch ex As Exception

        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fillTerminalDT, with the delivered procedure filling dtBLJobSummaryDelivery.
    ''' </summary>
    Public Sub fillDeliveryDT()
        'dtBLJobSummaryDelivery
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
                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummaryDelivery)
        Catch ex As Exception

        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sends no parameters and replaces the contents of dtBLJobSummary. The same table is also
    ''' filled by fillExpectedClientDT, fillNotDelivered and fillDTClient, so whichever of these
    ''' runs last decides what the table holds.
    ''' </summary>
    Sub fillExpectedDT()
        'dtBLJobSummary
        Try
            Me.dsFreight.dtBLJobSummary.Clear()
            If mycon.connect = True Then
                With _cm

                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingExpected"
                    .CommandType = CommandType.StoredProcedure

                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If

            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummary)
        Catch ex As Exception

        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Like fillExpectedDT but sends only pClientID; the dates are not passed.
    ''' </summary>
    Sub fillExpectedClientDT()
        'dtBLJobSummary
        Try
            Me.dsFreight.dtBLJobSummary.Clear()
            If mycon.connect = True Then
                With _cm

                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingExpectedClient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pClientID", clientID)

                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If

            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummary)
        Catch ex As Exception

        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sends no parameters, so the picker dates and clientID have no effect on the rows returned.
    ''' </summary>
    Sub fillNotDelivered()
        'dtBLJobSummary
        Try
            Me.dsFreight.dtBLJobSummary.Clear()
            If mycon.connect = True Then
                With _cm

                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingSummariesNotDelivered"
                    .CommandType = CommandType.StoredProcedure

                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If

            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummary)
        Catch ex As Exception

        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sends only pClientID, so every date is included for the chosen client.
    ''' </summary>
    Public Sub fillDTClient()
        'dtBLJobSummary
        Try
            Me.dsFreight.dtBLJobSummary.Clear()
            If mycon.connect = True Then
                With _cm

                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingSummariesByClient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pClientID", clientID)

                End With
                Me.MySqlDataAdapter1.SelectCommand = _cm
            End If

            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummary)
        Catch ex As Exception

        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtDates with a single row holding the picker dates, which the report prints as its
    ''' range. If an error occurs, the table can be left empty.
    ''' </summary>
    Public Sub Dates()
        Try
            Me.dsInvoice.dtDates.Clear()

            Dim colDateFrom As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim row As DataRow
            row = Me.dsInvoice.Tables("dtDates").NewRow
            row("datefrom") = dtpfrom.Value.Date
            row("dateto") = dtpto.Value.Date
            Me.dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception

        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Each title routine clears dtTitle and adds one row, so the report shows exactly one title,
    ''' taken from the last routine called.
    ''' </summary>
    Sub NotDeliveredTitle()
        Try
            Me.DsReports.dtTitle.Clear()

            Dim colTitle As DataColumn = Me.DsReports.Tables("dtTitle").Columns(0)

            Dim row As DataRow
            row = Me.DsReports.Tables("dtTitle").NewRow
            row("Title") = "PENDING SHIPMENT / SHIPMENT NOT DELIVERED."
            Me.DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception

        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Writes the same text as Title; they differ only in which report calls them.
    ''' </summary>
    Sub ClientTitle()
        Try
            Me.DsReports.dtTitle.Clear()

            Dim colTitle As DataColumn = Me.DsReports.Tables("dtTitle").Columns(0)

            Dim row As DataRow
            row = Me.DsReports.Tables("dtTitle").NewRow
            row("Title") = "BL Entries"
            Me.DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception

        Finally
        End Try
    End Sub
    Sub Title()
        Try
            Me.DsReports.dtTitle.Clear()

            Dim colTitle As DataColumn = Me.DsReports.Tables("dtTitle").Columns(0)

            Dim row As DataRow
            row = Me.DsReports.Tables("dtTitle").NewRow
            row("Title") = "BL Entries"
            Me.DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception

        Finally
        End Try
    End Sub
    ''' <summary>
    ''' This is the title used by reportPending.
    ''' </summary>
    Sub TitlePending()
        Try
            Me.DsReports.dtTitle.Clear()

            Dim colTitle As DataColumn = Me.DsReports.Tables("dtTitle").Columns(0)

            Dim row As DataRow
            row = Me.DsReports.Tables("dtTitle").NewRow
            row("Title") = "NEW BL ENTRIES PENDING (NOT YET GONE FOR DOCUMENTATION)"
            Me.DsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Each branch sets both pickers and then clicks Refresh, which runs report(). The text must
    ''' match a combo item exactly; any other text does nothing, and any exception is swallowed.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim datefrom, dateto As Date
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim startdate As Integer = 1
                ' DaysInMonth gives the last day of the current month, for example 30 for month 4,
                ' or 28 or 29 for month 2 depending on the year.
                Dim mon As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                datefrom = New Date(Now.Year, Now.Month, startdate)
                dateto = New Date(Now.Year, Now.Month, mon)
                dtpfrom.Value = datefrom
                dtpto.Value = dateto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                Dim startdate As Integer = 1
                Dim mon As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                datefrom = New Date(Now.Year, Now.Month, startdate)
                dateto = Date.Today
                dtpfrom.Value = datefrom
                dtpto.Value = dateto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then

                Dim oneDay As New TimeSpan(1)

                datefrom = Now.Date.Subtract(oneDay)
                dtpfrom.Value = datefrom
                dtpto.Value = datefrom

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                ' In month 1, month - 1 is 0, so it wraps to 12 of the previous year, and
                ' DaysInMonth(year, 12) gives 31.
                Dim startdate As Integer = 1
                Dim month As Integer = Now.Month - 1
                Dim year As Integer
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If

                datefrom = New Date(year, month, startdate)
                Dim mon As Integer = DateTime.DaysInMonth(year, month)
                dateto = New Date(year, month, mon)
                dtpfrom.Value = datefrom
                dtpto.Value = dateto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then

                datefrom = New Date(Now.Year, 1, 1)
                dateto = New Date(Now.Year, 12, 31)
                dtpfrom.Value = datefrom
                dtpto.Value = dateto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then

                datefrom = New Date(Now.Year - 1, 1, 1)
                dateto = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = datefrom
                dtpto.Value = dateto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then

                datefrom = New Date(Now.Year, 1, 1)
                dateto = Date.Today
                dtpfrom.Value = datefrom
                dtpto.Value = dateto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then

                ' Runs from 1 January of last year to today's day and month a year back. AddYears
                ' turns 29 February into 28 February when last year has no such day.
                datefrom = New Date(Now.Year - 1, 1, 1)
                dateto = Date.Today.AddYears(-1)
                dtpfrom.Value = datefrom
                dtpto.Value = dateto
                btnRefresh.PerformClick()

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the range ordered by pulling the end date forward when the start date is moved past
    ''' it.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Keeps the range ordered by pulling the start date back when the end date is moved before it.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' If SelectedItem is not a client (for example, nothing is selected), the cast fails and the
    ''' exception is swallowed. In that case clientID and the report stay as they were.
    ''' </summary>
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            Dim myclient As client = DirectCast(cboClient.SelectedItem, client)
            clientID = myclient.clientid
            Me.reportClient()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checking the box changes nothing. Unchecking stores Nothing in an Integer, which gives 0. No
    ''' report is rerun here, so the new value is used on the next fill.
    ''' </summary>
    Private Sub chkbxAll_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkbxAll.CheckedChanged
        If chkbxAll.Checked = True Then
        Else : clientID = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Loads pending entries without their date parameters, after moving the start picker to the
    ''' fixed early date.
    ''' </summary>
    Private Sub btnPendingNewBLs_Click(sender As Object, e As EventArgs) Handles btnPendingNewBLs.Click

        reportPending()

    End Sub

    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged

    End Sub
End Class
