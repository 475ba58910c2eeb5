' Saves, updates, deletes and searches ocean master records for this form by copying control
' values into a LansaVex.OceanMaster and calling its add, edit, delete and search methods.
' saveInfo and updateInfo run the same required-field check first. They then turn each combo
' selection into a lookup object that carries only an id. The form field omid links the calls:
' saveInfo sets it from the record the save returns, and updateInfo and deleteInfo send it back as
' the record id. After each call the code sets lblResults, starts Worker, and switches panels and
' buttons between browsing and editing, while fill_Listview reloads lvResults by bill of lading.
Imports ComponentFactory.Krypton.Toolkit
Imports System.Data.OleDb
Imports System.Math
Imports MySql.Data.MySqlClient
Imports System.Deployment.Application
Imports FreightUI.GlobalClass

Partial Public Class AddMasterOcean
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a new master from the form and saves it. It returns early, leaving the form as it is,
    ''' when a required field is blank or a guarded combo has no selected item. An exception
    ''' anywhere else in the Try is shown in a message box.
    ''' </summary>
    Private Sub saveInfo()

        ' With air freight the bill of lading doubles as the container number, so the
        ' container-number check below passes whenever the bill is filled in; updateInfo does not
        ' make this copy.
        If chkbxAirFreight.Checked = True Then
            txtContainerNo.Text = txtBillLading.Text
        End If

        ErrorMessages()

        ' The check reads only the displayed text, so a combo can show typed text and still have
        ' no SelectedItem; the lookups below handle that case.
        If txtBillLading.Text = "" _
        Or txtBookNo.Text = "" _
        Or txtContainerNo.Text = "" _
        Or txtSealNumber.Text = "" _
        Or dtpSailingDate.Text = "" _
        Or dtpETA.Text = "" _
        Or cboVessel.Text = "" _
        Or txtVoyage.Text = "" _
        Or cboDestForwarder.Text = "" _
        Or cboLoadingForwarder.Text = "" _
        Or cboContainerType.Text = "" _
        Or cboShippingLine.Text = "" _
        Or cboDestShipsAgent.Text = "" _
        Or cboPortOfLoading.Text = "" Then
            lblResults.Text = "Master Value(s) Required"
            Worker.Start()

            Exit Sub
        End If

        Try
            Dim omd = New LansaVex.OceanMaster
            Dim shipline As LansaVex.shippingline
            Dim pol As LansaVex.port
            Dim loadingterm As LansaVex.terminal
            Dim polf As LansaVex.port
            Dim vessel As LansaVex.vessel
            Dim forwarder As LansaVex.shippingagent
            Dim destinationforwarder As LansaVex.shippingagent
            Dim shipsdest As LansaVex.shippingagent
            Dim usr As LansaVex.User
            Dim containertyp As LansaVex.containertype
            Dim dischargeterminal As LansaVex.terminal
            Dim portoftransit As LansaVex.port

            ' SelectedItem is read late-bound, so with no selection it is Nothing and reading
            ' shippinglineid throws; each guarded lookup turns that into a prompt and leaves the
            ' routine. Lookup objects carry only the id, and the other constructor arguments are
            ' blanks.
            Try
                shipline = New LansaVex.shippingline(cboShippingLine.SelectedItem.shippinglineid, "", "", "", "", "", "", "", "", "", Nothing, 12, 0)
            Catch ex As Exception
                MsgBox("Select Shippingline")
                Exit Sub
            End Try

            ' Port of loading, ships agent and container type have no Try of their own. A missing
            ' selection there falls to the outer Catch, which ends the routine with a message.
            pol = New LansaVex.port(cboPortOfLoading.SelectedItem.portid, "", "", "", "")
            ' The id-0 terminal is always replaced by one of the two branches. For example, a
            ' blank cboLoadTerminal gives a loading terminal with id 1, while a chosen terminal
            ' gives its own terminalid.
            loadingterm = New LansaVex.terminal(0, "", Nothing, "")
            If cboLoadTerminal.Text = "" Then
                loadingterm = New LansaVex.terminal(1, "", Nothing, "")

            Else
                loadingterm = New LansaVex.terminal(cboLoadTerminal.SelectedItem.terminalid, "", Nothing, "")
            End If

            Try
                polf = New LansaVex.port(cboPortOfDischarge.SelectedItem.portid, "", "", "", "")
            Catch ex As Exception
                MsgBox("Select port of Discharge")
                Exit Sub
            End Try

            Try
                vessel = New LansaVex.vessel(cboVessel.SelectedItem.vesselid, "", Nothing, "", "", "", "", "")
            Catch ex As Exception
                MsgBox("Select vessel")
                Exit Sub
            End Try


            Try
                forwarder = New LansaVex.shippingagent(cboLoadingForwarder.SelectedItem.shippingagentid, "", "", "", "", "", "", "", "")
            Catch ex As Exception
                MsgBox("Select Forwarder / Shipper again")
                Exit Sub
            End Try


            Try
                destinationforwarder = New LansaVex.shippingagent(cboDestForwarder.SelectedItem.shippingagentid, "", "", "", "", "", "", "", "")
            Catch ex As Exception
                MsgBox("Select Destination Forwarder again")
                Exit Sub
            End Try


            shipsdest = New LansaVex.shippingagent(cboDestShipsAgent.SelectedItem.shippingagentid, "", "", "", "", "", "", "", "")
            ' Only the id comes from the session (myuserid); every flag after it is a fixed value.
            usr = New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            containertyp = New LansaVex.containertype(cboContainerType.SelectedItem.containertypeid, "", "", "")
            If chkbxImport.Checked = True Then
                omd.direction = "Import"
            Else
                omd.direction = "Export"
            End If

            omd.billoflading = txtBillLading.Text.ToUpper.Trim()
            omd.bookingnumber = txtBookNo.Text.ToUpper.Trim()
            omd.noofunits = nudNoOfUnits.Text
            omd.sailingdate = dtpSailingDate.Text
            omd.eta = dtpETA.Text
            ' A blank weight or volume is saved as 0, and anything else is assigned as typed. For
            ' example, "" gives 0 and a volume of " 12.5 " gives "12.5"; volume is trimmed before
            ' the assignment and weight is not.
            omd.grossweight = IIf(txtGrossWeight.Text = "", 0, txtGrossWeight.Text)
            omd.volume = IIf(txtVolume.Text.Trim = "", 0, txtVolume.Text.Trim)
            omd.rotationDate = dtpRotationDate.Value
            omd.stamp = dtpDateReceived1.Value.Date
            omd.containernumber = txtContainerNo.Text.Trim()
            omd.shippingline = shipline
            omd.portofloading = pol
            omd.loadingterminal = loadingterm
            omd.portofdischarge = polf
            omd.mastervessel = vessel
            omd.voyage = txtVoyage.Text.ToUpper.Trim()
            omd.forwardingagent = forwarder
            omd.destinationagent = destinationforwarder
            omd.destshipsagent = shipsdest
            omd.user = usr
            omd.sealnumber = txtSealNumber.Text.ToUpper.Trim()
            omd.mycontainertype = containertyp
            omd.CEPSRotation = txtCepsRotation.Text.ToUpper.Trim()
            If chkbxAirFreight.Checked = True Then
                omd.Airfreight = True
            Else
                omd.Airfreight = False
            End If
            dischargeterminal = New LansaVex.terminal(0, "", Nothing, "")
            If cboDischargeTerminal.Text = "" Then
                dischargeterminal = New LansaVex.terminal(1, "", Nothing, "")
            Else
                dischargeterminal = New LansaVex.terminal(cboDischargeTerminal.SelectedItem.terminalid, "", Nothing, "")
            End If
            omd.dischargeterminal = dischargeterminal
            ' Port of transit follows the terminal pattern: blank gives id 1, otherwise the id-0
            ' port object takes the selected portid.
            portoftransit = New LansaVex.port(0, "", "", "", "")
            If cboPortofTransit.Text = "" Then
                portoftransit = New LansaVex.port(1, "", "", "", "")
            Else
                portoftransit.portid = cboPortofTransit.SelectedItem.portid
            End If
            omd.portoftransit = portoftransit
            omd.BoxFileNo = txtBoxFileNo.Text
            ' The three job-type checks run in order, and a later match overwrites an earlier one.
            ' If none is checked, JobType keeps whatever a new OceanMaster starts with.
            If rbFreehand.Checked = True Then
                omd.JobType = "FREE HAND SHIPMENT"
            End If
            If rbConsoClearing.Checked = True Then
                omd.JobType = "CONSOLIDATION"

            End If
            If rbPickup.Checked = True Then
                omd.JobType = "PICKUP"

            End If
            ' FCL and LCL are each set from their own radio button, independently of the job type.
            If rbFCL.Checked = True Then
                omd.FCL = True
            Else
                omd.FCL = False
            End If
            If rbLCL.Checked = True Then
                omd.LCL = True
            Else
                omd.LCL = False
            End If

            omd.CARLCL = Convert.ToInt32(nudCars.Value)
            omd.ContainerMix = txtContainerMix.Text
            omd.Dept = New LansaVex.dept(DeptID, "", Nothing)
            If chkbxEstimate.Checked = True Then
                omd.EstimateBL = True
            Else
                omd.EstimateBL = False
            End If
            omd.T20FT = Convert.ToInt32(nud20FT.Value)
            omd.F40FT = Convert.ToInt32(nud40FT.Value)
            ' addoceanmaster returns the saved master or Nothing; the returned object supplies the
            ' id used below.
            Dim omdreturn As LansaVex.OceanMaster = omd.addoceanmaster()

            If omdreturn Is Nothing Then
                lblResults.Text = "Save Unsuccessful"
                Worker.Start()
            Else
                lblResults.Text = "Save Successful"
                Worker.Start()

                ' Reloads the list by the bill just saved. Exactly one hit puts the buttons in
                ' Edit/Cancel mode and clicks Refresh, while zero or several hits return them to
                ' Add/Exit.
                fill_Listview(txtBillLading.Text)

                If lvResults.Items.Count = 1 Then
                    btnAdd.Text = "&Edit"
                    btnAdd.ImageIndex = 6
                    btnExit.Text = "&Cancel"
                    btnExit.ImageIndex = 3
                    btnRefresh.PerformClick()
                Else
                    btnAdd.Text = "&Add"
                    btnAdd.ImageIndex = 0
                    btnExit.Text = "E&xit"
                    btnExit.ImageIndex = 8
                End If

                pnlMain.Enabled = False
                btnHouseAdd.Enabled = True
                ' updateInfo and deleteInfo send omid as the record id, so it must be set before
                ' either runs; here it is set after the Refresh click above.
                omid = omdreturn.oceanmasterid
                pnlSearch.Enabled = True
                lvResults.Enabled = True
                btnDelete.Enabled = False
            End If
        Catch ex As Exception
            Dim errcatch As Exception = ex
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sends the edited form back as the master identified by omid. It uses the same required check
    ''' and lookups as saveInfo but does not copy the bill into the container number for air
    ''' freight.
    ''' </summary>
    Private Sub updateInfo()
        ErrorMessages()
        If txtBillLading.Text = "" _
            Or txtBookNo.Text = "" _
            Or txtContainerNo.Text = "" _
            Or txtSealNumber.Text = "" _
            Or dtpSailingDate.Text = "" _
            Or dtpETA.Text = "" _
            Or cboVessel.Text = "" _
            Or txtVoyage.Text = "" _
            Or cboDestForwarder.Text = "" _
            Or cboLoadingForwarder.Text = "" _
            Or cboContainerType.Text = "" _
            Or cboShippingLine.Text = "" _
            Or cboDestShipsAgent.Text = "" _
            Or cboPortOfLoading.Text = "" Then
            lblResults.Text = "Master Value(s) Required"
            Worker.Start()

            Exit Sub
        End If
        Try
            Dim omd = New LansaVex.OceanMaster
            Dim shipline As LansaVex.shippingline
            Dim pol As LansaVex.port
            Dim loadingterm As LansaVex.terminal
            Dim polf As LansaVex.port
            Dim vessel As LansaVex.vessel
            Dim forwarder As LansaVex.shippingagent
            Dim destinationforwarder As LansaVex.shippingagent
            Dim shipsdest As LansaVex.shippingagent
            Dim usr As LansaVex.User
            Dim containertyp As LansaVex.containertype
            Dim dischargeterminal As LansaVex.terminal
            Dim portoftransit As LansaVex.port
            Try
                shipline = New LansaVex.shippingline(cboShippingLine.SelectedItem.shippinglineid, "", "", "", "", "", "", "", "", "", Nothing, 12, 0)
            Catch ex As Exception
                MsgBox("Select Airline or Shipping Line")
                Exit Sub
            End Try

            ' Port of loading, port of discharge, vessel, destination forwarder, ships agent and
            ' container type have no prompt of their own here. A missing selection in any of them
            ' reaches the outer Catch, which shows the exception text.
            pol = New LansaVex.port(cboPortOfLoading.SelectedItem.portid, "", "", "", "")
            loadingterm = New LansaVex.terminal(0, "", Nothing, "")
            If cboLoadTerminal.Text = "" Then
                loadingterm = New LansaVex.terminal(1, "", Nothing, "")
            Else
                ' This sets the selected id on the id-0 terminal object instead of building a new
                ' one; the result is the same, a terminal whose id is the selected one.
                loadingterm.terminalid = cboLoadTerminal.SelectedItem.terminalid
            End If
            polf = New LansaVex.port(cboPortOfDischarge.SelectedItem.portid, "", "", "", "")
            vessel = New LansaVex.vessel(cboVessel.SelectedItem.vesselid, "", Nothing, "", "", "", "", "")
            Try
                forwarder = New LansaVex.shippingagent(cboLoadingForwarder.SelectedItem.shippingagentid, "", "", "", "", "", "", "", "")
            Catch ex As Exception
                MsgBox("Select Forwarder / Shipper again")
                Exit Sub
            End Try

            destinationforwarder = New LansaVex.shippingagent(cboDestForwarder.SelectedItem.shippingagentid, "", "", "", "", "", "", "", "")
            shipsdest = New LansaVex.shippingagent(cboDestShipsAgent.SelectedItem.shippingagentid, "", "", "", "", "", "", "", "")
            usr = New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            containertyp = New LansaVex.containertype(cboContainerType.SelectedItem.containertypeid, "", "", "")

            ' The id kept from the last save or selection (omid) chooses which record
            ' editoceanmaster changes.
            omd.oceanmasterid = omid
            If chkbxImport.Checked = True Then
                omd.direction = "Import"
            Else
                omd.direction = "Export"
            End If
            omd.billoflading = txtBillLading.Text.ToUpper.Trim()
            omd.bookingnumber = txtBookNo.Text.ToUpper.Trim()
            omd.noofunits = nudNoOfUnits.Text
            omd.sailingdate = dtpSailingDate.Text
            omd.eta = dtpETA.Text
            ' Weight and volume are sent as trimmed text with no blank-to-0 step, and seal number
            ' and CEPS rotation are not upper-cased here, unlike saveInfo.
            omd.grossweight = txtGrossWeight.Text.Trim()
            omd.volume = txtVolume.Text.Trim()
            omd.stamp = dtpDateReceived1.Value.Date
            omd.rotationDate = dtpRotationDate.Value
            omd.containernumber = txtContainerNo.Text.Trim()
            omd.shippingline = shipline
            omd.portofloading = pol
            omd.loadingterminal = loadingterm
            omd.portofdischarge = polf
            omd.mastervessel = vessel
            omd.voyage = txtVoyage.Text.Trim.ToUpper()
            omd.forwardingagent = forwarder
            omd.destinationagent = destinationforwarder
            omd.destshipsagent = shipsdest
            omd.user = usr
            omd.sealnumber = txtSealNumber.Text.Trim()
            omd.mycontainertype = containertyp
            omd.CEPSRotation = txtCepsRotation.Text.Trim
            omd.BoxFileNo = txtBoxFileNo.Text
            If rbFreehand.Checked = True Then
                omd.JobType = "FREE HAND SHIPMENT"

            End If
            ' LCL follows rbLCL and FCL follows rbFCL, so both can be False.
            If rbConsoClearing.Checked = True Then
                omd.JobType = "CONSOLIDATION"
                omd.LCL = rbLCL.Checked

            Else
                omd.LCL = rbLCL.Checked
            End If
            If rbPickup.Checked = True Then
                omd.JobType = "PICKUP"

            End If
            dischargeterminal = New LansaVex.terminal(0, "", Nothing, "")
            If cboDischargeTerminal.Text = "" Then
                dischargeterminal = New LansaVex.terminal(1, "", Nothing, "")
            Else
                dischargeterminal = New LansaVex.terminal(cboDischargeTerminal.SelectedItem.terminalid, "", Nothing, "")
            End If
            omd.dischargeterminal = dischargeterminal
            portoftransit = New LansaVex.port(0, "", "", "", "")
            If cboPortofTransit.Text = "" Then
                portoftransit = New LansaVex.port(1, "", "", "", "")
            Else
                portoftransit.portid = cboPortofTransit.SelectedItem.portid
            End If
            omd.portoftransit = portoftransit
            omd.ContainerMix = txtContainerMix.Text
            If chkbxAirFreight.Checked = True Then
                omd.Airfreight = True
            Else
                omd.Airfreight = False
            End If
            If rbFCL.Checked = True Then
                omd.FCL = True
            Else
                omd.FCL = False
            End If
            omd.CARLCL = Convert.ToInt32(nudCars.Value)
            omd.Dept = New LansaVex.dept(DeptID, "", Nothing)
            If chkbxEstimate.Checked = True Then
                omd.EstimateBL = True
            Else
                omd.EstimateBL = False
            End If
            omd.T20FT = Convert.ToInt32(nud20FT.Value)
            omd.F40FT = Convert.ToInt32(nud40FT.Value)
            ' On success the update is logged with user, bill and host address, then the list is
            ' reloaded and cleaner runs. On failure the label is set and the routine exits,
            ' skipping Worker.Start and leaving panels and buttons as they were.
            If omd.editoceanmaster() = True Then
                lblResults.Text = "Update Successful"
                Dim mylog As New LansaVex.Logger() With {
                .Createdby = myUserName,
                .Activity = myUserName & " UPDATE BL ID:" & txtBillLading.Text,
                .ActivityCategory = "BLUPDATE",
                .CreatorId = myuserid,
                .HostDescription = GetIp()
                }
                mylog.Log()
                fill_Listview(txtBillLading.Text)
                Call cleaner()
                btnHouseAdd.Enabled = False
            Else
                lblResults.Text = "Update Unsuccessful"
                Exit Sub
            End If

            ' Reached only after a successful update: the form goes back to browse mode, with
            ' search enabled, the main panel locked and Add/Exit captions.
            lvResults.Enabled = True
            pnlSearch.Enabled = True
            Worker.Start()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnAdd.ImageIndex = 0
            btnExit.Text = "E&xit"
            btnExit.ImageIndex = 8
            btnDelete.Enabled = False
        Catch ex As Exception
            Dim errcatch As Exception = ex
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the master identified by omid. deleteoceanmaster returns an Integer, where 0 is
    ''' reported as failure and any other value as success.
    ''' </summary>
    Private Sub deleteInfo()
        Try
            Dim oceanmasterdel As New LansaVex.OceanMaster()
            oceanmasterdel.oceanmasterid = omid
            Dim delete As Integer = oceanmasterdel.deleteoceanmaster()
            If delete = 0 Then
                lblResults.Text = "Delete Unsuccessful"
                Worker.Start()
            Else
                lblResults.Text = "Delete Successful"
                ' BeginInvoke queues the log write on the UI thread to run after this method
                ' returns, so the lambda reads txtBillLading.Text after cleaner() below has run.
                BeginInvoke(New MethodInvoker(Sub()
                                                  Dim mylog As New LansaVex.Logger() With {
                                                  .Createdby = myUserName,
                                                  .Activity = myUserName & " DELETES BL ID:" & txtBillLading.Text,
                                                  .ActivityCategory = "BLDELETE",
                                                  .CreatorId = myuserid,
                                                  .HostDescription = GetIp()
                                                  }
                                                  mylog.Log()
                                              End Sub))
                lvResults.Enabled = True
                pnlSearch.Enabled = True
                Worker.Start()
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                ' After a delete the list is emptied rather than reloaded.
                lvResults.Items.Clear()
            End If
        Catch ex As Exception
            Dim msgex As Exception = ex
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads lvResults from a search on value in the current shipDirection. The matches are
    ''' stored in the _ar field, and the parameterless overload of fill_Listview is then called with
    ''' them in place.
    ''' </summary>
    Private Sub fill_Listview(ByVal value As String)
        Dim count As Integer = 0
        Dim oceanmast As New LansaVex.OceanMaster()
        lvResults.Items.Clear()
        ' An empty search term is sent as a single space; any other value passes through
        ' unchanged.
        If value = "" Then
            value = " "
        Else
            value = value
        End If
        ' Errors from the search or the display step are caught and dropped, which leaves the list
        ' as it was cleared above.
        Try
            _ar = oceanmast.searchoceanmaster(value, shipDirection)
            fill_Listview()
        Catch ex As Exception
            Dim msgerror As Exception = ex
        End Try
    End Sub

End Class
