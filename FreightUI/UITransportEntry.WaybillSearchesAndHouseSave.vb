' Searches shipment records three ways and shows the results in lvResults: ocean masters by a
' sailing-date range, waybills by bill of lading, and waybills by container number. Each row's Tag
' holds its record. When exactly one row comes back, fixed sub-item columns are copied into the
' entry controls, the form-level ids (omid, waybillid, ohid) are set, and btnAdd switches to Edit;
' otherwise the inputs are reset and btnAdd offers Add. The waybill searches then call
' fill_HouseListview, which lists the house records for the current omid in lvHouse and loads a
' lone house's consignee details and packages. saveHouse adds a house under omid, keeps its new id
' in ohid and refreshes that list, and Worker.Start is called after the fills and saves.
Imports LansaVex

Partial Public Class UITransportEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists ocean masters whose sailing date falls in the given range for the form's current
    ''' direction. The OceanMaster built here is only a carrier for the selectmasterbysailingdate
    ''' call; its field values are not shown to the user.
    ''' </summary>
    Private Sub fill_Listview3(ByVal mdate1 As Date, ByVal mdate2 As Date)
        Dim x As Integer = 0
        Dim master As New OceanMaster(0, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        lvResults.Items.Clear()
        Try
            Dim masters = master.selectmasterbysailingdate(mdate1, mdate2, direction)
            Dim listitem As ListViewItem
            For Each rp As OceanMaster In masters
                ' The item text is sub-item 0, so each later Add lands at the next index: voyage
                ' is 1, noofunits 5, sailingdate 6, containernumber 9, portofdischarge 12,
                ' oceanmasterid 18 and the container type text 19.
                listitem = New ListViewItem(rp.billoflading.ToString)
                With listitem.SubItems
                    .Add(rp.voyage.ToString)
                    .Add(rp.portofloading.name)
                    .Add(rp.eta)
                    .Add(rp.bookingnumber)
                    .Add(rp.noofunits)
                    .Add(rp.sailingdate.ToString)
                    .Add(rp.grossweight)
                    .Add(rp.volume.ToString)
                    .Add(rp.containernumber.ToString)
                    .Add(rp.shippingline.name.ToString)
                    .Add(rp.loadingterminal.name)
                    .Add(rp.portofdischarge.name)
                    .Add(rp.mastervessel.name.ToString)
                    .Add(rp.forwardingagent.name.ToString)
                    .Add(rp.destinationagent.name.ToString)
                    .Add(rp.destshipsagent.name.ToString)
                    .Add(rp.direction.ToString)
                    .Add(rp.oceanmasterid.ToString)
                    ' Container type is shown as name and type joined by a space, and the same
                    ' text is later written into cboContainerType.
                    .Add(rp.mycontainertype.containertypename & " " & rp.mycontainertype.containertype)
                    .Add(rp.sealnumber)
                    .Add(rp.CEPSRotation)
                    .Add(rp.dischargeterminal.name)
                    .Add(rp.dischargeterminal.terminalCode)
                    .Add(rp.portoftransit.name)
                    .Add(rp.portoftransit.code)
                    .Add(rp.portofdischarge.code)
                    .Add(rp.rotationDate)
                End With
                listitem.Tag = rp
                ' Me.Tag is overwritten on every pass, so after the loop it holds the last listed
                ' master, or keeps its old value when nothing was found.
                Me.Tag = rp

                lvResults.Items.Add(listitem)
                x += 1
            Next


            ' Exactly one hit uses the singular wording; zero and several both use the plural,
            ' e.g. "0 Records Found".
            If x = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = x & " Records Found"
            End If

            Worker.Start()
            Dim litm As ListViewItem
            ' The sub-item indexes read below must match the Add order above; inserting or
            ' removing a column shifts every index after it.
            If lvResults.Items.Count = 1 Then
                litm = lvResults.Items(0)
                txtBillLading.Text = litm.Text
                cboPortOfLoading.Text = litm.SubItems(2).Text
                nudNoOfUnits.Text = litm.SubItems(5).Text
                ' The sailing date goes through its ToString text and back through CDate, so the
                ' round trip depends on the current culture formatting and parsing a date the same
                ' way.
                dtpSailingDate.Value = CDate(litm.SubItems(6).Text)
                txtContainerNo.Text = litm.SubItems(9).Text
                cboPortOfDischarge.Text = litm.SubItems(12).Text

                lblId.Text = litm.SubItems(18).Text
                ' omid is taken from the row's oceanmasterid column; fill_HouseListview and
                ' saveHouse both build their OceanMaster from this field.
                omid = litm.SubItems(18).Text
                cboContainerType.Text = litm.SubItems(19).Text
                litm = Nothing
                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                ' Zero or several results leave nothing to edit, so the inputs are reset and the
                ' button is set to add a new record.
                cleaner()
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Finds waybills by bill of lading. txtSearch.Text travels as the fifth OceanMaster argument,
    ''' next to the current omid, inside a placeholder waybill that is the only input to
    ''' selectwaybillByBillofLading.
    ''' </summary>
    Private Sub fill_Listview2()
        Dim x As Integer = 0
        Dim wbill As New waybill(0, New OceanMaster(omid, Nothing, "", Nothing, txtSearch.Text, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), Nothing, "", "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, "")
        lvResults.Items.Clear()
        Try
            Dim mywbills = wbill.selectwaybillByBillofLading()
            ' A Nothing result leaves lvResults empty and returns before lblResults or the buttons
            ' are touched.
            If mywbills Is Nothing Then Exit Sub
            Dim listitem As ListViewItem
            For Each rp As waybill In mywbills
                ' Waybill columns by index: 0 bill of lading, 1 container number, 2 container
                ' type, 3 sailing date, 4 units, 5 origin, 6 destination, 8 vehicle registration,
                ' 9 loaded-by name, 15 waybillid, 16 oceanmasterid, 17 norrarixid, 18 driver name.
                listitem = New ListViewItem(rp.oceanmaster.billoflading)
                With listitem.SubItems
                    .Add(rp.oceanmaster.containernumber)
                    .Add(rp.oceanmaster.mycontainertype.containertypename & " " & rp.oceanmaster.mycontainertype.containertype)
                    .Add(rp.oceanmaster.sailingdate)
                    .Add(rp.oceanmaster.noofunits)
                    .Add(rp.Origin.destinationName)
                    .Add(rp.Destination.destinationName)
                    .Add(rp.drvLicense)
                    .Add(rp.vehReg)
                    .Add(rp.LoadedBy.Name)

                    .Add(rp.client.name)
                    .Add(rp.Package.packagetype)
                    .Add(rp.norrarix.notes)
                    .Add(rp.Package.description)
                    .Add(rp.Package.NoOfPkgs)
                    .Add(rp.waybillid)
                    .Add(rp.oceanmaster.oceanmasterid)
                    .Add(rp.norrarix.norrarixid)
                    .Add(rp.drvname)

                End With
                listitem.Tag = rp
                ' As in the master search, Me.Tag ends up on the last waybill listed.
                Me.Tag = rp

                lvResults.Items.Add(listitem)
                x += 1
            Next


            If x = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = x & " Records Found"
            End If

            Worker.Start()
            If lvResults.Items.Count = 1 Then
                Dim litm As ListViewItem
                litm = lvResults.Items(0)
                txtBillLading.Text = litm.Text
                ' Origin and destination names fill the loading and discharge port combos, so they
                ' come from sub-items 5 and 6 here rather than from port columns.
                cboPortOfLoading.Text = litm.SubItems(5).Text
                ' The text is converted implicitly to the NumericUpDown value; a value outside the
                ' control's Minimum to Maximum range raises an exception, which the Catch below
                ' shows in a message box.
                nudNoOfUnits.Value = litm.SubItems(4).Text
                dtpSailingDate.Value = CDate(litm.SubItems(3).Text)
                txtContainerNo.Text = litm.SubItems(1).Text

                cboPortOfDischarge.Text = litm.SubItems(6).Text
                ' ohid, waybillid and omid come from columns 17, 15 and 16, the norrarix, waybill
                ' and ocean master ids of the selected row.
                ohid = litm.SubItems(17).Text
                waybillid = litm.SubItems(15).Text
                omid = litm.SubItems(16).Text
                cboContainerType.Text = litm.SubItems(2).Text
                cboDriver.Text = litm.SubItems(18).Text
                CboCarNumber.Text = litm.SubItems(8).Text
                cboEmployees.Text = litm.SubItems(9).Text
                ' Keeps the driver name as loaded, separate from cboDriver, which the user can
                ' change afterwards.
                oldDriverName = litm.SubItems(18).Text

                ' This must run after omid is set, because fill_HouseListview looks up houses for
                ' that omid.
                fill_HouseListview()
                litm = Nothing

                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                cleaner()
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If

        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Bill of lading search")
        End Try
    End Sub
    ''' <summary>
    ''' Same flow and column layout as fill_Listview2, but it searches by container number:
    ''' txtSearchContainerNo.Text is the nineteenth OceanMaster argument, omid is passed as 0, and
    ''' selectwaybillByContainerNo does the lookup.
    ''' </summary>
    Private Sub fill_Listview3()
        Dim x As Integer = 0
        Dim wbill As New waybill(0, New OceanMaster(0, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, txtSearchContainerNo.Text, Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), Nothing, "", "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, "")
        lvResults.Items.Clear()
        Try
            Dim mywbills = wbill.selectwaybillByContainerNo()
            ' A Nothing result returns early with the list cleared and the count label unchanged.
            If mywbills Is Nothing Then Exit Sub
            Dim listitem As ListViewItem
            For Each rp As waybill In mywbills
                listitem = New ListViewItem(rp.oceanmaster.billoflading)
                With listitem.SubItems
                    .Add(rp.oceanmaster.containernumber)
                    .Add(rp.oceanmaster.mycontainertype.containertypename & " " & rp.oceanmaster.mycontainertype.containertype)
                    .Add(rp.oceanmaster.sailingdate)
                    .Add(rp.oceanmaster.noofunits)
                    .Add(rp.Origin.destinationName)
                    .Add(rp.Destination.destinationName)
                    .Add(rp.drvLicense)
                    .Add(rp.vehReg)
                    .Add(rp.LoadedBy.Name)

                    .Add(rp.client.name)
                    .Add(rp.Package.packagetype)
                    .Add(rp.norrarix.notes)
                    .Add(rp.Package.description)
                    .Add(rp.Package.NoOfPkgs)
                    .Add(rp.waybillid)
                    .Add(rp.oceanmaster.oceanmasterid)
                    .Add(rp.norrarix.norrarixid)
                    .Add(rp.drvname)

                End With
                listitem.Tag = rp
                Me.Tag = rp

                lvResults.Items.Add(listitem)
                x += 1
            Next


            If x = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = x & " Records Found"
            End If

            Worker.Start()
            ' A single waybill fills the form exactly as in the bill-of-lading search, with the
            ' same column indexes.
            If lvResults.Items.Count = 1 Then
                Dim litm As ListViewItem
                litm = lvResults.Items(0)
                txtBillLading.Text = litm.Text
                cboPortOfLoading.Text = litm.SubItems(5).Text
                nudNoOfUnits.Value = litm.SubItems(4).Text
                dtpSailingDate.Value = CDate(litm.SubItems(3).Text)
                txtContainerNo.Text = litm.SubItems(1).Text

                cboPortOfDischarge.Text = litm.SubItems(6).Text
                ohid = litm.SubItems(17).Text
                waybillid = litm.SubItems(15).Text
                omid = litm.SubItems(16).Text
                cboContainerType.Text = litm.SubItems(2).Text
                cboDriver.Text = litm.SubItems(18).Text
                CboCarNumber.Text = litm.SubItems(8).Text
                cboEmployees.Text = litm.SubItems(9).Text
                oldDriverName = litm.SubItems(18).Text

                ' Loads the house record for the omid set two lines above.
                fill_HouseListview()
                litm = Nothing

                btnAdd.Enabled = True
                btnAdd.Text = "&Edit"
            Else
                cleaner()
                btnAdd.Enabled = True
                btnAdd.Text = "&Add"
            End If

        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Container number search")
        End Try

    End Sub

    ''' <summary>
    ''' Resets the entry fields to blanks and a unit count of 1, and reloads the combos through
    ''' loadcombos. lblId goes back to 0, the value shown when no master is selected.
    ''' </summary>
    Private Sub cleaner()
        txtBillLading.Text = ""
        nudNoOfUnits.Text = 1
        lblId.Text = 0
        txtContainerNo.Text = ""
        loadcombos()
        txtDescription.Text = ""
        nudNoOfPkgs.Value = 1
        txtDescription.Text = ""
        txtNotes.Text = ""
        nudNoOfUnits.Value = 1
        loadcombos()
    End Sub

    ''' <summary>
    ''' Blanks only controls that sit directly in pnlMain and whose runtime type is exactly
    ''' StiComboBox; the GetType comparison skips subclasses and controls nested in child
    ''' containers.
    ''' </summary>
    Private Sub clear()
        Dim x As Control
        Dim txt As New TextBox
        Dim cb As New Stimulsoft.Controls.StiComboBox
        For Each x In pnlMain.Controls
            If x.GetType = cb.GetType Then
                x.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Creates a house record under the current master. Both the bill of lading and the consignee
    ''' text must be non-empty, or only lblMessage is set and nothing is saved.
    ''' </summary>
    Private Sub saveHouse()
        If txtBillLading.Text = "" Or cboConsignee.Text = "" Then
            lblMessage.Text = "Value Required"
        Else
            Try
                ' A placeholder norrarix with id 0; its relevant fields are set one by one below
                ' before addnorrarix is called.
                Dim house As New norrarix(0, Nothing, "", Nothing, "", 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                ' Carries the current omid so the new house is attached to the master loaded by
                ' the last search.
                Dim mastr As New OceanMaster(omid, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                ' The consignee is identified by the form's clID field; the text in cboConsignee
                ' is not used beyond the empty check above.
                _cons = New client(clID, "", "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0)
                ' The saving user is identified only by myuserid; the remaining arguments are
                ' fixed flag values.
                Dim newUser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                ' Bill of lading and notes are trimmed and upper-cased before saving, e.g. " ab12
                ' " becomes "AB12".
                house.billoflading = txtBillLading.Text.Trim.ToUpper
                house.consignee = _cons
                ' This needs a client selected in cboNotify. With none, SelectedItem is Nothing,
                ' reading .name throws, and the Catch reports the save as unsuccessful.
                house.notify = DirectCast(cboNotify.SelectedItem, client).name
                house.oceanmaster = mastr
                house.weight = 0.0
                house.volume = 0.0
                house.notes = txtNotes.Text.Trim.ToUpper
                ' Houses created from this form are always saved with the status TRANSPORT and
                ' zero weight and volume.
                house.container_status = "TRANSPORT"
                house.user = newUser
                Dim _res As New norrarix(0, Nothing, "", Nothing, "", 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                ' The norrarix created on the line above is discarded; only the object returned by
                ' addnorrarix is used.
                _res = house.addnorrarix()
                ' A Nothing return is treated as a failed save, with the same message the Catch
                ' shows but no message box.
                If _res Is Nothing Then
                    lblMessage.Text = "Consignee saving unsuccessful"
                    Worker.Start()
                Else
                    ' noHouse is cleared because a house now exists for this master;
                    ' fill_HouseListview sets it to 1 when none is found.
                    noHouse = 0
                    ' ohid takes the new house id before savePackages and the list refresh run.
                    ohid = _res.norrarixid
                    savePackages()
                    fill_HouseListview()
                    lblMessage.Text = "Consignee saving successful"
                    Worker.Start()
                End If

            Catch ex As Exception
                lblMessage.Text = "Consignee saving unsuccessful"
                MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Save consignee")
                Worker.Start()
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Lists the house records of the master in omid. The placeholder norrarix only carries that
    ''' master into selectnorrarixs.
    ''' </summary>
    Private Sub fill_HouseListview()
        Try
            Dim houses As ArrayList
            Dim myhouse As New norrarix(0, Nothing, "", Nothing, "", 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            lvHouse.Items.Clear()
            Dim mymaster As New OceanMaster(omid, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            myhouse.oceanmaster = mymaster
            houses = myhouse.selectnorrarixs
            ' A Nothing result returns silently, leaving lvHouse cleared.
            If houses Is Nothing Then Exit Sub
            ' With no house yet, the consignee and package combos are reloaded so one can be
            ' entered, and noHouse = 1 records that state.
            If houses.Count = 0 Then
                loadclients()
                loadpackages()
                txtDescription.Text = ""
                MsgBox("No consignee entered", MsgBoxStyle.Information, "No consignee")
                noHouse = 1
                Exit Sub
            End If
            ' Several houses under one master are a consolidation, which this form does not edit:
            ' btnExit is clicked first and then the message is shown.
            If houses.Count > 1 Then
                btnExit.PerformClick()
                MsgBox("Consolidation, more than one consignee", MsgBoxStyle.Information, "Consolidation")
                Exit Sub
            End If
            noHouse = 0
            For Each rh As norrarix In houses
                Dim listi As New ListViewItem(rh.billoflading.ToString)
                With listi.SubItems
                    .Add(rh.consignee.name & " [ " & rh.consignee.clientnumber & " ]")
                    ' A notify party that is not an agent is shown with the consignee's client
                    ' number appended, e.g. "N [ 42 ]"; an agent notify is shown bare.
                    If Not rh.agentNotify Then
                        .Add(rh.notify & " [ " & rh.consignee.clientnumber & " ]")
                    Else
                        .Add(rh.notify)
                    End If

                    .Add(rh.trackingstatus)
                    .Add(rh.oceanmaster.mycontainertype.containertypename & " " & rh.oceanmaster.mycontainertype.containertype)
                    .Add(rh.oceanmaster.containernumber)
                    .Add(rh.weight)
                    .Add(rh.volume)
                    .Add(rh.notes)
                    ' Column 9 holds norrarixid, which becomes ohid when a single house is listed.
                    .Add(rh.norrarixid)
                    .Add(rh.oceanmaster.oceanmasterid)
                    .Add(rh.agentConsignee)
                    .Add(rh.agentNotify)
                    .Add(rh.container_status)
                End With
                mymaster = rh.oceanmaster
                lvHouse.Items.Add(listi)
            Next
            ' Only one house can reach this point, so its consignee, notify and notes fill the
            ' form and fillPackage loads its packages by ohid passed as text.
            If lvHouse.Items.Count = 1 Then
                Dim lit As ListViewItem
                lit = lvHouse.Items(0)
                cboConsignee.Text = lit.SubItems(1).Text
                cboNotify.Text = lit.SubItems(2).Text
                txtNotes.Text = lit.SubItems(8).Text
                ohid = lit.SubItems(9).Text
                lit = Nothing
                fillPackage(CStr(ohid))
            End If
            Worker.Start()

        Catch ex As Exception
            ' As in the search fills, failures here are shown to the user.
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Fill house lv")
        End Try
    End Sub
    ''' <summary>
    ''' Fills cboConsignee with every client through loadsticombos.
    ''' </summary>
    Private Sub loadclients()
        Dim loader As New loadsticombos
        loader.loadAllclients(cboConsignee)
    End Sub
    ''' <summary>
    ''' Fills cboPackageType with the package types through loadsticombos.
    ''' </summary>
    Private Sub loadpackages()
        Dim loader As New loadsticombos
        loader.loadpackagetypes(cboPackageType)
    End Sub
End Class
