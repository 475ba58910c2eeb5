' Builds a per-client invoice total report for a date range taken from two date pickers. On load
' and on each refresh, the form copies the pickers into datefrom and dateto. It then fills
' currency names and company details into dsFreight, writes a one-row dtDates table holding the
' range, and fills dsInvoice.dtTotalSalesbyCustomer from the selectTotalClientInvoice stored
' procedure before redrawing ReportViewer1. All three queries share MySqlDataAdapter1, and each
' sets its own SelectCommand just before calling Fill. The preset combo box sets both pickers and
' then clicks btnRefresh, while the CloseUp handlers just keep the two pickers in order.
Imports MySql.Data.MySqlClient
Public Class UITotalInvoicebyClient
    Dim mycon As New LansaVex.conn
    Dim datefrom As Date
    Dim dateto As Date
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' InitializeComponent must run first so the pickers exist. The Load handler later reads the
    ''' pickers back, so the dates passed in here take effect through them, with any time of day
    ''' stripped.
    ''' </summary>
    Public Sub New(fromdate As Date, todate As Date)
        InitializeComponent()
        datefrom = fromdate.Date
        dateto = todate.Date
        dtpfrom.Value = datefrom
        dtpto.Value = dateto
    End Sub

    ''' <summary>
    ''' Only the two dsInvoice tables are cleared here; the dsFreight tables are filled without
    ''' clearing, whereas btnRefresh clears all four.
    ''' </summary>
    Private Sub UITotalInvoicebyClient_Load(sender As Object, e As EventArgs) Handles Me.Load
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        dsInvoice.dtTotalSalesbyCustomer.Clear()
        dsInvoice.dtDates.Clear()
        currency()
        companydetails()
        Me.Dates()
        fillDT()
        ReportViewer1.RefreshReport()

    End Sub
    Sub fillDT()
        Dim cmd As New MySqlCommand
        ' An error is shown in a message; the report then shows whatever rows the table already holds.
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTotalClientInvoice"
                    .CommandType = CommandType.StoredProcedure
                    ' Both dates reach the procedure at midnight, because Load and btnRefresh
                    ' store them via .Date.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                ' The adapter is shared with currency and companydetails, so it must be pointed at
                ' this command before Fill.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtTotalSalesbyCustomer)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' This runs on success and on error, so the connection opened by mycon.connect is
            ' closed either way.
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' If mycon.connect is not True, nothing is queried and dtCurrency keeps whatever it held.
    ''' </summary>
    Sub currency()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Adds one row of the picker dates as strings for the report's range caption. Any error is
    ''' silently ignored, leaving dtDates empty.
    ''' </summary>
    Sub Dates()

        Try

            Dim newColumn As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim row1 As DataRow = dsInvoice.Tables("dtDates").NewRow
            ' ToString formats the date by the current culture, so the caption follows the
            ' machine's regional settings.
            row1("datefrom") = dtpfrom.Value.Date.ToString
            row1("dateto") = dtpto.Value.Date.ToString
            dsInvoice.dtDates.Rows.Add(row1)

        Catch ex As Exception
        Finally
        End Try
    End Sub

    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()
        End Try
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim cmonth, cdays, cyear As Integer
            Dim Datestartprompt As Date
            Dim Dateendprompt As Date
            ' The match is on the exact display text; text matching no branch changes nothing and
            ' triggers no refresh.
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                cdays = 1
                ' Despite its name, cyear holds the day count of the month; for February 2024 it
                ' is 29, so the range ends on 29 February.
                cyear = DateTime.DaysInMonth(Now.Year, Now.Month)
                Datestartprompt = New Date(Now.Year, Now.Month, 1)
                Dateendprompt = New Date(Now.Year, Now.Month, cyear)
                dtpfrom.Value = Datestartprompt
                dtpto.Value = Dateendprompt
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                cdays = 1
                cyear = DateTime.DaysInMonth(Now.Year, Now.Month)
                Datestartprompt = New Date(Now.Year, Now.Month, 1)
                Dateendprompt = System.DateTime.Today
                dtpfrom.Value = Datestartprompt
                dtpto.Value = Dateendprompt
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' A TimeSpan of 1 is a single tick, so this gives 23:59:59.9999999 of the day
                ' before. btnRefresh takes .Date, which yields yesterday.
                Dim newTime As New TimeSpan(1)
                Datestartprompt = (Now.Date).Subtract(newTime)
                dtpfrom.Value = Datestartprompt
                dtpto.Value = Datestartprompt
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                cdays = 1
                ' In January this gives 0, which the branch below turns into December of the
                ' previous year.
                cmonth = Now.Month - 1
                Dim myyear As Integer
                If cmonth = 0 Then
                    cmonth = 12
                    myyear = Now.Year - 1
                Else
                    myyear = Now.Year
                End If

                Datestartprompt = New Date(myyear, cmonth, 1)
                cyear = DateTime.DaysInMonth(myyear, cmonth)
                Dateendprompt = New Date(myyear, cmonth, cyear)
                dtpfrom.Value = Datestartprompt
                dtpto.Value = Dateendprompt
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                Datestartprompt = New Date(Now.Year, 1, 1)
                Dateendprompt = New Date(Now.Year, 12, 31)
                dtpfrom.Value = Datestartprompt
                dtpto.Value = Dateendprompt
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                Datestartprompt = New Date(Now.Year - 1, 1, 1)
                Dateendprompt = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = Datestartprompt
                dtpto.Value = Dateendprompt
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This year to date" Then
                Datestartprompt = New Date(Now.Year, 1, 1)
                Dateendprompt = System.DateTime.Today
                dtpfrom.Value = Datestartprompt
                dtpto.Value = Dateendprompt
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "Last year to date" Then
                Datestartprompt = New Date(Now.Year - 1, 1, 1)

                ' This ends on the same calendar day one year back; on 29 February, AddYears gives
                ' 28 February.
                Dateendprompt = System.DateTime.Today.AddYears(-1)
                dtpfrom.Value = Datestartprompt
                dtpto.Value = Dateendprompt
                btnRefresh.PerformClick()

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears all four tables first so the Fill calls replace rows rather than append to them. Then
    ''' it repeats Load's sequence.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        dsInvoice.dtTotalSalesbyCustomer.Clear()
        dsInvoice.dtDates.Clear()
        dsFreight.dtCurrency.Clear()
        dsFreight.dtCompanyDetails.Clear()
        currency()
        Me.companydetails()
        Me.Dates()
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Keeps from no later than to by pulling the to date forward when the from date is
            ' moved past it.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' This is the mirror case: choosing a to date before the from date moves the from date
            ' back to match it.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
