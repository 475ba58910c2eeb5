' Builds yearly and marketing reports by filling typed dataset tables from MySQL stored procedures
' and then refreshing a report viewer. Each fill method reads the date range from the two date
' pickers into the datefrom and dateto fields and clears its target table. It then points the
' shared MySqlDataAdapter1 at a new stored-procedure command and fills the table. Each button
' handler loads the company details, the date-range row and its data tables in order, and only
' then refreshes its viewer. The qry field, set by the radio button, is sent as pQuery to the
' procedures that take it.
Imports MySql.Data.MySqlClient

Public Class UIYearlyReports
    ''' <summary>
    ''' Connection wrapper used by every fill. Each method calls connect() and wires its command to
    ''' _cn only when that returns True, then closes the connection in its Finally block.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Private datefrom As Date
    Private dateto As Date
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Sent as pQuery to the stored procedures. It starts as "DateCleared" and is changed only by
    ''' the radio button handler below.
    ''' </summary>
    Dim qry As String = "DateCleared"
    ''' <summary>
    ''' Fills every table this report reads before ReportViewer3 redraws: company details, the
    ''' single date-range row, yearly import totals (fillDT) and per-client import totals (fillDT5).
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        companydetails()
        ClientDates()
        fillDT()
        fillDT5()
        ReportViewer3.RefreshReport()
    End Sub
    Sub fillDTQuarter()
        Dim datacmd As New MySqlCommand
        ' .Date drops the time of day, so a picker showing 14:30 on a day passes midnight of that
        ' day. The range is re-read from the pickers on every call rather than reused from the
        ' fields.
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByQuarter.Clear()
        Try
            With datacmd
                If mycon.connect() Then
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByQuarter"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                    ' The adapter is shared by every fill, and each call replaces its
                    ' SelectCommand, so fills must run one after another, as the button handlers
                    ' do.
                    MySqlDataAdapter1.SelectCommand = datacmd
                End If
                MySqlDataAdapter1.Fill(dsManagement.dtClearedByQuarter)
            End With
        Catch ex As Exception
        Finally
            ' The command's Connection is set only when connect() succeeded, so the check skips
            ' Close when no connection was attached. Each later fill depends on its own connect()
            ' call.
            If datacmd.Connection IsNot Nothing Then datacmd.Connection.Close()
            datacmd.Dispose()
        End Try
    End Sub
    Sub fillDT()
        Dim datacmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtImportYearly.Clear()
        Try
            With datacmd
                If mycon.connect() Then
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectImportContainersByYear"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                    MySqlDataAdapter1.SelectCommand = datacmd
                    ' If Fill throws, the exception is reported and the table stays empty from the
                    ' Clear above.
                    MySqlDataAdapter1.Fill(dsManagement.dtImportYearly)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If datacmd.Connection IsNot Nothing Then datacmd.Connection.Close()
            datacmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other fills, this one passes no pQuery, so the radio button choice does not
    ''' affect the marketing year totals.
    ''' </summary>
    Sub fillDTMarketingYear()
        Dim datacmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtDeptByYearTotal.Clear()
        Try
            With datacmd
                If mycon.connect() Then
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByYearTotal"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    MySqlDataAdapter1.SelectCommand = datacmd
                    MySqlDataAdapter1.Fill(dsManagement.dtDeptByYearTotal)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If datacmd.Connection IsNot Nothing Then datacmd.Connection.Close()
            datacmd.Dispose()
        End Try
    End Sub
    Sub fillDTDept()
        Dim datacmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByDept.Clear()
        Try
            With datacmd
                If mycon.connect() Then
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByDeptName"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                    MySqlDataAdapter1.SelectCommand = datacmd
                End If
                MySqlDataAdapter1.Fill(dsManagement.dtClearedByDept)
            End With
        Catch ex As Exception
        Finally
            If datacmd.Connection IsNot Nothing Then datacmd.Connection.Close()
            datacmd.Dispose()
        End Try
    End Sub
    Sub fillDTMonth()
        Dim datacmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByMonth.Clear()
        Try
            With datacmd
                If mycon.connect() Then
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByMonth"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                    MySqlDataAdapter1.SelectCommand = datacmd
                End If
                MySqlDataAdapter1.Fill(dsManagement.dtClearedByMonth)
            End With
        Catch ex As Exception
        Finally
            If datacmd.Connection IsNot Nothing Then datacmd.Connection.Close()
            datacmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Per-client yearly import totals, used by both the yearly and the marketing report.
    ''' </summary>
    Sub fillDT5()
        Dim datacmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        ' Cleared before connecting, so if connect() returns False nothing is filled and the
        ' report shows an empty table rather than rows from an earlier range.
        dsManagement.dtClearedByClient1.Clear()
        Try
            With datacmd
                If mycon.connect() Then
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectImportContainersByYearGrpClient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                    MySqlDataAdapter1.SelectCommand = datacmd
                    MySqlDataAdapter1.Fill(dsManagement.dtClearedByClient1)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If datacmd.Connection IsNot Nothing Then datacmd.Connection.Close()
            datacmd.Dispose()
        End Try
    End Sub
    Sub fillDTTotal()
        Dim datacmd As New MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        dsManagement.dtClearedByClientTotal.Clear()
        Try
            With datacmd
                If mycon.connect() Then
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClientsTotal"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                    MySqlDataAdapter1.SelectCommand = datacmd
                End If
                MySqlDataAdapter1.Fill(dsManagement.dtClearedByClientTotal)
            End With
        Catch ex As Exception
        Finally
            If datacmd.Connection IsNot Nothing Then datacmd.Connection.Close()
            datacmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Uses a plain SQL text command rather than a stored procedure. The table is cleared only
    ''' after connect() succeeds, so a failed connection leaves the previous company rows in place.
    ''' </summary>
    Private Sub companydetails()
        Dim datacmd As New MySqlCommand
        Try
            With datacmd
                If mycon.connect() Then
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                    MySqlDataAdapter1.SelectCommand = datacmd
                    dsFreight.dtCompanyDetails.Clear()
                    MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If datacmd.Connection IsNot Nothing Then datacmd.Connection.Close()
            datacmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Stores the chosen range as one row in dtDates so the report can show the same dates the
    ''' fills were queried with.
    ''' </summary>
    Sub ClientDates()
        ' Clearing first keeps dtDates at exactly one row, however many times a report is run.
        dsInvoice.dtDates.Clear()
        Try
            Dim column As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim frow As DataRow = dsInvoice.Tables("dtDates").NewRow()
            ' Uses the same .Date values the fill methods send, so the displayed range matches the
            ' queried range.
            frow("datefrom") = dtpCFromDate.Value.Date
            frow("dateto") = dtpCToDate.Value.Date
            dsInvoice.dtDates.Rows.Add(frow)
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Fires both when rbDateCleared is checked and when it is unchecked, so unchecking it selects
    ''' "ETA". The new value takes effect only when a report is next run.
    ''' </summary>
    Private Sub rbDateCleared_CheckedChanged(sender As Object, e As EventArgs) Handles rbDateCleared.CheckedChanged
        If rbDateCleared.Checked = True Then
            qry = "DateCleared"
        Else
            qry = "ETA"
        End If
    End Sub

    Private Sub UIContainersByClient_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub btnMarket_Click(sender As Object, e As EventArgs) Handles btnMarket.Click
        companydetails()
        ' The marketing report reads the same company, date-range and per-client tables as the
        ' yearly report, so all are reloaded before it refreshes.
        ClientDates()
        fillDT5()
        ' Filled last, after the per-client table, so both marketing tables hold the current range
        ' before ReportViewer1 redraws.
        fillDTMarketingYear()
        ReportViewer1.RefreshReport()
    End Sub
End Class
