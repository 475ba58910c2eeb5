''' <summary>
''' Basic salary of each employee on the payroll, with social security, bank and tax details.
''' </summary>
Public Class UIAddEmployeeSalary


    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.payrollsalary = New LansaVex.payrollsalary

            ' Every payroll salary row is listed, with no filter.
            For Each r As LansaVex.payrollsalary In obj.selectpayrollsalary()
                Dim lvitem As New ListViewItem(CStr(r.employee.CompleteName) & "")
                lvitem.SubItems.Add(CStr(r.basicsalary) & "")
                lvitem.SubItems.Add(CStr(r.ssfno) & "")
                ' EmpBank is read for its name, so a row with no bank throws here. The message box
                ' reports it, and only the rows added so far remain.
                lvitem.SubItems.Add(CStr(r.EmpBank.name) & "")
                lvitem.SubItems.Add(CStr(r.accountno) & "")
                ' CStr writes the Boolean as True or False.
                lvitem.SubItems.Add(CStr(r.active) & "")
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cleaner()
        lblId.Text = "0"
        txtBasicSalary.Text = ""
        txtSSFNo.Text = ""
        txtTierNo.Text = ""
        txtAccountNo.Text = ""
        txtComments.Text = ""
        ' New rows default to income tax, bank pay and active all checked.
        chkIncomeTax.Checked = True
        chkBankPay.Checked = True
        chkActive.Checked = True
        ' Re-enables the employee combo that showRow disables while a row is edited.
        cboEmployee.Enabled = True
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The checks run in the order employee, pay grade, salary, bank, branch. The first
            ' missing value gets focus and the save stops.
            If cboEmployee.SelectedIndex < 0 Then
                MsgBox("Please select the employee", MsgBoxStyle.Exclamation)
                cboEmployee.Focus()
                Exit Sub
            End If
            If cboPayGrade.SelectedIndex < 0 Then
                MsgBox("Please select the pay grade", MsgBoxStyle.Exclamation)
                cboPayGrade.Focus()
                Exit Sub
            End If
            If txtBasicSalary.Text.Trim = "" Then
                MsgBox("Please enter the basic salary", MsgBoxStyle.Exclamation)
                txtBasicSalary.Focus()
                Exit Sub
            End If
            If cboBank.SelectedIndex < 0 Then
                MsgBox("Please select the bank", MsgBoxStyle.Exclamation)
                cboBank.Focus()
                Exit Sub
            End If
            If cboBranch.SelectedIndex < 0 Then
                MsgBox("Please select the branch", MsgBoxStyle.Exclamation)
                cboBranch.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.payrollsalary = New LansaVex.payrollsalary

            ' The selected item is cast to employee, and the pay grade is stored on it rather than
            ' on the salary object. showRow reads it back from r.employee.Paygrade.
            Dim emp As LansaVex.employee = CType(cboEmployee.SelectedItem, LansaVex.employee)
            emp.Paygrade = CType(cboPayGrade.SelectedItem, LansaVex.paygrade)
            ' A missing TIN is sent as an empty string.
            If emp.TIN Is Nothing Then emp.TIN = ""
            obj.employee = emp
            ' Val takes the leading number: "2500.75" gives 2500.75, while "abc" passes the blank
            ' check yet saves 0.
            obj.basicsalary = CDec(Val(txtBasicSalary.Text))
            obj.ssfno = txtSSFNo.Text
            obj.TierNo = txtTierNo.Text
            obj.EmpBank = CType(cboBank.SelectedItem, LansaVex.empbank)
            ' cboBranch holds only the branches of the selected bank, because
            ' cboBank_SelectedIndexChanged refills it.
            obj.EmpBankBranch = CType(cboBranch.SelectedItem, LansaVex.empbankbranch)
            obj.accountno = txtAccountNo.Text
            obj.incometax = chkIncomeTax.Checked
            obj.bankpay = chkBankPay.Checked
            obj.active = chkActive.Checked
            obj.PayrollComments = txtComments.Text
            Dim ok As Boolean
            ' "0" adds a row. After showRow, lblId holds the employee id and Save edits instead.
            If lblId.Text = "0" Then
                ok = obj.addpayrollsalary()
            Else
                ok = obj.editpayrollsalary()
            End If
            If ok Then
                lblSaveResults.Text = "Save Successful"
                cleaner()
                loadList()
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.payrollsalary = CType(lvResults.SelectedItems(0).Tag, LansaVex.payrollsalary)
                ' Any nonzero result counts as a successful delete.
                If obj.deletepayrollsalary() <> 0 Then
                    lblSaveResults.Text = "Delete Successful"
                    cleaner()
                    loadList()
                Else
                    lblSaveResults.Text = "Delete Unsuccessful"
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the fields from the row clicked, so Save updates that row.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.payrollsalary = CType(lvResults.SelectedItems(0).Tag, LansaVex.payrollsalary)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.payrollsalary)
        lblId.Text = CStr(r.employee.employeeid)
        ' The combo is filled by loadEmployeesNotOnPayRoll, so the row's employee can be missing
        ' from it. It is then added so pickItem can select it, and it stays in the list afterwards
        ' because cleaner clears no items.
        If cboEmployee.FindStringExact(cboEmployee.GetItemText(r.employee)) < 0 Then cboEmployee.Items.Add(r.employee)
        pickItem(cboEmployee, r.employee)
        ' The employee is the key of the row, so it stays fixed while the row is edited.
        cboEmployee.Enabled = False
        ' The pay grade is read from the employee, where btnSave_Click stored it.
        pickItem(cboPayGrade, r.employee.Paygrade)
        txtBasicSalary.Text = CStr(r.basicsalary)
        txtSSFNo.Text = r.ssfno
        txtTierNo.Text = r.TierNo
        ' Picking the bank raises cboBank_SelectedIndexChanged, which refills cboBranch, so the
        ' bank must be picked before the branch. If that bank is already selected, no event fires
        ' and the branch list stays as it is.
        pickItem(cboBank, r.EmpBank)
        ' Branch items display by "name", the DisplayMember set when the branch list was filled,
        ' so the text match uses the branch name.
        pickItem(cboBranch, r.EmpBankBranch)
        txtAccountNo.Text = r.accountno
        chkIncomeTax.Checked = r.incometax
        chkBankPay.Checked = r.bankpay
        chkActive.Checked = r.active
        txtComments.Text = r.PayrollComments
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        If item Is Nothing Then Exit Sub
        ' The text lookup uses the combo's current DisplayMember.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' The fallback needs a ValueMember; without one, a failed text match ends here.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    ' Items are compared as strings, and the last equal item is kept.
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' With no match, the previous selection stays.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIAddEmployeeSalary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' The employee combo is loaded once here, and showRow may add employees to it later.
            cb.loadEmployeesNotOnPayRoll(cboEmployee)
            cb.loadPayGrade(cboPayGrade)
            ' Only banks are loaded here. Branches are filled when a bank is selected.
            cb.loadempbanks(cboBank)
            ' cleaner leaves the pay grade, bank and branch combos alone, so their selections
            ' carry over to the next entry.
            cleaner()
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists the branches of the bank picked.
    ''' </summary>
    Private Sub cboBank_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBank.SelectedIndexChanged
        Try
            ' Clearing first means no branch can remain from the previous bank. With no bank
            ' selected, cboBranch stays empty and its SelectedIndex of -1 blocks Save.
            cboBranch.Items.Clear()
            If cboBank.SelectedIndex < 0 Then Exit Sub
            Dim br As New LansaVex.empbankbranch
            ' The same selectbranch call that the branch form uses for its list fills this combo
            ' in a single AddRange.
            cboBranch.Items.AddRange(br.selectbranch(CType(cboBank.SelectedItem, LansaVex.empbank).empbankid).ToArray())
            ' DisplayMember "name" makes items display, and match in pickItem, by branch name.
            cboBranch.DisplayMember = "name"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
