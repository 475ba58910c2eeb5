''' <summary>
''' A Windows form that builds account transaction reports for two report viewers from MySQL stored
''' procedures. On load it reads a currency id and fills the client account combo. The general
''' report button fills company details, a date row, detailed transactions for the chosen range and
''' a title row, then refreshes ReportViewer1. The client report button does the same for
''' ReportViewer2, querying by account item id or account id taken from the combo. The loaders share
''' mycon and the single MySqlDataAdapter1, whose SelectCommand each loader replaces before filling.
''' Preset combos and picker close-up handlers keep each from/to pair in order.
''' </summary>
Public Class UIAllAccountTransactions

    ''' <summary>
    ''' Shared connection holder. Each loader calls connect, attaches _cn to its own command, and
    ''' closes that connection in Finally, so no loader leaves it open for the next.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Sent as pAccID to totalAccountBF. It is reset to 0 whenever the client accounts are
    ''' reloaded.
    ''' </summary>
    Dim AccID As Integer = 0
    ''' <summary>
    ''' Sent as pAccItemID by the general item loaders. Like AccID, it is reset to 0 by
    ''' loadClientAccounts.
    ''' </summary>
    Dim AccItemID As Integer = 0
    Dim chargeID As Integer = 0
    ''' <summary>
    ''' Text copied into dtTitle by Titles or TitlesClient. A handler must set it before calling
    ''' either one, since they read it as it stands.
    ''' </summary>
    Dim myTitle As String = ""
    Dim hseID As Integer = 0
    ''' <summary>
    ''' Set from the selected combo item. btnClientReport looks at it only when AccItemIDClient is
    ''' not above 0.
    ''' </summary>
    Dim AccIDClient As Integer
    ''' <summary>
    ''' When above 0, it takes precedence over AccIDClient in btnClientReport. An item selection
    ''' therefore always runs the item query, even if an account id is also set.
    ''' </summary>
    Dim AccItemIDClient As Integer
    Dim accountn As String = ""
    ''' <summary>
    ''' Filled on Load from selectcurrency and passed to the currency-filtered procedures. Until
    ''' Load runs it keeps the Integer default of 0.
    ''' </summary>
    Dim CurrencyId As Integer
    Dim cb As loadsticombos = New loadsticombos

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Works like the parameterless constructor, but also keeps acc in accountn.
    ''' InitializeComponent must still run first so the controls exist.
    ''' </summary>
    Public Sub New(ByVal acc As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        accountn = acc
    End Sub
    Private Sub UIAccountTransactions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The currency object is built with placeholder values only to call selectcurrency on it.
        Dim u As LansaVex.currency = New LansaVex.currency(0, "")
        Dim e1 As LansaVex.client = New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "",
            New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "",
                True, True, True, True, True, True,
                False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                True, True, False, True, True,
                False, False, False, False, False, False, False, False, False, False, False, False),
            "", 0D, False, "", "", Date.MinValue, 0D)
        ' selectcurrency returns a currency object, and its id becomes CurrencyId. This must run
        ' before any report, because the currency-filtered loaders send it as a parameter.
        u = u.selectcurrency()
        CurrencyId = u.currencyid
        loadClientAccounts()
    End Sub
    ''' <summary>
    ''' Fills cboClientAccount with all accounts through a new loadsticombos, then clears the two
    ''' general ids. The client ids are left as they were.
    ''' </summary>
    Private Sub loadClientAccounts()
        Dim combos As loadsticombos = New loadsticombos
        combos.loadAllAccounts(cboClientAccount)
        AccItemID = 0
        AccID = 0
    End Sub
    ''' <summary>
    ''' Clears dtBankTransactions first, so a failed connect leaves it empty rather than stale.
    ''' Dates go through .Date, so the picker's time of day never reaches the procedure. Any
    ''' exception is swallowed, and the report shows whatever rows were filled before it.
    ''' </summary>
    Public Sub loadstatementAccountItem()
        Dim mycomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With mycomm
                    .Connection = mycon._cn
                    .CommandText = "selectAccountTransactionsItems"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccItemID", AccItemID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                End With
                MySqlDataAdapter1.SelectCommand = mycomm
                ' Here Fill sits inside the connect check, so nothing is queried when connect
                ' returns False.
                MySqlDataAdapter1.Fill(dsReports.dtBankTransactions)
            End If
        Catch ex As Exception

        Finally
            ' Connection is set only after connect succeeds. When it is Nothing there is nothing
            ' to close, and the command is disposed either way.
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the detail procedure with only the general date range and no account or currency
    ''' filter. This is the loader btnReport uses.
    ''' </summary>
    Public Sub loadstatementAccount()
        Dim mycomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsReports.dtDetailedTransactions.Clear()
            If mycon.connect Then
                With mycomm
                    .Connection = mycon._cn
                    .CommandText = "selectDetailAccountTransactions"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = mycomm
            End If
            MySqlDataAdapter1.Fill(dsReports.dtDetailedTransactions)
        Catch ex As Exception

        Finally
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the same dtBankTransactions as loadstatementAccountItem. Whichever of the two runs
    ''' last decides what the report sees.
    ''' </summary>
    Public Sub loadstatementAccountCharges()
        Dim mycomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With mycomm
                    .Connection = mycon._cn
                    .CommandText = "selectAccountTransactionsCharges"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pChargeID", chargeID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                End With
                MySqlDataAdapter1.SelectCommand = mycomm
            End If
            MySqlDataAdapter1.Fill(dsReports.dtBankTransactions)
        Catch ex As Exception

        Finally
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' All three BF loaders clear and refill the shared dtAccountBF, so only the most recent one's
    ''' rows remain.
    ''' </summary>
    Public Sub loadstatementAccountChargesBF()
        Dim mycomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsReports.dtAccountBF.Clear()
            If mycon.connect Then
                With mycomm
                    .Connection = mycon._cn
                    .CommandText = "totalAccountChargesBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pChargeID", chargeID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                End With
                MySqlDataAdapter1.SelectCommand = mycomm
            End If
            MySqlDataAdapter1.Fill(dsReports.dtAccountBF)
        Catch ex As Exception

        Finally
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Filters the brought-forward total by AccID and CurrencyId over the general date range.
    ''' </summary>
    Public Sub loadstatementAccountBF()
        Dim mycomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsReports.dtAccountBF.Clear()
            If mycon.connect Then
                With mycomm
                    .Connection = mycon._cn
                    .CommandText = "totalAccountBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccID", AccID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                End With
                MySqlDataAdapter1.SelectCommand = mycomm
            End If
            MySqlDataAdapter1.Fill(dsReports.dtAccountBF)
        Catch ex As Exception

        Finally
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same as loadstatementAccountBF, but keyed by AccItemID through totalAccountItemsBF.
    ''' </summary>
    Public Sub loadstatementAccountItemsBF()
        Dim mycomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsReports.dtAccountBF.Clear()
            If mycon.connect Then
                With mycomm
                    .Connection = mycon._cn
                    .CommandText = "totalAccountItemsBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccItemID", AccItemID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                End With
                MySqlDataAdapter1.SelectCommand = mycomm
            End If
            MySqlDataAdapter1.Fill(dsReports.dtAccountBF)
        Catch ex As Exception

        Finally
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The order matters: each table is filled before RefreshReport, and myTitle is cleared first,
    ''' so the general report's title row holds an empty string.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        myTitle = ""
        Me.companydetails()
        Me.Dates()
        Me.loadstatementAccount()
        Me.Titles()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Both report buttons call this. The table is cleared after the command is set up, and then
    ''' refilled with every row of companydetails.
    ''' </summary>
    Private Sub companydetails()
        Dim mycomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With mycomm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycomm
            End If
            dsReports.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsReports.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Clears dtDates first so each report sees exactly one row. The dates are stored as their
    ''' ToString text, unlike DatesClient, which stores Date values.
    ''' </summary>
    Public Sub Dates()
        Try

            dsReports.dtDates.Clear()
            Dim column As DataColumn = _
dsReports.Tables("dtDates").Columns(0)
            Dim datesrow As DataRow = _
                dsReports.Tables("dtDates").NewRow
            datesrow("datefrom") = dtpfrom.Value.Date.ToString
            datesrow("dateto") = dtpto.Value.Date.ToString
            dsReports.dtDates.Rows.Add(datesrow)

        Catch ex As Exception

        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Writes a single dtTitle row from myTitle, after clearing any earlier title.
    ''' </summary>
    Public Sub Titles()
        Try

            dsReports.dtTitle.Clear()
            Dim column As DataColumn = _
dsReports.Tables("dtTitle").Columns(0)
            Dim titlerow As DataRow = _
                dsReports.Tables("dtTitle").NewRow
            titlerow("Title") = myTitle
            dsReports.dtTitle.Rows.Add(titlerow)

        Catch ex As Exception

        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Sets the general pickers from the preset text. Any text not matched here leaves both pickers
    ''' unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
        ElseIf cboDate.Text = "This month" Then
            Dim Day As Integer = 1
            ' DaysInMonth picks the month's real last day. For February in a leap year it returns
            ' 29, so the range ends on the 29th.
            Dim parsedDaysInMonth As Integer = Date.DaysInMonth(Now.Year, Now.Month)
            Dim dateValueFirstOfMonth As New Date(Now.Year, Now.Month, 1)
            Dim dateValueEndOfMonth As New Date(Now.Year, Now.Month, parsedDaysInMonth)
            dtpfrom.Value = dateValueFirstOfMonth
            dtpto.Value = dateValueEndOfMonth
        ElseIf cboDate.Text = "This month to date" Then
            Dim Day As Integer = 1
            Dim parsedDaysInMonth As Integer = Date.DaysInMonth(Now.Year, Now.Month)
            Dim dateValueFirstOfMonth As New Date(Now.Year, Now.Month, 1)
            Dim dateValueEndOfMonth As Date = Date.Today
            dtpfrom.Value = dateValueFirstOfMonth
            dtpto.Value = dateValueEndOfMonth
        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick, not one day. Subtracting it from today's midnight lands on
            ' the last instant of yesterday, and the loaders then take .Value.Date, so they query
            ' yesterday's date.
            Dim dayraw As New TimeSpan(1)
            Dim parsedStartdate As Date
            parsedStartdate = Now.Date.Subtract(dayraw)
            dtpfrom.Value = parsedStartdate
            dtpto.Value = parsedStartdate
        ElseIf cboDate.Text = "Last month" Then
            Dim Day As Integer = 1
            Dim month As Integer
            month = Now.Month - 1
            Dim year As Integer
            ' From January, Now.Month - 1 is 0. That wraps to December of the previous year,
            ' giving December 1 to December 31.
            If month = 0 Then
                month = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If
            Dim dateValueFirstOfMonth As New Date(year, month, 1)
            Dim parsedDaysInMonth As Integer = Date.DaysInMonth(year, month)
            Dim dateValueEndOfMonth As New Date(year, month, parsedDaysInMonth)
            dtpfrom.Value = dateValueFirstOfMonth
            dtpto.Value = dateValueEndOfMonth
        ElseIf cboDate.Text = "This year" Then
            Dim dateValueFirstOfMonth As New Date(Now.Year, 1, 1)
            Dim dateValueEndOfMonth As New Date(Now.Year, 12, 31)
            dtpfrom.Value = dateValueFirstOfMonth
            dtpto.Value = dateValueEndOfMonth
        ElseIf cboDate.Text = "Last year" Then
            Dim dateValueFirstOfMonth As New Date(Now.Year - 1, 1, 1)
            Dim dateValueEndOfMonth As New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = dateValueFirstOfMonth
            dtpto.Value = dateValueEndOfMonth
        ElseIf cboDate.Text = "This year to date" Then
            Dim dateValueFirstOfMonth As New Date(Now.Year, 1, 1)
            Dim dateValueEndOfMonth As Date = Date.Today
            dtpfrom.Value = dateValueFirstOfMonth
            dtpto.Value = dateValueEndOfMonth
        ElseIf cboDate.Text = "Last year to date" Then
            Dim dateValueFirstOfMonth As New Date(Now.Year - 1, 1, 1)
            ' AddYears(-1) keeps the same month and day one year back. On February 29 it gives
            ' February 28, since the earlier year has no 29th.
            Dim dateValueEndOfMonth As Date = Date.Today.AddYears(-1)
            dtpfrom.Value = dateValueFirstOfMonth
            dtpto.Value = dateValueEndOfMonth
        End If
    End Sub
    ''' <summary>
    ''' If the new from date is later than the to date, the to date is raised to match. The check
    ''' runs only when the drop-down closes.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpfrom.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The mirror of dtpFrom_CloseUp: a to date earlier than the from date pulls the from date down
    ''' to it.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' If both client ids are 0, no transaction loader runs. dtBankTransactions then keeps rows
    ''' from whichever loader ran last, and the title stays empty.
    ''' </summary>
    Private Sub btnClientReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientReport.Click
        myTitle = ""
        Me.companydetails()
        Me.DatesClient()
        If AccItemIDClient > 0 Then
            ' The client procedures do not fill brought-forward rows, so dtAccountBF is cleared to
            ' keep old totals off this report.
            dsReports.dtAccountBF.Clear()
            ' With the combo text Rent and a client named X, the title becomes "Rent TRANSACTIONS
            ' FOR X".
            myTitle = cboClientAccount.Text & " TRANSACTIONS FOR " & cboClient.Text
            loadstatementAccountItemClient()
        ElseIf AccIDClient > 0 Then
            dsReports.dtAccountBF.Clear()
            myTitle = cboClientAccount.Text & " TRANSACTIONS FOR " & cboClient.Text
            loadstatementAccountClient()
        End If
        TitlesClient()
        ReportViewer2.RefreshReport()
    End Sub
    ''' <summary>
    ''' Writes the client tab's from/to row that the client report reads as dsInvoice_dtDates.
    ''' </summary>
    Private Sub DatesClient()
        Try
            dsInvoice.dtDates.Clear()
            Dim row As DataRow = dsInvoice.Tables("dtDates").NewRow
            ' The value is stored as a Date, with the time removed, in dsInvoice rather than
            ' dsReports.
            row.Item("datefrom") = dtpClientfrom.Value.Date
            row.Item("dateto") = dtpClientto.Value.Date
            dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same presets and rules as cboDate_SelectionChangeCommitted, but applied to the client
    ''' pickers. A change to one list of presets needs the same change in the other.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClientDate.SelectionChangeCommitted
        If cboClientDate.Text = "Today" Then
            dtpClientfrom.Value = Now.Date
            dtpClientto.Value = Now.Date
        ElseIf cboClientDate.Text = "This month" Then
            Dim Day As Integer = 1
            Dim parsedDaysInMonth As Integer = Date.DaysInMonth(Now.Year, Now.Month)
            Dim dateValueFirstOfMonth As New Date(Now.Year, Now.Month, 1)
            Dim dateValueEndOfMonth As New Date(Now.Year, Now.Month, parsedDaysInMonth)
            dtpClientfrom.Value = dateValueFirstOfMonth
            dtpClientto.Value = dateValueEndOfMonth
        ElseIf cboClientDate.Text = "This month to date" Then
            Dim Day As Integer = 1
            Dim parsedDaysInMonth As Integer = Date.DaysInMonth(Now.Year, Now.Month)
            Dim dateValueFirstOfMonth As New Date(Now.Year, Now.Month, 1)
            Dim dateValueEndOfMonth As Date = Date.Today
            dtpClientfrom.Value = dateValueFirstOfMonth
            dtpClientto.Value = dateValueEndOfMonth
        ElseIf cboClientDate.Text = "Yesterday" Then
            ' As in the general handler, this is a one-tick step back from midnight, and it still
            ' yields yesterday's date once .Date is taken.
            Dim dayraw As New TimeSpan(1)
            Dim parsedStartdate As Date
            parsedStartdate = Now.Date.Subtract(dayraw)
            dtpClientfrom.Value = parsedStartdate
            dtpClientto.Value = parsedStartdate
        ElseIf cboClientDate.Text = "Last month" Then
            ' January wraps to December of the previous year here as well.
            Dim Day As Integer = 1
            Dim month As Integer
            month = Now.Month - 1
            Dim year As Integer
            If month = 0 Then
                month = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If
            Dim dateValueFirstOfMonth As New Date(year, month, 1)
            Dim parsedDaysInMonth As Integer = Date.DaysInMonth(year, month)
            Dim dateValueEndOfMonth As New Date(year, month, parsedDaysInMonth)
            dtpClientfrom.Value = dateValueFirstOfMonth
            dtpClientto.Value = dateValueEndOfMonth
        ElseIf cboClientDate.Text = "This year" Then
            Dim dateValueFirstOfMonth As New Date(Now.Year, 1, 1)
            Dim dateValueEndOfMonth As New Date(Now.Year, 12, 31)
            dtpClientfrom.Value = dateValueFirstOfMonth
            dtpClientto.Value = dateValueEndOfMonth
        ElseIf cboClientDate.Text = "Last year" Then
            Dim dateValueFirstOfMonth As New Date(Now.Year - 1, 1, 1)
            Dim dateValueEndOfMonth As New Date(Now.Year - 1, 12, 31)
            dtpClientfrom.Value = dateValueFirstOfMonth
            dtpClientto.Value = dateValueEndOfMonth
        ElseIf cboClientDate.Text = "This year to date" Then
            Dim dateValueFirstOfMonth As New Date(Now.Year, 1, 1)
            Dim dateValueEndOfMonth As Date = Date.Today
            dtpClientfrom.Value = dateValueFirstOfMonth
            dtpClientto.Value = dateValueEndOfMonth
        ElseIf cboClientDate.Text = "Last year to date" Then
            Dim dateValueFirstOfMonth As New Date(Now.Year - 1, 1, 1)
            Dim dateValueEndOfMonth As Date = Date.Today.AddYears(-1)
            dtpClientfrom.Value = dateValueFirstOfMonth
            dtpClientto.Value = dateValueEndOfMonth
        End If
    End Sub
    ''' <summary>
    ''' Keeps the client range ordered when the from drop-down closes, by raising the to date if
    ''' needed.
    ''' </summary>
    Private Sub dtpClientFrom_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpClientfrom.CloseUp
        Try
            If dtpClientto.Value < dtpClientfrom.Value Then
                dtpClientto.Value = dtpClientfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lowers the client from date to the to date when the to drop-down closes on an earlier day.
    ''' </summary>
    Private Sub dtpClientTo_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpClientto.CloseUp
        Try
            If dtpClientto.Value < dtpClientfrom.Value Then
                dtpClientfrom.Value = dtpClientto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboClientAccount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClientAccount.SelectedIndexChanged
        Try
            ' Items are expected to be LansaVex.accountItem. If nothing is selected or the
            ' cast fails, the exception is caught and both ids keep their earlier values.
            ' AccIDClient is written first.
            AccIDClient = CType(cboClientAccount.SelectedItem, LansaVex.accountItem).Account.accountId
            AccItemIDClient = CType(cboClientAccount.SelectedItem, LansaVex.accountItem).AccountItemId
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes to the same dsReports.dtTitle as Titles, so running either report replaces the
    ''' other's title row.
    ''' </summary>
    Public Sub TitlesClient()
        Try

            dsReports.dtTitle.Clear()
            Dim column As DataColumn = _
dsReports.Tables("dtTitle").Columns(0)
            Dim titlerow As DataRow = _
                dsReports.Tables("dtTitle").NewRow
            titlerow("Title") = myTitle
            dsReports.dtTitle.Rows.Add(titlerow)

        Catch ex As Exception

        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Uses the client pickers and AccItemIDClient, and sends no currency parameter, unlike the
    ''' general item loader.
    ''' </summary>
    Public Sub loadstatementAccountItemClient()
        Dim mycomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With mycomm
                    .Connection = mycon._cn
                    .CommandText = "selectClientAccountTransactionsItemsNoBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpClientfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpClientto.Value.Date)
                    .Parameters.AddWithValue("pAccItemID", AccItemIDClient)
                End With
                MySqlDataAdapter1.SelectCommand = mycomm
            End If
            MySqlDataAdapter1.Fill(dsReports.dtBankTransactions)
        Catch ex As Exception

        Finally
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The parameter names must match the procedure's own. CurrencyId is sent under the name
    ''' pCurrencyIdID.
    ''' </summary>
    Public Sub loadstatementAccountClient()
        Dim mycomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With mycomm
                    .Connection = mycon._cn
                    .CommandText = "selectClientAccountTransactionsNoBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpClientfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpClientto.Value.Date)
                    .Parameters.AddWithValue("pAccID", AccIDClient)
                    ' CurrencyId here is the value read on Load, so it is 0 if the form's Load
                    ' handler has not run.
                    .Parameters.AddWithValue("pCurrencyIdID", CurrencyId)
                End With
                MySqlDataAdapter1.SelectCommand = mycomm
            End If
            MySqlDataAdapter1.Fill(dsReports.dtBankTransactions)
        Catch ex As Exception

        Finally
            If mycomm.Connection IsNot Nothing Then mycomm.Connection.Close()
            mycomm.Dispose()
        End Try
    End Sub

    Private Sub KryptonPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonPanel1.Paint

    End Sub
End Class
