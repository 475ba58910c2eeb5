' Prepares the data behind a payroll social-security report and shows it in ReportViewer1. Each
' loader clears one table of the dsPayRollStuff dataset and then, if mycon connects, fills it
' through the shared MySqlDataAdapter1. The salary loaders call stored procedures with the picked
' salary date, and the other loaders read whole tables. Both the date picker's CloseUp and Button1
' run the same sequence, and the report refreshes only after every table is loaded.
Imports MySql.Data.MySqlClient
Public Class UISoftCopy
    ''' <summary>
    ''' One connection helper is shared by every loader. Each loader calls connect and uses _cn, and
    ''' its Finally closes that connection, so the next loader has to connect again.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Private Sub UISoftCopy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Sub SalaryDetails()
        Dim cmd As New MySqlCommand
        Try
            dsPayRollStuff.dtSSF.Clear()
            ' The table is cleared before the connection check, so a failed connect or query
            ' leaves it empty rather than holding rows from the previous date. When connect is
            ' False, cmd.Connection stays Nothing and the Finally skips Close.
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "payrollrptSSF"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part is sent, so the time of day held by the picker does not
                    ' change which rows come back.
                    .Parameters.AddWithValue("psalarydate", dtpSalaryDate.Value.Date)
                End With
                ' MySqlDataAdapter1 is shared, so each loader sets its own SelectCommand just
                ' before Fill. The loaders must therefore run one after another, never at the same
                ' time.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSF)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub SalaryDetailsOld()
        Dim cmd As New MySqlCommand
        Try
            dsPayRollStuff.dtSSFold.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "payrollrptSSFold"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("psalarydate", dtpSalaryDate.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSFold)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub SSFPercent()
        Dim cmd As New MySqlCommand
        Try
            dsPayRollStuff.dtSSFPercent.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from payrollsocialsecuritypercent"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSFPercent)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub SSFPercentold()
        Dim cmd As New MySqlCommand
        Try
            dsPayRollStuff.dtSSFPercentold.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from payrollsocialsecuritypercentold"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSFPercentold)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Sub Dates()
        Try
            Dim DC As DataColumn = dsPayRollStuff.Tables("dtSalaryDate").Columns(0)
            ' Clearing first keeps exactly one row in dtSalaryDate, even when the refresh is run
            ' again.
            dsPayRollStuff.dtSalaryDate.Clear()
            Dim dr As DataRow = dsPayRollStuff.Tables("dtSalaryDate").NewRow()
            dr("SalaryDate") = dtpSalaryDate.Value.Date
            dsPayRollStuff.dtSalaryDate.Rows.Add(dr)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            dsPayRollStuff.dtCompany.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtCompany)
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Picking a date reloads every table for it. RefreshReport comes last so the report binds to
    ''' the fully loaded dataset.
    ''' </summary>
    Private Sub dtpSalaryDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSalaryDate.CloseUp
        companydetails()
        Dates()
        SalaryDetails()
        SalaryDetailsOld()
        SSFPercent()
        SSFPercentold()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Repeats the CloseUp sequence so the report can be rebuilt for the current date without
    ''' reopening the picker.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        companydetails()
        Dates()
        SalaryDetails()
        SalaryDetailsOld()
        SSFPercent()
        SSFPercentold()
        ReportViewer1.RefreshReport()
    End Sub
End Class
