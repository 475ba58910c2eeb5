' A Windows form that lists vehicle makes and lets the user add, edit and delete them. The
' captions of btnAdd and btnExit hold the form's mode, and btnAdd_Click chooses its action from
' that caption. Clicking a list row copies the make and its id into txtvehiclename and lblId, and
' the update and delete paths read them back from there. Saves, updates and list loads start the
' worker timer, whose tick clears the status labels.
Imports LansaVex
Public Class AddVehicleMake

    ''' <summary>
    ''' This only shows or clears the error icon; each caller checks the text again itself to decide
    ''' whether to continue.
    ''' </summary>
    Private Sub myerrors()
        ' Empty text, or text made only of spaces, fails.
        If txtvehiclename.Text.Trim = "" Then
            ErrorProvider1.SetError(txtvehiclename, "Please enter vehicle make")
        Else : ErrorProvider1.SetError(txtvehiclename, "")
        End If
    End Sub

    Private Sub saveInfo()
        Call myerrors()
        If txtvehiclename.Text.Trim = "" Then
            lblSaveResults.Text = "Please enter vehicle make"
        Else
            Dim avehiclename As New vehiclename(0, "")
            ' The check trims, but the raw text is stored, so leading and trailing spaces are
            ' saved with the make.
            avehiclename.vehiclename = txtvehiclename.Text
            If avehiclename.addvehiclename Then
                lblSaveResults.Text = "Save Successful"
                Call cleaner()
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' The timer starts whether or not the save succeeded, so either message is cleared on
            ' the next tick.
            worker.Start()
        End If
    End Sub

    Private Sub select_vehiclename()
        ' Assigning Nothing to an Integer gives 0, so the count starts at zero.
        Dim i As Integer = Nothing
        Dim myobjectList As ArrayList
        Dim svehiclename As New vehiclename(0, "")
        lvResults.Items.Clear()
        myobjectList = svehiclename.selectvehiclename()
        For Each myobject As vehiclename In myobjectList
            ' The id goes in SubItems(1), which lvResults_Click reads back into lblId.
            Dim ItemX As New ListViewItem(myobject.vehiclename.ToString, 173)
            ItemX.SubItems.Add(myobject.vehiclenameid.ToString)
            lvResults.Items.Add(ItemX)
            i += 1
        Next
        ' A count of 1 gives "1 Record Found", while 0 or 2 give "0 Records Found" or "2 Records
        ' Found".
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub

    Private Sub updateInfo()
        Call myerrors()
        If txtvehiclename.Text.Trim = "" Then
            lblSaveResults.Text = "Please enter vehicle make"
        Else
            Dim uvehiclename As New vehiclename(0, "")
            ' lblId holds whatever row lvResults_Click last copied, and the label text is
            ' converted to the id here.
            uvehiclename.vehiclenameid = lblId.Text
            uvehiclename.vehiclename = txtvehiclename.Text
            If uvehiclename.editvehiclename Then
                lblSaveResults.Text = "Update Successful"
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                If UserGroup = "Admin" Then btnDelete.Enabled = False
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            lvResults.Enabled = True
            worker.Start()
        End If
    End Sub

    Private Sub deleteInfo()
        Dim dvehiclename As New vehiclename(0, "")
        dvehiclename.vehiclenameid = lblId.Text
        ' Only a result of 1 shows the success message. The form still resets and reloads for any
        ' other result.
        If dvehiclename.deletevehiclename = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True
        Call cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining makes stay listed.
        Call select_vehiclename()
    End Sub

    Private Sub cleaner()
        txtvehiclename.Text = ""
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The cases match the captions exactly, ampersands included, so renaming a caption
        ' elsewhere means changing it here too.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtvehiclename.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtvehiclename.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                Call updateInfo()
            Case "&Save"
                Call saveInfo()
        End Select
        ' This runs after every case, including the switch into Add or Edit mode, so the list is
        ' reloaded and its status label refreshed on each click.
        Call select_vehiclename()
    End Sub

    Private Sub tmrWk_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        ' Stopping here means each Start clears the labels once rather than repeatedly.
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Every caption other than "E&xit" ("&Cancel" here) backs out of the current mode without
        ' saving.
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
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvResults.Click
        Try
            ' SelectedItems(0) throws when no row is selected, and the empty Catch turns such a
            ' click into no action.
            With Me.lvResults.SelectedItems(0)
                txtvehiclename.Text = .Text
                lblId.Text = .SubItems(1).Text
            End With
            If UserGroup = "Admin" Then btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The delete runs only when the user answers Yes; errors it raises are reported in a
        ' message box.
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            Try
                Call deleteInfo()
            Catch ex As Exception
                MsgBox("Delete Unsuccessful: " & ex.Message, MsgBoxStyle.Critical, "Delete")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The double-click enters update mode directly and relies on the Click handler having already
    ''' filled the text box and lblId.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtvehiclename.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UIvehiclename_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The list is filled when the form opens, and a failure is reported instead of
            ' stopping the form.
            Call select_vehiclename()
        Catch ex As Exception
            MsgBox("Could not load vehicle makes: " & ex.Message, MsgBoxStyle.Critical, "Load")
        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            Call select_vehiclename()
        Catch ex As Exception

        End Try
    End Sub
End Class
