' Clicking refresh puts the chosen date range into a one-row date table in DAccounting, fills
' DAccounting's monthly expense table from a stored procedure called with the same range, and then
' redraws the report viewer from both tables.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIExpensesByMonth
    Dim mycon As New conn
    Private Sub UIExpensesByMonth_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Public Sub fillDT()

        Dim mysqlcomd As New MySqlCommand
        Try
            ' Clearing before the fill makes each refresh replace the rows rather than add to
            ' them; if the connection fails, the table stays empty.
            DAccounting.dtExpensesByMonths.Clear()
            If mycon.connect Then
                With mysqlcomd
                    .Connection = mycon._cn
                    .CommandText = "selectExpensesByMonthSummary"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part of each picker is sent, so any time of day is dropped.
                    .Parameters.AddWithValue("pdate", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = mysqlcomd
                MySqlDataAdapter1.Fill(DAccounting.dtExpensesByMonths)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        Finally
            ' The connection is closed here even when the fill fails.
            If mysqlcomd.Connection IsNot Nothing Then
                mysqlcomd.Connection.Close()
            End If
            mysqlcomd.Dispose()
        End Try
    End Sub
    Private Sub report()
        Dates()
        fillDT()
        ' The report is redrawn only after both tables have been filled, so it shows the current
        ' range.
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub Dates()
        Try

            ' Clearing first keeps the date table at exactly one row.
            DAccounting.dtDate.Clear()

            Dim dtdate As DataColumn = DAccounting.Tables("dtDate").Columns(0)
            Dim row As DataRow = DAccounting.Tables("dtDate").NewRow()

            row("date") = dtpfrom.Value.Date
            row("date1") = dtpto.Value.Date

            DAccounting.dtDate.Rows.Add(row)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        report()

    End Sub
End Class
