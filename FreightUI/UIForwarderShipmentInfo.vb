' Builds two container reports for a forwarder screen: a summary across all clients for a date
' range, and a listing for one chosen client. Each report path first writes the chosen dates into
' dsInvoice.dtDates and reloads company details into dsFreight. It then runs a MySQL stored
' procedure into DsReports.dtTotalContainers before refreshing its own ReportViewer. Both paths
' share the mycon wrapper, MySqlDataAdapter1, the target table and the datefrom/dateto fields, so
' each fill clears rows the other report loaded. Two preset combos set the two pairs of date
' pickers, and CloseUp handlers keep the summary pair in order.
Imports LansaVex

Public Class UIForwarderShipmentInfo
    ''' <summary>
    ''' Every query here runs only when connect returns True and borrows _cn for its command; each
    ''' query closes the connection it used in its Finally block.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Overwritten by fillDT and fillDTAllAgents from whichever picker pair they read, and used
    ''' only as stored procedure parameters.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    ''' <summary>
    ''' Stays 0 until a client is picked in cboClients; the client refresh button ignores clicks
    ''' while it is 0.
    ''' </summary>
    Dim ClientID As Integer = 0

    Private Sub UIForwarderShipmentInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadclients()
    End Sub

    Private Sub loadclients()
        Dim load As New loadsticombos
        ' cboClients_SelectedIndexChanged later casts each selected item to client, so the items
        ' loaded here must be client objects.
        load.loadclients(cboClients)
    End Sub

    ''' <summary>
    ''' Reads the client pickers, drops the time with .Date, and passes both dates plus ClientID to
    ''' selectContainersPerClient. The table is cleared before connecting, so a failed connect or a
    ''' failing query leaves the report with an empty table; errors only reach the user as a message
    ''' box.
    ''' </summary>
    Sub fillDT()
        Dim mycommand As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpCFromDate.Value.Date
        dateto = dtpCToDate.Value.Date
        DsReports.dtTotalContainers.Clear()

        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "selectContainersPerClient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pClientID", ClientID)
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(DsReports.dtTotalContainers)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' When connect returned False the command never received a connection, so only Dispose
            ' runs.
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Turns a preset name into a from/to range on the summary pickers by exact text match. Text
    ''' matching no branch leaves the pickers unchanged, and any exception is swallowed without a
    ''' message.
    ''' </summary>
    Private Sub cboFDates_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboFDates.SelectionChangeCommitted
        Try
            Dim month_startdate, month_date, year_date, getlastdayofmonth As Integer
            Dim firstdayofthemonth As Date
            Dim lastdayofthemonth As Date
            If cboFDates.Text = "Today" Then
                dtpFdatefrom.Value = Now.Date()
                dtpFdateto.Value = Now.Date
            ElseIf cboFDates.Text = "This month" Then
                month_startdate = 1
                getlastdayofmonth = DateTime.DaysInMonth(Now.Year, Now.Month)

                firstdayofthemonth = New Date(Now.Year, Now.Month, 1)
                lastdayofthemonth = New Date(Now.Year, Now.Month, getlastdayofmonth)
                dtpFdatefrom.Value = firstdayofthemonth
                dtpFdateto.Value = lastdayofthemonth


            ElseIf cboFDates.Text = "This month to date" Then
                month_startdate = 1
                getlastdayofmonth = DateTime.DaysInMonth(Now.Year, Now.Month)

                firstdayofthemonth = New Date(Now.Year, Now.Month, 1)
                lastdayofthemonth = Date.Today()
                dtpFdatefrom.Value = firstdayofthemonth
                dtpFdateto.Value = lastdayofthemonth

            ElseIf cboFDates.Text = "Yesterday" Then
                Dim d As Date
                ' TimeSpan(1) is one tick, so d is the last tick of yesterday, for example
                ' 23:59:59.9999999 on the previous day; the fill methods strip that time with
                ' .Date.
                Dim substractday As New TimeSpan(1)

                d = Now.Date.Subtract(substractday)
                dtpFdatefrom.Value = d
                dtpFdateto.Value = d
            ElseIf cboFDates.Text = "Last month" Then ''-- display last month
                Dim lastmonthdate As Date
                ' In January the month becomes 0, which wraps to December of the previous year, so
                ' the range is 1 to 31 December of last year.
                month_date = Now.Month() - 1
                If month_date = 0 Then
                    month_date = 12
                    year_date = Now.Year() - 1
                Else
                    year_date = Now.Year()
                End If
                month_startdate = 1

                lastmonthdate = New Date(year_date, month_date, month_startdate)
                getlastdayofmonth = DateTime.DaysInMonth(year_date, month_date)  ''get last day of previous month
                lastdayofthemonth = New Date(year_date, month_date, getlastdayofmonth)

                dtpFdatefrom.Value = lastmonthdate
                dtpFdateto.Value = lastdayofthemonth

            ElseIf cboFDates.Text = "Next month" Then
                Dim nextmonthdate As Date
                ' In December the month becomes 13, wrapped to January of next year, and
                ' DaysInMonth makes the range 1 to 31 January.
                month_date = Now.Month() + 1
                If month_date > 12 Then
                    month_date = month_date - 12
                    year_date = Now.Year() + 1
                Else
                    year_date = Now.Year()
                End If
                month_startdate = 1

                nextmonthdate = New Date(year_date, month_date, 1)
                getlastdayofmonth = DateTime.DaysInMonth(year_date, month_date)  ''get last day of next month
                lastdayofthemonth = New Date(year_date, month_date, getlastdayofmonth)

                dtpFdatefrom.Value = nextmonthdate
                dtpFdateto.Value = lastdayofthemonth
            ElseIf cboFDates.Text = "Next two months" Then

                Dim nextmonthdate As Date
                ' The end is the last day of the month after next, while the start is built
                ' separately with AddMonths(1). In November the month 13 wraps to January of next
                ' year, giving 1 December to 31 January.
                month_date = Now.Month() + 2
                If month_date > 12 Then
                    month_date = month_date - 12
                    year_date = Now.Year() + 1
                Else
                    year_date = Now.Year()
                End If
                month_startdate = 1

                nextmonthdate = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                getlastdayofmonth = DateTime.DaysInMonth(year_date, month_date)
                lastdayofthemonth = New Date(year_date, month_date, getlastdayofmonth)


                dtpFdatefrom.Value = nextmonthdate
                dtpFdateto.Value = lastdayofthemonth

            ElseIf cboFDates.Text = "This year" Then

                firstdayofthemonth = New Date(Now.Year, 1, 1)
                lastdayofthemonth = New Date(Now.Year, 12, 31)

                dtpFdatefrom.Value = firstdayofthemonth
                dtpFdateto.Value = lastdayofthemonth


            ElseIf cboFDates.Text = "Last year" Then

                firstdayofthemonth = New Date(Now.Year - 1, 1, 1)
                lastdayofthemonth = New Date(Now.Year - 1, 12, 31)

                dtpFdatefrom.Value = firstdayofthemonth
                dtpFdateto.Value = lastdayofthemonth


            ElseIf cboFDates.Text = "This year to date" Then

                firstdayofthemonth = New Date(Now.Year, 1, 1)
                lastdayofthemonth = Date.Today()

                dtpFdatefrom.Value = firstdayofthemonth
                dtpFdateto.Value = lastdayofthemonth

            ElseIf cboFDates.Text = "Last year to date" Then

                firstdayofthemonth = New Date(Now.Year - 1, 1, 1)
                ' AddYears keeps month and day, so the range ends on today's calendar day one year
                ' back; on 29 February it lands on 28 February.
                lastdayofthemonth = Date.Today.AddYears(-1)
                dtpFdatefrom.Value = firstdayofthemonth
                dtpFdateto.Value = lastdayofthemonth


            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Same pattern as fillDT but reads the summary pickers and calls
    ''' selectTotalContainersPerClient with dates only, filling the same dtTotalContainers table
    ''' that the client report uses.
    ''' </summary>
    Sub fillDTAllAgents()
        Dim mycommand As New MySql.Data.MySqlClient.MySqlCommand
        datefrom = dtpFdatefrom.Value.Date
        dateto = dtpFdateto.Value.Date
        DsReports.dtTotalContainers.Clear()

        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTotalContainersPerClient"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(DsReports.dtTotalContainers)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Closing the from-picker past the to-date drags the to-date forward to match; with from set
    ''' to the 20th and to on the 15th, both become the 20th.
    ''' </summary>
    Private Sub dtpFFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFdatefrom.CloseUp
        Try
            Dim d As Date
            d = dtpFdateto.Value
            If d < dtpFdatefrom.Value Then
                dtpFdateto.Value = dtpFdatefrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror rule: closing the to-picker before the from-date pulls the from-date back, so the
    ''' picker just edited always wins.
    ''' </summary>
    Private Sub dtpFTo_CloseUp(sender As Object, e As EventArgs) Handles dtpFdateto.CloseUp
        Try
            Dim d As Date
            d = dtpFdatefrom.Value
            If dtpFdateto.Value < d Then
                dtpFdatefrom.Value = dtpFdateto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Resets dtDates to a single row holding the summary range without time. Any error is ignored,
    ''' so the table can be left empty.
    ''' </summary>
    Sub Dates()
        Me.dsInvoice.dtDates.Clear()
        Try
            Dim sv As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim newrow2 As DataRow = Me.dsInvoice.Tables("dtDates").NewRow()
            newrow2("datefrom") = dtpFdatefrom.Value.Date
            newrow2("dateto") = dtpFdateto.Value.Date
            Me.dsInvoice.dtDates.Rows.Add(newrow2)

        Catch ex As Exception

        Finally


        End Try

    End Sub


    ''' <summary>
    ''' Same single-row reset as Dates but taken from the client pickers; both write the same
    ''' dtDates table, so whichever ran last decides its contents.
    ''' </summary>
    Sub ClientDates()
        Me.dsInvoice.dtDates.Clear()
        Try
            Dim sv As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim newrow2 As DataRow = Me.dsInvoice.Tables("dtDates").NewRow()
            newrow2("datefrom") = dtpCFromDate.Value.Date
            newrow2("dateto") = dtpCToDate.Value.Date
            Me.dsInvoice.dtDates.Rows.Add(newrow2)

        Catch ex As Exception

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Prepares the shared header data for the summary report: dates first, then company details.
    ''' </summary>
    Sub Essentials()
        Call Dates()
        Call companydetails()
    End Sub


    ''' <summary>
    ''' Clears dsFreight.dtCompanyDetails and reloads every row of companydetails through the shared
    ''' adapter, which gets a new SelectCommand here and again in each fill method.
    ''' </summary>
    Private Sub companydetails()
        Dim mycommand As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' All three tables are filled before RefreshReport redraws ReportViewer1.
    ''' </summary>
    Private Sub ListContainerQtySummary()
        Call Essentials()
        Call fillDTAllAgents()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Client path: same steps as the summary path, using ClientDates and fillDT, and refreshing
    ''' ReportViewer2.
    ''' </summary>
    Private Sub ListContainers()
        Call ClientDates()
        Call companydetails()
        Call fillDT()
        Me.ReportViewer2.RefreshReport()
    End Sub



    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ListContainerQtySummary()
    End Sub

    Private Sub cboClients_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClients.SelectedIndexChanged
        ' DirectCast requires the selected item to be a client; the id is kept for the next client
        ' refresh.
        ClientID = DirectCast(cboClients.SelectedItem, client).clientid
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnRefreshClient.Click
        ' With no client chosen, ClientID is still 0 and the click does nothing.
        If ClientID > 0 Then
            ListContainers()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same preset table as cboFDates_SelectionChangeCommitted to the client pickers.
    ''' These pickers have no CloseUp handlers, so nothing here keeps their order when edited by
    ''' hand.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Try
            Dim month_startdate, month_date, year_date, getlastdayofmonth As Integer
            Dim firstdayofthemonth As Date
            Dim lastdayofthemonth As Date
            If cboClientDate.Text = "Today" Then
                dtpCFromDate.Value = Now.Date()
                dtpCToDate.Value = Now.Date
            ElseIf cboClientDate.Text = "This month" Then
                month_startdate = 1
                getlastdayofmonth = DateTime.DaysInMonth(Now.Year, Now.Month)

                firstdayofthemonth = New Date(Now.Year, Now.Month, 1)
                lastdayofthemonth = New Date(Now.Year, Now.Month, getlastdayofmonth)
                dtpCFromDate.Value = firstdayofthemonth
                dtpCToDate.Value = lastdayofthemonth


            ElseIf cboClientDate.Text = "This month to date" Then
                month_startdate = 1
                getlastdayofmonth = DateTime.DaysInMonth(Now.Year, Now.Month)

                firstdayofthemonth = New Date(Now.Year, Now.Month, 1)
                lastdayofthemonth = Date.Today()
                dtpCFromDate.Value = firstdayofthemonth
                dtpCToDate.Value = lastdayofthemonth

            ElseIf cboClientDate.Text = "Yesterday" Then
                Dim d As Date
                ' One tick again: the client pickers get the last tick of yesterday, and fillDT
                ' and ClientDates keep only the date part.
                Dim substractday As New TimeSpan(1)

                d = Now.Date.Subtract(substractday)
                dtpCFromDate.Value = d
                dtpCToDate.Value = d
            ElseIf cboClientDate.Text = "Last month" Then ''-- display last month
                Dim lastmonthdate As Date
                month_date = Now.Month() - 1
                If month_date = 0 Then
                    month_date = 12
                    year_date = Now.Year() - 1
                Else
                    year_date = Now.Year()
                End If
                month_startdate = 1

                lastmonthdate = New Date(year_date, month_date, month_startdate)
                getlastdayofmonth = DateTime.DaysInMonth(year_date, month_date)  ''get last day of previous month
                lastdayofthemonth = New Date(year_date, month_date, getlastdayofmonth)

                dtpCFromDate.Value = lastmonthdate
                dtpCToDate.Value = lastdayofthemonth

            ElseIf cboClientDate.Text = "Next month" Then
                Dim nextmonthdate As Date
                month_date = Now.Month() + 1
                If month_date > 12 Then
                    month_date = month_date - 12
                    year_date = Now.Year() + 1
                Else
                    year_date = Now.Year()
                End If
                month_startdate = 1

                nextmonthdate = New Date(year_date, month_date, 1)
                getlastdayofmonth = DateTime.DaysInMonth(year_date, month_date)  ''get last day of next month
                lastdayofthemonth = New Date(year_date, month_date, getlastdayofmonth)

                dtpCFromDate.Value = nextmonthdate
                dtpCToDate.Value = lastdayofthemonth
            ElseIf cboClientDate.Text = "Next two months" Then

                Dim nextmonthdate As Date
                ' In November this wraps to January of next year; the start is still the first of
                ' next month, so the range runs 1 December to 31 January.
                month_date = Now.Month() + 2
                If month_date > 12 Then
                    month_date = month_date - 12
                    year_date = Now.Year() + 1
                Else
                    year_date = Now.Year()
                End If
                month_startdate = 1

                nextmonthdate = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                getlastdayofmonth = DateTime.DaysInMonth(year_date, month_date)
                lastdayofthemonth = New Date(year_date, month_date, getlastdayofmonth)


                dtpCFromDate.Value = nextmonthdate
                dtpCToDate.Value = lastdayofthemonth

            ElseIf cboClientDate.Text = "This year" Then

                firstdayofthemonth = New Date(Now.Year, 1, 1)
                lastdayofthemonth = New Date(Now.Year, 12, 31)

                dtpCFromDate.Value = firstdayofthemonth
                dtpCToDate.Value = lastdayofthemonth


            ElseIf cboClientDate.Text = "Last year" Then

                firstdayofthemonth = New Date(Now.Year - 1, 1, 1)
                lastdayofthemonth = New Date(Now.Year - 1, 12, 31)

                dtpCFromDate.Value = firstdayofthemonth
                dtpCToDate.Value = lastdayofthemonth


            ElseIf cboClientDate.Text = "This year to date" Then

                firstdayofthemonth = New Date(Now.Year, 1, 1)
                lastdayofthemonth = Date.Today()

                dtpCFromDate.Value = firstdayofthemonth
                dtpCToDate.Value = lastdayofthemonth

            ElseIf cboClientDate.Text = "Last year to date" Then

                firstdayofthemonth = New Date(Now.Year - 1, 1, 1)
                ' Same one-year-back end date as the summary preset, landing on 28 February when
                ' today is 29 February.
                lastdayofthemonth = Date.Today.AddYears(-1)
                dtpCFromDate.Value = firstdayofthemonth
                dtpCToDate.Value = lastdayofthemonth

            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
