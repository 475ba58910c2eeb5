' Saves, reloads and updates the single house (norrarix) record of the ocean master identified by
' omid, together with its package. saveHouse checks the required fields, builds a norrarix from
' the form controls and inserts it. It then stores the new id in ohid and calls savePackages and
' fill_HouseListview. fill_HouseListview loads the master's houses into lvHouse and, when there is
' exactly one, copies its sub-item columns back into the controls by position. updateHouse edits
' that record through ohid and ConsignedToId. The form-level fields omid, ohid, _cons,
' ConsignedToId and noHouse carry state between these calls.
Imports MaskedTextBox
Imports FreightUI.loadsticombos
Imports LansaVex.validation
Imports ComponentFactory.Krypton.Toolkit
Imports FreightUI.LoginForm
Imports FreightUI.modAuditTrailSystem

Partial Public Class FullLoad
    Inherits System.Windows.Forms.Form



    Private Sub saveHouse()

        ' Only the bill of lading, consignee text and gross weight are required; volume, notes and
        ' the other fields may be blank. A failure shows in lblResults and nothing is saved.
        If txtBillLading.Text = "" Or cboConsignee.Text = "" Or txtGrossWeight.Text = "" Then
            lblResults.Text = "Value Required"
            Exit Sub
        End If
        Try
            Dim mynorrarix As New LansaVex.norrarix

            Dim myoceanmaster As New LansaVex.oceanmaster(omid)

            Dim user As LansaVex.User

            'get value of selected notify

            _cons = New LansaVex.client(DirectCast(cboConsignee.SelectedItem, LansaVex.client).clientid)
            ' If no consignee is actually selected, SelectedItem is Nothing and reading clientid
            ' throws, which the Catch below turns into a message box. _cons is later reused by
            ' savePackages as the package's client.
            clientID = DirectCast(cboConsignee.SelectedItem, LansaVex.client).clientid

            user = New LansaVex.User(myuserid)
            With mynorrarix
                .billoflading = txtBillLading.Text.Trim.ToUpper
                .consignee = _cons
                ' The cast must match the list type that loadNotifyParties put into cboNotify:
                ' clients for the client radio button, shipping agents otherwise. Unlike
                ' updateHouse, there is no check for an empty notify selection here.
                If rbNotifyClient.Checked = True Then
                    .notify = DirectCast(cboNotify.SelectedItem, LansaVex.client).name
                Else
                    .notify = DirectCast(cboNotify.SelectedItem, LansaVex.shippingagent).name
                End If

                .oceanmaster = myoceanmaster
                ' A gross weight of only spaces passes the required check above, trims to "" and
                ' is stored as 0; any other text is passed on as the trimmed string.
                .weight = IIf(txtGrossWeight.Text.Trim = "", 0, txtGrossWeight.Text.Trim)
                .volume = IIf(txtVolume.Text.Trim = "", 0, txtVolume.Text.Trim)
                .notes = txtNotes.Text.Trim.ToUpper
                .JobDescription = txtJobDescription.Text
                ' container_status defaults to JType and is replaced by the job attribute only
                ' when that text is longer than one character, so a single-character entry such as
                ' "X" is ignored.
                .container_status = JType
                If cboJobAttribute.Text.Length > 1 Then
                    .container_status = cboJobAttribute.Text
                End If

                If rbNotifyAgent.Checked = True Then
                    .agentNotify = True
                Else
                    .agentNotify = False
                End If
                .user = user
                ' Every house saved through this path gets the freight terms PREPAID.
                .FreightTerms = "PREPAID"
                .ClientBLReference = txtClientBLReference.Text
                .Incotem = cboIncotem.Text
                .PlaceOfDelivery = txtDeliveryTo.Text
            End With

            Dim annorrarix As New LansaVex.norrarix
            'Consignedto
            mynorrarix.ConsignedTo = New LansaVex.client(ConsignedToId)
            ' ConsignedTo is built from the form-level ConsignedToId, which fill_HouseListview
            ' sets from a loaded row. The object created just above is replaced by whatever
            ' addnorrarix returns.
            annorrarix = mynorrarix.addnorrarix
            ' addnorrarix returns Nothing when the insert fails, and then no packages are saved.
            If annorrarix Is Nothing Then
                lblResults.Text = "Consignee saving unsuccessful"
                Worker.Start()
                lnkPackageItems.Enabled = False
            Else
                noHouse = False
                ' ohid must hold the new id before savePackages runs, because savePackages
                ' attaches the package to norrarix(ohid).
                ohid = annorrarix.norrarixid

                savePackages()
                lnkPackageItems.Enabled = True

                ' Reloading puts the saved values back into the controls through the same column
                ' mapping a later updateHouse relies on.
                fill_HouseListview()
                lblResults.Text = "Consignee saving successful"

                Worker.Start()
            End If
        Catch LoadEx As Exception
            MsgBox(LoadEx.Message.ToString, MsgBoxStyle.Information, "Save house")
        End Try
    End Sub

    ''' <summary>
    ''' Reads every house of ocean master omid. Zero houses resets the combos and sets noHouse; more
    ''' than one closes the form; exactly one is shown and copied back into the edit controls.
    ''' </summary>
    Private Sub fill_HouseListview()
        Try
            'load to ListView



            Dim myhouse As New LansaVex.norrarix
            lvHouse.Items.Clear()
            Dim omaster As New LansaVex.oceanmaster(omid)
            myhouse.oceanmaster = omaster
            Dim hArr As ArrayList = myhouse.selectnorrarixs
            If hArr Is Nothing OrElse hArr.Count = 0 Then
                loadclients()
                loadNotifyParties()
                loadpackages()
                txtDescription.Text = ""
                MsgBox("No consignee entered", MsgBoxStyle.Information, "No consignee")
                noHouse = True
                Exit Sub
            ElseIf hArr.Count > 1 Then
                ' A consolidation with several consignees is not handled here, so the exit button
                ' is clicked before the message is shown.
                btnExit.PerformClick()
                MsgBox("Consolidation, more than one consignee", MsgBoxStyle.Information, "Consolidation")
                Exit Sub
            Else
                noHouse = False
                For Each onenorrarix As LansaVex.norrarix In hArr
                    ' Sub-item positions are fixed: 1 consignee, 2 notify, 8 notes, 9 house id, 12
                    ' agentNotify, 13 container_status, 14 job description, 15 Incotem, 16 client
                    ' BL reference, 17 BL job number, 18 consigned-to name, 19 consigned-to id, 20
                    ' consignee id. Adding or removing an Add call shifts every index read below.
                    Dim lv As New ListViewItem(onenorrarix.billoflading.ToString)
                    With lv.SubItems
                        .Add(onenorrarix.consignee.name & " [ " & onenorrarix.consignee.clientnumber & " ]")
                        If onenorrarix.agentNotify = False Then
                            ' A client notify is shown with the consignee's client number, not a
                            ' number of the notify party.
                            .Add(onenorrarix.notify & " [ " & onenorrarix.consignee.clientnumber & " ]")
                            'client notify
                        Else
                            rbNotifyAgent.Checked = True
                            .Add(onenorrarix.notify)
                        End If

                        .Add(onenorrarix.trackingstatus)
                        .Add(onenorrarix.oceanmaster.mycontainertype.containertypename & " " & onenorrarix.oceanmaster.mycontainertype.containertype)
                        .Add(onenorrarix.oceanmaster.containernumber)
                        .Add(onenorrarix.weight)
                        .Add(onenorrarix.volume)
                        .Add(onenorrarix.notes)
                        .Add(onenorrarix.norrarixid)
                        .Add(onenorrarix.oceanmaster.oceanmasterid)
                        .Add(onenorrarix.agentConsignee)
                        .Add(onenorrarix.agentNotify)
                        .Add(onenorrarix.container_status)
                        .Add(onenorrarix.JobDescription)
                        .Add(onenorrarix.Incotem)
                        .Add(onenorrarix.ClientBLReference)
                        .Add(onenorrarix.BLJobNumber)
                        .Add(onenorrarix.ConsignedTo.name & " [ " & onenorrarix.ConsignedTo.clientnumber & " ]")
                        .Add(onenorrarix.ConsignedTo.clientid)
                        .Add(onenorrarix.consignee.clientid)
                    End With
                    omaster = onenorrarix.oceanmaster
                    'load to ListView
                    lvHouse.Items.Add(lv)
                Next

                If lvHouse.Items.Count = 1 Then
                    Dim item As ListViewItem = lvHouse.Items(0)
                    'consignee
                    If item.SubItems(12).Text = True Then
                        rbNotifyAgent.Checked = True
                    Else
                        rbNotifyClient.Checked = True
                    End If

                    cboConsignee.Text = item.SubItems(1).Text

                    cboIncotem.Text = item.SubItems(15).Text
                    txtClientBLReference.Text = item.SubItems(16).Text
                    lblBLJobNumber.Text = item.SubItems(17).Text

                    'notify party
                    If item.SubItems(12).Text = True Then
                        rbNotifyAgent.Checked = True
                    Else
                        rbNotifyClient.Checked = True
                    End If


                    cboNotify.Text = item.SubItems(2).Text
                    txtNotes.Text = item.SubItems(8).Text

                    txtJobDescription.Text = item.SubItems(14).Text

                    'now get other values
                    ohid = item.SubItems(9).Text

                    ConsignedToId = item.SubItems(19).Text
                    ' A consigned-to id of 0 means there is no separate consigned-to party, so the
                    ' combo is hidden and ConsignedToId falls back to the consignee. For example,
                    ' 19 = "0" and 20 = "57" gives ConsignedToId 57.
                    If CInt(item.SubItems(19).Text) = 0 Then
                        cboConsignedTo.Visible = False
                        ConsignedToId = item.SubItems(20).Text
                    End If

                    ' For example, 19 = "12" and 20 = "57" marks a different consignee and shows
                    ' the consigned-to name from column 18.
                    If CInt(item.SubItems(19).Text) <> CInt(item.SubItems(20).Text) And CInt(item.SubItems(19).Text) <> 0 Then
                        chkbxDifferentConsignee.Checked = True
                        cboConsignedTo.Text = item.SubItems(18).Text
                    End If
                    ' Only the four listed job types go to cboJobType. Any other container_status
                    ' is treated as a job attribute, which matches how the save and update methods
                    ' let cboJobAttribute override the stored value.
                    If item.SubItems(13).Text = "FULL LOAD" Or item.SubItems(13).Text = "FULL CONTAINER" Then
                        cboJobType.Text = item.SubItems(13).Text
                    ElseIf item.SubItems(13).Text = "PART CONTAINER" Then
                        cboJobType.Text = item.SubItems(13).Text

                    ElseIf item.SubItems(13).Text = "AIR WAYBILL" Then
                        cboJobType.Text = item.SubItems(13).Text
                    ElseIf item.SubItems(13).Text = "VEHICLE" Then
                        cboJobType.Text = item.SubItems(13).Text
                    Else
                        cboJobAttribute.Text = item.SubItems(13).Text
                    End If

                    'getpackages
                    fillPackage(ohid)
                    lnkListCars.Enabled = True

                End If

            End If

            Worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Fill house lv")
        End Try
    End Sub


    Private Sub loadclients()
        cb.loadAllclients(cboConsignee)
        cb.loadAllclients(cboConsignedTo)
    End Sub

    Private Sub loadpackages()
        cb.loadpackagetypes(cboPackageType)
    End Sub

    ''' <summary>
    ''' cboNotify is filled according to the radio button, the same rule the notify casts in the
    ''' save and update methods depend on. Any exception is swallowed, so the combo may keep its
    ''' previous contents.
    ''' </summary>
    Private Sub loadNotifyParties()
        Try
            If rbNotifyClient.Checked = True Then
                cb.loadAllclients(cboNotify)
            Else : cb.loadagents(cboNotify)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike saveHouse, this runs no required-field check, does not uppercase the bill of lading,
    ''' allows an empty notify, and takes container_status from cboJobType rather than JType.
    ''' Results go to lblSaveResults.
    ''' </summary>
    Private Sub updateHouse()
        Try
            Dim mynorrarix As New LansaVex.norrarix
            Dim myoceanmaster As New LansaVex.oceanmaster(omid)
            Dim cons As New LansaVex.client(DirectCast(cboConsignee.SelectedItem, LansaVex.client).clientid)
            Dim user As New LansaVex.User(myuserid)
            'get value of selected notify



            mynorrarix.norrarixid = ohid
            mynorrarix.billoflading = txtBillLading.Text.Trim
            mynorrarix.consignee = cons
            If cboNotify.Text.Length > 0 Then
                If rbNotifyClient.Checked = True Then
                    mynorrarix.notify = DirectCast(cboNotify.SelectedItem, LansaVex.client).name
                Else : mynorrarix.notify = DirectCast(cboNotify.SelectedItem, LansaVex.shippingagent).name
                End If
            Else
                mynorrarix.notify = ""
            End If


            mynorrarix.oceanmaster = myoceanmaster
            mynorrarix.weight = txtGrossWeight.Text.Trim
            mynorrarix.volume = txtVolume.Text
            mynorrarix.notes = txtNotes.Text
            mynorrarix.container_status = cboJobType.Text
            If cboJobAttribute.Text.Length > 1 Then
                mynorrarix.container_status = cboJobAttribute.Text
            End If

            If rbNotifyAgent.Checked = True Then
                mynorrarix.agentNotify = True
            Else
                mynorrarix.agentNotify = False
            End If
            mynorrarix.user = user
            mynorrarix.JobDescription = txtJobDescription.Text

            mynorrarix.Incotem = cboIncotem.Text
            mynorrarix.ClientBLReference = txtClientBLReference.Text

            mynorrarix.PlaceOfDelivery = txtDeliveryTo.Text

            mynorrarix.ConsignedTo = New LansaVex.client(ConsignedToId)


            ' On failure the method returns without clearing the form or reloading the list.
            If mynorrarix.editnorrarix = True Then
                lblSaveResults.Text = "Updating house successful"


                ' The package is updated only when lvPackage holds at most one row.
                If Not (lvPackage.Items.Count > 1) Then
                    updatePackage()
                End If

                ' Returns the form to its non-editing state: panel disabled, Add and Exit captions
                ' restored, delete disabled.
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
            Else
                lblSaveResults.Text = "Updating house unsuccessful"
                Exit Sub
            End If
            fill_HouseListview()

            Worker.Start()

        Catch Ex As Exception
            MsgBox(Ex.Message.ToString, MsgBoxStyle.Information, "Update house")
        End Try
    End Sub

    ''' <summary>
    ''' Creates one package for house ohid with client _cons. Both fields are set by saveHouse, so
    ''' this must run after a successful house insert.
    ''' </summary>
    Private Sub savePackages()
        Try

            Dim mypackage As New LansaVex.package
            Dim myhouse As New LansaVex.norrarix(ohid)


            Dim mypackageType As LansaVex.packagetype

            ' A blank package type falls back to package type id 1 and, below, to the name
            ' "PACKAGE".
            If cboPackageType.Text = "" Then
                mypackageType = New LansaVex.packagetype(1)
            Else
                mypackageType = New LansaVex.packagetype(DirectCast(cboPackageType.SelectedItem, LansaVex.packagetype).packagetypeid)
            End If

            With mypackage
                .client = _cons


                .norrarix = myhouse
                .packagetype = IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text)
                .description = txtDescription.Text.Trim.ToUpper
                .NoOfPkgs = nudNoOfPkgs.Value
                ' The default category is written into the combo itself, so the form then shows
                ' the value that was saved.
                If cboCategories.Text = "" Then
                    cboCategories.Text = "GENERAL GOODS"
                End If
                .itemcategory = cboCategories.Text
                ' A blank weight is saved as 1. Any other text is assigned as entered, and text
                ' that cannot convert throws into the Catch.
                If txtWeight.Text = "" Then
                    .weight = 1
                Else
                    .weight = txtWeight.Text
                End If
                ' The shelf, warehouse and supplier are new, unfilled objects, and the bill of
                ' lading text doubles as the serial number.
                .Shelf = New LansaVex.warehouseshelf
                .MyWarehouse = New LansaVex.warehouse
                .supplier = New LansaVex.shippingagent
                .SerialNumber = txtBillLading.Text
                .NoOfLocations = 1

                .MyUser = New LansaVex.User(myuserid)
                .DateReceived = dtpDateReceived1.Value.Date
                .placeofdelivery = txtDeliveryTo.Text
            End With
            'save packages
            Dim parr As New ArrayList
            ' addpackage returns the resulting package list. An empty list counts as failure; if
            ' the result were Nothing, reading Count would throw and the Catch would show the
            ' message.
            parr = mypackage.addpackage
            If parr.Count = 0 Then
                lblSaveResults.Text = "Package Save Unsuccessful"
                lnkMorePkgs.Enabled = False
            Else

                lvPackage.Items.Clear()
                For Each pkg As LansaVex.package In parr
                    Dim lv As New ListViewItem(pkg.client.name)
                    With lv.SubItems
                        .Add(pkg.packagetype.ToString)
                        .Add(pkg.description)
                        .Add(pkg.packagestatus)
                        .Add(pkg.packageid)
                        .Add(pkg.placeofdelivery)
                        .Add(pkg.placeofreceipt)
                        .Add(pkg.weight)
                        .Add(pkg.NoOfPkgs)
                        .Add(pkg.itemcategory)
                    End With

                    'attach object 
                    lv.Tag = pkg

                    lvPackage.Items.Add(lv)

                Next

                lblSaveResults.Text = "Package Save Successful"
                lnkMorePkgs.Enabled = True

                contain_item = 1

                Worker.Start()
                If lvPackage.Items.Count = 1 Then
                    Dim item As ListViewItem = lvPackage.Items(0)
                    ' Sub-item 4 is packageid, because the row's own text is the client name and
                    ' the sub-items follow in the order they are added above.
                    pkgid = item.SubItems(4).Text
                End If
                ' These selection ids are reset after every successful package save.
                _clientID = 0 'client
                _shipLineID = 0 'shippingline
                _portID = 0  'port
                _shipperID = 0 'shipper
                _vesID = 0 'vessel
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Save package")
        End Try
    End Sub

End Class
