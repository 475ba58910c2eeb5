' A Windows form that lists, adds, edits and deletes warehouse records through the warehouse
' class. The text of btnAdd serves as the form's mode: "&Add" and "&Edit" unlock pnlMain and
' switch the button to "&Save" or "&Update", and the next click calls saveInfo or updateInfo.
' Clicking a row copies its columns into the inputs and lblId, which updates and deletes read
' back. Each status message starts the worker timer, whose first tick clears both labels.
Imports LansaVex

Public Class addwarehouse
    ''' <summary>
    ''' Used only on load to fill cboEmployees.
    ''' </summary>
    Dim cb As New loadsticombos
    ''' <summary>
    ''' Passed as the employee id for the supervisor in both saveInfo and updateInfo.
    ''' </summary>
    Dim empID As Integer = 0
    ''' <summary>
    ''' On a failed save it exits early, so the form stays in Save mode with its entries kept for
    ''' another try; on success it clears the inputs and returns to Add mode.
    ''' </summary>
    Private Sub saveInfo()
        If txtWarehouse.Text = "" Then
            lblSaveResults.Text = "Please enter car make"
            ' Starting the timer makes this message disappear on its next tick.
            worker.Start()
            ErrorProvider1.SetError(txtWarehouse, "Please enter car make")
        Else
            ErrorProvider1.SetError(txtWarehouse, "")
            Dim addInstance As New warehouse
            addInstance.name = txtWarehouse.Text.Trim
            addInstance.Address = txtAddress.Text
            addInstance.City = txtCity.Text
            addInstance.Supervisor = New employee(empID)
            If addInstance.addwarehouse Then
                lblSaveResults.Text = "Save Successful"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            lvResults.Enabled = True
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        End If
    End Sub
    ''' <summary>
    ''' Columns are added in the order name, address, city, supervisor name, id, and lvResults_Click
    ''' reads them back by SubItems indices 1 to 4, so both must change together.
    ''' </summary>
    Private Sub select_Warehouse()
        Dim i As Integer = 0
        Dim selectInstance As New warehouse
        lvResults.Items.Clear()
        Dim selectArray As ArrayList = selectInstance.selectwarehouse()
        ' selectwarehouse returns Nothing when it fails (its own Catch shows nothing).
        If selectArray Is Nothing Then
            MsgBox("Unable to load warehouses.", MsgBoxStyle.Critical, "Load Error")
            Exit Sub
        End If
        ' selectInstance is reused as the loop variable, so the instance created above is only
        ' used to make the call.
        For Each selectInstance In selectArray
            Dim str As New ListViewItem(selectInstance.name.ToString, 173)
            str.SubItems.Add(selectInstance.Address)
            str.SubItems.Add(selectInstance.City)
            str.SubItems.Add(selectInstance.Supervisor.CompleteName)
            str.SubItems.Add(selectInstance.warehouseid)
            lvResults.Items.Add(str)
            i = i + 1
        Next
        ' Picks singular wording only for exactly one row; an empty list shows "0 Records Found".
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    ''' <summary>
    ''' Unlike saveInfo, this returns the form to Add mode and disables Delete whether or not the
    ''' update succeeded.
    ''' </summary>
    Private Sub updateInfo()
        If txtWarehouse.Text.Trim = "" Then
            lblSaveResults.Text = "Please enter car make"
            worker.Start()
            ErrorProvider1.SetError(txtWarehouse, "Please enter car make")
            Exit Sub
        End If
        ErrorProvider1.SetError(txtWarehouse, "")
        Dim updateInstance As New warehouse
        ' lblId holds the id of the row last clicked, converted implicitly from its text.
        updateInstance.warehouseid = lblId.Text
        updateInstance.name = txtWarehouse.Text.Trim
        updateInstance.Address = txtAddress.Text
        updateInstance.City = txtCity.Text
        updateInstance.Supervisor = New employee(empID)
        If updateInstance.editwarehouse = True Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If
        lvResults.Enabled = True
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub
    Private Sub deleteInfo()
        Dim deleteInstance As New warehouse
        deleteInstance.warehouseid = lblId.Text
        ' Only a return value of 1 counts as success; any other value leaves the status label as
        ' it was.
        If deleteInstance.deletewarehouse() = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining warehouses stay listed.
        select_Warehouse()
    End Sub
    Private Sub cleaner()
        txtWarehouse.Text = ""
        txtAddress.Text = ""
        txtCity.Text = ""
    End Sub
    ''' <summary>
    ''' Whatever the mode, select_Warehouse runs after the case, so even switching to Add or Edit
    ''' reloads the list.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtWarehouse.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtWarehouse.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        select_Warehouse()
    End Sub

    ''' <summary>
    ''' Stopping here makes the timer one-shot, so each Start clears the labels once.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Selecting on the comparison means the button closes the form in Exit mode and otherwise
        ' cancels, resetting the inputs and mode.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' With nothing selected, Item(0) throws, and the empty Catch below then leaves the
            ' form unchanged.
            Dim selectedItem As ListViewItem = lvResults.SelectedItems.Item(0)
            txtWarehouse.Text = selectedItem.Text
            txtAddress.Text = selectedItem.SubItems(1).Text
            txtCity.Text = selectedItem.SubItems(2).Text
            cboEmployees.Text = selectedItem.SubItems(3).Text
            lblId.Text = selectedItem.SubItems(4).Text
            selectedItem = Nothing
            ' Delete is enabled only for the "Boss" group; every other group can still edit.
            If UserGroup = "Boss" Then
                btnDelete.Enabled = True
            End If
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Select Case MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation")
            Case MsgBoxResult.Yes
                Call deleteInfo()
        End Select
    End Sub
    ''' <summary>
    ''' Goes straight to Update mode, skipping the Edit step that a single click leads to.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtWarehouse.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
    End Sub

    Private Sub UIWarehouse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The list loads before the employee combo; if it throws, the employees are not loaded
            ' and the message box shows the error.
            Call select_Warehouse()
            cb.loademployees(cboEmployees)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Load Error")
        End Try
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        ' Arrow keys move the selection without a click, so the click handler is reused to refill
        ' the inputs from the new row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            ' Any exception from reloading is discarded, leaving the list as select_Warehouse left
            ' it.
            select_Warehouse()
        Catch ex As Exception
        End Try
    End Sub
End Class
