' Builds an account statement for one client over a date range and shows it in ReportViewer1.
' Choosing a client, clicking btnReport, refreshing the viewer or picking a preset in cboDate all
' lead to reportdata, which clears the dataset tables and refills them from MySQL in a fixed
' order. All loaders share the mycon connection object, the one MySqlDataAdapter1 and the clid
' field, and read the range straight from dtpfrom and dtpto. Each database loader closes the
' connection in its Finally block before the next loader reconnects.
Imports LansaVex

Public Class UINewClientStatement

    ''' <summary>
    ''' One connection object shared by every loader; each loader calls connect on it and closes its
    ''' _cn when done.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Id of the client picked in cboClients. Being an Integer it starts at 0, so a report built
    ''' before any selection queries client 0.
    ''' </summary>
    Dim clid As Integer
    ''' <summary>
    ''' Fills cboClients through loadsticombos; the selection handler later casts each item to
    ''' client.
    ''' </summary>
    Private Sub UINewCustomerStatement_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim stickiecombos As New loadsticombos

        stickiecombos.loadclients(cboClients)

    End Sub
    ''' <summary>
    ''' Writes the chosen range as a single row into dtDates for the report to display. Any error is
    ''' swallowed, leaving dtDates empty.
    ''' </summary>
    Sub Dates()

        Try
            Me.dsInvoice.dtDates.Clear()
            Dim DtColumn As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim DTDRow As DataRow
            DTDRow = Me.dsInvoice.Tables("dtDates").NewRow
            ' Date.ToString renders in the current culture's format with a midnight time part, so
            ' the report receives text, not a date.
            DTDRow("datefrom") = Me.dtpfrom.Value.Date.ToString
            DTDRow("dateto") = Me.dtpto.Value.Date.ToString
            Me.dsInvoice.dtDates.Rows.Add(DTDRow)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Loads the selected client's row into dtClient using a parameterised query on clid.
    ''' </summary>
    Sub loadclient()

        Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            Me.dsInvoice.dtClient.Clear()

            If mycon.connect Then

                With sqlCmd

                    .Connection = mycon._cn
                    .CommandText = "select * from clients where clientid = @clientid"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("@clientid", clid)
                End With

                ' MySqlDataAdapter1 is shared, so each loader swaps in its own SelectCommand just
                ' before Fill; the loaders must run one after another.
                MySqlDataAdapter1.SelectCommand = sqlCmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtClient)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            ' Connection is set only when connect returned True; otherwise nothing was opened and
            ' only the command is disposed.
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Loads every row of companydetails into dtCompanyDetails; the result does not depend on the
    ''' client or the dates.
    ''' </summary>
    Private Sub companydetails()

        Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand

        Try

            Me.dsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then

                With sqlCmd

                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = sqlCmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills dtCurrency without clearing it first. reportdata clears the table beforehand, so
    ''' calling this method on its own adds to the rows already there.
    ''' </summary>
    Sub currency()

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try

            If mycon.connect Then

                With cmd

                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the customerstatement stored procedure for clid and the picker range and fills
    ''' dtCustomerStatement with its rows.
    ''' </summary>
    Sub loadstatement()

        Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            Me.dsInvoice.dtCustomerStatement.Clear()
            If mycon.connect Then

                With sqlCmd

                    .Connection = mycon._cn
                    .CommandText = "customerstatement"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part is passed, so both ends of the range are whole days
                    ' whatever time the pickers hold.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pclientid", clid)
                End With

                MySqlDataAdapter1.SelectCommand = sqlCmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtCustomerStatement)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Same as loadstatement but calls customerWHTstatement and fills dtCustomerWHTStatement, which
    ''' it clears itself because reportdata does not.
    ''' </summary>
    Sub loadWHTstatement()

        Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            Me.dsInvoice.dtCustomerWHTStatement.Clear()
            If mycon.connect Then

                With sqlCmd

                    .Connection = mycon._cn
                    .CommandText = "customerWHTstatement"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pclientid", clid)
                End With

                MySqlDataAdapter1.SelectCommand = sqlCmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtCustomerWHTStatement)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Records the chosen client, shows its client number and rebuilds the report straight away.
    ''' </summary>
    Private Sub cboClients_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClients.SelectionChangeCommitted

        Try

            Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()
            ' If the selected item is not a client, the cast throws and the Catch shows the
            ' message; in that case the cursor is not reset.
            clid = DirectCast(cboClients.SelectedItem, client).clientid
            lblClientnumber.Text = DirectCast(cboClients.SelectedItem, client).clientnumber

            pnlNumber.Visible = True

            reportdata()

            ReportViewer1.RefreshReport()

            btnReport.Enabled = True

            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the dataset tables and reloads every source the report uses, taking clid and the
    ''' picker dates as they are at call time.
    ''' </summary>
    Private Sub reportdata()

        With Me.dsInvoice

            .dtClient.Clear()
            .dtcredits.Clear()
            .dtCustomerStatement.Clear()
            .dtDates.Clear()
            .dtCustomerBalance.Clear()

        End With
        Me.dsFreight.dtCurrency.Clear()

        ' Each loader opens and closes its own connection, so this order only decides which tables
        ' are filled first.
        loadclient()
        Dates()
        loadstatement()
        loadWHTstatement()
        CustomerBalance()
        companydetails()
        currency()

    End Sub
    ''' <summary>
    ''' Sets dtpfrom and dtpto from a preset chosen in cboDate and then rebuilds the report. Text
    ''' that matches no preset changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted

        Dim month As Integer
        Dim daysInMonth As Integer
        Dim FirstofMonth As Date
        Dim lastofMonth As Date

        Dim Year As Integer

        If cboDate.Text = "Today" Then
            Me.dtpfrom.Value = Now.Date
            Me.dtpto.Value = Now.Date
            ' PerformClick raises Click only when btnReport can be selected, so while it is
            ' disabled the dates change but no report is built.
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This month" Then
            Dim day = 1
            ' DaysInMonth handles month length, e.g. February of a leap year yields 29, so the
            ' range ends on the real last day.
            daysInMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
            FirstofMonth = New DateTime(Now.Year, Now.Month, 1)
            lastofMonth = New DateTime(Now.Year, Now.Month, daysInMonth)
            Me.dtpfrom.Value = FirstofMonth
            Me.dtpto.Value = lastofMonth
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This month to date" Then
            Dim day = 1
            daysInMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
            FirstofMonth = New DateTime(Now.Year, Now.Month, 1)
            lastofMonth = System.DateTime.Today
            Me.dtpfrom.Value = FirstofMonth
            Me.dtpto.Value = lastofMonth
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then
            ' A one-tick span moves midnight back to the last instant of the previous day; the
            ' loaders take .Date, so both ends become yesterday.
            Dim span = New TimeSpan(1)

            Dim yest = Now.Date.Subtract(span)
            Me.dtpfrom.Value = yest
            Me.dtpto.Value = yest
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last month" Then
            Dim day = 1
            ' In January this gives 0, which is turned into December of the previous year before
            ' the dates are built.
            month = Now.Month - 1

            If month = 0 Then
                month = 12
                Year = Now.Year - 1
            Else
                Year = Now.Year
            End If

            FirstofMonth = New DateTime(Year, month, 1)
            daysInMonth = DateTime.DaysInMonth(Year, month)
            lastofMonth = New DateTime(Year, month, daysInMonth)
            Me.dtpfrom.Value = FirstofMonth
            Me.dtpto.Value = lastofMonth
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year" Then

            FirstofMonth = New DateTime(Now.Year, 1, 1)
            lastofMonth = New DateTime(Now.Year, 12, 31)
            Me.dtpfrom.Value = FirstofMonth
            Me.dtpto.Value = lastofMonth
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year" Then

            FirstofMonth = New DateTime(Now.Year - 1, 1, 1)
            lastofMonth = New DateTime(Now.Year - 1, 12, 31)
            Me.dtpfrom.Value = FirstofMonth
            Me.dtpto.Value = lastofMonth
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year to date" Then

            FirstofMonth = New DateTime(Now.Year, 1, 1)
            lastofMonth = System.DateTime.Today
            Me.dtpfrom.Value = FirstofMonth
            Me.dtpto.Value = lastofMonth
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year to date" Then

            FirstofMonth = New DateTime(Now.Year - 1, 1, 1)
            ' Ends on the same day and month one year back, e.g. on 15 March the range is 1
            ' January to 15 March of last year; on 29 February AddYears gives 28 February.
            lastofMonth = System.DateTime.Today.AddYears(-1)
            Me.dtpfrom.Value = FirstofMonth
            Me.dtpto.Value = lastofMonth
            btnReport.PerformClick()

        End If
    End Sub
    ''' <summary>
    ''' When the From calendar closes on a date after To, To is moved up to match so the range never
    ''' runs backwards.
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
    ''' Mirror of the From handler: a To date earlier than From pulls From back to it.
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
    ''' Calls CustomerBalance1 for clid and the range, reads its eight decimal output parameters and
    ''' stores them as the single row of dtCustomerBalance.
    ''' </summary>
    Sub CustomerBalance()

        Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim clientdetails As DataRow

        Try

            Me.dsInvoice.dtCustomerBalance.Clear()
            If mycon.connect Then

                With sqlCmd
                    .Connection = mycon._cn
                    .CommandText = "CustomerBalance1"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pclientid", clid)
                    .Parameters.Add("pBalanceForwardDB", MySql.Data.MySqlClient.MySqlDbType.Decimal)
                    .Parameters.Item("pBalanceForwardDB").Direction = ParameterDirection.Output
                    .Parameters.Add("pBalanceForwardCR", MySql.Data.MySqlClient.MySqlDbType.Decimal)
                    .Parameters.Item("pBalanceForwardCR").Direction = ParameterDirection.Output
                    .Parameters.Add("pBalanceAsAtDB", MySql.Data.MySqlClient.MySqlDbType.Decimal)
                    .Parameters.Item("pBalanceAsAtDB").Direction = ParameterDirection.Output
                    .Parameters.Add("pBalanceAsAtCR", MySql.Data.MySqlClient.MySqlDbType.Decimal)
                    .Parameters.Item("pBalanceAsAtCR").Direction = ParameterDirection.Output
                    .Parameters.Add("totalamountdue", MySql.Data.MySqlClient.MySqlDbType.Decimal)
                    .Parameters.Item("totalamountdue").Direction = ParameterDirection.Output
                    .Parameters.Add("totalamountpaidtodate", MySql.Data.MySqlClient.MySqlDbType.Decimal)
                    .Parameters.Item("totalamountpaidtodate").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldebit", MySql.Data.MySqlClient.MySqlDbType.Decimal)
                    .Parameters.Item("totaldebit").Direction = ParameterDirection.Output
                    .Parameters.Add("totalcredit", MySql.Data.MySqlClient.MySqlDbType.Decimal)
                    .Parameters.Item("totalcredit").Direction = ParameterDirection.Output
                    ' Output parameters are filled only by executing the command; this runs the
                    ' procedure directly instead of through the adapter.
                    .ExecuteNonQuery()

                    clientdetails = Me.dsInvoice.Tables("dtCustomerBalance").NewRow
                    ' A DBNull output becomes 0.0, so an empty balance still shows as zero. IIf
                    ' evaluates both branches, which is harmless here because reading Value has no
                    ' side effect.
                    clientdetails("BalanceForwardDB") = IIf(.Parameters.Item("pBalanceForwardDB").Value Is DBNull.Value, 0.0, .Parameters.Item("pBalanceForwardDB").Value)
                    clientdetails("BalanceForwardCR") = IIf(.Parameters.Item("pBalanceForwardCR").Value Is DBNull.Value, 0.0, .Parameters.Item("pBalanceForwardCR").Value)
                    clientdetails("BalanceAsAtDB") = IIf(.Parameters.Item("pBalanceAsAtDB").Value Is DBNull.Value, 0.0, .Parameters.Item("pBalanceAsAtDB").Value)
                    clientdetails("BalanceAsAtCR") = IIf(.Parameters.Item("pBalanceAsAtCR").Value Is DBNull.Value, 0.0, .Parameters.Item("pBalanceAsAtCR").Value)
                    clientdetails("totalamountdue") = IIf(.Parameters.Item("totalamountdue").Value Is DBNull.Value, 0.0, .Parameters.Item("totalamountdue").Value)
                    clientdetails("totalamountpaidtodate") = IIf(.Parameters.Item("totalamountpaidtodate").Value Is DBNull.Value, 0.0, .Parameters.Item("totalamountpaidtodate").Value)
                    clientdetails("totaldebit") = IIf(.Parameters.Item("totaldebit").Value Is DBNull.Value, 0.0, .Parameters.Item("totaldebit").Value)
                    clientdetails("totalcredit") = IIf(.Parameters.Item("totalcredit").Value Is DBNull.Value, 0.0, .Parameters.Item("totalcredit").Value)
                    ' LastDate takes the start of the range as the date the forward balance
                    ' applies to.
                    clientdetails("LastDate") = Me.dtpfrom.Value.Date
                    Me.dsInvoice.dtCustomerBalance.Rows.Add(clientdetails)

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds the report for the current clid and range; the cboDate presets reach here through
    ''' PerformClick.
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
    ''' Runs when the viewer raises its refresh event: the data is reloaded before the viewer
    ''' redraws.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh

        Cursor.Current = Cursors.WaitCursor
        ReportViewer1.Clear()


        pnlNumber.Visible = True

        reportdata()

        ReportViewer1.RefreshReport()

        btnReport.Enabled = True


        Cursor.Current = Cursors.Default

    End Sub


End Class
