' A Windows form for adding, editing, deleting and searching vehicle models, each tied to a make
' chosen from a combo box. The caption on btnAdd holds the form's mode: "&Add" turns into "&Save",
' and "&Edit" turns into "&Update". btnExit switches between "E&xit" and "&Cancel". The click
' handlers branch on these exact strings. Clicking a list row copies its model, make and id into
' the fields and lblId, which updateInfo and deleteInfo then read. After a save, update, delete or
' search, worker is started, and its tick clears the status labels.
Imports LansaVex
Public Class AddVehicleModel
    ''' <summary>
    ''' Sets an error icon beside each empty field, and passes "" to clear an icon left by an
    ''' earlier check.
    ''' </summary>
    Private Sub myerrors()
        If cboVehicleMake.Text = "" Then
            Me.ErrorProvider1.SetError(Me.cboVehicleMake, "Please select a make")
        Else
            Me.ErrorProvider1.SetError(Me.cboVehicleMake, "")
        End If

        If txtVehiclemodel.Text = "" Then
            Me.ErrorProvider1.SetError(Me.txtVehiclemodel, "Please enter model name")
        Else
            Me.ErrorProvider1.SetError(Me.txtVehiclemodel, "")
        End If
    End Sub
    Private Sub saveInfo()
        myerrors()
        If cboVehicleMake.Text = "" Or txtVehiclemodel.Text = "" Then
            lblsaveresults.Text = "Select make and model"
            Exit Sub
        End If
        ' The new model gets a fresh vehiclename carrying only the id of the selected make.
        Dim vehiclemodels As New vehiclemodel(0, "", Nothing)
        Dim vehiclenames As New vehiclename(CType(Me.cboVehicleMake.SelectedItem, vehiclename).vehiclenameid, "")
        vehiclemodels.vehiclemodel = txtVehiclemodel.Text
        vehiclemodels.myvehiclename = vehiclenames
        vehiclemodels.addvehiclemodel()
        lblsaveresults.Text = "Save Successful"
        ' Starting worker makes its tick clear the "Save Successful" message shortly afterwards.
        worker.Start()
        Call cleaner()
        ' Disabling the panel and restoring the captions puts the form back in Add mode.
        pnlmain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"

    End Sub
    Private Sub cleaner()
        txtVehiclemodel.Text = ""
        cboVehicleMake.Text = ""
        cboVehicleMake.Text = ""
    End Sub
    Private Sub updateInfo()
        myerrors()
        If cboVehicleMake.Text.Trim = "" Or txtVehiclemodel.Text.Trim = "" Then
            lblsaveresults.Text = "Select make and model"
            Exit Sub
        End If
        Dim vehiclemodels As New vehiclemodel(0, "", Nothing)
        Dim vehiclenames As New vehiclename(CType(Me.cboVehicleMake.SelectedItem, vehiclename).vehiclenameid, "")
        ' lblId must hold the numeric id copied from a selected row, because CInt converts it
        ' here.
        vehiclemodels.vehiclemodelid = CInt(lblId.Text)
        vehiclemodels.vehiclemodel = txtVehiclemodel.Text
        vehiclemodels.myvehiclename = vehiclenames
        ' The success text appears only when editvehiclemodel returns True, otherwise the label
        ' keeps its previous text.
        If vehiclemodels.editvehiclemodel() = True Then
            lblsaveresults.Text = "Update Successful"
        End If
        ' Re-enables the search box and list that the Edit step disabled.
        txtsearch.Enabled = True
        lvResults.Enabled = True
        worker.Start()
        Call cleaner()
        pnlmain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub
    Private Sub deleteInfo()

        Dim vehiclemodels As New vehiclemodel(0, "", Nothing)


        vehiclemodels.vehiclemodelid = CInt(lblId.Text)

        ' A zero return is reported as a failed delete, and any other value as success.
        If vehiclemodels.deletevehiclemodel() = 0 Then
            lblsaveresults.Text = "Delete Unsuccessful"
        Else
            lblsaveresults.Text = "Delete Successful"

        End If
        txtsearch.Enabled = True
        lvResults.Enabled = True
        Call cleaner()
        pnlmain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' Reloads the list with the current search, so the deleted row is gone and the rest stay
        ' listed.
        Call fill_Listview(txtsearch.Text)
    End Sub
    ''' <summary>
    ''' Rebuilds lvResults from searchvehiclemodel and stores each model object in its item's Tag.
    ''' </summary>
    Private Sub fill_Listview(ByVal value As String)
        Dim i As Integer = 0
        Dim vehiclemodels As New vehiclemodel(0, "", Nothing)
        lvResults.Items.Clear()
        ' An empty search is sent as a single space, for example when deleteInfo reloads with a
        ' blank search box.
        If value = "" Then
            value = " "
        Else
            value = value
        End If
        Dim myvehiclemodels As ArrayList = vehiclemodels.searchvehiclemodel(value)
        For Each vehiclemodelobj As vehiclemodel In myvehiclemodels
            Dim item As New ListViewItem(vehiclemodelobj.vehiclemodel.ToString)
            ' Column order matters, because lvResults_click reads SubItems(1) as the make and
            ' SubItems(2) as the id.
            item.SubItems.Add(vehiclemodelobj.myvehiclename.vehiclename)
            item.SubItems.Add(vehiclemodelobj.vehiclemodelid.ToString)
            item.Tag = vehiclemodelobj
            Me.lvResults.Items.Add(item)
            i = i + 1
        Next
        ' For example, a count of 1 gives "1 Record Found", while 0 or 3 give "0 Records Found" or
        ' "3 Records Found".
        If i = 1 Then
            lblresults.Text = 1 & " Record Found"
        Else
            lblresults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call fill_Listview(txtsearch.Text)

    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"

                pnlmain.Enabled = True
                btnAdd.Text = "&Save"
                txtVehiclemodel.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtsearch.Enabled = False
                lblsaveresults.Text = ""
                Exit Sub

            Case "&Edit"
                pnlmain.Enabled = True
                btnAdd.Text = "&Update"
                txtVehiclemodel.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtsearch.Enabled = False
                Exit Sub
            Case "&Update"
                Call updateInfo()
                Exit Sub
            Case "&Save"
                ' Blank or whitespace-only input is rejected with a message box before saveInfo
                ' runs.
                If txtVehiclemodel.Text.Trim() = "" Or cboVehicleMake.Text.Trim() = "" Then
                    MessageBox.Show(" All vehiclemodel Details Must Be Filled")
                    Exit Sub
                End If
                Call saveInfo()
                ' Re-enabling the search box and list happens here, because saveInfo leaves them
                ' as the Add step set them.
                txtsearch.Enabled = True
                lvResults.Enabled = True
                btnDelete.Enabled = False
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Clears both status labels once, then stops, so nothing repeats until worker is started
    ''' again.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblsaveresults.Text = ""
        lblresults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim deleteModel As MsgBoxResult
        deleteModel = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation")
        ' Only a Yes answer deletes anything, and No leaves the form as it is.
        If deleteModel = MsgBoxResult.Yes Then
            Call deleteInfo()
            worker.Start()
        End If
    End Sub

    Private Sub lvResults_click(sender As Object, e As System.EventArgs) Handles lvResults.Click
        Dim lvi As ListViewItem
        Try
            ' With no item selected, SelectedItems(0) throws, and the empty Catch leaves the form
            ' unchanged.
            lvi = lvResults.SelectedItems(0)
            txtVehiclemodel.Text = lvi.Text
            cboVehicleMake.Text = lvi.SubItems(1).Text
            lblId.Text = lvi.SubItems(2).Text

            lvi = Nothing
            pnlmain.Enabled = True
            btnDelete.Enabled = True
            ' The "&Edit" caption makes the next btnAdd click open the fields for editing.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' "E&xit" closes the form, and any other caption cancels the current add or edit,
        ' resetting to Add mode without saving.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
                Exit Sub
            Case False
                Call cleaner()
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                txtsearch.Enabled = True
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    Private Sub AddVehicleModel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim loadstimulsoftcombo As loadsticombos = New loadsticombos

        ' Fills the make combo that saveInfo and updateInfo later read through SelectedItem.
        loadstimulsoftcombo.LoadvehicleName(Me.cboVehicleMake)
    End Sub
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' A search needs non-empty text, so an empty search only comes from the reload in
        ' deleteInfo.
        If txtsearch.Text = "" Then
            MsgBox("Enter model to search", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "")
            Exit Sub
        End If
        Call fill_Listview(txtsearch.Text)
    End Sub
End Class
