' Loads payroll report data for a chosen salary date into the dsPayRollStuff dataset and redraws
' two report viewers. Closing the date picker or clicking Button1 runs the same sequence: company
' details, a one-row date table, income tax paid for that date and local currency, then both
' viewers refresh. All three queries share the mycon connection and MySqlDataAdapter1, swapping
' the adapter's SelectCommand for each query and closing the connection after each fill. Query
' errors are shown in a message box and the remaining steps still run.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIIncomeTaxPaid
    Dim mycon As New conn
   
    Private Sub UISSF_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub SalaryDetails()
        Dim sqlcomm As New MySqlCommand
        Try

            ' The table is cleared before connecting, so if mycon.connect fails the report shows
            ' no rows rather than the previous date's figures.
            Me.dsPayRollStuff.dtIncomeTaxPaid.Clear()
            If mycon.connect Then
                With sqlcomm
                    .Connection = mycon._cn
                    .CommandText = "payrollrptselectincometaxpaid"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part is sent, so a picker value of 3 March at 14:30 is passed
                    ' as 3 March at midnight.
                    .Parameters.AddWithValue("psalarydate", Me.dtpSalaryDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = sqlcomm
                Me.MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtIncomeTaxPaid)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' This runs whether or not the fill succeeded, so the shared connection is not left
            ' open between loaders.
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()

        End Try
    End Sub
    Sub Dates()
        Try
            Dim col As DataColumn
            Dim row As DataRow
            col = Me.dsPayRollStuff.Tables("dtSalaryDate").Columns(0)
            ' Clearing before adding keeps just the one picked date in this table for the reports
            ' to read.
            Me.dsPayRollStuff.dtSalaryDate.Clear()
            row = Me.dsPayRollStuff.Tables("dtSalaryDate").NewRow()
            row("salarydate") = Me.dtpSalaryDate.Value.Date
            Me.dsPayRollStuff.dtSalaryDate.Rows.Add(row)

        Catch ex As Exception
        Finally
        End Try
    End Sub
    Private Sub companydetails()
        Dim sqlcomm As New MySqlCommand
        Try

            Me.dsPayRollStuff.dtCompany.Clear()
            If mycon.connect Then
                With sqlcomm
                    .Connection = mycon._cn
                    .CommandText = ("select * from companydetails")
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = sqlcomm
                Me.MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtCompany)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' All tables are refilled before either viewer refreshes, so both reports draw from the new
    ''' date's data.
    ''' </summary>
    Private Sub dtpSalaryDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSalaryDate.CloseUp
        companydetails()
        Dates()
        SalaryDetails()
        currency()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        companydetails()
        Dates()
        SalaryDetails()
        currency()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()

    End Sub

    Sub currency()
        Dim sqlcomm As New MySqlCommand
        Try
            Me.dsPayRollStuff.dtCurrency.Clear()
            If mycon.connect Then
                With sqlcomm
                    .Connection = mycon._cn
                    .CommandText = "selectLocalCurrency"
                    .CommandType = CommandType.StoredProcedure
                End With
                Me.MySqlDataAdapter1.SelectCommand = sqlcomm
                Me.MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtCurrency)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If sqlcomm.Connection IsNot Nothing Then sqlcomm.Connection.Close()
            sqlcomm.Dispose()

        End Try

    End Sub
End Class
