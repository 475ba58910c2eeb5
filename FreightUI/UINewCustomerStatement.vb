Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UINewCustomerStatement
    ''' <summary>
    ''' Connection helper shared by every loader: each one calls connect, uses its _cn connection
    ''' and closes that connection again in its Finally block.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Client id used as the parameter in loadclient, loadstatement and CustomerBalance. It stays 0
    ''' until a client is committed in cboClients, so a report built before that queries client id
    ''' 0.
    ''' </summary>
    Dim clid As Integer
    ''' <summary>
    ''' Fills the client combo through loadsticombos. The selection handler casts each item to
    ''' client, so the items loaded there must be of that type.
    ''' </summary>
    Private Sub UINewCustomerStatement_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim st As New loadsticombos
        st.loadclients(cboClients)
    End Sub
    ''' <summary>
    ''' Writes the single row of dtDates that holds the chosen range as text. Any error is swallowed
    ''' silently, which leaves dtDates empty.
    ''' </summary>
    Sub Dates()
        Try
            dsInvoice.dtDates.Clear()

            Dim column = dsInvoice.Tables("dtDates").Columns(0)
            Dim row As DataRow
            row = dsInvoice.Tables("dtDates").NewRow()

            ' Date.ToString uses the current culture's general pattern, so the stored text carries
            ' a midnight time after the date.
            row("datefrom") = dtpfrom.Value.Date.ToString
            row("dateto") = dtpto.Value.Date.ToString
            dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtClient with the clients row whose clientid equals clid, using a bound parameter. If
    ''' no row matches, the table is left empty rather than raising an error.
    ''' </summary>
    Sub loadclient()
        Dim command As New MySqlCommand
        Try
            dsInvoice.dtClient.Clear()

            ' When connect returns False, nothing is loaded and no message is shown.
            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "select * from clients where clientid = @clientid"
                    .Parameters.AddWithValue("@clientid", clid)
                    .CommandType = CommandType.Text
                End With
                ' MySqlDataAdapter1 is shared by all the loaders, and each one reassigns
                ' SelectCommand. The loaders must therefore run one after another, as reportdata
                ' calls them.
                MySqlDataAdapter1.SelectCommand = command

                MySqlDataAdapter1.Fill(dsInvoice.dtClient)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and on failure alike. Connection is Nothing only when connect failed
            ' before the With block assigned it.
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads every companydetails row into dsFreight. The table is cleared only inside the connect
    ''' branch, so a failed connection keeps the rows from the previous load.
    ''' </summary>
    Private Sub companydetails()
        Dim command As New MySqlCommand
        Try
            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"


                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = command

                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Loads only the currencyname column into dsFreight.dtCurrency. Unlike companydetails, this
    ''' clears the table before connecting, so a failed connection leaves it empty.
    ''' </summary>
    Sub currency()
        Dim command As New MySqlCommand
        Try
            dsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"


                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = command

                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()

        End Try
    End Sub
    ''' <summary>
    ''' Runs the customerstatement stored procedure for the picker range and clid, and loads its
    ''' result set into dtCustomerStatement.
    ''' </summary>
    Sub loadstatement()
        Dim command As New MySqlCommand
        Try
            dsInvoice.dtCustomerStatement.Clear()

            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "customerstatement"


                    .CommandType = CommandType.StoredProcedure
                    ' .Date drops the time of day from the picker value. The parameter names must
                    ' match the procedure's parameter names exactly.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pclientid", clid)

                End With
                MySqlDataAdapter1.SelectCommand = command

                MySqlDataAdapter1.Fill(dsInvoice.dtCustomerStatement)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Records the chosen client, shows its number, rebuilds every dataset table and redraws the
    ''' report. Any exception is swallowed, so a failure leaves the viewer cleared with no message.
    ''' </summary>
    Private Sub cboClients_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClients.SelectionChangeCommitted
        Try
            Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()
            ' If the selected item is not a client, the cast throws and the empty Catch below ends
            ' the handler silently.
            clid = CType(cboClients.SelectedItem, client).clientid
            lblClientnumber.Text = CType(cboClients.SelectedItem, client).clientnumber
            pnlNumber.Visible = True
            reportdata()

            ReportViewer1.RefreshReport()
            btnReport.Enabled = True
            Cursor.Current = Cursors.Default

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Clears the dsInvoice tables, then reloads them. The dsFreight tables are cleared by their loaders.
    ''' The client id and both pickers must be set before this runs.
    ''' </summary>
    Private Sub reportdata()
        With dsInvoice
            .dtClient.Clear()
            .dtcredits.Clear()
            .dtCustomerStatement.Clear()
            .dtDates.Clear()
            .dtCustomerBalance.Clear()
        End With
        ' Each loader opens and closes its own connection. Dates, loadstatement and
        ' CustomerBalance read the pickers at this moment, so the pickers must already hold the
        ' intended range.
        loadclient()
        Dates()
        loadstatement()
        CustomerBalance()
        companydetails()
        currency()

    End Sub


    ''' <summary>
    ''' Maps the preset label to a from/to range, sets both pickers, then calls
    ''' btnReport.PerformClick so the report is rebuilt through the button handler. An unrecognised
    ''' label changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            Dim firstDay As Integer = 1
            Dim daysThisMonth = Date.DaysInMonth(Now.Year, Now.Month)

            Dim newdatefrom As Date = New Date(Now.Year, Now.Month, 1)
            ' DaysInMonth gives the last day of the current month, so February of a leap year
            ' yields 29 and April yields 30.
            Dim newdateto As Date = New Date(Now.Year, Now.Month, daysThisMonth)
            dtpfrom.Value = newdatefrom
            dtpto.Value = newdateto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim firstDay As Integer = 1
            Dim daysThisMonth = Date.DaysInMonth(Now.Year, Now.Month)

            Dim newdatefrom As Date = New Date(Now.Year, Now.Month, 1)
            Dim newdateto As Date = Date.Today
            dtpfrom.Value = newdatefrom
            dtpto.Value = newdateto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            ' A one-tick TimeSpan is 100 nanoseconds. Subtracting it from midnight gives
            ' 23:59:59.9999999 of the previous day. The loaders and Dates take .Date of that
            ' value, so they see yesterday's date.
            Dim ts5 = New TimeSpan(1)
            Dim today1 = Now.Date
            Dim newdate As Date
            newdate = today1.Subtract(ts5)
            dtpfrom.Value = newdate
            dtpto.Value = newdate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            Dim firstDay As Integer = 1
            Dim lastMonth As Integer = Now.Month - 1
            Dim thisyear As Integer
            ' In January, Now.Month - 1 is 0. That case wraps to December of the previous year,
            ' giving December 1 to December 31.
            If lastMonth = 0 Then
                lastMonth = 12
                thisyear = Now.Year - 1
            Else
                thisyear = Now.Year
            End If

            Dim newdatefrom As Date = New Date(thisyear, lastMonth, 1)
            Dim days = Date.DaysInMonth(thisyear, lastMonth)
            Dim newdateto As Date = New Date(thisyear, lastMonth, days)
            dtpfrom.Value = newdatefrom
            dtpto.Value = newdateto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then

            Dim newdatefrom As Date = New Date(Now.Year, 1, 1)
            Dim newdateto As Date = New Date(Now.Year, 12, 31)
            dtpfrom.Value = newdatefrom
            dtpto.Value = newdateto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then


            Dim newdatefrom As Date = New Date(Now.Year - 1, 1, 1)
            Dim newdateto As Date = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = newdatefrom
            dtpto.Value = newdateto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then

            Dim newdatefrom As Date = New Date(Now.Year, 1, 1)
            Dim newdateto As Date = Date.Today
            dtpfrom.Value = newdatefrom
            dtpto.Value = newdateto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then


            Dim newdatefrom As Date = New Date(Now.Year - 1, 1, 1)
            ' The range ends on today's month and day one year back. On February 29 this gives
            ' February 28 of the previous year.
            Dim newdateto As Date = Date.Today.AddYears(-1)
            dtpfrom.Value = newdatefrom
            dtpto.Value = newdateto
            btnReport.PerformClick()
        End If
    End Sub


    ''' <summary>
    ''' Keeps from no later than to by pulling to forward. This runs only when the calendar
    ''' drop-down closes, so a date typed into the picker is not adjusted here.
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
    ''' Mirror of the handler above: if to is moved before from, from is pulled back to match it.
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
    ''' Calls the CustomerBalance stored procedure for the picker range and clid, and reads its
    ''' eight decimal output parameters. These become the only row of dtCustomerBalance, which the
    ''' method clears first.
    ''' </summary>
    Sub CustomerBalance()
        Dim command As New MySqlCommand
        Try
            dsInvoice.dtCustomerBalance.Clear()

            If mycon.connect Then
                With command
                    .Connection = mycon._cn
                    .CommandText = "CustomerBalance"


                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pclientid", clid)

                    ' Output parameters are matched by name, so each name here must equal an OUT
                    ' parameter of the procedure.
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
                    ' ExecuteNonQuery is used because the results come back through the output
                    ' parameters, not a result set.
                    .ExecuteNonQuery()
                    Dim newrow As DataRow = dsInvoice.Tables("dtCustomerBalance").NewRow()
                    ' A NULL output becomes 0.0, and any other value is stored as returned. IIf
                    ' evaluates both branches, which does no harm here because each branch only
                    ' reads a parameter value.
                    newrow("BalanceForwardDB") = IIf(.Parameters("pBalanceForwardDB").Value Is DBNull.Value, 0.0, .Parameters("pBalanceForwardDB").Value)
                    newrow("BalanceForwardCR") = IIf(.Parameters("pBalanceForwardCR").Value Is DBNull.Value, 0.0, .Parameters("pBalanceForwardCR").Value)
                    newrow("BalanceAsAtDB") = IIf(.Parameters("pBalanceAsAtDB").Value Is DBNull.Value, 0.0, .Parameters("pBalanceAsAtDB").Value)
                    newrow("BalanceAsAtCR") = IIf(.Parameters("pBalanceAsAtCR").Value Is DBNull.Value, 0.0, .Parameters("pBalanceAsAtCR").Value)
                    newrow("totalamountdue") = IIf(.Parameters("totalamountdue").Value Is DBNull.Value, 0.0, .Parameters("totalamountdue").Value)
                    newrow("totalamountpaidtodate") = IIf(.Parameters("totalamountpaidtodate").Value Is DBNull.Value, 0.0, .Parameters("totalamountpaidtodate").Value)
                    newrow("totaldebit") = IIf(.Parameters("totaldebit").Value Is DBNull.Value, 0.0, .Parameters("totaldebit").Value)
                    newrow("totalcredit") = IIf(.Parameters("totalcredit").Value Is DBNull.Value, 0.0, .Parameters("totalcredit").Value)
                    ' LastDate takes the start of the range, not its end.
                    newrow("LastDate") = dtpfrom.Value.Date
                    dsInvoice.dtCustomerBalance.Rows.Add(newrow)

                End With

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds with the current clid and picker range. The preset combo reaches this through
    ''' PerformClick. Each loader reports its own errors in a message box, so nothing is caught
    ''' here.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Cursor.Current = Cursors.WaitCursor
        ReportViewer1.Clear()
        pnlNumber.Visible = True
        reportdata()

        ReportViewer1.RefreshReport()
        btnReport.Enabled = True
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Reloads every table from the database before redrawing, so a refresh from the viewer
    ''' reflects current data. The CancelEventArgs is left untouched, so the refresh is never
    ''' cancelled.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Cursor.Current = Cursors.WaitCursor
        ReportViewer1.Clear()
        pnlNumber.Visible = True
        reportdata()

        ReportViewer1.RefreshReport()
        btnReport.Enabled = True
        Cursor.Current = Cursors.Default
    End Sub
End Class
