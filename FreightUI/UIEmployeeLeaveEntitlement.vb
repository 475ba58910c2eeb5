''' <summary>
''' Leave days an employee is entitled to, by position classification and years of service.
''' </summary>
Public Class UIEmployeeLeaveEntitlement


    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        ' The count is kept by hand so the label can say "1 Record Found" or "n Records Found"; no
        ' rows gives "0 Records Found".
        Try
            Dim iCount As Integer = 0
            ' The list is cleared first, so a reload after Save or Delete does not add the rows
            ' twice.
            lvResults.Items.Clear()
            ' This instance only serves to call the select method; its own fields are never read.
            Dim obj As LansaVex.employeeleaveentitlement = New LansaVex.employeeleaveentitlement

            For Each r As LansaVex.employeeleaveentitlement In obj.selectemployeeleaveentitlements()
                ' Columns run classification, leave type, start, end and days; appending "" keeps
                ' each cell a String.
                Dim lvitem As New ListViewItem(CStr(r.PositionClassification.positionclassificationname) & "")
                lvitem.SubItems.Add(CStr(r.LeaveType) & "")
                lvitem.SubItems.Add(CStr(r.StartDuration) & "")
                lvitem.SubItems.Add(CStr(r.EndDuration) & "")
                lvitem.SubItems.Add(CStr(r.NoOfDays) & "")
                ' Storing the object in Tag gives the click and delete handlers the full row,
                ' including its id.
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

    ''' <summary>
    ''' Only the text fields, lblId and Delete are reset; the position and leave type combos keep
    ''' their last selection, so the next new row starts from them.
    ''' </summary>
    Private Sub cleaner()
        lblId.Text = "0"
        txtStartDuration.Text = ""
        txtEndDuration.Text = ""
        txtNoOfDays.Text = ""
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If cboPosition.SelectedIndex < 0 Then
                MsgBox("Please select the position classification", MsgBoxStyle.Exclamation)
                cboPosition.Focus()
                Exit Sub
            End If
            If cboLeaveType.SelectedIndex < 0 Then
                MsgBox("Please select the leave type", MsgBoxStyle.Exclamation)
                cboLeaveType.Focus()
                Exit Sub
            End If
            ' Start and end durations are not required: a blank one passes this check and is saved
            ' as 0 by Val below.
            If txtNoOfDays.Text.Trim = "" Then
                MsgBox("Please enter the number of days", MsgBoxStyle.Exclamation)
                txtNoOfDays.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.employeeleaveentitlement = New LansaVex.employeeleaveentitlement
            ' For a new row this is 0; after a row click it holds that row's id, so the edit call
            ' carries the row's own key.
            obj.EmployeeLeaveEntitlementID = CInt(lblId.Text)
            obj.PositionClassification = CType(cboPosition.SelectedItem, LansaVex.positionclassification)
            obj.LeaveType = cboLeaveType.Text
            ' Val reads the leading number only, so "1.5 yrs" gives 1.5 and "" gives 0.
            obj.StartDuration = CDec(Val(txtStartDuration.Text))
            obj.EndDuration = CDec(Val(txtEndDuration.Text))
            ' CInt rounds half to even after Val, so "2.5" saves 2 days and "3.5" saves 4.
            obj.NoOfDays = CInt(Val(txtNoOfDays.Text))
            Dim ok As Boolean
            ' The add method returns a Boolean, while the edit method returns a number, so a
            ' non-zero result is treated as success.
            If lblId.Text = "0" Then
                ok = obj.addemployeeleaveentitlement()
            Else
                ok = obj.editemployeeleaveentitlement() <> 0
            End If
            ' On success the form resets and the list reloads; on failure the entered values stay
            ' for a retry.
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
            ' Delete uses the list selection rather than lblId, so it needs a row to still be
            ' selected.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.employeeleaveentitlement = CType(lvResults.SelectedItems(0).Tag, LansaVex.employeeleaveentitlement)
                ' Any non-zero result from the delete method counts as success.
                If obj.deleteemployeeleaveentitlement() <> 0 Then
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
            ' A click that leaves nothing selected returns without changing the fields.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.employeeleaveentitlement = CType(lvResults.SelectedItems(0).Tag, LansaVex.employeeleaveentitlement)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.employeeleaveentitlement)
        ' Setting lblId from the row switches the next Save to the edit path.
        lblId.Text = CStr(r.EmployeeLeaveEntitlementID)
        ' The classification is selected through pickItem, while the leave type is set by text,
        ' because its items are plain strings.
        pickItem(cboPosition, r.PositionClassification)
        cboLeaveType.Text = r.LeaveType
        txtStartDuration.Text = CStr(r.StartDuration)
        txtEndDuration.Text = CStr(r.EndDuration)
        txtNoOfDays.Text = CStr(r.NoOfDays)
        ' Unlike the allowance form, the combos stay enabled, so position and leave type can be
        ' changed on an existing row.
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        If item Is Nothing Then Exit Sub
        ' It tries the display text first, which matches when the row's object shows the same text
        ' as the loaded item.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' The fallback by value runs only when the text fails and a ValueMember is set.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            ' Errors while reading the property by name are swallowed, leaving the combo
            ' unchanged.
            Try
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    ' Values are compared as strings, and with no Exit For the last matching item
                    ' wins.
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' If nothing matches, the previous selection stays.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIEmployeeLeaveEntitlement_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The position combo and the leave type list are filled before cleaner and loadList,
            ' so the row click has items to select.
            Dim cb As New loadsticombos
            cb.loadPositionClassification(cboPosition)
            cboLeaveType.Items.AddRange(New Object() {"ANNUAL", "SICK", "MATERNITY", "PATERNITY", "STUDY", "CASUAL"})
            cleaner()
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
