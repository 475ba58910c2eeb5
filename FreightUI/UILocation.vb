' Maintains location records on a Windows form: the list view shows every location the location
' class returns, and a panel lets the user add, edit or delete one. The caption of btnAdd serves
' as the form's mode, moving from Add to Save or from Edit to Update, and each click handler
' branches on that text, so captions and Select Case strings must stay in step. Clicking a row
' copies its name, flags and id into the panel and lblId, and update and delete then read them.
' After a save, update, delete or list reload the worker timer starts, and its first tick clears
' the status labels.
Imports LansaVex
Public Class UILocation
    ''' <summary>
    ''' Marks the text box through the error provider when it is empty and clears the mark
    ''' otherwise; the callers still test the text themselves before going on.
    ''' </summary>
    Private Sub myerrors()
        If txtLocation.Text = "" Then
            ErrorProvider1.SetError(txtLocation, "Please enter track event")
        Else
            ErrorProvider1.SetError(txtLocation, "")
        End If
    End Sub
    Private Sub saveInfo()
        Try
            myerrors()
            If txtLocation.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
            Else
                ' The name and both flags are overwritten below; only the zero id stays as passed
                ' to the constructor.
                Dim objlocation As New location(0, "", False, False)
                With objlocation
                    ' Names are stored upper-cased, so "depot" is saved as "DEPOT".
                    .name = UCase(txtLocation.Text)
                End With
                If chkbxOutStation.Checked Then
                    objlocation.OutStation = True
                Else
                    objlocation.OutStation = False
                End If
                If chkbxStore.Checked Then
                    objlocation.Store = True
                Else
                    objlocation.Store = False
                End If
                ' On success the panel is locked and the captions return to Add and Exit, putting
                ' the form back in browse mode; on failure the panel stays open with the Save
                ' caption so the user can try again.
                If objlocation.addlocation Then
                    lblSaveResults.Text = "Save Successful"
                    cleaner()
                    pnlMain.Enabled = False
                    lvResults.Enabled = True
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                Else
                    lblSaveResults.Text = "Save Unsuccessful"
                End If
                worker.Start()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical + vbOKOnly, "Save")

        End Try
    End Sub
    Private Sub select_location()
        Try
            Dim cnt = 0
            Dim objlocation As New location(0, "", False, False)
            lvResults.Items.Clear()
            ' When selectlocation returns Nothing the method leaves after the list has been
            ' cleared, without touching the count label or starting the timer.
            Dim arrResults As ArrayList = objlocation.selectlocation
            If arrResults Is Nothing Then Exit Sub
            For Each objlocation In arrResults
                ' Column order is name as item text with image index 173, then OutStation at
                ' subitem 1, id at subitem 2 and Store at subitem 3; lvResults_Click and
                ' btnDelete_Click read these indexes, so the order must not change.
                Dim lvItem As New ListViewItem(objlocation.name.ToString, 173)
                lvItem.SubItems.Add(objlocation.OutStation)
                lvItem.SubItems.Add(objlocation.locationid.ToString)
                lvItem.SubItems.Add(objlocation.Store)
                lvResults.Items.Add(lvItem)
                cnt = cnt + 1
            Next
            ' A count of 1 gives "1 Record Found", while 0 or 5 give "0 Records Found" or "5
            ' Records Found".
            If cnt = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = cnt & " Records Found"
            End If
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical + vbOKOnly, "Load")

        End Try
    End Sub
    Private Sub updateInfo()
        Try
            myerrors()

            If txtLocation.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
            Else
                Dim objlocation As New location(0, "", False, False)
                With objlocation
                    ' The id is the one lvResults_Click copied into lblId from subitem 2 of the
                    ' chosen row.
                    .locationid = lblId.Text
                    .name = UCase(txtLocation.Text)
                End With
                If chkbxOutStation.Checked Then
                    objlocation.OutStation = True
                Else
                    objlocation.OutStation = False
                End If
                If chkbxStore.Checked Then
                    objlocation.Store = True
                Else
                    objlocation.Store = False
                End If
                If objlocation.editlocation Then
                    lblSaveResults.Text = "Update Successful"
                    cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    btnDelete.Enabled = False
                Else
                    lblSaveResults.Text = "Update Unsuccessful"
                End If
                ' Unlike saveInfo, the list is enabled again whether or not the edit succeeded.
                lvResults.Enabled = True
                worker.Start()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical + vbOKOnly, "Update")

        End Try
    End Sub

    Private Sub deleteInfo()
        Try
            Dim objlocation As New location(0, "", False, False)
            objlocation.locationid = lblId.Text
            ' The delete result is compared with 1, so any other value counts as a failure.
            If objlocation.deletelocation = 1 Then
                lblSaveResults.Text = "Delete Successful"
                ' The list is reloaded first so the deleted row disappears before the panel is
                ' cleared.
                select_location()
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                lvResults.Enabled = True
            Else
                lblSaveResults.Text = "Delete Unsuccessful"
            End If
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical + vbOKOnly, "Delete")

        End Try
    End Sub
    Private Sub cleaner()
        txtLocation.Text = ""

    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The current caption decides the action: Add and Edit only open the panel, while Save and
        ' Update write the record.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtLocation.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            ' The Edit caption is set by lvResults_Click once a row has been chosen.
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtLocation.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        ' This runs after every branch, including the Add and Edit mode switches, so each click
        ' reloads the list.
        select_location()
    End Sub
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        ' Stopping here means each Start yields exactly one clearing tick.
        worker.Stop()
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            ' Any caption other than Exit is Cancel, which discards the panel and returns to
            ' browse mode.
            Case Else

                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                select_location()
        End Select
    End Sub
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        ' This timer only stops itself on its first tick.
        tmrSearcher.Stop()
    End Sub
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' With no row selected, SelectedItems(0) throws and the empty Catch ignores it, so
            ' clicking an empty area changes nothing.
            Dim objItem As ListViewItem = lvResults.SelectedItems(0)
            txtLocation.Text = objItem.Text
            ' CBool parses the True or False text that select_location wrote into the subitem.
            If CBool(objItem.SubItems.Item(1).Text) = True Then
                chkbxOutStation.Checked = True
            Else
                chkbxOutStation.Checked = False
            End If
            If CBool(objItem.SubItems.Item(3).Text) = True Then
                chkbxStore.Checked = True
            Else
                chkbxStore.Checked = False
            End If
            lblId.Text = objItem.SubItems.Item(2).Text
            objItem = Nothing
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The fixed status location is found by its name in the text box and by the stored name of
        ' the row with the chosen id, and the comparison ignores case.
        Dim storedName As String = txtLocation.Text
        ' Matching on the id finds the name as stored even if the text box has since been edited,
        ' so renaming the fixed location in the box does not get past the check.
        For Each rowItem As ListViewItem In lvResults.Items
            If rowItem.SubItems.Item(2).Text = lblId.Text Then storedName = rowItem.Text
        Next
        If txtLocation.Text.ToUpper = "RECEIVED BY CLIENT".ToUpper OrElse storedName.ToUpper = "RECEIVED BY CLIENT".ToUpper Then
            MsgBox("Cannot be deleted", vbCritical + vbOKOnly, "Delete")
        Else
            ' MsgBox returns the button pressed, and only Yes leads to deleteInfo.
            Dim intsal As Integer = MsgBox("Are you sure you want to delete the selected record", vbYesNo + vbQuestion, "Deleteion Confirmation")
            If intsal = vbYes Then
                deleteInfo()
            End If
        End If

    End Sub


    ''' <summary>
    ''' A double-click goes straight to Update mode and relies on the Click that precedes it to have
    ''' filled the panel and lblId.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtLocation.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub UIlocation_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The list is filled once when the form opens.
            select_location()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            ' The link reloads the full list on demand, through the same path as the form load.
            select_location()
        Catch ex As Exception

        End Try
    End Sub

End Class
