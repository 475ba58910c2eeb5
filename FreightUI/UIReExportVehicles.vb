''' <summary>
''' A Windows form for listing re-export vehicles and for adding or editing one. The Add button's
''' caption acts as the form's mode: "&amp;Add" or "&amp;Edit" unlock the entry panel, and
''' "&amp;Save" or "&amp;Update" write the record through a pkgReExportDriver object. The Exit
''' button reads "&amp;Cancel" while editing and resets the form. Clicking a list row fills the
''' fields and sets vehTID, and picking a vehicle type sets vehNameID; saving and updating read both
''' fields, and a successful write reloads the list.
''' </summary>
Public Class UIReExportVehicles
    ''' <summary>
    ''' Set only from column 4 (driverid) of the clicked list row, and passed to EditExportVehicle
    ''' as the record to change.
    ''' </summary>
    Private vehTID As Short
    ''' <summary>
    ''' Set only when the vehicle type combo's selection changes, so it stays 0 until the user picks
    ''' a type.
    ''' </summary>
    Private vehNameID As Short

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The captions include the "&" mnemonic, so these literals must match the captions set
        ' elsewhere exactly.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtVehicleNo.Focus()
                btnExit.Text = "&Cancel"
                lvDrivers.Enabled = False

            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtVehicleNo.Focus()
                btnExit.Text = "&Cancel"
                lvDrivers.Enabled = False
            Case "&Update"
                Call updateInfo()
            Case "&Save"
                Call saveInfo()
        End Select
    End Sub
    ''' <summary>
    ''' Fires once, clears both status labels, then stops itself; it is started after a failed save
    ''' or a successful update.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblMessage.Text = ""
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' A caption other than "E&xit" means an add or edit is in progress, so this cancels it
        ' instead of closing.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvDrivers.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub
    Private Sub saveInfo()
        ' The check runs on the untrimmed text, so a field holding only spaces passes and is saved
        ' trimmed to empty.
        If txtVehicleNo.Text = "" Or txtChasisNumber.Text = "" Or cboVehicleType.Text = "" Then
            lblMessage.Text = "House Value Required"
        Else
            Try
                Dim objDriver As LansaVex.pkgReExportDriver
                objDriver = New LansaVex.pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)

                Dim objveh As LansaVex.vehiclename
                ' The name string is left blank; only vehNameID identifies the chosen type.
                objveh = New LansaVex.vehiclename(vehNameID, "")

                objDriver.chasisnumber = txtChasisNumber.Text.Trim.ToUpper
                objDriver.vehiclenumber = txtVehicleNo.Text.Trim.ToUpper
                objDriver.vehiclename = objveh

                If objDriver.addExportVehicle() Then
                    lblMessage.Text = "Save Successful"
                    Call fillListview()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    lvDrivers.Enabled = True
                    btnDelete.Enabled = False
                    Call cleaner()
                Else
                    lblMessage.Text = "Save Unsuccessful"
                    ' The form stays in Save mode so the user can retry, and the timer clears the
                    ' message.
                    worker.Start()
                End If
            Catch ex As Exception
                lblMessage.Text = "Save Unsuccessful"
            End Try
        End If
    End Sub
    Private Sub updateInfo()
        If txtVehicleNo.Text = "" Or txtChasisNumber.Text = "" Or cboVehicleType.Text = "" Then
            lblMessage.Text = "House Value Required"
            Exit Sub
        End If
        Try
            Dim objDriver As LansaVex.pkgReExportDriver
            objDriver = New LansaVex.pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)

            objDriver.vehiclenumber = txtVehicleNo.Text.Trim.ToUpper
            objDriver.chasisnumber = txtChasisNumber.Text.Trim.ToUpper
            objDriver.vehiclename = New LansaVex.vehiclename(vehNameID, "")

            ' vehTID comes from the last clicked row, so an update without a prior row click
            ' targets whatever id is left over.
            If objDriver.EditExportVehicle(vehTID) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
                ' This leaves the form in Update mode and the failure text on screen, because the
                ' timer is not started.
                Exit Sub
            End If
            lvDrivers.Enabled = True
            Call fillListview()
            worker.Start()
            Call cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful"
        End Try
    End Sub
    Private Sub fillListview()
        Dim objListExportVehicle As ArrayList
        Dim objDriver As LansaVex.pkgReExportDriver
        Try
            objDriver = New LansaVex.pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)
            lvDrivers.Items.Clear()
            ' Each element of the returned ArrayList is cast back to pkgReExportDriver by reusing
            ' the objDriver variable in the loop.
            objListExportVehicle = objDriver.selectExportVehicle()
            If objListExportVehicle Is Nothing OrElse objListExportVehicle.Count = 0 Then
                Exit Sub
            Else
                For Each objDriver In objListExportVehicle
                    ' Column order is vehicle number, chassis, type name, type id, driverid, and
                    ' lvDrivers_Click reads columns 1, 2 and 4 by index.
                    Dim lvi As ListViewItem = New ListViewItem(objDriver.vehiclenumber.ToString)
                    With lvi.SubItems
                        .Add(objDriver.chasisnumber)
                        .Add(objDriver.vehiclename.vehiclename)
                        .Add(CStr(objDriver.vehiclename.vehiclenameid))
                        .Add(CStr(objDriver.driverid))
                    End With
                    lvDrivers.Items.Add(lvi)
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cleaner()
        txtChasisNumber.Text = ""
        txtVehicleNo.Text = ""
    End Sub
    Private Sub UIReExportVehicles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call fillListview()
        Call loadVehTypes()
    End Sub

    Private Sub loadVehTypes()
        Dim objLoader As New loadsticombos
        objLoader.loadExportVehTypes(cboVehicleType)
    End Sub
 
    Private Sub lvDrivers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvDrivers.Click
        Try
            Dim EnrSelected As ListViewItem
            ' With nothing selected this index throws, and the empty Catch makes the click do
            ' nothing.
            EnrSelected = Me.lvDrivers.SelectedItems(0)
            txtVehicleNo.Text = EnrSelected.Text
            txtChasisNumber.Text = EnrSelected.SubItems(1).Text
            ' Only the combo text is set here; vehNameID changes only through the combo's own
            ' selection event.
            cboVehicleType.Text = EnrSelected.SubItems(2).Text
            vehTID = CShort(EnrSelected.SubItems(4).Text)
            EnrSelected = Nothing
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboVehicleType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVehicleType.SelectedIndexChanged
        ' Assumes every combo item is a LansaVex.vehiclename; the id is then narrowed to Short.
        vehNameID = CShort(CType(cboVehicleType.SelectedItem, LansaVex.vehiclename).vehiclenameid)
    End Sub
End Class
