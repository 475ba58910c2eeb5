' Maintains allowance records on a Windows form: it lists them, adds, edits and deletes them,
' changes the status of one allowance for all staff, and sets a single untaxable amount. The Add
' button's caption acts as the form's mode. "&Add" and "&Edit" unlock the entry panel, while
' "&Save" and "&Update" write through an allowance object, and every click ends by reloading the
' list. Clicking a row copies its columns back into the fields. Each operation starts the worker
' timer, which later clears the status labels.
Imports LansaVex

Public Class AddAllowances

    Private Sub myerrors()
        ' An empty message removes the error icon, so running this on every save attempt also
        ' clears an error left by an earlier attempt.
        If txtAllowance.Text = "" Then ErrorProvider1.SetError(txtAllowance, "Please enter track event") Else ErrorProvider1.SetError(txtAllowance, "")
    End Sub

    Private Sub saveInfo()
        Try
            myerrors()
            If txtAllowance.Text = "" Then lblSaveResults.Text = "Please enter track event" : Exit Sub

            Dim m_allowance As New allowance(0, "", False, 0)

            m_allowance.name = txtAllowance.Text.ToUpper
            ' A blank field counts as zero; any other text goes through CDec, so non-numeric input
            ' throws into the Catch. The user types a whole percentage, so "16" is stored as 0.16.
            m_allowance.TaxPercent = CDec(IIf(txtTaxPercent.Text = "", 0, txtTaxPercent.Text)) / 100
            If chkbxTaxable.Checked Then m_allowance.Taxable = True Else m_allowance.Taxable = False

            ' Only on success does the form return to browse mode; on failure the entered values
            ' stay so the user can retry.
            If m_allowance.addallowance Then
                lblSaveResults.Text = "Save Successful"
                Call cleaner()
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' Starts the one-shot timer whose tick clears both status labels.
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessful: " & ex.Message

        End Try
    End Sub

    Private Sub select_allowance()
        Try
            Dim i As Integer = 0

            Dim m_allowance As New allowance(0, "", False, 0)

            ' The list is cleared first so repeated reloads do not duplicate rows.
            lvResults.Items.Clear()

            For Each m_allowance In m_allowance.selectallowance
                ' Columns are name, taxable, id, percent; lvResults_Click reads subitems 1 to 3 by
                ' position, so both places must change together. 173 is an image index.
                Dim li As New ListViewItem(m_allowance.name.ToString, 173)
                li.SubItems.Add(m_allowance.Taxable)
                li.SubItems.Add(m_allowance.allowanceid.ToString)
                ' Converts back to a whole percentage, so 0.16 shows as "16" and comes back as
                ' 0.16 through the division in updateInfo.
                li.SubItems.Add(CStr(m_allowance.TaxPercent * 100))
                lvResults.Items.Add(li)
                i = i + 1
            Next

            ' Picks the singular wording only for exactly one row.
            If i = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = i & " Records Found"
            End If
            worker.Start()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub updateInfo()
        Try

            myerrors()
            If txtAllowance.Text = "" Then lblSaveResults.Text = "Please enter track event" : Exit Sub

            Dim m_allowance As New allowance(0, "", False, 0)

            ' The id comes from lblId, which lvResults_Click fills; a blank or non-numeric label
            ' makes CInt throw, and the Catch reports the failure.
            m_allowance.allowanceid = CInt(lblId.Text)
            m_allowance.name = txtAllowance.Text.ToUpper
            m_allowance.TaxPercent = CDec(IIf(txtTaxPercent.Text = "", 0, txtTaxPercent.Text)) / 100

            If chkbxTaxable.Checked Then m_allowance.Taxable = True Else m_allowance.Taxable = False

            If m_allowance.editallowance Then
                lblSaveResults.Text = "Update Successful"
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            ' The list is re-enabled whether or not the update succeeded.
            lvResults.Enabled = True
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful: " & ex.Message

        End Try
    End Sub

    Private Sub deleteInfo()
        Try
            Dim m_allowance As New allowance(0, "", False, 0)

            m_allowance.allowanceid = CInt(lblId.Text)
            ' Counts as success only when the call returns exactly 1.
            If m_allowance.deleteallowance = 1 Then
                lblSaveResults.Text = "Delete Successful"
                ' Reloads here because deleteInfo is reached from btnDelete, not through
                ' btnAdd_Click's closing reload.
                Call select_allowance()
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

        End Try
    End Sub

    Private Sub cleaner()
        txtAllowance.Text = ""
        txtTaxPercent.Text = ""
        chkbxTaxable.Checked = False
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The caption is the state, and the cases include the "&" accelerator marker, so any
        ' caption text set elsewhere must match these strings exactly.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtAllowance.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                ' Hidden while adding, because this checkbox acts on the id of the selected row.
                KryptonCheckBox1.Visible = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtAllowance.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                Call updateInfo()
            Case "&Save"
                Call saveInfo()
        End Select
        ' Runs after every case, including entering Add or Edit mode, so the list is refreshed on
        ' each click.
        Call select_allowance()
    End Sub

    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub


    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Any caption other than "E&xit" (that is, "&Cancel") discards the entered values and
        ' returns to browse mode.
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                Call select_allowance()
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        ' Set before the Try. With no selection, SelectedItems(0) throws, and the Catch leaves the
        ' fields and buttons as they were.
        KryptonCheckBox1.Visible = lvResults.SelectedItems.Count > 0
        Try
            With lvResults.SelectedItems(0)
                txtAllowance.Text = .Text
                ' CBool parses the "True"/"False" text that select_allowance put in this column.
                If Not CBool(.SubItems(1).Text) Then chkbxTaxable.Checked = False Else chkbxTaxable.Checked = True
                lblId.Text = .SubItems(2).Text
                txtTaxPercent.Text = .SubItems(3).Text
            End With
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' One allowance is protected by its name, compared without regard to case.
        If txtAllowance.Text.ToUpper = "RECEIVED BY CLIENT".ToUpper Then MsgBox("Cannot be deleted", MsgBoxStyle.Critical, "Delete") : Exit Sub
        ' A Yes/No box never returns Cancel, so only Yes leads to a deletion.
        Select Case MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")
            Case MsgBoxResult.Yes
                Call deleteInfo()
            Case MsgBoxResult.No
            Case MsgBoxResult.Cancel
        End Select
    End Sub

    Private Sub UntaxAllowance()
        Dim m_allowance As New allowance(0, "", False, 0)

        ' "N" formats the amount as a number with group separators and, under the default culture,
        ' two decimals.
        lblCurrent.Text = m_allowance.selectUnTAxableallowance.ToString("N")
    End Sub

    ''' <summary>
    ''' Goes straight to update mode and relies on the preceding click having filled the fields from
    ''' the row.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtAllowance.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub


    Private Sub UIallowance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Shows the untaxable amount before loading the list.
            Call UntaxAllowance()
            Call select_allowance()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            Call select_allowance()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonCheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonCheckBox1.CheckedChanged
        Dim m_allemployeeallowance As New employeeallowance(Nothing, Nothing, 0, "", False)
        ' Only the id is needed. The chosen status is applied to every employee's entry for this
        ' allowance. CInt needs lblId to hold the number set by lvResults_Click.
        Dim m_allowance As New allowance(CInt(lblId.Text), "", False, 0)

        If KryptonCheckBox1.Checked Then m_allemployeeallowance.allowanceStatus = "ACTIVE" Else m_allemployeeallowance.allowanceStatus = "INACTIVE"

        m_allemployeeallowance.allowance = m_allowance

        If m_allemployeeallowance.editAllemployeeallowanceStatus Then
            lblSaveResults.Text = "Staus changed for all staff"
            worker.Start()
        End If
    End Sub

    Private Sub btnSet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSet.Click
        Try
            If txtUnTaxable.Text = "" Then Exit Sub
            Dim m_allowance As New allowance(0, "", False, 0)

            ' CDec or save errors are shown in the Catch's message box. After a successful save
            ' the button stays disabled until the text changes again.
            If m_allowance.addUnTaxableAllowance(CDec(txtUnTaxable.Text)) Then
                Call UntaxAllowance()
                btnSet.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Set")

        End Try
    End Sub

    Private Sub txtUnTaxable_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUnTaxable.TextChanged
        Try
            ' Enabled only for two or more characters, so "5" keeps it disabled while "50" enables
            ' it.
            If txtUnTaxable.Text.Length > 1 Then btnSet.Enabled = True Else btnSet.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
End Class
