' Maintains employee position records through one form: a list view shows every record that the
' employeeposition class returns, and a panel with a text box and two check boxes edits one
' record. The caption of btnAdd serves as the form's mode, moving through &Add, &Save, &Edit and
' &Update, while btnExit switches between E&xit and &Cancel, so these exact strings must match in
' every handler. Selecting a list row copies its columns into the panel and into lblId, and
' updateInfo and deleteInfo read the record id back from lblId. The worker timer clears the status
' labels on its first tick after a save, update, validation message or list load.
Imports LansaVex

Public Class UIEmployeePosition

    ''' <summary>
    ''' Set only by the Boolean constructor; when True, a successful save closes the form instead of
    ''' returning it to list mode.
    ''' </summary>
    Dim closeForm As Boolean = False

    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Passing True sets transType to "Order" and arms closeForm; passing False behaves like the
    ''' parameterless constructor.
    ''' </summary>
    Sub New(ByVal pr As Boolean)
        InitializeComponent()
        If pr = True Then
            transType = "Order"
            closeForm = True
        End If

    End Sub

    Private Sub saveInfo()
        ' Only an empty box is rejected here; Exit Sub leaves the form in Save mode so the user
        ' can correct the entry, and the started timer later clears the label while the error icon
        ' stays until the next save attempt.
        If Me.txtEmployeePosition.Text = "" Then
            Me.lblSaveResults.Text = "Please enter employee position"
            Me.worker.Start()
            Me.ErrorProvider1.SetError(Me.txtEmployeePosition, "Please enter employee position")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(Me.txtEmployeePosition, "")
        End If

        Dim empPosition As New employeeposition(0, "", False, False)
        empPosition.Employeeposition = Me.txtEmployeePosition.Text.ToUpper
        ' nameTrans gets the same uppercased text as the record, so typing "clerk" stores "CLERK"
        ' in both.
        nameTrans = Me.txtEmployeePosition.Text.ToUpper

        If Me.chkbxDeliveryClerk.Checked = True Then
            empPosition.DeliveryClerk = True
        Else
            empPosition.DeliveryClerk = False
        End If

        If Me.chkbxReleaseClerk.Checked = True Then
            empPosition.ReleaseClerk = True
        Else
            empPosition.ReleaseClerk = False
        End If

        ' With a True result and closeForm set, the form closes before the reset below runs; in
        ' every other case the form returns to list mode, whether or not the save returned True.
        If empPosition.addemployeeposition() = True Then
            Me.lblSaveResults.Text = "Save Successful"
            If closeForm = True Then
                Me.Close()
                Exit Sub
            End If
        End If
        Me.worker.Start()
        Call cleaner()
        Me.pnlMain.Enabled = False
        Me.lvResults.Enabled = True
        Me.btnAdd.Text = "&Add"
        Me.btnExit.Text = "E&xit"

    End Sub
    ''' <summary>
    ''' Rebuilds the list from scratch; each row holds the position text with image index 173, then
    ''' subitems in the order id, ReleaseClerk, DeliveryClerk, which lvResults_Click reads back by
    ''' indexes 1, 2 and 3.
    ''' </summary>
    Private Sub select_EmployeePosition()

        Dim i As Integer = 0

        Dim empPosition As New employeeposition(0, "", False, False)


        Me.lvResults.Items.Clear()

        '// Get record from DB
        Dim allRecords As ArrayList = empPosition.selectemployeeposition()

        ' The loop variable reuses empPosition, so each element of allRecords must be an
        ' employeeposition, and the object created above serves only to call
        ' selectemployeeposition.
        For Each empPosition In allRecords

            Dim item As New ListViewItem(empPosition.Employeeposition.ToString, 173)
            item.SubItems.Add(CStr(empPosition.employeepositionid))
            item.SubItems.Add(CStr(empPosition.ReleaseClerk))
            item.SubItems.Add(CStr(empPosition.DeliveryClerk))
            Me.lvResults.Items.Add(item)

            i = i + 1
        Next
        ' i counts the rows added, so 1 gives "1 Record Found" while 0 or 3 give "0 Records Found"
        ' or "3 Records Found".
        If i = 1 Then
            Me.lblResults.Text = 1 & " Record Found"
        Else
            Me.lblResults.Text = i & " Records Found"
        End If
        Me.worker.Start()
    End Sub
    Private Sub updateInfo()
        Dim empPosition As New employeeposition(0, "", False, False)
        ' lblId must hold the id from a row chosen in lvResults_Click; CInt throws if the label is
        ' empty or not numeric.
        empPosition.employeepositionid = CInt(Me.lblId.Text)
        empPosition.Employeeposition = Me.txtEmployeePosition.Text

        If Me.chkbxDeliveryClerk.Checked = True Then
            empPosition.DeliveryClerk = True
        Else
            empPosition.DeliveryClerk = False
        End If

        If Me.chkbxReleaseClerk.Checked = True Then
            empPosition.ReleaseClerk = True
        Else
            empPosition.ReleaseClerk = False
        End If

        ' Unlike saveInfo, a False result here shows its own message.
        If empPosition.editemployeeposition() = True Then
            Me.lblSaveResults.Text = "Update Successful"
        Else
            Me.lblSaveResults.Text = "Update Unsuccessful"
        End If
        Me.lvResults.Enabled = True
        Me.worker.Start()
        Call cleaner()
        Me.pnlMain.Enabled = False
        Me.btnAdd.Text = "&Add"
        Me.btnExit.Text = "E&xit"
        ' Delete is disabled again, so a further delete needs a fresh row selection.
        Me.btnDelete.Enabled = False

    End Sub
    Private Sub deleteInfo()

        Dim empPosition As New employeeposition(0, "", False, False)
        empPosition.employeepositionid = CInt(Me.lblId.Text)
        ' Success here is a return value of exactly 1; any other value leaves the status label
        ' unchanged.
        If empPosition.deleteemployeeposition() = 1 Then
            Me.lblSaveResults.Text = "Delete Successful"
        End If
        Me.lvResults.Enabled = True

        Call cleaner()
        Me.pnlMain.Enabled = False
        Me.btnAdd.Text = "&Add"
        Me.btnExit.Text = "E&xit"
        Me.btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining positions stay listed.
        Call select_EmployeePosition()
    End Sub
    ''' <summary>
    ''' Clears only the inputs; lblId keeps the id of the last selected row.
    ''' </summary>
    Private Sub cleaner()
        Me.txtEmployeePosition.Text = ""
        Me.chkbxDeliveryClerk.Checked = False
        Me.chkbxReleaseClerk.Checked = False
    End Sub
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        '==============================================================================================
        'if button text is Add, disable the search region, set cursor on the first control, 
        'set button text to Save and allow save of new record.
        '==============================================================================================
        Select Case Me.btnAdd.Text
            ' The Add and Edit cases only unlock the panel and switch captions; the Update and
            ' Save cases do the write.
            Case "&Add"
                Me.pnlMain.Enabled = True
                Me.btnAdd.Text = "&Save"
                Me.txtEmployeePosition.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.lvResults.Enabled = False
            ' Reached after lvResults_Click has filled the panel, so the selected row's values
            ' stay in place for editing.
            Case "&Edit"
                Me.pnlMain.Enabled = True
                Me.btnAdd.Text = "&Update"
                Me.txtEmployeePosition.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.lvResults.Enabled = False
            Case "&Update"
                Call updateInfo()
            Case "&Save"
                Call saveInfo()
        End Select
        ' This runs after every branch, including the plain mode switches, so the list is reloaded
        ' even when nothing was saved, unless the save closed the form.
        If Me.IsDisposed OrElse Not Me.Visible Then Exit Sub
        Call select_EmployeePosition()

    End Sub
    ''' <summary>
    ''' worker runs as a one-shot timer: each tick clears both status labels and stops, so a message
    ''' stays visible for one interval.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        Me.lblSaveResults.Text = ""
        Me.lblResults.Text = ""
        Me.worker.Stop()
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        '==============================================================================================
        'if button text is Exit, close the form. If button text is Cancel, enable the search region, 
        'empty user details, disable user control until it is either selected for Edit or for Delete, 
        'change button text to Add and allow exit of form.
        '==============================================================================================
        Select Case Me.btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                Call cleaner()
                Me.pnlMain.Enabled = False
                Me.btnAdd.Text = "&Add"
                Me.btnExit.Text = "E&xit"
                Me.lvResults.Enabled = True
                Me.btnDelete.Enabled = False
        End Select
    End Sub
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        Me.tmrSearcher.Stop()
    End Sub
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        '==============================================================================================
        'when user select 1 single item, populate the displayed record with selected details.
        '==============================================================================================
        Try
            ' SelectedItems(0) throws when nothing is selected, for example on a click in empty
            ' space, and the Catch ignores it, so the panel keeps its contents.
            Dim lvi As ListViewItem = Me.lvResults.SelectedItems(0)
            Me.txtEmployeePosition.Text = lvi.Text
            Me.lblId.Text = lvi.SubItems(1).Text

            ' CBool parses the "True" or "False" text that CStr wrote in select_EmployeePosition;
            ' subitem 2 is ReleaseClerk and subitem 3 is DeliveryClerk.
            If CBool(lvi.SubItems(2).Text) Then
                chkbxReleaseClerk.Checked = True
            Else
                chkbxReleaseClerk.Checked = False
            End If
            If CBool(lvi.SubItems(3).Text) Then
                chkbxDeliveryClerk.Checked = True
            Else
                chkbxDeliveryClerk.Checked = False
            End If

            lvi = Nothing
            ' Delete is enabled only when UserGroup equals "Boss".
            If UserGroup = "Boss" Then
                Me.btnDelete.Enabled = True
            End If
            ' With these captions the next btnAdd click unlocks the panel in Edit mode.
            Me.btnAdd.Text = "&Edit"
            Me.btnExit.Text = "&Cancel"
        Catch ex As Exception
            '//Do nothing
        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        '==============================================================================================
        'ask the user to confirm, then delete the selected record.
        '==============================================================================================
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            Call deleteInfo()
        End If
    End Sub
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        '==============================================================================================
        'when user double click on an item, enable the displayed record for edit.
        '==============================================================================================
        Me.pnlMain.Enabled = True
        ' A double click goes straight to Update mode, skipping Edit, and relies on the preceding
        ' click having filled the panel and lblId.
        Me.btnAdd.Text = "&Update"
        Me.txtEmployeePosition.Focus()
        Me.btnExit.Text = "&Cancel"
        Me.lvResults.Enabled = False
    End Sub
    Private Sub UIEmployeePosition_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '==============================================================================================
        'loads all variables initialization
        '==============================================================================================
        Try

            ' The form opens in Save mode with the panel unlocked, so a new position can be typed
            ' at once.
            Me.btnAdd.Text = "&Save"
            Me.pnlMain.Enabled = True
            Me.txtEmployeePosition.Focus()

            ' Any exception from loading the list is swallowed, and the list may stay empty.
            Call select_EmployeePosition()

        Catch ex As Exception
            '// no action for handled exception
        End Try
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        ' The Delete key goes through PerformClick, which does nothing while btnDelete is
        ' disabled, so the Boss check and the confirmation still apply.
        If e.KeyCode = Keys.Delete Then
            Me.btnDelete.PerformClick()
        End If

        ' KeyUp fires after the selection has moved, so the panel is refilled from the newly
        ' selected row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            Call lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        '==============================================================================================
        'load all records into the list.
        '==============================================================================================
        Try
            ' Reloads every record; exceptions are ignored and the list keeps whatever it shows.
            Call select_EmployeePosition()
        Catch ex As Exception
            '//do nothing
        End Try
    End Sub
End Class
