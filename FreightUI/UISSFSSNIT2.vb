' Builds the data behind two report viewers for the salary date chosen in dtpSalaryDate. Choosing
' a date or clicking Button1 runs the same sequence. That sequence fills dsPayRollStuff tables
' with company details, a one-row date table, two stored-procedure results keyed on the date, and
' a percentage table, then refreshes both viewers. Every database loader uses the shared mycon
' connection and MySqlDataAdapter1. Each loader clears its table before querying, so a failed
' query leaves that table empty rather than holding the previous date's rows.
Imports MySql.Data.MySqlClient
Public Class UISSFSSNIT2
    Private Sub USSFSSNIT2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Only the date part of the picker value is passed, so the time of day cannot change the
    ''' result. If mycon.connect returns False, nothing is queried and no message appears, leaving
    ''' dtSSF1 empty.
    ''' </summary>
    Sub SalaryDetails()
        Dim cmd As New MySqlCommand()
        Try

            dsPayRollStuff.dtSSF1.Clear()

            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "payrollrptSSFSSNIT2ndTier"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("psalarydate", dtpSalaryDate.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSF1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' This closes the connection shared through mycon._cn, so the next loader calls
            ' mycon.connect again before querying.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The query has no date filter, so this table's rows are the same for any chosen salary date.
    ''' </summary>
    Sub SSFPercent()
        Dim cmd As New MySqlCommand()
        Try

            dsPayRollStuff.dtSSFPercent1.Clear()

            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from payrollsocialsecuritypercent1"

                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSFPercent1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' This follows the same pattern as SalaryDetails, with a different stored procedure and target
    ''' table.
    ''' </summary>
    Sub SSFTier2()
        Dim cmd As New MySqlCommand()
        Try

            dsPayRollStuff.dtSSFTier2.Clear()

            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "payrollrptSSF2ndTier"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("psalarydate", dtpSalaryDate.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSFTier2)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub Dates()
        ' Any error while building the date row is ignored silently, unlike the database loaders,
        ' which show a message.
        Try
            Dim column As DataColumn = dsPayRollStuff.Tables("dtSalaryDate").Columns(0)
            dsPayRollStuff.dtSalaryDate.Clear()
            Dim newRow As DataRow = dsPayRollStuff.Tables("dtSalaryDate").NewRow()
            ' The reports read the salary month from this row. Each call replaces the earlier row.
            newRow.Item("SalaryDate") = dtpSalaryDate.Value.Date
            dsPayRollStuff.dtSalaryDate.Rows.Add(newRow)

        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Company rows are reloaded on every refresh, even though the query does not depend on the
    ''' date.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand()
        Try
            dsPayRollStuff.dtCompany.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"

                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtCompany)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' All loaders share this one connection object, so they run one after another rather than
    ''' together.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Private Sub dtpSalaryDate_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpSalaryDate.CloseUp
        ' All tables are filled before the viewers refresh, so the reports render the newly loaded
        ' data.
        companydetails()
        Dates()
        SalaryDetails()
        SSFPercent()
        SSFTier2()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This repeats the date-picker sequence, so the reports can be rebuilt for the current
        ' date without reopening the picker.
        companydetails()
        Dates()
        SalaryDetails()
        SSFPercent()
        SSFTier2()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub
End Class
