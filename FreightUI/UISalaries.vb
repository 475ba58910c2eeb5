' Lists processed salaries for the date picked in dtpFrom and turns the checked rows into payslip
' PDFs, either only saved to disk or saved and then emailed to each employee. Each checked row
' goes through one render: the report reads five data sets that the data functions below fill from
' MySQL into DsPayRollStuff, then the PDF bytes are written under AppDir. Every data function
' shares the mycon connection and MySqlDataAdapter1, and each one closes the connection when it
' finishes. Toolbar handlers also open the single payslip form and the salary processing dialog.
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UISalaries

    Dim totNet As Decimal
    Dim totalGross As Decimal
    Dim totIncomeTax As Decimal
    Dim totSSF As Decimal
    Dim employid As Integer
    Dim payday As Date
    ''' <summary>
    ''' Shared by every data function below; each call to connect() opens it again and each Finally
    ''' closes it.
    ''' </summary>
    Dim mycon As LansaVex.conn = New LansaVex.conn
    Dim ProcessType As String

    ''' <summary>
    ''' Folder of the running executable, used to find the report definition file.
    ''' </summary>
    Dim exeFolder As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath)

    Private Sub UISalaries_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    ''' <summary>
    ''' Rebinds lvProcessedSalaries to the salaries stored for the date part of dtpFrom; any error
    ''' is swallowed and the list keeps its previous contents.
    ''' </summary>
    Private Sub fill_Listview1()
        Dim i As Integer = 0

        totNet = 0
        totalGross = 0
        totIncomeTax = 0
        totSSF = 0

        ' Only salarydate is set before selectsalary() is called, so the other constructor
        ' arguments do not affect the query made here.
        Dim salProcess As payrollprocesssalary = New payrollprocesssalary(0, Nothing, 0, Nothing, 0, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0, 0)
        Dim SQ As ArrayList

        Try

            salProcess.salarydate = Me.dtpFrom.Value.Date
            SQ = salProcess.selectsalary()
            lvProcessedSalaries.SetObjects(SQ)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        fill_Listview1()
    End Sub

    Private Sub tsSavePDF_Click(sender As Object, e As EventArgs) Handles tsSavePDF.Click
        ProcessType = "Save PDF"
        SaveSelectedPayslips()
    End Sub

    Private Sub SaveSelectedPayslips()
        Try

            ' The count shown is taken before the loop; Cancel leaves the checks untouched.
            If MsgBox("Please confirm Saving " & lvProcessedSalaries.CheckedItems.Count & " Payslips)", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Printing Confirmation") = MsgBoxResult.Ok Then
                Dim ctr As Integer = 0
                For Each obj As payrollprocesssalary In lvProcessedSalaries.CheckedObjects
                    ' The file name is CompleteName, month and year joined by underscores; the
                    ' month is not zero padded, so month 3 gives "_3_", and two rows with the same
                    ' name and month write to the same file.
                    SavePDF(obj.salarydate, obj.employee.employeeid, obj.employee.CompleteName & "_" & obj.salarydate.Month & "_" & obj.salarydate.Year)
                    ctr = ctr + 1
                    ' CInt rounds to the nearest integer with ties going to the even number, so 2
                    ' of 3 shows 67 % and 1 of 8 (12.5) shows 12 %.
                    lblProcessResult.Text = CInt((100 * ctr) / lvProcessedSalaries.CheckedItems.Count) & " % Saved"
                Next
                ' Reached only when every row finished without an exception; an error inside the
                ' loop jumps to the empty Catch and leaves all rows checked.
                lvProcessedSalaries.UncheckAll()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Renders one employee's payslip for one salary date to PDF and writes it to
    ''' AppDir\ObbevelPayroll\&lt;empName&gt;.pdf.
    ''' </summary>
    Private Sub SavePDF(ByVal pdate As Date, ByVal empID As Integer, ByVal empName As String)
        Try
            Dim Warnings() As Warning = Nothing
            Dim streamids() As String = Nothing
            Dim mimeType As String = Nothing
            Dim encoding As String = Nothing
            Dim extension As String = Nothing

            Dim reportV As New Microsoft.Reporting.WinForms.ReportViewer
            ' Each ReportDataSource name has to match a data set name inside RptPaySlipAll.rdlc.
            ' The function calls run in argument order, so five queries run before rendering.
            Dim rdsCompany As New ReportDataSource("dsPayRollStuff_dtCompany", companydetails)
            ' fillDT clears and refills the shared dtAllProcessedSalaries table, so this PDF holds
            ' only the rows for empID and pdate, not rows from an employee rendered earlier.
            Dim rdsSalaries As New ReportDataSource("dsPayRollStuff_dtAllProcessedSalaries", fillDT(pdate, empID))
            Dim rdsSSFPercent As New ReportDataSource("dtSSFPercent", SSFPercent)
            Dim rdsCurrency As New ReportDataSource("dtCurrency", Currency)
            Dim rdsTiers As New ReportDataSource("dtTiers", SSFTierName)
            reportV.LocalReport.DataSources.Add(rdsSSFPercent)
            reportV.LocalReport.DataSources.Add(rdsCurrency)
            reportV.LocalReport.DataSources.Add(rdsCompany)
            reportV.LocalReport.DataSources.Add(rdsSalaries)
            reportV.LocalReport.DataSources.Add(rdsTiers)
            reportV.LocalReport.ReportPath = Path.Combine(exeFolder, "PayRollReports\RptPaySlipAll.rdlc")
            ' A 29.7 cm by 21 cm page is landscape A4.
            Dim deviceinfo As String = "<DeviceInfo><OutputFormat>PDF</OutputFormat><PageWidth>29.7cm</PageWidth><PageHeight>21cm</PageHeight><MarginTop>1cm</MarginTop><MarginLeft>1.5cm</MarginLeft><MarginRight>0cm</MarginRight><MarginBottom>1cm</MarginBottom></DeviceInfo>"

            Dim bytes As Byte() = reportV.LocalReport.Render(
          "PDF", deviceinfo)

            If Not Directory.Exists(AppDir & "\ObbevelPayroll") Then
                Directory.CreateDirectory(AppDir & "\ObbevelPayroll")
            End If
            Dim filename = AppDir & "\ObbevelPayroll\" & empName & ".pdf"
            ' FileMode.Create replaces an existing file with the same name.
            Dim stream As New FileStream(filename, FileMode.Create)
            stream.Write(bytes, 0, bytes.Length)
            stream.Close()
        Catch ex As Exception
            ' Only inner exceptions are shown, innermost last; an exception with no inner
            ' exception produces no message at all.
            Dim ex2 As Exception = ex.InnerException
            Do While ex2 IsNot Nothing
                MsgBox(ex2.Message)
                ex2 = ex2.InnerException
            Loop
        End Try
    End Sub

    Private Sub tsEmailEmployee_Click(sender As Object, e As EventArgs) Handles tsEmailEmployee.Click
        Try
            ProcessType = "Email PDF"
            SaveAndEmailSelectedPayslips()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same flow as SaveSelectedPayslips, but each PDF is also emailed to the employee's address.
    ''' </summary>
    Private Sub SaveAndEmailSelectedPayslips()
        Try
            If MsgBox("Please confirm sending emails to " & lvProcessedSalaries.CheckedItems.Count & " Employees", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Email Confirmation") = MsgBoxResult.Ok Then
                Dim ctr As Integer = 0
                For Each ls As payrollprocesssalary In lvProcessedSalaries.CheckedObjects
                    With ls
                        SaveAndEmailPDF(.salarydate, .employee.employeeid, ls.employee.CompleteName & "_" & .salarydate.Month & "_" & .salarydate.Year, .employee.email)
                    End With
                    ctr = ctr + 1
                    ' Uses the same rounding as the save loop; the label counts rows processed,
                    ' including rows whose email failed inside SaveAndEmailPDF.
                    lblProcessResult.Text = CInt((100 * ctr) / lvProcessedSalaries.CheckedItems.Count) & " % Emailed"
                Next
                ' Clears checks through the ListView items instead of UncheckAll; this also runs
                ' only when the loop completed without an exception.
                For Each t As ListViewItem In lvProcessedSalaries.Items
                    t.Checked = False
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes the same PDF as SavePDF, then sends that file as an attachment to email.
    ''' </summary>
    Private Sub SaveAndEmailPDF(ByVal pdate As Date, ByVal empID As Integer, ByVal empName As String, ByVal email As String)
        Try

            Dim Warnings() As Warning = Nothing
            Dim streamids() As String = Nothing
            Dim mimeType As String = Nothing
            Dim encoding As String = Nothing
            Dim extension As String = Nothing

            Dim reportV As New Microsoft.Reporting.WinForms.ReportViewer
            Dim rdsCompany As New ReportDataSource("dsPayRollStuff_dtCompany", companydetails)
            Dim rdsSalaries As New ReportDataSource("dsPayRollStuff_dtAllProcessedSalaries", fillDT(pdate, empID))
            Dim rdsSSFPercent As New ReportDataSource("dtSSFPercent", SSFPercent)
            Dim rdsCurrency As New ReportDataSource("dtCurrency", Currency)
            Dim rdsTiers As New ReportDataSource("dtTiers", SSFTierName)
            reportV.LocalReport.DataSources.Add(rdsSSFPercent)
            reportV.LocalReport.DataSources.Add(rdsCurrency)
            reportV.LocalReport.DataSources.Add(rdsCompany)
            reportV.LocalReport.DataSources.Add(rdsSalaries)
            reportV.LocalReport.DataSources.Add(rdsTiers)
            reportV.LocalReport.ReportPath = Path.Combine(exeFolder, "PayRollReports\RptPaySlipAll.rdlc")
            Dim deviceinfo As String = "<DeviceInfo><OutputFormat>PDF</OutputFormat><PageWidth>29.7cm</PageWidth><PageHeight>21cm</PageHeight><MarginTop>1cm</MarginTop><MarginLeft>1.5cm</MarginLeft><MarginRight>0cm</MarginRight><MarginBottom>1cm</MarginBottom></DeviceInfo>"

            Dim bytes As Byte() = reportV.LocalReport.Render(
          "PDF", deviceinfo)

            If Not Directory.Exists(AppDir & "\ObbevelPayroll") Then
                Directory.CreateDirectory(AppDir & "\ObbevelPayroll")
            End If
            Dim filename = AppDir & "\ObbevelPayroll\" & empName & ".pdf"
            Dim stream As New FileStream(filename, FileMode.Create)
            stream.Write(bytes, 0, bytes.Length)
            ' The stream is closed before sending so the mail call reads a finished file from
            ' disk.
            stream.Close()

            Dim ls As New loadsticombos
            ' The subject is month, a hyphen and year, e.g. month 3 gives "3-" followed by the
            ' year. If sending throws, the PDF written above stays on disk.
            ls.SendMailOneAttachment(email, pdate.Month & "-" & pdate.Year & " Payslip", "Please find your Payroll Payslip attached", AppDir & "\ObbevelPayroll\" & empName & ".pdf")
        Catch ex As Exception
            Dim ex2 As Exception = ex.InnerException
            Do While ex2 IsNot Nothing
                MsgBox(ex2.Message)
                ex2 = ex2.InnerException
            Loop

        End Try
    End Sub

    ''' <summary>
    ''' Runs rptEmployeePaySlip for one employee and salary date. It returns the shared
    ''' dtAllProcessedSalaries table, not a copy, or Nothing on error.
    ''' </summary>
    Public Function fillDT(ByVal pdate As Date, ByVal empID As Integer) As DataTable
        Dim cmd1 As New MySqlCommand

        Try

            ' Clearing first keeps rows from a previous employee out of the next payslip.
            DsPayRollStuff.dtAllProcessedSalaries.Clear()

            If mycon.connect() Then
                With cmd1
                    .Connection = mycon._cn
                    .CommandText = "rptEmployeePaySlip"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pSalaryDate", pdate)
                    .Parameters.AddWithValue("pEmployeeID", empID)

                End With

                ' MySqlDataAdapter1 is shared; each data function replaces its SelectCommand
                ' before filling.
                MySqlDataAdapter1.SelectCommand = cmd1
            End If

            MySqlDataAdapter1.Fill(DsPayRollStuff.dtAllProcessedSalaries)

            Return DsPayRollStuff.dtAllProcessedSalaries
        Catch ex As Exception
            Return Nothing
        Finally
            ' Connection is set only when connect() succeeded, so this closes only a connection
            ' this call opened.
            If cmd1.Connection IsNot Nothing Then cmd1.Connection.Close()
            cmd1.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Fills dtTiers from the payrollrptSelectTierName procedure and returns that table, or Nothing
    ''' on error.
    ''' </summary>
    Public Function SSFTierName() As DataTable
        Dim cmd1 As New MySqlCommand

        Try

            DsPayRollStuff.dtTiers.Clear()

            If mycon.connect() Then
                With cmd1
                    .Connection = mycon._cn
                    .CommandText = "payrollrptSelectTierName"
                    .CommandType = CommandType.StoredProcedure

                End With

                MySqlDataAdapter1.SelectCommand = cmd1
            End If

            MySqlDataAdapter1.Fill(DsPayRollStuff.dtTiers)

            Return DsPayRollStuff.dtTiers
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd1.Connection IsNot Nothing Then cmd1.Connection.Close()
            cmd1.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Fills dtSSFPercent with all rows of payrollsocialsecuritypercent for the report.
    ''' </summary>
    Public Function SSFPercent() As DataTable
        Dim cmd1 As New MySqlCommand

        Try

            DsPayRollStuff.dtSSFPercent.Clear()

            If mycon.connect() Then
                With cmd1
                    .Connection = mycon._cn
                    .CommandText = "select * from payrollsocialsecuritypercent"
                    .CommandType = CommandType.Text

                End With

                MySqlDataAdapter1.SelectCommand = cmd1
            End If

            MySqlDataAdapter1.Fill(DsPayRollStuff.dtSSFPercent)

            Return DsPayRollStuff.dtSSFPercent
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd1.Connection IsNot Nothing Then cmd1.Connection.Close()
            cmd1.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Fills dtCurrency with all rows of the currency table for the report.
    ''' </summary>
    Public Function Currency() As DataTable
        Dim cmd1 As New MySqlCommand

        Try

            DsPayRollStuff.dtCurrency.Clear()

            If mycon.connect() Then
                With cmd1
                    .Connection = mycon._cn
                    .CommandText = "select * from currency"
                    .CommandType = CommandType.Text

                End With

                MySqlDataAdapter1.SelectCommand = cmd1
            End If

            MySqlDataAdapter1.Fill(DsPayRollStuff.dtCurrency)

            Return DsPayRollStuff.dtCurrency
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd1.Connection IsNot Nothing Then cmd1.Connection.Close()
            cmd1.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Fills dtCompany with companydetails for the payslip header. Unlike the other data functions,
    ''' it does not clear the table before filling.
    ''' </summary>
    Private Function companydetails() As DataTable
        Dim cmd1 As New MySqlCommand

        Try

            If mycon.connect() Then
                With cmd1
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With

                MySqlDataAdapter1.SelectCommand = cmd1
            End If

            MySqlDataAdapter1.Fill(DsPayRollStuff.dtCompany)

            Return DsPayRollStuff.dtCompany
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd1.Connection IsNot Nothing Then cmd1.Connection.Close()
            cmd1.Dispose()
        End Try
    End Function
    Private Sub tsCheckAll_Click(sender As Object, e As EventArgs) Handles tsCheckAll.Click
        lvProcessedSalaries.CheckAll()
    End Sub

    Private Sub tsUncheckAll_Click(sender As Object, e As EventArgs) Handles tsUncheckAll.Click
        lvProcessedSalaries.UncheckAll()
    End Sub

    ''' <summary>
    ''' Shows formname as a child of MainForm1. If the active child has the same Name, that child is
    ''' closed first so only one copy stays open.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try
            ' ActiveMdiChild is Nothing when no child is open, which throws NullReferenceException
            ' here; the Catch then shows the form anyway.
            If MainForm1.ActiveMdiChild.Name = formname.Name Then
                MainForm1.ActiveMdiChild.Close()
                formname.MdiParent = MainForm1
                formname.Show()
            Else
                formname.MdiParent = MainForm1
                formname.Show()
            End If

        Catch ex As Exception
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Finally
            ' In Finally so layout is resumed even when showing the form throws.
            Me.ResumeLayout()
        End Try
    End Sub
    Private Sub tsPrintPaySlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsPrintPaySlip.Click
        ' Passes the employid and payday fields as they stand when the button is clicked.
        Dim form1 As New UIPaySlip(employid, payday)
        showForm(form1)
    End Sub

    Private Sub tsProcessSalaries_Click(sender As System.Object, e As System.EventArgs) Handles tsProcessSalaries.Click
        ' Modal on the default instance: the call blocks until the dialog closes, and the list is
        ' not refreshed afterwards until Refresh is clicked.
        FreightUI.UIProcessSalary.ShowDialog()
    End Sub

End Class
