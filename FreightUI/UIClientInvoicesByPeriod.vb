' Imports System.ComponentModel
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Public Class UIClientInvoicesByPeriod
    ''' <summary>
    ''' Connection wrapper. Each fill checks connect before building its command, and the command
    ''' uses its _cn connection.
    ''' </summary>
    Private mycon As New LansaVex.conn
    ''' <summary>
    ''' Range passed to both stored procedures. report() sets these from the pickers before any fill
    ''' reads them.
    ''' </summary>
    Private datefrom As Date
    Private dateto As Date
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stores the given dates with their time part removed. Load runs report(), which replaces them
    ''' with the picker values.
    ''' </summary>
    Public Sub New(ByVal fromdate As Date, ByVal todate As Date)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        datefrom = fromdate.Date
        dateto = todate.Date
    End Sub

    ''' <summary>
    ''' Each known preset writes both pickers and then clicks refresh, so report() runs once per
    ''' committed choice. Text that matches no preset leaves the pickers alone, and any exception is
    ''' ignored.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            Dim month As Integer
            Dim days As Integer
            Dim yearnow As Integer
            Dim monthnow As Integer
            Dim mydatefrom As Date
            Dim mydateto As Date
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                monthnow = 1
                ' The end of the month comes from DaysInMonth. In February 2024 that is 29, so the
                ' range is 1 to 29 February.
                days = Date.DaysInMonth(Now.Year, Now.Month)
                mydatefrom = New Date(Now.Year, Now.Month, 1)
                mydateto = New Date(Now.Year, Now.Month, days)
                dtpfrom.Value = mydatefrom
                dtpto.Value = mydateto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then

                monthnow = 1
                days = Date.DaysInMonth(Now.Year, Now.Month)
                mydatefrom = New Date(Now.Year, Now.Month, 1)
                ' Runs from the first of the month to today rather than to the last day of the
                ' month.
                mydateto = Date.Today
                dtpfrom.Value = mydatefrom
                dtpto.Value = mydateto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                Dim yesterday As Date
                Dim oneTick As New TimeSpan(1)
                ' Subtracting one tick from today's midnight gives 23:59:59.9999999 on the
                ' previous day. report() takes .Date, so the range covers yesterday only.
                yesterday = Now.Date.Subtract(oneTick)

                dtpfrom.Value = yesterday
                dtpto.Value = yesterday
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then


                monthnow = 1
                ' In January, month 0 becomes December of the previous year. For January 2025, the
                ' range is 1 to 31 December 2024.
                month = CInt(Now.Month) - 1
                If month = 0 Then
                    month = 12
                    yearnow = CInt(Now.Year) - 1
                Else
                    yearnow = CInt(Now.Year)
                End If

                mydatefrom = New Date(yearnow, month, 1)
                days = Date.DaysInMonth(yearnow, month)
                mydateto = New Date(yearnow, month, days)
                dtpfrom.Value = mydatefrom
                dtpto.Value = mydateto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then

                mydatefrom = New Date(Now.Year, 1, 1)
                mydateto = New Date(Now.Year, 12, 31)
                dtpfrom.Value = mydatefrom
                dtpto.Value = mydateto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then

                mydatefrom = New Date(Now.Year - 1, 1, 1)
                mydateto = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = mydatefrom
                dtpto.Value = mydateto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then

                mydatefrom = New Date(Now.Year, 1, 1)
                mydateto = Date.Today
                dtpfrom.Value = mydatefrom
                dtpto.Value = mydateto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then

                mydatefrom = New Date(Now.Year - 1, 1, 1)
                ' Ends on today's date one year back. On 29 February, AddYears gives 28 February
                ' of the previous year.
                mydateto = Date.Today.AddYears(-1)
                dtpfrom.Value = mydatefrom
                dtpto.Value = mydateto
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Replaces the contents of dtDates with one row holding the picker dates, so the report can
    ''' read the range from the dataset. Errors are ignored.
    ''' </summary>
    Public Sub Dates()
        Try
            dsInvoice.dtDates.Clear()
            Dim column As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim newdipRow As DataRow = dsInvoice.Tables("dtDates").NewRow()
            newdipRow("datefrom") = dtpfrom.Value.Date
            newdipRow("dateto") = dtpto.Value.Date
            dsInvoice.dtDates.Rows.Add(newdipRow)

        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Builds the report as soon as the form opens, then refreshes the second viewer again.
    ''' </summary>
    Private Sub UIOpenInvoices_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()
        ReportViewer2.RefreshReport()
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' When the from date moves past the to date, the to date is pulled forward to match,
            ' so the range is never reversed.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' The mirror case: a to date set before the from date moves the from date back to it.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the invoice rows for the range through a stored procedure that takes pdatefrom and
    ''' pdateto. Errors are shown to the user in a message box.
    ''' </summary>
    Sub fillDT()
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsInvoice.dtOpenInvoices.Clear()
            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "selectClientInvoicesByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)

                End With
                MySqlDataAdapter1.SelectCommand = command
            End If
            ' Runs even when connect returns false, using whatever SelectCommand the adapter last
            ' held.
            MySqlDataAdapter1.Fill(dsInvoice.dtOpenInvoices)
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Closes the shared connection after each fill. Connection is Nothing when connect
            ' returned false, so the check avoids calling Close on Nothing.
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as fillDT, but it fills the detail table from the detail procedure with the
    ''' same two parameters.
    ''' </summary>
    Sub fillDTDetails()
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsInvoice.dtOpenInvoicesDetails.Clear()
            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "selectClientInvoiceDetailsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)

                End With
                MySqlDataAdapter1.SelectCommand = command
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtOpenInvoicesDetails)
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads currency names into dsFreight. Unlike the invoice fills, errors here are not shown.
    ''' </summary>
    Sub currency()
        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        Try

            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = command
            End If
            dsFreight.dtCurrency.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)

        Catch ex As Exception

        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the company details table into dsFreight, using the same pattern as currency().
    ''' Errors are ignored.
    ''' </summary>
    Private Sub companydetails()
        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        Try

            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = command
            End If
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)

        Catch ex As Exception

        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()
    End Sub

    ''' <summary>
    ''' The date fields must be set first, because fillDT and fillDTDetails read them. The fills
    ''' then run before both viewers refresh, so the reports show the newly loaded data.
    ''' </summary>
    Private Sub report()
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        dsInvoice.dtOpenInvoices.Clear()
        dsInvoice.dtDates.Clear()
        currency()
        companydetails()
        Dates()
        fillDT()
        fillDTDetails()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub

    ''' <summary>
    ''' Refreshing from the first viewer reloads every table instead of only redrawing the report.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged

    End Sub
End Class
