''' <summary>
''' Loads payroll, percentage and company data for the month chosen in the picker into
''' dsPayRollStuff, then redraws the three report tabs from those tables.
''' </summary>
Public Class UISSF
    ''' <summary>
    ''' One connection helper for all procedures on this form; each procedure connects through it
    ''' again and closes the connection in its Finally block.
    ''' </summary>
    Dim mycon As New LansaVex.conn
#Region "Form load"

    ''' <summary>
    ''' Nothing is loaded here, so the reports stay empty until a month is picked or OK is pressed.
    ''' </summary>
    Private Sub UISSF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

#End Region
#Region "Procedures"

#Region "SalaryDetails"
    ''' <summary>
    ''' Fills dtSSF for the selected date. Any error is caught and dropped, so a failed call leaves
    ''' dtSSF cleared and the report shows no rows.
    ''' </summary>
    Public Sub SalaryDetails() 'Salary details procedure
        Dim command As New MySql.Data.MySqlClient.MySqlCommand 'declare command object 
        Try 'try block

            dsPayRollStuff.dtSSF.Clear() 'clear dataset
            If mycon.connect = True Then 'establish connection
                With command 'with command object
                    .Connection = mycon._cn 'set connection
                    .CommandText = "payrollrptSSF" 'set commandtext to store procedure name
                    .CommandType = CommandType.StoredProcedure 'specify command type as store procedure
                    ' The name must match the stored procedure's parameter, because MySQL
                    ' Connector binds procedure parameters by name. The picker shows only month
                    ' and year, but the full date is sent, day included; .Date drops only the time
                    ' of day.
                    .Parameters.AddWithValue("psalarydate", dtpSalaryDate.Value.Date) 'add parameters
                End With
                ' MySqlDataAdapter1 is shared by every procedure, so each one must set its own
                ' SelectCommand before calling Fill.
                MySqlDataAdapter1.SelectCommand = command 'select command 
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSF) 'fill dataset from dataadapter
            End If
        Catch SSFerr As Exception 'catch error
        Finally 'close connection
            If command.Connection IsNot Nothing Then command.Connection.Close() 'close connection
            command.Dispose()
        End Try 'end statement 
    End Sub 'end sub
#End Region
#Region "SalaryDetailsold"
    ''' <summary>
    ''' Same as SalaryDetails, but fills dtSSFold from the old-rate procedure.
    ''' </summary>
    Public Sub SalaryDetailsOld() 'Salary details procedure
        Dim command As New MySql.Data.MySqlClient.MySqlCommand 'declare command object 
        Try 'try block

            dsPayRollStuff.dtSSFold.Clear() 'clear dataset
            If mycon.connect = True Then 'establish connection
                With command 'with command object
                    .Connection = mycon._cn 'set connection
                    .CommandText = "payrollrptSSFold" 'set commandtext to store procedure name
                    .CommandType = CommandType.StoredProcedure 'specify command type as store procedure
                    .Parameters.AddWithValue("psalarydate", dtpSalaryDate.Value.Date) 'add parameters
                End With
                MySqlDataAdapter1.SelectCommand = command 'select command 
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSFold) 'fill dataset from dataadapter
            End If
        Catch Pold As Exception 'catch error
        Finally 'close connection
            If command.Connection IsNot Nothing Then command.Connection.Close() 'close connection
            command.Dispose()
        End Try 'end statement 
    End Sub 'end sub
#End Region
#Region "SSFPercent"
    Public Sub SSFPercent()
        Dim command As New MySql.Data.MySqlClient.MySqlCommand 'declare command object 
        Try 'try block
            dsPayRollStuff.dtSSFPercent.Clear() 'clear dataset
            If mycon.connect = True Then 'establish connection
                With command 'with command object
                    .Connection = mycon._cn 'set connection
                    ' The rows from payrollsocialsecuritypercent1 go into dtSSFPercent, not into
                    ' dtSSFPercent1.
                    .CommandText = "select * from payrollsocialsecuritypercent1" 'set commandtext to select query
                    .CommandType = CommandType.Text 'specify command type as text
                End With
                MySqlDataAdapter1.SelectCommand = command 'select command 
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSFPercent) 'fill dataset from dataadapter
            End If
        Catch SSFPERR As Exception 'catch error
        Finally 'close connection
            If command.Connection IsNot Nothing Then command.Connection.Close() 'close connection
            command.Dispose()
        End Try 'end statement
    End Sub 'end sub
#End Region
#Region "SSFPercentold"
    Public Sub SSFPercentold()
        Dim command As New MySql.Data.MySqlClient.MySqlCommand 'declare command object 
        Try 'try block
            dsPayRollStuff.dtSSFPercentold.Clear() 'clear dataset
            If mycon.connect = True Then 'establish connection
                With command 'with command object
                    .Connection = mycon._cn 'set connection
                    .CommandText = "select * from payrollsocialsecuritypercentold" 'set commandtext to select query
                    .CommandType = CommandType.Text 'specify command type as text
                End With
                MySqlDataAdapter1.SelectCommand = command 'select command 
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSFPercentold) 'fill dataset from dataadapter
            End If
        Catch SSFPERR As Exception 'catch error
        Finally 'close connection
            If command.Connection IsNot Nothing Then command.Connection.Close() 'close connection
            command.Dispose()
        End Try 'end statement
    End Sub 'end sub
#End Region


#Region "Dates"
    ''' <summary>
    ''' Adds one row that holds the selected date, so the reports can read it from dtSalaryDate.
    ''' </summary>
    Public Sub Dates() ' salary date
        Try
            Dim col As DataColumn = dsPayRollStuff.Tables("dtSalaryDate").Columns(0)

            dsPayRollStuff.dtSalaryDate.Clear() 'clear dataset
            Dim dr As DataRow = dsPayRollStuff.Tables("dtSalaryDate").NewRow
            ' The column name must match the dtSalaryDate schema, or the error is caught and no
            ' row is added.
            dr("SalaryDate") = dtpSalaryDate.Value.Date
            dsPayRollStuff.dtSalaryDate.Rows.Add(dr)
        Catch sterr As Exception
        Finally

        End Try
    End Sub
#End Region

#Region "Company Details"
    Private Sub companydetails() 'companydetails procedure
        Dim command As New MySql.Data.MySqlClient.MySqlCommand 'declare command object 
        Try 'try block
            dsPayRollStuff.dtCompany.Clear() 'clear dataset
            If mycon.connect = True Then 'establish connection
                With command 'with command object
                    .Connection = mycon._cn 'set connection
                    .CommandText = "select * from companydetails" 'set commandtext to select query
                    .CommandType = CommandType.Text 'specify command type as text
                End With
                MySqlDataAdapter1.SelectCommand = command 'select command 
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtCompany) 'fill dataset from dataadapter
            End If
        Catch fillcomerr As Exception 'catch error
        Finally 'close connection
            If command.Connection IsNot Nothing Then command.Connection.Close() 'close connection
            command.Dispose()
        End Try 'end statement 
    End Sub 'end sub
#End Region

#Region "Close up button"
    ''' <summary>
    ''' Runs the same steps as Button1_Click; keep the two lists in step.
    ''' </summary>
    Private Sub dtpSalaryDate_CloseUp(sender As Object, e As EventArgs) Handles dtpSalaryDate.CloseUp
        companydetails()
        Dates()
        SalaryDetails()
        SSFTier2()
        SalaryDetailsOld()
        SSFPercent()
        SSFPercentold()
        ' The reports are redrawn only after every table has been filled, so each one renders from
        ' the data just loaded.
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
        ReportViewer3.RefreshReport()
    End Sub
#End Region

#Region "Button1 click"
    ''' <summary>
    ''' The same sequence as dtpSalaryDate_CloseUp, so the user can reload the month without
    ''' reopening the picker.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        companydetails()
        Dates()
        SalaryDetails()
        SSFTier2()
        SalaryDetailsOld()
        SSFPercent()
        SSFPercentold()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
        ReportViewer3.RefreshReport()
    End Sub
#End Region
#End Region
#Region "Tier 2 Name"
    Public Sub SSFTier2Name() 'Tier 2 name procedure
        Dim command As New MySql.Data.MySqlClient.MySqlCommand 'declare command object 
        Try 'try block

            dsPayRollStuff.dtSSFTier2.Clear() 'clear dataset
            If mycon.connect = True Then 'establish connection
                With command 'with command object
                    .Connection = mycon._cn 'set connection
                    .CommandText = "payrollrptSSF2ndTier" 'set commandtext to store procedure name
                    .CommandType = CommandType.StoredProcedure 'specify command type as store procedure
                    .Parameters.AddWithValue("psalarydate", dtpSalaryDate.Value.Date) 'add parameters
                End With
                MySqlDataAdapter1.SelectCommand = command 'select command 
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSFTier2) 'fill dataset from dataadapter
            End If
        Catch SSFerr As Exception 'catch error
        Finally 'close connection
            If command.Connection IsNot Nothing Then command.Connection.Close() 'close connection
            command.Dispose()
        End Try 'end statement
    End Sub 'end sub
#End Region
#Region "SSFTier2"
    ''' <summary>
    ''' Fills dtSSFTier2, which is shared by the second-tier data sources of ReportViewer2 and
    ''' ReportViewer3.
    ''' </summary>
    Public Sub SSFTier2() 'Tier 2 details procedure
        Dim command As New MySql.Data.MySqlClient.MySqlCommand 'declare command object 
        Try 'try block

            dsPayRollStuff.dtSSFTier2.Clear() 'clear dataset
            If mycon.connect = True Then 'establish connection
                With command 'with command object
                    .Connection = mycon._cn 'set connection
                    .CommandText = "payrollrptSSF2ndTier" 'set commandtext to store procedure name
                    .CommandType = CommandType.StoredProcedure 'specify command type as store procedure
                    .Parameters.AddWithValue("psalarydate", dtpSalaryDate.Value.Date) 'add parameters
                End With
                MySqlDataAdapter1.SelectCommand = command 'select command 
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSSFTier2) 'fill dataset from dataadapter
            End If
        Catch SSFerr As Exception 'catch error
        Finally 'close connection
            If command.Connection IsNot Nothing Then command.Connection.Close() 'close connection
            command.Dispose()
        End Try 'end statement 
    End Sub 'end sub
#End Region

End Class
