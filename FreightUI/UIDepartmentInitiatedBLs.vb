' Lets the user pick a department and a date range, then runs a set of MySQL stored procedures
' filtered by that range and department and loads each result into its own table of the typed
' DataSets before refreshing ReportViewer1. Loading the form fills the department combo, and
' choosing a department stores its id in DeptID. A preset chosen in cboClientDate sets both date
' pickers. The button checks DeptID, writes the range into dtDates, runs the fill methods one
' after another, and only then redraws the report. The fill methods share mycon, the datefrom and
' dateto fields and the single MySqlDataAdapter1, so they are meant to run one at a time.
Imports LansaVex

Public Class UIDepartmentInitiatedBLs
    ''' <summary>
    ''' Every fill method calls .connect before using _cn and closes that connection again in its
    ''' Finally block, so each query opens and closes it anew.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Each fill method overwrites this field and dateto from the pickers before querying, so both
    ''' hold the range of the most recent query.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    ''' <summary>
    ''' Used only in the Load handler to populate cboDept.
    ''' </summary>
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Zero means no department has been chosen yet. btnAllClients_Click refuses to run while it is
    ''' zero, and cboDept_SelectedIndexChanged replaces it with the selected item's deptid.
    ''' </summary>
    Dim DeptID As Integer = 0
    Private Sub UIDepartmentInitiatedBLs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' cboDept_SelectedIndexChanged reads each selected item as a dept, so an item of any other
        ' type leaves DeptID unchanged.
        lb.loaddepts(cboDept)
    End Sub

    ''' <summary>
    ''' Rebuilds dtDates as a single row holding the chosen range, so the report's date data matches
    ''' the parameters the fill methods send.
    ''' </summary>
    Sub ClientDates()
        ' Clearing first keeps the table at one row, however many times the button is pressed.
        dsInvoice.dtDates.Clear()
        Try
            Dim dccoldates = dsInvoice.Tables("dtDates").Columns(0)
            Dim drowdates As DataRow = dsInvoice.Tables("dtDates").NewRow
            ' Both values go in with their time part stripped, the same midnight values the fill
            ' methods pass as pdatefrom and pdateto.
            drowdates("datefrom") = dtpCFromDate.Value.Date
            drowdates("dateto") = dtpCToDate.Value.Date
            ' If any step in the Try throws, the exception is swallowed and dtDates is left empty,
            ' because it was already cleared.
            dsInvoice.dtDates.Rows.Add(drowdates)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Maps the preset text to a From/To pair and writes it into the two pickers. The text must
    ''' match a branch exactly, and any other text leaves the pickers as they were. Any exception is
    ''' swallowed, so a failed branch may leave only the From picker changed.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try
            Dim dThisMonth As Integer
            Dim daysthismonth As Integer
            Dim dtfirstdaythismonth As Date
            Dim dtlastdaythismonth As Date
            If cboClientDate.Text = "Today" Then
                ' Both ends are today's midnight, so the range covers one day.
                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date
            ElseIf cboClientDate.Text = "This month" Then
                dThisMonth = 1
                ' DaysInMonth handles month length and leap years: for a leap-year February it
                ' returns 29, so the range ends on the 29th.
                daysthismonth = Date.DaysInMonth(Now.Year, Now.Month)
                dtfirstdaythismonth = New Date(Now.Year, Now.Month, 1)
                dtlastdaythismonth = New Date(Now.Year, Now.Month, daysthismonth)
                dtpCFromDate.Value = dtfirstdaythismonth
                dtpCToDate.Value = dtlastdaythismonth
            ElseIf cboClientDate.Text = "This month to date" Then
                dThisMonth = 1
                daysthismonth = Date.DaysInMonth(Now.Year, Now.Month)
                dtfirstdaythismonth = New Date(Now.Year, Now.Month, 1)
                ' The end is today rather than the last day of the month, so the range grows day
                ' by day through the month.
                dtlastdaythismonth = Date.Today
                dtpCFromDate.Value = dtfirstdaythismonth
                dtpCToDate.Value = dtlastdaythismonth
            ElseIf cboClientDate.Text = "Yesterday" Then
                Dim oneday As New TimeSpan(1)
                Dim ytd As Date
                ytd = Now.Date.Subtract(oneday)
                dtpCFromDate.Value = ytd
                dtpCToDate.Value = ytd
            ElseIf cboClientDate.Text = "Last month" Then
                Dim lastmonth As Integer
                Dim lmyear As Integer
                dThisMonth = 1
                ' In January, Now.Month - 1 is 0, so the month wraps to 12 and the year drops by
                ' one, giving December 1 to 31 of the previous year.
                lastmonth = Now.Month - 1
                If lastmonth = 0 Then
                    lastmonth = 12
                    lmyear = Now.Year - 1
                Else
                    lmyear = Now.Year
                End If
                dtfirstdaythismonth = New Date(lmyear, lastmonth, 1)
                daysthismonth = Date.DaysInMonth(lmyear, lastmonth)
                dtlastdaythismonth = New Date(lmyear, lastmonth, daysthismonth)
                dtpCFromDate.Value = dtfirstdaythismonth
                dtpCToDate.Value = dtlastdaythismonth
            ElseIf cboClientDate.Text = "Next month" Then
                Dim nextmonth As Integer
                Dim lmyear As Integer
                dThisMonth = 1
                ' In December, 13 wraps to 1 and the year rises by one, giving January 1 to 31 of
                ' the next year.
                nextmonth = Now.Month + 1
                If nextmonth > 12 Then
                    nextmonth -= 12
                    lmyear = Now.Year + 1
                Else
                    lmyear = Now.Year
                End If
                dtfirstdaythismonth = New Date(lmyear, nextmonth, 1)
                daysthismonth = Date.DaysInMonth(lmyear, nextmonth)
                dtlastdaythismonth = New Date(lmyear, nextmonth, daysthismonth)
                dtpCFromDate.Value = dtfirstdaythismonth
                dtpCToDate.Value = dtlastdaythismonth
            ElseIf cboClientDate.Text = "Next two months" Then
                Dim nextmonth As Integer
                Dim lmyear As Integer
                dThisMonth = 1
                ' The end month is two months ahead. Run in November, 13 becomes January of the
                ' next year, so the range runs from December 1 to January 31. Run in December, 14
                ' becomes February, so it runs from January 1 to the end of February of the next
                ' year.
                nextmonth = Now.Month + 2
                If nextmonth > 12 Then
                    nextmonth -= 12
                    lmyear = Now.Year + 1
                Else
                    lmyear = Now.Year
                End If
                ' The start is always the first of the following month. AddMonths rolls December
                ' into January of the next year by itself, so this line does not depend on lmyear.
                dtfirstdaythismonth = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                ' DaysInMonth uses the wrapped year, so a leap-year February as the end month ends
                ' on the 29th.
                daysthismonth = Date.DaysInMonth(lmyear, nextmonth)
                dtlastdaythismonth = New Date(lmyear, nextmonth, daysthismonth)
                dtpCFromDate.Value = dtfirstdaythismonth
                dtpCToDate.Value = dtlastdaythismonth
            ElseIf cboClientDate.Text = "This year" Then
                Dim dtfirstdaythisyear As Date
                Dim dtlastdaythisyear As Date
                dtfirstdaythisyear = New Date(Now.Year, 1, 1)
                ' Covers the whole calendar year, including dates after today.
                dtlastdaythisyear = New Date(Now.Year, 12, 31)
                dtpCFromDate.Value = dtfirstdaythisyear
                dtpCToDate.Value = dtlastdaythisyear
            ElseIf cboClientDate.Text = "Last year" Then
                Dim dtfirstdaythisyear As Date
                Dim dtlastdaythisyear As Date
                dtfirstdaythisyear = New Date(Now.Year - 1, 1, 1)
                dtlastdaythisyear = New Date(Now.Year - 1, 12, 31)
                dtpCFromDate.Value = dtfirstdaythisyear
                dtpCToDate.Value = dtlastdaythisyear
            ElseIf cboClientDate.Text = "This year to date" Then
                Dim dtfirstdaythisyear As Date
                Dim dtlastdaythisyear As Date
                dtfirstdaythisyear = New Date(Now.Year, 1, 1)
                dtlastdaythisyear = Date.Today
                dtpCFromDate.Value = dtfirstdaythisyear
                dtpCToDate.Value = dtlastdaythisyear
            ElseIf cboClientDate.Text = "Last year to date" Then
                Dim dtfirstdaythisyear As Date
                Dim dtlastdaythisyear As Date
                dtfirstdaythisyear = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) on February 29 gives February 28, so the range ends on the last
                ' valid matching day of the previous year.
                dtlastdaythisyear = Date.Today.AddYears(-1)
                dtpCFromDate.Value = dtfirstdaythisyear
                dtpCToDate.Value = dtlastdaythisyear
            ElseIf cboClientDate.Text = "First Quarter" Then
                Dim dtfirstdaythisyear As Date
                Dim dtlastdaythisyear As Date
                dtfirstdaythisyear = New Date(Now.Year, 1, 1)
                ' The quarter presets are fixed calendar quarters of the current year, whatever
                ' today's date is. Each end day is hard-coded to that month's length.
                dtlastdaythisyear = New Date(Now.Year, 3, 31)
                dtpCFromDate.Value = dtfirstdaythisyear
                dtpCToDate.Value = dtlastdaythisyear
            ElseIf cboClientDate.Text = "Second Quarter" Then
                Dim dtfirstdaythisyear As Date
                Dim dtlastdaythisyear As Date
                dtfirstdaythisyear = New Date(Now.Year, 4, 1)
                dtlastdaythisyear = New Date(Now.Year, 6, 30)
                dtpCFromDate.Value = dtfirstdaythisyear
                dtpCToDate.Value = dtlastdaythisyear
            ElseIf cboClientDate.Text = "Third Quarter" Then
                Dim dtfirstdaythisyear As Date
                Dim dtlastdaythisyear As Date
                dtfirstdaythisyear = New Date(Now.Year, 7, 1)
                dtlastdaythisyear = New Date(Now.Year, 9, 30)
                dtpCFromDate.Value = dtfirstdaythisyear
                dtpCToDate.Value = dtlastdaythisyear
            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                Dim dtfirstdaythisyear As Date
                Dim dtlastdaythisyear As Date
                dtfirstdaythisyear = New Date(Now.Year, 10, 1)
                dtlastdaythisyear = New Date(Now.Year, 12, 31)
                dtpCFromDate.Value = dtfirstdaythisyear
                dtpCToDate.Value = dtlastdaythisyear
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub KryptonPanel2_Paint(sender As Object, e As PaintEventArgs) Handles KryptonPanel2.Paint

    End Sub

    ''' <summary>
    ''' Runs the full report for the chosen department and date range, but only once DeptID is
    ''' nonzero.
    ''' </summary>
    Private Sub btnAllClients_Click(sender As Object, e As EventArgs) Handles btnAllClients.Click
        If DeptID = 0 Then
            MsgBox("Please select Department")
        Else
            ' ClientDates runs first, so dtDates holds the same range the procedures are about to
            ' receive.
            ClientDates()
            ' Each fill method reads the pickers itself, so all of them get the same range. An
            ' error in one only shows a message, and the later fills still run.
            fillDT()
            fillDT5()
            fillDTNewClient()
            fillDTMonthNewClients()
            fillDTNewQuarterClients()
            fillDTMonthTotals()
            fillDTQuarterTotals()
            ' Redrawn only after every table has been refilled, so the report reads the new data
            ' rather than the previous run's.
            ReportViewer1.RefreshReport()
        End If

    End Sub

    ''' <summary>
    ''' Runs SelectBLEntriesByDept into dsTracking.dtBOELevel. The other fill methods follow the
    ''' same steps: clear the target table, read the pickers, connect, call a stored procedure with
    ''' the date range and DeptID, fill through the shared adapter, then close.
    ''' </summary>
    Sub fillDT()
        Dim thiscmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        ' Cleared before the Try, so if connecting or the query fails, the table is left empty
        ' instead of showing stale rows.
        Me.dsTracking.dtBOELevel.Clear()
        Try
            With mycon
                ' When connect returns False, nothing is queried and no message appears. The
                ' command's Connection stays Nothing, so the Finally block skips Close.
                If .connect Then
                    With thiscmd
                        .Connection = mycon._cn
                        .CommandText = "SelectBLEntriesByDept"
                        .CommandType = CommandType.StoredProcedure
                        ' The names must match the stored procedure's parameters. AddWithValue
                        ' takes the MySQL type from the .NET Date, and the range ends are midnight
                        ' values.
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pDeptID", DeptID)
                    End With
                    ' The adapter is shared by every fill method, so its SelectCommand is replaced
                    ' on each call. This works only because the calls run one after another.
                    MySqlDataAdapter1.SelectCommand = thiscmd
                    MySqlDataAdapter1.Fill(Me.dsTracking.dtBOELevel)
                End If
            End With
        Catch ex As Exception
            ' The error is reported and the method returns normally, so the caller continues with
            ' the next fill.
            MsgBox(ex.Message)
        Finally
            ' The command's Connection is mycon._cn, so this closes the shared connection after
            ' every query, whether or not it succeeded.
            If thiscmd.Connection IsNot Nothing Then thiscmd.Connection.Close()
            thiscmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dsTracking.dtBOELevel1 from SelectBLEntriesByDeptPeriodClients, using the same range
    ''' and department parameters as fillDT.
    ''' </summary>
    Sub fillDTNewClients()
        Dim thiscmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.dsTracking.dtBOELevel1.Clear()
        Try
            With mycon
                If .connect Then
                    With thiscmd
                        .Connection = mycon._cn
                        .CommandText = "SelectBLEntriesByDeptPeriodClients"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pDeptID", DeptID)
                    End With
                    MySqlDataAdapter1.SelectCommand = thiscmd
                    MySqlDataAdapter1.Fill(Me.dsTracking.dtBOELevel1)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If thiscmd.Connection IsNot Nothing Then thiscmd.Connection.Close()
            thiscmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills DsManagement.dtClearedByClient from mktSelectContainersByClients. It writes to
    ''' DsManagement, not dsTracking.
    ''' </summary>
    Sub fillDT5()
        Dim thiscmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.DsManagement.dtClearedByClient.Clear()
        Try
            With mycon
                If .connect Then
                    With thiscmd
                        .Connection = mycon._cn
                        .CommandText = "mktSelectContainersByClients"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pDeptID", DeptID)
                    End With
                    MySqlDataAdapter1.SelectCommand = thiscmd
                    MySqlDataAdapter1.Fill(Me.DsManagement.dtClearedByClient)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If thiscmd.Connection IsNot Nothing Then thiscmd.Connection.Close()
            thiscmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills DsManagement.dtClearedByNewClient from mktSelectContainersByAllClients.
    ''' </summary>
    Sub fillDTNewClient()
        Dim thiscmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.DsManagement.dtClearedByNewClient.Clear()
        Try
            With mycon
                If .connect Then
                    With thiscmd
                        .Connection = mycon._cn
                        .CommandText = "mktSelectContainersByAllClients"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pDeptID", DeptID)
                    End With
                    MySqlDataAdapter1.SelectCommand = thiscmd
                    MySqlDataAdapter1.Fill(Me.DsManagement.dtClearedByNewClient)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If thiscmd.Connection IsNot Nothing Then thiscmd.Connection.Close()
            thiscmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills DsManagement.dtDeptExistingBusinessClients from mktSelectContainersByOldClients, with
    ''' the same parameters.
    ''' </summary>
    Sub fillDTOldClient()
        Dim thiscmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.DsManagement.dtDeptExistingBusinessClients.Clear()
        Try
            With mycon
                If .connect Then
                    With thiscmd
                        .Connection = mycon._cn
                        .CommandText = "mktSelectContainersByOldClients"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pDeptID", DeptID)
                    End With
                    MySqlDataAdapter1.SelectCommand = thiscmd
                    MySqlDataAdapter1.Fill(Me.DsManagement.dtDeptExistingBusinessClients)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If thiscmd.Connection IsNot Nothing Then thiscmd.Connection.Close()
            thiscmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills DsManagement.dtDeptByMonthOldClient from mktSelectContainersByMonthOldClients. Any
    ''' grouping by month is left to the procedure, since the same two dates are passed.
    ''' </summary>
    Sub fillDTOldMonthClients()
        Dim thiscmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.DsManagement.dtDeptByMonthOldClient.Clear()
        Try
            With mycon
                If .connect Then
                    With thiscmd
                        .Connection = mycon._cn
                        .CommandText = "mktSelectContainersByMonthOldClients"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pDeptID", DeptID)
                    End With
                    MySqlDataAdapter1.SelectCommand = thiscmd
                    MySqlDataAdapter1.Fill(Me.DsManagement.dtDeptByMonthOldClient)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If thiscmd.Connection IsNot Nothing Then thiscmd.Connection.Close()
            thiscmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills DsManagement.dtDeptByQuarterNewClient from mktSelectContainersByQuarterAllClients. The
    ''' quarter split comes from the procedure, not from this code.
    ''' </summary>
    Sub fillDTNewQuarterClients()
        Dim thiscmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.DsManagement.dtDeptByQuarterNewClient.Clear()
        Try
            With mycon
                If .connect Then
                    With thiscmd
                        .Connection = mycon._cn
                        .CommandText = "mktSelectContainersByQuarterAllClients"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pDeptID", DeptID)
                    End With
                    MySqlDataAdapter1.SelectCommand = thiscmd
                    MySqlDataAdapter1.Fill(Me.DsManagement.dtDeptByQuarterNewClient)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If thiscmd.Connection IsNot Nothing Then thiscmd.Connection.Close()
            thiscmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills DsManagement.dtDeptByQuarterTotal from mktSelectContainersByQuarterTotal. The button
    ''' calls it last among the fills, just before the report refresh.
    ''' </summary>
    Sub fillDTQuarterTotals()
        Dim thiscmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.DsManagement.dtDeptByQuarterTotal.Clear()
        Try
            With mycon
                If .connect Then
                    With thiscmd
                        .Connection = mycon._cn
                        .CommandText = "mktSelectContainersByQuarterTotal"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pDeptID", DeptID)
                    End With
                    MySqlDataAdapter1.SelectCommand = thiscmd
                    MySqlDataAdapter1.Fill(Me.DsManagement.dtDeptByQuarterTotal)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If thiscmd.Connection IsNot Nothing Then thiscmd.Connection.Close()
            thiscmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills DsManagement.dtDeptByMonthTotal1 from mktSelectContainersByMonthTotal. Note the table
    ''' name ends in 1.
    ''' </summary>
    Sub fillDTMonthTotals()
        Dim thiscmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.DsManagement.dtDeptByMonthTotal1.Clear()
        Try
            With mycon
                If .connect Then
                    With thiscmd
                        .Connection = mycon._cn
                        .CommandText = "mktSelectContainersByMonthTotal"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pDeptID", DeptID)
                    End With
                    MySqlDataAdapter1.SelectCommand = thiscmd
                    MySqlDataAdapter1.Fill(Me.DsManagement.dtDeptByMonthTotal1)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If thiscmd.Connection IsNot Nothing Then thiscmd.Connection.Close()
            thiscmd.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Fills DsManagement.dtDeptByQuarterOldClient from mktSelectContainersByQuarterOldClients,
    ''' with the same clear, connect, fill and close steps.
    ''' </summary>
    Sub fillDTOldQuarterClients()
        Dim thiscmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.DsManagement.dtDeptByQuarterOldClient.Clear()
        Try
            With mycon
                If .connect Then
                    With thiscmd
                        .Connection = mycon._cn
                        .CommandText = "mktSelectContainersByQuarterOldClients"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pDeptID", DeptID)
                    End With
                    MySqlDataAdapter1.SelectCommand = thiscmd
                    MySqlDataAdapter1.Fill(Me.DsManagement.dtDeptByQuarterOldClient)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If thiscmd.Connection IsNot Nothing Then thiscmd.Connection.Close()
            thiscmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills DsManagement.dtDeptByMonthNewClient from mktSelectContainersByMonthAllClients.
    ''' </summary>
    Sub fillDTMonthNewClients()
        Dim thiscmd As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        Me.DsManagement.dtDeptByMonthNewClient.Clear()
        Try
            With mycon
                If .connect Then
                    With thiscmd
                        .Connection = mycon._cn
                        .CommandText = "mktSelectContainersByMonthAllClients"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pDeptID", DeptID)
                    End With
                    MySqlDataAdapter1.SelectCommand = thiscmd
                    MySqlDataAdapter1.Fill(Me.DsManagement.dtDeptByMonthNewClient)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If thiscmd.Connection IsNot Nothing Then thiscmd.Connection.Close()
            thiscmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Keeps DeptID in step with the department combo. Any failure is swallowed, and DeptID keeps
    ''' its previous value, which is 0 if no department was ever read.
    ''' </summary>
    Private Sub cboDept_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDept.SelectedIndexChanged
        Try
            Dim mydept As dept
            ' The implicit conversion throws if the item is not a dept. A Nothing item makes the
            ' next line throw instead. Either way the Catch leaves DeptID unchanged.
            mydept = cboDept.SelectedItem
            DeptID = mydept.deptid
        Catch ex As Exception
        End Try
    End Sub
End Class
