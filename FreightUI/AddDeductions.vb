''' <summary>
''' Maintains a list of deductions on a form, each with a name, a cumulative flag and an id, by
''' loading, adding, updating and deleting them through LansaVex.deduction objects. The text of
''' btnAdd drives the mode: Add opens the panel for a new record and Save stores it, while Edit, set
''' by clicking a list row, leads to Update. Clicking a row copies its name, flag and id into
''' txtDeduction, chkboxCummulative and lblId, which updateInfo and deleteInfo then read. Each save,
''' update, delete and list load starts the worker timer, and its tick clears the status labels.
''' </summary>
Public Class AddDeductions

    ''' <summary>
    ''' Flags txtDeduction with the error provider when it is empty, and clears the flag by setting
    ''' an empty message otherwise.
    ''' </summary>
    Private Sub myerrors()
        If txtDeduction.Text = "" Then
            ErrorProvider1.SetError(txtDeduction, "Please enter track event")
        Else
            ErrorProvider1.SetError(txtDeduction, "")
        End If

    End Sub


    ''' <summary>
    ''' Inserts a new deduction with its name in upper case. On failure the button stays on Save, so
    ''' the user can edit and try again.
    ''' </summary>
    Private Sub saveInfo()
        Try
            Call myerrors()

            If txtDeduction.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            End If
            Dim setobj As New LansaVex.deduction(0, "", False)
            setobj.name = txtDeduction.Text.ToUpper
            If chkboxCummulative.Checked = True Then
                setobj.cummulative = True
            Else
                setobj.cummulative = False
            End If
            ' adddeduction reports success as True; only then are the inputs cleared and the form
            ' put back into Add mode.
            If setobj.adddeduction = True Then
                lblSaveResults.Text = "Save Successful"
                Call cleaner()
                pnlMain.Enabled = False
                lvResults.Enabled = True

                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' Starts the timer that clears the status label on its next tick.
            worker.Start()

        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save")
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the list from selectdeduction, one row per deduction: the name, then the cumulative
    ''' flag as text, then the id. lvResults_Click reads the row back by these sub-item positions.
    ''' For example, two deductions show "2 Records Found".
    ''' </summary>
    Private Sub select_Deduction()
        Try
            Dim c As Integer = 0
            Dim myObj As New LansaVex.deduction(0, "", False)
            lvResults.Items.Clear()
            Dim myAL As ArrayList = myObj.selectdeduction
            For Each ro As LansaVex.deduction In myAL
                ' Uses image index 173 from the list view's image list.
                Dim itm As New ListViewItem(ro.name.ToString, 173)
                itm.SubItems.Add(ro.cummulative)
                itm.SubItems.Add(ro.deductionid.ToString)
                lvResults.Items.Add(itm)
                c += 1
            Next
            If c = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = c & " Records Found"
            End If

            worker.Start()

        Catch ex As Exception
            ' Any failure blanks the count instead of showing an error.
            lblResults.Text = ""
        End Try
    End Sub

    Private Sub updateInfo()
        Try
            Call myerrors()
            If txtDeduction.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            End If
            Dim updateObj As New LansaVex.deduction(0, "", False)
            ' lblId holds the id of the last clicked row; its text is converted to the id type
            ' here.
            updateObj.deductionid = lblId.Text
            updateObj.name = txtDeduction.Text.ToUpper
            If chkboxCummulative.Checked = True Then
                updateObj.cummulative = True
            Else
                updateObj.cummulative = False
            End If
            If updateObj.editdeduction = True Then
                lblSaveResults.Text = "Update Successful"
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            ' Re-enables the list even after a failed update, so another row can be picked.
            lvResults.Enabled = True
            worker.Start()

        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful"
            lvResults.Enabled = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Update")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the record whose id is in lblId and reloads the list before the inputs are cleared.
    ''' </summary>
    Private Sub deleteInfo()
        Try
            Dim delObj As New LansaVex.deduction(0, "", False)
            delObj.deductionid = lblId.Text
            ' deletededuction reports success as the value 1, not as True.
            If delObj.deletededuction = 1 Then
                lblSaveResults.Text = "Delete Successful"
                select_Deduction()
                Call cleaner()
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
            lblSaveResults.Text = "Delete Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Delete")
        End Try

    End Sub

    Private Sub cleaner()
        txtDeduction.Text = ""
        chkboxCummulative.Checked = False

    End Sub

    ''' <summary>
    ''' Add and Edit only open the panel and change the captions to Save or Update. Save and Update
    ''' first reject text that fails IsInvalidCharacter and then write the record.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtDeduction.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtDeduction.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Update"
                If IsInvalidCharacter(txtDeduction.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                    Exit Sub
                End If
                Call updateInfo()

            Case "&Save"
                If IsInvalidCharacter(txtDeduction.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                    Exit Sub
                End If
                Call saveInfo()

        End Select
        ' Runs after every case except a rejected input, so the list is reloaded even when the
        ' panel has only just been opened.
        Call select_Deduction()

    End Sub

    ''' <summary>
    ''' Fires once after a started operation; stopping it here keeps it from clearing later
    ''' messages.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' In Exit mode the form closes; in any other mode this acts as Cancel and restores the Add
    ''' state.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                select_Deduction()
        End Select

    End Sub

    Private Sub tmrSearcher_Tick(sender As Object, e As EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    ''' <summary>
    ''' Selecting a row enters Edit mode. With no selected item, SelectedItems(0) throws, and the
    ''' empty Catch ignores the click.
    ''' </summary>
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Try
            Dim lvRes As ListViewItem
            lvRes = lvResults.SelectedItems(0)
            With lvRes
                txtDeduction.Text = .Text
                ' The sub-item holds "True" or "False", which Visual Basic converts to Boolean for
                ' this comparison.
                If .SubItems(1).Text = True Then
                    chkboxCummulative.Checked = True
                Else
                    chkboxCummulative.Checked = False
                End If
                lblId.Text = .SubItems(2).Text
            End With
            lvRes = Nothing
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        ' The deduction named RECEIVED BY CLIENT can't be deleted; the check ignores case.
        If txtDeduction.Text.ToUpper = "RECEIVED BY CLIENT".ToUpper Then
            MsgBox("Cannot be deleted", MsgBoxStyle.Critical, "Delete")
            Exit Sub
        End If
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation") = vbYes Then
            Call deleteInfo()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a row goes straight to Update mode. The click handler will already have
    ''' loaded the row's values.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtDeduction.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Fills the list when the form first opens.
    ''' </summary>
    Private Sub UIDeduction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Call select_Deduction()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            Call select_Deduction()
        Catch ex As Exception
        End Try
    End Sub
End Class
