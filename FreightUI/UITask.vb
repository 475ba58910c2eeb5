''' <summary>
''' Form for adding, listing, editing and deleting task records through LansaVex.task. The caption
''' of btnAdd serves as the form's mode: its Click handler dispatches on "&amp;Add", "&amp;Edit",
''' "&amp;Update" or "&amp;Save", then reloads the list through select_task unless a save closed the
''' form. Selecting a row copies its name, type and id into the fields and lblId, and updateInfo and
''' deleteInfo later parse lblId as the record key. Status messages go to lblSaveResults, and
''' starting the worker timer makes them disappear on its next tick. The form opens in Save mode
''' with the list filled and the type combo loaded.
''' </summary>
Public Class UITask
    ''' <summary>
    ''' Set only by the Boolean constructor; when True, saveInfo closes the form after a successful
    ''' add instead of resetting for another entry.
    ''' </summary>
    Dim closeForm As Boolean = False
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' With pr True the form marks transType as "Order" and closes itself after one successful
    ''' save; with False it behaves like the parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal pr As Boolean)

        ' This call is required by the designer.
        InitializeComponent()
        If pr Then
            transType = "Order"
            closeForm = True
        End If

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Returns True and flags txtTaskName when it is exactly empty; otherwise clears the flag so a
    ''' stale error marker goes away once text is entered.
    ''' </summary>
    Private Function TaskNameMissing() As Boolean
        If txtTaskName.Text = "" Then
            lblSaveResults.Text = "Please enter car make"
            worker.Start()
            ErrorProvider1.SetError(txtTaskName, "Please enter car make")
            Return True
        End If
        ErrorProvider1.SetError(txtTaskName, "")
        Return False
    End Function

    Private Sub saveInfo()
        If Not TaskNameMissing() Then
            Dim newTask As New LansaVex.task(0, "", "")

            ' The same upper-cased text is stored on the record and kept in nameTrans, so the two
            ' match.
            newTask.name = txtTaskName.Text.ToUpper
            nameTrans = txtTaskName.Text.ToUpper
            newTask.TaskType = cbotaskType.Text

            ' When the add fails a message is shown and the typed entry is kept.
            If newTask.addtask() = True Then
                lblSaveResults.Text = "Save Successful"
                ' The closing path returns before the reset below, and btnAdd_Click then checks
                ' IsDisposed instead of reloading.
                If closeForm Then
                    Me.Close()
                    Exit Sub
                End If
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            ' After a normal save the form returns to browse mode: the field is cleared, the panel
            ' locked, the list enabled and the buttons relabelled Add and Exit.
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            lvResults.Enabled = True
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        End If
    End Sub

    ''' <summary>
    ''' Each row holds the name, then the type and id as sub-items, which is the column order
    ''' lvResults_Click reads back. If selecttask returns Nothing, the list stays empty and the
    ''' count label is left as it was.
    ''' </summary>
    Private Sub select_task()
        Dim i As Integer = 0
        Dim newtask As New LansaVex.task(0, "", "")
        Dim taskColl As ArrayList
        lvResults.Items.Clear()

        taskColl = (newtask.selecttask())
        If taskColl Is Nothing Then Exit Sub
        For Each task As LansaVex.task In taskColl

            Dim itm As New ListViewItem((task.name).ToString, 173)
            itm.SubItems.Add(task.TaskType)
            itm.SubItems.Add((task.taskid).ToString)

            lvResults.Items.Add(itm)
            i = i + 1

        Next


        ' The count only picks singular or plural, e.g. 1 gives "1 Record Found" and 3 gives "3
        ' Records Found".
        If (i) = 1 Then
            lblResults.Text = (1).ToString & " Record Found"
        Else
            lblResults.Text = (i).ToString & " Records Found"
        End If


        worker.Start()
    End Sub
    ''' <summary>
    ''' Updates the record whose id lvResults_Click put in lblId; CInt raises an exception if lblId
    ''' holds no number.
    ''' </summary>
    Private Sub updateInfo()
        If TaskNameMissing() Then Exit Sub
        Dim newTask As New LansaVex.task(0, "", "")

        newTask.taskid = CInt(lblId.Text)
        newTask.name = txtTaskName.Text.ToUpper
        newTask.TaskType = cbotaskType.Text

        If newTask.edittask = True Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"

        End If

        ' Whatever the outcome, the form returns to browse mode with Delete disabled.
        lvResults.Enabled = True
        worker.Start()
        cleaner()

        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    Private Sub deleteInfo()
        Dim newtask As New LansaVex.task(0, "", "")

        newtask.taskid = CInt(lblId.Text)

        ' Only a result of exactly 1 shows the success message.
        If (newtask.deletetask()) = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True


        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False

        ' The list is cleared rather than reloaded, so rows reappear on the next select_task call.
        lvResults.Items.Clear()
    End Sub

    Private Sub cleaner()
        txtTaskName.Text = ""
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True

                btnAdd.Text = "&Save"

                txtTaskName.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"

                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtTaskName.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False


            Case "&Update"

                updateInfo()
            Case "&Save"

                saveInfo()
                ' saveInfo may have closed the form; returning here avoids reloading a disposed
                ' list.
                If Me.IsDisposed Then Exit Sub


        End Select
        select_task()
    End Sub
    
    ''' <summary>
    ''' Each Start shows a status until the first tick, which clears both labels and stops the
    ''' timer.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click


        ' In browse mode the button closes the form; otherwise it acts as Cancel, discarding the
        ' typed text.
        If btnExit.Text = "E&xit" Then
            Me.Close()
            Exit Sub
        End If
        cleaner()


        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"


        lvResults.Enabled = True
        btnDelete.Enabled = False
    End Sub
    
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
        
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' With no selection this indexing throws, and the empty Catch turns clicks on blank
            ' space into no-ops.
            Dim li As ListViewItem = lvResults.SelectedItems(0)
            txtTaskName.Text = li.Text
            cbotaskType.Text = li.SubItems(1).Text
            lblId.Text = li.SubItems(2).Text

            li = Nothing

            If UserGroup = "Boss" Then
                btnDelete.Enabled = True
            End If
            pnlMain.Enabled = False
            ' The panel stays locked; the Edit caption makes the next btnAdd click unlock it.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

        Catch ex As Exception

        End Try

    
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub

    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick

        pnlMain.Enabled = True
        ' Double-clicking goes straight to Update mode, skipping the Edit step.
        btnAdd.Text = "&Update"

        txtTaskName.Focus()

        btnExit.Text = "&Cancel"
        lvResults.Enabled = False

       
    End Sub

    Private Sub UItask_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim sti As New loadsticombos
            btnAdd.Text = "&Save"
            pnlMain.Enabled = True
            txtTaskName.Focus()
            select_task()
            sti.loadTrackingTables(cbotaskType)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            ' Routing through the button keeps the confirmation prompt, and PerformClick does
            ' nothing while btnDelete is disabled.
            btnDelete.PerformClick()
        End If

        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            ' KeyUp fires after the selection has moved, so the fields follow the keyboard
            ' selection.
            lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_task()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

End Class
