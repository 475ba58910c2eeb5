''' <summary>
''' Allowances paid to each employee: employee, allowance, amount, status and whether it recurs every month.
''' </summary>
Public Class UIEmployeeAllowances


    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        ' The count is kept by hand so the label can use "Record" for exactly one row and
        ' "Records" otherwise; an empty table shows "0 Records Found".
        Try
            Dim iCount As Integer = 0
            ' The list is cleared first, so a reload after Save or Delete replaces the rows
            ' instead of adding them again.
            lvResults.Items.Clear()
            ' This empty instance is only used to call the select method; none of its own fields
            ' are read.
            Dim obj As LansaVex.employeeallowance = New LansaVex.employeeallowance

            For Each r As LansaVex.employeeallowance In obj.selectAllemployeeallowance()
                ' Appending "" to each CStr result keeps every cell a String. Columns run
                ' employee, allowance, amount, status, recurrent, and the list's headers must
                ' follow that order.
                Dim lvitem As New ListViewItem(CStr(r.employee.CompleteName) & "")
                lvitem.SubItems.Add(CStr(r.allowance.name) & "")
                lvitem.SubItems.Add(CStr(r.allowanceamount) & "")
                lvitem.SubItems.Add(CStr(r.allowanceStatus) & "")
                lvitem.SubItems.Add(CStr(r.Recurrent) & "")
                ' Storing the whole object in Tag lets the click and delete handlers get the row
                ' back without another lookup.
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
            ' Any failure is shown to the user, and rows added before it stay in the list.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the form back into new-record mode: lblId "0" makes the next Save add, the key combos
    ''' that showRow locked are re-enabled, and Delete stays off until a row is clicked.
    ''' </summary>
    Private Sub cleaner()
        lblId.Text = "0"
        txtAmount.Text = ""
        ' Index 0 only exists after the Load handler fills cboStatus, which is why it does that
        ' before calling this method.
        cboStatus.SelectedIndex = 0
        chkRecurrent.Checked = True
        cboEmployee.Enabled = True
        cboAllowance.Enabled = True
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The checks run in field order and stop at the first failure, putting focus on that
            ' field.
            If cboEmployee.SelectedIndex < 0 Then
                MsgBox("Please select the employee", MsgBoxStyle.Exclamation)
                cboEmployee.Focus()
                Exit Sub
            End If
            If cboAllowance.SelectedIndex < 0 Then
                MsgBox("Please select the allowance", MsgBoxStyle.Exclamation)
                cboAllowance.Focus()
                Exit Sub
            End If
            ' Only emptiness is checked here; the text is turned into a number by Val below.
            If txtAmount.Text.Trim = "" Then
                MsgBox("Please enter the amount", MsgBoxStyle.Exclamation)
                txtAmount.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.employeeallowance = New LansaVex.employeeallowance

            ' The combo items are the objects themselves, so SelectedItem is cast directly instead
            ' of being looked up by value.
            obj.employee = CType(cboEmployee.SelectedItem, LansaVex.employee)
            obj.allowance = CType(cboAllowance.SelectedItem, LansaVex.allowance)
            ' Val reads the leading number and ignores the rest, so "12.5abc" saves 12.5 and "abc"
            ' saves 0.
            obj.allowanceamount = CDec(Val(txtAmount.Text))
            obj.allowanceStatus = cboStatus.Text
            obj.Recurrent = chkRecurrent.Checked
            Dim ok As Boolean
            ' lblId acts as the mode flag: cleaner sets it to "0", and showRow sets it from the
            ' clicked row.
            If lblId.Text = "0" Then
                ok = obj.addemployeeallowance()
            Else
                ok = obj.editemployeeallowance()
            End If
            ' On success the form resets and the list reloads so the saved row appears; on failure
            ' the fields are kept for another try.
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
            ' Delete acts on the list selection, not on the fields, so a row must still be
            ' selected.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.employeeallowance = CType(lvResults.SelectedItems(0).Tag, LansaVex.employeeallowance)
                ' The delete method returns a number, and any non-zero value counts as success.
                If obj.deleteemployeeallowance() <> 0 Then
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
            ' A click on empty space can leave nothing selected, and then the fields are left
            ' unchanged.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.employeeallowance = CType(lvResults.SelectedItems(0).Tag, LansaVex.employeeallowance)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.employeeallowance)
        ' Moving lblId away from "0" is what switches the next Save to the edit path.
        lblId.Text = CStr(r.employee.employeeid)
        pickItem(cboEmployee, r.employee)
        pickItem(cboAllowance, r.allowance)
        txtAmount.Text = CStr(r.allowanceamount)
        cboStatus.Text = r.allowanceStatus
        chkRecurrent.Checked = r.Recurrent
        ' employee and allowance are the key of the row, so they stay fixed while it is edited.
        cboEmployee.Enabled = False
        cboAllowance.Enabled = False
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        If item Is Nothing Then Exit Sub
        ' First it matches the object's display text against the combo's items, which works when
        ' both show the same text.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' The fallback runs only when text matching fails and the combo has a ValueMember to
        ' compare on.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            ' Any error while reading the property, such as an item without it, is swallowed and
            ' leaves the selection unchanged.
            Try
                ' CallByName reads the ValueMember property by name at runtime, so any item type
                ' that has it can be matched; the values are compared as strings.
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    ' There is no Exit For, so if several items share the value, the last one is
                    ' selected.
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' When nothing matches, the combo keeps its current selection rather than being cleared.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' New only resets the fields; the list's selection stays as it was.
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIEmployeeAllowances_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The combos are filled before cleaner and loadList run, because cleaner selects
            ' status index 0 and a row click needs the items in place to select.
            Dim cb As New loadsticombos
            cb.LoadPayrollEmployees(cboEmployee)
            cb.loadallowances(cboAllowance)
            cboStatus.Items.AddRange(New Object() {"ACTIVE", "INACTIVE"})
            cleaner()
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
