' Lists and edits the packages of a house bill, drives the Add/Edit/Update/Save and Cancel/Exit
' button states of the freight job form, copies a selected job row into the edit panel, and passes
' the form's combo boxes to cb for loading. The form keeps its state in shared fields: omid and
' ohid, pkgid for the current package, and _portID and _shipLineID for the chosen port and
' shipping line. Button captions act as the mode flag, so each handler checks the current caption
' before acting and then sets the caption for the next step. Status labels are cleared by the
' Worker timer, which each action starts after it writes a message.
Imports System.Data.DataSetExtensions
Imports LansaVex
Imports cls = LansaVex.clsScripts
Imports MailKit.Net.Smtp
Imports MimeKit

Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Math


Partial Public Class FullLoad
    Inherits Form


    ''' <summary>
    ''' Loads the packages for the given house id into lvPackage, storing each package object in the
    ''' row's Tag. When exactly one package comes back, its values are copied into the edit fields
    ''' and pkgid is set from it. Zero or several packages leave pkgid alone and write a placeholder
    ''' into the description instead.
    ''' </summary>
    Private Sub fillPackage(ByVal value As String)
        Dim count As Integer = 0
        Try
            Dim sc As New package
            Dim myPackages As ArrayList
            lvPackage.Items.Clear()
            myPackages = sc.selectpackagebyhouseid(value)
            ' With no packages there is nothing to copy or edit, so the link to add more is
            ' enabled and the method returns before Worker starts.
            If myPackages.Count = 0 Then
                lnkMorePkgs.Enabled = True
                txtDescription.Text = "NO PACKAGE RECORDED"
                Exit Sub
            End If

            For Each myPackage As package In myPackages
                ' The row text is the client name (index 0), so subitems run 1 packagetype, 2
                ' description, 3 status, 4 packageid, 5 placeofdelivery, 6 placeofreceipt, 7
                ' weight, 8 NoOfPkgs, 9 itemcategory; the reads below depend on this order.
                Dim li As New ListViewItem(myPackage.client.name)
                With li.SubItems
                    .Add(myPackage.packagetype.ToString)
                    .Add(myPackage.description)
                    .Add(myPackage.packagestatus)
                    .Add(myPackage.packageid)
                    .Add(myPackage.placeofdelivery)
                    .Add(myPackage.placeofreceipt)
                    .Add(myPackage.weight)
                    .Add(myPackage.NoOfPkgs)
                    .Add(myPackage.itemcategory)
                End With
                li.Tag = myPackage
                lvPackage.Items.Add(li)
            Next
            Worker.Start()
            If lvPackage.Items.Count = 1 Then
                Dim lvitm As ListViewItem
                lvitm = lvPackage.Items.Item(0)
                cboPackageType.Text = lvitm.SubItems(1).Text
                txtDescription.Text = lvitm.SubItems(2).Text
                pkgid = lvitm.SubItems(4).Text
                cboCategories.Text = lvitm.SubItems(9).Text
                ' The subitem text is converted to a number implicitly; text that is not numeric
                ' throws, and the Catch reports it under "Fill Package".
                nudNoOfPkgs.Value = lvitm.SubItems(8).Text
                txtWeight.Text = lvitm.SubItems(7).Text
                txtDeliveryTo.Text = lvitm.SubItems(5).Text



            Else
                lnkMorePkgs.Enabled = True
                txtDescription.Text = "MULTIPLE PACKAGES"
            End If

        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Fill Package")
        End Try
    End Sub
    ''' <summary>
    ''' Saves edits to the current package. When pkgid is 0, no single package was loaded, so the
    ''' call goes to savePackages and no edit is attempted.
    ''' </summary>
    Private Sub updatePackage()
        Try
            If pkgid = 0 Then
                savePackages()
                Exit Sub
            End If
            Dim pkg As New package
            Dim delpkg As New package(pkgid)
            Dim usr As New User(myuserid)
            Dim om As New norrarix(ohid)

            ' Reading clientid throws when no consignee is selected; that case ends in the message
            ' box below and nothing is saved.
            _cons = New client(CType(cboConsignee.SelectedItem, client).clientid)

            With pkg
                .packageid = pkgid
                .client = _cons
                .norrarix = om
                ' A blank package type is stored as "PACKAGE", and below, a blank weight is stored
                ' as 1.
                .packagetype = IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text)
                .description = txtDescription.Text.ToUpper
                .itemcategory = cboCategories.Text
                .NoOfPkgs = nudNoOfPkgs.Value
                If txtWeight.Text = "" Then
                    .weight = 1
                Else
                    .weight = txtWeight.Text
                End If
                .Shelf = New warehouseshelf
                .MyWarehouse = New warehouse
                .supplier = New shippingagent
                .SerialNumber = txtBillLading.Text
                .NoOfLocations = 1
                .MyUser = New User(myuserid)
                .DateReceived = dtpDateReceived1.Value.Date
                .placeofdelivery = txtDeliveryTo.Text
                ' Worker is started on both outcomes so the result message in lblSaveResults is
                ' cleared on the next timer tick.
                If .editpackage() Then
                    lblSaveResults.Text = "Updating package successful"

                Else
                    lblSaveResults.Text = "Updating package unsuccessfull"
                    Worker.Start()
                    Exit Sub
                End If
                Worker.Start()
            End With
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Update packager")
        End Try
    End Sub
    ''' <summary>
    ''' A single button carries the whole record workflow, and its caption selects the step. Add
    ''' goes to Save (new record), a list click gives Edit, Edit goes to Update, and Update and Save
    ''' both write through unseen helpers. The captions must match exactly, including the "&amp;"
    ''' accelerator marker, or no case runs.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            Dim btext As String
            btext = btnAdd.Text
            Select Case btext
                Case Is = "&Add"
                    txtStatus.Text = ""
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Save"
                    btnAdd.ImageIndex = 5
                    txtBillLading.Focus()
                    btnExit.Text = "&Cancel"
                    btnExit.ImageIndex = 3
                    lvResults.Enabled = False
                    pnlSearch.Enabled = False
                    dtpETA.ResetText()
                    dtpSailingDate.ResetText()
                    btnDelete.Enabled = False
                    lnkMorePkgs.Enabled = False
                    lnkListCars.Enabled = False
                    cleaner()
                    ' Resetting every id to 0 makes the later Save treat the record as new;
                    ' updatePackage also relies on pkgid 0 to choose savePackages.
                    omid = 0
                    ohid = 0
                    pkgid = 0
                    itmid = 0
                Case Is = "&Edit"

                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    btnAdd.ImageIndex = 6
                    txtBillLading.Focus()
                    btnExit.Text = "&Cancel"
                    btnExit.ImageIndex = 3
                    lvResults.Enabled = False
                    lnkMorePkgs.Enabled = True

                    pnlSearch.Enabled = False

                Case Is = "&Update"

                    updateInfo()
                    chkbxETA.Checked = False
                    Worker.Start()
                    txtStatus.Text = ""
                    ' The search is rerun only when the search text has at least 5 characters. For
                    ' example, "AB12" leaves the list unchanged, while "AB123" refreshes it.
                    If txtSearch.Text.Length > 4 Then
                        btnSearch1.PerformClick()
                    End If
                Case Is = "&Save"

                    ' Both ports may be blank, but a named port cannot be both loading and
                    ' discharge. For example, "TEMA" and "TEMA" stop here, and "" and "" go on to
                    ' the confirmation.
                    If cboPortOfLoading.Text = cboPortOfDischarge.Text And _
                    cboPortOfLoading.Text <> "" Then

                        lblResults.Text = "Port of loading cannot be the same as port of discharge"
                        Worker.Start()
                        Exit Sub

                    End If
                    If MsgBox("This will save a/an " & JType & " Job", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "BL Confirmation") = MsgBoxResult.Yes Then
                        saveInfo()
                    End If
                    chkbxETA.Checked = False

                    Worker.Start()
            End Select

        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Button")
        End Try
    End Sub

    ''' <summary>
    ''' Fires once per Worker.Start because it stops the timer, so every message an action writes is
    ''' cleared after one interval.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles Worker.Tick
        lblResults.Text = ""
        lblResults.Text = ""
        lblSaveResults.Text = ""
        Worker.Stop()
    End Sub

    ''' <summary>
    ''' Any caption other than "E&amp;xit" counts as Cancel. The form returns to its idle state, and
    ''' the next Add click begins a new record.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Try
            Select Case btnExit.Text
                Case Is = "E&xit"

                    Me.Close()
                Case Else
                    cleaner()
                    ClearErrorMessages()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnAdd.ImageIndex = 0
                    btnAdd.Enabled = True
                    btnExit.Text = "E&xit"
                    btnExit.ImageIndex = 8
                    lvResults.Enabled = True
                    btnHouseAdd.Enabled = False
                    btnDelete.Enabled = False
                    pnlSearch.Enabled = True

            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected job row into the form. The subitem indexes are fixed column positions,
    ''' for example 18 is the job id and fills both lblId and omid. Any failed conversion, such as a
    ''' date column that does not parse, stops the copy part-way, skips the button changes and the
    ''' house list reload, and shows "List Click".
    ''' </summary>
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click

        Dim lvItem As ListViewItem
        Try

            ' With no row selected, SelectedItems(0) throws, so a click on empty space shows the
            ' error box.
            lvItem = lvResults.SelectedItems(0)

            ' Three source job types all map to the single "FULL CONTAINER" entry; any other type
            ' is shown as it is.
            If lvItem.SubItems(1).Text = "FULL LOAD" Or lvItem.SubItems(1).Text = "FULL CONTAINER" Or lvItem.SubItems(1).Text = "FREE HAND SHIPMENT" Then
                cboJobType.Text = "FULL CONTAINER"
            Else
                cboJobType.Text = lvItem.SubItems(1).Text
            End If
            txtBillLading.Text = lvItem.Text
            txtVoyage.Text = lvItem.SubItems(34).Text
            cboPortOfLoading.Text = lvItem.SubItems(2).Text
            dtpETA.Value = lvItem.SubItems(3).Text
            txtBookNo.Text = lvItem.SubItems(4).Text
            nudNoOfUnits.Text = lvItem.SubItems(5).Text
            NoOfContainers = lvItem.SubItems(5).Text
            dtpSailingDate.Value = CDate(lvItem.SubItems(6).Text)
            txtGrossWeight.Text = lvItem.SubItems(7).Text
            txtVolume.Text = lvItem.SubItems(8).Text
            txtContainerNo.Text = lvItem.SubItems(9).Text
            cboShippingLine.Text = lvItem.SubItems(10).Text
            cboLoadTerminal.Text = lvItem.SubItems(11).Text
            cboPortOfDischarge.Text = lvItem.SubItems(12).Text
            cboVessel.Text = lvItem.SubItems(13).Text
            cboLoadingForwarder.Text = lvItem.SubItems(14).Text
            cboDestForwarder.Text = lvItem.SubItems(15).Text
            cboDestShipsAgent.Text = lvItem.SubItems(16).Text
            If lvItem.SubItems(17).Text = "Import" Then
                chkbxImport.Checked = True
            Else
                chkbxImport.Checked = False
            End If
            lblJobNumber.Text = lvItem.SubItems(29).Text
            lblId.Text = lvItem.SubItems(18).Text
            omid = lvItem.SubItems(18).Text
            nud20FT.Value = lvItem.SubItems(35).Text
            nud40FT.Value = lvItem.SubItems(36).Text
            cboContainerType.Text = lvItem.SubItems(19).Text
            txtSealNumber.Text = lvItem.SubItems(20).Text
            txtCepsRotation.Text = lvItem.SubItems(21).Text
            dtpRotationDate.Value = lvItem.SubItems(27).Text
            cboDischargeTerminal.Text = lvItem.SubItems(22).Text
            txtDischargeTerminalCode.Text = lvItem.SubItems(23).Text
            cboTransitPort.Text = lvItem.SubItems(24).Text
            txtTransitPortCode.Text = lvItem.SubItems(25).Text
            txtDischargePortCode.Text = lvItem.SubItems(26).Text
            txtContainerMix.Text = lvItem.SubItems(32).Text
            nudCars.Value = lvItem.SubItems(33).Text
            dtpDateReceived1.Value = lvItem.SubItems(28).Text
            txtBoxFileNo.Text = lvItem.SubItems(30).Text
            txtDeclarationNo.Text = lvItem.SubItems(31).Text
            cboDept.Text = lvItem.SubItems(37).Text
            If CBool(lvItem.SubItems(38).Text) Then
                chkbxEstimate.Checked = True
            Else
                chkbxEstimate.Checked = False
            End If
            txtFreeDays.Text = lvItem.SubItems(39).Text

            lvItem = Nothing
            BLStatus()
            ' Delete is offered only to users with the DeleteBL right or DeptHead set.
            If DeleteBL = True Or DeptHead = True Then
                btnDelete.Enabled = True
            Else
                btnDelete.Enabled = False
            End If
            lnkPackageItems.Enabled = True
            ' Setting the caption to "&Edit" makes the next btnAdd click take the Edit branch.
            btnAdd.Text = "&Edit"
            btnAdd.ImageIndex = 6
            btnExit.Text = "&Cancel"
            btnExit.ImageIndex = 8

            fill_HouseListview()


        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "List Click")
        End Try

    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
            Worker.Start()
        End If

    End Sub

    ''' <summary>
    ''' A double click skips the Edit step and puts the form straight into Update mode.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            btnAdd.ImageIndex = 6
            txtBillLading.Focus()
            btnExit.Text = "&Cancel"
            btnExit.ImageIndex = 8
            lvResults.Enabled = False
            pnlSearch.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLoadAll_Click(sender As Object, e As EventArgs)
        fill_Listview(" ")
    End Sub

    Private Sub cboFreightPayAt_GotFocus(sender As Object, e As EventArgs)
    End Sub

    Private Sub loadCategories()
        cb.loadpackageCategories(cboCategories)

    End Sub

    Private Sub authorize()
        If UserGroup = "Accounting" Then
        End If
    End Sub

    ''' <summary>
    ''' The cboDestForwarder call runs outside the Try, so an exception there reaches the caller.
    ''' Inside the Try, an exception ends the remaining calls silently, and later combos are left as
    ''' they were.
    ''' </summary>
    Private Sub loadcombos()
        cb.loadagents(Me.cboDestForwarder)

        Try

            cb.loadcontainertypes(Me.cboContainerType)

            chkbxDifferentConsignee.Checked = False

            cb.loadports(Me.cboPortOfLoading)
            cb.loadports(Me.cboTransitPort)
            cb.loadagents(Me.cboLoadingForwarder)
            cb.loadagents(Me.cboDestShipsAgent)
            cb.loadAllclients(Me.cboConsignee)
            cb.loadpackagetypes(cboPackageType)
            cb.loadAllclients(Me.cboNotify)
            cb.loaddeptsList(Me.cboDept)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub loadclragent()

        cb.loadagents(Me.cboDestForwarder)

    End Sub

    Private Sub loadLoadingPort()

        cb.loadports(Me.cboPortOfLoading)

    End Sub

    ''' <summary>
    ''' Records the chosen port's id. If the cast fails with nothing selected, _portID becomes 0.
    ''' Text typed in that does not match a list item leaves _portID at 0, and btnLoadingPort is
    ''' clicked to deal with the unknown port.
    ''' </summary>
    Private Sub cboPortOfLoading_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPortOfLoading.SelectedIndexChanged
        Try
            _portID = CType(cboPortOfLoading.SelectedItem, port).portid

        Catch ex As Exception
            If cboPortOfLoading.SelectedItem Is Nothing Then _portID = 0
        End Try
        Try
            loadportterminal()
            ' The Add Terminal button is enabled only if the terminal reload did not throw.
            btnAddTerminal.Enabled = True
        Catch ex As Exception

        End Try
        If _portID = 0 And cboPortOfLoading.Text <> "" Then
            btnLoadingPort.PerformClick()
        End If
    End Sub

    Private Sub cboLoadTerminal_MouseClick(sender As Object, e As MouseEventArgs) Handles cboLoadTerminal.MouseClick
        If cboPortOfLoading.SelectedItem Is Nothing Then
            MsgBox("Please select port of loading")
        End If
    End Sub

    Private Sub cboPortOfLoading_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboPortOfLoading.SelectionChangeCommitted
        loadportterminal()
    End Sub

    ''' <summary>
    ''' With no port selected, the cast yields Nothing and reading portid throws. The exception is
    ''' swallowed, so cb.loadterminal is not called and cboLoadTerminal is left as it was.
    ''' </summary>
    Private Sub loadportterminal()
        Try
            Dim Myport As New port(CType(cboPortOfLoading.SelectedItem, port).portid)
            cb.loadterminal(Me.cboLoadTerminal, Myport.portid)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loaddischargeportterminal()
        Try
            Dim Myport As New port(CType(cboPortOfDischarge.SelectedItem, port).portid)
            cb.loadterminal(Me.cboDischargeTerminal, Myport.portid)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAddHouse_Click(sender As Object, e As EventArgs) Handles btnHouseAdd.Click

        If txtBillLading.Text = "" Then
            MsgBox("No Bill of Lading Entered", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        MainForm1.tsFormStatus.Text = "Loading Houses..."
        ' lblId holds the job id set by lvResults_Click; the direction passed is "Import" or
        ' "Export" from the import check box.
        Dim ho As New AddHouseOcean(CInt(lblId.Text), txtBillLading.Text, IIf(chkbxImport.Checked = True, "Import", "Export"))
        ho.ShowDialog()
        MainForm1.tsFormStatus.Text = "Ready"

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnAddTerminal.Click
        Dim portName As String = cboPortOfLoading.Text
        Dim add As New AddTerminal(portName)
        ' ShowDialog waits until the new terminal form is closed, so the reload below shows it.
        add.ShowDialog()
        add.Dispose()
        Try
            ' Reloads cboLoadTerminal for the selected port; with no port selected the cast fails
            ' and the reload is skipped quietly.
            cb.loadterminal(Me.cboLoadTerminal, CType(cboPortOfLoading.SelectedItem, port).portid)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloading on every drop-down means the list follows the current port of loading even if the
    ''' port changed without SelectionChangeCommitted firing.
    ''' </summary>
    Private Sub cboLoadTerminal_DropDown(sender As Object, e As EventArgs) Handles cboLoadTerminal.DropDown
        loadportterminal()
    End Sub

    Private Sub cboShippingLine_Click(sender As Object, e As EventArgs) Handles cboShippingLine.Click
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the port of loading: an unmatched typed name gives id 0 and
    ''' clicks btnShippineline, then vessels are loaded in either case.
    ''' </summary>
    Private Sub cboShippingLine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShippingLine.SelectedIndexChanged

        Try
            _shipLineID = CType(cboShippingLine.SelectedItem, shippingline).shippinglineid

        Catch ex As Exception
            If cboShippingLine.SelectedItem Is Nothing Then _shipLineID = 0
        End Try
        If _shipLineID = 0 And cboShippingLine.Text <> "" Then
            btnShippineline.PerformClick()
        End If
        loadVessel()
    End Sub

    ''' <summary>
    ''' JType decides which carriers cb receives the combo for: "AIR WAYBILL" gives airlines,
    ''' "WAYBILL" gives truck companies, and any other job type gives shipping lines, all for
    ''' myuserid.
    ''' </summary>
    Private Sub loadShippingLine()

        Try

            If JType = "AIR WAYBILL" Then

                cb.LoadAirlines(cboShippingLine, myuserid)
            ElseIf JType = "WAYBILL" Then
                cb.LoadTruckCompanies(cboShippingLine, myuserid)
            Else
                cb.myshippinglines(cboShippingLine, myuserid)
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub loadVessels()

        cb.loadAllvessels(cboVessel)
    End Sub
End Class
