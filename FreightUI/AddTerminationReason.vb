''' <summary>
''' Lists, adds, edits and deletes termination reasons through LansaVex.terminationreason. The
''' captions of btnAdd and btnExit serve as the form's mode. btnAdd_Click switches on "&amp;Add",
''' "&amp;Edit", "&amp;Save" or "&amp;Update" to either unlock pnlMain or run saveInfo or
''' updateInfo, and then reloads the list. Clicking a row in lvResults copies its text and id into
''' txtTerminationReason and lblId, which updateInfo and deleteInfo read back. The worker timer
''' blanks the status labels on its first tick after each save, update or reload.
''' </summary>
Public Class AddTerminationReason

    ''' <summary>
    ''' Sets or clears the error icon; because of Trim, an entry of only spaces counts as empty.
    ''' </summary>
    Private Sub myerrors()
        If txtTerminationReason.Text.Trim = "" Then
            ErrorProvider1.SetError(txtTerminationReason, "Please enter  Termination Reason")
        Else
            ErrorProvider1.SetError(txtTerminationReason, "")
        End If
    End Sub

    Private Sub saveInfo()

        ' Validation runs first so the icon appears next to the label message, and then the same
        ' trimmed-empty check decides whether to save.
        myerrors()
        If txtTerminationReason.Text.Trim = "" Then
            lblSaveResults.Text = "Please Enter  Termination Reason"
        Else
            ' The reason is stored upper-cased and trimmed, so " quit " becomes "QUIT".
            Dim obj As New LansaVex.terminationreason(0, "")

            obj.terminationreason = txtTerminationReason.Text.ToUpper.Trim

            If obj.addterminationreason = True Then  'calling the function
                lblSaveResults.Text = "Save Successful"
            Else
                lblSaveResults.Text = "Save Unsuccessful"

            End If
            ' Starts the one-shot timer that clears the result label, then returns the form to
            ' view mode.
            worker.Start()
            cleaner()  'call the cleaner subroutine
            pnlMain.Enabled = False
            lvResults.Enabled = True
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        End If
    End Sub


    Private Sub select_terminationreason()

        ' Counts the rows for the label: 1 gives "1 Record Found", while 0 or 2 gives "0 Records
        ' Found" or "2 Records Found".
        Dim i As Integer = 0  'counter
        Dim data As New LansaVex.terminationreason(0, "")
        lvResults.Items.Clear()
        Dim lvItem As ListViewItem  'object
        Dim res As ArrayList = data.selectterminationreasons

        For Each obj As LansaVex.terminationreason In res
            ' The reason becomes the item text, and the id goes into SubItems(1), which
            ' lvResults_Click copies into lblId.
            lvItem = New System.Windows.Forms.ListViewItem(obj.terminationreason.ToString, 173)
            lvItem.SubItems.Add(obj.terminationreasonid.ToString)
            lvResults.Items.Add(lvItem)
            i = i + 1
        Next
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()

    End Sub

    Private Sub updateInfo()
        myerrors()
        If txtTerminationReason.Text.Trim = "" Then
            lblSaveResults.Text = "Please Enter  Termination Reason"
        Else
            Dim obj As New LansaVex.terminationreason(0, "")
            ' lblId holds the id of the row last clicked and is converted implicitly on
            ' assignment.
            obj.terminationreasonid = lblId.Text
            obj.terminationreason = txtTerminationReason.Text.ToUpper.Trim

            If obj.editterminationreason = True Then  'calling the function
                lblSaveResults.Text = "Update Successful"

            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            lvResults.Enabled = True
            worker.Start()
            cleaner()  'call the cleaner subroutine
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            ' Delete stays off until another row is clicked.
            btnDelete.Enabled = False

        End If
    End Sub


    Private Sub deleteInfo()

        Try
            Dim obj As New LansaVex.terminationreason(0, "")
            obj.terminationreasonid = lblId.Text

            ' Delete counts as successful only on a return value of exactly 1, whereas add and
            ' edit are compared with True.
            If obj.deleteterminationreason() = 1 Then  'calling the function
                lblSaveResults.Text = "Delete Successful"
            Else
                lblSaveResults.Text = "Delete Unsuccessful"
            End If
            lvResults.Enabled = True
            cleaner()  'call the cleaner subroutine
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            ' Delete is reached from btnDelete_Click rather than btnAdd_Click, so it reloads the
            ' list itself, and that reload also starts the label-clearing timer.
            select_terminationreason()

        Catch ex As Exception
            ' An exception here skips the reset and reload steps and is shown in a message box.
            MsgBox("Delete Unsuccessful: " & ex.Message, MsgBoxStyle.Exclamation, "Delete")
        End Try

    End Sub

    Private Sub cleaner()  ' this private subroutine clears the text
        txtTerminationReason.Text = ""

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' The captions include the ampersand accelerator, so these strings must match exactly what
        ' the other handlers assign.
        Select Case btnAdd.Text

            Case "&Add"

                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtTerminationReason.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Edit"

                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtTerminationReason.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Update"

                updateInfo() 'calling the updateInfo subroutine

            Case "&Save"

                saveInfo()

        End Select

        ' Runs after every mode, including the two that only unlock the panel.
        select_terminationreason()  'call the select sub routine

    End Sub

    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        ' Stopping inside the tick makes the timer fire once per Start.
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' Any caption other than "E&xit" counts as cancel and returns the form to view mode
        ' without saving.
        Select Case btnExit.Text = "E&xit"

            Case True
                Me.Close()

            Case False

                cleaner()  'call the cleaner subroutine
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
            Dim lvItem As ListViewItem

            ' SelectedItems(0) throws when nothing is selected, and the empty Catch ignores that
            ' click.
            lvItem = lvResults.SelectedItems(0)  ' assigning the clicked list to a temporary variable
            txtTerminationReason.Text = lvItem.Text
            lblId.Text = lvItem.SubItems(1).Text

            lvItem = Nothing

            btnDelete.Enabled = True
            ' With "&Edit" set, the next btnAdd click only unlocks the panel; a second click then
            ' updates.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim ans As MsgBoxResult
        ans = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation")
        If ans = MsgBoxResult.Yes Then
            deleteInfo() 'calling the sub-routine

        End If

    End Sub

    ''' <summary>
    ''' Goes straight to update mode and relies on the fields already filled by lvResults_Click.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtTerminationReason.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception
        End Try
    End Sub


    Private Sub UIterminationreason_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            select_terminationreason()

        Catch ex As Exception
            ' Load failures are reported here, while lnkLoadAll ignores the same failures
            ' silently.
            MsgBox("Could not load termination reasons: " & ex.Message, MsgBoxStyle.Exclamation, "Load")
        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        'load all the termination reasons
        Try

            select_terminationreason()

        Catch ex As Exception

        End Try
    End Sub
End Class
