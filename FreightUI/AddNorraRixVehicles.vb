' Provides a form for adding, listing, editing and deleting the vehicle records of one house and
' package. The constructor receives an item id, a package id and a house id. Load fills the make
' and type combos and lists the house's vehicles through SelectVehicleByHouse. The captions of
' btnAdd and btnExit drive the form's mode: Add leads to Save, Edit leads to Update, and Cancel or
' Exit leave. PanVehicleDetails and the list view are enabled or disabled to match the mode. Rows
' are copied back into the inputs by fixed subitem index, so the column order written when rows
' are built must match the indexes read.
Imports Stimulsoft.Controls
Imports System.Windows.Forms.ListViewItem
Imports LansaVex

Public Class AddNorraRixVehicles
    ''' <summary>
    ''' Set only by the three-argument constructor and stays 0 with the parameterless one; it is
    ''' written into every saved or updated record.
    ''' </summary>
    Private PackageID As Integer = 0
    ''' <summary>
    ''' Keys the list in SelectVehicleByHouse and is written as the House of every saved or updated
    ''' record.
    ''' </summary>
    Private houseID As Integer = 0
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Shared loader used by Load and btnAddVehicleMake_Click; the other combo handlers create
    ''' their own loader.
    ''' </summary>
    Dim cb As New loadsticombos
    Public Sub New(ByVal id As Integer, ByVal pkgID As Integer, ByVal hseID As Integer)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblItemID.Text = id
        PackageID = pkgID
        houseID = hseID
    End Sub

    ''' <summary>
    ''' Blanks chassis, capacity, condition, type, make, model and description; the year, lblid and
    ''' lblItemID keep their values, so a later save still uses the last item id.
    ''' </summary>
    Private Sub Cleaner()
        Me.txtChassisNo.Text = ""
        Me.txtcylindercapacity.Text = ""
        Me.txtCondition.Text = ""
        cbovehicletype.Text = ""
        cbovehiclename.Text = ""
        cbomodel.Text = ""
        Me.txtDescription.Text = ""
    End Sub

    Private Sub timmer()
        WorkTimer.Stop()
    End Sub

    ''' <summary>
    ''' myerrors runs first so every missing field gets an ErrorProvider mark before the
    ''' required-field check. On success the form goes to Edit mode with the panel locked, and the
    ''' list is reloaded. Any exception, including CInt failing on a non-numeric year inside
    ''' myerrors, is shown in a message box.
    ''' </summary>
    Private Sub SaveInfo()
        Try

            myerrors()
            If (Me.txtYearofManufacture.Text = "" Or txtChassisNo.Text = "") Or (Me.cbovehiclename.Text = "" Or Me.cbomodel.Text = "") Then
                Me.lblSaveResults.Text = "Please vehicle detail is needed"
                Exit Sub
            End If

            Dim Houses As New norrarixvehicle
            With Houses
                ' The item comes from lblItemID, which holds either the constructor's id or the
                ' last selected row's item id.
                .pkgitem = New item(lblItemID.Text)
                .ChasisNumber = Me.txtChassisNo.Text.Trim.ToUpper
                .YearOfManufacture = Me.txtYearofManufacture.Text
                ' A blank capacity is stored as 0. Text such as "1500" becomes 1500D, while
                ' non-numeric text makes CDec throw, which the surrounding Try reports.
                .CylinderCapacity = CDec(IIf(txtcylindercapacity.Text.Trim = "", 0, txtcylindercapacity.Text.Trim))
                .Condition = Me.txtCondition.Text.Trim
                .VehicleType = Me.cbovehicletype.Text
                .VehicleName = cbovehiclename.Text
                .Model = Me.cbomodel.Text
                .Package = New package(PackageID)
                .House = New norrarix(houseID)
                .VehicleDescription = Me.txtDescription.Text
            End With
            ' Only a True result from addnorrarixvehicle switches the form out of Save mode; on
            ' False the caption stays "&Save" so the user can retry.
            If Houses.addnorrarixvehicle() = True Then
                Me.lblSaveResults.Text = "Save Successful"
                Cleaner()
                btnAdd.Text = "&Edit"
                btnExit.Text = "E&xit"
                PanVehicleDetails.Enabled = False
                LViewNorraRixVehicles.Enabled = True
                ' Reloads from the store so the new record appears; if the house now has exactly
                ' one vehicle, that record is loaded back into the inputs.
                SelectVehicleByHouse()
            Else
                MsgBox("Data not saved")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Rows built here carry nine subitems, indexes 0 to 8, with no description at index 9. Any
    ''' exception is swallowed, leaving the list as far as it got.
    ''' </summary>
    Private Sub SearchVehicle(ByVal value As String)
        Try
            Dim i As Integer
            i = 0
            Dim vehicle As norrarixvehicle = New norrarixvehicle
            LViewNorraRixVehicles.Items.Clear()
            Dim a As ArrayList = vehicle.searchnorrarixvehicle(value)
            ' With no matches the list stays empty and only the status message is shown.
            If a.Count = 0 Then
                Me.lblSaveResults.Text = "Vehicle Detail Not Entered"
                Exit Sub
            End If
            For Each x As norrarixvehicle In a
                Dim item As New ListViewItem(x.ChasisNumber.ToString)
                item.SubItems.Add(x.YearOfManufacture.ToString)
                item.SubItems.Add(x.CylinderCapacity)
                item.SubItems.Add(x.Condition.ToString)
                item.SubItems.Add(x.VehicleName)
                item.SubItems.Add(x.VehicleType)
                item.SubItems.Add(x.Model.ToString)
                item.SubItems.Add(x.norrarixvehicleid.ToString)
                item.SubItems.Add(x.pkgitem.Itemid)
                item.Tag = x
                LViewNorraRixVehicles.Items.Add(item)
                i = i + 1
            Next
            ' Starting WorkTimer makes its Tick clear lblSaveResults later.
            WorkTimer.Start()
            ' A single match is loaded straight into the inputs, read-only, ready for Edit.
            If LViewNorraRixVehicles.Items.Count = 1 Then
                With LViewNorraRixVehicles.Items(0)
                    Me.txtChassisNo.Text = .Text
                    Me.txtYearofManufacture.Text = .SubItems(1).Text
                    Me.txtcylindercapacity.Text = .SubItems(2).Text
                    Me.txtCondition.Text = .SubItems(3).Text
                    Me.cbovehiclename.Text = .SubItems(4).Text
                    Me.cbovehicletype.Text = .SubItems(5).Text
                    Me.cbomodel.Text = .SubItems(6).Text
                    Me.lblid.Text = .SubItems(7).Text
                    lblItemID.Text = .SubItems(8).Text

                End With
                PanVehicleDetails.Enabled = False
                ' Delete is enabled only when UserGroup equals "Admin".
                If UserGroup = "Admin" Then
                    BtnDelete.Enabled = True
                End If
                btnAdd.Text = "&Edit"
                btnExit.Text = "&Cancel"
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Builds a probe vehicle whose only meaningful value is the house, then lists that house's
    ''' vehicles. Columns are 0 chassis, 1 year, 2 capacity, 3 condition, 4 make, 5 type, 6 model, 7
    ''' record id, 8 item id and 9 description, and LViewNorraRixVehicles_Click reads them by the
    ''' same indexes. Exceptions are swallowed silently.
    ''' </summary>
    Private Sub SelectVehicleByHouse()
        Try
            Dim i As Integer
            i = 0
            Dim vehicle As norrarixvehicle = New norrarixvehicle(0, Nothing, "", "", "", "", "", 0, "", Nothing, _
                                                                     New norrarix(houseID))
            LViewNorraRixVehicles.Items.Clear()
            Dim a As ArrayList = vehicle.selectnorrarixvehicleByHouseID()
            ' A house with no vehicles leaves the list empty and the inputs untouched.
            If a.Count = 0 Then
                Me.lblSaveResults.Text = "Vehicle Detail Not Entered"
                Exit Sub
            End If
            For Each x As norrarixvehicle In a
                Dim item As New ListViewItem(x.ChasisNumber.ToString)
                item.SubItems.Add(x.YearOfManufacture.ToString)
                item.SubItems.Add(x.CylinderCapacity)
                item.SubItems.Add(x.Condition.ToString)
                item.SubItems.Add(x.VehicleName)
                item.SubItems.Add(x.VehicleType)
                item.SubItems.Add(x.Model.ToString)
                item.SubItems.Add(x.norrarixvehicleid.ToString)
                item.SubItems.Add(x.pkgitem.Itemid)
                item.SubItems.Add(x.VehicleDescription)
                item.Tag = x
                LViewNorraRixVehicles.Items.Add(item)
                i = i + 1
            Next
            WorkTimer.Start()
            ' With exactly one vehicle its values fill the inputs and the caption becomes "&Edit",
            ' so the next Add click enters Update mode for that record.
            If LViewNorraRixVehicles.Items.Count = 1 Then
                With LViewNorraRixVehicles.Items(0)
                    Me.txtChassisNo.Text = .Text
                    Me.txtYearofManufacture.Text = .SubItems(1).Text
                    Me.txtcylindercapacity.Text = .SubItems(2).Text
                    Me.txtCondition.Text = .SubItems(3).Text
                    Me.cbovehiclename.Text = .SubItems(4).Text
                    Me.cbovehicletype.Text = .SubItems(5).Text
                    Me.cbomodel.Text = .SubItems(6).Text
                    Me.lblid.Text = .SubItems(7).Text
                    Me.lblItemID.Text = .SubItems(8).Text
                    Me.txtDescription.Text = .SubItems(9).Text
                End With
                PanVehicleDetails.Enabled = False
                If UserGroup = "Admin" Then
                    BtnDelete.Enabled = True
                End If
                btnAdd.Text = "&Edit"
                btnExit.Text = "&Cancel"
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Requires lblid to hold the numeric id of a selected row; CInt throws otherwise, and neither
    ''' this method nor BtnDelete_Click catches it.
    ''' </summary>
    Private Sub deleteinfo()

        Dim vehicle As New norrarixvehicle
        vehicle.norrarixvehicleid = CInt(lblid.Text)
        If vehicle.deletenorrarixvehicle() = False Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        LViewNorraRixVehicles.Enabled = True
        Cleaner()
        PanVehicleDetails.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        BtnDelete.Enabled = False
        ' The list is cleared rather than reloaded, so it stays empty after a delete.
        LViewNorraRixVehicles.Items.Clear()
    End Sub

    ''' <summary>
    ''' Unlike SaveInfo, the required-field check leaves out the year, though myerrors still marks
    ''' it. Condition is upper-cased here but only trimmed on save. The status text set here is what
    ''' btnAdd_Click checks to decide whether to leave Update mode.
    ''' </summary>
    Private Sub updateVehicle()
        myerrors()
        If (txtChassisNo.Text = "" Or Me.cbovehiclename.Text = "") Or (Me.cbomodel.Text = "") Then
            Me.lblSaveResults.Text = "Please vehicle detail is needed"
            Exit Sub
        End If

        Dim Houses As New norrarixvehicle
        With Houses
            .pkgitem = New item(lblItemID.Text)
            .norrarixvehicleid = CInt(Me.lblid.Text)
            .ChasisNumber = txtChassisNo.Text.Trim.ToUpper
            .YearOfManufacture = Me.txtYearofManufacture.Text
            .CylinderCapacity = CDec(IIf(txtcylindercapacity.Text.Trim = "", 0, txtcylindercapacity.Text.Trim))
            .Condition = txtCondition.Text.ToUpper
            .VehicleType = Me.cbovehicletype.Text
            .VehicleName = cbovehiclename.Text
            .Model = Me.cbomodel.Text
            .Package = New package(PackageID)
            .House = New norrarix(houseID)
            .VehicleDescription = Me.txtDescription.Text
        End With
        If Houses.editnorrarixvehicle = True Then
            Me.lblSaveResults.Text = "Update Successful"
        Else
            Me.lblSaveResults.Text = "Update Unsuccessful"
        End If
    End Sub

    ''' <summary>
    ''' The button's caption selects the action, so each branch sets the caption that the next click
    ''' will act on.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            Select Case btnAdd.Text
                Case "&Add"
                    btnAdd.Text = "&Save"
                    Me.LViewNorraRixVehicles.Enabled = False
                    PanVehicleDetails.Enabled = True
                    Me.txtChassisNo.Focus()
                    BtnDelete.Enabled = False
                Case "&Edit"
                    Me.txtChassisNo.Focus()
                    LViewNorraRixVehicles.Enabled = False
                    BtnDelete.Enabled = False
                    btnAdd.Text = "&Update"
                    PanVehicleDetails.Enabled = True
                    btnExit.Text = "&Cancel"
                Case "&Update"
                    BtnDelete.Enabled = False
                    updateVehicle()
                    ' Relies on an exact match with the message updateVehicle sets, so changing
                    ' one text without the other breaks this check.
                    If Me.lblSaveResults.Text = "Please vehicle detail is needed" Then Exit Select
                    Me.LViewNorraRixVehicles.Enabled = True
                    Cleaner()
                    btnExit.Enabled = True
                    btnExit.Text = "E&xit"
                    PanVehicleDetails.Enabled = False
                    btnAdd.Text = "&Add"
                    ' Reloads the list so the edited values show. WorkTimer then clears the status
                    ' message.
                    SelectVehicleByHouse()
                    WorkTimer.Start()
                Case "&Save"
                    ' SaveInfo changes the mode itself only on success; after a failed check the
                    ' caption stays "&Save".
                    SaveInfo()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the status once and stops, so each Start gives one delayed clear.
    ''' </summary>
    Private Sub WorkTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkTimer.Tick
        lblSaveResults.Text = ""
        WorkTimer.Stop()
    End Sub


    ''' <summary>
    ''' Combos are filled before the list so a single loaded record's make and type can be shown.
    ''' </summary>
    Private Sub AddNorraRixVehicles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        cb.LoadvehicleName(Me.cbovehiclename)
        cb.loadvehicletypes(cbovehicletype)
        SelectVehicleByHouse()
        PanVehicleDetails.Enabled = False
        btnExit.Text = "&Cancel"
    End Sub

    ''' <summary>
    ''' Exit closes the form. Cancel clears the inputs and returns to browsing, with Add and Exit as
    ''' the next actions.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case "&Cancel"
                btnExit.Text = "&Cancel"
                Cleaner()
                PanVehicleDetails.Enabled = False
                LViewNorraRixVehicles.Enabled = True
                BtnDelete.Enabled = False
                btnExit.Text = "E&xit"
                btnAdd.Text = "&Add"
        End Select
    End Sub

    ''' <summary>
    ''' SelectedItems(0) throws when no row is selected, and the empty Catch ignores it. Index 9
    ''' expects the description column that SelectVehicleByHouse adds. Unlike the single-row load,
    ''' this leaves the panel enabled.
    ''' </summary>
    Private Sub LViewNorraRixVehicles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LViewNorraRixVehicles.Click
        Try
            With LViewNorraRixVehicles.SelectedItems(0)
                Me.txtChassisNo.Text = .Text
                Me.txtYearofManufacture.Text = .SubItems(1).Text
                Me.txtcylindercapacity.Text = .SubItems(2).Text
                Me.txtCondition.Text = .SubItems(3).Text
                Me.cbovehiclename.Text = .SubItems(4).Text
                MsgBox(.SubItems(4).Text)
                Me.cbovehicletype.Text = .SubItems(5).Text
                Me.cbomodel.Text = .SubItems(6).Text
                Me.lblid.Text = .SubItems(7).Text
                lblItemID.Text = .SubItems(8).Text
                txtDescription.Text = .SubItems(9).Text
            End With
            PanVehicleDetails.Enabled = True
            If UserGroup = "Admin" Then
                BtnDelete.Enabled = True
            End If
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Also fires when a selection is removed, and still switches to Edit mode without filling the
    ''' inputs.
    ''' </summary>
    Private Sub LViewNorraRixVehicles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LViewNorraRixVehicles.SelectedIndexChanged

        PanVehicleDetails.Enabled = True
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        Dim prompt = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")

        If prompt = MsgBoxResult.Yes Then
            deleteinfo()
            ' The worker timer's Tick clears the delete result message.
            Me.worker.Start()
        End If
    End Sub

    ''' <summary>
    ''' Picking a make loads that make's models into cbomodel by vehiclenameid; when SelectedItem is
    ''' Nothing, such as with typed text, the model list is left as it was.
    ''' </summary>
    Private Sub cbovehiclename_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbovehiclename.SelectedIndexChanged
        Dim loader As New loadsticombos
        Dim select1 As vehiclename = Me.cbovehiclename.SelectedItem
        If select1 Is Nothing Then Exit Sub
        Dim id As Integer = select1.vehiclenameid
        loader.Loadvehiclemodel(Me.cbomodel, id)
    End Sub

    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        Me.lblSaveResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' Reloads the makes on every click or focus, so makes added through the make dialog appear.
    ''' </summary>
    Private Sub cbovehiclename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbovehiclename.Click, cbovehiclename.GotFocus
        Dim loader As New loadsticombos
        loader.LoadvehicleName(cbovehiclename)
    End Sub

    Private Sub cbovehicletype_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbovehicletype.Click, cbovehicletype.GotFocus
        Dim loader As New loadsticombos
        loader.loadvehicletypes(cbovehicletype)
    End Sub

    ''' <summary>
    ''' Sets or clears each ErrorProvider mark so stale marks disappear once a field is filled. The
    ''' year must be numeric and at least 1950: "1949" is marked, "2005" is cleared, and "abc" makes
    ''' CInt throw. OrElse keeps CInt from running on an empty year.
    ''' </summary>
    Private Sub myerrors()
        If txtChassisNo.Text = "" Then
            Me.ErrorProvider1.SetError(txtChassisNo, "Enter vehicles chasis number")
        Else
            Me.ErrorProvider1.SetError(txtChassisNo, "")
        End If
        If Me.txtYearofManufacture.Text = "" OrElse CInt(txtYearofManufacture.Text) < 1950 Then
            Me.ErrorProvider1.SetError(txtYearofManufacture, "Please check year")
        Else
            Me.ErrorProvider1.SetError(txtYearofManufacture, "")
        End If
        If Me.cbovehiclename.Text = "" Then
            Me.ErrorProvider1.SetError(cbovehiclename, "Please enter vehicle make")
        Else
            Me.ErrorProvider1.SetError(cbovehiclename, "")
        End If
        If Me.cbomodel.Text = "" Then
            Me.ErrorProvider1.SetError(cbomodel, "Please enter vehicle model")
        Else
            Me.ErrorProvider1.SetError(cbomodel, "")
        End If
    End Sub

    Private Sub btnAddModel_Click(sender As Object, e As EventArgs) Handles btnAddModel.Click
        ' cbomodel is not reloaded here; models load again when a make is picked.
        Dim mod1 As New AddVehicleModel
        mod1.ShowDialog()

    End Sub

    Private Sub btnAddVehicleMake_Click(sender As Object, e As EventArgs) Handles btnAddVehicleMake.Click
        AddVehicleMake.ShowDialog()
        ' Reloads the makes after the dialog closes so a newly added make can be picked.
        cb.LoadvehicleName(cbovehiclename)
    End Sub


End Class
