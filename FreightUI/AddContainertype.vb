' Lists container type records in a ListView and lets the user add, edit or delete one through a
' panel of input fields. The btnAdd caption doubles as the form's mode: Add becomes Save and Edit
' becomes Update, and btnAdd_Click dispatches on that text. btnExit acts as Cancel whenever its
' caption is not "E&xit". Clicking a row copies its name, type, code and id into the fields and
' lblId, and update and delete send that id to LansaVex.containertype. Status text in
' lblSaveResults and lblResults is cleared by the worker timer after each start.
Imports LansaVex.clsConstants
Imports LansaVex.GUISec
Public Class AddContainertype

    ''' <summary>
    ''' Only a blank name is rejected. On a failed add the panel stays enabled in Save mode so the
    ''' user can correct and retry. On success the fields are cleared and the form returns to Add
    ''' mode.
    ''' </summary>
    Private Sub saveInfo()
        
        If cboContainer.Text = "" Then
            lblSaveResults.Text = "Please Enter Container Type"
        Else

            Dim mycontainer As New LansaVex.containertype(0, "", "", "")
            mycontainer.containertypename = cboContainer.Text
            mycontainer.containertype = cboContainerType.Text
            mycontainer.containertypecode = txtTypeCode.Text

            If (mycontainer.addcontainertype = True) Then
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
    ''' Rebuilds the whole list on every call. Columns are name (item text), type, code and id, and
    ''' lvResults_Click reads subitems 1 to 3 by position, so their order must not change. If an
    ''' exception is raised, rows added so far stay in the list.
    ''' </summary>
    Private Sub select_ContainerType()

        Dim mycount As Integer = 0
        Dim myItem As ListViewItem
        Dim containertype As New LansaVex.containertype(0, "", "", "")

        'clear the listview
        lvResults.Items.Clear()
        ' select all records
        Try
            Dim mylist As ArrayList = containertype.selectcontainertype
            ' The loop reuses the containertype variable, so the instance built above serves only
            ' to call selectcontainertype.
            For Each containertype In mylist
                myItem = New ListViewItem(containertype.containertypename.ToString, 173)
                myItem.SubItems.Add(containertype.containertype)
                myItem.SubItems.Add(containertype.containertypecode)
                myItem.SubItems.Add(containertype.containertypeid.ToString)
                lvResults.Items.Add(myItem)
                mycount = mycount + 1
            Next

            ' Picks singular or plural wording, for example 0 gives "0 Records Found" and 1 gives
            ' "1 Record Found".
            If mycount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = mycount & " Records Found"
            End If

            worker.Start()
        Catch ex As Exception
            lblResults.Text = "Load Unsuccessful"
        End Try

    End Sub
    ''' <summary>
    ''' Same checks as saveInfo, but the record carries the id from lblId, so the update targets the
    ''' last row clicked.
    ''' </summary>
    Private Sub updateInfo()
        
        If cboContainer.Text = "" Then
            lblSaveResults.Text = "Please Enter Container Type"
        Else

            Dim mycontainer As New LansaVex.containertype(0, "", "", "")
            mycontainer.containertypeid = CInt(lblId.Text)
            mycontainer.containertypename = cboContainer.Text
            mycontainer.containertype = cboContainerType.Text
            mycontainer.containertypecode = txtTypeCode.Text

            ' On failure the form stays in Update mode with the fields kept, so the user can
            ' retry.
            If Not CBool(mycontainer.editcontainertype()) Then
                lblSaveResults.Text = "Update Unsuccessful"
                worker.Start()
                Exit Sub
            End If

            lvResults.Enabled = True
            lblSaveResults.Text = "Update Successful"
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        End If
     
    End Sub
    ''' <summary>
    ''' Only a result of 1 shows a message. Any other result still reloads the list and resets the
    ''' form to Add mode.
    ''' </summary>
    Private Sub deleteInfo()
        Dim result As Short = 0
        Dim mycontainer As New LansaVex.containertype(0, "", "", "")
        mycontainer.containertypeid = CInt(lblId.Text)
        result = mycontainer.deletecontainertype()


        If result = 1 Then

            lblSaveResults.Text = "Delete Successful"

        End If
        lvResults.Enabled = True
        select_ContainerType()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' lblId is not cleared, so it keeps the last selected id until another row is clicked.
    ''' </summary>
    Private Sub cleaner()

        cboContainer.Text = ""
        cboContainerType.Text = ""
        txtTypeCode.Text = ""

    End Sub

    ''' <summary>
    ''' Add and Edit only unlock the panel, while Save and Update write the record. The list is
    ''' reloaded after every branch, including mode switches.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False


            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Update"
               
                updateInfo()
            Case "&Save"
              
                saveInfo()

        End Select
        select_ContainerType()
    End Sub

    ''' <summary>
    ''' The handler stops the timer, so each Start produces a single clearing tick.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        'reset after 3 seconds

        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()

    End Sub

    ''' <summary>
    ''' Any caption other than "E&amp;xit" means Cancel, which drops unsaved input and returns to
    ''' Add mode.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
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

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try

            
            ' Item(0) throws when no row is selected, and the empty Catch turns such a click into
            ' no action.
            Dim myItem As ListViewItem = lvResults.SelectedItems.Item(0)
            cboContainer.Text = myItem.Text
            cboContainerType.Text = myItem.SubItems.Item(1).Text
            txtTypeCode.Text = myItem.SubItems.Item(2).Text
            lblId.Text = myItem.SubItems.Item(3).Text
            myItem = Nothing
            ' Only the "Admin" group can delete.
            If (UserGroup = "Admin") Then btnDelete.Enabled = True
            ' The panel stays disabled here, so the user must click Edit or double-click before
            ' changing fields.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", vbYesNo + vbQuestion, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If

    End Sub

    ''' <summary>
    ''' Jumps straight to Update mode and skips Edit, relying on the preceding Click to have loaded
    ''' the row.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try


            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False

        Catch ex As Exception

        End Try

    End Sub



    Private Sub UIContainerType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Me.select_ContainerType()

        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try

            Me.select_ContainerType()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            btnDelete.PerformClick()
        End If

        ' On KeyUp the selection has already moved, so rerunning the click handler loads the newly
        ' selected row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            Call lvResults_Click(sender, e)
        End If

    End Sub
End Class
