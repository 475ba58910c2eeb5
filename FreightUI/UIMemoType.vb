' Adds, edits and deletes memo types for the current department, which are listed in a list view.
' The main button's caption works as the screen's mode: Add and Edit only unlock the entry panel,
' while Save and Update write the record. The exit button doubles as Cancel. Choosing a row copies
' its columns into the fields and stores its id in tID, which update and delete then use. After
' each write, fill_Listview reloads the rows and the worker timer clears the status labels on its
' next tick.
Imports LansaVex
Public Class UIMemoType
  ''' <summary>
  ''' Id of the row last chosen in the list; updateInfo and deleteInfo act on it, and nothing here
  ''' resets it after a save or cancel.
  ''' </summary>
  Dim tID As Short
  Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
    ' The caption is matched exactly, ampersand included, so any caption change elsewhere must use
    ' the same text. The list is reloaded after every branch, including Add and Edit.
    Select Case btnAdd.Text
      Case "&Add"
        pnlmain.Enabled = True
        btnAdd.Text = "&Save"
        txtName.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
        lblsaveresults.Text = ""
      Case "&Edit"
        pnlmain.Enabled = True
        btnAdd.Text = "&Update"
        txtName.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
      Case "&Update"
        updateInfo()
      Case "&Save"
        saveInfo()
    End Select

    fill_Listview()
  End Sub
  Private Sub cleaner()
    txtMemoText.Text = ""
    txtName.Text = ""
  End Sub
  Private Sub myerrors()
    If txtName.Text = "" Then ErrorProvider1.SetError(txtName, "Please Enter tax name") Else ErrorProvider1.SetError(txtName, "")
    If txtMemoText.Text = "" Then ErrorProvider1.SetError(txtMemoText, "Please enter tax rate") Else ErrorProvider1.SetError(txtMemoText, "")
  End Sub
  Private Sub saveInfo()
    myerrors()
    ' Only the name and first memo text are required; the second memo text may be empty.
    If txtName.Text = "" Or txtMemoText.Text = "" Then
      lblsaveresults.Text = "Please enter value"
      worker.Start()
      Exit Sub
    End If
    Try
      Dim adcontact As New memotype(0, "", "", "", Nothing, False)
      adcontact.memoText = txtMemoText.Text
      adcontact.Name = txtName.Text
      adcontact.memoText1 = txtMemoText1.Text
      If chkbxRequestApproval.Checked Then
        adcontact.RequestApproval = True
      Else
        adcontact.RequestApproval = False
      End If
      ' Only the id comes from the signed-in user (myuserid); every other constructor argument is
      ' a fixed literal.
      adcontact.User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

      If adcontact.addmemotype = True Then
        lblsaveresults.Text = "Save Successful"
      Else
        lblsaveresults.Text = "Save Unsuccessful"
        ' On failure the panel stays unlocked with the Save caption, so the user can correct the
        ' entry and retry.
        worker.Start()
        Exit Sub
      End If
      worker.Start()
      cleaner()
      pnlmain.Enabled = False
      btnAdd.Text = "&Add"
      btnExit.Text = "E&xit"
      lvResults.Enabled = True
      btnDelete.Enabled = False
    Catch ex As Exception
      lblsaveresults.Text = "Save Unsuccessful"
      MsgBox(ex.Message)
    End Try
  End Sub
  ''' <summary>
  ''' Each start of the timer yields one delayed clearing of both status labels, after which it
  ''' stops itself.
  ''' </summary>
  Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
    lblsaveresults.Text = ""
    lblresults.Text = ""
    worker.Stop()

  End Sub
  Private Sub fill_Listview()


    Try
      Dim adpos As New memotype(0, "", "", "", Nothing, False)
      lvResults.Items.Clear()
      adpos.memotypeid = tID
      ' Rows are selected by myDeptId; the memotypeid set just above is passed along on the
      ' object.
      Dim pos As ArrayList = adpos.selectmemotypeByDept(myDeptId)
      ' The list was already cleared, so a Nothing result leaves it empty.
      If pos Is Nothing Then Exit Sub
      For Each post As memotype In pos
        Dim lvI As New ListViewItem(post.Name)
        lvI.SubItems.Add(post.memoText)
        lvI.SubItems.Add(post.memoText1)
        ' Column order (name, text, second text, id, approval) must match the indexes 1 to 4 that
        ' lvResults_click reads back.
        lvI.SubItems.Add(post.memotypeid)
        lvI.SubItems.Add(post.RequestApproval)
        lvI.Tag = post
        lvResults.Items.Add(lvI)
      Next
      worker.Start()
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try

  End Sub

  Private Sub updateInfo()
    Try
      myerrors()
      If (txtName.Text = "") Or (txtMemoText.Text = "") Then
        lblsaveresults.Text = "Please enter value"
        worker.Start()
        Exit Sub
      End If
      Dim adTerms As New memotype(0, "", "", "", Nothing, False)
      adTerms.memotypeid = tID
      adTerms.memoText = txtMemoText.Text
      adTerms.Name = txtName.Text
      If chkbxRequestApproval.Checked Then
        adTerms.RequestApproval = True
      Else
        adTerms.RequestApproval = False
      End If
      adTerms.memoText1 = txtMemoText1.Text
      ' Success resets the form; on failure the panel stays open with the Update caption, but the
      ' list is re-enabled either way.
      If adTerms.editmemotype = True Then
        lblsaveresults.Text = "Update Successful"
        cleaner()
        pnlmain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
      Else
        lblsaveresults.Text = "Update Unsuccessful"
      End If
      lvResults.Enabled = True
      fill_Listview()
      worker.Start()

    Catch ex As Exception
      lblsaveresults.Text = "Update Unsuccessful"
      lvResults.Enabled = True
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
    If MsgBox("Are you sure you want to delete the selected record", vbQuestion + vbYesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
      deleteInfo()
      worker.Start()
    End If
  End Sub
  Private Sub deleteInfo()
    Dim admemotype As New memotype
    admemotype.memotypeid = tID
    ' A return of 0 means failure; any other value is treated as success.
    If admemotype.deletememotype = 0 Then
      lblsaveresults.Text = "Delete Unsuccessful"
    Else
      lblsaveresults.Text = "Delete Successful"
      lvResults.Enabled = True
      cleaner()
      pnlmain.Enabled = False
      btnAdd.Text = "&Add"
      btnExit.Text = "E&xit"
      btnDelete.Enabled = False
      fill_Listview()
    End If
  End Sub

  Private Sub lvResults_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
    Try
      ' Throws when no row is selected, for example a click on empty space; the empty Catch
      ' ignores that.
      Dim lvi As ListViewItem = lvResults.SelectedItems(0)
      txtName.Text = lvi.Text
      txtMemoText.Text = lvi.SubItems(1).Text
      txtMemoText1.Text = lvi.SubItems(2).Text
      ' The id text converts implicitly to Short, and the approval text ("True" or "False")
      ' converts to Boolean in the If below.
      tID = lvi.SubItems(3).Text
      If lvi.SubItems(4).Text Then
        chkbxRequestApproval.Checked = True
      Else
        chkbxRequestApproval.Checked = False
      End If
      lvi = Nothing
      btnDelete.Enabled = True
      btnAdd.Text = "&Edit"
      btnExit.Text = "&Cancel"
    Catch ex As Exception

    End Try
  End Sub

  Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
    cleaner()
    pnlmain.Enabled = False
    btnAdd.Text = "&Add"
    lvResults.Enabled = True
    btnDelete.Enabled = False
    ' The click closes the form only when the caption already reads Exit; otherwise it acts as
    ' Cancel and restores that caption.
    If btnExit.Text = "E&xit" Then Me.Close() Else btnExit.Text = "E&xit"
  End Sub
  Private Sub UITerms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    fill_Listview()
  End Sub
  Private Sub lvResults_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
    ' Arrow keys move the selection, so the click handler is reused to load the newly selected
    ' row.
    If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
      lvResults_click(sender, e)
    End If
  End Sub
End Class
