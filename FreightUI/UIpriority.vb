Imports LansaVex

Public Class UIPriority
    ''' <summary>
    ''' Only an empty box is rejected, so whitespace alone still gets saved. On failure the sub
    ''' exits before the reset steps, so the form stays in Save mode with the text kept for another
    ''' try.
    ''' </summary>
    Private Sub saveInfo()
        If txtPriority.Text = "" Then
            lblSaveResults.Text = "Please enter car make"
            ' Starting the worker timer makes tmrWk_Tick clear this message on its next tick.
            worker.Start()
            ErrorProvider1.SetError(txtPriority, "Please enter car make")
            Exit Sub

        Else
            ' Setting an empty error string removes the icon left by an earlier failed attempt.
            ErrorProvider1.SetError(txtPriority, "")

            Dim x As priority = New priority(0, "")
            With x

                .name = txtPriority.Text


                If .addpriority Then
                    lblSaveResults.Text = "Save Successful"
                Else
                    lblSaveResults.Text = "Save Unsuccessful"
                    worker.Start()
                    Exit Sub
                End If
                ' On success the form returns to browse mode: the box is cleared, the panel is
                ' locked, the list is unlocked and the buttons show Add and Exit again.
                worker.Start()
                cleaner()
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"

            End With
        End If
    End Sub

    ''' <summary>
    ''' The list is rebuilt from scratch. The counter gives "1 Record Found" for one row and the
    ''' plural otherwise, so an empty table shows "0 Records Found".
    ''' </summary>
    Private Sub select_priority()
        Dim reccount As Integer = 0
        Dim list As ArrayList
        Dim x As priority = New priority(0, "")

        lvResults.Items.Clear()
        list = x.selectpriority
        ' selectpriority shows its own message and returns Nothing when loading fails.
        If list Is Nothing Then Exit Sub

        For Each i As priority In list


            Dim lvw As ListViewItem
            lvw = New ListViewItem(i.name.ToString, 173)
            ' Sub-item 1 holds the id, which lvResults_Click copies into lblId for later updates
            ' and deletes.
            lvw.SubItems.Add(i.priorityid.ToString)
            lvResults.Items.Add(lvw)

            reccount = reccount + 1
        Next

        If reccount = 1 Then
            lblResults.Text = 1 & " Record Found"

        Else
            lblResults.Text = reccount & " Records Found"

        End If

        worker.Start()
    End Sub


    Private Sub updateInfo()
        Dim x As priority = New priority(0, "")
        With x
            ' The id comes from lblId, which lvResults_Click filled from the selected row.
            .priorityid = lblId.Text
            .name = txtPriority.Text

            If .editpriority = True Then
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

        End With

    End Sub


    Private Sub deleteInfo()
        Dim x As priority = New priority(0, "")
        x.priorityid = lblId.Text

        ' Only a return value of 1 sets the success text. Any other value leaves the label as it
        ' was, but the form still resets.
        If x.deletepriority() = 1 Then
            lblSaveResults.Text = "Delete Successful"

        End If


        lvResults.Enabled = True

        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining priorities stay listed.
        select_priority()


    End Sub

    Private Sub cleaner()
        txtPriority.Text = ""

    End Sub

    ''' <summary>
    ''' The button's caption holds the form's mode: Add opens a new entry, Edit opens the selected
    ''' row, and Save or Update writes it. Every case then reloads the list.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True

                btnAdd.Text = "&Save"
                txtPriority.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtPriority.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()

            Case "&Save"
                saveInfo()

        End Select
        select_priority()
    End Sub

    ''' <summary>
    ''' This tick blanks both status labels and stops the timer, so each message clears after one
    ''' interval.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

   
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' Exit closes the form. Any other caption, which is Cancel, drops the entry and goes back
        ' to browse mode.
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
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

    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' With no selection, Item(0) throws and the empty Catch leaves the form unchanged.
            Dim lvw As ListViewItem = lvResults.SelectedItems.Item(0)
            txtPriority.Text = lvw.Text
            lblId.Text = lvw.SubItems.Item(1).Text

            lvw = Nothing

            'diplay delete button
            If UserGroup = "Boss" Then
                btnDelete.Enabled = True
            End If

            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If

    End Sub

    ''' <summary>
    ''' A double-click jumps straight to Update mode for the row the preceding click loaded.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtPriority.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False

    End Sub

    Private Sub UIpriority_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            select_priority()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            ' PerformClick raises Click only when the button can be selected, so the Delete key
            ' does nothing while the button is disabled.
            btnDelete.PerformClick()
        End If

        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            ' Re-running the click handler makes the fields follow a selection moved with the
            ' arrow keys.
            lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_priority()
        Catch ex As Exception

        End Try
    End Sub
End Class
