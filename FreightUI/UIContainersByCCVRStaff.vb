' Fills report datasets for a management report window from MySQL stored procedures, limited to
' the date range in two date pickers. A preset combo writes fixed ranges into those pickers, and a
' pair of radio buttons sets the qry field that several procedures receive. The report button
' fills the company, title, date and staff tables and then refreshes two report viewers. Every
' fill method follows one pattern: copy the pickers into the shared datefrom and dateto fields,
' clear the target table, build a command on mycon._cn, install it as the shared adapter's
' SelectCommand, fill, then close the connection and dispose the command.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIContainersByCCVRStaff
    ''' <summary>
    ''' Connection helper: its connect result gates each query, and its _cn supplies the connection
    ''' that each command uses and each Finally block closes.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Overwritten by every fill method from the pickers' date parts, so they hold the range of the
    ''' most recent fill, not a value kept between reports.
    ''' </summary>
    Dim datefrom, dateto As Date
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Sent as pQuery to the container, vessel, quarter and client procedures. It starts as
    ''' "DateCleared" and is switched by rbDateCleared_CheckedChanged. The three staff procedures do
    ''' not receive it.
    ''' </summary>
    Dim qry As String = "DateCleared"
    ''' <summary>
    ''' ClientDates, Title and the three staff fills run synchronously and finish before the
    ''' viewers refresh.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        companydetails()
        Title()
        ClientDates()
        ' These three procedures get only the date range, so the radio choice shown in the title
        ' does not change their results.
        fillDTOpStaffTUEs()
        fillDTShipLineStaffTUEs()
        fillDTCCVRToClearedAverages()
        ReportViewer3.RefreshReport()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Fills dtClearedByClientTotal30 from mgtrptSelectContainersByClients30 with the picker range
    ''' and qry. Fill runs only when connect succeeds, and an exception is shown in a message box.
    ''' The table is cleared first either way, so a failed connect leaves it empty.
    ''' </summary>
    Public Sub fillDT30()
        Dim cmd As New MySqlCommand
        ' .Date drops the time part, so a picker holding 14:30 on some day is sent as midnight of
        ' that day; the procedures receive whole-day boundaries only.
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByClientTotal30.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients30"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                ' One adapter serves every fill in this class, so its SelectCommand must be
                ' replaced before each Fill or it would run the procedure from the previous call.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsManagement.dtClearedByClientTotal30)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' cmd.Connection stays Nothing when connect returned false, hence the check. When it
            ' is set it is mycon._cn, so the shared connection is closed after every fill.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern as fillDT30, reading mgtrptSelectContainersByDeptName into dtClearedByDept,
    ''' with Fill placed after the If and no message on error.
    ''' </summary>
    Public Sub fillDTDept()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        ' Cleared before the Try, so the table stays empty if the query fails.
        dsManagement.dtClearedByDept.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByDeptName"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByDept)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern, reading mgtrptSelectContainersByMonth into dtClearedByMonth with the range and
    ''' qry.
    ''' </summary>
    Public Sub fillDTMonth()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByMonth.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByMonth"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByMonth)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern, reading mgtrptSelectContainersByClients5 into dtClearedByClient5.
    ''' </summary>
    Public Sub fillDT5()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByClient5.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients5"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByClient5)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern, reading mgtrptSelectContainersByClientsTotal into dtClearedByClientTotal.
    ''' </summary>
    Public Sub fillDTClientTotal()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByClientTotal.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClientsTotal"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsManagement.dtClearedByClientTotal)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern, reading mgtrptSelectVesselByClients into dtVesselClient with the range and
    ''' qry.
    ''' </summary>
    Public Sub fillDTClientVessel()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtVesselClient.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectVesselByClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsManagement.dtVesselClient)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' Maps a preset name, matched exactly and case-sensitively, to a from/to pair in the pickers;
    ''' any other text leaves both pickers as they were. Each range is computed from the clock at
    ''' the moment of selection.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try
            Dim fDate As DateTime
            Dim t4 As DateTime
            Dim t5 As DateTime
            Dim t2, days As Integer
            If cboClientDate.Text = "Today" Then
                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date
            ElseIf cboClientDate.Text = "This month" Then
                t2 = 1
                ' DaysInMonth gives the last day, for example 30 in April or 29 in a leap-year
                ' February, so the range covers the whole month.
                days = DateTime.DaysInMonth(Now.Year, Now.Month)
                t4 = New DateTime(Now.Year, Now.Month, 1)
                t5 = New DateTime(Now.Year, Now.Month, days)
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "This month to date" Then
                t2 = 1
                days = DateTime.DaysInMonth(Now.Year, Now.Month)
                t4 = New DateTime(Now.Year, Now.Month, 1)
                t5 = DateTime.Today
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "Yesterday" Then
                ' New TimeSpan(1) is one tick, so fDate is the last instant of the previous day.
                ' The fill methods read .Value.Date, which truncates it to yesterday's date.
                Dim oneDay As New TimeSpan(1)
                fDate = Now.Date.Subtract(oneDay)
                dtpCFromDate.Value = fDate
                dtpCToDate.Value = fDate
            ElseIf cboClientDate.Text = "Last month" Then
                t2 = 1
                Dim month As Integer = (Now.Month - 1)
                Dim year As Integer
                ' In January, Now.Month - 1 is 0, so the month wraps to 12 and the year drops by
                ' one, giving the 1st to the 31st of the previous December.
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                t4 = New DateTime(year, month, 1)
                days = DateTime.DaysInMonth(year, month)
                t5 = New DateTime(year, month, days)
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "Next month" Then
                t2 = 1
                Dim month As Integer = (Now.Month + 1)
                Dim year As Integer
                ' In December the month is 13, which wraps to January of the next year.
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                t4 = New DateTime(year, month, 1)
                days = DateTime.DaysInMonth(year, month)
                t5 = New DateTime(year, month, days)
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "Next two months" Then
                t2 = 1
                Dim month As Integer = (Now.Month + 2)
                Dim year As Integer
                ' In November the month is 13 and becomes January of next year. In December it is
                ' 14 and becomes February of next year, whose last day DaysInMonth supplies.
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                ' The start is the first of next month; AddMonths rolls December into January of
                ' the next year. For example, in November the range runs from 1 December to 31
                ' January.
                t4 = New DateTime(Now.Year, Now.Month, 1).AddMonths(1)
                days = DateTime.DaysInMonth(year, month)
                t5 = New DateTime(year, month, days)
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "This year" Then
                t4 = New DateTime(Now.Year, 1, 1)
                t5 = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "Last year" Then
                t4 = New DateTime(Now.Year - 1, 1, 1)
                t5 = New DateTime(Now.Year - 1, 12, 31)
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "This year to date" Then
                t4 = New DateTime(Now.Year, 1, 1)
                t5 = DateTime.Today
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "Last year to date" Then
                t4 = New DateTime(Now.Year - 1, 1, 1)
                ' AddYears(-1) on 29 February yields 28 February, so the cutoff date is always
                ' valid in the previous year.
                t5 = DateTime.Today.AddYears(-1)
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "First Quarter" Then
                ' Each quarter uses the current year, whatever quarter today falls in.
                t4 = New DateTime(Now.Year, 1, 1)
                t5 = New DateTime(Now.Year, 3, 31)
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "Second Quarter" Then
                t4 = New DateTime(Now.Year, 4, 1)
                t5 = New DateTime(Now.Year, 6, 30)
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "Third Quarter" Then
                t4 = New DateTime(Now.Year, 7, 1)
                t5 = New DateTime(Now.Year, 9, 30)
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                t4 = New DateTime(Now.Year, 10, 1)
                t5 = New DateTime(Now.Year, 12, 31)
                dtpCFromDate.Value = t4
                dtpCToDate.Value = t5
            End If
        Catch ex As Exception
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Loads every row of companydetails into dsFreight.dtCompanyDetails; this query takes no
    ''' parameters.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Clearing right before Fill keeps rows from an earlier report from staying alongside
            ' the new ones.
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes one row holding the picker range into dsInvoice.dtDates. An exception leaves the
    ''' table empty, because it is cleared before the Try.
    ''' </summary>
    Sub ClientDates()
        dsInvoice.dtDates.Clear()
        Try
            Dim myDCDates As DataColumn
            myDCDates = dsInvoice.Tables("dtDates").Columns(0)
            Dim myDRDates As DataRow = dsInvoice.Tables("dtDates").NewRow
            myDRDates("datefrom") = dtpCFromDate.Value.Date
            myDRDates("dateto") = dtpCToDate.Value.Date
            dsInvoice.dtDates.Rows.Add(myDRDates)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Builds the one-row dtTitle from the radio buttons. rbDateReceived is tested second, so it
    ''' wins if both are checked; with neither checked, the title is an empty string.
    ''' </summary>
    Sub Title()
        Dim stitle As String = ""
        DsReports.dtTitle.Clear()
        Try
            Dim myDCTitle As DataColumn
            myDCTitle = DsReports.Tables("dtTitle").Columns(0)
            Dim myDRTitleLine As DataRow = DsReports.Tables("dtTitle").NewRow
            If rbDateCleared.Checked = True Then
                stitle = "BY DATE CLEARED"
            End If
            If rbDateReceived.Checked = True Then
                stitle = "BY DATE RECEIVED"
            End If
            myDRTitleLine("Title") = stitle
            DsReports.dtTitle.Rows.Add(myDRTitleLine)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Any state other than rbDateCleared being checked sets qry to "ETA", the value sent as
    ''' pQuery. The title for that state reads BY DATE RECEIVED.
    ''' </summary>
    Private Sub rbDateCleared_CheckedChanged(sender As Object, e As EventArgs) Handles rbDateCleared.CheckedChanged
        If rbDateCleared.Checked = True Then
            qry = "DateCleared"
        Else
            qry = "ETA"
        End If
    End Sub

    ''' <summary>
    ''' Fills dtOperationStaffYear for the picker range only. Fill is inside the If and errors
    ''' appear in a message box, so a failed connect leaves the cleared table empty with no message.
    ''' </summary>
    Sub fillDTOpStaffTUEs()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsDashBoard.dtOperationStaffYear.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectOperationStaffTUEsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDatefrom", datefrom)
                    .Parameters.AddWithValue("pDateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsDashBoard.dtOperationStaffYear)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fillDTOpStaffTUEs, reading mgtrptShippinglineReleaseStaffTUEsByPeriod into
    ''' dtShiplineStaff.
    ''' </summary>
    Sub fillDTShipLineStaffTUEs()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsDashBoard.dtShiplineStaff.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptShippinglineReleaseStaffTUEsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDatefrom", datefrom)
                    .Parameters.AddWithValue("pDateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsDashBoard.dtShiplineStaff)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern, reading mgtCCVRToClearedAverage into dtCCVRToCleared with just the two dates.
    ''' </summary>
    Sub fillDTCCVRToClearedAverages()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsDashBoard.dtCCVRToCleared.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtCCVRToClearedAverage"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDatefrom", datefrom)
                    .Parameters.AddWithValue("pDateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsDashBoard.dtCCVRToCleared)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' As an Async Sub, it returns to its caller at the Await, so the caller cannot wait for the
    ''' table or see its exceptions. The Finally block runs only after FillAsync completes, and it
    ''' closes the connection then.
    ''' </summary>
    Async Sub fillDTQuarter()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByQuarter.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByQuarter"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Await MySqlDataAdapter1.FillAsync(dsManagement.dtClearedByQuarter)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Async Sub with the same flow as fillDTQuarter, reading mgtrptSelectContainersByClients into
    ''' dtClearedByClient. Because it shares the adapter and connection, a fill started while this
    ''' one is pending would replace its SelectCommand.
    ''' </summary>
    Async Sub fillDTAllClient()
        Dim cmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByClient.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            Await MySqlDataAdapter1.FillAsync(dsManagement.dtClearedByClient)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
End Class
