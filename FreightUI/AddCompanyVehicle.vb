' A Windows form for keeping the company's vehicle records: a searchable list, a detail panel, and
' add, update and delete through logcompanyvehicle. The caption of btnAdd holds the form's state.
' Add opens an empty panel and becomes Save, while clicking a row loads its record and shows Edit,
' which unlocks the panel and becomes Update. After every save, update or delete, the list is
' refilled and reset locks the panel again. The worker timer clears the status labels on its first
' tick after each Start.
Imports LansaVex
''' <summary>
''' Lists, adds, edits and deletes the company's own vehicles (logcompanyvehicle). Registration, make,
''' chassis, vehicle type and the employee the vehicle is assigned to are required.
''' </summary>
Public Class AddCompanyVehicle
    ''' <summary>
    ''' All company vehicles whose registration, make or assigned employee holds the search text.
    ''' </summary>
    Private Function vehiclesLike(ByVal value As String) As ArrayList
        ' All vehicles are loaded and then filtered in memory. A blank search keeps every record,
        ' so fill_Listview(" ") trims to "" and lists them all.
        Dim all As ArrayList = New logcompanyvehicle().selectvehicle()
        Dim found As New ArrayList
        If all Is Nothing Then Return found
        ' Both sides are upper-cased, so matching ignores case; for example "toy" matches the make
        ' "Toyota".
        Dim v As String = value.Trim.ToUpper
        For Each c As logcompanyvehicle In all
            ' Each record needs an employeeUser with a Fullname, because it is read whenever the
            ' registration and make do not match.
            If v = "" OrElse c.VehicleReg.ToUpper.Contains(v) OrElse c.VehicleMake.ToUpper.Contains(v) OrElse c.employeeUser.Fullname.ToUpper.Contains(v) Then found.Add(c)
        Next
        Return found
    End Function
    Private Sub selectEmployee(ByVal id As Integer)
        ' The selection is cleared first, so an id that matches no loaded employee leaves the
        ' combo with no selected item.
        cboEmployee.SelectedIndex = -1
        For Each em As employee In cboEmployee.Items
            ' This compares against the employee objects that loademployees put into the combo on
            ' Load.
            If em.employeeid = id Then
                cboEmployee.SelectedItem = em
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Refuses empty required fields with a message, as the neighbouring Add forms do.
    ''' </summary>
    Private Function checkRequired() As Boolean
        ' The checks run in screen order and stop at the first empty field, which then gets the
        ' focus.
        If txtVehicleReg.Text.Trim = "" Then
            MsgBox("Please enter the registration number", MsgBoxStyle.Exclamation, "Value Required")
            txtVehicleReg.Focus()
            Return False
        End If
        If txtVehicleMake.Text.Trim = "" Then
            MsgBox("Please enter the make", MsgBoxStyle.Exclamation, "Value Required")
            txtVehicleMake.Focus()
            Return False
        End If
        If txtChasis.Text.Trim = "" Then
            MsgBox("Please enter the chassis number", MsgBoxStyle.Exclamation, "Value Required")
            txtChasis.Focus()
            Return False
        End If
        If cboVehicleType.Text.Trim = "" Then
            MsgBox("Please select the vehicle type", MsgBoxStyle.Exclamation, "Value Required")
            cboVehicleType.Focus()
            Return False
        End If
        If cboEmployee.Text.Trim = "" Then
            MsgBox("Please select the employee the vehicle is assigned to", MsgBoxStyle.Exclamation, "Value Required")
            cboEmployee.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Builds the record from the fields; the id comes from lblId, which is 0 for a new record.
    ''' </summary>
    Private Function fromFields() As logcompanyvehicle
        ' lblId holds "0" after cleaner and holds the vehicleid after a row click, so it must
        ' always contain integer text.
        Dim c As New logcompanyvehicle(CInt(lblId.Text))
        ' Registration is stored trimmed and upper-cased, and make and chassis are stored trimmed.
        ' The remaining text fields are stored exactly as typed.
        c.VehicleReg = txtVehicleReg.Text.Trim.ToUpper
        c.VehicleMake = txtVehicleMake.Text.Trim
        c.Chasis = txtChasis.Text.Trim
        c.VehicleType = cboVehicleType.Text
        ' Val reads only the leading number, so "2015a" gives 2015 and a blank gives 0.
        c.YearOfManuf = Val(txtYearOfManuf.Text)
        c.Colour = txtColour.Text
        c.CountryOfOrigin = txtCountryOfOrigin.Text
        c.EngineNo = txtEngineNo.Text
        c.FUEL = cboFuel.Text
        c.VehicleUse = cboVehicleUse.Text
        c.VehicleCompanyNo = txtVehicleCompanyNo.Text
        c.InsuranceType = txtInsuranceType.Text
        c.InsuranceNo = txtInsuranceNo.Text
        c.RoadWorthinessNo = txtRoadWorthinessNo.Text
        c.VehicleStatus = cboVehicleStatus.Text
        c.employeeUser = cboEmployee.SelectedItem
        c.InternalVehicle = chkInternalVehicle.Checked
        c.User = New LansaVex.User(myuserid)
        Return c
    End Function
    Private Sub saveInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As logcompanyvehicle = fromFields()

            ' If the add fails, the form stays in Save mode with the fields kept, so the user can
            ' correct them and retry.
            If (c.addCompanyVehicle) Then
                lblSaveResults.Text = "Save Successful"
                ' The registration is left in the shared NewBillofLading, the value AddHouseOcean
                ' reads and clears after its add dialogs close.
                NewBillofLading = c.VehicleReg
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            ' The list is refilled by the saved registration, so the new row is what is shown.
            fill_Listview(c.VehicleReg)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub updateInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As logcompanyvehicle = fromFields()
            ' Unlike a failed save, a failed update still refills the list and resets the form, so
            ' the edits are discarded.
            If (c.editVehicle) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            fill_Listview(c.VehicleReg)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub deleteInfo()
        ' The record's id comes from lblId, which was set when a row was clicked.
        Dim c As logcompanyvehicle = fromFields()
        ' A result of 0 counts as failure, and any other value counts as success.
        If c.deleteVehicle = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        fill_Listview(" ")
        reset()
    End Sub
    Private Sub fill_Listview(ByVal value As String)
        ' i counts only the rows actually added, so if an exception occurs part way through, the
        ' count reflects the rows listed before it.
        Dim i As Integer = 0
        lvResults.Items.Clear()
        Try
            Dim tlist As ArrayList = vehiclesLike(value)
            If tlist Is Nothing Then tlist = New ArrayList
            For Each c As logcompanyvehicle In tlist
                Dim lv1 As New ListViewItem(c.VehicleReg)
                lv1.SubItems.Add(c.VehicleMake)
                lv1.SubItems.Add(c.VehicleType)
                lv1.SubItems.Add(c.VehicleStatus)
                lv1.SubItems.Add(c.employeeUser.Fullname)
                ' The record is kept in the row so that lvResults_Click can refill the fields
                ' without reloading.
                lv1.Tag = c
                lvResults.Items.Add(lv1)
                i += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Example: 1 row shows "1 Record Found", while 0 or 3 rows use "Records".
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub cleaner()
        txtVehicleReg.Text = ""
        txtVehicleMake.Text = ""
        txtChasis.Text = ""
        cboVehicleType.SelectedIndex = -1
        cboVehicleType.Text = ""
        txtYearOfManuf.Text = ""
        txtColour.Text = ""
        txtCountryOfOrigin.Text = ""
        txtEngineNo.Text = ""
        cboFuel.Text = ""
        ' These defaults, together with lblId set to "0", are the starting values for a new
        ' vehicle.
        cboVehicleUse.Text = "COMMERCIAL"
        txtVehicleCompanyNo.Text = ""
        txtInsuranceType.Text = ""
        txtInsuranceNo.Text = ""
        txtRoadWorthinessNo.Text = ""
        cboVehicleStatus.Text = "ACTIVE"
        cboEmployee.SelectedIndex = -1
        chkInternalVehicle.Checked = True
        lblId.Text = "0"
    End Sub
    Private Sub reset()
        cleaner()
        ' The panel is locked and the list and search are re-enabled. Delete stays off until a row
        ' is clicked.
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvResults.Enabled = True
        txtSearcher.Enabled = True
        btnLoadAll.Enabled = True
        worker.Start()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The captions must match exactly, ampersands included, because any other text matches no
        ' case and does nothing.
        Select Case btnAdd.Text
            Case "&Add"
                cleaner()
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtSearcher.Enabled = False
                btnLoadAll.Enabled = False
                txtVehicleReg.Focus()
            ' Unlike Add, Edit leaves the search box and Load All enabled.
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtVehicleReg.Focus()
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' "E&xit" means no add or edit is in progress. Any other caption is Cancel, which resets
        ' and discards the fields.
        If btnExit.Text = "E&xit" Then
            Me.Close()
        Else
            reset()
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", vbYesNo + vbQuestion, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Try
                deleteInfo()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Shows the clicked row in the fields; the row's record is kept in its Tag.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        ' A click that leaves no row selected changes nothing.
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        Dim c As logcompanyvehicle = lvResults.SelectedItems(0).Tag
        txtVehicleReg.Text = c.VehicleReg
        txtVehicleMake.Text = c.VehicleMake
        txtChasis.Text = c.Chasis
        cboVehicleType.Text = c.VehicleType
        txtYearOfManuf.Text = c.YearOfManuf.ToString
        txtColour.Text = c.Colour
        txtCountryOfOrigin.Text = c.CountryOfOrigin
        txtEngineNo.Text = c.EngineNo
        cboFuel.Text = c.FUEL
        cboVehicleUse.Text = c.VehicleUse
        txtVehicleCompanyNo.Text = c.VehicleCompanyNo
        txtInsuranceType.Text = c.InsuranceType
        txtInsuranceNo.Text = c.InsuranceNo
        txtRoadWorthinessNo.Text = c.RoadWorthinessNo
        cboVehicleStatus.Text = c.VehicleStatus
        selectEmployee(c.employeeUser.employeeid)
        chkInternalVehicle.Checked = c.InternalVehicle
        lblId.Text = c.vehicleid.ToString
        ' As in AddPort, only the Admin and Accounts groups may delete.
        btnDelete.Enabled = UserGroup = "Admin" Or UserGroup = "Accounts"
        ' The panel stays locked until Edit is pressed, which turns the caption into Update.
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        fill_Listview(txtSearcher.Text.Trim)
    End Sub
    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        ' Enter runs the same search as Load All.
        If e.KeyCode = Keys.Enter Then btnLoadAll.PerformClick()
    End Sub
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        ' Stopping here makes each Start clear the labels just once.
        worker.Stop()
    End Sub
    Private Sub AddCompanyVehicle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim cb As New loadsticombos
        ' Employees are loaded before the list, so that row clicks can find the assigned employee
        ' in the combo.
        cb.loademployees(cboEmployee)
        fill_Listview(" ")

    End Sub

End Class
