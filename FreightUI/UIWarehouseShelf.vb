''' <summary>
''' Shelves of each warehouse: code, shelf type, status, quantity and the storage charge.
''' </summary>
Public Class UIWarehouseShelf


    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            ' Clearing first stops a reload after a save or delete from appending to the old rows.
            lvResults.Items.Clear()
            Dim obj As LansaVex.warehouseshelf = New LansaVex.warehouseshelf

            For Each r As LansaVex.warehouseshelf In obj.selectwarehouseshelves()
                ' The & "" turns a Nothing from CStr into an empty string. If a referenced object
                ' such as myWarehouse is Nothing, the exception ends the loop: rows added so far
                ' stay and the count label keeps its old text.
                Dim lvitem As New ListViewItem(CStr(r.ShelfCode) & "")
                lvitem.SubItems.Add(CStr(r.myWarehouse.name) & "")
                lvitem.SubItems.Add(CStr(r.WarehouseShelfType.ShelfType) & "")
                lvitem.SubItems.Add(CStr(r.ShelfStatus) & "")
                lvitem.SubItems.Add(CStr(r.ShelfTypeQty) & "")
                lvitem.SubItems.Add(CStr(r.myCharge.chargename) & "")
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            ' The label is singular only for exactly one row. For example, 1 gives "1 Record
            ' Found" and 0 gives "0 Records Found".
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
        ' Resetting lblId to "0" is what makes the next Save add a new row instead of editing the
        ' row last shown.
        lblId.Text = "0"
        txtShelfCode.Text = ""
        txtQty.Text = ""
        ' SelectedIndex 0 needs cboStatus to hold items, so Load adds the status values before it
        ' calls cleaner. The warehouse, shelf type and charge picks are left as they were.
        cboStatus.SelectedIndex = 0
        ' Delete stays off until showRow has put a row in the fields.
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The checks run in this order, and the first one that fails focuses its control and
            ' stops the save.
            If cboWarehouse.SelectedIndex < 0 Then
                MsgBox("Please select the warehouse", MsgBoxStyle.Exclamation)
                cboWarehouse.Focus()
                Exit Sub
            End If
            If txtShelfCode.Text.Trim = "" Then
                MsgBox("Please enter the shelf code", MsgBoxStyle.Exclamation)
                txtShelfCode.Focus()
                Exit Sub
            End If
            If cboShelfType.SelectedIndex < 0 Then
                MsgBox("Please select the shelf type", MsgBoxStyle.Exclamation)
                cboShelfType.Focus()
                Exit Sub
            End If
            If cboCharge.SelectedIndex < 0 Then
                MsgBox("Please select the charge", MsgBoxStyle.Exclamation)
                cboCharge.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.warehouseshelf = New LansaVex.warehouseshelf
            obj.WarehouseshelfID = CInt(lblId.Text)
            obj.myWarehouse = CType(cboWarehouse.SelectedItem, LansaVex.warehouse)
            obj.ShelfCode = txtShelfCode.Text
            obj.WarehouseShelfType = CType(cboShelfType.SelectedItem, LansaVex.WarehouseShelfType)
            obj.ShelfStatus = cboStatus.Text
            ' Val reads only the leading number, so "12abc" gives 12 and empty text gives 0. CInt
            ' then rounds any fraction.
            obj.ShelfTypeQty = CInt(Val(txtQty.Text))
            obj.myCharge = CType(cboCharge.SelectedItem, LansaVex.charge)
            Dim ok As Boolean
            If lblId.Text = "0" Then
                ok = obj.addwarehouseshelf()
            Else
                ok = obj.editwarehouseshelf()
            End If
            ' On failure the fields are kept, so the user can correct them and save again.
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
            ' The row to delete comes from the list selection's Tag, not from lblId.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.warehouseshelf = CType(lvResults.SelectedItems(0).Tag, LansaVex.warehouseshelf)
                ' Any nonzero result from deletewarehouseshelf counts as success.
                If obj.deletewarehouseshelf() <> 0 Then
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
            ' A click on empty list space selects nothing, so the click is ignored.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.warehouseshelf = CType(lvResults.SelectedItems(0).Tag, LansaVex.warehouseshelf)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.warehouseshelf)
        lblId.Text = CStr(r.WarehouseshelfID)
        ' pickItem matches by display text or value rather than by object reference.
        pickItem(cboWarehouse, r.myWarehouse)
        txtShelfCode.Text = r.ShelfCode
        pickItem(cboShelfType, r.WarehouseShelfType)
        ' The status is set by text, which matches one of the three values Load added.
        cboStatus.Text = r.ShelfStatus
        txtQty.Text = CStr(r.ShelfTypeQty)
        pickItem(cboCharge, r.myCharge)
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        If item Is Nothing Then Exit Sub
        ' FindStringExact compares the displayed text without regard to letter case.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' The value comparison runs only when no text matched and the combo has a ValueMember.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                ' CallByName reads the property named by ValueMember. The loop does not stop at a
                ' match, so with duplicate values the last one wins. A failed read is swallowed
                ' and keeps any index found so far.
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' With no match, the combo keeps its previous selection.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIWarehouseShelf_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' Warehouses get a DisplayMember but no ValueMember here, so pickItem can match them
            ' only by name.
            cboWarehouse.Items.AddRange(New LansaVex.warehouse().selectwarehouse().ToArray())
            cboWarehouse.DisplayMember = "name"
            cb.loadWarehouseShelfTypes(cboShelfType)
            cb.loadWarehousecharges(cboCharge)
            cboStatus.Items.AddRange(New Object() {"EMPTY", "IN USE", "FULL"})
            cleaner()
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
