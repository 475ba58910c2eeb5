' Loads one employee's payroll data for one salary date into the typed dataset dsPayRollStuff and
' then refreshes ReportViewer1 so a pay slip renders from it. The Load handler runs the loaders in
' a fixed order. The order is company details, the salary date row, employee details, allowances,
' deductions and salaries. Each database loader builds its own MySqlCommand, points the shared
' MySqlDataAdapter1 at it, fills one table and closes the connection in Finally, so each loader
' reconnects through mycon.connect.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIPaySlip
    Dim mycon As New conn
    ''' <summary>
    ''' Defaults used when the parameterless constructor builds the form; the second constructor
    ''' replaces both.
    ''' </summary>
    Dim paydate As Date = "02-10-2009"
    Dim employeeid As Integer = 1
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Employee id and salary date must be set here, before Load fires, because every loader reads
    ''' them.
    ''' </summary>
    Public Sub New(ByVal empid As Integer, ByVal saldate As Date)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        paydate = saldate
        employeeid = empid
    End Sub

    Private Sub UIPaySlip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        companydetails()
        Dates()
        fillDT()
        fillAllowances()
        fillDeductions()
        SalaryDetails()
        ' Refreshed only after all loaders have run, so the report renders the filled tables.
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub fillDT()
        Dim mycmd As New MySqlCommand
        Try
            ' Clearing first means a repeated load replaces the rows rather than adding to them.
            Me.dsPayRollStuff.dtEmployeeDetails.Clear()
            ' If connect returns False, nothing is queried and no message appears, so the table
            ' stays empty.
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "payrollemployeedetails"
                    .CommandType = CommandType.StoredProcedure


                    ' Employee details need only the id; the allowance, deduction and salary
                    ' procedures also take the salary date.
                    .Parameters.AddWithValue("pemployeeid", employeeid)

                End With
                ' The one adapter is shared by all loaders, so its SelectCommand is reassigned
                ' before each Fill.
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtEmployeeDetails)
            End If
        Catch ex As Exception
            ' The error is shown and Load still goes on to the next loader.
            MsgBox(ex.Message)
        Finally
            ' Connection is assigned only when connect succeeded, so this check skips closing when
            ' it was never set.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Sub fillAllowances()
        Dim mycmd As New MySqlCommand
        Try
            Me.dsPayRollStuff.dtAllowances.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "payslippayrollallowances"
                    .CommandType = CommandType.StoredProcedure


                    .Parameters.AddWithValue("pemployeeid", employeeid)
                    .Parameters.AddWithValue("psalarydate", paydate)

                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtAllowances)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Sub fillDeductions()
        Dim mycmd As New MySqlCommand
        Try
            Me.dsPayRollStuff.dtDeduction.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "payslippayrolldeductions"
                    .CommandType = CommandType.StoredProcedure


                    .Parameters.AddWithValue("pemployeeid", employeeid)
                    .Parameters.AddWithValue("psalarydate", paydate)

                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtDeduction)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Sub SalaryDetails()
        Dim mycmd As New MySqlCommand
        Try
            Me.dsPayRollStuff.dtSalaries.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "payslipsalaries"
                    .CommandType = CommandType.StoredProcedure


                    .Parameters.AddWithValue("pemployeeid", employeeid)
                    .Parameters.AddWithValue("psalarydate", paydate)

                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtSalaries)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Sub Dates()
        Dim inputData As DataColumn, outputRow As DataRow
        'First get 1 column from datatable of datasource

        'Create new row and put values to it
        Try
            ' Adds a single row holding paydate to dtSalaryDate so the report can show the salary
            ' date; any exception here is caught with no message.
            inputData = dsPayRollStuff.Tables("dtSalaryDate").Columns(0)
            outputRow = dsPayRollStuff.Tables("dtSalaryDate").NewRow()
            outputRow("SalaryDate") = paydate
            dsPayRollStuff.dtSalaryDate.Rows.Add(outputRow)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    Private Sub companydetails()

        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    ' Reads the whole table with plain SQL and no parameters, and dtCompany is not
                    ' cleared before filling.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsPayRollStuff.dtCompany)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try


    End Sub
   
End Class
