' Builds a master-expenses report for a date range and a client and shows it in ReportViewer1.
' report() is the single entry point: it copies the two date pickers into the datefrom/dateto
' fields, then fills three tables in order (company details, a one-row date table, and the expense
' rows from a stored procedure), then refreshes the viewer. Picking a preset in cboDate sets both
' pickers and clicks btnRefresh, which calls report(). Choosing a client also calls report().
' Every fill reuses the same MySqlDataAdapter1 and the mycon connection, so the fills run one
' after another.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIMasterExpenses
    Dim mycon As New conn
    ''' <summary>
    ''' Date range passed to the stored procedure; report() overwrites both from the pickers before
    ''' each query.
    ''' </summary>
    Dim datefrom, dateto As Date
    ''' <summary>
    ''' Client id for pClientID; it stays 0 until a client is picked in cboClients.
    ''' </summary>
    Dim clid As Integer
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Stores only the date parts of the given range, but the first report() call replaces them
    ''' with the picker values.
    ''' </summary>
    Public Sub New(ByVal fromdate As Date, ByVal todate As Date)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        datefrom = fromdate.Date
        dateto = todate.Date
    End Sub
    Private Sub UIOpenInvoices_Load(sender As Object, e As EventArgs) Handles Me.Load
        loadclients()
    End Sub
    Private Sub loadclients()
        Dim loadsticombo As New loadsticombos
        loadsticombo.loadclients(cboClients)
    End Sub
    ''' <summary>
    ''' Writes the picker dates into a single row of dtDates, clearing it first so the table never
    ''' holds more than that one row.
    ''' </summary>
    Public Sub Dates()
        Try
            DsInvoice.dtDates.Clear()
            Dim colmn As DataColumn = DsInvoice.Tables("dtDates").Columns(0)
            Dim dr As DataRow = DsInvoice.Tables("dtDates").NewRow
            dr("datefrom") = dtpfrom.Value.Date
            dr("dateto") = dtpto.Value.Date
            DsInvoice.dtDates.Rows.Add(dr)
        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Clears dtMasterExpenses before connecting, so if the connection fails or the call throws,
    ''' the table is left empty and no error is shown.
    ''' </summary>
    Public Sub fillDT()
        Dim mycommand As New MySqlCommand
        Try
            DsInvoiceDetail.dtMasterExpenses.Clear()
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "selectAllMasterExpenses"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pClientID", clid)
                End With
                ' The shared adapter takes this command, replacing whatever command an earlier
                ' fill left on it.
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(DsInvoiceDetail.dtMasterExpenses)
            End If

        Catch ex As Exception

        Finally
            ' Closes the connection this method opened through mycon.connect; the next fill opens
            ' it again.
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Loads currency names into dtCurrency using the same adapter-and-close pattern as the other
    ''' fill methods.
    ''' </summary>
    Public Sub currency()
        Dim mycommand As New MySqlCommand
        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(DsFreight.dtCurrency)
            End If
        Catch ex As Exception

        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim mycommand As New MySqlCommand
        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                DsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception

        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills company details, then the date row, then the expenses, and only afterwards refreshes
    ''' the viewer, so the report reads all three tables already loaded.
    ''' </summary>
    Private Sub report()

        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        DsInvoiceDetail.dtMasterExpenses.Clear()
        DsInvoice.dtDates.Clear()
        companydetails()
        Dates()
        fillDT()


        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Reruns the whole query sequence whenever the viewer raises ReportRefresh.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub dtpto_ValueChanged(sender As Object, e As EventArgs) Handles dtpto.ValueChanged
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks btnRefresh, which runs report() with the new
    ''' range; any other text does nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim days As Integer = 1
                Dim totaldays As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim datest As Date = New Date(Now.Year, Now.Month, 1)
                Dim dateend As Date = New Date(Now.Year, Now.Month, totaldays)
                dtpfrom.Value = datest
                dtpto.Value = dateend
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                Dim days As Integer = 1
                Dim totaldays As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim datest As Date = New Date(Now.Year, Now.Month, 1)
                Dim dateend As Date = Date.Today
                dtpfrom.Value = datest
                dtpto.Value = dateend
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so midnight today minus one tick is the last instant of
                ' yesterday; report() keeps only .Date, so the range is yesterday to yesterday.
                Dim span As New TimeSpan(1)
                Dim ends As Date = (Now.Date).Subtract(span)
                dtpfrom.Value = ends
                dtpto.Value = ends
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                Dim days As Integer = 1
                ' In January this gives 0, which the next step wraps to December of the previous
                ' year.
                Dim month As Integer = Now.Month - 1
                Dim year As Integer
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If

                Dim datest As Date = New Date(year, month, 1)
                Dim totaldays As Integer = Date.DaysInMonth(year, month)
                Dim dateend As Date = New Date(year, month, totaldays)
                dtpfrom.Value = datest
                dtpto.Value = dateend
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                Dim datest As Date = New Date(Now.Year, 1, 1)
                Dim dateend As Date = New Date(Now.Year, 12, 31)
                dtpfrom.Value = datest
                dtpto.Value = dateend
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                Dim datest As Date = New Date(Now.Year - 1, 1, 1)
                Dim dateend As Date = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = datest
                dtpto.Value = dateend
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                Dim datest As Date = New Date(Now.Year, 1, 1)
                Dim dateend As Date = Date.Today
                dtpfrom.Value = datest
                dtpto.Value = dateend
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "Last year to date" Then
                Dim datest As Date = New Date(Now.Year - 1, 1, 1)
                ' Same calendar day one year back; Date.AddYears turns the 29th of February into
                ' the 28th.
                Dim dateend As Date = Date.Today.AddYears(-1)
                dtpfrom.Value = datest
                dtpto.Value = dateend
                btnRefresh.PerformClick()

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps from no later than to by pulling the end date forward to the start date.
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
    ''' The mirror rule: when the end date is moved before the start date, the start date follows it
    ''' back.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboClients_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClients.SelectedIndexChanged
        ' Assumes every item in cboClients is a client object; then reruns the report for that
        ' client.
        clid = DirectCast(cboClients.SelectedItem, client).clientid
        report()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()
    End Sub

End Class
