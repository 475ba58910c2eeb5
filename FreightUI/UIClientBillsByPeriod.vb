' Shows client invoices and their detail lines for a chosen date range in two report viewers. The
' range comes from two date pickers, set by hand or by a preset in the combo box that fills both
' pickers and then clicks Refresh. report() copies the picker dates into the datefrom and dateto
' fields. It then reloads the currency, company, single-row dates, invoice and detail tables and
' refreshes both viewers. All loads share one connection wrapper and one data adapter, and each
' load points the adapter at its own command before filling.
Imports Microsoft.Reporting.WinForms
Imports Stimulsoft.Controls

Public Class UIClientBillsByPeriod
    ''' <summary>
    ''' Every load method asks this wrapper to connect, uses its _cn as the command connection, and
    ''' closes that connection in Finally.
    ''' </summary>
    Dim mycon As New LansaVex.conn()
    ''' <summary>
    ''' These are the range sent to both stored procedures; report() overwrites them from the
    ''' pickers before any fill runs.
    ''' </summary>
    Dim datefrom, dateto As Date

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Opens the form on a given range; Load then runs report(), which reads these picker values
    ''' back.
    ''' </summary>
    Public Sub New(ByVal fromdate As Date, ByVal todate As Date)

        ' This call is required by the designer.
        InitializeComponent()

        ' Only the date part is kept; the pickers are set too, since report() overwrites both
        ' fields from the pickers on every refresh.
        datefrom = fromdate.Date
        dateto = todate.Date
        dtpfrom.Value = datefrom
        dtpto.Value = dateto
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Matches the combo text exactly, so unmatched text changes nothing. Each branch sets both
    ''' pickers and clicks Refresh so report() reloads. Any exception is swallowed.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                Dim fdate, ldate As Date
                Dim days, mtha, yr, fday As Integer
                fday = 1
                yr = Now.Year
                mtha = Now.Month
                ' days is the month length and becomes the last day, so a 29-day February gives a
                ' range of the 1st to the 29th.
                days = Date.DaysInMonth(yr, mtha)
                yr = Now.Year
                mtha = Now.Month
                fdate = New Date(yr, mtha, 1)
                yr = Now.Year
                mtha = Now.Month
                ldate = New Date(yr, mtha, days)
                dtpfrom.Value = fdate
                dtpto.Value = ldate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                Dim fdate, ldate As Date
                Dim days, mtha, yr, fday As Integer
                fday = 1
                yr = Now.Year
                mtha = Now.Month
                days = Date.DaysInMonth(yr, mtha)
                yr = Now.Year
                mtha = Now.Month
                fdate = New Date(yr, mtha, 1)
                ldate = Date.Today
                dtpfrom.Value = fdate
                dtpto.Value = ldate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, not one day. Subtracting it from today's midnight gives
                ' 23:59:59.9999999 of the previous day, and report() keeps only .Date, so the
                ' range becomes yesterday.
                Dim i As New TimeSpan(1)
                Dim d As Date
                d = Now.Date
                d = d.Subtract(i)
                dtpfrom.Value = d
                dtpto.Value = d
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                Dim fdate, ldate As Date
                Dim days, mtha, yr, fday As Integer
                fday = 1
                ' Wraps the year: in January, month 0 becomes 12 and the year drops by one, giving
                ' 1 to 31 December of the previous year.
                mtha = Now.Month - 1
                If mtha = 0 Then
                    mtha = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If
                fdate = New Date(yr, mtha, 1)
                days = Date.DaysInMonth(yr, mtha)
                ldate = New Date(yr, mtha, days)
                dtpfrom.Value = fdate
                dtpto.Value = ldate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                Dim fdate, ldate As Date

                fdate = New Date(Now.Year, 1, 1)
                ldate = New Date(Now.Year, 12, 31)
                dtpfrom.Value = fdate
                dtpto.Value = ldate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                Dim fdate, ldate As Date
                fdate = New Date(Now.Year - 1, 1, 1)
                ldate = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = fdate
                dtpto.Value = ldate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                Dim fdate, ldate As Date

                fdate = New Date(Now.Year, 1, 1)
                ldate = Date.Today

                dtpfrom.Value = fdate
                dtpto.Value = ldate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                Dim fdate, ldate As Date
                fdate = New Date(Now.Year - 1, 1, 1)
                ' Ends on today's day and month one year back; AddYears turns 29 February into 28
                ' February.
                ldate = Date.Today.AddYears(-1)
                dtpfrom.Value = fdate
                dtpto.Value = ldate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds the one-row dtDates table that carries the range to the report. It reads the pickers'
    ''' date parts rather than the fields and ignores any error.
    ''' </summary>
    Public Sub Dates()
        Try
            Dim newrowr As DataRow
            dsInvoice.dtDates.Clear()
            Dim dateCol As DataColumn
            dateCol = dsInvoice.Tables("dtDates").Columns(0)
            newrowr = dsInvoice.Tables("dtDates").NewRow
            newrowr("datefrom") = dtpfrom.Value.Date
            newrowr("dateto") = dtpto.Value.Date
            dsInvoice.dtDates.Rows.Add(newrowr)

        Catch ex As Exception

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Loads all data once. The second viewer is refreshed again after report() has already
    ''' refreshed it.
    ''' </summary>
    Private Sub UIOpenInvoices_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()
        ReportViewer2.RefreshReport()
    End Sub

    ''' <summary>
    ''' Keeps from no later than to: closing the From picker past the To date moves To forward to
    ''' match.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the From rule: a To date earlier than From pulls From back to it.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Calls the invoice stored procedure with the datefrom and dateto fields, so these must be set
    ''' first, as report() does. Errors appear in a message box, and the connection is closed in
    ''' Finally.
    ''' </summary>
    Public Sub fillDT()
        Dim sqlcomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsInvoice.dtOpenInvoices.Clear()
            If mycon.connect Then
                With sqlcomm
                    .Connection = mycon._cn
                    .CommandText = "selectClientInvoicesByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcomm
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtOpenInvoices)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as fillDT, but fills the detail-line table from its own stored procedure with
    ''' the same two range parameters.
    ''' </summary>
    Public Sub fillDTDetails()
        Dim sqlcomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            dsInvoice.dtOpenInvoicesDetails.Clear()
            If mycon.connect Then
                With sqlcomm
                    .Connection = mycon._cn
                    .CommandText = "selectClientInvoiceDetailsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcomm
            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtOpenInvoicesDetails)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads dtCurrency with every currency name; any error is silently ignored.
    ''' </summary>
    Public Sub currency()
        Dim sqlcomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With sqlcomm
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                    .Connection = mycon._cn
                End With
                MySqlDataAdapter1.SelectCommand = sqlcomm
            End If
            dsFreight.dtCurrency.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception
        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads dtCompanyDetails with all columns of companydetails for the report; errors are
    ''' ignored, as in currency().
    ''' </summary>
    Private Sub companydetails()
        Dim sqlcomm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With sqlcomm
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                    .Connection = mycon._cn
                End With
                MySqlDataAdapter1.SelectCommand = sqlcomm
            End If
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()
        End Try
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()
    End Sub

    ''' <summary>
    ''' Fields are copied first because both stored-procedure fills read them. The reference tables
    ''' and the dates row are loaded before the invoice data, and the viewers refresh only after
    ''' every table is filled.
    ''' </summary>
    Private Sub report()
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date

        'dataset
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
    ''' Rebuilds all tables whenever the first viewer's own refresh fires, so the viewer never shows
    ''' data left over from an earlier range.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged

    End Sub
End Class
