' Builds a management net-summary report. The report button loads company details, a title row and
' the chosen date range into DataSet tables. It then fills three tables from stored procedures
' (periodic, yearly and quarterly) over that range, and refreshes ReportViewer3. A preset combo
' box writes ranges into the two date pickers, which each fillDT method reads at call time. A
' radio button sets qry, which the fills that take a pQuery parameter pass on. All queries share
' one connection wrapper and one data adapter, whose SelectCommand each method replaces before
' filling.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports Spire

Public Class UIGCNetSummary
    ''' <summary>
    ''' Connection wrapper used by every query method here: each one uses _cn only after connect
    ''' returns True, and closes the connection in its Finally block.
    ''' </summary>
    Dim mycon As New LansaVex.conn()
    ''' <summary>
    ''' Each fillDT method overwrites these from the pickers with the time stripped, so they hold
    ''' the range of whichever fill ran last.
    ''' </summary>
    Dim datefrom, dateto As Date
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Passed as pQuery by the procedures that take it; rbDateCleared_CheckedChanged switches it
    ''' between "DateCleared" and "ETA".
    ''' </summary>
    Dim qry As String = "DateCleared"
    ''' <summary>
    ''' Title and ClientDates only read controls, and the three GCNet fills are synchronous.
    ''' RefreshReport therefore runs after every table has been filled or has failed with a message
    ''' box.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Call companydetails()
        Call Title()
        Call ClientDates()
        Call fillDT30()
        Call fillDTYear()
        Call fillDTQuarter()
        ReportViewer3.RefreshReport()
    End Sub
    ''' <summary>
    ''' Fills dtGCNet from the periodic procedure over the picker range. If a picker shows 14:30,
    ''' .Date sends that day at 00:00.
    ''' </summary>
    Sub fillDT30()
        Dim sqlcomm As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        ' The clear runs before the Try, so a failed or skipped fill leaves the table empty rather
        ' than holding rows from an earlier range.
        dsManagement.dtGCNet.Clear()
        Try


            With sqlcomm
                ' When connect returns False nothing is assigned, Connection stays Nothing, and
                ' the Finally skips Close.
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "mgtSelectGCNetPeriodicReport"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)


                    ' The adapter is shared by all fills; pointing its SelectCommand here replaces
                    ' the command the previous fill left on it.
                    Me.MySqlDataAdapter1.SelectCommand = sqlcomm
                    MySqlDataAdapter1.Fill(Me.dsManagement.dtGCNet)
                End If

            End With

        Catch ex As Exception
            ' The table stays cleared after an error, so the report shows no rows for this
            ' section.
            MessageBox.Show(ex.Message)
        Finally
            ' Close runs before Dispose, and only when a connection was attached.
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as fillDT30, but for dtClearedByDept. It also passes the current qry value as
    ''' pQuery.
    ''' </summary>
    Sub fillDTDept()
        Dim sqlcomm As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        dsManagement.dtClearedByDept.Clear()
        Try


            With sqlcomm
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByDeptName"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)

                    Me.MySqlDataAdapter1.SelectCommand = sqlcomm
                End If
                MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByDept)

            End With

        Catch ex As Exception

        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtGCNet1 from the yearly procedure. It passes the picker range unchanged; no year
    ''' boundaries are computed here.
    ''' </summary>
    Sub fillDTYear()
        Dim sqlcomm As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        dsManagement.dtGCNet1.Clear()
        Try


            With sqlcomm
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "mgtSelectGCNetYearlyReport"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)


                    Me.MySqlDataAdapter1.SelectCommand = sqlcomm
                    MySqlDataAdapter1.Fill(Me.dsManagement.dtGCNet1)
                End If

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtClearedByClient5 with the picker range plus qry as pQuery.
    ''' </summary>
    Sub fillDT5()
        Dim sqlcomm As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        dsManagement.dtClearedByClient5.Clear()
        Try


            With sqlcomm
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients5"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                    Me.MySqlDataAdapter1.SelectCommand = sqlcomm
                End If
                MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClient5)

            End With

        Catch ex As Exception

        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtClearedByClientTotal with the picker range plus qry as pQuery.
    ''' </summary>
    Sub fillDTClientTotal()
        Dim sqlcomm As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        dsManagement.dtClearedByClientTotal.Clear()
        Try


            With sqlcomm
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClientsTotal"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                    Me.MySqlDataAdapter1.SelectCommand = sqlcomm
                End If
                MySqlDataAdapter1.Fill(Me.dsManagement.dtClearedByClientTotal)

            End With

        Catch ex As Exception

        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtVesselClient with the picker range plus qry as pQuery.
    ''' </summary>
    Sub fillDTClientVessel()
        Dim sqlcomm As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        dsManagement.dtVesselClient.Clear()
        Try


            With sqlcomm
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectVesselByClients"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                    Me.MySqlDataAdapter1.SelectCommand = sqlcomm
                End If
                MySqlDataAdapter1.Fill(Me.dsManagement.dtVesselClient)

            End With

        Catch ex As Exception

        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Turns the preset text into a from/to range in the two pickers. A text that matches none of
    ''' the branches leaves the pickers as they were. End dates are whole days, since the fills keep
    ''' only the date part.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try


            Dim Date1, Date2 As Date

            Dim Year, Month, days, DaysInMonth As Integer

            'today
            If Me.cboClientDate.Text = "Today" Then
                Me.dtpCFromDate.Value = Now.Date
                Me.dtpCToDate.Value = Now.Date
                ' This month
            ElseIf Me.cboClientDate.Text = "This month" Then
                days = 1
                ' In a leap-year February DaysInMonth is 29, so the range runs from the 1st to the
                ' 29th.
                DaysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                Date1 = New Date(Now.Year, Now.Month, 1)
                Date2 = New Date(Now.Year, Now.Month, DaysInMonth)
                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
                'this month to date
            ElseIf Me.cboClientDate.Text = "This month to date" Then
                days = 1
                DaysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                Date1 = New Date(Now.Year, Now.Month, 1)
                ' The range ends today rather than at the month's last day.
                Date2 = Date.Today

                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
            ElseIf Me.cboClientDate.Text = "Yesterday" Then
                Dim ts As New TimeSpan(1)
                Dim todayDate As Date = Now.Date
                Date1 = todayDate.Subtract(ts)
                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date1
                'last month
            ElseIf Me.cboClientDate.Text = "Last month" Then
                days = 1
                ' In January Month becomes 0, so it wraps to 12 and Year drops by one, giving
                ' December 1 to 31 of the previous year.
                Month = Now.Month - 1

                If Month = 0 Then
                    Month = 12
                    Year = Now.Year - 1
                Else
                    Year = Now.Year
                End If

                Date1 = New Date(Year, Month, 1)
                DaysInMonth = Date.DaysInMonth(Year, Month)
                Date2 = New Date(Year, Month, DaysInMonth)
                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
                'next month
            ElseIf Me.cboClientDate.Text = "Next month" Then
                days = 1
                ' In December Month becomes 13, which wraps to 1 with Year plus one, giving
                ' January of the next year.
                Month = Now.Month + 1
                If Month > 12 Then
                    Month = Month - 12
                    Year = (Now.Year + 1)

                Else
                    Year = Now.Year

                End If


                Date1 = New Date(Year, Month, 1)
                DaysInMonth = Date.DaysInMonth(Year, Month)
                Date2 = New Date(Year, Month, DaysInMonth)
                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
                'next two months
            ElseIf Me.cboClientDate.Text = "Next two months" Then
                days = 1
                ' Month points two months ahead. November gives 13, wrapping to 1 of next year;
                ' December gives 14, wrapping to 2.
                Month = Now.Month + 2
                If Month > 12 Then
                    Month = Month - 12
                    Year = (Now.Year + 1)

                Else
                    Year = Now.Year

                End If


                ' The start is the first of next month, so the range covers next month and the one
                ' after. In November, for example, it runs from December 1 to January 31.
                Date1 = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                DaysInMonth = Date.DaysInMonth(Year, Month)
                Date2 = New Date(Year, Month, DaysInMonth)
                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
                'This year
            ElseIf Me.cboClientDate.Text = "This year" Then
                Date1 = New Date(Now.Year, 1, 1)
                Date2 = New Date(Now.Year, 12, 31)

                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
                'last year
            ElseIf Me.cboClientDate.Text = "Last year" Then
                Date1 = New Date(Now.Year - 1, 1, 1)
                Date2 = New Date(Now.Year - 1, 12, 31)

                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
                'This year to date
            ElseIf Me.cboClientDate.Text = "This year to date" Then
                Date1 = New Date(Now.Year, 1, 1)
                Date2 = Date.Today

                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
            ElseIf Me.cboClientDate.Text = "Last year to date" Then
                Date1 = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) on February 29 yields February 28, so the range still ends on a
                ' valid day.
                Date2 = Date.Today.AddYears(-1)

                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
            ElseIf Me.cboClientDate.Text = "First Quarter" Then
                ' All four quarter presets use the current year only.
                Date1 = New Date(Now.Year, 1, 1)
                Date2 = New Date(Now.Year, 3, 31)

                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
            ElseIf Me.cboClientDate.Text = "Second Quarter" Then
                Date1 = New Date(Now.Year, 4, 1)
                Date2 = New Date(Now.Year, 6, 30)

                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
            ElseIf Me.cboClientDate.Text = "Third Quarter" Then
                Date1 = New Date(Now.Year, 7, 1)
                Date2 = New Date(Now.Year, 9, 30)

                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
            ElseIf Me.cboClientDate.Text = "Fourth Quarter" Then
                Date1 = New Date(Now.Year, 10, 1)
                Date2 = New Date(Now.Year, 12, 31)

                Me.dtpCFromDate.Value = Date1
                Me.dtpCToDate.Value = Date2
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads every row of the companydetails table into dtCompanyDetails with a plain SQL text
    ''' command and no parameters.
    ''' </summary>
    Private Sub companydetails()
        Dim sqlcomm As New MySqlCommand

        Try


            With sqlcomm
                ' The clear sits inside the Try here, unlike the fillDT methods, but it still runs
                ' before connecting.
                Me.dsFreight.dtCompanyDetails.Clear()
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                    Me.MySqlDataAdapter1.SelectCommand = sqlcomm

                    MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
                End If

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes the picker dates, without time, as the single row of dtDates. Clearing first keeps
    ''' the report from seeing ranges from earlier runs.
    ''' </summary>
    Sub ClientDates()
        dsInvoice.dtDates.Clear()
        Try
            Dim col1 As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim row0 As DataRow = dsInvoice.Tables("dtDates").NewRow

            row0("datefrom") = Me.dtpCFromDate.Value.Date
            row0("dateto") = Me.dtpCToDate.Value.Date
            dsInvoice.dtDates.Rows.Add(row0)

        Catch ex As Exception

        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Puts one row into dtTitle whose text depends on the radio buttons.
    ''' </summary>
    Sub Title()

        ' The title starts empty, so when neither radio button is checked the row holds an empty
        ' Title.
        Dim reportTitle As String = ""
        DsReports.dtTitle.Clear()
        Try
            Dim col1 As DataColumn = DsReports.Tables("dtTitle").Columns(0)
            Dim row0 As DataRow = DsReports.Tables("dtTitle").NewRow
            If rbDateCleared.Checked Then
                reportTitle = "BY DATE CLEARED"
            End If
            ' This check runs second, so rbDateReceived decides the title if both tests pass.
            If rbDateReceived.Checked Then
                reportTitle = "BY DATE RECEIVED"
            End If

            row0("Title") = reportTitle
            DsReports.dtTitle.Rows.Add(row0)

        Catch ex As Exception

        Finally
        End Try

    End Sub
    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking. Any state other than rbDateCleared
    ''' checked sets qry to "ETA".
    ''' </summary>
    Private Sub rbDateCleared_CheckedChanged(sender As Object, e As EventArgs) Handles rbDateCleared.CheckedChanged
        If rbDateCleared.Checked = True Then
            qry = "DateCleared"
        Else
            qry = "ETA"
        End If

    End Sub

    Private Sub UIContainersByClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' The fill runs to completion before control goes back to btnReport_Click, so the table is
    ''' filled before the report is refreshed.
    ''' </summary>
    Sub fillDTQuarter()
        Dim sqlcomm As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        dsManagement.dtGCNetQtr.Clear()
        Try


            With sqlcomm
                If mycon.connect Then
                    .Connection = mycon._cn
                    ' The quarterly procedure gets the same picker range as the other two GCNet
                    ' fills; quarter boundaries are not computed here.
                    .CommandText = "mgtSelectGCNetQuarterReport"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)

                    Me.MySqlDataAdapter1.SelectCommand = sqlcomm
                    MySqlDataAdapter1.Fill(Me.dsManagement.dtGCNetQtr)
                End If

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' This is an Async Sub. It fills dtClearedByClient, which feeds the
    ''' "dsContainerClient" source of ReportViewer1.
    ''' </summary>
    Async Sub fillDTAllClient()
        ' The picker dates are read before the Await, so later picker changes do not alter this
        ' call's parameters.
        Dim sqlcomm As New MySqlCommand
        datefrom = Me.dtpCFromDate.Value.Date
        dateto = Me.dtpCToDate.Value.Date
        dsManagement.dtClearedByClient.Clear()
        Try


            With sqlcomm
                If mycon.connect Then
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectContainersByClients"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pQuery", qry)
                    Me.MySqlDataAdapter1.SelectCommand = sqlcomm
                End If
                ' Control goes back to the caller here. The rest of the method, including the
                ' Finally that closes the connection, resumes on the UI thread once FillAsync
                ' completes.
                Await MySqlDataAdapter1.FillAsync(Me.dsManagement.dtClearedByClient)

            End With

        Catch ex As Exception

        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub


End Class
