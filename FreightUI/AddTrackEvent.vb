' A Windows form that lists track events and lets the user add, rename and delete them through the
' trackevent class. The captions of btnAdd and btnExit act as the form's mode: btnAdd goes from
' Add to Save, or from Edit to Update, and btnExit switches between Exit and Cancel, so the
' handlers branch on those exact strings. Clicking a list row copies its name and id into
' txtTrackEvent and lblId, and updateInfo and deleteInfo later read them back from there. After
' each operation the worker timer is started, and its first tick clears the status labels.
Imports LansaVex
Public Class AddTrackEvent

    ''' <summary>
    ''' Only shows or clears the error icon and returns nothing, so each caller must test the same
    ''' blank condition again to decide whether to stop.
    ''' </summary>
    Private Sub myerrors()
        If txtTrackEvent.Text.Trim = "" Then
            ErrorProvider1.SetError(txtTrackEvent, "Please enter track event")
            Exit Sub
        Else
            ErrorProvider1.SetError(txtTrackEvent, "")
        End If
    End Sub

    Private Sub saveInfo()
        Try
            myerrors()
            If txtTrackEvent.Text.Trim = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            End If

            ' Only name is set, so the id stays 0 for a new record.
            Dim mytrackevent As New trackevent(0, "")
            mytrackevent.name = txtTrackEvent.Text

            ' On success the form returns to browse mode; on failure the panel stays open and the
            ' list stays disabled so the user can try again.
            If mytrackevent.addtrackevent Then
                lblSaveResults.Text = "Save Successful"
                cleaner()
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' Started on both paths so that tmrWk_Tick later clears the result message.
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessful: " & ex.Message
            worker.Start()
        End Try
    End Sub

    Private Sub select_trackevent()
        Try
            Dim counter As Integer = 0
            Dim mytrackevent As New trackevent(0, "")
            lvResults.Items.Clear()
            Dim mylist As ArrayList = mytrackevent.selecttrackevent
            ' The variable declared above is reused as the loop variable, and each ArrayList
            ' element is cast to trackevent.
            For Each mytrackevent In mylist
                Dim itm As System.Windows.Forms.ListViewItem
                itm = New System.Windows.Forms.ListViewItem(mytrackevent.name.ToString, 173)

                ' The id is kept in sub-item 1, which lvResults_Click reads back into lblId.
                itm.SubItems.Add(mytrackevent.trackeventid.ToString)
                lvResults.Items.Add(itm)
                counter += 1
            Next

            ' For example, 1 row gives "1 Record Found", while 0 or 3 rows give "0 Records Found"
            ' or "3 Records Found".
            If counter = 1 Then
                lblResults.Text = CStr(1) & " Record Found"
            Else
                lblResults.Text = CStr(counter) & " Records Found"
            End If
            worker.Start()
            ' If loading throws, the error is ignored and the list keeps any rows added before the
            ' failure.
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub
    Private Sub updateInfo()
        Try
            myerrors()
            If txtTrackEvent.Text.Trim = "" Then
                lblSaveResults.Text = "Please enter track event"

                Exit Sub
            End If

            Dim mytrackevent As New trackevent(0, "")
            ' Depends on a row having been selected first; if lblId is not numeric, CInt throws
            ' and the catch reports the failure.
            mytrackevent.trackeventid = CInt(lblId.Text)
            mytrackevent.name = txtTrackEvent.Text

            If mytrackevent.edittrackevent Then
                lblSaveResults.Text = "Update Successful"
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            ' The list is enabled again whether or not the edit succeeded.
            lvResults.Enabled = True
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful: " & ex.Message
            lvResults.Enabled = True
            worker.Start()
        End Try
    End Sub

    Private Sub deleteInfo()
        Try
            Dim mytrackevent As New trackevent(0, "")
            mytrackevent.trackeventid = CInt(lblId.Text)

            ' Only a return value of 1 counts as success; any other value is reported as a
            ' failure.
            If mytrackevent.deletetrackevent = 1 Then
                lblSaveResults.Text = "Delete Successful"
                ' The list is reloaded so the deleted row disappears before the form returns to
                ' browse mode.
                select_trackevent()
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
            lblSaveResults.Text = "Delete Unsuccessful: " & ex.Message
            worker.Start()
        End Try
    End Sub

    Private Sub cleaner()
        txtTrackEvent.Text = ""
    End Sub
   
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The cases must match the captions set elsewhere on the form, including the ampersand.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtTrackEvent.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtTrackEvent.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        ' Runs after every click, including Add and Edit, which only change the mode.
        select_trackevent()
    End Sub

    ''' <summary>
    ''' Stopping here means each worker.Start clears the labels only once.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Any caption other than "E&xit" is handled as Cancel, which drops the edit and returns to
        ' browse mode.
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
                select_trackevent()
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        ' Stops on its first tick and has no other effect.
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            With lvResults
                ' Throws when no item is selected; the empty catch then leaves the form unchanged.
                Dim itm As ListViewItem = .SelectedItems.Item(0)
                txtTrackEvent.Text = itm.Text
                lblId.Text = itm.SubItems(1).Text
                itm = Nothing
            End With
            ' The delete button is enabled only when UserGroup is "Admin".
            If UserGroup = "Admin" Then btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Both sides are upper-cased, so "received by client" is also refused.
        If txtTrackEvent.Text.ToUpper = "RECEIVED BY CLIENT".ToUpper Then
            MsgBox("Cannot be deleted", MsgBoxStyle.Critical, "Delete")
        Else
            Select Case MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Deleteion Confirmation")
                Case MsgBoxResult.Yes
                    deleteInfo()
            End Select
        End If
        
    End Sub

    ''' <summary>
    ''' Switches straight to Update mode, using the name and id that the preceding Click put in the
    ''' form.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtTrackEvent.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    
    ''' <summary>
    ''' Fills the list when the form opens, and ignores any error.
    ''' </summary>
    Private Sub UItrackevent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            select_trackevent()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_trackevent()
        Catch ex As Exception
        End Try
    End Sub

   
End Class
