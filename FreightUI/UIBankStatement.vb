' Builds a bank statement report by filling the report dataset's company details, date range, bank
' name and bank account tables, then refreshing the report viewer. Form load and the report button
' run the same fill methods. The date-preset combo only sets the two pickers and then clicks the
' report button. The bank id sent to the statement query is held in a field that the bank combo's
' selection handler updates.
Imports LansaVex
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Public Class UIBankStatement
    Dim mycon As New conn
    ''' <summary>
    ''' Sent as the pbankid parameter; stays 0 until cboBank_SelectedIndexChanged assigns it.
    ''' </summary>
    Dim bnkid As Integer
    Private Sub UIBankStatement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Banks are loaded first so that cboBank.Text holds a value when bankName copies it into
        ' the report.
        loadbanks()
        companydetails()
        bankName()
        Dates()
        loadstatement()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub loadbanks()
        Dim getbanks As New loadsticombos
        getbanks.loadbanks(Me.cboBank)
    End Sub

    Private Sub companydetails()
        Dim dtcomp As New MySqlCommand
        Try
            dsReports.dtCompanyDetails.Clear()
            ' When connect returns False the table stays cleared and no message is shown.
            If mycon.connect = True Then

                With dtcomp
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                ' The form's single adapter is shared with loadstatement, so its SelectCommand is
                ' replaced before every fill.
                MySqlDataAdapter1.SelectCommand = dtcomp
                MySqlDataAdapter1.Fill(dsReports.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Company details", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success and on failure, so the connection is closed after each fill.
            If dtcomp.Connection IsNot Nothing Then
                dtcomp.Connection.Close()
            End If
            dtcomp.Dispose()
        End Try
    End Sub
    Sub Dates()
        Try

            ' dtDates must hold one row for the report; clearing first stops rows piling up on
            ' each refresh.
            dsReports.dtDates.Clear()

            Dim column As System.Data.DataColumn = Me.dsReports.Tables("dtDates").Columns(0)
            Dim row As DataRow = dsReports.Tables("dtDates").NewRow()
            ' The dates are stored as text in the current culture's format, not as Date values.
            row("datefrom") = dtpfrom.Value.Date.ToString
            row("dateto") = dtpto.Value.Date.ToString
            dsReports.dtDates.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Sub loadstatement()
        Dim dt As New MySqlCommand

        Try
            dsReports.dtBankAccount.Clear()
            If mycon.connect = True Then
                With dt
                    .Connection = mycon._cn
                    .CommandText = "selectbankaccount"
                    .CommandType = CommandType.StoredProcedure

                    ' Only the date parts are passed, so any time left on the pickers (see
                    ' Yesterday) is dropped.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pbankid", bnkid)
                End With
                MySqlDataAdapter1.SelectCommand = dt
                MySqlDataAdapter1.Fill(dsReports.dtBankAccount)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Bank statement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If dt.Connection IsNot Nothing Then
                dt.Connection.Close()
            End If
            dt.Dispose()
        End Try
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim month, days As Integer
        Dim datetoday, firstdayofmonth, lastdayofmonth As Date

        ' Exact text matches only; any other text leaves the pickers unchanged and runs no report.
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            days = 1
            ' For a 30-day month this gives 30, so the range runs from the 1st to the 30th.
            days = Date.DaysInMonth(Now.Year, Now.Month)
            firstdayofmonth = New Date(Now.Year, Now.Month, 1)
            lastdayofmonth = New Date(Now.Year, Now.Month, days)
            dtpfrom.Value = firstdayofmonth
            dtpto.Value = lastdayofmonth
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            days = 1
            days = Date.DaysInMonth(Now.Year, Now.Month)
            firstdayofmonth = New Date(Now.Year, Now.Month, 1)
            lastdayofmonth = Date.Today()
            dtpfrom.Value = firstdayofmonth
            dtpto.Value = lastdayofmonth
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            Dim x As TimeSpan
            ' One tick, so subtracting from today's midnight gives yesterday at 23:59:59.9999999;
            ' the pickers show yesterday, and loadstatement keeps only the date.
            x = New TimeSpan(1)
            datetoday = Now.Date.Subtract(x)
            dtpfrom.Value = datetoday
            dtpto.Value = datetoday
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last month" Then
            days = 1
            month = Now.Month - 1
            Dim year As Integer
            ' In January, month 1 - 1 = 0 becomes December of the previous year.
            If month = 0 Then
                month = 12
                year = Now.Year - 1
            Else
                year = Now.Year
            End If

            firstdayofmonth = New Date(year, month, 1)
            days = Date.DaysInMonth(year, month)
            lastdayofmonth = New Date(year, month, days)
            dtpfrom.Value = firstdayofmonth
            dtpto.Value = lastdayofmonth

            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            firstdayofmonth = New Date(Now.Year, 1, 1)
            lastdayofmonth = New Date(Now.Year, 12, 31)
            dtpfrom.Value = firstdayofmonth
            dtpto.Value = lastdayofmonth
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            firstdayofmonth = New Date(Now.Year - 1, 1, 1)
            lastdayofmonth = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = firstdayofmonth
            dtpto.Value = lastdayofmonth
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            firstdayofmonth = New Date(Now.Year, 1, 1)
            lastdayofmonth = Date.Today()
            dtpfrom.Value = firstdayofmonth
            dtpto.Value = lastdayofmonth
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            firstdayofmonth = New Date(Now.Year - 1, 1, 1)
            ' Same day one year back; on 29 February AddYears returns 28 February.
            lastdayofmonth = Date.Today.AddYears(-1)
            dtpfrom.Value = firstdayofmonth
            dtpto.Value = lastdayofmonth
            btnReport.PerformClick()
        End If
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Picking a later from date pushes the to date forward, while the to handler below
            ' pulls the from date back, so from never exceeds to.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub bankName()

        Try

            dsReports.dtBankName.Clear()

            Dim column As DataColumn = Me.dsReports.Tables("dtbankName").Columns(0)
            Dim row As DataRow = dsReports.Tables("dtbankName").NewRow

            ' The report shows the combo's display text, while the query filters by bnkid.
            row("bankName") = cboBank.Text
            dsReports.dtBankName.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        ' Same sequence as form load minus reloading the bank list, so the current bank selection
        ' is kept.
        companydetails()
        Dates()
        bankName()
        loadstatement()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub cboBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBank.SelectedIndexChanged

        ' The selected item must be a bank object; another type throws InvalidCastException, and
        ' no selection makes the cast return Nothing, so reading bankid throws.
        bnkid = CType(cboBank.SelectedItem, bank).bankid
    End Sub
End Class
