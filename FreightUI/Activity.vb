' A Windows form that lists, searches, adds, edits and deletes log activity records through the
' logactivity class. The btnAdd caption works as the form's mode switch: Add becomes Save, and
' Edit becomes Update. The btnExit caption toggles between Exit and Cancel. Picking a list row
' copies its name, type and id into the input panel, and update and delete later read the id back
' from that row's third column. After a save, update or delete, the form returns to Add mode and
' refreshes the list, and the worker timer blanks the status labels on its next tick.
Imports LansaVex
Public Class Activity
    ''' <summary>
    ''' Sets or clears an error icon beside each required control; passing an empty message removes
    ''' the icon, so repeated calls leave no stale warnings.
    ''' </summary>
    Private Sub myerrors()
        If cboActivityType.Text = "" Then
            ErrorProvider1.SetError(cboActivityType, "Please select an activity type")
        Else
            ErrorProvider1.SetError(cboActivityType, "")
        End If
        If txtActivity.Text = "" Then
            ErrorProvider1.SetError(txtActivity, "Please enter activity")
        Else
            ErrorProvider1.SetError(txtActivity, "")
        End If
    End Sub
    Private Sub saveInfo()
        myerrors()
        If cboActivityType.Text = "" Or txtActivity.Text = "" Then
            lblsaveresults.Text = "Select activity type or enter an activity"
        Else
            ' A new record is built with id 0, and only the name and type come from the inputs.
            Dim aty As New logactivity(0, txtActivity.Text, cboActivityType.Text)
            Dim mysuccess As Boolean = aty.addlogactivity()
            If mysuccess = True Then
                lblsaveresults.Text = "Save Successful"
                ' Starting the timer schedules worker_Tick to blank the status labels, so the
                ' success message shows only until the first tick.
                worker.Start()
                cleaner()
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                LoadAll()
            Else
                lblsaveresults.Text = "Save Unsuccessful"
            End If
        End If
    End Sub
    Private Sub cleaner()
        txtActivity.Text = ""
        ldcombo()
    End Sub
    Private Sub updateInfo()
        myerrors()
        If cboActivityType.Text = "" Or txtActivity.Text = "" Then
            lblsaveresults.Text = "Select Activity type and Activity"
        Else
            ' The id comes from the third column of the selected row; Edit mode disables the list,
            ' so the row chosen in lvResults_click stays selected here.
            Dim aty As New logactivity(CInt(lvResults.SelectedItems(0).SubItems(2).Text), txtActivity.Text, cboActivityType.Text.Trim)
            Dim mysuccess As Boolean = aty.editlogactivity()
            If mysuccess = True Then
                lblsaveresults.Text = "Update Successful"
                LoadAll()
            Else
                lblsaveresults.Text = "Update Unsuccessful"
            End If
            ' Unlike saveInfo, these reset steps run whether or not the update succeeded, so a
            ' failed update still returns the form to Add mode and clears the entry.
            txtsearch.Enabled = True
            lvResults.Enabled = True
            worker.Start()
            cleaner()
            pnlmain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        End If
    End Sub
    Private Sub deleteInfo()
        ' Only the id matters for deletion, so the name and type are left empty.
        Dim aty As New logactivity(0, "", "")
        aty.logactivityid = CInt(lvResults.SelectedItems(0).SubItems(2).Text)
        Dim mysuccess As Integer = aty.deletelogactivity()
        ' deletelogactivity returns an Integer, and any nonzero value is reported as success.
        If mysuccess <> 0 Then
            lblsaveresults.Text = "Delete Successful"
        Else
            lblsaveresults.Text = "Delete Unsuccessful"
        End If
        txtsearch.Enabled = True
        lvResults.Enabled = True
        cleaner()
        pnlmain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvResults.Items.Clear()
        LoadAll()
    End Sub
    Private Sub LoadAll()
        ' Clearing first makes each call a full refresh rather than appending duplicate rows.
        lvResults.Items.Clear()
        Dim aty As New logactivity(0, "", "")
        Dim allaty As New ArrayList
        allaty = aty.selectlogactivity()
        For Each activityItem As logactivity In allaty
            Dim lvi As ListViewItem = New ListViewItem(activityItem.logactivityname)
            lvi.SubItems.Add(activityItem.logactivitytype)
            ' The id goes in as text in the last column so update and delete can read it back with
            ' CInt from SubItems(2).
            lvi.SubItems.Add(CStr(activityItem.logactivityid))
            lvResults.Items.Add(lvi)
        Next
    End Sub
    Private Sub fill_Listview(ByVal value As String)
        Dim count As Integer = 0
        Dim allaty As ArrayList
        Dim modelvalue As New logactivity(0, "", "")
        lvResults.Items.Clear()
        ' An empty search term is replaced by a single space before the search call.
        If value = "" Then
            value = " "
        Else
            value = value
        End If
        allaty = modelvalue.searchlogactivity(value)
        For Each activityItem As logactivity In allaty
            Dim lvi As ListViewItem = New ListViewItem(activityItem.logactivityname)
            lvi.SubItems.Add(activityItem.logactivitytype)
            lvi.SubItems.Add(CStr(activityItem.logactivityid))
            lvi.Tag = activityItem
            lvResults.Items.Add(lvi)
            count = count + 1
        Next
        ' Chooses singular wording for exactly one match: 1 gives "1 Record Found", while 0 or 3
        ' give "0 Records Found" or "3 Records Found".
        If count = 1 Then
            lblresults.Text = 1 & " Record Found"
        Else
            lblresults.Text = count & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub btnLoadAll_Click(sender As Object, e As EventArgs)
        fill_Listview(txtsearch.Text)
    End Sub

    ''' <summary>
    ''' Add and Edit only unlock the panel and lock the list and search box, while Update and Save
    ''' perform the database calls.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlmain.Enabled = True
                btnAdd.Text = "&Save"
                txtActivity.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtsearch.Enabled = False
                lblsaveresults.Text = ""
            Case "&Edit"
                pnlmain.Enabled = True
                btnAdd.Text = "&Update"
                txtActivity.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtsearch.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                If txtActivity.Text = " " Or cboActivityType.Text = " " Then
                    MessageBox.Show(" All vehiclemodel Details Must Be Filled")
                End If
                saveInfo()
                ' saveInfo resets the caption to &Add only on a successful save, so this
                ' re-enables search and the list just then; on failure the form stays in Save mode
                ' for correction.
                If btnAdd.Text = "&Add" Then
                    txtsearch.Enabled = True
                    lvResults.Enabled = True
                    btnDelete.Enabled = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Stopping inside the handler makes each Start clear the labels exactly once.
    ''' </summary>
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblsaveresults.Text = ""
        lblresults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' Deletion runs only when the user answers Yes.
        Dim mypress As Microsoft.VisualBasic.MsgBoxResult = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")
        If mypress = MsgBoxResult.Yes Then
            deleteInfo()
            worker.Start()
        End If
    End Sub

    Private Sub lvResults_click(sender As Object, e As EventArgs) Handles lvResults.Click
        ' With no row selected, SelectedItems(0) throws and the empty Catch ignores it, leaving
        ' the form as it was.
        Try
            Dim lv As ListViewItem = lvResults.SelectedItems(0)
            txtActivity.Text = lv.Text
            cboActivityType.Text = lv.SubItems(1).Text
            lblId.Text = lv.SubItems(2).Text
            lv = Nothing
            ' The panel stays disabled until the user presses Edit, which enables it and switches
            ' the caption to Update.
            pnlmain.Enabled = False
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            ' Cancel restores Add mode and unlocks the list and search box without saving
            ' anything.
            Case False
                cleaner()
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                txtsearch.Enabled = True
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' Fills the activity type choices through loadsticombos; cleaner calls this again after each
    ''' save, update, delete or cancel.
    ''' </summary>
    Private Sub ldcombo()
        Dim sti As New loadsticombos
        sti.LoadActivitytype(cboActivityType)
    End Sub
    Private Sub Activity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ldcombo()
        LoadAll()
    End Sub

    ''' <summary>
    ''' A blank search is refused here, so fill_Listview's empty-term branch is not reached from
    ''' this button.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        If txtsearch.Text = "" Then
            MsgBox("Enter model to search", MsgBoxStyle.Information, "")
        Else
            fill_Listview(txtsearch.Text)
        End If
    End Sub

    ''' <summary>
    ''' Shows every record but, unlike a search, leaves lblresults without a count.
    ''' </summary>
    Private Sub lblLoadall_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblLoadall.LinkClicked
        LoadAll()
    End Sub
End Class
