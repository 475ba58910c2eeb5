' Builds a charges ledger report for one client and one charge over a date range. On load it fills
' the client and charge combo boxes. Picking items stores their ids in clID and chrgID, and the
' date pickers or the cboDate presets set the range. A refresh needs a client, then runs report.
' report loads company details, a one-row date table, the ledger rows from a stored procedure and
' the currency names into dataset tables, then redraws the viewer. Every query shares
' MySqlDataAdapter1 and the mycon connection, and closes that connection when it finishes.
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports LansaVex

Public Class UIChargesLedger
    Dim mycon As New conn
    ''' <summary>
    ''' Stays 0 until a charge is picked, so 0 is sent as pChargeid when no charge has been picked;
    ''' a picked chargeid outside the Int16 range makes CShort throw, and the id keeps its old
    ''' value.
    ''' </summary>
    Dim chrgID As Int16 = 0
    ''' <summary>
    ''' The refresh check looks only at the consignee text, so this holds the client last picked
    ''' from the list, or 0 if none was.
    ''' </summary>
    Dim clID As Integer

    Private Sub UIChargesLedger_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        fillCombos()
        ' Draws the viewer once on load, before any ledger data has been fetched.
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub fillCombos()
        Dim loadcombo As New loadsticombos
        loadcombo.loadAllclients(cboConsignee)
        loadcombo.loadcharges(cboCharge)
    End Sub
    ''' <summary>
    ''' Every table is filled before RefreshReport so the viewer renders the current data; each step
    ''' sets its own SelectCommand on the shared adapter before calling Fill.
    ''' </summary>
    Private Sub report()
        companydetails()
        Dates()
        fillDT()
        currency()
        ReportViewer1.RefreshReport()
    End Sub
    Sub fillDT()
        Dim mycmd As New MySqlCommand
        Try
            ' Cleared first so repeated refreshes replace the ledger rows instead of adding to
            ' them.
            dsReports.dtChargesLedger.Clear()
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectChargesLedger"
                    .CommandType = CommandType.StoredProcedure
                    ' .Date drops the time part, so the procedure receives whole dates even when a
                    ' picker value carries a time.
                    .Parameters.AddWithValue("pdate1", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate2", dtpto.Value.Date)
                    .Parameters.AddWithValue("pclientid", clID)
                    .Parameters.AddWithValue("pChargeid", chrgID)

                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            ' Of the four loaders, only this one reports a failure to the user; the other three
            ' swallow errors silently.
            MySqlDataAdapter1.Fill(dsReports.dtChargesLedger)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the shared mycon connection after each query, so the next loader relies on
            ' mycon.connect to open it again.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try

    End Sub
    Sub Dates()

        Try
            DAccounting.dtDate.Clear()
            Dim iColumn As DataColumn = DAccounting.Tables("dtDate").Columns(0)
            ' dtDate is cleared and refilled with exactly one row holding the from and to dates.
            Dim iRow As DataRow = DAccounting.Tables("dtDate").NewRow
            iRow("date") = dtpfrom.Value.Date
            iRow("date1") = dtpto.Value.Date

            ' Any failure in this block is swallowed, which leaves dtDate empty.
            DAccounting.dtDate.Rows.Add(iRow)

        Catch ex As Exception
        Finally

        End Try


    End Sub
    Sub currency()
        Dim mycmd As New MySqlCommand

        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            ' Cleared and refilled on every refresh, like the company details table.
            dsFreight.dtCurrency.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try

    End Sub
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Only the consignee text is checked, so the charge can be left blank and chrgID keeps its
        ' last value.
        If cboConsignee.Text = "" Then
            MsgBox("Please select Customer", MsgBoxStyle.Information, "Consignee")
            Exit Sub
        Else
            report()
        End If
    End Sub

    Private Sub dtpfrom_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpfrom.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in the from picker goes through the same client check as the button.
            btnRefresh.PerformClick()
        End If
    End Sub

    Private Sub ReportViewer1_ReportRefresh(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh

        ' Sends the viewer's own refresh through btnRefresh, so the data is queried again instead
        ' of only being re-rendered.
        btnRefresh.PerformClick()
    End Sub


    Private Sub dtpfrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Closing the from calendar sets the range to that single day until the to date is
            ' changed.
            dtpto.Value = dtpfrom.Value
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpto_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            ' Keeps from no later than to by moving the from date back.
            If dtpto.Value < dtpfrom.Value Then dtpfrom.Value = dtpto.Value
        Catch ex As Exception
        End Try
    End Sub
    Private Sub companydetails()
        Dim mycmd As New MySqlCommand

        Try
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
            End If
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    Private Sub cboConsignee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboConsignee.SelectedIndexChanged
        Try
            ' Items are cast to client; if the cast fails the exception is swallowed and clID
            ' keeps its previous value.
            clID = CType(cboConsignee.SelectedItem, client).clientid
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboCharge_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCharge.SelectedIndexChanged

        Try
            chrgID = CShort(CType(cboCharge.SelectedItem, charge).chargeid)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Presets only move the pickers; only "Yesterday" also runs a refresh, and any text that
    ''' matches no branch leaves the pickers unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim addDivider As Integer
            Dim intMonth As Integer
            Dim intNumberOfdays As Integer
            Dim datStartOfMonth As Date
            Dim datEndOfMonth As Date
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
            ElseIf cboDate.Text = "This month" Then
                addDivider = 1
                ' Gives the last day of the current month; a leap-year February gives 29.
                intNumberOfdays = Date.DaysInMonth(Now.Year, Now.Month)
                datStartOfMonth = New Date(Now.Year, Now.Month, 1)
                datEndOfMonth = New Date(Now.Year, Now.Month, intNumberOfdays)
                dtpfrom.Value = datStartOfMonth
                dtpto.Value = datEndOfMonth
            ElseIf cboDate.Text = "This month to date" Then
                addDivider = 1
                intNumberOfdays = Date.DaysInMonth(Now.Year, Now.Month)
                datStartOfMonth = New Date(Now.Year, Now.Month, 1)
                datEndOfMonth = Date.Today
                dtpfrom.Value = datStartOfMonth
                dtpto.Value = datEndOfMonth
            ElseIf cboDate.Text = "Yesterday" Then
                Dim yesterday As Date
                ' TimeSpan(1) is one tick, so subtracting it from today's midnight gives
                ' 23:59:59.9999999 on the previous day; fillDT then takes .Date, which queries
                ' yesterday.
                Dim timeSpan As New TimeSpan(1)
                yesterday = Now.Date.Subtract(timeSpan)
                dtpfrom.Value = yesterday
                dtpto.Value = yesterday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                addDivider = 1
                intMonth = Now.Month
                intMonth = intMonth - 1
                Dim intYear As Integer
                ' In January the month becomes 0, so it wraps to December of the previous year.
                If intMonth = 0 Then
                    intMonth = 12
                    intYear = Now.Year - 1
                Else
                    intYear = Now.Year
                End If
                datStartOfMonth = New Date(intYear, intMonth, 1)
                intNumberOfdays = Date.DaysInMonth(intYear, intMonth)
                datEndOfMonth = New Date(intYear, intMonth, intNumberOfdays)
                dtpfrom.Value = datStartOfMonth
                dtpto.Value = datEndOfMonth
            ElseIf cboDate.Text = "Next month" Then
                addDivider = 1
                intMonth = Now.Month
                intMonth = intMonth + 1
                Dim intYear As Integer
                ' In December the month becomes 13, so it wraps to January of the next year.
                If intMonth > 12 Then
                    intMonth = intMonth - 12
                    intYear = Now.Year + 1
                Else
                    intYear = Now.Year
                End If
                datStartOfMonth = New Date(intYear, intMonth, 1)
                intNumberOfdays = Date.DaysInMonth(intYear, intMonth)
                datEndOfMonth = New Date(intYear, intMonth, intNumberOfdays)
                dtpfrom.Value = datStartOfMonth
                dtpto.Value = datEndOfMonth
            ElseIf cboDate.Text = "Next two months" Then
                addDivider = 1
                intMonth = Now.Month
                intMonth = intMonth + 2
                Dim intYear As Integer
                If intMonth > 12 Then
                    intMonth = intMonth - 12
                    intYear = Now.Year + 1
                Else
                    intYear = Now.Year
                End If
                ' Starts on the first of next month and ends on the last day of the month two
                ' ahead; in November, intMonth 13 wraps to January, giving 1 December to 31
                ' January of the next year.
                datStartOfMonth = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                intNumberOfdays = Date.DaysInMonth(intYear, intMonth)
                datEndOfMonth = New Date(intYear, intMonth, intNumberOfdays)
                dtpfrom.Value = datStartOfMonth
                dtpto.Value = datEndOfMonth
            ElseIf cboDate.Text = "This year" Then
                Dim datStartOfYear As Date
                Dim datEndOfYear As Date
                datStartOfYear = New Date(Now.Year, 1, 1)
                ' The whole calendar year, including dates still in the future.
                datEndOfYear = New Date(Now.Year, 12, 31)
                dtpfrom.Value = datStartOfYear
                dtpto.Value = datEndOfYear
            ElseIf cboDate.Text = "Last year" Then
                Dim datStartOfYear As Date
                Dim datEndOfYear As Date
                datStartOfYear = New Date(Now.Year - 1, 1, 1)
                datEndOfYear = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = datStartOfYear
                dtpto.Value = datEndOfYear
            ElseIf cboDate.Text = "This year to date" Then
                Dim datStartOfYear As Date
                Dim datEndOfYear As Date
                datStartOfYear = New Date(Now.Year, 1, 1)
                ' Ends today, unlike "This year", which ends on 31 December.
                datEndOfYear = Date.Today
                dtpfrom.Value = datStartOfYear
                dtpto.Value = datEndOfYear
            ElseIf cboDate.Text = "Last year to date" Then
                Dim datStartOfYear As Date
                Dim datEndOfYear As Date
                datStartOfYear = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) on 29 February gives 28 February of the previous year, so the range
                ' still ends on a valid date.
                datEndOfYear = Date.Today.AddYears(-1)
                dtpfrom.Value = datStartOfYear
                dtpto.Value = datEndOfYear
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
