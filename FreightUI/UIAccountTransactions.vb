' Builds account, account-item and charge statements for a chosen period and currency, plus a
' client account statement with its own date pickers. It does this by filling dsReports tables
' from MySQL stored procedures and then refreshing report viewers. Combo handlers store the
' selected ids in fields: picking an account zeroes the charge id, and picking a charge zeroes the
' account ids, so btnReport_Click chooses one query path from whichever id is set. Every query
' method follows one pattern: clear its target table, connect through mycon, point the shared
' MySqlDataAdapter1 at a stored procedure whose dates come from the pickers, fill, and close the
' connection in Finally. Company details, the date range and the title go into their own
' single-row tables before the viewers refresh, and query errors are caught silently.
Imports LansaVex

Public Class UIAccountTransactions

    ''' <summary>
    ''' One connection wrapper shared by every query method; each method takes mycon._cn after
    ''' connect succeeds and closes it again in its own Finally block.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Main-tab ids taken together from cboAccount. btnReport_Click checks AccItemID first, so
    ''' AccID only drives the report when the selected entry's AccountItemId is 0 or less.
    ''' </summary>
    Dim AccID As Integer = 0
    Dim AccItemID As Integer = 0
    ''' <summary>
    ''' Charge chosen in cboCharge. It is used only when AccItemID and AccID are both 0 or less, and
    ''' it is zeroed whenever an account is picked.
    ''' </summary>
    Dim chargeID As Integer = 0
    ''' <summary>
    ''' Title text built by the report buttons and copied into dtTitle by Titles or TitlesClient, so
    ''' it must be set before those run.
    ''' </summary>
    Dim myTitle As String = ""
    Dim hseID As Integer = 0
    ''' <summary>
    ''' Client-side counterparts of AccID and AccItemID, set only by cboClientAccount and checked in
    ''' the same item-first order by btnClientReport_Click.
    ''' </summary>
    Dim AccIDClient As Integer
    Dim AccItemIDClient As Integer
    Dim accountn As String = ""
    ''' <summary>
    ''' Currency sent to the statement and brought-forward queries. It is first set from
    ''' selectcurrency on load and then from cboCurrency; the monthly summaries and the client item
    ''' query do not send it.
    ''' </summary>
    Dim CurrencyId As Integer

    ''' <summary>
    ''' Combo loader used for currencies and charges; loadAccounts and loadClientAccounts declare a
    ''' local cb of the same type that hides this field.
    ''' </summary>
    Dim cb As New loadsticombos
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Takes the account hint that the load handler compares with "Cash"; any other value leaves
    ''' cboAccount as loaded.
    ''' </summary>
    Public Sub New(ByVal acc As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        accountn = acc
    End Sub

    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub
    ''' <summary>
    ''' Order matters here: the currency list is filled before the default currency name is written
    ''' into cboCurrency, and the account lists are filled before the "Cash" preset writes
    ''' cboAccount's text.
    ''' </summary>
    Private Sub UIAccountTransactions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadcurrencies()
        Dim cur As New currency(0, "")
        Dim c As New client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "", New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0D, False, "", "", Date.MinValue, 0D)
        ' The object returned by selectcurrency supplies the starting CurrencyId and the displayed
        ' name, so queries have a currency even if the user never touches cboCurrency.
        cur = cur.selectcurrency
        CurrencyId = cur.currencyid
        cboCurrency.Text = cur.currencyname
        loadCharges()
        loadAccounts()

        loadClientAccounts()

        If accountn = "Cash" Then cboAccount.Text = "Assets : Current Assets : CASH"

    End Sub

    ''' <summary>
    ''' Fills the client account list, then zeroes AccItemID and AccID so the main report starts
    ''' with no account chosen.
    ''' </summary>
    Private Sub loadClientAccounts()
        Dim cb As New loadsticombos
        cb.loadAllAccounts(Me.cboClientAccount)
        AccItemID = 0
        AccID = 0
    End Sub

    Private Sub loadAccounts()
        Dim cb As New loadsticombos
        cb.loadAllAccounts(Me.cboAccount)
    End Sub

    Private Sub loadCharges()
        cb.loadcharges(cboCharge)

    End Sub
    ''' <summary>
    ''' Fills dtBankTransactions with one account item's transactions in CurrencyId between the two
    ''' picker dates. Only the date part is sent, so any time on the pickers is dropped. The table
    ''' is cleared first, so a query that throws before Fill leaves it empty.
    ''' </summary>
    Sub loadstatementAccountItem()
        Dim s As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With s
                    .Connection = mycon._cn
                    .CommandText = "selectAccountTransactionsItems"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccItemID", AccItemID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                End With
                ' MySqlDataAdapter1 is shared by all queries, so each method replaces its
                ' SelectCommand before calling Fill.
                MySqlDataAdapter1.SelectCommand = s
            End If

            MySqlDataAdapter1.Fill(dsReports.dtBankTransactions)

        Catch ex As Exception

        Finally
            ' Closing through s.Connection releases the shared connection after each query; when
            ' connect failed the command has no connection and only Dispose runs.
            If s.Connection IsNot Nothing Then s.Connection.Close()
            s.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern as loadstatementAccountItem, but keyed on the whole account (pAccID) and
    ''' filling the same dtBankTransactions table; btnReport_Click calls only one of the two per
    ''' click.
    ''' </summary>
    Sub loadstatementAccount()
        Dim s As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With s
                    .Connection = mycon._cn
                    .CommandText = "SelectAccountTransactions1"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccID", AccID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                End With
                MySqlDataAdapter1.SelectCommand = s
            End If

            MySqlDataAdapter1.Fill(dsReports.dtBankTransactions)

        Catch ex As Exception

        Finally
            If s.Connection IsNot Nothing Then s.Connection.Close()
            s.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Charge-based statement using the same date range and currency, keyed on chargeID, into
    ''' dtBankTransactions.
    ''' </summary>
    Sub loadstatementAccountCharges()
        Dim s As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With s
                    .Connection = mycon._cn
                    .CommandText = "ChargeAccountTransactions"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pChargeID", chargeID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                End With
                MySqlDataAdapter1.SelectCommand = s
            End If

            MySqlDataAdapter1.Fill(dsReports.dtBankTransactions)

        Catch ex As Exception

        Finally
            If s.Connection IsNot Nothing Then s.Connection.Close()
            s.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Fills dtAccountBF for the selected charge. Each of the three BF methods clears that table
    ''' first, so only the last one run keeps rows.
    ''' </summary>
    Sub loadstatementAccountChargesBF()
        ''' load account balance before date from
        Dim s As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsReports.dtAccountBF.Clear()
            If mycon.connect Then
                With s
                    .Connection = mycon._cn
                    .CommandText = "totalAccountChargesBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pChargeID", chargeID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                End With
                MySqlDataAdapter1.SelectCommand = s
            End If

            MySqlDataAdapter1.Fill(dsReports.dtAccountBF)

        Catch ex As Exception

        Finally
            If s.Connection IsNot Nothing Then s.Connection.Close()
            s.Dispose()
        End Try


    End Sub


    ''' <summary>
    ''' Account-level brought-forward row into dtAccountBF, using pAccID and CurrencyId. On the
    ''' account path it runs after the monthly summary, which fills a different table, so that order
    ''' does not affect its result.
    ''' </summary>
    Sub loadstatementAccountBF()
        ''' load account balance before date from
        Dim s As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsReports.dtAccountBF.Clear()
            If mycon.connect Then
                With s
                    .Connection = mycon._cn
                    .CommandText = "totalAccountBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccID", AccID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)

                End With
                MySqlDataAdapter1.SelectCommand = s
            End If

            MySqlDataAdapter1.Fill(dsReports.dtAccountBF)

        Catch ex As Exception

        Finally
            If s.Connection IsNot Nothing Then s.Connection.Close()
            s.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Account-item version of the brought-forward query, sent with pAccItemID and CurrencyId and
    ''' used on the item path of btnReport_Click.
    ''' </summary>
    Sub loadstatementAccountItemsBF()
        ''' load account balance before date from
        Dim s As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsReports.dtAccountBF.Clear()
            If mycon.connect Then
                With s
                    .Connection = mycon._cn
                    .CommandText = "totalAccountItemsBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccItemID", AccItemID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                End With
                MySqlDataAdapter1.SelectCommand = s
            End If

            MySqlDataAdapter1.Fill(dsReports.dtAccountBF)

        Catch ex As Exception

        Finally
            If s.Connection IsNot Nothing Then s.Connection.Close()
            s.Dispose()
        End Try

    End Sub
    Private Sub cboAccount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAccount.SelectedIndexChanged
        Try
            ' Both ids come from one accountItem: the account id from its Account and the item id
            ' from the entry itself. If the selection is Nothing or not an accountItem, the
            ' exception is caught and the previous ids stay.
            AccID = CType(cboAccount.SelectedItem, LansaVex.accountItem).Account.accountId
            AccItemID = CType(cboAccount.SelectedItem, LansaVex.accountItem).AccountItemId
            ' Reloading cboCharge and then zeroing chargeID drops any earlier charge choice, so
            ' the charge path cannot run for this selection.
            loadCharges()
            chargeID = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the main report in this order: company details and dates, then one of three query
    ''' sets chosen item, then account, then charge, and finally the title. Example: an entry with
    ''' AccountItemId 0 and Account.accountId 7 skips the item branch and runs the account queries
    ''' with pAccID 7.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        myTitle = ""

        companydetails()
        Dates()
        If AccItemID > 0 Then

            dsReports.dtAccountBF.Clear()
            myTitle = cboAccount.Text
            loadstatementAccountItem()
            loadstatementAccountItemsBF()
            loadItemMonthlytAccount()
        ElseIf AccID > 0 Then

            dsReports.dtAccountBF.Clear()
            myTitle = cboAccount.Text
            loadstatementAccount()
            loadMonthlytAccount()
            loadstatementAccountBF()
        Else
            ' When no id is above 0, no data query runs and myTitle stays empty; the viewers
            ' refresh with whatever the transaction, brought-forward and monthly tables already
            ' hold.
            If chargeID > 0 Then
                myTitle = cboCharge.Text
                loadstatementAccountCharges()
                loadstatementAccountChargesBF()

            End If
        End If


        ' Titles must follow the branch because it copies the myTitle chosen there.
        Titles()
        ReportViewer1.RefreshReport()
        ReportViewer3.RefreshReport()
        ReportViewer4.RefreshReport()
    End Sub

    ''' <summary>
    ''' Monthly summary rows for the whole account into dtProfitAndLossByMonthAccrual. Unlike the
    ''' statement queries, it sends no currency parameter.
    ''' </summary>
    Sub loadMonthlytAccount()
        Dim s As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsReports.dtProfitAndLossByMonthAccrual.Clear()
            If mycon.connect Then
                With s
                    .Connection = mycon._cn
                    .CommandText = "selectAccountMonthlySummaryDetails"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccID", AccID)
                End With
                MySqlDataAdapter1.SelectCommand = s
            End If

            MySqlDataAdapter1.Fill(dsReports.dtProfitAndLossByMonthAccrual)

        Catch ex As Exception

        Finally
            If s.Connection IsNot Nothing Then s.Connection.Close()
            s.Dispose()
        End Try


    End Sub
    ''' <summary>
    ''' Account-item version of the monthly summary, keyed on AccItemID and likewise sent without a
    ''' currency.
    ''' </summary>
    Sub loadItemMonthlytAccount()
        Dim s As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsReports.dtProfitAndLossByMonthAccrual.Clear()
            If mycon.connect Then
                With s
                    .Connection = mycon._cn
                    .CommandText = "selectAccountItemMonthlySummaryDetails"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccItemID", AccItemID)
                End With
                MySqlDataAdapter1.SelectCommand = s
            End If

            MySqlDataAdapter1.Fill(dsReports.dtProfitAndLossByMonthAccrual)

        Catch ex As Exception

        Finally
            If s.Connection IsNot Nothing Then s.Connection.Close()
            s.Dispose()
        End Try


    End Sub
    ''' <summary>
    ''' Fills dtCompanyDetails with every row of companydetails through plain SQL text; both report
    ''' buttons call it first.
    ''' </summary>
    Private Sub companydetails()
        Dim s As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With s
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = s
            End If

            dsReports.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsReports.dtCompanyDetails)

        Catch ex As Exception

        Finally
            If s.Connection IsNot Nothing Then s.Connection.Close()
            s.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Writes a single from/to row into dsReports.dtDates. The values go in as strings from
    ''' Date.ToString, so their format follows the current culture and carries the midnight time
    ''' part.
    ''' </summary>
    Sub Dates()
        Try

            dsReports.dtDates.Clear()
            Dim myDt As System.Data.DataColumn
            myDt = dsReports.Tables("dtDates").Columns(0)
            Dim myRow As DataRow




            myRow = dsReports.Tables("dtDates").NewRow
            myRow("datefrom") = dtpfrom.Value.Date.ToString
            myRow("dateto") = dtpto.Value.Date.ToString

            dsReports.dtDates.Rows.Add(myRow)

        Catch ex As Exception

        Finally


        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtTitle's contents with a single row holding myTitle.
    ''' </summary>
    Sub Titles()
        Try

            dsReports.dtTitle.Clear()
            Dim myDt As System.Data.DataColumn
            myDt = dsReports.Tables("dtTitle").Columns(0)
            Dim myRow As DataRow


            myRow = dsReports.Tables("dtTitle").NewRow
            myRow("Title") = myTitle

            dsReports.dtTitle.Rows.Add(myRow)

        Catch ex As Exception

        Finally


        End Try
    End Sub
    ''' <summary>
    ''' Presets both main-tab pickers from the text chosen in cboDate, and every branch leaves from
    ''' on or before to. Text that matches no branch leaves the pickers unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        If cboDate.Text = "Today" Then

            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date

        ElseIf cboDate.Text = "This month" Then
            Dim ms As Integer = 1
            ' DaysInMonth gives the month's last day, for example 30 for month 4 or 29 for
            ' February in a leap year, so dateto is the month's final day.
            Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim datefrom As New Date(Now.Year, Now.Month, 1)
            Dim dateto As New Date(Now.Year, Now.Month, days)
            dtpfrom.Value = datefrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "This month to date" Then
            Dim ms As Integer = 1
            Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim datefrom As New Date(Now.Year, Now.Month, 1)
            Dim dateto As Date = Date.Today
            dtpfrom.Value = datefrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick, so datefrom is the last instant of the previous day; the
            ' queries send .Value.Date, which turns it into yesterday's date.
            Dim ts As New TimeSpan(1)
            Dim datefrom As Date = Now.Date.Subtract(ts)
            dtpfrom.Value = datefrom
            dtpto.Value = datefrom
        ElseIf cboDate.Text = "Last month" Then
            Dim ms As Integer = 1
            ' January gives 0 here, which wraps to month 12 of the previous year; any other month
            ' stays in the current year.
            Dim lastmonth As Integer = Now.Month - 1
            Dim year As Integer
            If lastmonth = 0 Then
                lastmonth = 12
                year = Now.Year - 1
            Else
                year = Now.Year

            End If
            Dim datefrom As New Date(year, lastmonth, 1)
            Dim days As Integer = DateTime.DaysInMonth(year, lastmonth)
            Dim dateto As New Date(year, lastmonth, days)
            dtpfrom.Value = datefrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "This year" Then
            Dim datefrom As New Date(Now.Year, 1, 1)
            Dim dateto As New Date(Now.Year, 12, 31)
            dtpfrom.Value = datefrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "Last year" Then
            Dim datefrom As New Date(Now.Year - 1, 1, 1)
            Dim dateto As New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = datefrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "This year to date" Then
            Dim datefrom As New Date(Now.Year, 1, 1)
            Dim dateto As Date = Date.Today
            dtpfrom.Value = datefrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "Last year to date" Then
            Dim datefrom As New Date(Now.Year - 1, 1, 1)
            ' AddYears(-1) keeps month and day, except on 29 February, where it returns 28
            ' February of the previous year.
            Dim dateto As Date = Date.Today.AddYears(-1)
            dtpfrom.Value = datefrom
            dtpto.Value = dateto
        End If
    End Sub

    ''' <summary>
    ''' Runs only when the calendar drop-down closes. A from date later than to pulls to forward to
    ''' match: from moved to the 20th with to on the 15th leaves both on the 20th.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the from check: a to date earlier than from pulls from back to the same value.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Picking a charge reloads cboAccount and then zeroes AccID and AccItemID, so btnReport_Click
    ''' falls through to the charge path. A failed cast leaves chargeID and the account ids
    ''' unchanged.
    ''' </summary>
    Private Sub cboCharge_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCharge.SelectedIndexChanged
        Try
            chargeID = CType(cboCharge.SelectedItem, LansaVex.charge).chargeid
            loadAccounts()
            AccID = 0
            AccItemID = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Client report: company details, then the client dates into dsInvoice, then one transaction
    ''' query chosen item-first, then the title, and only ReportViewer2 is refreshed. Neither path
    ''' loads brought-forward rows, so the clear leaves dtAccountBF empty.
    ''' </summary>
    Private Sub btnClientReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClientReport.Click
        myTitle = ""

        companydetails()
        DatesClient()
        If AccItemIDClient > 0 Then

            dsReports.dtAccountBF.Clear()
            ' With account text "Sales" and client text "X", the title becomes "Sales TRANSACTIONS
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
            row.Item("datefrom") = dtpClientfrom.Value.Date
            row.Item("dateto") = dtpClientto.Value.Date
            dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same presets as cboDate_SelectionChangeCommitted applied to the client pickers, so the two
    ''' report areas keep separate date ranges.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClientDate.SelectionChangeCommitted
        If cboClientDate.Text = "Today" Then

            dtpClientfrom.Value = Now.Date
            dtpClientto.Value = Now.Date

        ElseIf cboClientDate.Text = "This month" Then
            Dim ms As Integer = 1
            Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim datefrom As New Date(Now.Year, Now.Month, 1)
            Dim dateto As New Date(Now.Year, Now.Month, days)
            dtpClientfrom.Value = datefrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "This month to date" Then
            Dim ms As Integer = 1
            Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim datefrom As New Date(Now.Year, Now.Month, 1)
            Dim dateto As Date = Date.Today
            dtpClientfrom.Value = datefrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "Yesterday" Then
            Dim ts As New TimeSpan(1)
            Dim datefrom As Date = Now.Date.Subtract(ts)
            dtpClientfrom.Value = datefrom
            dtpClientto.Value = datefrom
        ElseIf cboClientDate.Text = "Last month" Then
            Dim ms As Integer = 1
            Dim lastmonth As Integer = Now.Month - 1
            Dim year As Integer
            If lastmonth = 0 Then
                lastmonth = 12
                year = Now.Year - 1
            Else
                year = Now.Year

            End If
            Dim datefrom As New Date(year, lastmonth, 1)
            Dim days As Integer = DateTime.DaysInMonth(year, lastmonth)
            Dim dateto As New Date(year, lastmonth, days)
            dtpClientfrom.Value = datefrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "This year" Then
            Dim datefrom As New Date(Now.Year, 1, 1)
            Dim dateto As New Date(Now.Year, 12, 31)
            dtpClientfrom.Value = datefrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "Last year" Then
            Dim datefrom As New Date(Now.Year - 1, 1, 1)
            Dim dateto As New Date(Now.Year - 1, 12, 31)
            dtpClientfrom.Value = datefrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "This year to date" Then
            Dim datefrom As New Date(Now.Year, 1, 1)
            Dim dateto As Date = Date.Today
            dtpClientfrom.Value = datefrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "Last year to date" Then
            Dim datefrom As New Date(Now.Year - 1, 1, 1)
            Dim dateto As Date = Date.Today.AddYears(-1)
            dtpClientfrom.Value = datefrom
            dtpClientto.Value = dateto
        End If
    End Sub

    ''' <summary>
    ''' Same forward pull as dtpFrom_CloseUp, but for the client pickers.
    ''' </summary>
    Private Sub dtpClientFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpClientfrom.CloseUp
        Try
            If dtpClientto.Value < dtpClientfrom.Value Then
                dtpClientto.Value = dtpClientfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpClientTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpClientto.CloseUp
        Try
            If dtpClientto.Value < dtpClientfrom.Value Then
                dtpClientfrom.Value = dtpClientto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets only the client ids and clears no other selection. A failed cast keeps the previous
    ''' ids.
    ''' </summary>
    Private Sub cboClientAccount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClientAccount.SelectedIndexChanged
        Try
            AccIDClient = CType(cboClientAccount.SelectedItem, LansaVex.accountItem).Account.accountId
            AccItemIDClient = CType(cboClientAccount.SelectedItem, LansaVex.accountItem).AccountItemId

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes into the same dsReports.dtTitle as Titles, so whichever report button ran last
    ''' decides the single title row.
    ''' </summary>
    Public Sub TitlesClient()
        Try

            dsReports.dtTitle.Clear()
            Dim myDt As System.Data.DataColumn
            myDt = dsReports.Tables("dtTitle").Columns(0)
            Dim myRow As DataRow


            myRow = dsReports.Tables("dtTitle").NewRow
            myRow("Title") = myTitle

            dsReports.dtTitle.Rows.Add(myRow)

        Catch ex As Exception

        Finally


        End Try
    End Sub
    ''' <summary>
    ''' Client account-item transactions for the client dates, sent without a currency. It shares
    ''' dtBankTransactions with the main report queries, so running one report replaces the other's
    ''' rows.
    ''' </summary>
    Sub loadstatementAccountItemClient()
        Dim s As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With s
                    .Connection = mycon._cn
                    .CommandText = "selectClientAccountTransactionsItemsNoBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpClientfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpClientto.Value.Date)
                    .Parameters.AddWithValue("pAccItemID", AccItemIDClient)
                End With
                MySqlDataAdapter1.SelectCommand = s
            End If

            MySqlDataAdapter1.Fill(dsReports.dtBankTransactions)

        Catch ex As Exception

        Finally
            If s.Connection IsNot Nothing Then s.Connection.Close()
            s.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Whole-account client query; the CurrencyId it passes still comes from cboCurrency.
    ''' </summary>
    Sub loadstatementAccountClient()
        Dim s As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With s
                    .Connection = mycon._cn
                    .CommandText = "selectClientAccountTransactionsNoBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpClientfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpClientto.Value.Date)
                    .Parameters.AddWithValue("pAccID", AccIDClient)
                    .Parameters.AddWithValue("pCurrencyIdID", CurrencyId)
                End With
                MySqlDataAdapter1.SelectCommand = s
            End If

            MySqlDataAdapter1.Fill(dsReports.dtBankTransactions)

        Catch ex As Exception

        Finally
            If s.Connection IsNot Nothing Then s.Connection.Close()
            s.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Only stores the new id; no query reruns until a report button is clicked.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectedIndexChanged
        CurrencyId = CType(cboCurrency.SelectedItem, LansaVex.freightcurrency).freightcurrencyid
    End Sub
End Class
