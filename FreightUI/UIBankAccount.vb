' Builds a bank account statement report for one bank and a date range, shown in ReportViewer1. On
' load the bank combo is filled, and picking a bank stores its id in bnkid. A date preset or the
' two pickers set the range. report() refills the dsReports tables in a fixed order and then
' refreshes the viewer. Each database method opens mycon, points MySqlDataAdapter1 at its command
' and closes the connection in Finally, so no connection stays open between calls.
Imports MySql.Data.MySqlClient
Public Class UIBankAccount
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Set only when cboBank's selection changes. It stays 0 until a bank is chosen, and that 0 is
    ''' then sent as pbankid.
    ''' </summary>
    Dim bnkid As Integer
    Private Sub UIBankAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadbanks()
    End Sub
    Private Sub loadbanks()
        Dim bnk As New loadsticombos
        bnk.loadbanks(cboBank)
    End Sub
    ''' <summary>
    ''' Fills dtCompanyDetails with every row of companydetails. The empty Catch hides any failure,
    ''' so the report can render with no company data and no message.
    ''' </summary>
    Private Sub companydetails()
        Dim sqlcmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
            End If
            ' Clearing first keeps rows from piling up when report() runs more than once.
            Me.dsReports.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Calls the selectbankaccount procedure with the picker dates and bnkid. .Date drops the time
    ''' of day, so both ends of the range are whole days.
    ''' </summary>
    Public Sub loadstatement()
        Dim sqlcmd As New MySqlCommand
        Try
            ' Cleared before the connection check, so a failed connect leaves the statement table
            ' empty rather than showing the previous bank's rows.
            dsReports.dtBankAccount.Clear()
            If mycon.connect = True Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "selectbankaccount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pbankid", bnkid)
                End With
                MySqlDataAdapter1.SelectCommand = sqlcmd
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtBankAccount)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' bankName and Dates read only the form controls. The other three steps query the database.
    ''' All five tables are refilled before RefreshReport, so the viewer never renders a mix of old
    ''' and new data.
    ''' </summary>
    Private Sub report()
        bankName()
        companydetails()
        Dates()
        loadstatement()
        bankAccount()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Runs selectbankAccountBF with ExecuteNonQuery, reads its two output parameters and writes
    ''' them as one row of dtCashAccountBF. The table therefore holds exactly one row after each
    ''' successful run.
    ''' </summary>
    Public Sub bankAccount()
        Dim sqlcmd As New MySqlCommand
        Try
            dsReports.dtCashAccountBF.Clear()
            If mycon.connect = True Then
                With sqlcmd
                    .Connection = mycon._cn
                    .CommandText = "selectbankAccountBF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pbankid", bnkid)
                    ' These names and directions must match the stored procedure's OUT parameters,
                    ' or reading .Value below throws and the error is shown in a message box.
                    .Parameters.Add("pBalanceForwardCR", MySqlDbType.Decimal)
                    .Parameters("pBalanceForwardCR").Direction = ParameterDirection.Output
                    .Parameters.Add("pBalanceForwardDR", MySqlDbType.Decimal)
                    .Parameters("pBalanceForwardDR").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim Row As DataRow = dsReports.Tables("dtCashAccountBF").NewRow()
                    ' A NULL output, for example when there is no activity before the start date,
                    ' is stored as 0.0. Both columns therefore read 0 instead of being empty.
                    Row.Item("BalanceBFCR") = IIf(.Parameters("pBalanceForwardCR").Value Is DBNull.Value, 0.0, .Parameters("pBalanceForwardCR").Value)
                    Row.Item("BalanceBFDR") = IIf(.Parameters("pBalanceForwardDR").Value Is DBNull.Value, 0.0, .Parameters("pBalanceForwardDR").Value)
                    dsReports.dtCashAccountBF.Rows.Add(Row)
                End With
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If sqlcmd.Connection IsNot Nothing Then sqlcmd.Connection.Close()
            sqlcmd.Dispose()
        End Try
    End Sub
    Public Sub Dates()
        Try
            dsReports.dtDates.Clear()
            Dim column As DataColumn = dsReports.Tables("dtDates").Columns(0)
            Dim Row As DataRow = dsReports.Tables("dtDates").NewRow()
            ' ToString gives text in the current culture's general format, which includes the
            ' midnight time. The report receives this text, not a date value.
            Row("datefrom") = (dtpfrom.Value).Date.ToString
            Row("dateto") = (dtpto.Value).Date.ToString
            dsReports.dtDates.Rows.Add(Row)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    Public Sub bankName()
        Try
            dsReports.dtBankName.Clear()
            Dim column As DataColumn = dsReports.Tables("dtbankName").Columns(0)
            Dim Row As DataRow = dsReports.Tables("dtbankName").NewRow()
            ' Uses the combo's displayed text, so the name printed matches what the user sees,
            ' even if it was typed.
            Row("bankName") = cboBank.Text
            dsReports.dtBankName.Rows.Add(Row)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and clicks btnReport, so the report runs at once. Text that
    ''' matches no preset changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim mm, days, monthdays As Integer
        Dim dat1, dat2 As Date
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            days = 1
            monthdays = Date.DaysInMonth(Now.Year, Now.Month)
            dat1 = New Date(Now.Year, Now.Month, 1)
            dat2 = New Date(Now.Year, Now.Month, monthdays)
            dtpfrom.Value = dat1
            dtpto.Value = dat2
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            days = 1
            monthdays = Date.DaysInMonth(Now.Year, Now.Month)
            dat1 = New Date(Now.Year, Now.Month, 1)
            dat2 = Date.Today
            dtpfrom.Value = dat1
            dtpto.Value = dat2
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick, so dat1 is the last tick of yesterday. The queries take
            ' .Date, which turns that into yesterday's date.
            Dim ts As New TimeSpan(1)
            dat1 = (Now.Date).Subtract(ts)
            dtpfrom.Value = dat1
            dtpto.Value = dat1
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            days = 1
            ' January gives 0, which becomes December of the previous year. In March it gives
            ' February, and DaysInMonth returns 28 or 29 for the end date.
            mm = Now.Month - 1
            Dim yr As Integer
            If mm = 0 Then
                mm = 12
                yr = Now.Year - 1
            Else
                yr = Now.Year
            End If
            dat1 = New Date(yr, mm, 1)
            monthdays = Date.DaysInMonth(yr, mm)
            dat2 = New Date(yr, mm, monthdays)
            dtpfrom.Value = dat1
            dtpto.Value = dat2
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            dat1 = New Date(Now.Year, 1, 1)
            dat2 = New Date(Now.Year, 12, 31)
            dtpfrom.Value = dat1
            dtpto.Value = dat2
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            dat1 = New Date(Now.Year - 1, 1, 1)
            dat2 = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = dat1
            dtpto.Value = dat2
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            dat1 = New Date(Now.Year, 1, 1)
            dat2 = Date.Today
            dtpfrom.Value = dat1
            dtpto.Value = dat2
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            dat1 = New Date(Now.Year - 1, 1, 1)
            ' Same day a year back. On 29 February, AddYears returns 28 February.
            dat2 = Date.Today.AddYears(-1)
            dtpfrom.Value = dat1
            dtpto.Value = dat2
            btnReport.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Keeps from ≤ to. Moving "from" past "to" pulls "to" forward to match it.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            If (dtpto.Value < dtpfrom.Value) Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The mirror case: moving "to" before "from" pulls "from" back to match it.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If (dtpto.Value < dtpfrom.Value) Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        report()
    End Sub

    ''' <summary>
    ''' The viewer's own refresh also reloads every table through report(), so a refresh picks up
    ''' new database rows.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub cboBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBank.SelectedIndexChanged
        ' Items must be LansaVex.bank objects, as loaded by loadsticombos.loadbanks. Any other
        ' type makes this cast throw.
        bnkid = CType(cboBank.SelectedItem, LansaVex.bank).bankid
    End Sub


End Class
