' A Windows form for listing, adding, editing and deleting vehicle types through the vehicletype
' class. The text of btnAdd holds the form's mode ("&Add", "&Edit", "&Save", "&Update"), and
' btnExit reads "E&xit" or "&Cancel". pnlMain is enabled only while a record is being entered, and
' lvResults is disabled during that time. Status messages are cleared by starting the worker
' timer, whose first tick blanks both labels and stops it.
Imports LansaVex

Public Class addVehicleType
    
    'Add the vehicle information
    Private Sub saveInfo()
        ' Only an exactly empty string is rejected; text made only of spaces is passed on to
        ' addvehicletype.
        If txtVehicleType.Text = "" Then
            lblSaveResults.Text = "Please enter vehicle make"
            ' Starting worker makes tmrWk_Tick blank this message after one timer interval.
            worker.Start()
            ErrorProvider1.SetError(txtVehicleType, "Please enter vehicle make")
        Else
            ErrorProvider1.SetError(txtVehicleType, "")
            ' The id stays 0 because only the type text is set for an add.
            Dim vehicleinfo As New vehicletype(0, "")

            vehicleinfo.vehicletype = txtVehicleType.Text


            If vehicleinfo.addvehicletype = True Then
                lblSaveResults.Text = "Save Successful"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                worker.Start()
                ' Leaving here keeps the form in Save/Cancel mode with the typed text, so the user
                ' can try again.
                Exit Sub
            End If

            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            lvResults.Enabled = True
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        End If

    End Sub

    'Display the vehicle information
    Private Sub select_vehicletype()
        Try

            Dim i As Integer = 0

            Dim vehicleinfo As New vehicletype(0, "")

            lvResults.Items.Clear()
            Dim vehicleLists As ArrayList = vehicleinfo.selectvehicletype()
            ' selectvehicletype returns Nothing when it fails (its own Catch shows nothing).
            If vehicleLists Is Nothing Then
                MsgBox("Unable to load vehicle types.", MsgBoxStyle.Exclamation, "Load Error")
                Exit Sub
            End If
            ' With zero rows the labels are not set and worker is not started, so the list is
            ' simply left empty.
            If vehicleLists.Count > 0 Then
                For Each vehicle As vehicletype In vehicleLists
                    Dim lv As New ListViewItem((vehicle.vehicletype).ToString(), 173)
                    lv.SubItems.Add((vehicle.vehicletypeid).ToString())

                    lvResults.Items.Add(lv)
                    i += 1
                Next

                ' For example, three rows give i = 3 and "3 Records Found", while one row gives "1
                ' Record Found".
                If i = 1 Then
                    lblResults.Text = CStr(1) & " Record Found"
                Else
                    lblResults.Text = CStr(i) & " Records Found"
                End If

                ' This tick also clears lblResults, so the record count is shown only briefly.
                worker.Start()
            End If
        Catch ex As Exception
            MsgBox("Unable to load vehicle types: " & ex.Message, MsgBoxStyle.Exclamation, "Load Error")
        End Try
    End Sub

    'Edit the vehicle type information.
    Private Sub updateInfo()
        Dim vehicleinfo As New vehicletype(0, "")

        If txtVehicleType.Text = "" Then
            lblSaveResults.Text = "Please enter vehicle make"
            worker.Start()
            ErrorProvider1.SetError(txtVehicleType, "Please enter vehicle make")
            Exit Sub
        End If
        ErrorProvider1.SetError(txtVehicleType, "")

        ' lblId holds the id copied from the selected row's second column by lvResults_Click.
        vehicleinfo.vehicletypeid = CInt(lblId.Text)
        vehicleinfo.vehicletype = txtVehicleType.Text

        ' Unlike saveInfo, a failed update still returns the form to browse mode and clears the
        ' text.
        If vehicleinfo.editvehicletype = True Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If
        lvResults.Enabled = True
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    'Remove the selected vehicle type.
    Private Sub deleteInfo()
        Dim vehicleinfo As New vehicletype(0, "")

        vehicleinfo.vehicletypeid = CInt(lblId.Text)

        ' deletevehicletype returns a number, and only a result of 1 sets a message. The message
        ' is later cleared by the worker start inside select_vehicletype, which happens when rows
        ' remain.
        If vehicleinfo.deletevehicletype = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If

        lvResults.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining vehicle types stay listed.
        select_vehicletype()

    End Sub

    'Clean all the textboxes.
    Private Sub cleaner()
        txtVehicleType.Text = ""
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The button caption is the mode, and each comparison includes the "&" mnemonic. "&Edit"
        ' is set by lvResults_Click, and "&Update" by lvResults_DoubleClick or by an "&Edit"
        ' click.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtVehicleType.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                Exit Select
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtVehicleType.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                Exit Select
            Case "&Update"
                updateInfo()
                Exit Select
            Case "&Save"
                saveInfo()
                Exit Select
        End Select
        ' This runs after every branch, including the early exit in saveInfo, so the list is
        ' always reloaded.
        select_vehicletype()
    End Sub

    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' When the caption is "E&xit" the form closes. Otherwise the click acts as Cancel and
        ' drops any typed changes.
        Select Case (btnExit.Text = "E&xit")
            Case True
                Me.Close()
            Case False
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                Exit Select
        End Select
    End Sub

    ''' <summary>
    ''' The timer only stops itself on its first tick.
    ''' </summary>
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' With no row selected, SelectedItems.Item(0) throws, and the empty Catch leaves the
            ' form unchanged.
            Dim item As ListViewItem = lvResults.SelectedItems.Item(0)
            txtVehicleType.Text = item.Text
            lblId.Text = item.SubItems.Item(1).Text
            item = Nothing

            'Only the administrator can delete the records.
            If UserGroup = "Admin" Then
                btnDelete.Enabled = True
            End If
            ' The panel stays disabled here, so the next btnAdd click unlocks it for editing.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' deleteInfo runs only when the user answers Yes.
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                  "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub

    ''' <summary>
    ''' A double-click goes straight to Update mode. It relies on the Click before it having filled
    ''' txtVehicleType and lblId.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtVehicleType.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False

    End Sub

    Private Sub UIvehicletype_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' select_vehicletype handles its own errors with a message box, so this Catch is
            ' reached less often.
            select_vehicletype()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            ' PerformClick raises Click only when the button is enabled, so Delete has an effect
            ' only after an admin has selected a row.
            btnDelete.PerformClick()
        End If
        ' At KeyUp the selection has already moved, so the textbox and lblId follow the newly
        ' selected row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try

            ' The full list is reloaded from selectvehicletype.
            Call select_vehicletype()
        Catch ex As Exception

        End Try
    End Sub
End Class
