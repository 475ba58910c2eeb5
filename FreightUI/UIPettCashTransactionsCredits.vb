' Shows petty cash book records for a date range in an embedded report. The user picks dates
' directly or through a preset in cboDate, and each preset sets both pickers and then clicks
' btnRefresh. The refresh handler reloads the lookup tables, writes the chosen range into dtDates,
' and fills the book and its sums through MySQL stored procedures before redrawing ReportViewer1.
' Every loader borrows the shared mycon connection and the single MySqlDataAdapter1, swapping in a
' fresh command each time and closing the connection in its Finally block, so the loaders run one
' after another.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIPettCashTransactionsCredits

    ''' <summary>
    ''' Connection wrapper shared by all loaders; each one calls connect, uses _cn, and then closes
    ''' it through the command's Connection property.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' These fields are refreshed by btnRefresh, but the queries read the pickers directly rather
    ''' than these fields.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal fromdate As Date, ByVal todate As Date)

        ' This call is required by the designer.
        InitializeComponent()
        ' The time part is dropped, so a range passed in always starts and ends at midnight before
        ' it reaches the pickers.
        datefrom = fromdate.Date
        dateto = todate.Date
        dtpfrom.Value = datefrom
        dtpto.Value = dateto
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Fills dtPettyCashBook with the rows that the stored procedure returns for the picker range,
    ''' both ends taken as dates only.
    ''' </summary>
    Public Sub fillDT()

        Dim myCom As New MySqlCommand
        Try
            ' The table is emptied first, so a failed or skipped connect leaves it empty rather
            ' than holding stale rows.
            dsOtherExpenses.dtPettyCashBook.Clear()
            ' When connect returns False, nothing is loaded and no message is shown; only
            ' exceptions reach the MsgBox.
            If mycon.connect = True Then
                With myCom

                    .Connection = mycon._cn
                    .CommandText = "selectpettycashBookByDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)

                End With
                ' The shared adapter's SelectCommand is replaced on every call, so whichever
                ' loader ran last owns it.
                MySqlDataAdapter1.SelectCommand = myCom
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtPettyCashBook)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Connection is assigned only inside the connect branch, so the Nothing check covers
            ' the case where connect failed.
            If myCom.Connection IsNot Nothing Then myCom.Connection.Close()
            myCom.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as fillDT, but it fills the totals table dtPettyCashBookSum from the summary
    ''' procedure.
    ''' </summary>
    Public Sub fillDTSum()

        Dim myCom As New MySqlCommand
        Try
            dsOtherExpenses.dtPettyCashBookSum.Clear()
            If mycon.connect = True Then
                With myCom

                    .Connection = mycon._cn
                    .CommandText = "selectpettycashBookByDateSum"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = myCom
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtPettyCashBookSum)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myCom.Connection IsNot Nothing Then myCom.Connection.Close()
            myCom.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Loads customer account detail rows for the single day in dtpfrom; dtpto plays no part here,
    ''' and any exception is swallowed without a message.
    ''' </summary>
    Public Sub customeAccountDetails()

        Dim myCom As New MySqlCommand
        Try
            dsOtherExpenses.dtCustomerAccountDetail.Clear()
            If mycon.connect = True Then
                With myCom

                    .Connection = mycon._cn
                    .CommandText = "selectcustomerdailysummarydetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = myCom
            End If
            MySqlDataAdapter1.Fill(dsOtherExpenses.dtCustomerAccountDetail)

        Catch ex As Exception

        Finally
            If myCom.Connection IsNot Nothing Then myCom.Connection.Close()
            myCom.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Runs a stored procedure that returns four decimal output parameters, then stores the
    ''' cashfloat and mybalanceBF values as one row in dtCashFloat.
    ''' </summary>
    Public Sub cashfloat()
        dsOtherExpenses.dtPettyCashBook.Clear()
        Dim myCom As New MySqlCommand
        Try

            If mycon.connect = True Then
                With myCom

                    .Connection = mycon._cn
                    .CommandText = "selectpettycashfloatFromAccount"
                    .CommandType = CommandType.StoredProcedure
                    ' The same from-date is bound to both pdate and pdate1.
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.Add("cashfloat", MySqlDbType.Decimal)
                    .Parameters("cashfloat").Direction = ParameterDirection.Output
                    .Parameters.Add("mybalanceBF", MySqlDbType.Decimal)
                    .Parameters("mybalanceBF").Direction = ParameterDirection.Output
                    .Parameters.Add("CustomerAccount", MySqlDbType.Decimal)
                    .Parameters("CustomerAccount").Direction = ParameterDirection.Output
                    .Parameters.Add("transportAccount", MySqlDbType.Decimal)
                    .Parameters("transportAccount").Direction = ParameterDirection.Output

                    ' Output parameters only receive their values once the command has executed,
                    ' so the row below must be built after this call.
                    .ExecuteNonQuery()

                    ' Existing rows are cleared so that dtCashFloat holds exactly one row after
                    ' each run.
                    If dsOtherExpenses.dtCashFloat.Rows.Count > 0 Then
                        dsOtherExpenses.dtCashFloat.Rows.Clear()
                    End If
                    Dim drow As DataRow = dsOtherExpenses.Tables("dtCashFloat").NewRow()
                    ' A NULL from the procedure becomes 0.0; for example, a day with no float
                    ' gives cashfloat 0.0 in the report instead of an empty cell.
                    drow("cashfloat") = IIf(.Parameters("cashfloat").Value Is DBNull.Value, 0.0, .Parameters("cashfloat").Value)

                    drow("balanceBF") = IIf(.Parameters("mybalanceBF").Value Is DBNull.Value, 0.0, .Parameters("mybalanceBF").Value)

                    dsOtherExpenses.dtCashFloat.Rows.Add(drow)

                End With

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myCom.Connection IsNot Nothing Then myCom.Connection.Close()
            myCom.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads dtCurrency with every currency name through a plain text query on the shared
    ''' adapter.
    ''' </summary>
    Public Sub currency()

        Dim myCom As New MySqlCommand
        Try
            dsFreight.dtCurrency.Clear()
            If mycon.connect = True Then
                With myCom

                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = Data.CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = myCom
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myCom.Connection IsNot Nothing Then myCom.Connection.Close()
            myCom.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Appends one row with the picker range to dtDates so the report can show it; btnRefresh
    ''' clears dtDates first, so the table holds a single row per refresh.
    ''' </summary>
    Public Sub Dates()

        Try

            Dim single_column As DataColumn = dsOtherExpenses.Tables("dtDates").Columns(0)
            Dim drow As DataRow = dsOtherExpenses.Tables("dtDates").NewRow()

            ' Both values are stored as dates only, matching what the stored procedures receive.
            drow("datefrom") = dtpfrom.Value.Date
            drow("dateto") = dtpto.Value.Date


            dsOtherExpenses.dtDates.Rows.Add(drow)

        Catch ex As Exception

        Finally


        End Try
    End Sub

    ''' <summary>
    ''' Reloads dtCompanyDetails with every column of the companydetails table for the report.
    ''' </summary>
    Private Sub companydetails()

        Dim myCom As New MySqlCommand
        Try
            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
                With myCom

                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = Data.CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = myCom
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myCom.Connection IsNot Nothing Then myCom.Connection.Close()
            myCom.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Turns the chosen preset text into a from/to pair, then triggers the normal refresh path;
    ''' text that matches no preset changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim Month_no, Last_Day_Mnth As Integer
            Dim start_date As Date
            Dim end_date As Date

            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                'This month
                Dim firstDay As Integer = 1

                ' DaysInMonth supplies the real last day, for example 29 for February in a leap
                ' year and 30 for April.
                Last_Day_Mnth = DateTime.DaysInMonth(Now.Year, Now.Month)
                start_date = New Date(Now.Year, Now.Month, 1)
                end_date = New Date(Now.Year, Now.Month, Last_Day_Mnth)
                dtpfrom.Value = start_date
                dtpto.Value = end_date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                'This month
                Dim firstDay As Integer = 1

                Last_Day_Mnth = DateTime.DaysInMonth(Now.Year, Now.Month)
                start_date = New Date(Now.Year, Now.Month, 1)
                end_date = Date.Today
                dtpfrom.Value = start_date
                dtpto.Value = end_date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                'Yesterday
                Dim oneDayTimeSpan As New TimeSpan(1)
                start_date = Now.Date.Subtract(oneDayTimeSpan)
                dtpfrom.Value = start_date
                dtpto.Value = start_date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                'Last month
                Dim firstDay As Integer = 1
                ' In January this gives 0, which the check below wraps to December of the previous
                ' year.
                Month_no = Now.Month - 1
                Dim Year_no As Integer = Now.Year
                If Month_no = 0 Then
                    Month_no = 12
                    Year_no = Year_no - 1
                End If
                start_date = New Date(Year_no, Month_no, 1)
                Last_Day_Mnth = DateTime.DaysInMonth(Year_no, Month_no)
                end_date = New Date(Year_no, Month_no, Last_Day_Mnth)
                dtpfrom.Value = start_date
                dtpto.Value = end_date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                'This year
                start_date = New Date(Now.Year, 1, 1)
                ' The range ends on 31 December even though later days of the year have not
                ' happened yet.
                end_date = New Date(Now.Year, 12, 31)
                dtpfrom.Value = start_date
                dtpto.Value = end_date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                'Last year
                start_date = New Date(Now.Year - 1, 1, 1)
                end_date = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = start_date
                dtpto.Value = end_date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                'This year to date
                start_date = New Date(Now.Year, 1, 1)
                end_date = Date.Today
                dtpfrom.Value = start_date
                dtpto.Value = end_date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                'Last year to date
                start_date = New Date(Now.Year - 1, 1, 1)
                ' AddYears keeps the same month and day one year back; on 29 February it lands on
                ' 28 February.
                end_date = Date.Today.AddYears(-1)
                dtpfrom.Value = start_date
                dtpto.Value = end_date
                btnRefresh.PerformClick()
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns True when checkPettyCashDay gives a positive value for the from-date; the
    ''' daystartamount instance is built only to make that call.
    ''' </summary>
    Private Function checkDate() As Boolean
        Dim mydaystart As New daystartamount(0D, Date.MinValue, Date.MinValue, "", "", "", Nothing, 0, 0D, 0D, Nothing)
        Dim intvalue As Integer = 0
        intvalue = mydaystart.checkPettyCashDay(dtpfrom.Value.Date)

        If intvalue > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The order matters: the lookup tables and dtDates are filled first and the book and sums
    ''' next, and only then is the report refreshed, so it reads fully loaded tables.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            datefrom = dtpfrom.Value.Date
            dateto = dtpto.Value.Date

            ' dtDates must be cleared here because Dates only appends rows.
            dsOtherExpenses.dtPettyCashBook.Clear()
            dsOtherExpenses.dtDates.Clear()
            currency()
            companydetails()
            Dates()
            fillDT()
            fillDTSum()
            ' Any exception in the loaders is swallowed at this level, although most loaders
            ' already show their own MsgBox.
            ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' Closing the to-picker on an earlier date pulls the from-date back to match, so the
            ' range is never inverted; the from-picker does no such check.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UIPettCashTransactionsCredits_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged

    End Sub
End Class
