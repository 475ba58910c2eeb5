' A Windows form that fills report datasets and refreshes two report viewers. The first is a
' company expenses report, filtered by date range, client, currency, charge and a typed number.
' The second is a client report with its own date pickers. Combo selections and date presets only
' update private filter fields and picker values, and nothing is queried until a report button is
' clicked. Each report button clears and refills its heading tables before refreshing its viewer.
' Both queries share one data adapter and one connection object, and each query closes the
' connection in its Finally block.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UICompanyExpensesReport
    ''' <summary>
    ''' The connection wrapper used by both queries. Each query calls connect first and closes the
    ''' underlying connection afterwards, so no connection is held between report runs.
    ''' </summary>
    Private mycon As New conn
    ''' <summary>
    ''' The client, charge and currency filters sent to the stored procedure. The client and charge
    ''' ids go back to 0 whenever their lists are reloaded, and stay 0 until the user picks an item
    ''' again.
    ''' </summary>
    Dim ClientID As Integer = 0
    Dim AccItemID As Integer = 0
    Dim chargeID As Integer = 0
    ''' <summary>
    ''' The report heading copied into dtTitle. Both report buttons set it to an empty string before
    ''' building the title row.
    ''' </summary>
    Dim myTitle As String = ""
    Dim hseBL As String = CStr(0)
    Dim CurrencyId As Integer
    ''' <summary>
    ''' This loader is kept for the currency and charge lists, while loadClients creates a fresh
    ''' loader each time.
    ''' </summary>
    Dim cb As New loadsticombos
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal acc As String)
        InitializeComponent()
    End Sub
    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub
    Private Sub UIAccountTransactions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default currency is read after the list is filled, so its id and name override any
        ' selection change raised while the combo loads.
        loadcurrencies()
        Dim cur As New currency(0, "")
        Dim myur As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Nothing, 0)
        cur = cur.selectcurrency
        CurrencyId = cur.currencyid
        cboCurrency.Text = cur.currencyname
        loadCharges()
        loadClients()

    End Sub
    Private Sub loadClients()
        Dim s As New loadsticombos
        s.loadclients(cboClient)
        ClientID = 0
    End Sub
    Private Sub loadCharges()
        cb.loadcharges(cboCharge)
        chargeID = 0
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                ' Because the adapter is shared, its SelectCommand is replaced here and again in
                ' loadstatementAccount, so the two fills have to run one after the other.
                MySqlDataAdapter1.SelectCommand = cmd
                ' Clearing first keeps a single set of company rows across repeated report runs.
                dsReports.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsReports.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub Dates()
        Try
            ' Clearing before adding keeps exactly one from/to row. If adding fails, the exception
            ' is swallowed and the table stays empty.
            dsReports.dtDates.Clear()
            Dim column As DataColumn
            column = dsReports.Tables("dtDates").Columns(0)
            Dim row As DataRow = dsReports.Tables("dtDates").NewRow
            ' The dates are stored as strings from Date.ToString, so their format follows the
            ' current culture. DatesClient stores Date values instead.
            row.Item("datefrom") = dtpfrom.Value.Date.ToString
            row.Item("dateto") = dtpto.Value.Date.ToString
            dsReports.dtDates.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Sub Titles()
        Try
            'this table is for the report's headings
            dsReports.dtTitle.Clear()
            Dim column As DataColumn
            column = dsReports.Tables("dtTitle").Columns(0)
            Dim row As DataRow = dsReports.Tables("dtTitle").NewRow
            ' Titles writes one heading row from myTitle, which both report buttons reset to an
            ' empty string just before.
            row.Item("Title") = myTitle
            dsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim thismonth As Integer
        Dim dayst As Integer
        Dim dayln As Integer
        Dim dateFrom As New Date
        Dim dateto As New Date

        ' Each preset writes both pickers directly, and text that matches no preset leaves them
        ' unchanged. Every range is built from the machine clock's current date.
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
        ElseIf cboDate.Text = "This month" Then
            dayst = 1
            dayln = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            dateFrom = New Date(Now.Year, Now.Month, 1)
            dateto = New Date(Now.Year, Now.Month, dayln)
            dtpfrom.Value = dateFrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "This month to date" Then
            dayst = 1
            dayln = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            dateFrom = New Date(Now.Year, Now.Month, 1)
            dateto = Date.Today
            dtpfrom.Value = dateFrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "Yesterday" Then
            Dim oneday = New TimeSpan(1)
            dateFrom = Now.Date.Subtract(oneday)
            dtpfrom.Value = dateFrom
            dtpto.Value = dateFrom
        ElseIf cboDate.Text = "Last month" Then
            ' Worked case: in January subt is 0, so the range becomes 1 to 31 December of the
            ' previous year. In March it runs from 1 February to DaysInMonth(year, 2), which is
            ' the 28th or 29th.
            Dim subt As Integer
            dayst = 1
            subt = Now.Month - 1
            If subt = 0 Then
                thismonth = 12
                dayln = System.DateTime.DaysInMonth(Now.Year - 1, thismonth)
                dateFrom = New Date(Now.Year - 1, thismonth, 1)
                dateto = New Date(Now.Year - 1, thismonth, dayln)
            Else
                dayln = System.DateTime.DaysInMonth(Now.Year, subt)
                dateFrom = New Date(Now.Year, subt, 1)
                dateto = New Date(Now.Year, subt, dayln)
            End If
            dtpfrom.Value = dateFrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "This year" Then
            ' This year covers the whole calendar year, so the end date can lie after today.
            dateFrom = New Date(Now.Year, 1, 1)
            dateto = New Date(Now.Year, 12, 31)
            dtpfrom.Value = dateFrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "Last year" Then
            dateFrom = New Date(Now.Year - 1, 1, 1)
            dateto = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = dateFrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "This year to date" Then
            dateFrom = New Date(Now.Year, 1, 1)
            dateto = Date.Today
            dtpfrom.Value = dateFrom
            dtpto.Value = dateto
        ElseIf cboDate.Text = "Last year to date" Then
            dateFrom = New Date(Now.Year - 1, 1, 1)
            ' The range ends on today's day and month one year back. In mid March it runs from 1
            ' January to mid March of the previous year.
            dateto = Date.Today.AddYears(-1)
            dtpfrom.Value = dateFrom
            dtpto.Value = dateto
        End If

    End Sub
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try

            ' This runs only when the calendar drop-down closes. It pushes the end date forward so
            ' the range never ends before it starts.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try

            ' This mirrors dtpFrom_CloseUp: an end date earlier than the start drags the start
            ' date back to it.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboCharge_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCharge.SelectedIndexChanged
        Try
            ' Choosing a charge clears txtNumber, which is sent as pBLNo, so an earlier number
            ' filter is not combined with the new charge.
            chargeID = CType(cboCharge.SelectedItem, charge).chargeid
            txtNumber.Text = ""
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnClientReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientReport.Click
        ' The client report refreshes ReportViewer2 from company details, the dsInvoice dates and
        ' the dsReports title. It runs no expenses query.
        myTitle = ""
        companydetails()
        DatesClient()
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
    ''' These are the same presets as cboDate_SelectionChangeCommitted, applied to the client tab's
    ''' pickers. Editing one list means editing the other to keep the two tabs alike.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClientDate.SelectionChangeCommitted
        Dim thismonth As Integer
        Dim dayst As Integer
        Dim dayln As Integer
        Dim dateFrom As New Date
        Dim dateto As New Date

        If cboClientDate.Text = "Today" Then
            dtpClientfrom.Value = Now.Date
            dtpClientto.Value = Now.Date
        ElseIf cboClientDate.Text = "This month" Then
            dayst = 1
            dayln = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            dateFrom = New Date(Now.Year, Now.Month, 1)
            dateto = New Date(Now.Year, Now.Month, dayln)
            dtpClientfrom.Value = dateFrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "This month to date" Then
            dayst = 1
            dayln = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            dateFrom = New Date(Now.Year, Now.Month, 1)
            dateto = Date.Today
            dtpClientfrom.Value = dateFrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "Yesterday" Then
            Dim oneday = New TimeSpan(1)
            dateFrom = Now.Date.Subtract(oneday)
            dtpClientfrom.Value = dateFrom
            dtpClientto.Value = dateFrom
        ElseIf cboClientDate.Text = "Last month" Then
            Dim subt As Integer
            dayst = 1
            subt = Now.Month - 1
            If subt = 0 Then
                thismonth = 12
                dayln = System.DateTime.DaysInMonth(Now.Year - 1, thismonth)
                dateFrom = New Date(Now.Year - 1, thismonth, 1)
                dateto = New Date(Now.Year - 1, thismonth, dayln)
            Else
                dayln = System.DateTime.DaysInMonth(Now.Year, subt)
                dateFrom = New Date(Now.Year, subt, 1)
                dateto = New Date(Now.Year, subt, dayln)
            End If
            dtpClientfrom.Value = dateFrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "This year" Then
            dateFrom = New Date(Now.Year, 1, 1)
            dateto = New Date(Now.Year, 12, 31)
            dtpClientfrom.Value = dateFrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "Last year" Then
            dateFrom = New Date(Now.Year - 1, 1, 1)
            dateto = New Date(Now.Year - 1, 12, 31)
            dtpClientfrom.Value = dateFrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "This year to date" Then
            dateFrom = New Date(Now.Year, 1, 1)
            dateto = Date.Today
            dtpClientfrom.Value = dateFrom
            dtpClientto.Value = dateto
        ElseIf cboClientDate.Text = "Last year to date" Then
            dateFrom = New Date(Now.Year - 1, 1, 1)
            dateto = Date.Today.AddYears(-1)
            dtpClientfrom.Value = dateFrom
            dtpClientto.Value = dateto
        End If
    End Sub
    Private Sub dtpClientFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpClientfrom.CloseUp
        Try

            ' The same ordering rule as dtpFrom_CloseUp, applied to the client tab.
            If dtpClientto.Value < dtpClientfrom.Value Then
                dtpClientto.Value = dtpClientfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpClientTo_CloseUp(sender As Object, e As EventArgs) Handles dtpClientto.CloseUp
        Try

            If dtpClientto.Value < dtpClientfrom.Value Then
                dtpClientfrom.Value = dtpClientto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub TitlesClient()
        Try
            'this table is for the report's headings
            dsReports.dtTitle.Clear()
            Dim column As DataColumn
            column = dsReports.Tables("dtTitle").Columns(0)
            Dim row As DataRow = dsReports.Tables("dtTitle").NewRow
            row.Item("Title") = myTitle
            dsReports.dtTitle.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Private Sub cboCurrency_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectedIndexChanged
        ' The currency filter takes freightcurrencyid from the chosen item, unlike the load
        ' handler, which takes currencyid from selectcurrency.
        CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
    End Sub

    Private Sub lnkRefreshClient_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshClient.LinkClicked
        loadClients()
        ClientID = 0
    End Sub

    Private Sub lnkRefreshCharges_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshCharges.LinkClicked
        loadCharges()
        chargeID = 0
    End Sub

    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        ' Like the charge combo, picking a client clears txtNumber.
        ClientID = CType(cboClient.SelectedItem, client).clientid
        txtNumber.Text = ""
    End Sub

    Private Sub txtNumber_TextChanged(sender As Object, e As EventArgs) Handles txtNumber.TextChanged

    End Sub

    Async Function loadstatementAccount() As Task(Of Integer)
        Dim cmd As New MySqlCommand
        Try
            ' The table is cleared before connecting, so a failed connection or query leaves no
            ' rows from an earlier run.
            dsReports.dtCompanyExpenses.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectCompanyExpenses"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part of each picker is sent, which matches the whole-day
                    ' ranges set by the presets.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientId", ClientID)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                    .Parameters.AddWithValue("pChargeId", chargeID)
                    ' An empty text box is sent as an empty string.
                    .Parameters.AddWithValue("pBLNo", txtNumber.Text)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Returns the number of rows FillAsync added to dtCompanyExpenses.
            Return Await MySqlDataAdapter1.FillAsync(dsReports.dtCompanyExpenses)
        Catch ex As Exception
            ' On any exception the caller receives 0, the Integer default for Nothing, and no
            ' message is shown. btnReport_Click ignores the result anyway.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' This is an Async Sub so the form stays responsive while FillAsync runs. The await makes
    ''' Titles and RefreshReport wait for the expense rows. companydetails fills synchronously, so
    ''' it finishes before the expenses query takes over the shared adapter.
    ''' </summary>
    Private Async Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        myTitle = ""
        companydetails()
        Dates()
        Await loadstatementAccount()
        Titles()
        ReportViewer1.RefreshReport()
    End Sub
End Class
