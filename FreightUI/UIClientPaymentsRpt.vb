' Loads client payment data for a chosen date range into report datasets and refreshes a report
' viewer with it. The date range comes from the two pickers, set by hand or through the presets in
' cboDate, and the pickers keep the start no later than the end. The report button loads payments
' for all clients, while choosing a client in cboBank loads that client's payments only. Both
' paths also reload company details, a one-row date table and the currency list before refreshing
' the viewer. Every query reuses MySqlDataAdapter1, replacing its SelectCommand each time, and
' closes the command's connection when done.
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIClientPaymentsRpt
    Dim mycon As New conn
    Dim clId As Integer
    Dim AccItemID As Integer
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Opens the form for one client. clId is assigned after loadbanks, so if filling the combo
    ''' fires the selection handler, the ID passed in is still the value that remains afterwards.
    ''' </summary>
    Public Sub New(ByVal myClID As Int16, ByVal clName As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        loadbanks()
        clId = myClID
        cboBank.Text = clName
    End Sub
    ''' <summary>
    ''' This also runs after the parameterised constructor, so in that case the client list is
    ''' loaded twice.
    ''' </summary>
    Private Sub UIBankTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadbanks()
    End Sub
    Private Sub loadbanks()
        Dim load As New loadsticombos
        'LOAD CLIENT LIST HERE
        load.loadclients(cboBank)
    End Sub
    ''' <summary>
    ''' The table is cleared before connecting, so a failed connection leaves it empty rather than
    ''' holding the previous run's rows. Only the date part of each picker is sent, which drops the
    ''' time of day.
    ''' </summary>
    Sub loadstatement()
        Dim mysqlcmd As New MySqlCommand
        Try
            With dsReports.dtClientPayments
                .Clear()
            End With
            If mycon.connect = True Then
                With mysqlcmd
                    .Connection = mycon._cn
                    .CommandText = "SelectClientPaymentsByDateGroup"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = mysqlcmd
                MySqlDataAdapter1.Fill(dsReports.dtClientPayments)
            End If

        Catch ex As Exception
            ' This is the only query here that reports its errors to the user; the others catch
            ' and ignore them.
            MsgBox(ex.Message)
        Finally
            If mysqlcmd.Connection IsNot Nothing Then mysqlcmd.Connection.Close()
            mysqlcmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' The pClientId value comes from the clId field, so clId must be set first, either by the
    ''' constructor or by the selection handler.
    ''' </summary>
    Sub loadstatementByClientId()
        Dim mysqlcmd As New MySqlCommand
        Try
            With dsReports.dtClientPayments
                .Clear()
            End With
            If mycon.connect = True Then
                With mysqlcmd
                    .Connection = mycon._cn
                    .CommandText = "SelectClientPaymentsByDateGroupByClientId"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateFrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pDateTo", dtpto.Value.Date)
                    .Parameters.AddWithValue("pClientId", clId)
                End With
                MySqlDataAdapter1.SelectCommand = mysqlcmd
            End If

            MySqlDataAdapter1.Fill(dsReports.dtClientPayments)

        Catch ex As Exception

        Finally
            If mysqlcmd.Connection IsNot Nothing Then mysqlcmd.Connection.Close()
            mysqlcmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Fills dtCurrency with the name of every row in the currency table, for the report to use.
    ''' </summary>
    Sub currency()
        Dim mysqlcmd As New MySqlCommand
        Try
            With dsFreight.dtCurrency
                .Clear()
            End With
            If mycon.connect = True Then
                With mysqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mysqlcmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)

        Catch ex As Exception

        Finally
            If mysqlcmd.Connection IsNot Nothing Then mysqlcmd.Connection.Close()
            mysqlcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other loaders, the table is cleared just before Fill rather than before
    ''' connecting.
    ''' </summary>
    Private Sub companydetails()
        Dim mysqlcmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With mysqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mysqlcmd
            End If
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If mysqlcmd.Connection IsNot Nothing Then mysqlcmd.Connection.Close()
            mysqlcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Writes a single row holding the selected from and to dates as strings, for the report to
    ''' show the range. Clearing first keeps it to one row, and ToString formats the dates in the
    ''' current culture.
    ''' </summary>
    Sub Dates()
        Try
            With dsInvoice.dtDates
                .Clear()
            End With
            Dim idCol As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim newRow As DataRow = dsInvoice.Tables("dtDates").NewRow
            newRow.Item("datefrom") = (dtpfrom.Value.Date).ToString
            newRow.Item("dateto") = (dtpto.Value.Date).ToString
            dsInvoice.dtDates.Rows.Add(newRow)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Each preset sets both pickers. Text that matches no preset leaves the pickers unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim month As Integer
        Dim day As Integer
        Dim daysInmonth As Integer
        Dim firstDayOfMonth As Date
        Dim lastDayOfMonth As Date
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date

        ElseIf cboDate.Text = "This month" Then
            day = 1
            daysInmonth = Date.DaysInMonth(Now.Year, Now.Month)
            firstDayOfMonth = New Date(Now.Year, Now.Month, 1)
            lastDayOfMonth = New Date(Now.Year, Now.Month, daysInmonth)
            dtpfrom.Value = firstDayOfMonth
            dtpto.Value = lastDayOfMonth

        ElseIf cboDate.Text = "This month to date" Then
            day = 1
            daysInmonth = Date.DaysInMonth(Now.Year, Now.Month)
            firstDayOfMonth = New Date(Now.Year, Now.Month, 1)
            lastDayOfMonth = Date.Today
            dtpfrom.Value = firstDayOfMonth
            dtpto.Value = lastDayOfMonth

        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick. Subtracting it from today's midnight gives 23:59:59.9999999
            ' on the previous day, and the queries use Value.Date, so they see yesterday.
            Dim ts = New TimeSpan(1)
            Dim dt = Now.Date.Subtract(ts)
            dtpfrom.Value = dt
            dtpto.Value = dt

        ElseIf cboDate.Text = "Last month" Then

            day = 1
            ' In January month becomes 0, so it wraps to 12 and the year goes back one. The range
            ' is then 1 December to 31 December of the previous year.
            month = Now.Month - 1
            Dim year As Integer
            If month = 0 Then
                month = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If
            firstDayOfMonth = New Date(year, month, 1)
            daysInmonth = Date.DaysInMonth(year, month)
            lastDayOfMonth = New Date(year, month, daysInmonth)
            dtpfrom.Value = firstDayOfMonth
            dtpto.Value = lastDayOfMonth

        ElseIf cboDate.Text = "This year" Then


            firstDayOfMonth = New Date(Now.Year, 1, 1)
            lastDayOfMonth = New Date(Now.Year, 12, 31)
            dtpfrom.Value = firstDayOfMonth
            dtpto.Value = lastDayOfMonth

        ElseIf cboDate.Text = "Last year" Then


            firstDayOfMonth = New Date(Now.Year - 1, 1, 1)
            lastDayOfMonth = New Date((Now.Year - 1), 12, 31)
            dtpfrom.Value = firstDayOfMonth
            dtpto.Value = lastDayOfMonth

        ElseIf cboDate.Text = "This year to date" Then

            firstDayOfMonth = New Date(Now.Year, 1, 1)
            lastDayOfMonth = Date.Today
            dtpfrom.Value = firstDayOfMonth
            dtpto.Value = lastDayOfMonth

        ElseIf cboDate.Text = "Last year to date" Then

            firstDayOfMonth = New Date(Now.Year - 1, 1, 1)
            ' The range ends on today's date one year earlier. If today is 29 February, AddYears
            ' gives 28 February.
            lastDayOfMonth = Date.Today.AddYears(-1)
            dtpfrom.Value = firstDayOfMonth
            dtpto.Value = lastDayOfMonth
        End If
    End Sub
    ''' <summary>
    ''' Choosing a start later than the end moves the end up to match the start.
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
    ''' Choosing an end earlier than the start moves the start down to match the end.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBank.SelectedIndexChanged
        Try
            ' If nothing is selected, the cast yields Nothing and reading clientid throws. The
            ' Catch then skips the whole refresh without a message.
            clId = CType(cboBank.SelectedItem, client).clientid
            companydetails()
            loadstatementByClientId()
            Dates()

            currency()
            ' All the tables are filled before this call, so the viewer renders the newly loaded
            ' data.
            ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' This path has no Try of its own. loadstatement shows its own errors, and the other loaders
    ''' ignore theirs.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        companydetails()
        loadstatement()
        Dates()

        currency()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Writes the combo's current text as the only row of dtBankName, clearing the table first.
    ''' </summary>
    Sub bankName()
        Try
            With DAccounting.dtBankName
                .Clear()
            End With
            Dim idCol As DataColumn = DAccounting.Tables("dtbankName").Columns(0)
            Dim newRow As DataRow = DAccounting.Tables("dtbankName").NewRow
            newRow.Item("bankName") = cboBank.Text
            DAccounting.dtBankName.Rows.Add(newRow)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh

    End Sub
End Class
