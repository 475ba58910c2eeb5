' Loads the data behind two HR leave reports and the signing user's details, then redraws both
' report viewers. The form load, the button and the salary viewer's refresh event all call
' report(), which runs Process() to fill the tables and then refreshes both viewers. Process()
' writes the chosen dates into dsInvoice.dtDates. It then fills dsHr.dtEmployeesOnLeave for the
' start date, dsHr.dtEmployeesOnLeave1 for the date range, and DsPayRollStuff.dtGeneralManager for
' the current user. The three queries share mycon and MySqlDataAdapter1, and each one closes the
' connection when it finishes.
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIDailyHRReport
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim myBankid As Integer = 0
    Dim ybankid As Integer
    Dim allowID As Integer
    ''' <summary>
    ''' Each query calls mycon.connect itself and closes mycon._cn in its Finally, so the queries
    ''' can run in any order.
    ''' </summary>
    Private mycon As New conn
    Dim Signed As String = ""

    ''' <summary>
    ''' Builds the reports as soon as the form opens, using the pickers' starting values.
    ''' </summary>
    Private Sub UIBankLetters_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim xload As New loadsticombos
        report()
    End Sub
    ''' <summary>
    ''' Every table is refilled here before the viewers are refreshed, so the viewers render the new
    ''' rows.
    ''' </summary>
    Private Sub Process()
        Dates()

        SelectHRDailyReport()
        SelectHRPeriodReport()
        Employee()
    End Sub

    ''' <summary>
    ''' Clearing first keeps exactly one row in dtDates. Any exception is swallowed, so the table
    ''' may be left empty.
    ''' </summary>
    Sub Dates()
        Try
            dsInvoice.dtDates.Clear()
            Dim cols As DataColumn = dsInvoice.Tables("dtDates").Columns(0)
            Dim rows As DataRow = dsInvoice.Tables("dtDates").NewRow()

            ' .Date drops the time of day, so a pick of 14:30 is stored as midnight of that day.
            rows("datefrom") = dtpDate.Value.Date
            rows("dateto") = dtpToDate.Value.Date
            dsInvoice.dtDates.Rows.Add(rows)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub SelectHRDailyReport()
        Dim oCommand As New MySqlCommand
        ' Clearing before Fill stops rows from earlier runs building up. If the connection fails,
        ' the table stays empty.
        dsHr.dtEmployeesOnLeave.Clear()
        Try
            If mycon.connect = True Then
                With oCommand
                    .Connection = mycon._cn
                    .CommandText = "SelectHRDailyReport"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the start date is passed, so this table covers a single day.
                    .Parameters.AddWithValue("pDate", dtpDate.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = oCommand
                MySqlDataAdapter1.Fill(dsHr.dtEmployeesOnLeave)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If oCommand.Connection IsNot Nothing Then oCommand.Connection.Close()
            oCommand.Dispose()
        End Try
    End Sub

    Private Sub SelectHRPeriodReport()
        Dim oCommand As New MySqlCommand
        dsHr.dtEmployeesOnLeave1.Clear()
        Try
            If mycon.connect = True Then
                With oCommand
                    .Connection = mycon._cn
                    .CommandText = "SelectHRPeriodReport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDate1", dtpDate.Value.Date)
                    ' The range runs from dtpDate to dtpToDate, and nothing here checks that the
                    ' start comes before the end.
                    .Parameters.AddWithValue("pDate2", dtpToDate.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = oCommand
                MySqlDataAdapter1.Fill(dsHr.dtEmployeesOnLeave1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If oCommand.Connection IsNot Nothing Then oCommand.Connection.Close()
            oCommand.Dispose()
        End Try
    End Sub

    Private Sub Employee()
        Dim oCommand As New MySqlCommand
        DsPayRollStuff.dtGeneralManager.Clear()
        Try
            If mycon.connect = True Then
                With oCommand
                    .Connection = mycon._cn

                    ' The join links users to employees by employeeID and keeps only the logged-in
                    ' username, passed as a parameter rather than built into the SQL.
                    .CommandText = "Select * from employees emp inner join users u on (emp.employeeID = u.employeeID)" &
                    " where username = @username"
                    .Parameters.AddWithValue("@username", myUserName)
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = oCommand
                MySqlDataAdapter1.Fill(DsPayRollStuff.dtGeneralManager)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If oCommand.Connection IsNot Nothing Then oCommand.Connection.Close()
            oCommand.Dispose()
        End Try
    End Sub

    Private Sub report()
        Process()
        rptVwSalary.RefreshReport()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Re-runs everything with the dates currently in the pickers.
    ''' </summary>
    Private Sub btnLetter_Click(sender As Object, e As EventArgs) Handles btnLetter.Click
        report()
    End Sub

    Private Sub rptVwSalary_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles rptVwSalary.ReportRefresh
        report()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
