''' <summary>
''' A Windows form that builds yearly container reports for all departments by running MySQL stored
''' procedures into typed dataset tables and then refreshing a report viewer. Each button handler
''' runs the same sequence: load company details, write the chosen date range into dtDates, fill the
''' report's data tables, and refresh one viewer. Every fill routine shares the one connection
''' wrapper, the one data adapter, the date fields and the qry selector that the radio button sets.
''' Each routine reads the dates from the pickers again, clears its target table, and closes the
''' connection in Finally. Any exception is caught without action, so the target table is left empty
''' or partly filled.
''' </summary>
Public Class UIYearlyReportsAllDepts

    ''' <summary>
    ''' Shared by every query routine: connect is checked for True before use, and _cn is the
    ''' connection attached to each command.
    ''' </summary>
    Dim mycon As LansaVex.conn = New LansaVex.conn()
    ''' <summary>
    ''' Overwritten from the pickers at the start of each fill routine, with .Date dropping the time
    ''' part, so these fields always hold the range read most recently.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Holds "DateCleared" or "ETA" and is sent to most procedures as pQuery. The initial value
    ''' matches the branch taken while rbDateCleared is checked.
    ''' </summary>
    Dim qry As String = "DateCleared"

    Private Sub btnReport_Click(sender As System.Object, e As System.EventArgs) Handles btnReport.Click

        ' Company details and dtDates are loaded before the data tables, so the report's header
        ' data is in place when the viewer refreshes. Each routine opens and closes the connection
        ' itself.
        companydetails()
        ClientDates()
        fillDT()

        ' fillDT and fillDT5 write to different tables (dtImportYearly and dtClearedByClient1),
        ' which together feed ReportViewer3.
        fillDT5()

        ' Refreshes only after every table is filled, so the viewer renders from the data just
        ' loaded.
        Me.ReportViewer3.RefreshReport()

    End Sub
    ''' <summary>
    ''' Uses the same tables as btnReport but with import/export procedures, so whichever button ran
    ''' last decides what those tables hold.
    ''' </summary>
    Private Sub btnReport1_Click(sender As System.Object, e As System.EventArgs) Handles btnImportExport.Click

        companydetails()
        ClientDates()
        fillDTImpExp()

        fillDT5ImpExp()

        Me.ReportViewer2.RefreshReport()

    End Sub
    ''' <summary>
    ''' Follows the shared pattern: read the dates, clear the target, bind the procedure and
    ''' parameters, fill, then close.
    ''' </summary>
    Sub fillDTQuarter()
        'dtClearedByQuarter
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        ' Fill appends rows, so clearing first keeps rows from an earlier run from piling up with
        ' the new ones.
        Me.dsManagement.dtClearedByQuarter.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByQuarter"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter names are passed as written and must match the procedure's
                    ' declared parameters.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByQuarter)
        Catch ex As Exception
        Finally
            ' Runs whether or not Fill throws. When connect returned False, no connection was
            ' assigned, so the check avoids a null call.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Sub fillDT()
        'dtImportYearly
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.dsManagement.dtImportYearly.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectImportContainersByYearAll"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(Me.dsManagement.dtImportYearly)
            End If
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Sub fillDTImpExp()
        'dtImportYearly
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        ' Writes to the same table as fillDT, but from the import/export procedure.
        Me.dsManagement.dtImportYearly.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectImportExportContainersByYearAll"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(Me.dsManagement.dtImportYearly)
            End If
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sends only the two dates and no pQuery, so the radio button choice has no effect on this
    ''' report.
    ''' </summary>
    Sub fillDTMarketingYear()
        'dtDeptByYearTotal
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.dsManagement.dtDeptByYearTotal.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "mktSelectContainersByYearTotal"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(Me.dsManagement.dtDeptByYearTotal)
            End If
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtClearedByDept from the department procedure and passes the current qry.
    ''' </summary>
    Sub fillDTDept()
        'dtClearedByDept
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByDept.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByDeptName"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByDept)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtClearedByMonth in the same way, using the month procedure.
    ''' </summary>
    Sub fillDTMonth()
        'dtClearedByMonth
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByMonth.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByMonth"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByMonth)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Targets the same table as fillDT5, replacing its rows with the import/export grouping by
    ''' client.
    ''' </summary>
    Sub fillDT5ImpExp()
        'dtClearedByClient1
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByClient1.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectImportExportContainersByYearGrpClientAll"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClient1)
            End If
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Per-client import figures for the same range; used by btnReport alongside fillDT.
    ''' </summary>
    Sub fillDT5()
        'dtClearedByClient1
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByClient1.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectImportContainersByYearGrpClientAll"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClient1)
            End If
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtClearedByClientTotal from the clients-total procedure with the current dates and
    ''' qry.
    ''' </summary>
    Sub fillDTTotal()
        'dtClearedByClientTotal
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.dsManagement.dtClearedByClientTotal.Clear()
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClientsTotal"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClientTotal)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs plain SQL text instead of a procedure. Its table is cleared only after connect
    ''' succeeds, so a failed connect leaves the earlier company rows in place.
    ''' </summary>
    Private Sub companydetails()
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                Me.dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch myerror As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Builds dtDates locally without touching the database, so the reports can show the selected
    ''' range. Clearing first keeps it to a single row.
    ''' </summary>
    Sub ClientDates()
        Me.dsInvoice.dtDates.Clear()
        Try
            Dim column As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim row As DataRow = dsInvoice.Tables("dtDates").NewRow

            ' The columns datefrom and dateto must exist in dtDates. Otherwise the exception is
            ' caught and no row is added.
            row.Item("datefrom") = dtpCFromDate.Value.Date
            row.Item("dateto") = dtpCToDate.Value.Date
            dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so unchecking this button switches qry to
    ''' "ETA". The new value is used on the next report button click, and nothing is refreshed here.
    ''' </summary>
    Private Sub rbDateCleared_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbDateCleared.CheckedChanged
        If rbDateCleared.Checked = True Then
            qry = "DateCleared"
        Else
            qry = "ETA"

        End If
    End Sub

    ''' <summary>
    ''' Nothing is loaded when the form opens, so the tables stay empty until a report button is
    ''' clicked.
    ''' </summary>
    Private Sub UIContainersByClient_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
    End Sub

    ''' <summary>
    ''' Fills dtDeptByYearTotal through fillDTMarketingYear and refreshes ReportViewer1.
    ''' </summary>
    Private Sub btnMarket_Click(sender As System.Object, e As System.EventArgs) Handles btnMarket.Click
        companydetails()
        ClientDates()
        fillDTMarketingYear()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Changing the end date triggers no reload, because the pickers are read only when a fill
    ''' routine runs.
    ''' </summary>
    Private Sub dtpCToDate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpCToDate.ValueChanged

    End Sub

    Private Sub ReportViewer2_Load(sender As System.Object, e As System.EventArgs) Handles ReportViewer2.Load

    End Sub
End Class
