''' <summary>
''' Payroll options: the signatories of the payroll of a month, and the payroll setup forms, each
''' opened from the list (double-click or Open).
''' </summary>
Public Class UIPayrollOptions

    Private Sub loadList()
        ' The menu is fixed. The third argument is the key openSelected matches, so a new option
        ' needs both an addOption line here and a Case with the same string.
        lvResults.Items.Clear()
        addOption("Allowances", "Kinds of allowance paid to staff", "AddAllowances")
        addOption("Deductions", "Kinds of deduction/contribution and their social security tiers", "AddContributions")
        addOption("Pay Grades", "Pay grades of the staff", "AddPayGrade")
        addOption("Income Tax Rates", "Income tax bands", "IncomeTaxRates")
        addOption("Staff Salaries", "Basic salary, bank and social security of each employee", "UIEmployeeSalarySetup")
        addOption("Staff Allowances", "Allowances of each employee", "UIEmployeeAllowances")
        addOption("Staff Deductions", "Deductions of each employee", "UIAddEmployeeContributions")
        addOption("Leave Entitlement", "Leave days by position and years of service", "UIEmployeeLeaveEntitlement")
        ' The count comes from the list itself, so the eight options below show as "8 Options".
        lblResults.Text = lvResults.Items.Count & " Options"
    End Sub

    Private Sub addOption(ByVal title As String, ByVal holds As String, ByVal formName As String)
        Dim lvitem As New ListViewItem(title)
        lvitem.SubItems.Add(holds)
        ' The Tag holds a plain string key, not a form, so no form is created until the option is
        ' opened.
        lvitem.Tag = formName
        lvResults.Items.Add(lvitem)
    End Sub

    Private Sub openSelected()
        Try
            If lvResults.SelectedItems.Count = 0 Then
                MsgBox("Please select the option to open", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Dim frm As Form = Nothing
            ' A tag with no matching Case leaves frm as Nothing, and nothing opens and no message
            ' shows.
            Select Case CStr(lvResults.SelectedItems(0).Tag)
                Case "AddAllowances" : frm = New AddAllowances
                Case "AddContributions" : frm = New AddContributions
                Case "AddPayGrade" : frm = New AddPayGrade
                Case "IncomeTaxRates" : frm = New IncomeTaxRates
                Case "UIEmployeeSalarySetup" : frm = New UIEmployeeSalarySetup
                Case "UIEmployeeAllowances" : frm = New UIEmployeeAllowances
                Case "UIAddEmployeeContributions" : frm = New UIAddEmployeeContributions
                Case "UIEmployeeLeaveEntitlement" : frm = New UIEmployeeLeaveEntitlement
            End Select
            ' ShowDialog is modal: this form waits until the opened setup form is closed, and each
            ' opening creates a new instance.
            If frm IsNot Nothing Then frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        openSelected()
    End Sub

    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        openSelected()
    End Sub

    ''' <summary>
    ''' Stores who prepared and who approved the payroll of the month picked.
    ''' </summary>
    Private Sub btnSaveSignatories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveSignatories.Click
        Try
            ' Both signatories must be chosen before anything is saved; the first missing one gets
            ' the focus.
            If cboPreparedBy.SelectedIndex < 0 Then
                MsgBox("Please select who prepares the payroll", MsgBoxStyle.Exclamation)
                cboPreparedBy.Focus()
                Exit Sub
            End If
            If cboApprovedBy.SelectedIndex < 0 Then
                MsgBox("Please select who approves the payroll", MsgBoxStyle.Exclamation)
                cboApprovedBy.Focus()
                Exit Sub
            End If
            Dim emp As New LansaVex.employee
            ' The date is passed exactly as picked. Load sets it to the first of the month, but
            ' any day the user picks is stored as it is, with both employees' ids taken from the
            ' selected items.
            If emp.AddPayrollSignatories(dtpDate.Value.Date, CType(cboPreparedBy.SelectedItem, LansaVex.employee).employeeid, CType(cboApprovedBy.SelectedItem, LansaVex.employee).employeeid) Then
                lblSaveResults.Text = "Save Successful"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIPayrollOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' Each combo is filled on its own call, so the two lists hold separate items and can
            ' carry different selections.
            cb.loademployees(cboPreparedBy)
            cb.loademployees(cboApprovedBy)
            ' The default is the first day of the current month, matching the monthly payroll the
            ' signatories belong to.
            dtpDate.Value = New Date(Today.Year, Today.Month, 1)
            loadList()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
