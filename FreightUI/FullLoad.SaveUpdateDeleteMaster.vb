' Builds the full-load master record from the form's controls into an OceanMaster, then creates,
' edits or deletes it and reports the outcome in lblResults. Save and update first check required
' fields, then build related objects that carry only the id taken from each combo selection; a
' blank optional terminal or transit port is saved as id 1. After the master call succeeds they
' pass on to saveHouse or updateHouse for the house record. Save writes the new master id to omid
' and lblId, and update and delete both read lblId, so a master must be saved or loaded before
' either runs. After a successful update or delete the search panel is re-enabled, cleaner runs
' and the buttons go back to Add/Exit.
Imports LansaVex
Imports FreightUI.ModMain

Partial Public Class FullLoad
    Inherits System.Windows.Forms.Form

#Region "Saving master"

    Private Sub saveInfo()
        ErrorMessages()
        ' Any blank field here stops the save before anything is built. Unlike updateInfo, the
        ' description is required here but the seal number is not.
        If txtBillLading.Text = "" Or txtBookNo.Text = "" Or txtContainerNo.Text = "" Or dtpSailingDate.Text = "" Or dtpETA.Text = "" Or cboVessel.Text = "" Or _
           cboDestForwarder.Text = "" Or cboLoadingForwarder.Text = "" Or cboContainerType.Text = "" Or cboShippingLine.Text = "" Or cboPortOfLoading.Text = "" Or cboConsignee.Text = "" Or txtDescription.Text = "" Then
            lblResults.Text = " Value(s) Required"
            Worker.Start()
            Exit Sub
        Else
            Try

                ' Each related object below is built with only its id and empty remaining fields,
                ' since only the id is read from each combo selection.
                Dim b = New OceanMaster()


                ' If no shippingline item is selected, reading shippinglineid from Nothing throws
                ' and the outer Catch reports it under "Save Master". The same holds for the other
                ' CType reads that sit outside an inner Try.
                Dim y = New shippingline(CType(cboShippingLine.SelectedItem, shippingline).shippinglineid, "", "", "", "", "", "", "", "", "", Nothing, 12)


                Dim loadPort = New port(CType(cboPortOfLoading.SelectedItem, port).portid, "", "", "", "")
                Dim vv = New terminal()

                ' A blank loading terminal gets id 1, and so does typed text with no terminal item
                ' behind it: the TypeOf check avoids a failed cast.
                If cboLoadTerminal.Text = "" Then
                    vv = New terminal(1, "", Nothing, "")
                Else
                    vv = New terminal(If(TypeOf cboLoadTerminal.SelectedItem Is terminal, CType(cboLoadTerminal.SelectedItem, terminal).terminalid, 1), "", Nothing, "")
                End If

                Dim dischargePort As port
                ' A failed discharge-port read shows "Select port" and returns before anything has
                ' been written.
                Try
                    dischargePort = New port(CType(cboPortOfDischarge.SelectedItem, port).portid, "", "", "", "")
                Catch ex As Exception
                    MsgBox("Select port")
                    Exit Sub
                End Try

                Dim ship As vessel
                ' On save, text in cboVessel with no vessel item behind it falls back to vessel id
                ' 1, whereas updateInfo aborts with "Select vessel".
                Try
                    ship = New vessel(CType(cboVessel.SelectedItem, vessel).vesselid, "", Nothing, "", "", "", "", "")
                Catch ex As Exception
                    ship = New vessel(1, "", Nothing, "", "", "", "", "")
                End Try


                Dim w = New shippingagent(CType(cboLoadingForwarder.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")
                Dim z = New shippingagent(CType(cboDestForwarder.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")

                ' On save the destination ship's agent is always id 1, whatever cboDestShipsAgent
                ' shows. updateInfo does the same.
                Dim destShipsAgent = New shippingagent(1, "", "", "", "", "", "", "", "")
                ' Only myuserid varies here; every boolean argument is fixed for each save.
                Dim currentUser = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

                Dim cty = New containertype(CType(cboContainerType.SelectedItem, containertype).containertypeid, "", "", "")
                If chkbxImport.Checked Then
                    b.direction = "Import"
                Else
                    b.direction = "Export"
                End If

                ' The bill of lading and booking number are upper-cased and trimmed, but the
                ' container number is only trimmed.
                b.billoflading = txtBillLading.Text.ToUpper.Trim
                b.bookingnumber = txtBookNo.Text.ToUpper.Trim
                b.noofunits = nudNoOfUnits.Text
                b.sailingdate = dtpSailingDate.Text
                b.eta = dtpETA.Value.Date
                ' A blank gross weight or volume is saved as 1; otherwise the text is assigned and
                ' converted to the property's type.
                b.grossweight = IIf(txtGrossWeight.Text = "", 1, txtGrossWeight.Text)
                b.volume = IIf(txtVolume.Text.Trim = "", 1, txtVolume.Text.Trim)
                b.stamp = dtpDateReceived1.Value.Date
                b.containernumber = txtContainerNo.Text.Trim
                b.shippingline = y
                b.portofloading = loadPort
                b.loadingterminal = vv
                b.portofdischarge = dischargePort
                b.mastervessel = ship
                b.voyage = txtVoyage.Text.ToUpper.Trim
                b.forwardingagent = w
                b.destinationagent = z
                b.destshipsagent = destShipsAgent
                b.user = currentUser
                b.sealnumber = txtSealNumber.Text.ToUpper.Trim
                b.mycontainertype = cty
                b.CEPSRotation = txtCepsRotation.Text.ToUpper.Trim
                b.rotationDate = dtpRotationDate.Value.Date
                b.ContainerMix = txtContainerMix.Text
                b.JobType = JType
                ' Airfreight is True only when JType is exactly "AIR WAYBILL"; any other job type
                ' gives False.
                If JType = "AIR WAYBILL" Then
                    b.Airfreight = True
                Else
                    b.Airfreight = False
                End If

                ' A blank discharge terminal gets id 1; otherwise the id is read straight from the
                ' selected terminal item, with no TypeOf check.
                Dim dischargeTerminal As New terminal()
                If cboDischargeTerminal.Text = "" Then
                    dischargeTerminal = New terminal(1, "", Nothing, "")
                Else
                    dischargeTerminal = New terminal(CType(cboDischargeTerminal.SelectedItem, terminal).terminalid, "", Nothing, "")
                End If

                b.dischargeterminal = dischargeTerminal

                ' The initial id 0 never survives: a blank transit port becomes id 1, otherwise
                ' the selected port's id.
                Dim transitPort = New port(0, "", "", "", "")
                If cboTransitPort.Text = "" Then
                    transitPort = New port(1, "", "", "", "")
                Else
                    transitPort = New port(CType(cboTransitPort.SelectedItem, port).portid, "", "", "", "")
                End If

                b.portoftransit = transitPort


                b.BoxFileNo = txtBoxFileNo.Text
                b.DeclarationNumber = txtDeclarationNo.Text
                b.CARLCL = Convert.ToInt32(nudCars.Value)
                b.Dept = New dept(DeptID, "", Nothing)

                b.T20FT = Convert.ToInt32(nud20FT.Value)
                b.F40FT = Convert.ToInt32(nud40FT.Value)
                If chkbxEstimate.Checked Then
                    b.EstimateBL = True
                Else
                    b.EstimateBL = False
                End If
                b.FreeDemurrageDays = txtFreeDays.Text

                ' addoceanmaster returns the stored master, or Nothing on failure, and that result
                ' replaces this empty instance.
                Dim nb = New OceanMaster()
                b.JobAttrib = cboJobAttribute.Text
                nb = b.addoceanmaster(vtransit)

                ' On failure only the message changes; no ids or controls are updated.
                If nb Is Nothing Then
                    lblResults.Text = "Master Save Unsuccessful"
                    Worker.Start()
                    Exit Sub
                Else
                    lblResults.Text = "Master Save Successful"
                    Worker.Start()
                    ' The new id goes into omid before saveHouse is called; it is set again below
                    ' to the same value.
                    omid = nb.oceanmasterid
                    lblJobNumber.Text = nb.JobNumber
                    saveHouse()
                    ' The saved master is looked up again by its stored bill of lading and the
                    ' form's direction, and the result is kept in _ar before fill_Listview runs.
                    _ar = cat.selectmasterbybilloflading(nb.billoflading, direction)


                    fill_Listview()
                    ' With exactly one result the buttons become Edit/Cancel; with none or several
                    ' they go back to Add/Exit.
                    If lvResults.Items.Count = 1 Then
                        btnAdd.Text = "&Edit"
                        btnAdd.ImageIndex = 6
                        btnExit.Text = "&Cancel"
                        btnExit.ImageIndex = 3
                    Else
                        btnAdd.Text = "&Add"
                        btnAdd.ImageIndex = 0
                        btnExit.Text = "E&xit"
                        btnExit.ImageIndex = 8
                    End If

                    ' lblId now holds the new id, which updateInfo and deleteInfo read. The main
                    ' panel is locked and delete is disabled until a record is chosen again.
                    btnHouseAdd.Enabled = True
                    lblId.Text = nb.oceanmasterid
                    omid = nb.oceanmasterid
                    pnlMain.Enabled = False
                    btnDelete.Enabled = False

                End If

            Catch ex As Exception
                ' Any exception in the block, including a cast of an empty combo selection, ends
                ' up here as an information box.
                MsgBox(ex.Message.ToString, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Save Master")
            End Try
        End If

    End Sub

#End Region


#Region "updating master"

    ''' <summary>
    ''' Requires the seal number but not the description at first; the description and category are
    ''' checked only in the branch below.
    ''' </summary>
    Private Sub updateInfo()
        ErrorMessages()
        If txtBillLading.Text = "" Or _
           txtBookNo.Text = "" Or _
           txtContainerNo.Text = "" Or _
           txtSealNumber.Text = "" Or _
           dtpSailingDate.Text = "" Or _
           dtpETA.Text = "" Or _
           cboVessel.Text = "" Or _
           cboDestForwarder.Text = "" Or _
           cboLoadingForwarder.Text = "" Or _
           cboContainerType.Text = "" Or _
           cboShippingLine.Text = "" Or _
           cboPortOfLoading.Text = "" Or _
           cboConsignee.Text = "" Then
            lblResults.Text = " Value(s) Required"
            Worker.Start()
            Exit Sub
        Else
            ' With more than one package row, the jump to label 100 skips the description and
            ' category check.
            If lvPackage.Items.Count > 1 Then
                GoTo 100
            End If
            If txtDescription.Text = "" Or cboCategories.Text = "" Then
                lblResults.Text = " Value(s) Required"
                Worker.Start()
                Exit Sub
            End If
100:
            Try

                Dim b = New OceanMaster()
                ' CType failures outside the inner Try blocks are reported by the outer Catch
                ' under "Update Master".
                Dim y = New shippingline(CType(cboShippingLine.SelectedItem, shippingline).shippinglineid, "", "", "", "", "", "", "", "", "", Nothing, 12)

                Dim loadPort = New port(CType(cboPortOfLoading.SelectedItem, port).portid, "", "", "", "")
                Dim dischargePort As port
                Try
                    dischargePort = New port(CType(cboPortOfDischarge.SelectedItem, port).portid, "", "", "", "")
                Catch ex As Exception
                    MsgBox("Select port")
                    Exit Sub
                End Try
                Dim ship As vessel
                Try
                    ' Unlike saveInfo, a vessel read failure here aborts the update with "Select
                    ' vessel".
                    ship = New vessel(CType(cboVessel.SelectedItem, vessel).vesselid, "", Nothing, "", "", "", "", "")
                Catch ex As Exception
                    MsgBox("Select vessel")
                    Exit Sub
                End Try

                Dim w = New shippingagent(CType(cboLoadingForwarder.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")
                Dim z = New shippingagent(CType(cboDestForwarder.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")
                ' As on save, the destination ship's agent is id 1 (its combo sits in the hidden panel).
                Dim destShipsAgent = New shippingagent(1, "", "", "", "", "", "", "", "")
                Dim currentUser = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, _
                                  False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)


                Dim cty = New containertype(CType(cboContainerType.SelectedItem, containertype).containertypeid, "", "", "")
                ' The record edited is the one whose id lblId shows, which saveInfo sets after a
                ' save.
                b.oceanmasterid = lblId.Text
                If chkbxImport.Checked Then
                    b.direction = "Import"
                Else
                    b.direction = "Export"
                End If

                b.billoflading = txtBillLading.Text.ToUpper.Trim
                b.bookingnumber = txtBookNo.Text.ToUpper.Trim
                b.noofunits = nudNoOfUnits.Text
                b.sailingdate = dtpSailingDate.Text
                ' The ETA comes from the picker's Text here, while saveInfo uses Value.Date.
                b.eta = dtpETA.Text
                ' There is no default of 1 here: blank or otherwise, the trimmed text is assigned
                ' as is.
                b.grossweight = txtGrossWeight.Text.Trim
                b.volume = txtVolume.Text.Trim
                b.stamp = dtpDateReceived1.Value.Date
                b.containernumber = txtContainerNo.Text.Trim
                b.shippingline = y
                b.portofloading = loadPort
                ' A blank loading terminal, or text with no terminal behind it, is saved as id 1.
                If cboLoadTerminal.Text = "" Then
                    b.loadingterminal = New terminal(1, "", Nothing, "")
                Else
                    b.loadingterminal = New terminal(If(TypeOf cboLoadTerminal.SelectedItem Is terminal, CType(cboLoadTerminal.SelectedItem, terminal).terminalid, 1), "", Nothing, "")
                End If
                b.DeclarationNumber = txtDeclarationNo.Text
                b.portofdischarge = dischargePort
                b.mastervessel = ship
                b.voyage = txtVoyage.Text.Trim.ToUpper
                b.forwardingagent = w
                b.destinationagent = z
                b.destshipsagent = destShipsAgent
                b.user = currentUser
                ' The seal number and CEPS rotation are only trimmed here, while saveInfo also
                ' upper-cases them.
                b.sealnumber = txtSealNumber.Text.Trim
                b.mycontainertype = cty
                b.CEPSRotation = txtCepsRotation.Text.Trim
                b.rotationDate = dtpRotationDate.Value.Date
                b.BoxFileNo = txtBoxFileNo.Text
                b.JobType = JType

                Dim dischargeTerminal As New terminal()
                If cboDischargeTerminal.Text = "" Then
                    dischargeTerminal = New terminal(1, "", Nothing, "")
                Else
                    dischargeTerminal = New terminal(CType(cboDischargeTerminal.SelectedItem, terminal).terminalid, "", Nothing, "")
                End If

                b.dischargeterminal = dischargeTerminal

                Dim transitPort = New port(0, "", "", "", "")
                If cboTransitPort.Text = "" Then
                    transitPort = New port(1, "", "", "", "")
                Else
                    transitPort = New port(CType(cboTransitPort.SelectedItem, port).portid, "", "", "", "")
                End If

                b.portoftransit = transitPort
                b.ContainerMix = txtContainerMix.Text
                b.CARLCL = Convert.ToInt32(nudCars.Value)
                b.Dept = New dept(DeptID, "", Nothing)

                b.T20FT = Convert.ToInt32(nud20FT.Value)
                b.F40FT = Convert.ToInt32(nud40FT.Value)

                b.JobAttrib = cboJobAttribute.Text
                If chkbxEstimate.Checked Then
                    b.EstimateBL = True
                Else
                    b.EstimateBL = False
                End If

                b.FreeDemurrageDays = txtFreeDays.Text

                ' editoceanmasterTransit returns a Boolean. On success a BLUPDATE log entry
                ' records the user, the bill of lading text and GetIp, and then the house record
                ' is handled.
                If b.editoceanmasterTransit(vtransit) Then
                    lblResults.Text = "Update Successful"
                    Dim log = New Logger()
                    With log
                        .Createdby = myUserName
                        .Activity = myUserName & " UPDATES BL ID:" & txtBillLading.Text
                        .ActivityCategory = "BLUPDATE"
                        .CreatorId = myuserid
                        .HostDescription = GetIp()
                        .Log()

                    End With
                    ' noHouse picks between creating a house record with saveHouse and changing
                    ' the existing one with updateHouse.
                    If noHouse = True Then
                        saveHouse()
                    Else
                        updateHouse()
                    End If
                Else
                    ' Unlike the other failure paths, Worker.Start is not called here, and the
                    ' panels and buttons stay as they are.
                    lblResults.Text = "Update Unsuccessful"
                    Exit Sub
                End If

                ' The reset runs only after a successful update, once the house step has returned.
                lvResults.Enabled = True
                pnlSearch.Enabled = True
                pnlMain.Enabled = False
                cleaner()
                btnAdd.Text = "&Add"
                btnAdd.ImageIndex = 0
                btnExit.Text = "E&xit"
                btnExit.ImageIndex = 8
                btnDelete.Enabled = False

            Catch ex As Exception
                MsgBox(ex.Message.ToString, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Update Master")
            End Try
        End If
    End Sub
#End Region


#Region "deleting master"

    ''' <summary>
    ''' Deletes the master whose id lblId shows. deleteoceanmaster returns an Integer where 0 counts
    ''' as failure and any other value as success; no confirmation is asked here.
    ''' </summary>
    Private Sub deleteInfo()
        Try
            Dim b = New OceanMaster()
            b.oceanmasterid = lblId.Text
            Dim gf As Integer
            gf = b.deleteoceanmaster()
            If gf = 0 Then
                lblResults.Text = "Delete Unsuccessful"
                Worker.Start()
                Exit Sub
            Else
                lblResults.Text = "Delete Successful"
                ' The log text reads txtBillLading before cleaner runs below.
                Dim log = New Logger()
                With log
                    .Createdby = myUserName
                    .Activity = myUserName & " DELETES BL ID:" & txtBillLading.Text
                    .ActivityCategory = "BLDELETE"
                    .CreatorId = myuserid
                    .HostDescription = GetIp()
                    .Log()

                End With
                ' The results list is emptied because it may still list the deleted master. The
                ' button ImageIndex values are not reset here, unlike in updateInfo.
                lvResults.Enabled = True
                pnlSearch.Enabled = True
                Worker.Start()
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                lvResults.Items.Clear()
            End If
        Catch ex As Exception
            ' Any exception, including a failed conversion of lblId.Text, is shown under the title
            ' "delete Master".
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "delete Master")
        End Try
    End Sub

#End Region


End Class
