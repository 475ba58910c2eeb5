''' <summary>
''' Windows form that reports invoice taxes and levies for a date range and a currency. The range
''' comes from two date pickers, set by hand or by a preset in cboDate, and the currency comes from
''' cboCurrency. report() fills three tables and then redraws ReportViewer1: company details, the
''' statement rows and a single date-range row. companydetails and loadstatement share the
''' connection wrapper mycon and the adapter MySqlDataAdapter1. Each of them sets the adapter's
''' SelectCommand itself before calling Fill.
''' </summary>
Public Class UIInvoiceTaxesAndLevies
    Dim mycon As New LansaVex.conn
    Dim bnkid As Integer
    Dim AccItemID As Integer
    ''' <summary>
    ''' Starts at 1, is replaced on load by the result of selectcurrency, and is replaced again
    ''' whenever cboCurrency changes; loadstatement sends it as pCurrencyId.
    ''' </summary>
    Dim CurrencyId As Integer = 1
    Private Sub UIPettyCashTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadcurrencies()
        Dim decurrency As New LansaVex.currency(0, "")
        Dim deClient As New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0.0, 1, "", New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0.0, False, "", "", Nothing, 0.0)
        ' Sets only the combo's Text, not its selected item, so CurrencyId at this point comes
        ' from selectcurrency and not from a combo entry.
        decurrency = decurrency.selectcurrency
        CurrencyId = decurrency.currencyid
        cboCurrency.Text = decurrency.currencyname
    End Sub
    Private Sub loadcurrencies()
        Dim LoadStiCombo As New loadsticombos
        LoadStiCombo.loadfreightcurrencies(cboCurrency)
    End Sub
    ''' <summary>
    ''' Clears the table first so that repeated runs replace rows instead of adding to them. The
    ''' picker values are passed as .Date, so any time of day is dropped before the stored procedure
    ''' filters on them.
    ''' </summary>
    Public Sub loadstatement()
        Dim Command As New MySql.Data.MySqlClient.MySqlCommand

        Try
            'at the start of your code call clear method
            dsInvoice.dtInvoiceTaxesLevies.Clear()

            If mycon.connect() Then

                With Command
                    .Connection = mycon._cn
                    .CommandText = "SelectInvoiceTaxesAndLevies"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pCurrencyId", CurrencyId)
                End With

                ' The adapter is shared with companydetails, so the command is reassigned here
                ' before every Fill.
                MySqlDataAdapter1.SelectCommand = Command
                MySqlDataAdapter1.Fill(dsInvoice.dtInvoiceTaxesLevies)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Connection is assigned only when connect() succeeds, so this check skips Close when
            ' there is nothing to close; it still closes after a failed query.
            If Command.Connection IsNot Nothing Then
                Command.Connection.Close()
            End If
            Command.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads every row of companydetails into dsReports for the report, clearing the table just
    ''' before Fill so it holds only the latest read.
    ''' </summary>
    Private Sub companydetails()
        Dim Command As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect() Then

                With Command
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = Command
                dsReports.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsReports.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If Command.Connection IsNot Nothing Then
                Command.Connection.Close()
            End If
            Command.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes one row holding the chosen range as text for the report to display; any error here is
    ''' swallowed without a message.
    ''' </summary>
    Public Sub Dates()
        Try
            'at the start of your code call clear method
            dsReports.dtDates.Clear()
            Dim sparam As System.Data.DataColumn = dsReports.Tables("dtDates").Columns(0)
            Dim custrow As DataRow = dsReports.Tables("dtDates").NewRow
            ' ToString formats the date using the current culture, so the text shown depends on
            ' the machine's settings.
            custrow.Item("datefrom") = dtpfrom.Value.Date.ToString
            custrow.Item("dateto") = dtpto.Value.Date.ToString
            dsReports.dtDates.Rows.Add(custrow)
        Catch
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Each preset sets both pickers and then runs the report through btnReport, so this handler
    ''' loads data in the same way as a manual click.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim month, givenmonth, numberofdays As Integer
        Dim startdate, enddate As DateTime
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            givenmonth = 1
            ' DaysInMonth gives the last day of the current month, for example 28 or 29 for
            ' February, so the range ends on that day.
            numberofdays = DateTime.DaysInMonth(Now.Year, Now.Month)
            startdate = New DateTime(Now.Year, Now.Month, 1)
            enddate = New DateTime(Now.Year, Now.Month, numberofdays)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            givenmonth = 1
            numberofdays = DateTime.DaysInMonth(Now.Year, Now.Month)
            startdate = New DateTime(Now.Year, Now.Month, 1)
            enddate = DateTime.Today
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            Dim onedayspan As New TimeSpan(1)
            startdate = Now.Date.Subtract(onedayspan)
            dtpfrom.Value = startdate
            dtpto.Value = startdate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            givenmonth = 1
            ' In January this gives 0, which is turned into month 12 of the previous year;
            ' DaysInMonth then returns 31 for the end date.
            month = Now.Month - 1
            Dim year As Integer
            If month = 0 Then
                month = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If
            startdate = New DateTime(year, month, 1)
            numberofdays = DateTime.DaysInMonth(year, month)
            enddate = New DateTime(year, month, numberofdays)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            startdate = New DateTime(Now.Year, 1, 1)
            enddate = New DateTime(Now.Year, 12, 31)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            startdate = New DateTime(Now.Year - 1, 1, 1)
            enddate = New DateTime(Now.Year - 1, 12, 31)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            startdate = New DateTime(Now.Year, 1, 1)
            enddate = DateTime.Today
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            startdate = New DateTime(Now.Year - 1, 1, 1)
            ' The end is today's date one year back. AddYears turns a 29 February into 28 February
            ' when the earlier year has no leap day.
            enddate = DateTime.Today.AddYears(-1)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        End If
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Keeps the from date no later than the to date by pulling the to date forward to
            ' match.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' Mirror of the from-picker rule: the from date is pulled back to match an earlier to
            ' date.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The tables are filled before RefreshReport so the viewer renders the new rows and not the
    ''' previous run's data.
    ''' </summary>
    Private Sub report()
        companydetails()
        loadstatement()
        Dates()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        report()
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        ' Items come from loadfreightcurrencies, so each one is cast to freightcurrency for its
        ' id; changing the selection reruns the report at once.
        CurrencyId = CType(cboCurrency.SelectedItem, LansaVex.freightcurrency).freightcurrencyid
        report()
    End Sub
End Class
