' Runs a Windows form for keeping the list of employee staff types, loading them through
' employeeStaffType and letting the user add, edit and delete them. The caption of btnAdd serves
' as the form's mode: Add and Edit unlock the entry panel, then Save or Update write the record
' through the matching employeeStaffType call. Clicking a list row copies its name and id into the
' text box and lblId, which updateInfo and deleteInfo read back. The worker timer clears the
' result labels one tick after each message.
Imports LansaVex

Public Class UIEmployeeStaffType
    ''' <summary>
    ''' Set only by the Boolean constructor; when True, a successful save closes the form instead of
    ''' returning it to Add mode.
    ''' </summary>
    Dim closeForm As Boolean = False
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Passing True also sets the transType field to "Order"; passing False leaves the form as the
    ''' parameterless constructor does.
    ''' </summary>
    Public Sub New(ByVal pr As Boolean)
        InitializeComponent()
        If pr = True Then
            transType = "Order"
            closeForm = True
        End If
    End Sub

    ''' <summary>
    ''' An empty text box stops the save, flags the box through ErrorProvider1 and starts the timer
    ''' that later clears the message.
    ''' </summary>
    Private Sub saveInfo()
        If Me.txtEmployeeStaffType.Text = "" Then
            Me.lblSaveResults.Text = "Please enter staff type"
            worker.Start()
            ErrorProvider1.SetError(Me.txtEmployeeStaffType, "Please enter staff type")
            Exit Sub
        End If
        ErrorProvider1.SetError(Me.txtEmployeeStaffType, "")

        Dim emp As New employeeStaffType(0, "")

        ' The name is saved in upper case, and nameTrans keeps the same upper-cased value.
        emp.employeeStaffType = txtEmployeeStaffType.Text.ToUpper
        nameTrans = txtEmployeeStaffType.Text.ToUpper
        If emp.addemployeeStaffType() = True Then
            Me.lblSaveResults.Text = "Save Successful"
            ' Closing here skips the cleanup below, since the form is going away.
            If closeForm = True Then
                Me.Close()
                Exit Sub
            End If
        Else
            Me.lblSaveResults.Text = "Save Unsuccessful"
            ' On failure the typed text and the Save mode are kept, so the user can correct and
            ' retry.
            worker.Start()
            Exit Sub
        End If
        worker.Start()
        cleaner()

        Me.pnlMain.Enabled = False
        Me.lvResults.Enabled = True
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"


    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch: each returned record becomes a row with the name as its text
    ''' and the id as its first subitem, which lvResults_Click reads back.
    ''' </summary>
    Private Sub select_employeeStaffType()
        Dim count As Integer = 0
        Dim carr As ArrayList
        Dim emp As New employeeStaffType(0, "")
        Dim lvb As ListViewItem
        lvResults.Items.Clear()
        carr = emp.selectemployeeStaffType()
        For Each emp In carr
            lvb = New ListViewItem(emp.employeeStaffType.ToString, 173)

            lvb.SubItems.Add(emp.employeeStaffTypeid.ToString)

            lvResults.Items.Add(lvb)
            count += 1
        Next
        ' Picks the singular wording only for exactly one row; zero or three rows give "0 Records
        ' Found" or "3 Records Found".
        If count = 1 Then
            Me.lblResults.Text = 1 & " Record Found"

        Else
            Me.lblResults.Text = count & " Records Found"

        End If
        worker.Start()
    End Sub

    Private Sub updateInfo()
        If Me.txtEmployeeStaffType.Text = "" Then
            Me.lblSaveResults.Text = "Please enter staff type"
            worker.Start()
            ErrorProvider1.SetError(Me.txtEmployeeStaffType, "Please enter staff type")
            Exit Sub
        End If
        ErrorProvider1.SetError(Me.txtEmployeeStaffType, "")

        Dim emp As New employeeStaffType(0, "")

        ' lblId holds the id copied from the selected row in lvResults_Click.
        emp.employeeStaffTypeid = CInt(lblId.Text)
        ' Unlike saveInfo, the name is stored as typed, without upper-casing.
        emp.employeeStaffType = txtEmployeeStaffType.Text


        If emp.editemployeeStaffType() = True Then
            Me.lblSaveResults.Text = "Update Successful"

        Else
            Me.lblSaveResults.Text = "Update Unsuccessful"
        End If
        Me.lvResults.Enabled = True
        worker.Start()
        cleaner()

        Me.pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False

    End Sub

    Private Sub deleteInfo()

        Dim emp As New employeeStaffType(0, "")
        emp.employeeStaffTypeid = CInt(lblId.Text)

        Dim del As Integer
        del = emp.deleteemployeeStaffType()


        ' Only a return of 1 reports success; any other value leaves the result label as it was,
        ' and the timer is not started here.
        If del = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        Me.lvResults.Enabled = True
        cleaner()

        Me.pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining staff types stay listed.
        select_employeeStaffType()
    End Sub

    Private Sub cleaner()
        Me.txtEmployeeStaffType.Text = ""
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The caption decides the action; Add and Edit only unlock the panel and lock the list,
        ' while Update and Save write the record.
        Select Case Me.btnAdd.Text
            Case "&Add"

                Me.pnlMain.Enabled = True
                Me.btnAdd.Text = "&Save"
                Me.txtEmployeeStaffType.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.lvResults.Enabled = False

            Case "&Edit"

                Me.pnlMain.Enabled = True
                Me.btnAdd.Text = "&Update"
                Me.txtEmployeeStaffType.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.lvResults.Enabled = False

            Case "&Update"
                updateInfo()

            Case "&Save"
                saveInfo()
        End Select

        ' Runs after every branch, so the list is reloaded even when only switching into Add or
        ' Edit mode.
        select_employeeStaffType()
    End Sub

    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Any caption other than "E&xit" means an entry is in progress, so the button cancels it
        ' and restores Add mode.
        Select Case Me.btnExit.Text = "E&xit"
            Case True

                Me.Close()

            Case False

                cleaner()

                Me.pnlMain.Enabled = False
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
            ' With nothing selected this indexing throws, and the empty Catch leaves the form
            ' unchanged.
            Dim selReps As ListViewItem = Me.lvResults.SelectedItems(0)

            Me.txtEmployeeStaffType.Text = selReps.Text

            Me.lblId.Text = selReps.SubItems(1).Text

            selReps = Nothing

            ' Delete is unlocked only for the "Boss" user group.
            If UserGroup = "Boss" Then
                btnDelete.Enabled = True
            End If

            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub

    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Me.pnlMain.Enabled = True
        Me.btnAdd.Text = "&Update"
        Me.txtEmployeeStaffType.Focus()
        Me.btnExit.Text = "&Cancel"
        Me.lvResults.Enabled = False
    End Sub

    ''' <summary>
    ''' The form opens already in Save mode with the panel enabled, so a new staff type can be typed
    ''' at once.
    ''' </summary>
    Private Sub UIemployeeStaffType_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            btnAdd.Text = "&Save"
            pnlMain.Enabled = True
            txtEmployeeStaffType.Focus()
            select_employeeStaffType()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            btnDelete.PerformClick()
        End If
        ' Arrow keys reuse the click handler, so the text box and lblId follow the selection as it
        ' moves.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub lnkLoadAll_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_employeeStaffType()
        Catch ex As Exception

        End Try
    End Sub
End Class
