' Runs payroll for one salary date. The form lists employees still to be paid, employees already
' paid and outstanding loan deductions, and lets the user pay or roll back the checked employees.
' On load and after each successful run or rollback, emplist, empProcessedlist and empLoans
' refresh the three list views from payrollprocesssalary and payroll_loan queries keyed on the
' date picker. btnProcess_Click joins two of the lists: for each checked employee it finds that
' employee's row in lvLoans by id and sends the capped deduction with the salary. The department
' combos set the shared mydept field, which the by-department routines compare against list
' columns.
Imports LansaVex

Public Class UIProcessSalaryOld
    Private salDate As Date
    ''' <summary>
    ''' Acting user passed as auser to every payrollprocesssalary that generates, processes or rolls
    ''' back salaries. It is built once from ModMain.myuserid with a fixed set of flags.
    ''' </summary>
    Private auser As New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, _
    False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, _
    True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Private bankid As Integer = 0
    ''' <summary>
    ''' Name of the department last committed in cboDept. procByDept compares it with column 2 of
    ''' lvEmployees, and procByDeptProccessed compares it with column 3 of lvProccessed.
    ''' </summary>
    Private mydept As String
    ''' <summary>
    ''' Number of employees loaded into the to-process list. btnProcess_Click compares it with the
    ''' selected count to decide AllProcessed.
    ''' </summary>
    Private NoOfEmployees As Integer = 0
    ''' <summary>
    ''' Fetched once per processing run so that every employee paid in that run is saved under the
    ''' same number.
    ''' </summary>
    Private processNumber As Integer
    Private AllProcessed As Boolean = False
    ''' <summary>
    ''' Loan id taken from column 4 of the row last clicked in lvLoans. It stays 0 until a loan row
    ''' is clicked, and it is handed to UIAddEmployeeLoan from the context menu.
    ''' </summary>
    Private myLoanID As Integer = 0


    ''' <summary>
    ''' The three list loads read dtpSalaryDate, so they show data for whatever date the picker
    ''' holds when the form opens.
    ''' </summary>
    Private Sub UIProcessSalary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadDepts()
        emplist()
        empProcessedlist()
        empLoans()
    End Sub

    ''' <summary>
    ''' Both department combos are filled by the same loader, so they offer the same department
    ''' items that cboDept_SelectionChangeCommitted casts to dept.
    ''' </summary>
    Private Sub loadDepts()
        Dim loadsticombos As New loadsticombos
        loadsticombos.loaddepts(cboDept)
        loadsticombos.loaddepts(cboDeptProccessed)
    End Sub


    ''' <summary>
    ''' Rebuilds lvEmployees from selectEmployeeToProcess for the picked date. When the query
    ''' returns Nothing, the list stays cleared and lblCount and NoOfEmployees keep their old
    ''' values. Any exception is caught and discarded, which can leave the list partly filled.
    ''' </summary>
    Private Sub emplist()
        Dim count As Integer = 0
        Dim payrollprocesssalary2 As New payrollprocesssalary(0, Nothing, 0, Nothing, 0, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0, 0)

        Dim myarray As ArrayList
        Try
            lvEmployees.Items.Clear()
            payrollprocesssalary2.salarydate = dtpSalaryDate.Value.Date
            myarray = payrollprocesssalary2.selectEmployeeToProcess()
            If myarray IsNot Nothing Then
                For Each selectemp As payrollprocesssalary In myarray
                    ' Columns are 0 name, 1 StaffNo, 2 dept name. procByDept depends on this
                    ' order; the Tag keeps the employee id that btnProcess_Click reads.
                    Dim lvitem As New ListViewItem(selectemp.employee.CompleteName)
                    With lvitem.SubItems
                        .Add(selectemp.employee.StaffNo)
                        .Add(selectemp.employee.Dept.name)
                    End With
                    lvitem.Tag = selectemp.employee.employeeid
                    lvEmployees.Items.Add(lvitem)
                    count += 1
                Next
                lblCount.Text = count & " - Loaded"
                NoOfEmployees = count
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Loads the same query into the object list view lvEmpToProcess through SetObjects. The loaded
    ''' and employee counts come from that control's item count instead of a manual counter.
    ''' </summary>
    Private Sub emplistObject()
        Dim count As Integer = 0
        Dim payrollprocesssalary2 As New payrollprocesssalary(0, Nothing, 0, Nothing, 0, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0, 0)

        Dim myarray As ArrayList
        Try
            lvEmployees.Items.Clear()
            payrollprocesssalary2.salarydate = dtpSalaryDate.Value.Date
            myarray = payrollprocesssalary2.selectEmployeeToProcess()
            lvEmpToProcess.SetObjects(myarray)
            lblCount.Text = lvEmpToProcess.Items.Count & " - Loaded"
            NoOfEmployees = lvEmpToProcess.Items.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds lvProccessed for the picked date. Its columns are 0 name, 1 stamp, 2 employee id, 3
    ''' department and 4 employee id again; btnRollBack_Click reads column 2 and
    ''' procByDeptProccessed reads column 3.
    ''' </summary>
    Private Sub empProcessedlist()
        Dim payrollprocesssalary2 As New payrollprocesssalary(0, Nothing, 0, Nothing, 0, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0, 0)
        Dim myarray As ArrayList
        Dim count As Integer = 0
        Try
            lvProccessed.Items.Clear()
            payrollprocesssalary2.salarydate = dtpSalaryDate.Value.Date
            myarray = payrollprocesssalary2.selectEmployeesProcessed()
            If myarray IsNot Nothing Then
                For Each selectemp As payrollprocesssalary In myarray
                    Dim lvitem As New ListViewItem(selectemp.employee.Name)
                    With lvitem.SubItems
                        .Add(selectemp.stamp)
                        .Add(selectemp.employee.employeeid)
                        .Add(selectemp.employee.Dept.name)
                        .Add(selectemp.employee.employeeid)
                    End With
                    lvProccessed.Items.Add(lvitem)
                    count += 1
                Next
                lblProcessedCount.Text = count & " - Processed"
                ' Setting the box to False and then True makes CheckedChanged fire even when it
                ' was already checked, so every freshly loaded processed row ends up checked.
                chkSelectAllProccessed.Checked = False
                chkSelectAllProccessed.Checked = True
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Lists one row per loan from selectAllpayrollTotalloan. Column 0 holds the deduction for this
    ''' run, then come the name, balance, employee id and loan id. btnProcess_Click matches column 3
    ''' and reads column 0, and lvLoans_Click reads column 4.
    ''' </summary>
    Private Sub empLoans()
        Dim payrollloan2 As New payroll_loan(0, Nothing, 0, Nothing, Nothing, "", "", 0, 0, 0, 0)
        Dim myarray As ArrayList
        Try
            lvLoans.Items.Clear()
            myarray = payrollloan2.selectAllpayrollTotalloan()
            If myarray IsNot Nothing Then
                For Each myloans As payroll_loan In myarray
                    ' The monthly deduction is looked up through an employeededuction that carries
                    ' only the loan holder's id.
                    Dim empdeduction As New employeededuction(Nothing, Nothing, 0, "")
                    Dim emp As New employee(myloans.myemployee.employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                    empdeduction.employee = emp
                    Dim monthlydeductn As Decimal = empdeduction.EmpMonthlyLoanDeduction
                    ' The deduction is capped at what is still owed. For example, a 500 monthly
                    ' deduction against a balance of 300 shows 300, so the last payment clears the
                    ' loan exactly.
                    If myloans.balance < monthlydeductn Then
                        monthlydeductn = (myloans.balance)
                    End If
                    Dim lvitem As New ListViewItem(CStr(monthlydeductn))
                    With lvitem.SubItems
                        .Add(myloans.myemployee.Fullname)
                        .Add(CStr(myloans.balance))
                        .Add(CStr(myloans.myemployee.employeeid))
                        .Add(CStr(myloans.loanid))
                    End With
                    lvLoans.Items.Add(lvitem)
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Checking the box checks every row in both employee views; unchecking clears both the checks
    ''' and the selection in lvEmployees. lblSelected then shows the checked count, which
    ''' btnProcess_Click later parses back as an integer.
    ''' </summary>
    Private Sub chkSelectAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectAll.CheckedChanged
        Try
            If chkSelectAll.Checked Then 'Select all
                lvEmpToProcess.CheckAll()
                Dim lvitemid As New ListViewItem
                For c As Integer = 0 To lvEmployees.Items.Count - 1
                    If lvEmployees.BackColor <> Color.Red Then
                        lvEmployees.Items(c).Checked = True
                    Else
                        lvEmployees.Items(c).Checked = False
                    End If
                Next
            ElseIf chkSelectAll.Checked = False Then
                lvEmpToProcess.UncheckAll()
                For c As Integer = 0 To lvEmployees.Items.Count - 1
                    lvEmployees.Items(c).Checked = False
                    lvEmployees.Items(c).Selected = False
                Next
            End If
            lblSelected.Text = lvEmployees.CheckedItems.Count
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checks the lvEmployees rows whose department column (2) equals mydept and unchecks all the
    ''' others, so choosing a department replaces the selection instead of adding to it. Nothing
    ''' happens while the combo text is empty.
    ''' </summary>
    Private Sub procByDept()
        Try
            Dim payrollprocesssalary2 As New payrollprocesssalary(0, Nothing, 0, Nothing, 0, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0, 0)
            If cboDept.Text.Length > 0 Then
                Dim lvitemid As New ListViewItem
                For Each lvitem As ListViewItem In lvEmployees.Items
                    With payrollprocesssalary2
                        For i As Int16 = 0 To lvEmployees.Items.Count - 1
                            If mydept = lvEmployees.Items(CInt(i)).SubItems(2).Text Then
                                lvEmployees.Items(CInt(i)).Checked = True
                            Else
                                lvEmployees.Items(CInt(i)).Checked = False
                            End If
                        Next
                    End With
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same department filter for the processed list, matched on column 3 of lvProccessed.
    ''' </summary>
    Private Sub procByDeptProccessed()
        Try
            Dim payrollprocesssalary2 As New payrollprocesssalary(0, Nothing, 0, Nothing, 0, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0, 0)
            If cboDeptProccessed.Text.Length > 0 Then
                Dim lvitemid As New ListViewItem
                For Each lvitem As ListViewItem In lvProccessed.Items
                    With payrollprocesssalary2
                        For i As Int16 = 0 To lvProccessed.Items.Count - 1
                            If mydept = lvProccessed.Items(CInt(i)).SubItems(3).Text Then
                                lvProccessed.Items(CInt(i)).Checked = True
                            Else
                                lvProccessed.Items(CInt(i)).Checked = False
                            End If
                        Next
                    End With
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closing the date picker first runs ProcessEmployeeSalary for the new date, then reloads all
    ''' three lists so they match that date.
    ''' </summary>
    Private Sub dtpSalaryDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSalaryDate.CloseUp
        Dim present As New payrollprocesssalary(0, Nothing, 0, Nothing, 0, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0, 0)
        present.auser = auser
        present.salarydate = dtpSalaryDate.Value.Date
        present.ProcessEmployeeSalary()
        emplist()
        empProcessedlist()
        empLoans()
    End Sub

    ''' <summary>
    ''' Wired to both ItemCheck and ItemChecked. ItemCheck fires before the item's state changes, so
    ''' its count can be one step behind; the ItemChecked call that follows corrects the button
    ''' state and the label.
    ''' </summary>
    Private Sub lvEmployees_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvEmployees.ItemCheck, lvEmployees.ItemChecked
        If lvEmployees.CheckedItems.Count > 0 Then
            btnProcess.Enabled = True
        Else
            btnProcess.Enabled = False
        End If
        lblSelected.Text = lvEmployees.CheckedItems.Count
    End Sub

    ''' <summary>
    ''' Errors from the cast, for example when no item is selected, are ignored, and mydept keeps
    ''' its previous value.
    ''' </summary>
    Private Sub cboDept_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDept.SelectionChangeCommitted
        Try
            mydept = CType(cboDept.SelectedItem, dept).name
            procByDept()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does the same work as closing the date picker, for the date already shown.
    ''' </summary>
    Private Sub btnEmployees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmployees.Click
        Dim present As New payrollprocesssalary(0, Nothing, 0, Nothing, 0, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0, 0)
        present.auser = auser
        present.salarydate = dtpSalaryDate.Value.Date
        present.ProcessEmployeeSalary()
        emplist()
        empProcessedlist()
        empLoans()
    End Sub

    ''' <summary>
    ''' Checking the box checks every processed row, which in turn enables btnRollBack through the
    ''' ItemChecked handler. Unchecking clears both the checks and the selection.
    ''' </summary>
    Private Sub chkSelectAllProccessed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSelectAllProccessed.CheckedChanged
        Try
            If chkSelectAllProccessed.Checked Then 'Select all
                Dim lvitemid As New ListViewItem
                For c As Integer = 0 To lvProccessed.Items.Count - 1
                    If lvProccessed.BackColor <> Color.Red Then
                        lvProccessed.Items(c).Checked = True
                    Else
                        lvProccessed.Items(c).Checked = False
                    End If
                Next
            ElseIf chkSelectAllProccessed.Checked = False Then
                For c As Integer = 0 To lvProccessed.Items.Count - 1
                    lvProccessed.Items(c).Checked = False
                    lvProccessed.Items(c).Selected = False
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rollback is possible only while at least one processed row is checked.
    ''' </summary>
    Private Sub lvProccessed_ItemChecked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvProccessed.ItemChecked
        If lvProccessed.CheckedItems.Count > 0 Then
            btnRollBack.Enabled = True
        Else
            btnRollBack.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, rolls back each checked processed row. The employee id comes from column
    ''' 2 and the salary date from the picker. The lists are then reloaded and the button is
    ''' disabled until rows are checked again.
    ''' </summary>
    Private Sub btnRollBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRollBack.Click
        Dim payrollprocesssalaries As New payrollprocesssalary(0, Nothing, 0, Nothing, 0, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0, 0)
        Try
            If MsgBox("Please confirm salary rollback", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Salary Processing Confirmation") = MsgBoxResult.Ok Then
                Dim count As Integer = 0
                Do
                    For Each lvprocessed As ListViewItem In lvProccessed.CheckedItems
                        If lvprocessed.BackColor <> Color.Red Then
                            With payrollprocesssalaries
                                .salarydate = CDate(lvProccessed.CheckedItems(count).SubItems(1).Text)
                                .salarydate = dtpSalaryDate.Value.Date
                                .auser = auser
                                .employee = New employee(CInt(lvProccessed.CheckedItems(count).SubItems(2).Text), "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                                .RollBackSalary()
                            End With
                        End If
                        count += 1
                    Next
                Loop Until count = lvProccessed.CheckedItems.Count
                emplist()
                empProcessedlist()
                empLoans()
                btnRollBack.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ItemCheck runs before the item's new state is applied; the ItemChecked handler above then
    ''' sets the final button state.
    ''' </summary>
    Private Sub lvProccessed_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lvProccessed.ItemCheck
        If lvProccessed.CheckedItems.Count > 0 Then
            btnRollBack.Enabled = True
        Else
            btnRollBack.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the processed-salaries report as a maximized MDI child of MainForm1, using the form's
    ''' default instance.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        UIProccessedSalaries.MdiParent = MainForm1
        UIProccessedSalaries.WindowState = FormWindowState.Maximized
        UIProccessedSalaries.Show()
    End Sub

    ''' <summary>
    ''' Opens the loan editor for the loan last clicked in lvLoans and reloads the loan list
    ''' afterwards so that changed balances and deductions show.
    ''' </summary>
    Private Sub LoanDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoanDetailsToolStripMenuItem.Click
        Try
            Dim loantransForm As New UIAddEmployeeLoan(myLoanID)
            loantransForm.ShowDialog()
            empLoans()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clicking with no row selected throws inside SelectedItems(0); the exception is caught and
    ''' myLoanID keeps its previous value.
    ''' </summary>
    Private Sub lvLoans_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvLoans.Click
        Try
            With lvLoans.SelectedItems(0)
                myLoanID = CInt(.SubItems(4).Text)
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkViewSalary_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkViewSalary.LinkClicked
        UIAddEmployeeSalary.ShowDialog()
    End Sub

    Private Sub cboDept_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDept.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Saves a salary for each checked employee and then reloads the lists.
    ''' </summary>
    Private Async Sub btnProcess_Click(sender As Object, e As EventArgs) Handles btnProcess.Click

        ' The progress bar runs from 1 to the number of checked rows, and each handled row
        ' advances it by one step.
        prgbarProcess.Minimum = 1
        prgbarProcess.Maximum = lvEmployees.CheckedItems.Count
        prgbarProcess.Value = 1
        prgbarProcess.Step = 1

        Dim payrollprocesssalaries As New payrollprocesssalary(0, Nothing, 0, Nothing, 0, 0,
                            0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0, 0)

        ' Marks whether the selection covers every loaded employee. For example, with 12 loaded
        ' and lblSelected at 12, AllProcessed is True; with 11 selected it is False.
        If CInt(lblSelected.Text) = NoOfEmployees Then
            AllProcessed = True
        Else
            AllProcessed = False
        End If
        processNumber = payrollprocesssalaries.ProcesNumber

        Try
            If MsgBox("Please confirm salary processing", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Salary Processing Confirmation") = MsgBoxResult.Ok Then
                Dim count As Integer = 0
                Do
                    For Each lvempxx As ListViewItem In lvEmployees.CheckedItems
                        If lvempxx.BackColor <> Color.Red Then
                            With payrollprocesssalaries
                                .salarydate = dtpSalaryDate.Value.Date
                                .auser = auser
                                ' The employee id comes from the Tag that emplist sets.
                                .employee = New employee(CInt(lvEmployees.CheckedItems(count).Tag), "", "", "", "", "", "", Nothing, Nothing, "", _
                                "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", _
                                Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                                ' Looks up the employee's loan row by the id in column 3 and uses
                                ' its capped deduction from column 0 as the loan amount. If no row
                                ' matches, the amount is set to 0.
                                For i As Int16 = 0 To lvLoans.Items.Count - 1
                                    If .employee.employeeid = CInt(lvLoans.Items(CInt(i)).SubItems(3).Text) Then
                                        .loans = CDec(lvLoans.Items(CInt(i)).Text)
                                        Exit For
                                    Else
                                        .loans = 0
                                    End If
                                Next
                                ' Each salary is awaited before the next row is handled. A False
                                ' result stops the run at once, which leaves the progress bar
                                ' part-way and skips the list refresh below.
                                If Await payrollprocesssalaries.AddEmplyeeSalary(processNumber) Then
                                Else
                                    Exit Sub
                                End If
                            End With
                        End If
                        count += 1
                        prgbarProcess.PerformStep()
                    Next
                Loop Until count = lvEmployees.CheckedItems.Count
                ' After a full run the button stays disabled until rows are checked again, and the
                ' reloads move the paid employees from the to-process list into the processed
                ' list.
                btnProcess.Enabled = False
                emplist()
                empProcessedlist()
                empLoans()
                prgbarProcess.Refresh()
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
