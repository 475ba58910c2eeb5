' Lists BL entries (norrarix objects) and lets the user move the ticked ones to a department and
' staff member, or clear their department. The fields clientID, deptID and EmpID hold the current
' choices. Combo, date-picker and list events update these fields, and the assign and reset
' actions read them. Date presets in cboDate set both pickers and then fire btnRefresh, which
' reloads the list through reportClient. Every handler that uses Try discards its exception, so a
' failed step just leaves the form as it was.
Imports LansaVex

Public Class UIDepartmentBLs

#Region "Initializations"
    Dim datefrom, dateto As Date
    Dim d As New loadsticombos
    ''' <summary>
    ''' A value of 0 is passed straight into New client(0) by reportClient. It is set back to 0 by
    ''' Refresh and by unticking chkbxAll.
    ''' </summary>
    Dim clientID As Integer = 0
    ''' <summary>
    ''' Starts from the user's own department. It changes only on a user pick in cboDept or in
    ''' GetLvSTaffBL. LoadDeptStaff and the assign action read it.
    ''' </summary>
    Dim deptID As Integer = myDeptId
    ''' <summary>
    ''' This employee id is passed to EditBLDepartment on assign. It becomes 0 when the current user
    ''' can't be selected or when the staff list is reset.
    ''' </summary>
    Dim EmpID As Integer = myEmployeeID

#End Region

#Region "WAREHOUSE POSITIONS"
    Private Sub chkbxAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAll.CheckedChanged

        ' Only the filter value is cleared; the list is not reloaded until reportClient runs
        ' again.
        If chkbxAll.Checked = False Then
            clientID = 0
        End If
    End Sub


    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            ' If the selection is not a client, the cast throws. clientID then keeps its old value
            ' and nothing reloads.
            clientID = CType(cboClient.SelectedItem, client).clientid
            reportClient()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub reportClient()
        Dim osList As ArrayList
        Dim oso As New norrarix(0, New client(clientID))
        ' The time of day is stripped from both pickers, so the query gets whole calendar dates.
        osList = oso.selectnorrarixsByEntryDate(dtpfrom.Value.Date, dtpto.Value.Date)
        lvEmployees.SetObjects(osList)
    End Sub
#End Region

    Private Sub btnPendingNewBLs_Click(sender As Object, e As EventArgs) Handles btnPendingNewBLs.Click
        fillDTPending()
    End Sub
    Public Sub fillDTPending()

        Dim oslist As ArrayList
        Dim oso As New norrarix
        ' Pending entries ignore the client and date filters.
        oslist = oso.SelectBLEntriesPending
        lvEmployees.SetObjects(oslist)
    End Sub
    Private Sub UIDepartmentBLs_Load(sender As Object, e As EventArgs) Handles Me.Load

        d.loaddepts(cboDept)

        ' Both combos are filled before cboDept.Text is set, so the text can match a loaded item.
        ' That match changes the index, which fires the SelectedIndexChanged handler that loads
        ' the staff list.
        d.loadAllclients(cboClient)
        cboDept.Text = myDeptName

    End Sub

    ''' <summary>
    ''' This is wired to SelectionChangeCommitted, so only a user's pick updates deptID. Setting
    ''' Text in code, as Load does, leaves it unchanged.
    ''' </summary>
    Private Sub cboDept_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDept.SelectionChangeCommitted
        Try
            deptID = CType(cboDept.SelectedItem, dept).deptid

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvEmployees_ItemChecked(sender As Object, e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvEmployees.ItemChecked
        ' The department combo and the reset link stay usable only while at least one row is
        ' ticked.
        If lvEmployees.CheckedObjects.Count > 0 Then

            cboDept.Enabled = True
            lnkReset.Enabled = True

        Else

            cboDept.Enabled = False
            lnkReset.Enabled = False


        End If
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Refresh always clears the client filter before reloading.
        clientID = 0
        reportClient()
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim StartDate, EndDate As Date
            ' The preset is matched on its display text. Text that matches no branch changes
            ' nothing.
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This month" Then
                Dim intMonth As Integer = 1
                Dim AmountOfDays As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                StartDate = New Date(Now.Year, Now.Month, 1)
                ' DaysInMonth gives the last day of the month. For a 30-day month the range runs
                ' from the 1st to the 30th.
                EndDate = New Date(Now.Year, Now.Month, AmountOfDays)
                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                Dim intMonth As Integer = 1
                Dim AmountOfDays As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                StartDate = New Date(Now.Year, Now.Month, 1)
                EndDate = Date.Today
                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                Dim day As New TimeSpan(1)
                StartDate = (Now.Date).Subtract(day)
                dtpfrom.Value = StartDate
                dtpto.Value = StartDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                Dim intMonth As Integer = 1
                ' January gives m = 0, which wraps to month 12 of the previous year.
                Dim m As Integer = Now.Month - 1
                Dim y As Integer
                If m = 0 Then
                    m = 12
                    y = Now.Year - 1
                Else
                    y = Now.Year
                End If
                StartDate = New Date(y, m, 1)
                Dim AmountOfDays As Integer = DateTime.DaysInMonth(y, m)
                EndDate = New Date(y, m, AmountOfDays)
                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                StartDate = New Date(Now.Year, 1, 1)
                EndDate = New Date(Now.Year, 12, 31)
                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "Last year" Then
                StartDate = New Date(Now.Year - 1, 1, 1)
                EndDate = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This year to date" Then
                StartDate = New Date(Now.Year, 1, 1)
                EndDate = Date.Today
                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "Last year to date" Then
                StartDate = New Date(Now.Year - 1, 1, 1)
                ' The end is today's day and month one year back. AddYears turns 29 February into
                ' 28 February.
                EndDate = Date.Today.AddYears(-1)
                dtpfrom.Value = StartDate
                dtpto.Value = EndDate
                btnRefresh.PerformClick()

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try

            ' End date can not be earlier than start date
            If dtpto.Value < dtpfrom.Value Then

                ' Moving the start past the end pulls the end up to match the start. No reload
                ' happens here.
                dtpto.Value = dtpfrom.Value
                Exit Sub
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            ' End date can not be lower than start date
            If dtpto.Value < dtpfrom.Value Then

                ' Moving the end before the start pulls the start back to match the end.
                dtpfrom.Value = dtpto.Value
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvEmployees_FormatRow(sender As Object, e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvEmployees.FormatRow

        Try
            Dim oso As New norrarix
            ' A row whose model is not an norrarix throws here and keeps its default colour.
            oso = CType(e.Model, norrarix)
            If oso.Critical = True Then
                ' Rows whose Critical flag is set are drawn in red.
                e.Item.ForeColor = Color.Red ' for critical cell shipments
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkReset_LinkClicked(sender As Object, e As EventArgs) Handles lnkReset.LinkClicked
        Try
            ' One OceanMaster instance is reused for every ticked row, and its id and Dept are
            ' overwritten on each pass.
            Dim o As New OceanMaster
            If MsgBox("BLs will be removed from assigned Department", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Reset Confirmation") = MsgBoxResult.Ok Then
                Dim notReset As Integer = 0
                For Each item As norrarix In lvEmployees.CheckedObjects
                    o.oceanmasterid = item.oceanmaster.oceanmasterid
                    ' Department id 0 and employee 0 mark the BL as unassigned.
                    o.Dept = New dept(0, "", Nothing)
                    If Not o.EditBLDepartment(0) Then notReset += 1
                Next
                ' A failed row is counted only when EditBLDepartment returns False. The list is
                ' not refreshed afterwards.
                If notReset > 0 Then MsgBox(notReset & " of the ticked BLs could not be reset.")
            End If


        Catch ex As Exception

        End Try

    End Sub
    Private Sub cboDept_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cboDept.SelectedIndexChanged
        Try
            LoadDeptStaff()
            ' Setting the text to the current user's name selects that user when they are in the
            ' loaded department list.
            cboStaff.Text = myUserCompleteName
            ' If the current user is not in the loaded department list, SelectedItem is Nothing
            ' and this throws. EmpID is then cleared to 0.
            EmpID = CType(cboStaff.SelectedItem, employee).employeeid
        Catch ex As Exception
            EmpID = 0

        End Try
    End Sub

    Private Sub LoadDeptStaff()
        ' The staff list comes from the deptID field, not directly from cboDept's current item.
        d.loademployeesByDeptID(cboStaff, deptID)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim o As New OceanMaster

        ' At least one row must be ticked before the confirmation is shown.
        If lvEmployees.CheckedItems.Count > 0 Then
            If MsgBox("BLs will be applied to " & cboStaff.Text & ", " & cboDept.Text & " Department", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Deletion Confirmation") = MsgBoxResult.Ok Then
                For Each item As norrarix In lvEmployees.CheckedObjects
                    o.oceanmasterid = item.oceanmaster.oceanmasterid
                    ' The BL gets deptID and EmpID as they stand. EmpID may be 0 after a staff
                    ' reset or a failed user match.
                    o.Dept = New dept(deptID, "", Nothing)
                    o.EditBLDepartment(EmpID)
                Next
            End If
            ' The list reloads whether or not the user confirmed, and this also clears the client
            ' filter.
            btnRefresh.PerformClick()
        Else
            MsgBox("Please select a BL")

        End If
    End Sub

    Private Sub lnkResetStaff_LinkClicked(sender As Object, e As EventArgs) Handles lnkResetStaff.LinkClicked
        LoadDeptStaff()
        ' After the staff combo reloads, EmpID is zeroed, so the next assignment passes employee
        ' 0.
        EmpID = 0

    End Sub

    ''' <summary>
    ''' After a 10 ms await, copies the department name, head name and ids of each selected row into
    ''' the combos and fields. With several rows selected, the last one sets the final values. It
    ''' returns "OK" on both the normal path and the exception path.
    ''' </summary>
    Private Async Function GetLvSTaffBL() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        Try
            For Each Item As OceanMaster In lvEmployees.SelectedObjects
                Dim s As OceanMaster
                s = Item
                cboDept.Text = Item.Dept.name
                cboStaff.Text = Item.Dept.DeptHead.CompleteName
                EmpID = Item.Dept.DeptHead.employeeid
                deptID = Item.Dept.deptid

                s = Nothing
            Next
            Return "OK"


        Catch ex As Exception
            Return "OK"
        End Try

    End Function

End Class
