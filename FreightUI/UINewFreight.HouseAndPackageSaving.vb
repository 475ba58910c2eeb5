' Loads, edits and saves the house record and packages that belong to the current ocean master,
' and runs the form's Add/Edit/Save/Update button cycle. fill_HouseListview lists the houses for
' omid, and when there is one it sets ohid and calls fillPackage, which lists that house's
' packages and, for a single package, sets pkgid and fills the package editors. updateHouse and
' updatePackage write the edited values back using those ids, while savePackages adds a new
' package under ohid. The fields omid, ohid, pkgid and _cons carry state between these steps, and
' most paths restart the Worker timer, whose tick clears the three status labels.
Imports System.Collections.Generic
Imports LansaVex
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports Spire.Barcode
Partial Public Class UINewFreight
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds lvHouse from the houses that selectnorrarixs returns for ocean master omid. There
    ''' are three outcomes: no house (reload combos, set noHouse), several houses (leave the form),
    ''' or exactly one (list it and load its packages).
    ''' </summary>
    Private Sub fill_HouseListview()
        Try
            Dim oh As New LansaVex.norrarix
            Dim ohList As ArrayList
            lvHouse.Items.Clear()
            Dim oh2 As New LansaVex.OceanMaster(omid)
            oh.oceanmaster = oh2
            ' The query reads oh.oceanmaster, so the master must be assigned on the line above
            ' before this call.
            ohList = oh.selectnorrarixs
            ' Nothing and an empty list are handled the same way: the combos are reloaded, the
            ' description is cleared and noHouse is set to True before returning.
            If ohList Is Nothing OrElse ohList.Count = 0 Then
                loadclients()
                loadNotifyParties()
                loadpackages()
                Me.txtDescription.Text = ""
                MsgBox("No consignee entered", MsgBoxStyle.Information, "No consignee")
                noHouse = True
                Exit Sub
            ElseIf ohList.Count > 1 Then
                ' PerformClick runs btnExit_Click. If the caption is "E&xit" the form closes; with
                ' any other caption the form is reset to Add mode instead. The message box is
                ' shown afterwards either way.
                btnExit.PerformClick()
                MsgBox("Consolidation, more than one consignee", MsgBoxStyle.Information, "Consolidation")
                Exit Sub
            Else
                noHouse = False
            End If
            For Each house As LansaVex.norrarix In ohList
                ' The subitem order below fixes the indexes read further down: 1 is consignee, 8
                ' is notes and 9 is norrarixid. Reordering these Add calls breaks those reads.
                Dim lvi As New ListViewItem(house.billoflading.ToString)
                With lvi.SubItems
                    .Add(house.consignee.name & " [ " & house.consignee.clientnumber & " ]")
                    ' When agentNotify is False, the consignee's client number is added to the
                    ' notify text, for example "X [ 123 ]". Otherwise the notify text is shown as
                    ' stored.
                    If house.agentNotify = False Then
                        .Add(house.notify & " [ " & house.consignee.clientnumber & " ]")
                    Else
                        .Add(house.notify)
                    End If
                    .Add(house.trackingstatus)
                    .Add(house.oceanmaster.mycontainertype.containertypename & " " & house.oceanmaster.mycontainertype.containertype)
                    .Add(house.oceanmaster.containernumber)
                    .Add(house.weight)
                    .Add(house.volume)
                    .Add(house.notes)
                    .Add(house.norrarixid)
                    .Add(house.oceanmaster.oceanmasterid)
                    .Add(house.agentConsignee)
                    .Add(house.agentNotify)
                    .Add(house.container_status)
                End With

                oh2 = house.oceanmaster
                lvHouse.Items.Add(lvi)
            Next
            ' Several houses already exited above, so this branch runs whenever the loop added the
            ' single house.
            If lvHouse.Items.Count = 1 Then
                Dim th As New norrarix
                Dim lviItem As ListViewItem = lvHouse.Items(0)
                cboConsignee.Text = lviItem.SubItems(1).Text
                txtNotes.Text = lviItem.SubItems(8).Text
                ' ohid must be set here, because fillPackage, updateHouse, updatePackage and
                ' savePackages all use it as the house id.
                ohid = CInt(lviItem.SubItems(9).Text)

                fillPackage(ohid)
                ' A result of exactly 1 checks the temporary-job box; any other value clears it.
                If th.SelecttemporaryJobNumber(ohid) = 1 Then

                    chkbxTempJob.Checked = True
                Else
                    chkbxTempJob.Checked = False
                End If
            End If
            ' Starting Worker schedules its tick, which blanks lblMessage, lblResults and
            ' lblSaveResults and then stops the timer.
            Worker.Start()


        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Fill house lv")
        End Try
    End Sub

    ''' <summary>
    ''' Fills cboConsignee with every client through loadsticombos. updateHouse and updatePackage
    ''' later cast its SelectedItem to client.
    ''' </summary>
    Private Sub loadclients()
        Dim lc As New loadsticombos
        lc.loadAllclients(cboConsignee)
    End Sub
    Private Sub loadpackages()
        Dim lc As New loadsticombos
        lc.loadpackagetypes(cboPackageType)
    End Sub
    Private Sub loadNotifyParties()
    End Sub
    ''' <summary>
    ''' Writes the form's house fields back to record ohid under master omid. container_status
    ''' "FREIGHT", agentNotify False and PlaceOfDelivery "DIRECT" are fixed values. On success the
    ''' form returns to Add mode and the house list is reloaded.
    ''' </summary>
    Private Sub updateHouse()
        Try
            Dim hw As New norrarix
            Dim om As New OceanMaster(omid)
            ' If no consignee is selected, the CType result is Nothing and reading clientid
            ' throws. The Catch below reports that in a message box.
            Dim _consignee As New client(CType(cboConsignee.SelectedItem, LansaVex.client).clientid)
            Dim _user As New User(ModMain.myuserid)

            hw.norrarixid = ohid
            hw.billoflading = txtBillLading.Text.Trim
            hw.consignee = _consignee
            hw.oceanmaster = om
            ' CDec throws on empty or non-numeric weight or volume text, so nothing is saved and
            ' the Catch shows the message.
            hw.weight = CDec(txtGrossWeight.Text.Trim)
            hw.volume = CDec(txtVolume.Text)
            hw.notes = txtNotes.Text
            hw.container_status = "FREIGHT"
            hw.agentNotify = False
            hw.PlaceOfDelivery = "DIRECT"
            hw.user = _user
            ' As on save, the house is consigned to its consignee (editnorrarix reads ConsignedTo).
            hw.ConsignedTo = _consignee
            If hw.editnorrarix Then
                lblSaveResults.Text = "Updating house successful"
                ' With exactly one package, updatePackage writes the package editors back to
                ' pkgid.
                If lvPackage.Items.Count > 1 Then
                    ' With more than one package, packages are edited in the package list
                Else
                    updatePackage()
                End If
                ' An unchecked temporary-job box removes the temporary job through DeleteTempJob;
                ' a checked box leaves it as it is.
                If chkbxTempJob.Checked = True Then
                Else
                    DeleteTempJob()
                End If
                pnlMain.Enabled = False
                Me.btnAdd.Text = "&Add"
                Me.btnExit.Text = "E&xit"
                btnDelete.Enabled = False
            Else
                lblSaveResults.Text = "Updating house unsuccessful"
                Exit Sub
            End If
            ' Reloading the house list also reloads the packages and resets ohid and pkgid from
            ' the stored data.
            fill_HouseListview()
            Worker.Start()

        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Update house")
        End Try
    End Sub

    ''' <summary>
    ''' Adds one package, built from the package editors, to house ohid. addpackage returns a list
    ''' of packages, and that list replaces lvPackage; an empty list is treated as a failed save.
    ''' </summary>
    Private Sub savePackages()
        Try
            Dim pk As New package
            Dim mhouse As New norrarix(ohid)
            Dim myPackages As ArrayList
            Dim myPackagetype As packagetype

            If Me.cboPackageType.Text = "" Then
                myPackagetype = New packagetype(1)
            Else
                myPackagetype = New packagetype(CType(cboPackageType.SelectedItem, packagetype).packagetypeid)
            End If
            pk.client = _cons
            pk.norrarix = mhouse
            ' An empty package type combo falls back to the text "PACKAGE".
            pk.packagetype = IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text)
            pk.description = txtDescription.Text.Trim.ToUpper
            pk.NoOfPkgs = Convert.ToInt32(nudNoOfPkgs.Value)
            pk.itemcategory = cboCategories.Text
            ' A blank weight is stored as "1"; any other text is passed on unchecked as a string.
            If txtWeight.Text = "" Then
                pk.weight = CStr(1)
            Else
                pk.weight = Me.txtWeight.Text
            End If
            pk.Shelf = New warehouseshelf()
            pk.MyWarehouse = New warehouse()
            pk.supplier = New shippingagent()
            pk.DateReceived = Now.Date
            pk.MyUser = New User(myuserid)
            myPackages = New ArrayList
            myPackages = pk.addpackage
            If myPackages.Count = 0 Then
                lblSaveResults.Text = "Package Save Unsuccessful"
            Else
                ' Subitems are added in this order: 1 type, 2 description, 3 status, 4 packageid,
                ' 5 delivery, 6 receipt, 7 weight, 8 count, 9 category. This matches fillPackage,
                ' which reads back by these indexes.
                Me.lvPackage.Items.Clear()
                For Each pack As LansaVex.package In myPackages
                    Dim lvi As New ListViewItem(pack.client.name)
                    With lvi.SubItems
                        .Add(pack.packagetype.ToString)
                        .Add(pack.description)
                        .Add(pack.packagestatus)
                        .Add(pack.packageid)
                        .Add(pack.placeofdelivery)
                        .Add(pack.placeofreceipt)
                        .Add(pack.weight)
                        .Add(pack.NoOfPkgs)
                        .Add(pack.itemcategory)

                    End With
                    lvi.Tag = pack
                    lvPackage.Items.Add(lvi)
                Next
                lblSaveResults.Text = "Package Save Successful"
                contain_item = 1
                Worker.Start()
                ' With one package listed, pkgid is taken from subitem 4 (packageid) so that a
                ' later updatePackage edits that row.
                If lvPackage.Items.Count = 1 Then
                    Dim lviItem As ListViewItem = lvPackage.Items(0)
                    pkgid = CInt(lviItem.SubItems(4).Text)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Save package")
        End Try

    End Sub
    ''' <summary>
    ''' Lists the packages of the house whose id is passed as text. CInt converts it back, and
    ''' non-numeric text throws into the Catch. Each row's Tag holds its package object.
    ''' </summary>
    Private Sub fillPackage(ByVal value As String)
        Try
            Dim counter As Integer = 0
            Dim packages As ArrayList

            Dim pkg As New LansaVex.package
            lvPackage.Items.Clear()
            packages = pkg.selectpackagebyhouseid(CInt(value))
            For Each pack As LansaVex.package In packages
                Dim lvi As New ListViewItem(pack.client.name)
                With lvi.SubItems
                    .Add(pack.packagetype.ToString)
                    .Add(pack.description)
                    .Add(pack.packagestatus)
                    .Add(pack.packageid)
                    .Add(pack.placeofdelivery)
                    .Add(pack.placeofreceipt)
                    .Add(pack.weight)
                    .Add(pack.NoOfPkgs)
                    .Add(pack.itemcategory)
                End With
                lvi.Tag = pack
                lvPackage.Items.Add(lvi)
            Next
            Worker.Start()
            ' A single package is copied back into the editors, using the subitem indexes set by
            ' the Add order above.
            If lvPackage.Items.Count = 1 Then
                Dim lviItem As ListViewItem = lvPackage.Items(0)
                Me.cboPackageType.Text = lviItem.SubItems(1).Text
                Me.txtDescription.Text = lviItem.SubItems(2).Text
                pkgid = CInt(lviItem.SubItems(4).Text)

                Me.cboCategories.Text = lviItem.SubItems(9).Text
                ' Assigning the count to nudNoOfPkgs throws if the value lies outside the
                ' control's Minimum to Maximum range, and the Catch then shows the error.
                Me.nudNoOfPkgs.Value = CDec(lviItem.SubItems(8).Text)
                Me.txtWeight.Text = lviItem.SubItems(7).Text

            Else
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Fill Package")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the package editors over package pkgid for house ohid. It also sets _cons to the
    ''' selected consignee, which savePackages later assigns as the package client.
    ''' </summary>
    Private Sub updatePackage()
        Try
            Dim pk As New LansaVex.package
            Dim pl As New LansaVex.package(Me.pkgid)
            Dim us As New LansaVex.User(ModMain.myuserid)
            Dim oh As New LansaVex.norrarix(ohid)
            _cons = New LansaVex.client(CType(cboConsignee.SelectedItem, LansaVex.client).clientid)
            pk.packageid = pkgid
            pk.client = _cons
            pk.norrarix = oh
            pk.packagetype = IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text)

            pk.description = txtDescription.Text.ToUpper

            pk.itemcategory = cboCategories.Text

            pk.NoOfPkgs = Convert.ToInt32(nudNoOfPkgs.Value)
            If txtWeight.Text = "" Then
                pk.weight = CStr(1)
            Else
                pk.weight = Me.txtWeight.Text
            End If
            pk.Shelf = New warehouseshelf()
            pk.MyWarehouse = New warehouse()
            pk.supplier = New shippingagent()
            pk.DateReceived = Now.Date()

            If pk.editpackage Then
                lblSaveResults.Text = "Updating package successful"
            Else
                lblSaveResults.Text = "Updating package unsuccessfull"
                ' Worker is started on the failure path too, so the failure text is cleared like
                ' the success text.
                Worker.Start()
                Exit Sub
            End If
            Worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Update packager")
        End Try

    End Sub

    ''' <summary>
    ''' The button's caption drives a state cycle: Add changes to Save, Edit changes to Update, and
    ''' Save and Update do the work, calling saveInfo or updateInfo.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            Select Case Me.btnAdd.Text
                Case "&Add"
                    Me.pnlMain.Enabled = True
                    Me.btnAdd.Text = "&Save"
                    Me.btnAdd.ImageIndex = 5
                    Me.txtBillLading.Focus()
                    Me.btnExit.Text = "&Cancel"
                    Me.btnExit.ImageIndex = 3
                    Me.lvResults.Enabled = False
                    Me.dtpETA.ResetText()
                    btnDelete.Enabled = False
                    cleaner()
                    ' Zeroing the ids means the next save creates new records instead of editing
                    ' the ones loaded before.
                    omid = 0
                    ohid = 0
                    pkgid = 0
                    itmid = 0
                    vtransit = False
                Case "&Edit"
                    Me.pnlMain.Enabled = True
                    Me.btnAdd.Text = "&Update"
                    Me.btnAdd.ImageIndex = 6
                    Me.txtBillLading.Focus()
                    Me.btnExit.Text = "&Cancel"
                    Me.btnExit.ImageIndex = 3
                    Me.lvResults.Enabled = False
                    vtransit = False
                Case "&Update"
                    updateInfo()
                    Worker.Start()
                Case "&Save"
                    ' A port of loading equal to the port of discharge is rejected only when it is
                    ' non-empty. Two empty ports still go on to saveInfo.
                    If cboPortOfLoading.Text = cboPortOfDischarge.Text And cboPortOfLoading.Text <> "" Then
                        lblResults.Text = "Port of loading cannot be the same as port of discharge"
                        Worker.Start()
                        Exit Sub
                    Else
                        saveInfo()
                    End If
                    Worker.Start()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Button")
        End Try
    End Sub

    ''' <summary>
    ''' Each Worker.Start leads to one tick. The tick clears the status labels and stops the timer,
    ''' so the labels are cleared once per start.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Worker.Tick
        Me.lblMessage.Text = ""
        Me.lblResults.Text = ""
        Me.lblSaveResults.Text = ""
        Me.Worker.Stop()
    End Sub

    ''' <summary>
    ''' The "E&amp;xit" caption closes the form. Any other caption, such as "&amp;Cancel", clears
    ''' the editors and error messages and returns the buttons to Add mode.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            Select Case Me.btnExit.Text
                Case "E&xit"
                    Me.Close()
                Case Else
                    cleaner()
                    ClearErrorMessages()
                    Me.pnlMain.Enabled = False
                    Me.btnAdd.Text = "&Add"
                    Me.btnAdd.ImageIndex = 0
                    Me.btnAdd.Enabled = True
                    Me.btnExit.Text = "E&xit"
                    Me.btnExit.ImageIndex = 8
                    chkbxTempJob.Checked = False
                    lvResults.Enabled = True
                    btnDelete.Enabled = False

            End Select
        Catch ex As Exception
        End Try
    End Sub

End Class
