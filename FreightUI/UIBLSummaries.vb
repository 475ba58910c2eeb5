' Builds bill-of-lading summary reports in a ReportViewer from MySQL stored procedures. Each
' report action first loads company details and writes a one-row title table. It then clears and
' refills the shared dtBLJobSummary table and refreshes the viewer, so each variant replaces the
' previous data. Date presets and the date pickers set the range and press the refresh button,
' choosing a client runs the client report directly, and the radio and check boxes supply the type
' and pending parameters. The fill methods share one command field, whose parameters they clear
' after each use.
Imports System
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports System.Data.Common
Imports LansaVex.conn

Public Class UIBLSummaries

    Private datefrom As Date
    Private dateto As Date

    ''' <summary>
    ''' Shared by fillDT, fillExpectedDT, fillExpectedClientDT, fillNotDelivered and fillDTClient;
    ''' each adds its own parameters and clears them in Finally, so a new fill method using it must
    ''' clear its parameters the same way.
    ''' </summary>
    Private _cm As MySqlCommand = New MySqlCommand
    ''' <summary>
    ''' Set from the client combo and sent as pClientID by the client-specific fill methods.
    ''' </summary>
    Private clientID As Integer
    ''' <summary>
    ''' Sent as pType by fillDT; only rbETA_CheckedChanged assigns it ("ETA" or "ENTRY"), so it
    ''' stays Nothing until that radio button first changes state.
    ''' </summary>
    Private dType As String

    Private mycon As New LansaVex.conn

    Private Sub UIBLSummaries_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim load As New loadsticombos
        ' cboClient_SelectedIndexChanged casts SelectedItem to LansaVex.client, so the items
        ' loaded here must be of that type.
        load.loadAllclients(cboClient)

    End Sub

    ''' <summary>
    ''' Wired to btnRefresh, so the date presets in cboDate_SelectionChangeCommitted reach report()
    ''' through btnRefresh.PerformClick.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()

    End Sub


    ''' <summary>
    ''' ExpectedTitle reads rbETA, the same radio button that sets dType, so the title and the pType
    ''' sent by fillDT stay in step.
    ''' </summary>
    Private Sub report()

        companydetails()
        ExpectedTitle()
        Dates()
        fillDT()

        ReportViewer1.RefreshReport()

    End Sub
    ''' <summary>
    ''' Calls no Dates step, so dtDates keeps whatever range the last date report wrote.
    ''' </summary>
    Private Sub reportClient()

        companydetails()
        ClientTitle()
        fillDTClient()

        ReportViewer1.RefreshReport()

    End Sub


    Private Sub companydetails()
        ' This local command shadows the _cm field, so disposing it here does not touch the shared
        ' command.
        Dim _cm As MySqlCommand = New MySqlCommand
        Try


            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = _cm
              
            End If

            ' Cleared before Fill so that running the report again replaces the company rows
            ' instead of appending a second copy.
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub

    Sub fillDT()

        Try
            ' Cleared first, so if the procedure call fails the report shows no rows rather than
            ' the previous report's rows.
            dsFreight.dtBLJobSummary.Clear()

            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingSummaries1"
                    .CommandType = CommandType.StoredProcedure

                    ' .Date drops the time of day, so a picker set at 15:30 still sends the start
                    ' of that day.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pType", dType)

                    ' The check box is sent as an integer flag: 1 when checked, 0 otherwise.
                    If chkbxPending.Checked = True Then
                        .Parameters.AddWithValue("pPending", 1)
                    Else
                        .Parameters.AddWithValue("pPending", 0)
                    End If

                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummary)
            End If


        Catch ex As Exception
            ' The only fill method that shows the error; the others swallow exceptions silently.
            MessageBox.Show(ex.Message)
        Finally
            ' AddWithValue appends to the collection, so without this clear the next call on _cm
            ' would also send pdatefrom, pdateto, pType and pPending to a procedure that may not
            ' take them.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' Expected shipments for all clients; the procedure takes no parameters, so the date range and
    ''' pending box have no effect.
    ''' </summary>
    Sub fillExpectedDT()

        Try
            dsFreight.dtBLJobSummary.Clear()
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
    ''' Same as fillExpectedDT but limited to the client stored in clientID.
    ''' </summary>
    Sub fillExpectedClientDT()

        Try
            dsFreight.dtBLJobSummary.Clear()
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
    ''' Takes no parameters, so the listed shipments do not depend on the date range, client or
    ''' pending box.
    ''' </summary>
    Sub fillNotDelivered()
        Try
            dsFreight.dtBLJobSummary.Clear()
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

    Sub fillDTClient()

        Try
            dsFreight.dtBLJobSummary.Clear()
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


    Sub Dates()

        Try

            ' Rewrites dtDates as a single row holding the picker dates.
            dsInvoice.dtDates.Clear()
            Dim column As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim row As DataRow = dsInvoice.Tables("dtDates").NewRow()

            row("datefrom") = dtpfrom.Value.Date
            row("dateto") = dtpto.Value.Date

            dsInvoice.dtDates.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    Sub ExpectedTitle()
        Try

            DsReports.dtTitle.Clear()
            Dim column As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            Dim row As DataRow = DsReports.Tables("dtTitle").NewRow()
            ' The title follows the radio button; with rbETA unchecked the entry-date title is
            ' used, matching dType "ENTRY".
            If rbETA.Checked = True Then
                row("Title") = "EXPECTED / PENDING SHIPMENT"
            Else
                row("Title") = "BILL OF LADING DOCUMENTS ENTERED"

            End If

            DsReports.dtTitle.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    Sub NotDeliveredTitle()
        Try

            DsReports.dtTitle.Clear()
            Dim column As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            Dim row As DataRow = DsReports.Tables("dtTitle").NewRow()

            row("Title") = "PENDING SHIPMENT / SHIPMENT NOT DELIVERED."
            DsReports.dtTitle.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    Sub ClientTitle()
        Try

            DsReports.dtTitle.Clear()
            Dim column As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            Dim row As DataRow = DsReports.Tables("dtTitle").NewRow()

            row("Title") = "CLIENT SHIPMENT"
            DsReports.dtTitle.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try
    End Sub


    Sub Title()
        Try

            DsReports.dtTitle.Clear()
            Dim column As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            Dim row As DataRow = DsReports.Tables("dtTitle").NewRow()

            row("Title") = ""
            DsReports.dtTitle.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted

        Try
            ' Matches exact combo text; any text not listed leaves the pickers unchanged and runs
            ' no report.
            If cboDate.Text = "Today" Then

                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then

                Dim dc As Integer = 1
                ' Last day of the current month, for example 30 in a 30-day month, so the range
                ' ends on the month's final day.
                Dim dm As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim ms As Date = New Date(Now.Year, Now.Month, 1)
                Dim mx As Date = New Date(Now.Year, Now.Month, dm)
                dtpfrom.Value = ms
                dtpto.Value = mx
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                Dim dc As Integer = 1
                Dim dm As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim ms As Date = New Date(Now.Year, Now.Month, 1)
                Dim mx As Date = Date.Today
                dtpfrom.Value = ms
                dtpto.Value = mx
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                Dim dyester As New TimeSpan(1)
                Dim yms As Date = Now.Date.Subtract(dyester)
                dtpfrom.Value = yms
                dtpto.Value = yms
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim dc As Integer = 1
                ' In month 1 this gives 0, so it wraps to 12 and the year drops by one, giving the
                ' whole of the previous year's December.
                Dim mm As Integer = Now.Month - 1
                Dim mmy As Integer
                If mm = 0 Then
                    mm = 12
                    mmy = Now.Year - 1
                Else
                    mmy = Now.Year
                End If
                Dim ms As Date = New Date(mmy, mm, 1)
                Dim dm As Integer = Date.DaysInMonth(mmy, mm)
                Dim mx As Date = New Date(mmy, mm, dm)
                dtpfrom.Value = ms
                dtpto.Value = mx
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This year" Then
                Dim ms As Date = New Date(Now.Year, 1, 1)
                Dim mx As Date = New Date(Now.Year, 12, 31)
                dtpfrom.Value = ms
                dtpto.Value = mx
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim ms As Date = New Date(Now.Year - 1, 1, 1)
                Dim mx As Date = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = ms
                dtpto.Value = mx
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                Dim ms As Date = New Date(Now.Year, 1, 1)
                Dim mx As Date = Date.Today
                dtpfrom.Value = ms
                dtpto.Value = mx
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim ms As Date = New Date(Now.Year - 1, 1, 1)
                ' Same day and month one year back; from the 29th of February AddYears(-1) lands
                ' on the 28th, since the previous year has no 29th.
                Dim mx As Date = Date.Today.AddYears(-1)
                dtpfrom.Value = ms
                dtpto.Value = mx
                btnRefresh.PerformClick()
            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Keeps from no later than to: moving the start past the end pulls the end forward to
            ' match.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' Moving the end before the start pulls the start back to match.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            ' If SelectedItem is Nothing the member access throws, the Catch swallows it, and no
            ' report runs.
            clientID = CType(cboClient.SelectedItem, LansaVex.client).clientid
            reportClient()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnExpected_Click(sender As Object, e As EventArgs) Handles btnExpected.Click
        companydetails()
        ExpectedTitle()
        ' An empty client box selects the all-client procedure; otherwise the clientID stored by
        ' the last selection is used.
        If cboClient.Text = "" Then
            fillExpectedDT()
        Else
            fillExpectedClientDT()
        End If


        ReportViewer1.RefreshReport()
    End Sub

    Private Sub rbETA_CheckedChanged(sender As Object, e As EventArgs) Handles rbETA.CheckedChanged
        If rbETA.Checked = True Then
            dType = "ETA"
        Else
            dType = "ENTRY"
        End If
    End Sub

    Private Sub btnNotDelivered_Click(sender As Object, e As EventArgs) Handles btnNotDelivered.Click
        ' No Dates call and no date parameters, so this report ignores the picker range.
        companydetails()
        NotDeliveredTitle()
        fillNotDelivered()
        ReportViewer1.RefreshReport()
    End Sub
End Class
