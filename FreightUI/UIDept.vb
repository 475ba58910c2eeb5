' A Windows form for listing, adding, editing and deleting department records through
' LansaVex.dept, each with a head employee picked from cboEmployees. btnAdd's caption works as the
' form's mode. "&Add" and "&Edit" unlock the entry panel and switch the caption to "&Save" or
' "&Update", and those captions then send the next click to saveInfo or updateInfo. btnExit's
' caption likewise switches between closing the form and cancelling. After each operation the
' worker timer is started, and its first tick clears the status labels.
Imports System.Data.SqlClient
Public Class UIDept
    ''' <summary>
    ''' Employee id of the head chosen in cboEmployees; it stays 0 until a selection casts
    ''' successfully, and updateInfo will not run while it is 0.
    ''' </summary>
    Private EmployeeID As Integer = 0

    ''' <summary>
    ''' Only shows or clears the ErrorProvider marker beside txtDept; callers still make their own
    ''' empty check before deciding whether to save.
    ''' </summary>
    Private Sub myerrors()
        If txtDept.Text = "" Then
            ErrorProvider1.SetError(txtDept, "Please enter track event")
        Else
            ErrorProvider1.SetError(txtDept, "")
        End If
    End Sub

    Private Sub saveInfo()
        Try
            Call myerrors()
            If txtDept.Text = "" Then
                lblSaveResults.Text = "Please enterAll Values"
            Else

                ' The dept is built with placeholder arguments and then given a name and a head;
                ' the head is an employee carrying only EmployeeID and "ON DUTY", with every other
                ' argument empty, Nothing or False.
                Dim dept As LansaVex.dept = New LansaVex.dept(0, "", Nothing)
                dept.name = txtDept.Text.ToUpper
                dept.DeptHead = New LansaVex.employee(EmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                ' On success the form returns to browse mode: the panel is locked, the list is
                ' re-enabled and the captions are reset, so the next btnAdd click starts a new
                ' entry.
                If dept.adddept Then
                    lblSaveResults.Text = "Save Successful"
                    Call cleaner()
                    pnlMain.Enabled = False
                    lvResults.Enabled = True
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                Else
                    lblSaveResults.Text = "Save Unsuccessful"
                End If
                ' Starts the timer whose tick clears the result labels, so this message shows only
                ' until that first tick.
                worker.Start()

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub select_dept()
        Try
            Dim i As Integer = 0
            Dim dept As LansaVex.dept = New LansaVex.dept(0, "", Nothing)
            Dim itmX As ListViewItem
            lvResults.Items.Clear()
            ' The loop reuses the dept variable as its iterator. Each department becomes a row
            ' with the name first, the head's full name as subitem 1 and the id as subitem 2,
            ' which is the layout lvResults_Click reads back.
            For Each dept In dept.selectdept
                itmX = New ListViewItem(dept.name.ToString, 173)
                itmX.SubItems.Add(dept.DeptHead.CompleteName)
                itmX.SubItems.Add(dept.deptid.ToString)
                lvResults.Items.Add(itmX)
                i += 1
            Next
            ' Singular wording only for exactly one row; for example 3 rows give "3 Records Found"
            ' and none give "0 Records Found".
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
            ' An update also needs a head to have been picked, so a zero EmployeeID blocks it.
            If txtDept.Text = "" Or EmployeeID = 0 Then
                lblSaveResults.Text = "Please enter All Values"
            Else
                Dim dept As LansaVex.dept = New LansaVex.dept(0, "", Nothing)
                ' The department id comes from lblId, the id of the row last clicked in lvResults.
                dept.deptid = lblId.Text
                dept.name = txtDept.Text.ToUpper
                dept.DeptHead = New LansaVex.employee(EmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                If dept.editdept Then
                    lblSaveResults.Text = "Update Successful"
                    Call cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    btnDelete.Enabled = False
                Else
                    lblSaveResults.Text = "Update Unsuccessful"
                End If
                ' The list is re-enabled whether or not the update succeeded, while on failure the
                ' panel stays open with its input.
                lvResults.Enabled = True
                worker.Start()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub deleteInfo()
        Try
            Dim dept As LansaVex.dept = New LansaVex.dept(0, "", Nothing)
            dept.deptid = lblId.Text
            ' Only a return value of exactly 1 counts as success; the list is reloaded before the
            ' text box is cleared.
            If dept.deletedept = 1 Then
                lblSaveResults.Text = "Delete Successful"
                Call select_dept()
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
        txtDept.Text = ""
    End Sub
    ''' <summary>
    ''' The first click in a mode opens the panel and the second one saves or updates; select_dept
    ''' runs after every case, including the click that only opens the panel.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtDept.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtDept.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        Call select_dept()
    End Sub

    ''' <summary>
    ''' Acts as a one-shot timer: it clears both status labels once and then stops itself until the
    ''' next Start.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Selects on a Boolean: the "E&xit" caption closes the form, and any other caption
        ' discards input and returns to browse mode with a fresh list.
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
                Call select_dept()
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' Reads the row in the column order select_dept wrote it; with no selection, Item(0)
            ' throws and the catch leaves the form unchanged.
            With lvResults.SelectedItems.Item(0)
                txtDept.Text = .Text
                cboEmployees.Text = .SubItems(1).Text
                lblId.Text = .SubItems(2).Text
            End With
            btnDelete.Enabled = True
            ' The "&Edit" caption makes the next btnAdd click open the panel for an update of this
            ' row.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Only Yes deletes; No or closing the box does nothing.
        Select Case MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation")
            Case MsgBoxResult.Yes
                Call deleteInfo()
            Case MsgBoxResult.No

        End Select
    End Sub

    ''' <summary>
    ''' A double-click skips the Edit step and goes straight to update mode for the row the
    ''' preceding click selected.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtDept.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadcombos()

        Dim todo As New loadsticombos
        Try
            todo.loademployeesOrderByDept(cboEmployees)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the department list first, then fills the employee combo; a failure in either is
    ''' swallowed, leaving the form open.
    ''' </summary>
    Private Sub UIdept_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            select_dept()
            loadcombos()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub lnkLoadAll_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_dept()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboEmployees_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEmployees.SelectedIndexChanged
        Try
            ' If the selected item is not a LansaVex.employee, the cast throws and EmployeeID
            ' keeps its previous value.
            EmployeeID = DirectCast(cboEmployees.SelectedItem, LansaVex.employee).employeeid
        Catch ex As Exception
        End Try


    End Sub
End Class
