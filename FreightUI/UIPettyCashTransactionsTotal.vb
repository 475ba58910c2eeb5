' Produces a petty cash statement report for a chosen petty cash account, currency and date range.
' On load it fills the currency and account combos, and picking a currency reloads the accounts
' for it. Picking an account sets pAccId, the id passed to the stored procedure. Report fills
' three dataset tables (company details, statement rows and the from/to dates), then refreshes the
' viewer. The date preset combo sets both pickers and clicks the report button, while the pickers'
' close-up handlers keep the from date no later than the to date.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIPettyCashTransactionsTotal

    Dim mycon As New conn
    Private bnkid As Integer
    Private AccItemID As Integer
    Private AccID As Integer
    ''' <summary>
    ''' Starts at 1, so the first account list loaded on form load is filtered by currency 1 until
    ''' the user picks another currency.
    ''' </summary>
    Private CurrencyId As Integer = 1
    ''' <summary>
    ''' Holds the account item id when it is positive, otherwise the account id. It stays 0 until an
    ''' account is selected.
    ''' </summary>
    Private pAccId As Integer
    Private cb As New loadsticombos

    Private Sub UIPettyCashTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PettyCashAccounts()
        loadcurrencies()
    End Sub
    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub
    Private Sub PettyCashAccounts()
        cb.loadPettyCashAccounts(cboPettyCashAccounts, CurrencyId)
    End Sub

    Public Sub loadstatement()
        Dim cmd As New MySqlCommand
        Try
            ' Cleared first because Fill adds rows to the existing table, so each run would
            ' otherwise append to the previous result.
            Me.dsReports.dtBankTransactions.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    ' The radio button only chooses between the detailed and the summary
                    ' procedure. Both get the same three parameters and fill the same table.
                    If rbTransactions.Checked = True Then
                        .CommandText = "selectPettycashAccountTransactionsBL1"
                    Else
                        .CommandText = "selectPettycashAccountTransactionsSummary"
                    End If
                    .CommandType = CommandType.StoredProcedure
                    ' .Date drops the time of day, so both bounds are sent as midnight dates
                    ' whatever time the pickers hold.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccItemID", pAccId)
                End With
                ' The adapter is shared with companydetails, so each method sets its own
                ' SelectCommand just before filling.
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtBankTransactions)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs even when the fill throws. If connect returned False, Connection was never set
            ' and only the command is disposed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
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
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.dsReports.dtCompanyDetails.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Puts a single row holding the picker dates, as strings, into dtDates for the report. Any
    ''' error is swallowed, so the report still refreshes.
    ''' </summary>
    Sub Dates()
        Try
            Me.dsReports.dtDates.Clear()
            Dim column = Me.dsReports.Tables("dtDates").Columns(0)
            Dim newRow = Me.dsReports.Tables("dtDates").NewRow
            newRow("datefrom") = dtpfrom.Value.Date.ToString
            newRow("dateto") = dtpto.Value.Date.ToString
            Me.dsReports.dtDates.Rows.Add(newRow)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Each preset sets both pickers and then clicks the report button, which reloads the data.
    ''' Text matching no preset leaves everything unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim lastmnth As Integer
        Dim lastyr As Integer
        Dim days As Integer
        Dim fromdte As Date
        Dim todte As Date

        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This month" Then
            lastmnth = 1
            days = DateTime.DaysInMonth(Now.Year, Now.Month)
            fromdte = New Date(Now.Year, Now.Month, 1)
            todte = New Date(Now.Year, Now.Month, days)
            dtpfrom.Value = fromdte

            dtpto.Value = todte
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            lastmnth = 1
            days = DateTime.DaysInMonth(Now.Year, Now.Month)
            fromdte = New Date(Now.Year, Now.Month, 1)
            todte = Date.Today
            dtpfrom.Value = fromdte
            dtpto.Value = todte
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick, so fromdte is the last instant of yesterday. Later .Date
            ' calls reduce it to yesterday's date.
            Dim ts As New TimeSpan(1)
            fromdte = Now.Date.Subtract(ts)
            dtpfrom.Value = fromdte
            dtpto.Value = fromdte
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last month" Then
            lastmnth = 1
            ' In January this gives 0, which wraps to December of the previous year. For example,
            ' month 1 of year Y yields 1 December to 31 December of Y-1.
            lastmnth = Now.Month - 1
            If lastmnth = 0 Then

                lastyr = Now.Year - 1
                lastmnth = 12
            Else
                lastyr = Now.Year
            End If
            fromdte = New Date(lastyr, lastmnth, 1)
            days = DateTime.DaysInMonth(lastyr, lastmnth)
            todte = New Date(lastyr, lastmnth, days)

            dtpfrom.Value = fromdte

            dtpto.Value = todte
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year" Then
            fromdte = New Date(Now.Year, 1, 1)
            todte = New Date(Now.Year, 12, 31)

            dtpfrom.Value = fromdte

            dtpto.Value = todte
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year" Then
            fromdte = New Date(Now.Year - 1, 1, 1)
            todte = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = fromdte
            dtpto.Value = todte
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year to date" Then

            fromdte = New Date(Now.Year, 1, 1)
            todte = Date.Today
            dtpfrom.Value = fromdte
            dtpto.Value = todte
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year to date" Then

            fromdte = New Date(Now.Year - 1, 1, 1)
            ' Same day and month one year back. AddYears maps 29 February to 28 February.
            todte = Date.Today.AddYears(-1)

            dtpfrom.Value = fromdte
            dtpto.Value = todte
            btnReport.PerformClick()

        End If
    End Sub
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try

            ' Closing the from picker pushes the to date forward, while closing the to picker
            ' pulls the from date back, so the range never inverts.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The three tables are filled before RefreshReport so the viewer renders the current
    ''' selection. The viewer's own refresh button also comes through here.
    ''' </summary>
    Private Sub report()
        Me.companydetails()
        Me.loadstatement()
        Me.Dates()

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Call report()
    End Sub
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Call report()
    End Sub



    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        ' Changing currency rebuilds the account list for that currency. pAccId keeps its last
        ' value until an account selection event updates it.
        CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
        PettyCashAccounts()
    End Sub

    Private Sub cboPettyCashAccounts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPettyCashAccounts.SelectedIndexChanged
        AccItemID = CType(cboPettyCashAccounts.SelectedItem, accountItem).AccountItemId
        AccID = CType(cboPettyCashAccounts.SelectedItem, accountItem).Account.accountId
        ' An account item with id 5 sends 5. An entry with item id 0 and account id 12 sends 12
        ' instead.
        If AccItemID > 0 Then
            pAccId = AccItemID
        Else
            pAccId = AccID
        End If

    End Sub
End Class
