' Lets the user load the employees due for salary on the picked date, check them (all, or by
' department), and save their salaries in one numbered run, with each employee's loan deduction
' and salary advance taken from the loans and advances lists on screen. The form can also roll
' back checked processed salaries and open related forms. reloadLists refreshes all four lists
' from the payroll classes. The loan and advance lists must therefore be loaded before processing,
' because ProcessSalary reads its deductions from them. The processing flag stops a second run
' from starting while an awaited save is still pending.
Imports LansaVex

Public Class UIProcessSalary
    Dim salDate As Date
    ''' <summary>
    ''' The user built from myuserid; it is handed to every payroll object that processes or rolls
    ''' back a salary.
    ''' </summary>
    Dim auser As New User(myuserid)
    Dim bankid As Integer = 0
    Dim mydept As String
    ''' <summary>
    ''' How many employees were loaded to process; ProcessSalary compares it with the selected count
    ''' to set AllProcessed.
    ''' </summary>
    Dim NoOfEmployees As Integer = 0
    ''' <summary>
    ''' The process number for the current run; every employee saved in one run shares it.
    ''' </summary>
    Dim processNumber As Integer
    Dim AllProcessed As Boolean = False
    ''' <summary>
    ''' The loan row last clicked in lvLoans; the loan details menu opens the loan form with it.
    ''' </summary>
    Dim myLoanID As Integer = 0
    ''' <summary>
    ''' True while ProcessSalary is running, so a second click returns at once.
    ''' </summary>
    Dim processing As Boolean = False
    ''' <summary>
    ''' Departments are loaded first, then the lists for the date shown in the picker.
    ''' </summary>
    Private Sub UIProcessSalary_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        loadDepts()
        reloadLists()
    End Sub

    ''' <summary>
    ''' Fills both department combos: one filters employees to process, the other filters processed
    ''' salaries.
    ''' </summary>
    Private Sub loadDepts()
        Dim s As New loadsticombos
        s.loaddepts(cboDept)
        s.loaddepts(cboDeptProccessed)

    End Sub
    ''' <summary>
    ''' Reloads the four lists: employees to process, processed salaries, loans and salary advances.
    ''' </summary>
    Private Sub reloadLists()
        emplistObject()
        empProcessedlist()
        empLoans()
        SalaryAdvanceToProcess()
    End Sub
    ''' <summary>
    ''' Shows the advances as payrollSalaryAdvance objects; ProcessSalary reads these objects back
    ''' to find each employee's advance amount.
    ''' </summary>
    Private Sub SalaryAdvanceToProcess()
        Dim sa As New payrollSalaryAdvance
        Dim Sala As ArrayList = sa.selectPayrollSalaryadvancesToProcess
        lvSalaryAdvance.SetObjects(Sala)
    End Sub
    Private Sub emplistObject()
        Dim psNo As Integer = 0

        Dim sal As New payrollprocesssalary
        Try
            ' Which employees are returned depends on the date in the picker.
            sal.salarydate = dtpSalaryDate.Value.Date
            Dim salist As ArrayList = sal.selectEmployeeToProcess
            lvEmpToProcess.SetObjects(salist)
            lblCount.Text = lvEmpToProcess.Items.Count & " - Loaded"
            NoOfEmployees = lvEmpToProcess.Items.Count
        Catch ex As Exception
            ' On failure the list is emptied and the count set to zero, so the count shown matches
            ' what is on screen.
            lvEmpToProcess.ClearObjects()
            NoOfEmployees = 0
            MsgBox(ex.Message, vbOKOnly + vbExclamation, "Salary Processing")
        End Try

    End Sub

    ''' <summary>
    ''' Builds plain ListView rows in column order: name, stamp, employee id, department name,
    ''' employee id again. Rollback reads columns 1 and 2, and the processed department filter
    ''' compares column 3.
    ''' </summary>
    Private Sub empProcessedlist()
        Dim sal As New payrollprocesssalary
        Try
            lvProccessed.Items.Clear()
            sal.salarydate = dtpSalaryDate.Value.Date
            Dim salist As ArrayList = sal.selectEmployeesProcessed
            Dim psNo As Integer = 0
            If Not salist Is Nothing Then
                For Each s As payrollprocesssalary In salist
                    Dim lvitem As New ListViewItem(s.employee.Name)
                    With lvitem.SubItems
                        .Add(s.stamp)
                        .Add(s.employee.employeeid)
                        .Add(s.employee.Dept.name)
                        .Add(s.employee.employeeid)
                    End With
                    lvProccessed.Items.Add(lvitem)
                    psNo += 1
                Next
                lblProcessedCount.Text = psNo & " - Processed"
                ' Setting the box to False and then True makes CheckedChanged fire even if the box
                ' was already checked, so the newly loaded rows get checked.
                Me.chkSelectAllProccessed.Checked = False
                chkSelectAllProccessed.Checked = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbExclamation, "Salary Processing")
        End Try

    End Sub

    ''' <summary>
    ''' One row per loan. The first column is this month's deduction, capped at the remaining
    ''' balance: with a monthly deduction of 500 and a balance of 300, the row shows 300.
    ''' ProcessSalary reads that first column as the loan amount and column 3 as the employee id.
    ''' </summary>
    Private Sub empLoans()
        Dim lon As New payroll_loan
        Try
            lvLoans.Items.Clear()

            Dim salist As ArrayList = lon.SelectAllPayrolTotalLoansToProcess
            If Not salist Is Nothing Then
                For Each s As payroll_loan In salist
                    Dim myempDed As New employeededuction
                    Dim EmppLoan As New employee(s.myemployee.employeeid)
                    myempDed.employee = EmppLoan
                    Dim monthlyLoanDeduction As Decimal = myempDed.EmpMonthlyLoanDeduction
                    If s.balance < monthlyLoanDeduction Then
                        monthlyLoanDeduction = s.balance
                    End If
                    Dim lvitem As New ListViewItem(monthlyLoanDeduction)
                    With lvitem.SubItems
                        .Add(s.myemployee.Fullname)
                        .Add(s.balance)
                        .Add(s.myemployee.employeeid)
                    End With
                    lvLoans.Items.Add(lvitem)

                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbExclamation, "Salary Processing")
        End Try

    End Sub
    ''' <summary>
    ''' Checks or unchecks every row to process and shows how many are checked.
    ''' </summary>
    Private Sub chkSelectAll_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkSelectAll.CheckedChanged
        Try
            If chkSelectAll.Checked Then
                lvEmpToProcess.CheckAll()
            ElseIf chkSelectAll.Checked = False Then
                lvEmpToProcess.UncheckAll()
            End If
            Me.lblSelected.Text = lvEmpToProcess.CheckedItems.Count
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Checks rows whose department name equals mydept. Other rows are not unchecked, so choosing
    ''' several departments in turn adds to the checked set.
    ''' </summary>
    Private Sub procByDept()
        Try
            Dim sal As New payrollprocesssalary

            ' An empty department combo changes nothing.
            If Me.cboDept.Text.Length > 0 Then
                Dim lvitem As New ListViewItem
                For Each s As payrollprocesssalary In lvEmpToProcess.Objects
                    With s
                        If s.employee.Dept.name = mydept Then
                            lvEmpToProcess.CheckObject(s)
                        End If
                    End With
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' In the processed list, checks rows whose department column equals mydept and unchecks all
    ''' others.
    ''' </summary>
    Private Sub procByDeptProccessed()
        Dim sal As New payrollprocesssalary
        Try
            If Me.cboDeptProccessed.Text.Length > 0 Then
                Dim lvitem As New ListViewItem
                For Each lvitems As ListViewItem In lvProccessed.Items
                    With sal
                        For X As Short = 0 To lvProccessed.Items.Count - 1
                            With lvProccessed
                                If mydept = lvProccessed.Items.Item(X).SubItems(3).Text Then
                                    .Items.Item(X).Checked = True
                                Else
                                    .Items.Item(X).Checked = False
                                End If
                            End With
                        Next
                    End With
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' ProcessSalary is Async Sub and shows its own errors, so this Try only covers the part that
    ''' runs before its first Await.
    ''' </summary>
    Private Sub btnProcess_Click(sender As System.Object, e As System.EventArgs) Handles btnProcess.Click
        Try

            ProcessSalary()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Closing the date picker runs ProcessEmployeeSalary for the new date and then reloads the
    ''' lists, the same as the Employees button.
    ''' </summary>
    Private Sub dtpSalaryDate_CloseUp(sender As System.Object, e As System.EventArgs) Handles dtpSalaryDate.CloseUp
        Dim s As New payrollprocesssalary
        s.auser = auser
        s.salarydate = dtpSalaryDate.Value.Date
        s.ProcessEmployeeSalary()
        reloadLists()
    End Sub
    ''' <summary>
    ''' Processing is allowed only while at least one employee is checked.
    ''' </summary>
    Private Sub lvEmployees_Check(sender As System.Object, e As System.EventArgs) Handles lvEmpToProcess.ItemChecked
        If lvEmpToProcess.CheckedItems.Count > 0 Then
            Me.btnProcess.Enabled = True
        Else
            Me.btnProcess.Enabled = False
        End If
        Me.lblSelected.Text = lvEmpToProcess.CheckedItems.Count
    End Sub
    Private Sub cboDept_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDept.SelectionChangeCommitted
        Try
            ' mydept must be set before procByDept runs, because that method compares each row
            ' with it.
            mydept = CType(cboDept.SelectedItem, dept).name
            procByDept()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnEmployees_Click(sender As System.Object, e As System.EventArgs) Handles btnEmployees.Click
        Dim s As New payrollprocesssalary
        s.auser = auser
        s.salarydate = dtpSalaryDate.Value.Date
        s.ProcessEmployeeSalary()
        reloadLists()
    End Sub

    ''' <summary>
    ''' Checking the box checks every processed row unless the list's own BackColor is red; that
    ''' colour is the list's, not the row's, so all rows get the same state. Unchecking it clears
    ''' both checks and selection.
    ''' </summary>
    Private Sub chkSelectAllProccessed_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelectAllProccessed.CheckedChanged
        Try
            If chkSelectAllProccessed.Checked = True Then
                Dim lvitem As New ListViewItem
                With lvProccessed
                    For X As Integer = 0 To .Items.Count - 1
                        If .BackColor <> Color.Red Then
                            .Items.Item(X).Checked = True
                        Else
                            .Items.Item(X).Checked = False

                        End If

                    Next
                End With
            ElseIf chkSelectAllProccessed.Checked = False Then
                With lvProccessed
                    For X As Integer = 0 To .Items.Count - 1
                        .Items.Item(X).Checked = False
                        .Items.Item(X).Selected = False
                    Next
                End With
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' ItemChecked fires after the state has changed, so the count here is final.
    ''' </summary>
    Private Sub lvProccessed_ItemChecked(sender As Object, e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvProccessed.ItemChecked
        If lvProccessed.CheckedItems.Count > 0 Then
            btnRollBack.Enabled = True
        Else
            btnRollBack.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, rolls back each checked row that is not red. The employee comes from
    ''' column 2, and the date comes from the picker.
    ''' </summary>
    Private Sub btnRollBack_Click(sender As System.Object, e As System.EventArgs) Handles btnRollBack.Click
        Dim s As New payrollprocesssalary
        Try
            If MsgBox("Please confirm salary rollback", vbOKCancel + vbInformation, "Salary Processing Confirmation") = MsgBoxResult.Ok Then
                Dim x As Integer = 0

                ' x indexes CheckedItems in step with the For Each, and the Do ends once x equals
                ' the checked count.
                Do
                    For Each Liv As ListViewItem In lvProccessed.CheckedItems
                        If Liv.BackColor <> Color.Red Then
                            With s
                                ' The stamp text is parsed first, so a stamp that is not a date
                                ' throws into the Catch. The parsed value is then replaced by the
                                ' picker date on the next line.
                                .salarydate = CDate(lvProccessed.CheckedItems.Item(x).SubItems(1).Text)
                                .salarydate = dtpSalaryDate.Value.Date
                                .auser = auser
                                .employee = New employee(CInt(lvProccessed.CheckedItems.Item(x).SubItems(2).Text))
                                .RollBackSalary()
                            End With
                        End If
                        x += 1
                    Next
                Loop Until x = lvProccessed.CheckedItems.Count
                ' Reloading drops rolled-back rows from the processed list; the button stays off
                ' until something is checked again.
                reloadLists()
                btnRollBack.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbExclamation, "Salary Processing")
            reloadLists()
        End Try
    End Sub

    ''' <summary>
    ''' ItemCheck fires before the check state changes, so CheckedItems here still shows the old
    ''' count; ItemChecked then sets the final state.
    ''' </summary>
    Private Sub lvProccessed_ItemCheck(sender As Object, e As System.Windows.Forms.ItemCheckEventArgs) Handles lvProccessed.ItemCheck
        If lvProccessed.CheckedItems.Count > 0 Then
            btnRollBack.Enabled = True
        Else
            btnRollBack.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the processed salaries report as a maximised MDI child of the main form.
    ''' </summary>
    Private Sub btnReport_Click(sender As System.Object, e As System.EventArgs) Handles btnReport.Click
        UIProccessedSalaries.MdiParent = MainForm1
        UIProccessedSalaries.WindowState = FormWindowState.Maximized
        UIProccessedSalaries.Show()
    End Sub

    Private Sub LoanDetailsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LoanDetailsToolStripMenuItem.Click
        Try
            ' The loan form opens with the last clicked loan id, and the loans list is reloaded
            ' after the dialog closes, so edited amounts show.
            Dim frm As UIAddEmployeeLoan = New UIAddEmployeeLoan(Me.myLoanID)
            frm.ShowDialog()
            empLoans()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvLoans_Click(sender As System.Object, e As System.EventArgs) Handles lvLoans.Click
        Try
            ' With no selected row, indexing throws and the exception is ignored, so myLoanID
            ' keeps its earlier value.
            Dim lvitem As ListViewItem = lvLoans.SelectedItems(0)
            Me.myLoanID = CInt(lvitem.SubItems(4).Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkViewSalary_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkViewSalary.LinkClicked
        UIAddEmployeeSalary.ShowDialog()
    End Sub

    Private Sub cboDept_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboDept.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Processes every checked employee under one process number, stopping at the first save that
    ''' fails. The lists are reloaded when the run ends, also when a save fails.
    ''' </summary>
    Private Async Sub ProcessSalary()
        ' Returns at once if a run is already active, for example a second click during an awaited
        ' save.
        If processing Then Exit Sub
        ' The bar runs from 1 to the checked count and steps once per saved employee. With 3
        ' checked, it starts at 1 and the steps cap at 3.
        Me.prgbarProcess.Minimum = 1
        Me.prgbarProcess.Maximum = Me.lvEmpToProcess.CheckedItems.Count
        Me.prgbarProcess.Value = 1
        Me.prgbarProcess.Step = 1
        Dim s As New payrollprocesssalary
        ' AllProcessed is True only when every loaded employee is selected, for example 12
        ' selected of 12 loaded.
        If CInt(lblSelected.Text) = Me.NoOfEmployees Then
            AllProcessed = True
        Else
            AllProcessed = False
        End If
        ' One process number is fetched per run and passed to every save in it.
        processNumber = s.ProcesNumber
        processing = True
        Try
            If MsgBox("Please confirm salary processing", vbOKCancel + vbInformation, "Salary Processing Confirmation") = MsgBoxResult.Ok Then
                Dim x As Integer = 0
                ' The loop runs over a copy of the checked objects, so changes to the list while
                ' saves are awaited do not affect it.
                For Each empSal As payrollprocesssalary In New ArrayList(lvEmpToProcess.CheckedObjects)
                    ' The same payrollprocesssalary object is reused for each employee, and every
                    ' field it saves is set again here.
                    With s
                        .salarydate = dtpSalaryDate.Value.Date
                        .auser = auser
                        .employee = New employee(CInt(empSal.employee.employeeid))
                        .DaysAbsent = CInt(empSal.DaysAbsent)
                        ' Finds the employee's loan row by the id in column 3 and takes the
                        ' deduction from the row's first column. Any row checked before the match
                        ' sets loans to 0, and a match stops the search.
                        For y As Short = 0 To Me.lvLoans.Items.Count - 1
                            If .employee.employeeid = CInt(lvLoans.Items(y).SubItems(3).Text) Then
                                .loans = CDec(lvLoans.Items(y).Text)
                                Exit For
                            Else
                                .loans = 0
                            End If
                        Next
                        'Salary Advance
                        For Each sa As payrollSalaryAdvance In Me.lvSalaryAdvance.Objects
                            ' The advance is found the same way, by matching employee id in the
                            ' advance objects and taking SalaryAdvanceAmount.
                            If .employee.employeeid = sa.MyEmployee.employeeid Then
                                .SalaryAdvance = CDec(sa.SalaryAdvanceAmount)
                                Exit For
                            Else
                                .SalaryAdvance = 0
                            End If
                        Next
                        ' On a failed save the remaining checked employees are not processed, and
                        ' the lists are reloaded to show who was saved.
                        If Not Await s.AddEmplyeeSalary(Me.processNumber) Then
                            reloadLists()
                            Exit Sub
                        End If
                    End With
                    x += 1
                    Me.prgbarProcess.PerformStep()
                Next
                ' Once all checked employees are saved, the button is disabled and the reload
                ' removes them from the list to process.
                btnProcess.Enabled = False
                reloadLists()
                prgbarProcess.Refresh()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbExclamation, "Salary Processing")
            reloadLists()
        Finally
            ' Clears the flag after success, cancel, failure or error, so a new run can start.
            processing = False
        End Try
    End Sub
End Class
