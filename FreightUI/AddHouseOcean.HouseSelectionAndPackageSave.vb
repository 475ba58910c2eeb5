' Lets the user pick a house bill of lading from a results list and edit it, and save or update
' the packages attached to it. Clicking a row, or moving through the list with the arrow keys,
' copies that row's subitems into the edit controls and into the fields hseid, clID and
' ConsignedToId. The package save and update routines read those fields later, so a row must be
' selected before either runs. Event handlers wrap most steps in Try blocks with empty or
' label-only Catch sections, so a failure stops the step without any dialog.
Imports LansaVex


Partial Public Class AddHouseOcean
    Inherits Form

    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click

        pnlPackage.Visible = True
        Try
            ' SelectedItems.Item(0) throws when nothing is selected, which jumps to the empty
            ' Catch and leaves the form unchanged apart from the package panel shown above.
            Dim t As ListViewItem = lvResults.SelectedItems.Item(0)
            txtBillLading.Text = t.Text
            cboConsignee.Text = t.SubItems.Item(1).Text
            ' The subitem text is converted to Boolean. Text that cannot convert throws into the
            ' Catch, and every field after this point is then left as it was.
            If t.SubItems(12).Text Then
                rbNotifyAgent.Checked = True
            Else
                rbNotifyClient.Checked = True
            End If

            cboNotify.Text = t.SubItems.Item(2).Text

            lblStatus.Text = t.SubItems.Item(3).Text
            txtJobDescription.Text = t.SubItems.Item(15).Text
            lblContainertype.Text = t.SubItems.Item(4).Text
            lblContainerNumber.Text = t.SubItems.Item(5).Text
            txtGrossWeight.Text = t.SubItems.Item(6).Text
            txtVolume.Text = t.SubItems.Item(7).Text
            txtNotes.Text = t.SubItems.Item(8).Text
            hseid = CInt(t.SubItems.Item(9).Text)
            lblId.Text = t.SubItems.Item(9).Text
            lblOceanMasterId.Text = t.SubItems.Item(10).Text
            clID = CInt(t.SubItems.Item(14).Text)
            cbofreightPayment.Text = t.SubItems.Item(16).Text
            If t.SubItems.Item(13).Text Then
                chkbxShowInManifest.Checked = True
            Else
                chkbxShowInManifest.Checked = False
            End If
            ConsignedToId = CInt(t.SubItems.Item(17).Text)
            ' A zero consigned-to id means the house is consigned to its own client. For example,
            ' with column 14 = 5 and column 17 = 0, ConsignedToId becomes 5 and the consigned-to
            ' combo is hidden.
            If CInt(t.SubItems.Item(17).Text) = 0 Then
                cboConsignedTo.Visible = False
                ConsignedToId = clID
            End If
            ' The different-consignee box is ticked only for a nonzero id that differs from the
            ' client. Column 17 = 8 against column 14 = 5 ticks it and shows the name from column
            ' 18.
            If CInt(t.SubItems.Item(17).Text) <> CInt(t.SubItems.Item(14).Text) And CInt(t.SubItems.Item(17).Text) <> 0 Then
                chkbxDifferentConsignee.Checked = True
                cboConsignedTo.Text = t.SubItems.Item(18).Text
            Else
                chkbxDifferentConsignee.Checked = False
                cboConsignedTo.Text = ""
            End If

            t = Nothing


            Dim mynorrarix As New norrarix
            Dim myshippers As ArrayList
            myshippers = mynorrarix.selecthouseshipper(CInt(lblId.Text))

            ' With no stored shippers, the full agent list is loaded for picking. Otherwise the
            ' loop overwrites the combo text each time, so the last shipper returned stays shown.
            If myshippers Is Nothing OrElse myshippers.Count = 0 Then
                Dim myloadySTI As New loadsticombos
                myloadySTI.loadagents(cboShippers)
            Else
                For Each ag As shippingagent In myshippers
                    cboShippers.Text = ag.name
                Next
            End If
            btnDelete.Enabled = True
            ' Runs after the status text from column 3 and replaces it with the latest tracking
            ' event when one exists.
            hsestatus()
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
            lnkChangeStatus.Enabled = True

            btnAddMorePackage.Enabled = True
            'add house packages to their listview
            LoadHousePackages(hseid)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
            Worker.Start()
        End If

    End Sub

    ''' <summary>
    ''' Switches the form into update mode and locks the list, Load All and search box, so the
    ''' selected house cannot change during the edit.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs)
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtBillLading.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
            btnLoadAll.Enabled = False
            txtSearcher.Enabled = False
        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnLoadAll_Click_1(sender As Object, e As EventArgs)
        fill_Listview(txtSearcher.Text)
    End Sub


    Private Sub btnClear_Click_1(sender As Object, e As EventArgs)
        txtSearcher.Clear()
    End Sub

    ''' <summary>
    ''' Clears only controls whose runtime type is exactly TextBox and that sit directly in pnlMain.
    ''' Subclasses, combos and controls inside nested containers keep their text.
    ''' </summary>
    Private Sub clear()
        Dim t As New TextBox
        Dim t2 As New ComboBox
        For Each ctrl As Control In pnlMain.Controls
            If ctrl.GetType Is t.GetType Then
                ctrl.Text = ""
            End If

        Next
    End Sub




    ''' <summary>
    ''' Refilters the list on every key release, so each keystroke triggers a new fill.
    ''' </summary>
    Private Sub txtSearcher_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearcher.KeyUp
        fill_Listview(txtSearcher.Text)
    End Sub

    Private Sub btnLoadAll_Click(sender As Object, e As EventArgs) Handles btnLoadAll.Click
        fill_HouseListview()
    End Sub

    Private Sub loadhouseshippers()
        Dim myloadySTI As New loadsticombos
        myloadySTI.loadagents(cboShippers)
    End Sub

    ''' <summary>
    ''' Package types and clients are loaded before the house list is filled.
    ''' </summary>
    Private Sub AddHouseOcean_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadPackages()
        loadclients()
        fill_HouseListview()
    End Sub
    Private Sub loadPackages()
        Dim myloadySTI As New loadsticombos
        myloadySTI.loadpackagetypes(cboPackageType)
    End Sub

    ''' <summary>
    ''' The house's own current tracking event takes priority. If there is none, the master's event
    ''' is used. If neither exists, the label keeps its previous text.
    ''' </summary>
    Private Sub hsestatus()
        Try
            Dim tr As New norrarixtracking(0, New norrarix(CInt(lblId.Text)))
            tr = tr.selectpresenthousetracking()
            If tr Is Nothing Then
                Dim masterTracking As New norrarixtracking
                masterTracking = masterTracking.selectpresentmastertracking(CInt(lblOceanMasterId.Text))
                If masterTracking Is Nothing Then Return
                lblStatus.Text = masterTracking.eventname
            Else
                lblStatus.Text = tr.eventname
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub saveInfoPackage()
        ' A description is required. Without it nothing is saved and only the prompt label
        ' changes.
        If txtDescription.Text = "" Then
            lblPackageEntry.Text = "Please Enter the description"
        Else
            Try
                Dim p As New package
                Dim h As norrarix
                h = New norrarix(CInt(lblId.Text))
                Dim tpk As packagetype
                ' A blank package type falls back to type id 1. The text stored on the package
                ' falls back separately to "PACKAGE" further down.
                If cboPackageType.Text = "" Then
                    tpk = New packagetype(1, "")
                Else
                    tpk = New packagetype(CType(cboPackageType.SelectedItem, packagetype).packagetypeid, "")
                End If
                Dim cons As client
                cons = New client(clID)
                p.client = cons
                p.norrarix = h
                p.packagetype = IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text)
                p.description = txtDescription.Text.Trim.ToUpper
                p.placeofreceipt = "NONE"
                p.placeofdelivery = "NONE"
                p.NoOfPkgs = Convert.ToInt32(nudNoOfPkgs.Value)

                ' A blank weight is stored as 0. Otherwise the trimmed text is assigned and
                ' converted on assignment, so non-numeric text lands in the Catch.
                p.weight = IIf(txtWeight.Text.Trim = "", 0, txtWeight.Text.Trim)

                p.itemcategory = "NON COMMERCIAL"
                p.SerialNumber = lblId.Text
                p.supplier = New shippingagent
                p.Shelf = New warehouseshelf
                p.MyWarehouse = New warehouse
                p.DateReceived = Now.Date
                p.MyUser = New User(myuserid)
                p.NoOfLocations = 1
                p.PackageValue = 1

                Dim newlist As New ArrayList
                newlist = p.addpackage

                ' addpackage signals failure with an empty list. On success, pkgID ends up as the
                ' id of the last package returned, and the tally item below links to that id.
                If newlist.Count = 0 Then
                    lblSaveResults.Text = "Package Save Unsuccessful"
                Else
                    For Each cm As package In newlist
                        Dim it As New ListViewItem(cm.client.name)
                        With it.SubItems
                            pkgID = cm.packageid
                        End With
                    Next
                    'It was successfull

                    If chkbxShowInTally.Checked Then
                        Dim iten As New item
                        Dim sendpack As New package(pkgID)
                        iten.name = ""
                        iten.Description = txtDescription.Text.ToUpper
                        iten.itemcategory = ""
                        iten.package = sendpack
                        iten.Quantity = 1
                        iten.weight = 1
                        Dim rest As New ArrayList

                        If iten.additem Then
                            pnlPackage.Visible = False
                        End If
                    End If

                    lblSaveResults.Text = "Save Successful"
                    Worker.Start()

                End If
            Catch ex As Exception
                lblSaveResults.Text = "Package Save Unsuccessful"

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Relies on pkgID, hseid and clID having been set earlier. It overwrites the whole package
    ''' record, writing empty place and status fields rather than "NONE".
    ''' </summary>
    Private Sub updatePackageInfo()
        Try

            Dim p As New package
            Dim p2 As New package(pkgID)
            Dim usr As New User(myuserid)
            Dim h As New norrarix(hseid)
            Dim cons As New client(clID)
            p.packageid = pkgID
            p.client = cons
            p.norrarix = h
            p.packagetype = IIf(cboPackageType.Text = "", "PACKAGE", cboPackageType.Text)
            p.description = txtDescription.Text.Trim.ToUpper
            p.placeofreceipt = ""
            p.placeofdelivery = ""

            p.packagestatus = ""

            ' The weight text is not trimmed here, unlike in saveInfoPackage, so a whitespace-only
            ' entry is not treated as blank.
            p.weight = IIf(txtWeight.Text = "", 0, txtWeight.Text)


            p.itemcategory = "NON COMMERCIAL"
            p.NoOfPkgs = Convert.ToInt32(nudNoOfPkgs.Value)
            p.SerialNumber = lblId.Text
            p.supplier = New shippingagent
            p.Shelf = New warehouseshelf
            p.MyWarehouse = New warehouse
            p.DateReceived = Now.Date
            p.MyUser = New User(myuserid)
            p.NoOfLocations = 1
            p.PackageValue = 1
            ' On success the button caption goes back to save mode and the package flag is set, so
            ' the next package click saves rather than edits.
            If p.editpackage Then
                lblPackageEntry.Text = "Package Update Successfull"


                btnSavePkg.Text = "&Save Pkg"
                pnlPackage.Visible = False
                package = True


            Else
                lblPackageEntry.Text = "Update Unsuccessfull"
                Exit Sub

            End If
        Catch ex As Exception
            lblPackageEntry.Text = "Update Unsuccessfull"

        End Try
    End Sub
    Private Sub authorize()
    End Sub


    ''' <summary>
    ''' After the client dialog closes, both lists are reloaded before NewBillofLading is placed
    ''' into them. It is then cleared so the value is used only once.
    ''' </summary>
    Private Sub btnAddConsignee_Click(sender As Object, e As EventArgs) Handles btnAddConsignee.Click
        AddClients.ShowDialog()
        loadclients()
        loadNotifyParties()
        cboConsignee.Text = NewBillofLading
        cboNotify.Text = NewBillofLading
        NewBillofLading = ""
    End Sub


    Private Sub lnkChangeStatus_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkChangeStatus.LinkClicked

        ' Both id labels must hold integers, because CInt runs here outside any Try block.
        Dim ATr As New AddEditTracking(txtBillLading.Text, CInt(lblId.Text), CInt(lblOceanMasterId.Text))
        ATr.ShowDialog()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so switching to the agent option also
    ''' reloads the notify list.
    ''' </summary>
    Private Sub rbNotifyClient_CheckedChanged(sender As Object, e As EventArgs) Handles rbNotifyClient.CheckedChanged
        loadNotifyParties()
    End Sub

    Private Sub loadNotifyParties()
        Dim ldn As New loadsticombos
        ' The notify list comes from clients or agents, depending on the radio button.
        If rbNotifyClient.Checked Then
            ldn.loadAllclients(cboNotify)
        Else
            ldn.loadagents(cboNotify)
        End If
    End Sub

    Private Sub btnAddNotifyParty_Click(sender As Object, e As EventArgs) Handles btnAddNotifyParty.Click
        If rbNotifyClient.Checked Then
            AddClients.ShowDialog()

        Else
            AddAgent.ShowDialog()

        End If
    End Sub


    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults.KeyUp
        ' KeyUp fires after the selection has moved, so the details follow the newly highlighted
        ' row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then lvResults_Click(sender, e)
    End Sub

    Private Sub AddPackagesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddPackagesToolStripMenuItem.Click
        Try

            ' The selected consignee must be a client object. With nothing selected the cast fails
            ' and the dialog never opens. The gross weight must also parse as Decimal.
            _cons = New client(CType(cboConsignee.SelectedItem, client).clientid, CType(cboConsignee.SelectedItem, client).name, "", "", "", "", "", "", "", "", 0)
            Dim lm As client = _cons
            Dim ap As New AddPackage(txtBillLading.Text, CInt(lblId.Text), lm, CDec(txtGrossWeight.Text))
            ap.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub myerrors()
        ' The house bill must be non-blank and differ from the master bill. An empty message
        ' clears the error icon.
        If txtBillLading.Text = "" Then
            ErrorProvider1.SetError(txtBillLading, "Please enter House bill of lading")
        ElseIf txtBillLading.Text = lblOceanMstrBillofLading.Text Then
            ErrorProvider1.SetError(txtBillLading, "House bill of lading and Master Bill of Lading the same")
        Else
            ErrorProvider1.SetError(txtBillLading, "")
        End If
        If cboConsignee.Text = "" Then
            ErrorProvider1.SetError(cboConsignee, "Please select consignee")
        Else
            ErrorProvider1.SetError(cboConsignee, "")
        End If
    End Sub

    Private Sub txtBillLading_LostFocus(sender As Object, e As EventArgs) Handles txtBillLading.LostFocus
        If txtBillLading.Text = "" Then
            ErrorProvider1.SetError(txtBillLading, "Please enter House bill of lading")
        Else
            ErrorProvider1.SetError(txtBillLading, "")
        End If
    End Sub

    ''' <summary>
    ''' Both Enter and GotFocus refill the list, using a single space as the filter.
    ''' </summary>
    Private Sub AddHouseOcean_Enter(sender As Object, e As EventArgs) Handles Me.Enter, Me.GotFocus
        fill_Listview(" ")
    End Sub

    Private Sub btnAddPackages_Click(sender As Object, e As EventArgs)

        pnlPackage.Visible = False
        package = True
        Try
            ' A house id of "0" means no house has been chosen yet. The package flag and panel are
            ' already changed before this check returns.
            If lblId.Text = "0" Then
                MsgBox("Please click on a House in the list", MsgBoxStyle.OkOnly, "")
                Exit Sub
            End If
            _cons = New client(CType(cboConsignee.SelectedItem, client).clientid, cboConsignee.Text, "", "", "", "", "", "", "", "", 0)

            Dim ap As New AddPackage(txtBillLading.Text, CInt(lblId.Text), _cons, CDec(txtGrossWeight.Text))
            ap.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkAddPackages_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            package = True
            ' Same guard as btnAddPackages_Click, except that the package panel's visibility is
            ' left untouched.
            If lblId.Text = "0" Then
                MsgBox("Please click on a House in the list", MsgBoxStyle.OkOnly, "")
                Exit Sub
            End If
            _cons = New client(CType(cboConsignee.SelectedItem, client).clientid, cboConsignee.Text, "", "", "", "", "", "", "", "", 0)

            Dim ap As New AddPackage(txtBillLading.Text, CInt(lblId.Text), _cons, CDec(txtGrossWeight.Text))
            ap.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
End Class
