' Builds a petty cash book report for a chosen date range and petty cash account, with a currency
' choice that filters the account list. The date preset combo or the two date pickers set the
' range, and the refresh button then clears and refills the report's data tables in a fixed order
' before redrawing the report viewer. Each database loader calls mycon.connect and goes on only
' when it returns True, runs a command through the one shared MySqlDataAdapter1 or executes it
' directly, and closes the connection in Finally. Choosing a currency reloads the account list,
' and choosing an account sets pAccId, which the cash float query reads.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIPettyCashBook
    Private mycon As New conn
    Private datefrom, dateto As Date
    ''' <summary>
    ''' Both are filled from the selected account item; pAccId takes AccItemID when it is positive,
    ''' otherwise AccID.
    ''' </summary>
    Private AccItemID, AccID As Integer
    ''' <summary>
    ''' Starts at 1 so the account list can be loaded on form load before any currency has been
    ''' chosen.
    ''' </summary>
    Private CurrencyId As Integer = 1
    Private pAccId As Integer
    Private cb As New loadsticombos
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Keeps only the date part of fromdate; btnRefresh_Click overwrites datefrom on every refresh
    ''' anyway.
    ''' </summary>
    Sub New(ByVal fromdate As DateTime, todate As DateTime)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        datefrom = fromdate.Date
    End Sub
    ''' <summary>
    ''' Fills dtPettyCashBook from a stored procedure whose only parameter is the from-picker's
    ''' date, so the book rows depend on dtpfrom alone.
    ''' </summary>
    Public Sub fillDT()
        Dim myCom As New MySqlCommand

        Try
            Me.dsOtherExpenses.dtPettyCashBook.Clear()
            If mycon.connect = True Then
                With myCom
                    .Connection = mycon._cn
                    .CommandText = "selectpettycashBook"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)

                End With
                ' The shared adapter's SelectCommand is replaced on every call, so each fill runs
                ' only the command built just above it.
                MySqlDataAdapter1.SelectCommand = myCom

                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtPettyCashBook)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and failure alike, so no connection is left open after the fill.
            If myCom.Connection IsNot Nothing Then myCom.Connection.Close()
            myCom.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Fills dtCustomerAccountDetail for the from-date; unlike the other loaders it shows no
    ''' message when an error occurs.
    ''' </summary>
    Public Sub customeAccountDetails()
        Dim myCom As New MySqlCommand

        Try
            Me.dsOtherExpenses.dtCustomerAccountDetail.Clear()
            If mycon.connect = True Then
                With myCom
                    .Connection = mycon._cn
                    .CommandText = "selectcustomerdailysummarydetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = myCom

            End If
            MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtCustomerAccountDetail)

        Catch ex As Exception
        Finally
            If myCom.Connection IsNot Nothing Then myCom.Connection.Close()
            myCom.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Reads the cash float and balance brought forward for the from-date and pAccId through output
    ''' parameters, then stores them as a single row in dtCashFloat.
    ''' </summary>
    Public Sub cashfloat()
        ' Empties the book table as well, which is why btnRefresh_Click calls fillDT only after
        ' this method.
        Me.dsOtherExpenses.dtPettyCashBook.Clear()
        Dim myCom As New MySqlCommand
        Try

            If mycon.connect = True Then
                With myCom
                    .Connection = mycon._cn
                    .CommandText = "selectpettycashfloatFromAccount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pAccItemID", pAccId)
                    ' Four decimal output parameters are declared; only cashfloat and mybalanceBF
                    ' are copied into the table below.
                    .Parameters.Add("cashfloat", MySqlDbType.Decimal)
                    .Parameters("cashfloat").Direction = ParameterDirection.Output
                    .Parameters.Add("mybalanceBF", MySqlDbType.Decimal)
                    .Parameters("mybalanceBF").Direction = ParameterDirection.Output
                    .Parameters.Add("CustomerAccount", MySqlDbType.Decimal)
                    .Parameters("CustomerAccount").Direction = ParameterDirection.Output
                    .Parameters.Add("transportAccount", MySqlDbType.Decimal)
                    .Parameters("transportAccount").Direction = ParameterDirection.Output
                    ' ExecuteNonQuery is enough because the results come back through the output
                    ' parameters rather than a result set.
                    .ExecuteNonQuery()
                    ' Clearing first keeps dtCashFloat at one row per refresh, so the report never
                    ' sees values from an earlier date.
                    If dsOtherExpenses.dtCashFloat.Rows.Count > 0 Then
                        dsOtherExpenses.dtCashFloat.Rows.Clear()
                    End If
                    Dim row As DataRow = dsOtherExpenses.Tables!dtCashFloat.NewRow
                    ' A NULL from the procedure becomes 0.0, so a day with no float shows zero
                    ' rather than an empty field.
                    row.Item("cashfloat") = IIf(.Parameters("cashfloat").Value Is DBNull.Value, 0.0, .Parameters("cashfloat").Value)
                    row.Item("balanceBF") = IIf(.Parameters("mybalanceBF").Value Is DBNull.Value, 0.0, .Parameters("mybalanceBF").Value)
                    dsOtherExpenses.dtCashFloat.Rows.Add(row)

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
    ''' Loads every currency name into dtCurrency for the report.
    ''' </summary>
    Public Sub currency()
        Dim myCom As New MySqlCommand

        Try
            Me.dsFreight.dtCurrency.Clear()
            If mycon.connect = True Then
                With myCom
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text


                End With
                MySqlDataAdapter1.SelectCommand = myCom

                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myCom.Connection IsNot Nothing Then myCom.Connection.Close()
            myCom.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Adds one row holding the picker range; btnRefresh_Click clears dtDates beforehand, so the
    ''' table keeps a single row.
    ''' </summary>
    Public Sub Dates()
        Try
            Dim cols As DataColumn = Me.dsOtherExpenses.Tables("dtDates").Columns(0)
            Dim row As DataRow = Me.dsOtherExpenses.Tables("dtDates").NewRow
            row.Item("datefrom") = dtpfrom.Value.Date
            row.Item("dateto") = dtpto.Value.Date
            Me.dsOtherExpenses.dtDates.Rows.Add(row)

        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Loads the company details table, used as report header data.
    ''' </summary>
    Private Sub companydetails()
        Dim myCom As New MySqlCommand

        Try

            Me.dsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
                With myCom
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text


                End With
                MySqlDataAdapter1.SelectCommand = myCom

                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myCom.Connection IsNot Nothing Then myCom.Connection.Close()
            myCom.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Each preset sets both pickers and then clicks refresh, so choosing a preset reloads the
    ''' report straight away. For example, "This month" in a 30-day month gives day 1 to day 30 of
    ''' the current month.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim myStartDay As Integer = 1
                Dim myLastDay As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim myStartDate As New Date(Now.Year, Now.Month, 1)
                Dim myEndDate As New Date(Now.Year, Now.Month, myLastDay)
                dtpfrom.Value = myStartDate
                dtpto.Value = myEndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim myStartDay As Integer = 1
                Dim myLastDay As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim myStartDate As New Date(Now.Year, Now.Month, 1)
                Dim myEndDate As New Date
                myEndDate = Date.Today
                dtpfrom.Value = myStartDate
                dtpto.Value = myEndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so the result is the last instant of the previous day;
                ' the .Date reads used by the queries still give yesterday.
                Dim mystartdayspan As New TimeSpan(1)
                Dim myActiveDate As New Date
                myActiveDate = Now.Date
                Dim myYesterdayDate As Date = myActiveDate.Subtract(mystartdayspan)
                dtpfrom.Value = myYesterdayDate
                dtpto.Value = myYesterdayDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim mynumber As Integer = 1
                ' Only the year and month of this value are used, so the day clamping of AddMonths
                ' does not matter; in January it gives December of the previous year.
                Dim myPrev As Date = Now.AddMonths(-1)
                Dim myStartDate As New Date(myPrev.Year, myPrev.Month, 1)
                Dim myLastDay As Integer = Date.DaysInMonth(myPrev.Year, myPrev.Month)
                Dim myEndDate As New Date(myPrev.Year, myPrev.Month, myLastDay)

                dtpfrom.Value = myStartDate
                dtpto.Value = myEndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim myStartDate As New Date(Now.Year, 1, 1)
                Dim myEndDate As New Date(Now.Year, 12, 31)

                dtpfrom.Value = myStartDate
                dtpto.Value = myEndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim myStartDate As New Date(Now.Year - 1, 1, 1)
                Dim myEndDate As New Date(Now.Year - 1, 12, 31)

                dtpfrom.Value = myStartDate
                dtpto.Value = myEndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim myStartDate As New Date(Now.Year, 1, 1)
                Dim myEndDate As New Date
                myEndDate = Date.Today

                dtpfrom.Value = myStartDate
                dtpto.Value = myEndDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                Dim myStartDate As New Date(Now.Year - 1, 1, 1)
                Dim myEndDate As New Date
                ' Ends at today's calendar date one year back; on 29 February, AddYears gives 28
                ' February.
                myEndDate = Date.Today.AddYears(-1)

                dtpfrom.Value = myStartDate
                dtpto.Value = myEndDate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns True when checkPettyCashDay reports a positive value for the from-date. The
    ''' constructor arguments are placeholder values used only to get an instance for that call.
    ''' </summary>
    Private Function checkDate() As Boolean
        Dim dayenterd As New daystartamount(0D, Date.MinValue, Date.MinValue, "", "", "", Nothing, 0, 0D, 0D, Nothing)
        Dim aday As Integer = 0

        aday = dayenterd.checkPettyCashDay(dtpfrom.Value.Date)

        If aday > 0 Then
            Return True

        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Order matters: cashfloat clears dtPettyCashBook, so fillDT must run after it or the book
    ''' rows would be wiped. The report is refreshed last, once every table is filled.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            datefrom = dtpfrom.Value.Date
            dateto = dtpto.Value.Date
            ' Clearing dtDates here is what keeps Dates() from piling up rows across refreshes.
            Me.dsOtherExpenses.dtPettyCashBook.Clear()
            Me.dsOtherExpenses.dtDates.Clear()
            currency()
            companydetails()
            Dates()
            cashfloat()
            fillDT()
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the new from-date into the to-picker, so picking a start date first gives a one-day
    ''' range.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            dtpto.Value = dtpfrom.Value
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pulls the from-date back when the to-date is set earlier, keeping from no later than to.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Accounts are loaded first, with the default CurrencyId of 1, before the currency list is
    ''' filled.
    ''' </summary>
    Private Sub UIPettyCashBook_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PettyCashAccounts()
        loadcurrencies()
    End Sub

    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub

    Private Sub PettyCashAccounts()
        cb.loadPettyCashAccounts(cboPettyCashAccounts, CurrencyId)
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged

        ' The combo items must be freightcurrency objects; any other item type throws an invalid
        ' cast here.
        CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
        PettyCashAccounts()
    End Sub

    Private Sub cboPettyCashAccounts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPettyCashAccounts.SelectedIndexChanged
        Try
            ' If the item is not an accountItem, or its Account is Nothing, the exception is
            ' swallowed and pAccId keeps its previous value, although AccItemID may already have
            ' changed.
            AccItemID = CType(cboPettyCashAccounts.SelectedItem, accountItem).AccountItemId
            AccID = CType(cboPettyCashAccounts.SelectedItem, accountItem).Account.accountId

            ' For example, item id 7 gives pAccId 7, while item id 0 under account 3 gives pAccId
            ' 3.
            If AccItemID > 0 Then
                pAccId = AccItemID
            Else
                pAccId = AccID
            End If

        Catch ex As Exception

        End Try


    End Sub
End Class
