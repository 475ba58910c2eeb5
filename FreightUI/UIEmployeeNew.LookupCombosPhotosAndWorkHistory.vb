' Event handlers for one part of the employee form: refreshing lookup combo boxes after their edit
' dialogs close, loading or capturing the employee photo and the signature, deleting professional
' and academic qualification rows, and keeping a work-history list. Combo handlers copy the
' selected item's id into form fields such as paygradeID, trackClassId and trackEmployTypeId. The
' save, delete and reset steps for work history read those fields later. WorkHistoryId and empID
' are shared state: empID names the loaded employee, and a WorkHistoryId of 0 means the next save
' adds a record rather than updating one. The camera runs on its own thread and hands frames back
' through an event that is moved onto the UI thread.
Imports System.IO
Imports MaskedTextBox
Imports LansaVex
Imports System.Windows.Forms
Imports System.Collections.Generic
Imports System.Data.OleDb
Imports Stimulsoft.Base
Imports System.Threading
Partial Public Class UIEmployeeNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ShowDialog blocks until the department dialog closes, so reloading the combo afterwards
    ''' picks up anything added or changed there. The other Add/Staff-type/Position buttons below
    ''' follow the same show-then-reload order.
    ''' </summary>
    Private Sub btnDepartment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDepartment.Click
        UIDept.ShowDialog()
        cb.loaddepts(cboDepartment)
    End Sub

    Private Sub btnLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocation.Click
        UILocation.ShowDialog()
        cb.loadlocations(cboLocation)
    End Sub

    Private Sub lvResults_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblloadimg_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblloadimg.LinkClicked
        Try
            ' FilterIndex is 1-based, so 2 preselects the JPEGs filter rather than All Files.
            Dim fdlg As New OpenFileDialog
            fdlg.Title = "Open Employee Picture File"
            fdlg.FileName = ""
            fdlg.InitialDirectory = "C:\"
            fdlg.Filter = "All Files|*.*|JPEGs|*.jpg"
            fdlg.FilterIndex = 2
            If fdlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                With PicEmployee
                    ' The old image is kept so it can be disposed after the swap. Bitmap.FromFile
                    ' keeps its source file locked until the image is disposed, so leaving it
                    ' would hold the previous file open.
                    Dim oldImage As System.Drawing.Image = .Image
                    .Image = _
                        System.Drawing.Bitmap.FromFile(fdlg.FileName)
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                    .SizeMode = PictureBoxSizeMode.StretchImage
                End With
                lblfileName.Text = Path.GetFileName(fdlg.FileName)
                ' The limit is checked on the file's size on disk, after the picture is already
                ' shown. For example, a 50,000-byte file exceeds 43,600, so the message appears
                ' and both the picture and arrImage are cleared.
                FileSize = New FileInfo(fdlg.FileName).Length
                If FileSize > 43600 Then
                    MsgBox("File too big, should be below 40Kb", MsgBoxStyle.Information, "Image Size")
                    Me.PicEmployee.Image = Nothing
                    Me.arrImage = Nothing
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Image")
        End Try
    End Sub

    Private Sub lnkRefresh_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefresh.LinkClicked
        Try
            ' Any error from reloading the list is swallowed, leaving the list as it was.
            fillEmployees()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtSearcher_TextChanged(sender As Object, e As EventArgs) Handles txtSearcher.TextChanged
        Try
            ' Refilters the list on every keystroke, using the full search text each time.
            Me.fill_Listview(txtSearcher.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDepartment_Click(sender As Object, e As EventArgs) Handles cboDepartment.Click
        cb.loaddepts(cboDepartment)
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboLocation.SelectedIndexChanged
    End Sub

    Private Sub lnkActiveEmployees_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkActiveEmployees.LinkClicked
        ' Shows the inactive list and labels it so, whatever the link's name suggests;
        ' lnkLoadActive below does the reverse.
        fillEmployeesInActive()
        lblListNumber.Text = "INACTIVE LIST"
    End Sub

    Private Sub lnkLoadActive_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadActive.LinkClicked
        fillEmployees()
        lblListNumber.Text = "ACTIVE LIST"
    End Sub

    Private Sub btnStaffType_Click(sender As Object, e As EventArgs) Handles btnStaffType.Click
        UIEmployeeStaffType.ShowDialog()
        cb.loadEmployeeStaffType(cboStaffType)
    End Sub

    Private Sub lnkLoadExcel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadExcel.LinkClicked
        ' A new non-modal import form is opened on each click, so several can be open at once.
        Dim UIAddMultiEmployees As New UIAddMultiEmployees
        UIAddMultiEmployees.Show()
    End Sub

    ''' <summary>
    ''' Last status text accepted by the handler below; used to put the combo back when a disallowed
    ''' status is chosen.
    ''' </summary>
    Private _committedStaffStatus As String = ""

    ''' <summary>
    ''' Handles both SelectionChangeCommitted and SelectedIndexChanged, so it can run twice for one
    ''' user pick and also when code changes the selection.
    ''' </summary>
    Private Sub cboStaffStatus_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboStaffStatus.SelectionChangeCommitted, cboStaffStatus.SelectedIndexChanged
        Dim d As String = ""
        d = CType(cboStaffStatus, ComboBox).Text
        ' Only ACTIVE and INACTIVE may be set here. Any other text shows the message and restores
        ' the last accepted value, which is then stored again at the end.
        If CType(cboStaffStatus, ComboBox).Text <> "INACTIVE" And CType(cboStaffStatus, ComboBox).Text <> "ACTIVE" Then
            MsgBox("Please change status on Leave form")
            CType(cboStaffStatus, ComboBox).Text = _committedStaffStatus
        ElseIf CType(cboStaffStatus, ComboBox).Text = "INACTIVE" Or CType(cboStaffStatus, ComboBox).Text = "RESIGNED" Then
            pnlTermination.Visible = True
        End If
        _committedStaffStatus = CType(cboStaffStatus, ComboBox).Text
    End Sub

    Private Sub lvAllEmployees_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvAllEmployees.KeyUp
        ' Arrow-key moves reuse the click handler, so keyboard navigation loads the selected
        ' employee the same way a click does.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvAllEmployees_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Switches the form into edit mode for the selected employee. List reload and search are
    ''' disabled so the list cannot change under the record being edited.
    ''' </summary>
    Private Sub lvAllEmployees_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvAllEmployees.DoubleClick
        Me.pnlMain.Enabled = True
        Me.btnAdd.Text = "&Update Employee Details"
        Me.txtname.Focus()
        Me.btnExit.Text = "&Cancel"
        Me.btnLoadAll.Enabled = False
        Me.txtSearcher.Enabled = False
    End Sub

    Private Sub btnAddPAyGrade_Click(sender As Object, e As EventArgs) Handles btnAddPAyGrade.Click
        Dim add As New AddPayGrade
        add.ShowDialog()
        cb.loadPayGrade(cboPayGrade)
    End Sub

    Private Sub cboPayGrade_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayGrade.SelectedIndexChanged
        Try
            ' With no selected item the cast gives Nothing and reading its id throws; the empty
            ' Catch then leaves paygradeID at its previous value.
            Me.paygradeID = CType(cboPayGrade.SelectedItem, paygrade).paygradeid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboClassification_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClassification.SelectionChangeCommitted
        Try
            ' Same id capture as the SelectedIndexChanged handler below, so
            ' PositionClassificationID follows the combo from either event.
            PositionClassificationID = CType(cboClassification.SelectedItem, positionclassification).positionclassificationid
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnPostionClassification_Click(sender As Object, e As EventArgs) Handles btnPostionClassification.Click
        AddPositionClassification.ShowDialog()
        cb.loadPositionClassification(cboClassification)

    End Sub

    Private Sub btnTerminationReason_Click(sender As Object, e As EventArgs) Handles btnTerminationReason.Click
        AddTerminationReason.ShowDialog()
        cb.loadTerminationReason(cboTerminationReason)

    End Sub

    Private Sub cboTerminationReason_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboTerminationReason.SelectionChangeCommitted
    End Sub

    Private Sub cboClassification_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClassification.SelectedIndexChanged
        Try
            PositionClassificationID = CType(cboClassification.SelectedItem, positionclassification).positionclassificationid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTerminationReason_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTerminationReason.SelectedIndexChanged
        Try
            TerminationreasonID = CType(cboTerminationReason.SelectedItem, terminationreason).terminationreasonid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkOpenCam_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkOpenCam.LinkClicked
        Try
            ' The camera form gets its own thread with its own message loop through
            ' Application.Run. The Using block disposes the form when that loop ends. The second
            ' argument 0 asks for the default stack size.
            Dim newThread = New Thread(Sub()
                                           Using frmCam As UICam = New UICam()
                                               frmCam.TopMost = True
                                               AddHandler frmCam.ImageUpdated, New ValueUpdatedEventHandler(AddressOf UICam_ImageUpdated)
                                               Application.Run(frmCam)
                                           End Using
                                       End Sub, 0)
            ' Windows Forms needs a single-threaded apartment, so this must be set before Start.
            newThread.SetApartmentState(ApartmentState.STA)
            newThread.Start()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UICam_ImageUpdated(sender As Object, e As LansaVex.ValueUpdatedEventArgs)
        Try
            ' ImageUpdated is raised on the camera thread. Invoke reruns this handler on the UI
            ' thread, and the Return stops the original call from also touching the PictureBox.
            If Me.InvokeRequired Then
                Me.Invoke(New Action(Sub() UICam_ImageUpdated(sender, e)))
                Return
            End If
            ' A copy: the camera form keeps and later disposes its own frame, and a file load here
            ' disposes the image it replaces.
            PicEmployee.Image = New Bitmap(e.Img)
            ' Clears arrImage, as the file-load path does when it rejects an oversized picture.
            Me.arrImage = Nothing
        Catch ex As Exception

        End Try


    End Sub

    Private Sub lnkLoadSignature_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadSignature.LinkClicked
        Try
            Dim fdlg As New OpenFileDialog
            fdlg.Title = "Open Signature File"
            fdlg.FileName = ""
            fdlg.InitialDirectory = "C:\"
            fdlg.Filter = "All Files|*.*|JPEGs|*.jpg"
            fdlg.FilterIndex = 2
            If fdlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                With Me.picSignature
                    .Image = _
                        System.Drawing.Bitmap.FromFile(fdlg.FileName)
                    .SizeMode = PictureBoxSizeMode.StretchImage
                End With
            End If
            ' This part runs whether or not a file was picked, so a cancelled dialog re-measures
            ' the signature already shown. If there is no signature image, Save throws and the
            ' empty Catch ends the handler with SigPic unchanged.
            Dim ms As New MemoryStream()
            ' The size is measured on the JPEG re-encoding in memory, not on the file. For
            ' example, a source that encodes to 25,000 bytes is over 20,600 and is rejected.
            picSignature.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
            FileSize = ms.Length
            If FileSize > 20600 Then
                MsgBox("File too big, should be below 20Kb", MsgBoxStyle.Information, "Image Size")
                picSignature.Image = Nothing
                SigPic = Nothing
            Else
                ' ToArray copies only the bytes written, FileSize in all.
                SigPic = ms.ToArray()
            End If
            ms.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkPositions_LinkClicked(sender As Object, e As EventArgs) Handles lnkPositions.LinkClicked
        UIEmployeePosition.ShowDialog()
        ' Both position combos read from the same list, so both are reloaded after the dialog.
        cb.loadPositions(cboTitle)
        cb.loadPositions(cboPositionOn1stAppoint)
    End Sub

    Private Sub dgvProffesion_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProffesion.RowEnter
        Try
            With Me.dgvProffesion
                If e.RowIndex > 0 Then
                    Dim selRowIndx As Integer = .CurrentRow.Index
                    Dim highEduId As Integer = dgvProffesion.Rows(e.RowIndex).Cells("txtProffesionalID").Value
                End If
            End With

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvAcademic_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvAcademic.RowEnter
        Try
            With Me.dgvAcademic
                If e.RowIndex >= 0 Then
                    Dim selRowIndx As Integer = .CurrentRow.Index
                    Dim highEduId As Integer = dgvAcademic.Rows(e.RowIndex).Cells("txtExamID").Value
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsProffesion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsProffesion.Click
        Try
            Dim row As DataGridViewRow
            Dim D As Object
            Dim highEduEvent As HigherEducationValueUpdatedEventArgs
            ' Column index 4 holds the stored record id, so moving that column changes what is
            ' read. The id is read again for each selected row.
            D = Me.dgvProffesion.Item(4, dgvProffesion.CurrentRow.Index).Value
            ' This first event object is replaced on each pass of the loop below before it is
            ' used.
            highEduEvent = New HigherEducationValueUpdatedEventArgs("", Date.MinValue, Date.MinValue, "", "", "", empID, D, "")
            For Each row In Me.dgvProffesion.SelectedRows
                D = row.Cells(4).Value
                highEduEvent = New HigherEducationValueUpdatedEventArgs("", Date.MinValue, Date.MinValue, "", "", "", empID, D, "")
                ' A zero id marks a row never saved, so it is only removed from the grid.
                ' Otherwise the stored record is deleted first and then the row is removed.
                If D = 0 Then
                    Me.dgvProffesion.Rows.Remove(row)
                Else
                    highEduEvent.Deletehighereducation()
                    Me.dgvProffesion.Rows.Remove(row)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsDeleteExams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDeleteExams.Click
        Try
            Dim row As DataGridViewRow
            Dim examID As Object
            ' Column txtExamID holds the stored exam id, read again for each selected row; zero marks a row
            ' not yet saved.
            examID = Me.dgvAcademic.Item("txtExamID", dgvAcademic.CurrentRow.Index).Value
            Dim academicQualEvent As New ExamsEducationValueUpdatedEventArgs("", Date.MinValue, "", "", "", "", empID, examID, Date.MinValue)
            For Each row In Me.dgvAcademic.SelectedRows
                examID = row.Cells("txtExamID").Value
                academicQualEvent = New ExamsEducationValueUpdatedEventArgs("", Date.MinValue, "", "", "", "", empID, examID, Date.MinValue)
                ' Same rule as the professional grid: an unsaved row is only removed, while a
                ' saved one is deleted through DeleteAcademicQualification before its row is
                ' removed.
                If examID = 0 Then
                    Me.dgvAcademic.Rows.Remove(row)
                Else
                    academicQualEvent.DeleteAcademicQualification()
                    Me.dgvAcademic.Rows.Remove(row)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkbxSystemEmployee_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxSystemEmployee.CheckedChanged
        ' The object carries only empID; every other argument is a placeholder. It exists to call
        ' SystemEmployee for the current employee.
        Dim employee As New employee(empID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
        ' CheckedChanged also fires when code sets the box, so loading an employee that changes it
        ' writes the flag too.
        If chkbxSystemEmployee.Checked Then
            employee.SystemEmployee(True)
        Else
            employee.SystemEmployee(False)
        End If
    End Sub

    Private Sub dtpDate1stAppoint_ValueChanged(sender As Object, e As EventArgs) Handles dtpDate1stAppoint.ValueChanged
        Try
            ' Every change to the first-appointment date overwrites dtpDOE, including a date
            ' entered there by hand.
            dtpDOE.Value = dtpDate1stAppoint.Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboPositionOn1stAppoint_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPositionOn1stAppoint.SelectedIndexChanged
        ' The title is filled from the first-appointment position only while it is empty, so an
        ' existing title is kept.
        If CType(cboTitle, ComboBox).Text = "" Then
            CType(cboTitle, ComboBox).Text = CType(cboPositionOn1stAppoint, ComboBox).Text
        End If
    End Sub

    Private Sub LoadPositions(employeeId As Integer)
        ' The instance's field values are placeholders; it is used only to call
        ' LoadPositionTracking for the given employee.
        Dim empPositionTracking As New EmployeePositionTracking(0, 0, Nothing, "", Date.MinValue, Date.MinValue, Nothing, "")
        Dim positions As List(Of EmployeePositionTracking) = empPositionTracking.LoadPositionTracking(employeeId)

        ' The fetched list becomes the contents of olvPositions.
        olvPositions.SetObjects(positions)
    End Sub

    Private Sub btnSaveHistory_Click(sender As Object, e As EventArgs) Handles btnSaveHistory.Click
        ' With no employee loaded there is nothing to attach history to, so the click does
        ' nothing.
        If empID = 0 Then
            Return
        End If
        ' The string is converted to a Date for the comparison, and a start date of 1 January 2001
        ' is treated as not chosen.
        If dtpTrackPositionStartDate.Value.Date = "01/01/2001" Then
            MsgBox("Please select Start Date", , "Start Date")
            Exit Sub
        ElseIf CType(cboTrackClassification, ComboBox).Text = "" Or CType(cboTrackEmploymentType, ComboBox).Text = "" Or CType(cboTrackPosition, ComboBox).Text = "" Or Me.trackEmployTypeId = 0 Or Me.trackClassId = 0 Then
            MsgBox("Values Required")
            Exit Sub
        Else
            ' Check if WorkHistoryId is 0 to save a new history
            If WorkHistoryId = 0 Then
                ' Prompt confirmation before saving a new record
                Dim confirmSaveDialog As DialogResult = MessageBox.Show("This will save a new job history. Do you want to proceed?", "Confirm Save", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If confirmSaveDialog = DialogResult.Yes Then
                    ' Call the method to save
                    If SaveUpdateJobHistory() Then MsgBox("New job history saved successfully.")
                Else
                    MsgBox("Operation canceled.")
                End If
            Else
                ' Prompt confirmation before updating the record
                Dim confirmUpdateDialog As DialogResult = MessageBox.Show("This will update the selected job history. Do you want to proceed?", "Confirm Update", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If confirmUpdateDialog = DialogResult.Yes Then
                    ' Call the method to update
                    If SaveUpdateJobHistory() Then MsgBox("Job history updated successfully.")
                Else
                    MsgBox("Operation canceled.")
                End If
            End If

        End If
    End Sub


    Private Function SaveUpdateJobHistory() As Boolean
        ' Constructor values are placeholders; every field that matters is set from the form just
        ' below.
        Dim empPostionTrack As New EmployeePositionTracking(0, 0, Nothing, "", Date.MinValue, Date.MinValue, Nothing, "")
        ' WorkHistoryId of 0 is what btnSaveHistory treats as a new record; a nonzero id is passed
        ' on for an update.
        empPostionTrack.PositionTrackId = WorkHistoryId
        empPostionTrack.Classification = New positionclassification(trackClassId, "")
        empPostionTrack.StaffType = New employeeStaffType(trackEmployTypeId, "")
        empPostionTrack.EmployeeId = empID
        empPostionTrack.Position = CType(cboTrackPosition, ComboBox).Text
        empPostionTrack.PositionStartDate = dtpTrackPositionStartDate.Value.Date
        empPostionTrack.PositionEndDate = dtpTrackPositionEndDate.Value.Date
        empPostionTrack.StaffId = txtHistoryStaffNo.Text

        If empPostionTrack.AddOrUpdatePositionTracking() Then
            MsgBox("Saved")
            loadhistorycombos()
            ' Nothing gives each field its type's default. For numeric ids that is 0, so the next
            ' save counts as new and the track ids must be picked again.
            WorkHistoryId = Nothing
            trackEmployTypeId = Nothing
            trackClassId = Nothing
            ' Reloading the list shows the saved row; on failure nothing is reset and the form
            ' keeps its values.
            LoadPositions(empID)
            Return True
        End If
        Return False
    End Function

    Private Sub cboTrackEmploymentType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTrackEmploymentType.SelectedIndexChanged
        ' There is no Try here, so an empty selection makes the cast's result Nothing and the id
        ' read throws out of the handler.
        trackEmployTypeId = CType(cboTrackEmploymentType.SelectedItem, employeeStaffType).employeeStaffTypeid
    End Sub

    Private Sub cboTrackClassification_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTrackClassification.SelectedIndexChanged
        trackClassId = CType(cboTrackClassification.SelectedItem, positionclassification).positionclassificationid
    End Sub

    Private Sub btnTrackEmploymentType_Click(sender As Object, e As EventArgs) Handles btnTrackEmploymentType.Click
        UIEmployeeStaffType.ShowDialog()
        cb.loadEmployeeStaffType(cboTrackEmploymentType)
    End Sub

    Private Sub btnTrackClassification_Click(sender As Object, e As EventArgs) Handles btnTrackClassification.Click
        AddPositionClassification.ShowDialog()
        cb.loadPositionClassification(cboTrackClassification)
    End Sub

    Private Sub navEmployeeDetails_SelectedPageChanged(sender As Object, e As EventArgs) Handles navEmployeeDetails.SelectedPageChanged
        ' The history combos are reloaded each time the work-history page is selected, so
        ' additions made elsewhere appear there.
        If CType(navEmployeeDetails.SelectedPage, Control).Name = "krPageWorkHistory" Then
            loadhistorycombos()
        End If
    End Sub

    Private Sub DeleteWorkHistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteWorkHistoryToolStripMenuItem.Click
        Dim response As DialogResult = MessageBox.Show("Are you sure you want to delete this work history record?", "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If response = DialogResult.Yes Then
            Dim empPositionTracking As New EmployeePositionTracking(0, 0, Nothing, "", Nothing, Nothing, Nothing, "")
            ' Deletes whatever WorkHistoryId currently holds. It is not reset afterwards, so a
            ' later save still targets that id until a new record is started.
            If empPositionTracking.DeleteEmployeePositionTracking(WorkHistoryId) Then
                MsgBox("Record deleted successfully.")
                LoadPositions(empID)
            Else
                MsgBox("Failed to delete the record.")
            End If
        Else
            MsgBox("Deletion canceled.")
        End If
    End Sub

    Private Sub lnkNewWorkHistory_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkNewWorkHistory.LinkClicked
        ' Resets the edit state so the next save adds a new history record. The combos are
        ' reloaded and both track ids must be chosen again before btnSaveHistory accepts the
        ' entry.
        WorkHistoryId = Nothing
        loadhistorycombos()
        trackEmployTypeId = Nothing
        trackClassId = Nothing
    End Sub

    Private Sub lnkRefreshWorkHistory_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRefreshWorkHistory.LinkClicked
        ' Rereads the history for the current empID.
        LoadPositions(empID)
    End Sub
End Class
