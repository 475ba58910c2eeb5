' Lists and edits the containers of either one shipment or one client. On load it fills the yard,
' type, package and status combos, then queries containers by OmID and logID when lblBOL holds
' text, or by ClientID when it is blank, and shows them in lvContainers. Clicking a row copies its
' columns into the edit fields and the ID fields, which the save, update, delete, yard and vehicle
' actions then read. btnAdd's caption drives the workflow: Add leads to Save, Edit leads to
' Update, and Update takes a bulk path when rows are checked. The Worker timer clears
' lblSaveResults one tick after each result message.
Imports LansaVex
Public Class UITransportContainers
    ''' <summary>
    ''' Row counter for lblSelected. fill_ListviewClient and fill_Listview reset it to 0 before
    ''' fill_list adds one per row.
    ''' </summary>
    Private i As Integer = 0
    ''' <summary>
    ''' Result of the last container query. fill_list walks it, and the fill methods stop early when
    ''' it is Nothing or empty.
    ''' </summary>
    Private _ar As ArrayList
    ''' <summary>
    ''' Container type name that saveInfo and updateInfo write. UpdatePlentyContainers reads
    ''' cboContainerType.Text instead.
    ''' </summary>
    Private conType As String

    ''' <summary>
    ''' logID, ClientID and OmID start from the constructor. logID and OmID are then overwritten
    ''' from columns 10 and 11 of the last clicked or auto-loaded row, so later refreshes query that
    ''' row's values.
    ''' </summary>
    Private logID As Integer = 0
    Private ClientID As Integer
    ''' <summary>
    ''' Stays 0 until a destination yard is chosen in cboDestYard.
    ''' </summary>
    Private yardID As Integer = 0

    ''' <summary>
    ''' 0 means no container is selected. cleaner resets it to 0, and btnVehicles does nothing while
    ''' it is 0.
    ''' </summary>
    Private containerID As Integer = 0
    Private OmID As Integer = 0


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Shipment mode. A non-empty BOL makes the Load handler query by MId and lgId. ClId is still
    ''' used for yard records and the vehicle dialog.
    ''' </summary>
    Public Sub New(ByVal MId As Integer, ByVal BOL As String, Optional ByVal ClId As Integer = 0, Optional ByVal lgId As Integer = 0)
        InitializeComponent()
        lblBOL.Text = BOL
        logID = lgId
        ClientID = ClId
        OmID = MId
    End Sub
    ''' <summary>
    ''' Client mode. lblBOL is not set here, so the Load handler takes the client query only when
    ''' the label's text is blank.
    ''' </summary>
    Public Sub New(ByVal ClId As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        ClientID = ClId
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub UIContainers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call loadYards()
        Call loadcombos()
        ' lblBOL.Text acts as the mode flag. The same test picks the refresh query after save,
        ' update and bulk update.
        If lblBOL.Text = "" Then
            fill_ListviewClient()
        Else
            fill_Listview()

        End If

        Call loadStatus()

    End Sub

    Private Sub loadStatus()
        Dim lcmbo As New loadsticombos
        lcmbo.loadContainerExportShipmentStatus(cboStatus1)
    End Sub
    Private Sub loadYards()
        Dim lsticmbo As New loadsticombos
        lsticmbo.loadYards(cboDestYard)
    End Sub

    ''' <summary>
    ''' Adds one row per container in _ar. Then, if exactly one row exists, it preloads that row
    ''' into the edit fields and offers Edit; otherwise it clears the fields and offers Add.
    ''' </summary>
    Private Sub fill_list()
        For Each lcont As shipmentcontainer In _ar
            ' Column order is relied on by index elsewhere: 0 number, 1 type, 2 seal, 3 gross
            ' weight, 4 volume, 5 status, 6 package type, 7 description, 8 package count, 9
            ' container id, 10 log id, 11 OmID.
            Dim lv As New ListViewItem(lcont.containerNumber)
            With lv.SubItems
                .Add(lcont.containerType)
                .Add(lcont.sealNumber)
                .Add(lcont.grossWeight)
                .Add(lcont.volume.ToString)
                .Add(lcont.containerStatus)
                .Add(lcont.Package.packagetype)
                .Add(lcont.Package.description)
                .Add(lcont.Package.NoOfPkgs)
                .Add(lcont.shipmentcontainerid)
                .Add(lcont.LogBook.LogID)
                .Add(lcont.master.oceanmasterid)

            End With
            lv.Tag = lcont
            ' Overwritten on each pass, so the form's Tag ends as the last container listed.
            Me.Tag = lcont
            lvContainers.Items.Add(lv)
            i += 1
        Next
        lblSelected.Text = i & " Containers"
        ' Starting the timer clears any earlier result message after one tick.
        Worker.Start()
        If lvContainers.Items.Count = 1 Then
            Dim lv As ListViewItem = lvContainers.Items(0)
            txtContainerNo.Text = lv.Text
            cboContainerType.Text = lv.SubItems(1).Text
            conType = lv.SubItems(1).Text
            txtSealNumber.Text = lv.SubItems(2).Text
            txtGrossWeight.Text = lv.SubItems(3).Text
            txtDescription.Text = lv.SubItems(7).Text
            cboPackageType.Text = lv.SubItems(6).Text
            txtVolume.Text = lv.SubItems(4).Text
            cboStatus1.Text = lv.SubItems(5).Text
            nudNoOfPkgs.Text = lv.SubItems(8).Text
            ' These columns hold numeric IDs as text, and the assignment converts them.
            ' Non-numeric text throws, which the calling fill method's Catch absorbs.
            containerID = lv.SubItems(9).Text
            logID = lv.SubItems(10).Text
            OmID = lv.SubItems(11).Text


            btnAdd.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Else
            cleaner()
            btnAdd.Enabled = True
            btnAdd.Text = "&Add"
        End If

    End Sub

    ''' <summary>
    ''' Queries the containers of ClientID. An empty result clears the list but leaves lblSelected
    ''' and the buttons unchanged.
    ''' </summary>
    Private Sub fill_ListviewClient()
        i = 0
        ' Placeholder instance used only to call the query method.
        Dim lcont As New shipmentcontainer(0, Nothing, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)
        Me.lvContainers.Items.Clear()
        Try
            _ar = lcont.selectClientTransportshipmentcontainer(Me.ClientID)

            If _ar Is Nothing OrElse _ar.Count < 1 Then Exit Sub

            chkbxSelectAll.Visible = True

            Call fill_list()

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Queries by the current OmID and logID. After a row click, these are the clicked row's IDs,
    ''' not necessarily the constructor's.
    ''' </summary>
    Private Sub fill_Listview()
        i = 0
        Dim lcont As New shipmentcontainer(0, Nothing, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)
        Me.lvContainers.Items.Clear()
        Try

            _ar = lcont.selectTransportShipmentcontainer(Me.OmID, Me.logID)

            If _ar Is Nothing OrElse _ar.Count < 1 Then Exit Sub

            chkbxSelectAll.Visible = True

            Call fill_list()

        Catch ex As Exception

        End Try


    End Sub



    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' The captions are matched exactly, ampersand included, so any caption change elsewhere
        ' must use these same strings.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True

                Me.btnAdd.Text = "&Save"
                btnAdd.ImageIndex = 5
                Me.btnExit.Text = "&Cancel"
                btnExit.ImageIndex = 3
                Me.lvContainers.Enabled = False
                Me.btnDelete.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                Me.btnAdd.Text = "&Update"
                btnAdd.ImageIndex = 6
                Me.btnExit.Text = "&Cancel"
                btnExit.ImageIndex = 3
                Me.lvContainers.Enabled = True
            Case "&Update"
                ' Checked rows (from chkbxSelectAll) get the bulk update; otherwise only the
                ' container whose id is in containerID is updated.
                If lvContainers.CheckedItems.Count > 0 Then
                    UpdatePlentyContainers()
                Else
                    updateInfo()
                End If
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    ''' <summary>
    ''' Resets the edit fields to the defaults a new container starts with. It also sets containerID
    ''' to 0, so delete, update and vehicle actions no longer target the previous row.
    ''' </summary>
    Private Sub cleaner()
        txtContainerNo.Text = ""
        txtDescription.Text = "NE"
        containerID = 0
        txtGrossWeight.Text = 0
        txtVolume.Text = 0
        txtContainerNo.Text = ""
        txtSealNumber.Text = "NA"
        Call loadcombos()
    End Sub
    Private Sub loadcombos()
        Dim lsticmbo As New loadsticombos
        lsticmbo.loadcontainertypes(Me.cboContainerType)
        lsticmbo.loadpackagetypes(cboPackageType)
    End Sub
    ''' <summary>
    ''' Single-shot use: each Start shows a result message for one interval, then this clears it and
    ''' stops.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Worker.Tick
        lblSaveResults.Text = ""
        Worker.Stop()
    End Sub
    ''' <summary>
    ''' Adds a new container under OmID and logID from the edit fields. On success it clears the
    ''' fields, reloads the list and sets the buttons by the new row count.
    ''' </summary>
    Private Sub saveInfo()
        ' Marks blank fields but blocks nothing. Only the check below stops the save.
        ErrorMessages()
        If txtContainerNo.Text = "" Or cboContainerType.Text = "" Then
            lblSaveResults.Text = "Container Value(s) Required"
            Worker.Start()
            Exit Sub
        End If


        Try
            ' Only OmID matters to this object here. The remaining arguments are empty defaults.
            Dim lOm As New OceanMaster(OmID, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            Dim lcont As New shipmentcontainer(0, lOm, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)
            Dim lpack As New package(0, Nothing, Nothing, txtDescription.Text, cboPackageType.Text, "", CType(nudNoOfPkgs.Value, Integer), "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)

            ' The CType needs a containertype item to be selected. With none selected the member
            ' access throws, and the Catch ends the save with no message.
            Dim lconType As New containertype(CType(cboContainerType.SelectedItem, containertype).containertypeid, "", "", "")
            Dim lgbk As New LogBook(logID, Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing)
            lcont.LogBook = lgbk
            ' A blank box stores 0. Otherwise the text is converted on assignment, so text such as
            ' "12.5" becomes 12.5, and non-numeric text throws into the Catch.
            lcont.grossWeight = IIf(txtGrossWeight.Text = "", 0, txtGrossWeight.Text)
            lcont.volume = IIf(txtVolume.Text.Trim = "", 0, txtVolume.Text.Trim)
            lcont.containerStatus = cboStatus1.Text
            lcont.containerNumber = txtContainerNo.Text.ToUpper.Trim
            lcont.sealNumber = txtSealNumber.Text.ToUpper.Trim
            ' conType is set when the user commits a pick in cboContainerType or a listed container
            ' is copied into the fields. Setting the combo's Text from code leaves it unchanged.
            lcont.containerType = Me.conType
            lcont.Package = lpack

            ' A failed add leaves the panel enabled and the caption at Save, so the user can
            ' correct the fields and try again.
            If lcont.addTransportShipmentContainer = False Then
                lblSaveResults.Text = "Save Unsuccessful"
                Worker.Start()
                Exit Sub
            Else
                lblSaveResults.Text = "Save Successful"

                Worker.Start()
                cleaner()

                If lblBOL.Text = "" Then
                    fill_ListviewClient()
                Else
                    fill_Listview()

                End If

                pnlMain.Enabled = False
                lvContainers.Enabled = True
                btnDelete.Enabled = False
                ' fill_list has already set the captions. This block also sets the images and
                ' disables the list-related buttons.
                If lvContainers.Items.Count = 1 Then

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

            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Updates the single container identified by containerID with the values in the edit fields.
    ''' </summary>
    Private Sub updateInfo()
        ErrorMessages()
        ' A blank number exits silently; ErrorMessages has already flagged the box.
        If Me.txtContainerNo.Text = "" Then
            Exit Sub
        End If
        ' Example: status FULL with 0 packages is refused, while status FULL with 3 packages, or
        ' any other status with 0, is allowed through.
        If Me.cboStatus1.Text = "FULL" And nudNoOfPkgs.Value = 0 Then
            MsgBox("Please enter number of Packages")
            Exit Sub

        End If

        Try
            Dim lOm As New OceanMaster(OmID, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            Dim lcont As New shipmentcontainer(0, lOm, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)
            Dim lconType As New containertype(CType(cboContainerType.SelectedItem, containertype).containertypeid, "", "", "")
            Dim lgbk As New LogBook(logID, Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing)
            Dim lpack As New package(0, Nothing, Nothing, txtDescription.Text, cboPackageType.Text, "", CType(nudNoOfPkgs.Value, Integer), "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            lcont.LogBook = lgbk
            lcont.grossWeight = IIf(txtGrossWeight.Text = "", 0, txtGrossWeight.Text)
            lcont.volume = IIf(txtVolume.Text.Trim = "", 0, txtVolume.Text.Trim)
            lcont.containerStatus = cboStatus1.Text
            lcont.containerNumber = txtContainerNo.Text.ToUpper.Trim
            lcont.sealNumber = txtSealNumber.Text.ToUpper.Trim
            lcont.containerType = Me.conType
            ' This id decides which stored record the edit changes. It comes from column 9 of the
            ' selected row.
            lcont.shipmentcontainerid = containerID
            lcont.Package = lpack

            If lcont.editTransportShipmentcontainer Then

                lblSaveResults.Text = "Update Successful"
                If lblBOL.Text = "" Then
                    fill_ListviewClient()
                Else
                    fill_Listview()

                End If

                ' Runs after the refresh, so even a one-row list, which fill_list preloads, ends
                ' with blank fields and the Add state.
                cleaner()

            Else
                lblSaveResults.Text = "Update Unsuccessful"
                ' On failure the Update state stays as it is, so the user can retry.
                Exit Sub
            End If
            lvContainers.Enabled = True
            Worker.Start()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnAdd.ImageIndex = 0
            btnExit.Text = "E&xit"
            btnExit.ImageIndex = 8
            Me.btnDelete.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Applies type, status, package type and description from the edit fields to every checked
    ''' row. It returns True only if the user confirms and every row saves.
    ''' </summary>
    Private Function UpdatePlentyContainers() As Boolean
        Try
            ' One instance is reused for every row; only shipmentcontainerid and the fields set
            ' below change per row.
            Dim lcont As New shipmentcontainer(0, Nothing, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)
            If MsgBox("Please confirm Container", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Confirm") = MsgBoxResult.Ok Then
                Dim i As Integer = 0
                Do
                    ' The inner loop reads each row by index i. When it finishes, i equals the
                    ' checked count, so the outer Do makes one pass.
                    For Each lv As ListViewItem In lvContainers.CheckedItems
                        With lcont
                            .containerType = cboContainerType.Text
                            .containerStatus = cboStatus1.Text
                            ' The package count is passed as 0 here, whatever nudNoOfPkgs holds.
                            .Package = New package(0, Nothing, Nothing, txtDescription.Text, cboPackageType.Text, "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
                            .shipmentcontainerid = lvContainers.CheckedItems(i).SubItems(9).Text

                            If lcont.editPlentyTransportShipmentcontainer = False Then
                                lblSaveResults.Text = "Save Unsuccessful"
                                Worker.Start()

                                ' Stops at the first failed row. Rows handled before it stay
                                ' updated, and no refresh follows.
                                Return False
                            Else
                                lblSaveResults.Text = "Save Successful"
                                Worker.Start()

                            End If
                        End With

                        i += 1
                    Next
                Loop Until i = lvContainers.CheckedItems.Count

                If lblBOL.Text = "" Then
                    fill_ListviewClient()
                Else
                    fill_Listview()

                End If
                Return True

            End If

        Catch ex As Exception
            Return False
        End Try

        ' Reached when the user cancels the confirmation.
        Return False
    End Function
    ''' <summary>
    ''' Sets or clears an ErrorProvider mark on each required field; callers decide for themselves
    ''' which blanks stop the action.
    ''' </summary>
    Private Sub ErrorMessages()
        If txtSealNumber.Text = "" Then
            ErrorProvider1.SetError(txtSealNumber, "Cannot leave blank")
        Else
            ErrorProvider1.SetError(txtSealNumber, "")
        End If

        If txtContainerNo.Text = "" Then
            ErrorProvider1.SetError(txtContainerNo, "Please enter container number")
        Else
            ErrorProvider1.SetError(txtContainerNo, "")
        End If
        If cboContainerType.Text = "" Then
            ErrorProvider1.SetError(cboContainerType, "Please select container type")
        Else
            ErrorProvider1.SetError(cboContainerType, "")
        End If

        If cboStatus1.Text = "" Then
            ErrorProvider1.SetError(cboStatus1, "Container Status")
        Else
            ErrorProvider1.SetError(cboStatus1, "")
        End If

    End Sub
    ''' <summary>
    ''' Deletes the record whose id is in containerID, which comes from the last clicked or
    ''' auto-loaded row.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", vbQuestion + vbYesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
            Worker.Start()
        End If
    End Sub
    Private Sub deleteInfo()
        Try
            Dim lcont As New shipmentcontainer(0, Nothing, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)
            lcont.shipmentcontainerid = containerID
            ' The delete method reports failure as 0; any other value counts as success.
            If lcont.deleteTransportShipmentContainer = 0 Then
                lblSaveResults.Text = "Delete Unsuccessful"
                Worker.Start()
                Exit Sub
            Else
                lblSaveResults.Text = "Delete Successful"
                lvContainers.Enabled = True
                Worker.Start()
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                Me.btnDelete.Enabled = False
                ' Removes the first selected row from the list directly, without querying again.
                lvContainers.SelectedItems(0).Remove()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected row into the edit fields and the ID fields, using the column order that
    ''' fill_list writes.
    ''' </summary>
    Private Sub lvContainers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvContainers.Click
        Try

            If lvContainers.SelectedItems.Count > 0 Then
                Dim lv As ListViewItem = lvContainers.SelectedItems(0)
                txtContainerNo.Text = lv.Text
                cboContainerType.Text = lv.SubItems(1).Text
                conType = lv.SubItems(1).Text
                txtSealNumber.Text = lv.SubItems(2).Text
                txtGrossWeight.Text = lv.SubItems(3).Text
                txtDescription.Text = lv.SubItems(7).Text
                cboPackageType.Text = lv.SubItems(6).Text
                txtVolume.Text = lv.SubItems(4).Text
                cboStatus1.Text = lv.SubItems(5).Text
                nudNoOfPkgs.Text = lv.SubItems(8).Text
                containerID = lv.SubItems(9).Text
                logID = lv.SubItems(10).Text
                OmID = lv.SubItems(11).Text

                btnDelete.Enabled = True


                ' Opens the yard controls, so a destination can be recorded for checked rows.
                Me.pnlYard.Enabled = True

                btnAdd.Text = "&Edit"
                btnAdd.ImageIndex = 6
                btnExit.Text = "&Cancel"
                btnExit.ImageIndex = 8
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The Boolean test is matched against 1 and 0. Case 0 handles any caption other than
        ' E&xit, such as Cancel, and returns the form to its idle Add state.
        Select Case btnExit.Text = "E&xit"
            Case 1
                Me.Close()
                Exit Sub
            Case 0
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnAdd.ImageIndex = 0
                btnAdd.Enabled = True
                btnExit.Text = "E&xit"
                btnExit.ImageIndex = 8
                lvContainers.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Opens the import dialog for the current OmID and logID. The list is not reloaded when it
    ''' closes.
    ''' </summary>
    Private Sub btnLoadExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnLoadExcel.Click

        Try
            Dim lload As New UITransImportContainerNumbers(OmID, logID)
            lload.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub


    Private Sub UIContainers_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    ''' <summary>
    ''' Shows the labels that go with bulk-update mode.
    ''' </summary>
    Private Sub PlentyUpdateLabels()
        lblPlentyCType.Visible = True
        lblPlentyDescription.Visible = True
        lblPlentyPkgType.Visible = True
        lblPlentyStatus.Visible = True
    End Sub

    ''' <summary>
    ''' Turns on row checkboxes and checks or unchecks every row. Either way it leaves the form in
    ''' Update mode, so btnAdd goes to the bulk path only while at least one row is checked.
    ''' </summary>
    Private Sub chkbxSelectAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxSelectAll.CheckedChanged

        ' Nothing in this handler turns the checkboxes off again.
        lvContainers.CheckBoxes = True
        PlentyUpdateLabels()

        Try
            Dim i As Integer
            If chkbxSelectAll.Checked = True Then
                Dim lv As New ListViewItem
                With lvContainers
                    For i = 0 To .Items.Count - 1
                        .Items(i).Checked = True
                    Next
                    pnlYard.Enabled = True
                End With

            ElseIf chkbxSelectAll.Checked = False Then
                With lvContainers
                    For i = 0 To .Items.Count - 1
                        .Items(i).Checked = False
                        ' Unchecking also clears any selection, so a later click starts with no
                        ' row selected.
                        .Items(i).Selected = False

                    Next
                    pnlYard.Enabled = True
                End With

            End If
            lblSelected.Text = lvContainers.CheckedItems.Count & " Containers"

            Me.pnlMain.Enabled = True

            btnAdd.Text = "&Update"
            btnAdd.ImageIndex = 6
            btnExit.Text = "&Cancel"
            btnExit.ImageIndex = 3
            lvContainers.Enabled = True


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This is the only place conType is set from the combo. Assigning the combo's Text from code
    ''' does not raise this event.
    ''' </summary>
    Private Sub cboContainerType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboContainerType.SelectionChangeCommitted
        conType = CType(cboContainerType.SelectedItem, containertype).containertypename
    End Sub

    ''' <summary>
    ''' Fires only for user picks. The SelectedIndexChanged handler below also sets yardID.
    ''' </summary>
    Private Sub cboDestYard_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDestYard.SelectionChangeCommitted

        yardID = CType(cboDestYard.SelectedItem, yard).yardid

    End Sub


    ''' <summary>
    ''' Records every checked container as received into the yard in yardID, for ClientID, under the
    ''' current user.
    ''' </summary>
    Private Sub saveContainerDestination()

        ' Bulk-only action: with no rows checked the user is told to check some, and nothing is
        ' saved.
        If lvContainers.CheckedItems.Count = 0 Then
            MsgBox("Please Select Containers")
            Exit Sub
        End If

        Try

            ' One record is shared by all rows; only Container and LogBook change per row.
            Dim lyrdcont As New yardContainer(0, 0D, Date.MinValue, Nothing, Nothing, Nothing, Date.MinValue, Date.MinValue, Nothing, Nothing, "", Nothing, Nothing)
            With lyrdcont
                .DateIn = dtpDateReceived.Value.Date
                ' Expected exit is the received date plus the day count. For example, day 3 plus 5
                ' days gives day 8.
                .ExpectedDateOut = DateAdd(DateInterval.Day, nudNoOfDays.Value, Me.dtpDateReceived.Value.Date)
                .Yard = New yard(yardID, "", Nothing, "", False)
                .User = New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                .myClient = New client(Me.ClientID, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D)
            End With

            If MsgBox("Please confirm", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Confirm") = MsgBoxResult.Ok Then
                Dim i As Integer = 0
                Do
                    For Each lv As ListViewItem In lvContainers.CheckedItems
                        With lyrdcont

                            ' Columns 9 and 10 give each row's container id and log id. CInt
                            ' throws on non-numeric text, which the Catch absorbs.
                            .Container = New shipmentcontainer(CInt(lvContainers.CheckedItems(i).SubItems(9).Text), Nothing, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)
                            .LogBook = New LogBook(CInt(lvContainers.CheckedItems(i).SubItems(10).Text), Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing)

                            If lyrdcont.addyardContainer = False Then
                                lblSaveResults.Text = "Save Unsuccessful"
                                Worker.Start()

                                ' The first failure ends the run, and rows after it are not
                                ' recorded.
                                Exit Sub
                            Else
                                lblSaveResults.Text = "Yard Save Successful"
                                Worker.Start()


                            End If

                        End With

                        i += 1
                    Next
                Loop Until i = lvContainers.CheckedItems.Count

            End If
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' AddYard is shown modally, so the yard list is reloaded only after it closes, and a newly
    ''' added yard can then be picked.
    ''' </summary>
    Private Sub btnYard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYard.Click
        My.Forms.AddYard.ShowDialog()
        Call loadYards()

    End Sub

    ''' <summary>
    ''' SelectedIndexChanged is also raised by changes made from code, such as loadYards refilling
    ''' the combo. So saveContainerDestination can run then as well as on user picks.
    ''' </summary>
    Private Sub cboDestYard_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDestYard.SelectedIndexChanged

        yardID = CType(cboDestYard.SelectedItem, yard).yardid

        Call saveContainerDestination()
    End Sub


    ''' <summary>
    ''' Opens the vehicle dialog for the selected container, passing the current log, yard, client
    ''' and container IDs, with "IN" as the last argument.
    ''' </summary>
    Private Sub btnVehicles_Click(sender As Object, e As EventArgs) Handles btnVehicles.Click
        If Me.containerID = 0 Then
            Exit Sub

        End If
        Dim lveh As New UITransportVehicles(logID, Me.yardID, Me.ClientID, Me.containerID, 0, 0, "IN")
        lveh.ShowDialog()
    End Sub

    Private Sub KryptonGroupBox1_Paint(sender As Object, e As PaintEventArgs) Handles KryptonGroupBox1.Paint

    End Sub

    ''' <summary>
    ''' Asks for the container numbers under OmID to be corrected, then reloads by OmID and logID
    ''' when that succeeds.
    ''' </summary>
    Private Sub lnkSyncNumbers_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkSyncNumbers.LinkClicked

        Dim lOm As New OceanMaster(OmID, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        If lOm.CorrectshipmentcontainerNo(OmID) Then
            Call fill_Listview()

        End If

    End Sub
End Class
