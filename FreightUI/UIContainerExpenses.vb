' Builds a WinForms report screen that summarises container expenses in ReportViewer1, either for
' a date range across all agents, for one agent, or for one container number. On load and on each
' Refresh, currency names, a one-row date range and the company details are loaded into the report
' datasets. One of three stored procedures then refills dtExpensesSummary. Every query opens a
' connection through mycon and points the shared MySqlDataAdapter1 at a fresh command, then closes
' the connection in Finally. The preset combo and the two pickers' CloseUp handlers keep the range
' consistent, and the presets trigger Refresh through btnRefresh.PerformClick.
Imports MySql.Data.MySqlClient
Imports LansaVex


Public Class UIContainerExpenses
    Private mycon As New conn
    ''' <summary>
    ''' Copied from the pickers (date part only) at the start of each summary query, so they hold
    ''' the range most recently sent to the database.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    ''' <summary>
    ''' Set only when an agent is picked in cboAgents, so it stays 0 until then and the agent query
    ''' would run with agent id 0.
    ''' </summary>
    Dim agid As Integer
    ''' <summary>
    ''' The combo is filled first, and the all-agents summary is loaded using the pickers' initial
    ''' values regardless of the checkbox state.
    ''' </summary>
    Private Sub UIContainerExpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cbo As New loadsticombos
        cbo.loadagents(cboAgents)
        ExpensesSummaryAll()
        Essentials()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Replaces the single row of dtDates with the picker dates, time stripped, so the report can
    ''' show the range it covers.
    ''' </summary>
    Sub Dates()
        dsInvoice.dtDates.Clear()
        Dim row As DataRow
        Try
            Dim pk As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            row = Me.dsInvoice.Tables("dtDates").NewRow()
            row("datefrom") = dtpFrom.Value.Date
            row("dateto") = dtpTo.Value.Date
            dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Loads every currency name into dtCurrency through the shared adapter; the table is not
    ''' cleared here before Fill.
    ''' </summary>
    Sub currency()
        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            ' Fill runs even if connect returned False, using whatever SelectCommand the shared
            ' adapter last held.
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Run before every summary refresh so the report's supporting tables match the current
    ''' pickers.
    ''' </summary>
    Sub Essentials()
        currency()
        Dates()
        companydetails()
    End Sub


    ''' <summary>
    ''' Errors here are shown to the user, while the agent and container variants below discard them
    ''' silently.
    ''' </summary>
    Private Sub ExpensesSummaryAll()
        Dim mycmd As New MySqlCommand
        Me.dsInvoice.dtExpensesSummary.Clear()
        datefrom = dtpFrom.Value.Date
        dateto = dtpTo.Value.Date
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    ' The stored procedure receives both bounds as date-only values, e.g. 1 Mar to
                    ' 31 Mar with no time part.
                    .CommandText = "rptExpensesSummaryAll"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtExpensesSummary)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the all-agents query plus pagentid from agid, which reflects the last committed
    ''' combo selection.
    ''' </summary>
    Private Sub ExpensesSummaryAgent()
        Dim mycmd As New MySqlCommand
        Me.dsInvoice.dtExpensesSummary.Clear()
        datefrom = dtpFrom.Value.Date
        dateto = dtpTo.Value.Date
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptExpensesSummaryAgent"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.AddWithValue("pagentid", agid)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            MySqlDataAdapter1.Fill(Me.dsInvoice.dtExpensesSummary)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Only the container text is sent; the date fields are still refreshed from the pickers but
    ''' are not passed to this procedure.
    ''' </summary>
    Private Sub ExpensesSummaryContainer()
        Dim mycmd As New MySqlCommand
        Me.dsInvoice.dtExpensesSummary.Clear()
        datefrom = dtpFrom.Value.Date
        dateto = dtpTo.Value.Date
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptExpensesSummaryContainer"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainer", txtContainer.Text)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            MySqlDataAdapter1.Fill(Me.dsInvoice.dtExpensesSummary)
        Catch ex As Exception

        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                ' Cleared before filling so repeated refreshes do not stack duplicate company
                ' rows.
                Me.dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Each recognised preset sets both pickers and then clicks Refresh; text matching none of the
    ''' presets does nothing. Setting Value in code does not raise CloseUp, so the range checks
    ''' below are not involved.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim dv As Integer
        Dim sm As Integer
        Dim dt As Integer
        Dim fdate As Date
        Dim tdate As Date
        Try
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                dv = 1
                ' Last day comes from DaysInMonth, e.g. February 2024 gives 29, so the range is 1
                ' Feb to 29 Feb.
                dt = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                fdate = New System.DateTime(Now.Year, Now.Month, 1)
                tdate = New System.DateTime(Now.Year, Now.Month, dt)
                dtpFrom.Value = fdate
                dtpTo.Value = tdate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                dv = 1
                dt = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                fdate = New System.DateTime(Now.Year, Now.Month, 1)
                tdate = DateTime.Today
                dtpFrom.Value = fdate
                dtpTo.Value = tdate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' A TimeSpan of 1 is one tick, so midnight today minus one tick lands late on the
                ' previous day; the queries take .Date, so only yesterday's date is used.
                Dim oneTick As New TimeSpan(1)
                fdate = Now.Date.Subtract(oneTick)
                dtpFrom.Value = fdate
                dtpTo.Value = fdate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                dv = 1
                ' January gives 0 here, which wraps to December of the previous year, e.g. January
                ' 2025 yields 1 Dec 2024 to 31 Dec 2024.
                sm = Now.Month - 1
                If sm = 0 Then
                    sm = 12
                    fdate = New System.DateTime(Now.Year - 1, sm, dv)
                    dt = System.DateTime.DaysInMonth(Now.Year - 1, sm)
                    tdate = New System.DateTime(Now.Year - 1, sm, dt)
                    dtpFrom.Value = fdate
                    dtpTo.Value = tdate
                    btnRefresh.PerformClick()
                Else
                    fdate = New System.DateTime(Now.Year, sm, dv)
                    dt = System.DateTime.DaysInMonth(Now.Year, sm)
                    tdate = New System.DateTime(Now.Year, sm, dt)
                    dtpFrom.Value = fdate
                    dtpTo.Value = tdate
                    btnRefresh.PerformClick()
                End If

            ElseIf cboDate.Text = "This year" Then
                fdate = New System.DateTime(Now.Year, 1, 1)
                tdate = New System.DateTime(Now.Year, 12, 31)
                dtpFrom.Value = fdate
                dtpTo.Value = tdate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                fdate = New System.DateTime(Now.Year - 1, 1, 1)
                tdate = New System.DateTime(Now.Year - 1, 12, 31)
                dtpFrom.Value = fdate
                dtpTo.Value = tdate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                ' These locals shadow the class fields, so the fields are not changed here; the
                ' queries recompute them from the pickers anyway.
                Dim datefrom As Date
                Dim dateto As Date
                datefrom = New System.DateTime(Now.Year, 1, 1)
                dateto = DateTime.Today
                dtpFrom.Value = datefrom
                dtpTo.Value = dateto
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "Last year to date" Then
                Dim datefrom As Date
                Dim dateto As Date
                datefrom = New System.DateTime(Now.Year - 1, 1, 1)
                ' AddYears(-1) on 29 Feb returns 28 Feb of the previous year, so the range still
                ' ends on a valid date.
                dateto = DateTime.Today.AddYears(-1)
                dtpFrom.Value = datefrom
                dtpTo.Value = dateto
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' After the From picker closes, To is pushed forward to From if it had fallen before it.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After the To picker closes, From is pulled back to To, so From never ends up after To.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Container text takes precedence; the agent checkbox and combo are consulted only when
        ' the text box is empty.
        If txtContainer.Text.Length = 0 Then
            If chkbxAllAgents.Checked = True Then
                Essentials()
                ExpensesSummaryAll()
                ReportViewer1.RefreshReport()

            Else
                Essentials()
                ExpensesSummaryAgent()
                ReportViewer1.RefreshReport()
            End If
        Else
            Essentials()
            ExpensesSummaryContainer()
            ReportViewer1.RefreshReport()
        End If

    End Sub


    Private Sub cboAgents_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboAgents.SelectionChangeCommitted
        chkbxAllAgents.Checked = False
        ' Picking an agent unticks "all agents" so Refresh uses the agent query; the cast expects
        ' the combo items to be shippingagent objects.
        agid = CType(cboAgents.SelectedItem, shippingagent).shippingagentid
    End Sub

    ''' <summary>
    ''' Typing a container number disables the agent controls and GroupBox2, because the container
    ''' query ignores them; clearing the text enables them again.
    ''' </summary>
    Private Sub txtContainer_TextChanged(sender As Object, e As EventArgs) Handles txtContainer.TextChanged
        If txtContainer.Text.Length <> 0 Then
            GroupBox2.Enabled = False
            cboAgents.Enabled = False
            chkbxAllAgents.Enabled = False
        Else
            cboAgents.Enabled = True
            chkbxAllAgents.Enabled = True
            GroupBox2.Enabled = True
        End If
    End Sub
End Class
