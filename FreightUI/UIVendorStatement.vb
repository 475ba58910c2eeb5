''' <summary>
''' Builds a vendor statement report on a Windows form: the user picks a shipping agent and a date
''' range, and the form fills two typed datasets from a MySQL database and refreshes a report viewer
''' bound to them. Choosing an agent stores its id in clid, and that id filters both the agent
''' lookup and the transaction query. reportdata clears the report tables and then runs each loader
''' in turn. Each loader opens the shared connection, fills one table through the shared adapter,
''' and closes the connection in its Finally block. The date preset combo sets both pickers and
''' clicks the report button, which reruns the same path.
''' </summary>
Public Class UIVendorStatement
    ''' <summary>
    ''' Shared connection helper; each loader calls connect, works on its _cn connection, and closes
    ''' it again in Finally.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Id of the chosen agent, set only in the agent combo's selection handler; it stays 0 until an
    ''' agent is picked.
    ''' </summary>
    Dim clid As Integer
    Private Sub UICustomerStatement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim load As New loadsticombos
        ' Fills the agent combo; the selection handler reads its items back as shippingagent
        ' objects.
        load.loadagents(cboClients)
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                ' Cleared before Fill so that company rows from an earlier run do not pile up in
                ' the table.
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception

        Finally
            ' Closing in Finally releases the shared connection even when Fill throws; Connection
            ' is still Nothing if connect failed, hence the check.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()
        End Try
    End Sub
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
                ' There is no clear here, so reportdata empties dtCurrency before calling this;
                ' calling it on its own would add the currency names a second time.
                MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()
        End Try
    End Sub
    Sub loadstatement()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        ' Cleared before the Try so that a failed call leaves an empty statement rather than the
        ' previous vendor's rows.
        dsInvoice.dtCustomerStatement1.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectVendorTransactions"
                    .CommandType = CommandType.StoredProcedure
                    ' Both bounds are passed as midnight values through .Date, and the stored
                    ' procedure decides how they bound the range.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pVendorID", clid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtCustomerStatement1)
            End If
        Catch ex As Exception
            ' Unlike the other loaders, a failure here is shown to the user, and the connection is
            ' still closed in Finally.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Statement")

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()
        End Try
    End Sub
    Sub Dates()

        Try
            Dim Column_Statement As System.Data.DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            ' Adds one row holding the range as text; reportdata clears dtDates first, so each run
            ' leaves exactly one row.
            Dim row_statement As System.Data.DataRow = dsInvoice.Tables("dtDates").NewRow
            row_statement("datefrom") = dtpfrom.Value.Date.ToString
            row_statement("dateto") = dtpto.Value.Date.ToString
            Me.dsInvoice.dtDates.Rows.Add(row_statement)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Sub loadclient()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        ' Cleared first so the table holds only the agent looked up by clid.
        dsFreight.dtShippingAgent.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from shippingagents where ShippingAgentId = @id"
                    .Parameters.AddWithValue("@id", clid)
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtShippingAgent)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()
        End Try
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            ' Empty combo text means no agent has been chosen, so the report is not rebuilt.
            If cboClients.Text = "" Then
                MsgBox("Please select client", MsgBoxStyle.Exclamation, "Client")
                Exit Sub
            End If
            reportdata()
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Report")

        End Try
    End Sub
    Private Sub reportdata()


        With dsInvoice
            ' The tables are emptied before any loader runs, so each report starts from a clean
            ' state.
            .dtClient.Clear()
            .dtCustomerStatement.Clear()
            .dtDates.Clear()
            .dtCustomerBalance.Clear()
        End With
        dsFreight.dtCurrency.Clear()
        ' loadclient and loadstatement read clid, while Dates and loadstatement read the pickers,
        ' so both must be set before reportdata is called.
        loadclient()
        companydetails()
        Dates()
        loadstatement()
        currency()
    End Sub
    Private Sub cboClients_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClients.SelectionChangeCommitted
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()
            ' If the selected item is not a shippingagent, the cast throws, and the Catch below
            ' reports the error.
            clid = CType(cboClients.SelectedItem, LansaVex.shippingagent).shippingagentid
            lblClientnumber.Text = CType(cboClients.SelectedItem, LansaVex.shippingagent).phone
            pnlNumber.Visible = True
            ' The report is rebuilt right away for the new agent, using whatever range the pickers
            ' currently hold.
            reportdata()
            ReportViewer1.RefreshReport()
            btnReport.Enabled = True
            System.Windows.Forms.Cursor.Current = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Report")
        End Try

    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim fmonth As Integer
        Dim fday As Integer
        Dim monthsum As Integer
        Dim startdate As Date
        Dim enddate As Date
        Dim x As Integer
        ' Each preset sets both pickers and then clicks the report button, so the empty-agent
        ' check in btnReport_Click still applies.
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            fday = 1
            ' DaysInMonth gives the last day of the month, for example 30 for April, so the range
            ' runs from the 1st to the 30th.
            monthsum = DateTime.DaysInMonth(Now.Year, Now.Month)
            startdate = New DateTime(Now.Year, Now.Month, 1)
            enddate = New DateTime(Now.Year, Now.Month, monthsum)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            fday = 1
            monthsum = DateTime.DaysInMonth(Now.Year, Now.Month)
            startdate = New DateTime(Now.Year, Now.Month, 1)
            ' The range ends today rather than at the month's last day.
            enddate = DateTime.Today
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            Dim span As System.TimeSpan
            span = New System.TimeSpan(1)
            startdate = Now.Date.Subtract(span)
            dtpfrom.Value = startdate
            dtpto.Value = startdate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last month" Then
            fday = 1
            ' In January, Now.Month - 1 gives 0, so the month becomes 12 and the year is moved
            ' back one, giving 1 to 31 December of the previous year. In March, the result is
            ' February, and DaysInMonth picks 28 or 29 as the end day.
            fmonth = Now.Month - 1
            If fmonth = 0 Then
                fmonth = 12
                x = Now.Year - 1
            Else
                x = Now.Year
            End If
            startdate = New DateTime(x, fmonth, 1)
            monthsum = DateTime.DaysInMonth(x, fmonth)
            enddate = New DateTime(x, fmonth, monthsum)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            ' The calendar year is covered as fixed bounds from 1 January to 31 December.
            startdate = New DateTime(Now.Year, 1, 1)
            enddate = New DateTime(Now.Year, 12, 31)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then

            startdate = New DateTime(Now.Year - 1, 1, 1)
            enddate = New DateTime(Now.Year - 1, 12, 31)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then

            startdate = New DateTime(Now.Year, 1, 1)
            enddate = DateTime.Today
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            startdate = New DateTime(Now.Year - 1, 1, 1)
            ' The range ends on today's month and day one year back; AddYears turns 29 February
            ' into 28 February.
            enddate = DateTime.Today.AddYears(-1)
            dtpfrom.Value = startdate
            dtpto.Value = enddate
            btnReport.PerformClick()
        End If
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' This keeps the range ordered: moving the start past the end pulls the end forward to
            ' match.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' Moving the end before the start pulls the start back to the same date.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboClients_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClients.SelectedIndexChanged

    End Sub
End Class
