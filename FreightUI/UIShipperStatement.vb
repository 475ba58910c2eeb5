' Builds a statement report for one shipping agent over a chosen date range. Picking a shipper in
' cboShippers stores its id in clid. reportdata then refills the typed datasets dsFreight and
' dsInvoice from MySQL, using one query or stored procedure per table, and the report viewer is
' refreshed. The preset range combo only sets the two date pickers and then clicks btnReport, so
' every path ends in the same reload. All loaders share MySqlDataAdapter1 by swapping its
' SelectCommand, so they run one after another, and each opens and closes its own connection
' through mycon.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIShipperStatement
    Dim mycon As New conn
    ''' <summary>
    ''' Id of the selected shipping agent, passed to every agent-specific query. It is set only when
    ''' a shipper is chosen, so until then it keeps the Integer default of 0 and any reload queries
    ''' with that value.
    ''' </summary>
    Dim clid As Integer
    Private Sub UIShipperStatement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim load As New loadsticombos
        ' The selection handler casts each chosen item to shippingagent, so the items loaded here
        ' must be of that type or the cast throws.
        load.loadagents(cboShippers)
    End Sub

    ''' <summary>
    ''' Writes the picked range into dtDates as a single row of date strings, clearing first so the
    ''' report always sees exactly one from/to pair.
    ''' </summary>
    Sub Dates()
        Try
            dsInvoice.dtDates.Clear()
            Dim dtDatescolumn As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim dr As DataRow = dsInvoice.Tables("dtDates").NewRow()
            dr("datefrom") = dtpfrom.Value.Date.ToString
            dr("dateto") = dtpto.Value.Date.ToString
            dsInvoice.dtDates.Rows.Add(dr)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills dtHouseShippers with the agent row whose id equals clid. The table is cleared before
    ''' connecting, so if connect returns False or the query fails, the table stays empty rather
    ''' than showing the previous shipper.
    ''' </summary>
    Sub loadshipper()
        Dim cmd As New MySqlCommand
        Try
            dsFreight.dtHouseShippers.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from shippingagents where shippingagentid = @shippingagentid"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("@shippingagentid", clid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtHouseShippers)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs even when Fill throws. The Nothing check covers a failure before the connection
            ' was assigned to the command.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the whole companydetails table with no filter, replacing whatever the previous reload
    ''' left.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads only the currencyname column into dtCurrency. Any other columns in that table stay
    ''' unfilled.
    ''' </summary>
    Sub currency()
        Dim cmd As New MySqlCommand
        Try
            dsFreight.dtCurrency.Clear()
            If mycon.connect() Then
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
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the shipperstatement stored procedure for the current agent and range. Passing .Date
    ''' drops the time of day, so both ends are sent as midnight of the picked days.
    ''' </summary>
    Sub loadstatement()
        Dim cmd As New MySqlCommand
        Try
            dsInvoice.dtShipperStatement.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "shipperstatement"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pshippingagentid", clid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtShipperStatement)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub cboshippers_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShippers.SelectionChangeCommitted
        Try
            Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()
            ' Throws if the selected item is not a shippingagent. The Catch then resets the cursor
            ' and shows the message, leaving the viewer cleared.
            clid = CType(cboShippers.SelectedItem, shippingagent).shippingagentid
            reportdata()
            ReportViewer1.RefreshReport()
            btnReport.Enabled = True
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears these four tables here because none of the loaders below clears them. The other
    ''' tables are cleared inside their own loaders. clid must already be set, since the agent
    ''' queries read it.
    ''' </summary>
    Private Sub reportdata()
        With dsInvoice
            .dtcredits.Clear()
            .dtCustomerStatement.Clear()
            .dtDates.Clear()
            .dtCustomerBalance.Clear()
        End With
        loadshipper()
        Dates()
        loadstatement()
        CustomerBalance()
        companydetails()
        currency()
    End Sub

    ''' <summary>
    ''' Each preset only sets the pickers and then clicks btnReport, so the reload logic lives in
    ''' one place. Text that matches no preset leaves the range and the report unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        If Me.cboDate.Text = "Today" Then
            Me.dtpfrom.Value = DateAndTime.Now.Date
            Me.dtpto.Value = DateAndTime.Now.Date
            btnReport.PerformClick()
        ElseIf Me.cboDate.Text = "This month" Then
            Dim am As Integer = 1
            Dim bm As Integer
            Dim cm As System.DateTime
            Dim dm As System.DateTime
            ' bm is the last day of the current month, so for a 30-day month the range runs from
            ' the 1st to the 30th.
            bm = System.DateTime.DaysInMonth(DateAndTime.Now.Year, DateAndTime.Now.Month)
            cm = New System.DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, 1)
            dm = New System.DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, bm)
            Me.dtpfrom.Value = cm
            Me.dtpto.Value = dm
            btnReport.PerformClick()
        ElseIf Me.cboDate.Text = "This month to date" Then
            Dim am As Integer = 1
            Dim bm As Integer
            Dim cm As System.DateTime
            Dim dm As System.DateTime
            bm = System.DateTime.DaysInMonth(DateAndTime.Now.Year, DateAndTime.Now.Month)
            cm = New System.DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, 1)
            dm = System.DateTime.Today
            Me.dtpfrom.Value = cm
            Me.dtpto.Value = dm
            btnReport.PerformClick()

        ElseIf Me.cboDate.Text = "Yesterday" Then
            Dim t1 As New TimeSpan(1)
            Dim cm2 As Date = DateAndTime.Now.Date.Subtract(t1)
            Me.dtpfrom.Value = cm2
            Me.dtpto.Value = cm2
            btnReport.PerformClick()
        ElseIf Me.cboDate.Text = "Last month" Then
            Dim am As Integer = 1
            Dim cy As Integer
            Dim bm As Integer
            Dim cm As System.DateTime
            Dim dm As System.DateTime
            ' Subtracting one from January gives 0, and an Integer compared with Nothing is
            ' compared with 0. This branch therefore turns January into December of the previous
            ' year, for example year 2 month 0 becomes year 1 month 12.
            cy = DateAndTime.Now.Month - 1
            Dim yr As Integer
            If cy = Nothing Then
                cy = 12
                yr = DateAndTime.Now.Year - 1
            Else
                yr = DateAndTime.Now.Year
            End If
            cm = New System.DateTime(yr, cy, 1)
            bm = System.DateTime.DaysInMonth(yr, cy)
            dm = New System.DateTime(yr, cy, bm)
            Me.dtpfrom.Value = cm
            Me.dtpto.Value = dm
            btnReport.PerformClick()
        ElseIf Me.cboDate.Text = "This year" Then
            Dim cm As System.DateTime
            Dim dm As System.DateTime
            cm = New System.DateTime(DateAndTime.Now.Year, 1, 1)
            dm = New System.DateTime(DateAndTime.Now.Year, 12, 31)
            Me.dtpfrom.Value = cm
            Me.dtpto.Value = dm
            btnReport.PerformClick()
        ElseIf Me.cboDate.Text = "Last year" Then
            Dim cm As System.DateTime
            Dim dm As System.DateTime
            cm = New System.DateTime(DateAndTime.Now.Year - 1, 1, 1)
            dm = New System.DateTime(DateAndTime.Now.Year - 1, 12, 31)
            Me.dtpfrom.Value = cm
            Me.dtpto.Value = dm
            btnReport.PerformClick()
        ElseIf Me.cboDate.Text = "This year to date" Then
            Dim cm As System.DateTime
            Dim dm As System.DateTime
            cm = New System.DateTime(DateAndTime.Now.Year, 1, 1)
            dm = System.DateTime.Today
            Me.dtpfrom.Value = cm
            Me.dtpto.Value = dm
            btnReport.PerformClick()
        ElseIf Me.cboDate.Text = "Last year to date" Then
            Dim cm As System.DateTime
            Dim dm As System.DateTime
            cm = New System.DateTime(DateAndTime.Now.Year - 1, 1, 1)
            ' AddYears keeps the day and month. If today is 29 February, it moves to 28 February
            ' because the earlier year has no such day.
            dm = System.DateTime.Today.AddYears(-1)
            Me.dtpfrom.Value = cm
            Me.dtpto.Value = dm
            btnReport.PerformClick()
        End If
    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Keeps from no later than to. Closing the from picker on a later date pulls to
            ' forward to match, for example from 10th and to 5th become from 10th and to 10th.
            If Me.dtpto.Value < Me.dtpfrom.Value Then
                Me.dtpto.Value = Me.dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            ' Mirror rule for the to picker: a to date earlier than from drags from back to it, so
            ' the range is never inverted.
            If Me.dtpto.Value < Me.dtpfrom.Value Then
                Me.dtpfrom.Value = Me.dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Calls the ShipperBalance stored procedure and copies its eight decimal output parameters
    ''' into a single new dtShipperBalance row. The table is cleared first, so it always holds one
    ''' row per reload when the call succeeds.
    ''' </summary>
    Sub CustomerBalance()
        Dim cmd As New MySqlCommand
        Try
            dsInvoice.dtShipperBalance.Clear()
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "ShipperBalance"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pshippingagentid", clid)
                    .Parameters.Add("pBalanceForwardDB", MySqlDbType.Decimal)
                    .Parameters("pBalanceForwardDB").Direction = ParameterDirection.Output
                    .Parameters.Add("pBalanceForwardCR", MySqlDbType.Decimal)
                    .Parameters("pBalanceForwardCR").Direction = ParameterDirection.Output
                    .Parameters.Add("pBalanceAsAtDB", MySqlDbType.Decimal)
                    .Parameters("pBalanceAsAtDB").Direction = ParameterDirection.Output
                    .Parameters.Add("pBalanceAsAtCR", MySqlDbType.Decimal)
                    .Parameters("pBalanceAsAtCR").Direction = ParameterDirection.Output
                    .Parameters.Add("totalamountdue", MySqlDbType.Decimal)
                    .Parameters("totalamountdue").Direction = ParameterDirection.Output
                    .Parameters.Add("totalamountpaidtodate", MySqlDbType.Decimal)
                    .Parameters("totalamountpaidtodate").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldebit", MySqlDbType.Decimal)
                    .Parameters("totaldebit").Direction = ParameterDirection.Output
                    .Parameters.Add("totalcredit", MySqlDbType.Decimal)
                    .Parameters("totalcredit").Direction = ParameterDirection.Output
                    ' ExecuteNonQuery is used because the results come back only through the
                    ' output parameters, not as a result set.
                    .ExecuteNonQuery()
                    Dim dr2 As DataRow = dsInvoice.Tables("dtShipperBalance").NewRow()
                    ' A NULL output becomes 0.0 so the row holds a number. For example, an agent
                    ' with no earlier activity gets a forward balance of 0.0 instead of DBNull.
                    dr2("BalanceForwardDB") = IIf(.Parameters("pBalanceForwardDB").Value Is DBNull.Value, 0.0, .Parameters("pBalanceForwardDB").Value)
                    dr2("BalanceForwardCR") = IIf(.Parameters("pBalanceForwardCR").Value Is DBNull.Value, 0.0, .Parameters("pBalanceForwardCR").Value)
                    dr2("BalanceAsAtDB") = IIf(.Parameters("pBalanceAsAtDB").Value Is DBNull.Value, 0.0, .Parameters("pBalanceAsAtDB").Value)
                    dr2("BalanceAsAtCR") = IIf(.Parameters("pBalanceAsAtCR").Value Is DBNull.Value, 0.0, .Parameters("pBalanceAsAtCR").Value)
                    dr2("totalamountdue") = IIf(.Parameters("totalamountdue").Value Is DBNull.Value, 0.0, .Parameters("totalamountdue").Value)
                    dr2("totalamountpaidtodate") = IIf(.Parameters("totalamountpaidtodate").Value Is DBNull.Value, 0.0, .Parameters("totalamountpaidtodate").Value)
                    dr2("totaldebit") = IIf(.Parameters("totaldebit").Value Is DBNull.Value, 0.0, .Parameters("totaldebit").Value)
                    dr2("totalcredit") = IIf(.Parameters("totalcredit").Value Is DBNull.Value, 0.0, .Parameters("totalcredit").Value)
                    ' LastDate is the start of the range, not its end, so it matches the date the
                    ' forward balance is taken at.
                    dr2("LastDate") = dtpfrom.Value.Date
                    dsInvoice.dtShipperBalance.Rows.Add(dr2)
                End With

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads all data for the current clid and the picker range, then redraws the report.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Cursor.Current = Cursors.WaitCursor
        ReportViewer1.Clear()
        reportdata()
        ReportViewer1.RefreshReport()
        btnReport.Enabled = True
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds the datasets before redrawing, so a refresh from the viewer shows fresh query
    ''' results rather than the data cached from the last load.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Cursor.Current = Cursors.WaitCursor
        ReportViewer1.Clear()
        reportdata()
        ReportViewer1.RefreshReport()
        btnReport.Enabled = True
        Cursor.Current = Cursors.Default
    End Sub


End Class
