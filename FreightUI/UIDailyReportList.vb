' Shows daily reports for a chosen date range in a ReportViewer, filling dsReports.dtDailyReport
' from MySQL stored procedures. The cboDate presets set the two date pickers and then click
' Refresh in code. Refresh first writes the range into dsInvoice.dtDates through Essentials, then
' runs one of three queries: all staff when the checkbox is ticked, the user picked in cboUser
' when empID is above zero, or otherwise the logged-in user. Each query clears the table, fills it
' through the shared MySqlDataAdapter1 and releases its command. Errors are caught and dropped, so
' a failed query shows an empty report with no message.
Imports System.Data.Common
Imports MySql.Data.MySqlClient
Imports LansaVex
Imports Microsoft.Reporting.WinForms
Imports ComponentFactory.Krypton.Toolkit

Public Class UIDailyReportList

    ''' <summary>
    ''' Stands for the logged-in user, built from the global myuserid and myUserName; only its
    ''' userid is read here, as the filter used when no other user has been picked.
    ''' </summary>
    Dim auser As New User(myuserid, "", myUserName, "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim mycon As New conn()
    ''' <summary>
    ''' Copied from the pickers, date part only, by each query method just before its parameters are
    ''' bound.
    ''' </summary>
    Dim datefrom, dateto As Date
    ''' <summary>
    ''' Zero means no user has been picked in cboUser. It is never reset, so once a user is chosen
    ''' every later refresh without All staff queries that user instead of the logged-in one.
    ''' </summary>
    Dim empID As Integer = 0

    ' ====================================================================================================================================================================
    ' Refresh
    ' ====================================================================================================================================================================
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            ' Every branch fills dtDates before running its query, so the range row and the report
            ' rows always come from the same picker values.
            If chkbxAllStaff.Checked = True Then
                Essentials()
                SelectedAllDailyreport()
            Else
                If empID > 0 Then
                    Essentials()
                    SelectedUserDailyreport()
                Else
                    Essentials()
                    UserDailyreport()
                End If
            End If
            ' Runs on every branch. The query methods swallow their own errors and clear the table
            ' first, so a failure still redraws, with an empty report.
            ReportViewer1.RefreshReport()
        Catch ex As Exception
        End Try
    End Sub

    ' ====================================================================================================================================================================
    ' Change combo select index
    ' ====================================================================================================================================================================
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim datebtn As New DateTime
            Dim thismonth As Integer
            Dim thisday As Integer
            Dim newyear As Integer
            ' Matching is on the exact display text; any other text changes nothing and does not
            ' refresh.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                thisday = 1
                ' DaysInMonth gives the last day, so in a 30-day month the range is the 1st to the
                ' 30th, and February in a leap year ends on the 29th.
                Dim t = DateTime.DaysInMonth(Now.Year, Now.Month)
                datebtn = New DateTime(Now.Year, Now.Month, 1)
                Dim datebtn1 = New DateTime(Now.Year, Now.Month, t)

                dtpFrom.Value = datebtn
                dtpTo.Value = datebtn1
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                thisday = 1
                Dim t = DateTime.DaysInMonth(Now.Year, Now.Month)
                datebtn = New DateTime(Now.Year, Now.Month, 1)
                ' Ends at today rather than at month end, unlike the "This month" branch above.
                Dim datebtn1 = Date.Today

                dtpFrom.Value = datebtn
                dtpTo.Value = datebtn1
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim dateb As DateTime
                ' TimeSpan(1) is a single tick, so subtracting it from midnight today gives the
                ' last instant of the previous day; the .Date calls in Dates and the queries
                ' reduce it to that whole day.
                Dim span7 As New TimeSpan(1)
                dateb = (Now.Date.Subtract(span7))
                dtpFrom.Value = dateb
                dtpTo.Value = dateb
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                thisday = 1
                ' In January this gives 0, which becomes month 12 of the previous year, so the
                ' range runs from December 1 to December 31.
                thismonth = Now.Month - 1
                If thismonth = 0 Then
                    thismonth = 12
                    newyear = Now.Year - 1
                Else
                    newyear = Now.Year
                End If
                datebtn = New DateTime(newyear, thismonth, 1)
                Dim t = DateTime.DaysInMonth(newyear, thismonth)
                Dim datebtn1 = New DateTime(newyear, thismonth, t)
                dtpFrom.Value = datebtn
                dtpTo.Value = datebtn1
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                datebtn = New DateTime(Now.Year, 1, 1)
                Dim datebtn1 = New DateTime(Now.Year, 12, 31)
                dtpFrom.Value = datebtn
                dtpTo.Value = datebtn1
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                datebtn = New DateTime(Now.Year - 1, 1, 1)
                Dim datebtn1 = New DateTime(Now.Year - 1, 12, 31)
                dtpFrom.Value = datebtn
                dtpTo.Value = datebtn1
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                datebtn = New DateTime(Now.Year, 1, 1)
                Dim datebtn1 = Date.Today
                dtpFrom.Value = datebtn
                dtpTo.Value = datebtn1
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                datebtn = New DateTime(Now.Year - 1, 1, 1)
                ' Ends on today's date one year back; on February 29 AddYears gives February 28 of
                ' the prior year.
                Dim datebtn1 = Date.Today.AddYears(-1)
                dtpFrom.Value = datebtn
                dtpTo.Value = datebtn1
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ' ====================================================================================================================================================================
    ' Change combo select index - To Date
    ' ====================================================================================================================================================================
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            ' Checked only when the To calendar closes: an earlier To pulls From back to the same
            ' day, so the queries never get an inverted range. Changing From alone is not checked.
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            Else
                'Do nothing
            End If
        Catch ex As Exception
        End Try
    End Sub

    ' ====================================================================================================================================================================
    ' Form Load
    ' ====================================================================================================================================================================
    Private Sub UIContainerExpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim uiloadcbo As New loadsticombos
        ' Fills cboUser with the items whose selection sets empID below.
        uiloadcbo.loadusers(cboUser) ' Users

        ' UserGroup is a global; only these two groups see the panel for picking other users.
        If UserGroup = "Boss" Or UserGroup = "Accounts" Then
            pnlUsers.Visible = True
        Else
            pnlUsers.Visible = False
        End If
    End Sub

    ' ====================================================================================================================================================================
    ' Essential 1
    ' ====================================================================================================================================================================
    Public Sub Dates()
        ' Cleared first so the table holds one row, the current range, after each refresh.
        dsInvoice.dtDates.Clear()
        Try
            Dim column As DataColumn
            Dim row As DataRow
            column = dsInvoice.Tables("dtDates").Columns(0)

            row = dsInvoice.Tables("dtDates").NewRow()
            ' Date strips the time part, so both ends are stored as midnight of the picked days.
            row("datefrom") = Me.dtpFrom.Value.Date
            row("dateto") = Me.dtpTo.Value.Date
            dsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ' ====================================================================================================================================================================
    ' Essential
    ' ====================================================================================================================================================================
    Public Sub Essentials()
        Dates() 'dates
    End Sub

    ' ====================================================================================================================================================================
    ' Query Daily Report
    ' ====================================================================================================================================================================
    Private Sub UserDailyreport()
        Dim mysql As New MySqlCommand
        ' Cleared outside the Try, so the table is empty even if the connection or fill fails.
        dsReports.dtDailyReport.Clear()
        datefrom = dtpFrom.Value.Date
        dateto = dtpTo.Value.Date
        Try
            If mycon.connect Then
                With mysql 'sql commands
                    .Connection = mycon._cn
                    .CommandText = "selectuserdailyreport"
                    .CommandType = CommandType.StoredProcedure
                    ' Same procedure as SelectedUserDailyreport, but filtered by the logged-in
                    ' user's id.
                    .Parameters.AddWithValue("puserid", auser.userid)
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                ' The adapter is shared by all three query methods; each call replaces its
                ' SelectCommand with a fresh command.
                Me.MySqlDataAdapter1.SelectCommand = mysql
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsReports.dtDailyReport)
        Catch ex As Exception
        Finally
            ' Runs whether or not the fill succeeded: parameters are cleared, the connection
            ' closed and the command disposed, so no connection is left open between refreshes.
            mysql.Parameters.Clear()
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Sub
    Private Sub SelectedUserDailyreport()
        Dim mysql As New MySqlCommand
        dsReports.dtDailyReport.Clear()
        datefrom = dtpFrom.Value.Date
        dateto = dtpTo.Value.Date
        Try
            If mycon.connect Then
                With mysql 'sql commands
                    .Connection = mycon._cn
                    .CommandText = "selectuserdailyreport"
                    .CommandType = CommandType.StoredProcedure
                    ' Filters by the user picked in cboUser rather than the logged-in user.
                    .Parameters.AddWithValue("puserid", empID)
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mysql
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsReports.dtDailyReport)
        Catch ex As Exception
        Finally
            mysql.Parameters.Clear()
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Sub
    Private Sub SelectedAllDailyreport()
        Dim mysql As New MySqlCommand
        dsReports.dtDailyReport.Clear()
        datefrom = dtpFrom.Value.Date
        dateto = dtpTo.Value.Date
        Try
            If mycon.connect Then
                With mysql 'sql commands
                    .Connection = mycon._cn
                    ' A separate procedure that takes only the two dates, with no user id.
                    .CommandText = "selectuserdailyreportAll"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mysql
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsReports.dtDailyReport)
        Catch ex As Exception
        Finally
            mysql.Parameters.Clear()
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Sub
    Private Sub cboUser_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboUser.SelectedIndexChanged
        ' Treats the selected item as a User, as loaded by loadusers; its userid becomes the
        ' filter for later refreshes.
        empID = CType(cboUser.SelectedItem, User).userid
    End Sub

    Private Sub lnkNewReport_LinkClicked(sender As Object, e As EventArgs) Handles lnkNewReport.LinkClicked
        ' Opens the entry form modally and waits for it to close; the list is not refreshed
        ' afterwards, so new reports appear on the next Refresh.
        UIDailyReport.ShowDialog()
    End Sub
End Class
