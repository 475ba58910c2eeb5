' Builds printable invoice reports for one client or for several checked clients. Each report
' copies the picker dates into datefrom and dateto, then refills the typed datasets the
' ReportViewer binds to: company details, a one-row date range, invoice rows from a stored
' procedure, a one-row credit total and the bank list. Then it refreshes the viewer. The fill
' methods share the form's fields for dates, client id, currency id and deposit account name, so
' those fields must be set before a fill runs. They also share one connection object and one data
' adapter.
Imports MySql.Data.MySqlClient
Imports MySql.Data

Public Class UIOpenInvoicesClient
    ''' <summary>
    ''' Every fill method points its command at mycon._cn and only queries when mycon.connect
    ''' returns True. The invoice, currency and company fills close that connection in their Finally
    ''' blocks.
    ''' </summary>
    Private mycon As New LansaVex.conn
    ''' <summary>
    ''' Date-only bounds passed as pdatefrom and pdateto. The report routines overwrite them from
    ''' dtpfrom and dtpto before each fill, so values set by the constructor do not outlive the
    ''' first report.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    ''' <summary>
    ''' Client id for the single-client reports. It is set from cboClients, and the All Clients
    ''' Outstanding button sets it to 0.
    ''' </summary>
    Dim clid As Integer
    ''' <summary>
    ''' Running totals, reset at the start of every MultiClientBalance call so that repeated reports
    ''' do not pile up. Only TotalCredits reaches the dataset.
    ''' </summary>
    Dim TotalCredits As Decimal = 0
    Dim TotalBalance As Decimal = 0
    ''' <summary>
    ''' Starts at 1 until the load handler or the currency combo sets it. It is sent as the currency
    ''' parameter of every invoice query and credit lookup.
    ''' </summary>
    Dim CurrencyId As Integer = 1
    Dim cb As New loadsticombos
    ''' <summary>
    ''' These fields are filled from the selected deposit account item. Of them, DrAccountName_Dep
    ''' is the one passed to the credit lookups, and it stays Nothing until an account is chosen.
    ''' </summary>
    Dim DrAccountID_Dep As Integer
    Dim DrAccountItemID_Dep As Integer
    Dim DraccountItemName_Dep As String
    Dim DrAccountName_Dep As String
    Dim DraccType_Dep As String
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Keeps only the date part of both arguments, so times of day never reach the stored
    ''' procedures.
    ''' </summary>
    Public Sub New(ByVal fromdate As Date, ByVal todate As Date)
        InitializeComponent()
        datefrom = fromdate.Date
        dateto = todate.Date
    End Sub
    ''' <summary>
    ''' Runs selectOpenInvoicesByClientID once for each checked client, reusing one command. Each
    ''' Fill adds that client's rows to dtOpenInvoices, so the table ends up holding every checked
    ''' client's open invoices. The table is cleared only once, before the loop.
    ''' </summary>
    Public Sub fillMultiDT()
        Dim cm As New MySqlCommand

        Try
            'This lets you call a command, try to run it and catch
            'errors and put the result in a dataset

            Dim myclient As LansaVex.client

            ' An exception here ends the loop with a message; rows already filled for earlier
            ' clients stay in the table.
            Try
                Me.dsInvoice.dtOpenInvoices.Clear()

                For Each myclient In lvClients.CheckedObjects
                    ' If connect returns False for a client, that client gets no rows and the loop
                    ' goes on to the next one.
                    If mycon.connect Then

                        With cm
                            .Connection = mycon._cn
                            .CommandText = "selectOpenInvoicesByClientID"

                            .CommandType = CommandType.StoredProcedure
                            .Parameters.AddWithValue("pdatefrom", datefrom)
                            .Parameters.AddWithValue("pdateto", dateto)
                            .Parameters.AddWithValue("pClientID", myclient.clientid)
                            .Parameters.AddWithValue("pCurrencyId", CurrencyId)

                            MySqlDataAdapter1.SelectCommand = cm

                        End With


                        ' Fill adds to the rows already in the table rather than replacing them;
                        ' that is what lets one table collect all the clients.
                        MySqlDataAdapter1.Fill(Me.dsInvoice.dtOpenInvoices)
                    End If
                    ' The same command is reused on the next pass, so without this clear
                    ' AddWithValue would add a second set of parameters with the same names.
                    cm.Parameters.Clear()
                Next


            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        Finally
            ' Runs even after a caught error, leaving the command empty and the shared connection
            ' closed before disposal.
            cm.Parameters.Clear()
            If cm.Connection IsNot Nothing Then
                cm.Connection.Close()
            End If
            cm.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Works the same way as fillMultiDT but calls selectAllInvoicesByClientID, still filling
    ''' dtOpenInvoices, so both reports bind to the same table. An exception stops the loop with a
    ''' message and keeps the rows already added.
    ''' </summary>
    Public Sub fillMultiDTAllInvoices()
        Dim cm As New MySqlCommand

        Try
            'This lets you call a command, try to run it and catch
            'errors and put the result in a dataset

            Dim myclient As LansaVex.client

            Try
                Me.dsInvoice.dtOpenInvoices.Clear()

                For Each myclient In lvClients.CheckedObjects
                    If mycon.connect Then

                        With cm
                            .Connection = mycon._cn
                            .CommandText = "selectAllInvoicesByClientID"

                            .CommandType = CommandType.StoredProcedure
                            .Parameters.AddWithValue("pdatefrom", datefrom)
                            .Parameters.AddWithValue("pdateto", dateto)
                            .Parameters.AddWithValue("pClientID", myclient.clientid)
                            .Parameters.AddWithValue("pCurrencyId", CurrencyId)

                            MySqlDataAdapter1.SelectCommand = cm

                        End With


                        MySqlDataAdapter1.Fill(Me.dsInvoice.dtOpenInvoices)
                    End If
                    cm.Parameters.Clear()
                Next


            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        Finally
            cm.Parameters.Clear()
            If cm.Connection IsNot Nothing Then
                cm.Connection.Close()
            End If
            cm.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Fills the client combo and the checked client list, then picks the default currency. The
    ''' client list comes from selectclient, called on a placeholder client whose only real value is
    ''' the current user id from ModMain.myuserid.
    ''' </summary>
    Private Sub UIOpenInvoices_Load(sender As Object, e As EventArgs) Handles Me.Load
        loadclients()

        Dim clientdisplay As New LansaVex.client(0, "", "", "", "",
                                           "", "", "", "", "", 0, 1, "",
                                           New LansaVex.User(ModMain.myuserid, "", "", "", "",
                                            Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False,
                                            False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False,
                                            False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Nothing, 0)
        ' The objects in this list become lvClients items, and the multi-client routines later
        ' cast its CheckedObjects back to LansaVex.client.
        Dim arlclient As ArrayList = clientdisplay.selectclient

        Me.lvClients.SetObjects(arlclient)
        loadcurrencies()
        Dim c As New LansaVex.currency(0, "")
        c = c.selectcurrency
        ' CurrencyId is set directly here, and the combo only receives the currency name as its
        ' text.
        CurrencyId = c.currencyid
        cboCurrency.Text = c.currencyname
    End Sub
    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub


    ''' <summary>
    ''' Looks up a client's credits in the current currency and deposit account. The absolute value
    ''' is returned whatever the sign, so -250.00 and 250.00 both give 250.00.
    ''' </summary>
    Private Function ClCredits(ByVal vCliD As Integer) As Decimal
        Dim myclient As New LansaVex.client(vCliD, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing)

        ClCredits = Math.Abs(myclient.selectclientcredits(CurrencyId, DrAccountName_Dep))
    End Function
    ''' <summary>
    ''' Same lookup, but filtered by a date instead of the current currency; the result is still
    ''' made positive.
    ''' </summary>
    Private Function ClCredits(ByVal vCliD As Integer, ByVal crDate As Date) As Decimal
        Dim myclient As New LansaVex.client(vCliD, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing)

        ClCredits = Math.Abs(myclient.selectclientcredits(crDate, DrAccountName_Dep))
    End Function
    ''' <summary>
    ''' Uses a client id of 0 and asks for credits by the id passed in, returned as an absolute
    ''' value.
    ''' </summary>
    Private Function ClHouseCredits(ByVal vHseiD As Integer) As Decimal
        Dim myclient As New LansaVex.client(0, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing)

        ClHouseCredits = Math.Abs(myclient.selectclientHousecredits(vHseiD))
    End Function
    ''' <summary>
    ''' Unlike the credit lookups, the balance keeps its sign.
    ''' </summary>
    Private Function ClBalance(ByVal vCliD As Integer) As Decimal
        Dim myclient As New LansaVex.client(vCliD, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing)

        ClBalance = myclient.selectClientACBalance(CurrencyId)
    End Function
    ''' <summary>
    ''' Recomputes TotalCredits and TotalBalance from zero. With singleClient False and clients
    ''' checked, it sums over each checked client. For example, credits of -100 and 40 add up as 100
    ''' + 40 = 140, because ClCredits makes each one positive first.
    ''' </summary>
    Private Sub MultiClientBalance(ByVal singleClient As Boolean)
        TotalCredits = 0
        TotalBalance = 0

        ' For the single-client reports, or with nothing checked, the total uses the single client
        ' in clid, which is 0 after All Clients Outstanding.
        If Not singleClient AndAlso lvClients.CheckedObjects.Count > 0 Then
            For Each clientbalance As LansaVex.client In lvClients.CheckedObjects

                Dim myclient As New LansaVex.client(clientbalance.clientid, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing)

                TotalCredits = TotalCredits + ClCredits(clientbalance.clientid)
                TotalBalance = TotalBalance + ClBalance(clientbalance.clientid)
            Next
        Else
            TotalCredits = TotalCredits + ClCredits(clid)
        End If


    End Sub
    Private Sub loadclients()
        cb.loadclients(cboClients)
    End Sub
    ''' <summary>
    ''' Writes a single row holding the picker dates, read straight from dtpfrom and dtpto rather
    ''' than from the fields. Any error leaves the table empty without a message.
    ''' </summary>
    Public Sub Dates()
        Try
            Me.dsInvoice.dtDates.Clear()
            Dim myco As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim myrow As DataRow = Me.dsInvoice.Tables("dtDates").NewRow()
            myrow.Item("datefrom") = dtpfrom.Value.Date
            myrow.Item("dateto") = dtpto.Value.Date
            Me.dsInvoice.dtDates.Rows.Add(myrow)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Runs MultiClientBalance first, then replaces dtClientAmounts with one row holding the credit
    ''' total. Errors while building the row are swallowed.
    ''' </summary>
    Public Sub FillTotalCredits(Optional ByVal singleClient As Boolean = False)
        MultiClientBalance(singleClient)
        Try
            Me.dsInvoice.dtClientAmounts.Clear()
            Dim myco As DataColumn = Me.dsInvoice.Tables("dtClientAmounts").Columns(0)
            Dim myrow As DataRow = Me.dsInvoice.Tables("dtClientAmounts").NewRow()
            myrow.Item("TotalCredits") = TotalCredits
            Me.dsInvoice.dtClientAmounts.Rows.Add(myrow)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Single-client version of the open-invoice query using clid. It clears the table first, so
    ''' its rows replace any earlier report's rows.
    ''' </summary>
    Public Sub fillDT()
        Dim cm As New MySqlCommand

        Try
            'This lets you call a command, try to run it and catch
            'errors and put the result in a dataset

            Try
                Me.dsInvoice.dtOpenInvoices.Clear()

                If mycon.connect Then

                    With cm
                        .Connection = mycon._cn
                        .CommandText = "selectOpenInvoicesByClientID"

                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pClientID", clid)
                        .Parameters.AddWithValue("pCurrencyID", CurrencyId)

                        MySqlDataAdapter1.SelectCommand = cm

                    End With


                    MySqlDataAdapter1.Fill(Me.dsInvoice.dtOpenInvoices)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        Finally

            ' A new command is made on each call, so its parameters need no clearing before
            ' disposal.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Same as fillDT but calls selectAllInvoicesByClientID, filling the same dtOpenInvoices table.
    ''' </summary>
    Public Sub fillDTAllInvoices()
        Dim cm As New MySqlCommand

        Try
            'This lets you call a command, try to run it and catch
            'errors and put the result in a dataset

            Try
                Me.dsInvoice.dtOpenInvoices.Clear()

                If mycon.connect Then

                    With cm
                        .Connection = mycon._cn
                        .CommandText = "selectAllInvoicesByClientID"

                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                        .Parameters.AddWithValue("pClientID", clid)
                        .Parameters.AddWithValue("pCurrencyID", CurrencyId)

                        MySqlDataAdapter1.SelectCommand = cm

                    End With


                    MySqlDataAdapter1.Fill(Me.dsInvoice.dtOpenInvoices)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        Finally

            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Loads currency names into dsFreight.dtCurrency through the shared adapter, replacing the
    ''' adapter's SelectCommand; errors are swallowed.
    ''' </summary>
    Public Sub currency()
        Dim cm As New MySqlCommand

        Try
            'This lets you call a command, try to run it and catch
            'errors and put the result in a dataset

            Try
                If mycon.connect Then

                    With cm
                        .Connection = mycon._cn
                        .CommandText = "select currencyname from currency"

                        .CommandType = CommandType.Text

                        MySqlDataAdapter1.SelectCommand = cm

                    End With


                End If
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            Catch ex As Exception
            End Try

        Finally

            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Refreshes the company details table that the report header binds to; failures pass silently.
    ''' </summary>
    Private Sub companydetails()
        Dim cm As New MySqlCommand

        Try
            'This lets you call a command, try to run it and catch
            'errors and put the result in a dataset

            Try
                If mycon.connect Then

                    With cm
                        .Connection = mycon._cn
                        .CommandText = "select * from companydetails"

                        .CommandType = CommandType.Text

                        MySqlDataAdapter1.SelectCommand = cm

                    End With


                End If
                Me.dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            Catch ex As Exception
            End Try

        Finally

            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Single-client open-invoice report. The dates are copied first because fillDT reads the
    ''' fields, not the pickers. FillTotalCredits(True) totals only the client in clid.
    ''' RefreshReport comes last so the viewer renders the freshly filled tables.
    ''' </summary>
    Private Sub report()
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        Me.dsInvoice.dtOpenInvoices.Clear()
        Me.dsInvoice.dtDates.Clear()
        companydetails()
        Dates()
        fillDT()
        FillTotalCredits(True)
        loadBanks()

        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Same sequence as report but fills with all invoices instead of open ones.
    ''' </summary>
    Private Sub reportAllInvoices()
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        Me.dsInvoice.dtOpenInvoices.Clear()
        Me.dsInvoice.dtDates.Clear()
        companydetails()
        Dates()
        fillDTAllInvoices()
        FillTotalCredits(True)
        loadBanks()

        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Reruns the single-client report whenever the viewer raises its refresh event, so the
    ''' viewer's own refresh pulls fresh data.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub dtpto_ValueChanged(sender As Object, e As EventArgs) Handles dtpto.ValueChanged

    End Sub

    ''' <summary>
    ''' Quick date ranges. Each choice sets both pickers and then clicks Refresh, which runs the
    ''' single-client report. Text that matches no branch changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try


            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim first, end_this_month As New Date
                Dim mDays As Integer
                ' In a 30-day month this gives day 1 to day 30 of the current month.
                mDays = Date.DaysInMonth(Now.Year, Now.Month)
                first = New Date(Now.Year, Now.Month, 1)
                end_this_month = New Date(Now.Year, Now.Month, mDays)

                dtpfrom.Value = first
                dtpto.Value = end_this_month
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim first, end_this_month As New Date
                first = New Date(Now.Year, Now.Month, 1)
                end_this_month = Date.Today

                dtpfrom.Value = first
                dtpto.Value = end_this_month
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so the result is the last tick of the previous day; the
                ' report paths take .Date of the pickers, which turns it back into yesterday's
                ' date.
                Dim ts As New TimeSpan(1)
                Dim yesterday As Date = Now.Date.Subtract(ts)
                dtpfrom.Value = yesterday
                dtpto.Value = yesterday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim first, end_this_month As New Date
                Dim mDays As Integer
                ' In January this yields 0, which wraps to December of the previous year.
                Dim intLastMonth As Integer = Now.Month - 1
                Dim intYear As Integer
                If intLastMonth = 0 Then
                    intLastMonth = 12
                    intYear = Now.Year - 1
                Else
                    intYear = Now.Year
                End If
                first = New Date(intYear, intLastMonth, 1)
                mDays = Date.DaysInMonth(intYear, intLastMonth)
                end_this_month = New Date(intYear, intLastMonth, mDays)
                dtpfrom.Value = first
                dtpto.Value = end_this_month
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim first, lastyear As New Date
                first = New Date(Now.Year, 1, 1)
                lastyear = New Date(Now.Year, 12, 31)
                dtpfrom.Value = first
                dtpto.Value = lastyear
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim firstlastyear, lastlastyear As New Date
                firstlastyear = New Date(Now.Year - 1, 1, 1)
                lastlastyear = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = firstlastyear
                dtpto.Value = lastlastyear
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim first, lastyear As New Date
                first = New Date(Now.Year, 1, 1)
                lastyear = Date.Today
                dtpfrom.Value = first
                dtpto.Value = lastyear
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim firstlastyear, lastlastyear As New Date
                firstlastyear = New Date(Now.Year - 1, 1, 1)
                ' Same day one year back; Date.AddYears moves 29 February to 28 February.
                lastlastyear = Date.Today.AddYears(-1)
                dtpfrom.Value = firstlastyear
                dtpto.Value = lastlastyear
                btnRefresh.PerformClick()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps from no later than to by pulling to forward when from is moved past it.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            If (dtpto.Value < dtpfrom.Value) Then
                dtpto.Value = dtpfrom.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The mirror rule: moving to before from pulls from back to match.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If (dtpto.Value < dtpfrom.Value) Then
                dtpfrom.Value = dtpto.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Choosing a client stores its id and reruns the report at once; the cast assumes the combo
    ''' holds LansaVex.client items.
    ''' </summary>
    Private Sub cboClients_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClients.SelectedIndexChanged
        clid = CType(cboClients.SelectedItem, LansaVex.client).clientid
        report()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()
    End Sub
    ''' <summary>
    ''' Refills the bank name table through the selectBank stored procedure; errors leave it empty
    ''' without a message.
    ''' </summary>
    Private Sub loadBanks()
        Dim cm As New MySqlCommand
        Try
            Me.DAccounting.dtBankName.Clear()


            If mycon.connect Then
                With cm
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBank"
                End With
                MySqlDataAdapter1.SelectCommand = cm

            End If
            MySqlDataAdapter1.Fill(Me.DAccounting.dtBankName)

        Catch ex As Exception

        Finally
            cm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Multi-client open-invoice report. dtOpenInvoices is not cleared here because fillMultiDT
    ''' clears it. FillTotalCredits runs with its default of False, so the total sums every checked
    ''' client.
    ''' </summary>
    Private Sub btnMultiClients_Click(sender As Object, e As EventArgs) Handles btnMultiClients.Click
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date

        Me.dsInvoice.dtDates.Clear()

        companydetails()
        Dates()
        fillMultiDT()
        FillTotalCredits()
        loadBanks()

        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Runs the single-client report with client id 0 sent as pClientID.
    ''' </summary>
    Private Sub btnAllClients_Click(sender As Object, e As EventArgs) Handles btnAllClients.Click
        clid = 0
        report()
    End Sub

    ''' <summary>
    ''' Stores the chosen currency and reloads the deposit account combo for it. The new currency
    ''' only takes effect at the next report, and a failed cast is ignored.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            CurrencyId = CType(cboCurrency.SelectedItem, LansaVex.freightcurrency).freightcurrencyid
            cb.SelectCustomerDepositAccount(cboDepositAccount, CurrencyId)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the chosen account item's details into the deposit fields. The item name, when it is
    ''' not empty, replaces the account name used by the credit lookups. For example, an item named
    ''' "Client Deposits" under an account "Liabilities" sends "Client Deposits".
    ''' </summary>
    Private Sub cboDepositAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDepositAccount.SelectedIndexChanged
        If cboDepositAccount.Text <> "" Then
            DraccType_Dep = CType(cboDepositAccount.SelectedItem, LansaVex.accountItem).Account.accountType
            DrAccountID_Dep = CType(cboDepositAccount.SelectedItem, LansaVex.accountItem).Account.accountId
            DrAccountItemID_Dep = CType(cboDepositAccount.SelectedItem, LansaVex.accountItem).AccountItemId
            DraccountItemName_Dep = CType(cboDepositAccount.SelectedItem, LansaVex.accountItem).AccountItemName
            DrAccountName_Dep = CType(cboDepositAccount.SelectedItem, LansaVex.accountItem).Account.accountName
            If DraccountItemName_Dep <> "" Then
                DrAccountName_Dep = DraccountItemName_Dep
            End If

        End If
    End Sub

    ''' <summary>
    ''' Single-client report of all invoices rather than only open ones.
    ''' </summary>
    Private Sub btnAllInvoices_Click(sender As Object, e As EventArgs) Handles btnAllInvoices.Click
        reportAllInvoices()

    End Sub

    ''' <summary>
    ''' Multi-client version of the all-invoices report. It follows the btnMultiClients sequence but
    ''' fills through fillMultiDTAllInvoices.
    ''' </summary>
    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date

        Me.dsInvoice.dtDates.Clear()

        companydetails()
        Dates()
        fillMultiDTAllInvoices()
        FillTotalCredits()
        loadBanks()

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
