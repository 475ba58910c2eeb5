' Runs a package-entry form for a house bill of lading. The package queries fill lvResults, and a
' click on a row copies its sub-items into the editor controls. The item list and the item grid
' for that package are then reloaded. The captions of btnAddPackage and btnExit hold the form's
' mode, because the click handlers compare those captions to decide what to do. Shared fields such
' as packageID, ohBl, NorraRixId, clientid and clID carry the current selection between handlers
' and into the dialogs opened from here. The Worker timer blanks the status labels one tick after
' a list fill or a delete.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports LansaVex
Imports ComponentFactory.Krypton.Toolkit
Imports ObjectListView
Imports System.Data.SqlClient
Imports Stimulsoft.Report
Imports System.Drawing.Imaging
Imports ComponentFactory.Krypton.Ribbon

Partial Public Class AddPackage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists every package of client clID and fills the same totals as fillPackages. Its rows stop
    ''' at sub-item 17, which is why lvResults_Click reads packages left and value from the Tag.
    ''' When there is a single row, it copies that row into the editor inline instead of calling
    ''' lvResults_Click, so lblBL, clientid and those two boxes are not set on this path. Any
    ''' exception ends the fill silently, leaving the rows added so far.
    ''' </summary>
    Private Sub fill_ListviewClientAllPKGs()

        Try
            Dim num As Integer = 0
            ' The package carries only client clID, which chkbxAllPackages_CheckedChanged fills
            ' from clientid when it is still 0.
            Dim pk As New package(0, Nothing, New client(clID))
            lvResults.Items.Clear()
            ' The totals are reset on each fill, so they cover only the rows listed this time.
            TotNoPkgs = 0
            totPkgWt = 0
            Dim list As ArrayList = pk.selectpackagebyClientAllPkGs()
            For Each e As package In list
                Dim sub_item As New ListViewItem(e.SerialNumber)
                With sub_item.SubItems
                    .Add(e.packagetype.ToString)
                    .Add(e.description)
                    .Add(e.packagestatus)
                    .Add(e.packageid)
                    .Add(e.placeofdelivery)
                    .Add(e.placeofreceipt)
                    .Add(e.weight)
                    .Add(e.NoOfPkgs)
                    .Add(e.itemcategory)
                    .Add(e.norrarix.billoflading)
                    .Add(e.Shelf.ShelfCode)
                    .Add(e.supplier.name)
                    .Add(e.DateReceived)
                    .Add(e.MyWarehouse.name)
                    .Add(e.norrarix.norrarixid)
                    .Add(e.client.name)
                    .Add(e.NoOfLocations)
                    ' Example: two packages of 3 and 2 pieces weighing 10.5 and 4 give TotNoPkgs 5
                    ' and totPkgWt 14.5. If CDec meets a weight that is not numeric, it throws and
                    ' the Catch ends the fill.
                    TotNoPkgs = TotNoPkgs + e.NoOfPkgs
                    totPkgWt = totPkgWt + CDec(e.weight)
                End With
                ' The Tag keeps the package object, so lvResults_Click can read the client and the
                ' values this list has no column for.
                sub_item.Tag = e
                lvResults.Items.Add(sub_item)
                num = num + 1
            Next
            If num = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = num & " Records Found"
            End If
            tsNoOfPackages.Text = num
            noofpkgs = num
            stlblTotalNoPkgs.Text = TotNoPkgs
            lblTotalPkgWt.Text = totPkgWt
            ' Starting Worker makes its next tick blank lblResults, lblNoItems and lblSaveResults.
            Worker.Start()
            If lvResults.Items.Count = 1 Then
                Dim display As ListViewItem
                display = lvResults.Items(0)
                With lvResults.Items(0)
                    ' The sub-item indexes follow the Add order above: 10 is the bill of lading, 4
                    ' the package id, 15 the norrarix id and 17 the number of locations.
                    ohBl = .SubItems(10).Text
                    cboPackageType.Text = .SubItems(1).Text
                    txtDescription.Text = .SubItems(2).Text
                    cboPackageStatus.Text = .SubItems(3).Text
                    packageID = CInt(.SubItems(4).Text)
                    packageID = CInt(.SubItems(4).Text)
                    cboPlaceofDelivery.Text = .SubItems(5).Text
                    txtRemarks.Text = .SubItems(6).Text
                    txtWeight.Text = .SubItems(7).Text
                    nudNoOfPkgs.Value = CDec(.SubItems(8).Text)
                    cboCategories.Text = .SubItems(9).Text
                    txtSerialNo.Text = .SubItems(0).Text
                    cboShelf.Text = .SubItems(11).Text
                    cboSupplier.Text = .SubItems(12).Text
                    dtpDateReceived.Value = CDate(.SubItems(13).Text)
                    cboWarehouse.Text = .SubItems(14).Text
                    NorraRixId = CInt(.SubItems(15).Text)
                    txtConsignee.Text = .SubItems(16).Text
                    txtNoOfLocations.Text = .SubItems(17).Text
                End With
                btnDeletePackage.Enabled = True
                btnAddPackage.Text = "&Edit"
                btnExit.Text = "&Cancel"
                btnItemAdd.Text = "&Items..."
                btnAddPackage.Enabled = True
                pnlItemBtns.Enabled = True
                btnItemAdd.Enabled = True
                btnItemDelete.Enabled = False
                btnAddPackage.Enabled = True
                ' These calls load the single package's items into lvItems and dgvItems, as a row
                ' click would.
                packageitems(packageID)
                getDataPKGID()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Deletes package packageID and returns the editor to browse mode. deletepackage returning 0
    ''' is reported as a failure. lvResults is emptied here, and btnDelete_Click refills it
    ''' afterwards.
    ''' </summary>
    Private Sub deleteInfo()
        Dim pkg As New package
        pkg.packageid = packageID
        Dim num = pkg.deletepackage()
        If num = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        txtSearcher.Enabled = True
        lvResults.Enabled = True
        btnLoadAll.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAddPackage.Text = "&Add Package"
        btnExit.Text = "E&xit"
        btnDeletePackage.Enabled = False
        lvResults.Items.Clear()
    End Sub
    ''' <summary>
    ''' Resets only the warehouse, remarks, description, weight and number of packages (back to 1).
    ''' The other editor fields keep their last values.
    ''' </summary>
    Private Sub cleaner()
        cboWarehouse.Text = ""
        txtRemarks.Text = ""
        txtRemarks.Text = ""
        cboWarehouse.Text = ""
        txtDescription.Text = ""
        txtWeight.Text = ""
        nudNoOfPkgs.Value = 1
    End Sub
    ''' <summary>
    ''' Chooses the action by the button's current caption. "&amp;Add Package" opens the editor for
    ''' a new package and becomes "&amp;Save". "&amp;Edit" opens it for the selected package and
    ''' becomes "&amp;Update". "&amp;Save" and "&amp;Update" then call saveInfo and updateInfo. A
    ''' caption must match a case exactly, ampersand included, or the click does nothing. Exceptions
    ''' are swallowed.
    ''' </summary>
    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAddPackage.Click
        Try
            Dim pkg As New package
            Select Case btnAddPackage.Text
                Case "&Add Package"
                    pnlMain.Enabled = True
                    btnAddPackage.Text = "&Save"
                    txtDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvResults.Enabled = False
                    btnLoadAll.Enabled = False
                    txtSearcher.Enabled = False
                    ' A new package gets its serial number from selectWarehouseReceipt before any
                    ' field is typed.
                    txtSerialNo.Text = pkg.selectWarehouseReceipt
                Case "&Edit"
                    pnlMain.Enabled = True
                    btnAddPackage.Text = "&Update"
                    txtDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvResults.Enabled = False
                    btnLoadAll.Enabled = False
                    txtSearcher.Enabled = False
                    ' The status combo is made visible on entering edit mode.
                    cboPackageStatus.Visible = True
                Case "&Update"
                    updateInfo()
                Case "&Save"
                    saveInfo()
            End Select
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The timer stops itself on its first tick, so each status message stays up for one interval
    ''' only.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As System.Object, e As System.EventArgs) Handles Worker.Tick
        lblResults.Text = ""
        lblNoItems.Text = ""
        lblSaveResults.Text = ""
        Worker.Stop()
    End Sub
    ''' <summary>
    ''' The caption "E&amp;xit" closes the form. Any other caption, such as "&amp;Cancel", drops the
    ''' current edit and returns to browse mode with the list and search enabled again.
    ''' </summary>
    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                cleaner()
                pnlMain.Enabled = False
                btnAddPackage.Text = "&Add Package"
                btnExit.Text = "E&xit"
                txtSearcher.Enabled = True
                lvResults.Enabled = True
                btnLoadAll.Enabled = True
                btnDeletePackage.Enabled = False
                btnItemAdd.Enabled = False
                btnVehicleDetails.Enabled = False
                lvItems.Items.Clear()
        End Select
    End Sub
    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs)
        txtSearcher.Text = ""
        lvResults.Items.Clear()
        txtSearcher.Focus()
    End Sub
    ''' <summary>
    ''' Copies the selected row into the editor by sub-item index and switches the buttons to edit
    ''' mode. fillPackages and lvResults_KeyUp call it too. With no selection, SelectedItems(0)
    ''' throws and the Catch leaves everything as it was. A failing CInt, CDec or CDate stops the
    ''' copy partway, so the later controls keep their old values.
    ''' </summary>
    Private Sub lvResults_Click(sender As System.Object, e As System.EventArgs) Handles lvResults.Click
        Try
            Dim i As ListViewItem
            i = lvResults.SelectedItems(0)
            lblBL.Text = i.SubItems(10).Text
            ohBl = i.SubItems(10).Text
            cboPackageType.Text = i.SubItems(1).Text
            txtDescription.Text = i.SubItems(2).Text
            cboPackageStatus.Text = i.SubItems(3).Text
            packageID = CInt(i.SubItems(4).Text)
            cboPlaceofDelivery.Text = i.SubItems(5).Text
            txtRemarks.Text = i.SubItems(6).Text
            txtWeight.Text = i.SubItems(7).Text
            nudNoOfPkgs.Value = CDec(i.SubItems(8).Text)
            cboCategories.Text = i.SubItems(9).Text
            txtSerialNo.Text = i.SubItems(0).Text
            cboShelf.Text = i.SubItems(11).Text
            cboSupplier.Text = i.SubItems(12).Text
            dtpDateReceived.Value = CDate(i.SubItems(13).Text)
            cboWarehouse.Text = i.SubItems(14).Text
            NorraRixId = CInt(i.SubItems(15).Text)
            txtConsignee.Text = i.SubItems(16).Text
            ' The client id comes from the package in the Tag, because the row shows only the
            ' client name.
            clientid = CType(i.Tag, package).client.clientid
            txtNoOfLocations.Text = i.SubItems(17).Text
            ' Rows from fillPackages have 21 sub-items (0 to 20), so more than 20 means the
            ' packages-left and value columns are present.
            If i.SubItems.Count > 20 Then
                txtPackagesLeft.Text = i.SubItems(18).Text
                txtValue.Text = i.SubItems(20).Text
            Else
                ' Rows from fill_ListviewClientAllPKGs stop at sub-item 17; the package in Tag
                ' holds both values.
                txtPackagesLeft.Text = CType(i.Tag, package).NoOfPackagesLeft
                txtValue.Text = CType(i.Tag, package).PackageValue
            End If
            btnDeletePackage.Enabled = True
            btnAddPackage.Text = "&Edit"
            btnExit.Text = "&Cancel"
            btnItemAdd.Text = "&Items..."
            btnAddPackage.Enabled = True
            pnlItemBtns.Enabled = True
            btnItemAdd.Enabled = True
            btnItemDelete.Enabled = False
            btnAddPackage.Enabled = True
            ' These calls reload the item list and the item grid for the package just selected.
            packageitems(packageID)
            getDataPKGID()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills lvItems with the items of pkgid: sub-item 0 is the name, 1 the description, 2 the
    ''' quantity, 3 the category and 4 the item id. lvItems_Click and btnItemDelete_Click read this
    ''' order. When exactly one item is listed, it is also selected for the vehicle details button.
    ''' Exceptions leave the list as far as it got.
    ''' </summary>
    Private Sub packageitems(ByVal pkgid As Integer)
        Dim noOfitems As Integer = 0
        ' Integer locals start at 0 in Visual Basic, so the row count starts from zero.
        Dim noOfRows As Integer
        Try
            Dim i As New item
            lvItems.Items.Clear()
            Dim list As ArrayList = i.selectitembypkgid(pkgid)
            For Each e As item In list
                Dim sub_item As New ListViewItem(e.name)
                With sub_item.SubItems
                    .Add(e.Description)
                    .Add(e.Quantity)
                    .Add(e.itemcategory)
                    .Add(e.Itemid)
                    noOfitems += e.Quantity
                End With
                lvItems.Items.Add(sub_item)
                noOfRows += 1
            Next
            If noOfRows = 1 Then
                lblNoItems.Text = 1 & " Item"
            ElseIf noOfRows = 0 Then
                lblNoItems.Text = "No Items Entered"
            Else
                ' With several rows, the label shows the larger of total quantity and row count.
                ' Example: quantities 2 and 3 give 5 > 2, so "5 Items". Two rows of quantity 0
                ' give "2 Items". A single row always shows "1 Item", whatever its quantity.
                If noOfitems > noOfRows Then
                    lblNoItems.Text = noOfitems & " Items"
                Else
                    lblNoItems.Text = noOfRows & " Items"
                End If
            End If
            ' The vehicle button is enabled only for a single item whose category contains "veh",
            ' "car" or "automobile", ignoring case. For example, "Vehicles" matches.
            If lvItems.Items.Count = 1 Then
                With lvItems.Items(0)
                    lblVehicleCat.Text = .SubItems(3).Text
                    ItemID = CInt(.SubItems(4).Text)
                    If lblVehicleCat.Text.ToLower.Contains("veh") Or lblVehicleCat.Text.ToLower.Contains("car") Or lblVehicleCat.Text.ToLower.Contains("automobile") Then
                        btnVehicleDetails.Enabled = True
                    Else
                        btnVehicleDetails.Enabled = False
                    End If
                End With
            Else
                btnVehicleDetails.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' After a confirmed delete, the packages of ohBl are listed again, which resets noofpkgs to
    ''' the count that remains. With more than one package left, the weight box is blanked;
    ''' otherwise it takes totHseWt. If ohBl is empty, fill_Listview2 returns at once and noofpkgs
    ''' keeps its earlier value.
    ''' </summary>
    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDeletePackage.Click
        Dim r = MsgBox("Are you sure you want to delete the selected record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation")
        If r = MsgBoxResult.Yes Then
            deleteInfo()
            fill_Listview2(ohBl)
            If noofpkgs > 1 Then
                txtWeight.Text = ""
            Else
                txtWeight.Text = totHseWt
            End If
            btnItemAdd.Enabled = False
            Worker.Start()
        End If
    End Sub
    ''' <summary>
    ''' Goes straight to update mode, skipping "&amp;Edit". The Click that comes before a
    ''' double-click has already loaded the row into the editor.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAddPackage.Text = "&Update"
            txtDescription.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
            btnLoadAll.Enabled = False
            txtSearcher.Enabled = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnLoadAll_Click_1(sender As System.Object, e As System.EventArgs)
        fill_Listview(txtSearcher.Text)
    End Sub
    Private Sub btnClear_Click_1(sender As System.Object, e As System.EventArgs)
        txtSearcher.Clear()
    End Sub
    ''' <summary>
    ''' Blanks only the direct children of pnlMain whose runtime type is exactly TextBox. GetType Is
    ''' compares exact types, so derived text boxes and controls nested in inner containers keep
    ''' their text.
    ''' </summary>
    Private Sub clear()
        Dim c As Control
        Dim a As New TextBox
        Dim cm As New ComboBox
        For Each c In pnlMain.Controls
            If c.GetType Is a.GetType Then
                c.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Every key release runs the search again with the trimmed text. An empty box shows a prompt
    ''' instead. Clearing the box also raises txtSearcher_TextChanged, which relists ohBl first.
    ''' </summary>
    Private Sub txtSearcher_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        If txtSearcher.Text.Trim = "" Then
            MsgBox("Enter search item", MsgBoxStyle.Information, "Search")
            Exit Sub
        Else
            fill_Listview(txtSearcher.Text.Trim)
        End If
    End Sub
    ''' <summary>
    ''' Lists the packages of the current bill of lading ohBl again; it does not use the search box.
    ''' </summary>
    Private Sub btnLoadAll_Click(sender As System.Object, e As System.EventArgs) Handles btnLoadAll.Click
        Try
            fill_Listview2(ohBl)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills the client, warehouse, agent, package type and category combos before any list is
    ''' filled, so the text a single-row fill copies into them can match their items. A packageID
    ''' set before the form loads opens it on that package; otherwise the packages of ohBl are
    ''' listed.
    ''' </summary>
    Private Sub AddPackage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cb.loadclients(cboHseBL)
        cb.loadwarehouses1(cboWarehouse)
        cb.loadagents(cboSupplier)
        loadPackages()
        loadCategories()
        If packageID > 0 Then
            fill_ListviewByPackageID()
        Else
            fill_Listview2(ohBl)
        End If
        lblHseWt.Text = totHseWt
        ' noofpkgs was set by the fill above. Several packages start the weight at 0, and one or
        ' none start it at totHseWt.
        If noofpkgs > 1 Then
            txtWeight.Text = 0
        Else
            txtWeight.Text = totHseWt
        End If
        cboCategories.Text = "NORMAL"
        lblCurr.Text = c.selectcurrency.currencyname
        If bol IsNot String.Empty Then
            txtBL.Text = bol
        End If
    End Sub
#Region "Items"
    ''' <summary>
    ''' Binds dgvItems, through BindingSource1, to the items of package packageID that
    ''' CreateItemAdapter loads into a new table. When the "Select" call returns False, the grid
    ''' keeps its previous source.
    ''' </summary>
    Private Sub getDataPKGID()
        Dim itm As New item
        Dim pkg As New package(packageID)
        itm.package = pkg
        Dim dtbl As New DataTable
        If itm.CreateItemAdapter(dtbl, "Select") = False Then
        Else
            BindingSource1.DataSource = dtbl
            dgvItems.DataSource = BindingSource1
        End If
        ' The key columns are read-only, so grid edits cannot move an item to another package or
        ' change its id.
        dgvItems.Columns("PackageId").ReadOnly = True
        dgvItems.Columns("ItemId").ReadOnly = True
    End Sub
    Private Sub dgvItems_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvItems.DefaultValuesNeeded
        ' New grid rows start with the current packageID, so saveItemInfo stores them under this
        ' package.
        e.Row.Cells("PackageID").Value = packageID
    End Sub
    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs)
        getDataPKGID()
    End Sub
    ''' <summary>
    ''' Handling DataError stops the grid from showing its own error dialog, so cell values that
    ''' fail to convert are dropped without a message.
    ''' </summary>
    Private Sub dgvItems_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvItems.DataError
        Try
            'Do Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Saves the grid's current row only when it has unsaved edits. Empty text cells become "" and
    ''' an empty ItemId becomes 0. Quantity and Weight are assigned as they are, so a DBNull there
    ''' throws and is shown in the message box. A successful "Insert" reloads the grid so stored
    ''' values and ids show.
    ''' </summary>
    Private Sub saveItemInfo()
        If dgvItems.IsCurrentRowDirty Then
            Try
                Dim itm As New item
                Dim pkg As New package(packageID)
                If dgvItems.CurrentRow.Cells("ItemCategory").Value Is DBNull.Value Then
                    itm.itemcategory = ""
                Else
                    itm.itemcategory = dgvItems.CurrentRow.Cells("ItemCategory").Value
                End If
                itm.Quantity = dgvItems.CurrentRow.Cells("Quantity").Value
                If dgvItems.CurrentRow.Cells("ItemName").Value Is DBNull.Value Then
                    itm.name = ""
                Else
                    itm.name = dgvItems.CurrentRow.Cells("ItemName").Value
                End If
                If dgvItems.CurrentRow.Cells("ItemDescription").Value Is DBNull.Value Then
                    itm.Description = ""
                Else
                    itm.Description = dgvItems.CurrentRow.Cells("ItemDescription").Value
                End If
                itm.weight = dgvItems.CurrentRow.Cells("Weight").Value
                itm.package = pkg
                If dgvItems.CurrentRow.Cells("ItemId").Value Is DBNull.Value Then
                    itm.Itemid = 0
                Else
                    itm.Itemid = dgvItems.CurrentRow.Cells("ItemId").Value
                End If
                If itm.CreateItemAdapter(Nothing, "Insert") = True Then
                    MsgBox("Inserted!")
                    getDataPKGID()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Items")
            End Try

        End If

    End Sub
    ''' <summary>
    ''' Double-clicking any cell saves the current row, the same as the save button.
    ''' </summary>
    Private Sub dgvItems_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvItems.CellDoubleClick
        saveItemInfo()
    End Sub
    ''' <summary>
    ''' Deletes the item whose ItemID is in the grid's current row through CreateItemAdapter
    ''' "Delete". An empty package object is attached. Any exception, such as no current row, is
    ''' swallowed.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Try

            Dim itm As New item
            Dim pkg As New package
            itm.Itemid = dgvItems.CurrentRow.Cells("ItemID").Value
            itm.package = pkg
            If itm.CreateItemAdapter(Nothing, "Delete") = True Then
                MsgBox("Deleted!")
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SaveToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripButton.Click
        saveItemInfo()
    End Sub
#End Region
    Private Sub loadPackages()
        ' This reload runs at load, on every activation and after a new package type is added.
        cb.loadpackagetypes(cboPackageType)
    End Sub
#Region "Package lists"
    ''' <summary>
    ''' Set to 1 once a package is saved on this form.
    ''' </summary>
    Dim contain_item As Integer = 0

    ''' <summary>
    ''' Lists the packages of the house bill of lading typed in the search box.
    ''' </summary>
    Private Sub fill_Listview(ByVal search As String)
        Dim pk As New package(0)
        fillPackages(pk.selectpackagebyHouseBL(search))
    End Sub

    ''' <summary>
    ''' Lists the packages of house bill of lading bl (ohBl after a save, update or delete).
    ''' </summary>
    Private Sub fill_Listview2(ByVal bl As String)
        ' An empty bill of lading returns at once, so the list, its labels and noofpkgs keep
        ' whatever they showed before.
        If bl = "" Then Exit Sub
        Dim pk As New package(0)
        fillPackages(pk.selectpackagebyHouseBL(bl))
    End Sub

    ''' <summary>
    ''' Lists only package packageID; the form load uses this when it is opened on one package.
    ''' </summary>
    Private Sub fill_ListviewByPackageID()
        Dim pk As New package(packageID)
        fillPackages(pk.selectpackagebyPackageID())
    End Sub

    ''' <summary>
    ''' Fills lvResults in the column order that lvResults_Click reads (0 serial number ... 17
    ''' locations, 18 packages left, 19 items in package, 20 value) and the totals below it. A
    ''' single package is loaded straight into the editor.
    ''' </summary>
    Private Sub fillPackages(ByVal list As ArrayList)
        Try
            lvResults.Items.Clear()
            TotNoPkgs = 0
            totPkgWt = 0
            ' A Nothing result is treated as an empty list, so the list is still cleared and the
            ' labels show 0.
            If list Is Nothing Then list = New ArrayList
            For Each e As package In list
                Dim sub_item As New ListViewItem(e.SerialNumber)
                With sub_item.SubItems
                    .Add(e.packagetype.ToString)
                    .Add(e.description)
                    .Add(e.packagestatus)
                    .Add(e.packageid)
                    .Add(e.placeofdelivery)
                    .Add(e.placeofreceipt)
                    .Add(e.weight)
                    .Add(e.NoOfPkgs)
                    .Add(e.itemcategory)
                    .Add(e.norrarix.billoflading)
                    .Add(e.Shelf.ShelfCode)
                    .Add(e.supplier.name)
                    .Add(e.DateReceived)
                    .Add(e.MyWarehouse.name)
                    .Add(e.norrarix.norrarixid)
                    .Add(e.client.name)
                    .Add(e.NoOfLocations)
                    .Add(e.NoOfPackagesLeft)
                    .Add(e.NoOfItemsInPkg)
                    .Add(e.PackageValue)
                End With
                TotNoPkgs = TotNoPkgs + e.NoOfPkgs
                totPkgWt = totPkgWt + CDec(e.weight)
                sub_item.Tag = e
                lvResults.Items.Add(sub_item)
            Next
            ' noofpkgs is the number of rows listed; btnDelete_Click and the form load choose the
            ' weight box value from it.
            noofpkgs = lvResults.Items.Count
            If noofpkgs = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = noofpkgs & " Records Found"
            End If
            tsNoOfPackages.Text = noofpkgs
            stlblTotalNoPkgs.Text = TotNoPkgs
            lblTotalPkgWt.Text = totPkgWt
            Worker.Start()
            If lvResults.Items.Count = 1 Then
                ' The row is selected first because lvResults_Click reads SelectedItems(0).
                lvResults.Items(0).Selected = True
                lvResults_Click(lvResults, EventArgs.Empty)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadCategories()
        cb.loadpackageCategories(cboCategories)
    End Sub

    ''' <summary>
    ''' Makes the Code128 barcode of the package serial number and stores it with package
    ''' packageID. Errors are swallowed, so a failed barcode does not undo the save.
    ''' </summary>
    Private Sub Barcode()
        Try
            ' The barcode encodes txtSerialNo.Text, so the serial number must be in the box before
            ' this runs.
            settings = New Spire.Barcode.BarcodeSettings()
            settings.Data2D = txtSerialNo.Text
            settings.Data = txtSerialNo.Text
            ' The type is parsed from its name into the library's BarCodeType enum.
            settings.Type = [Enum].Parse(GetType(Spire.Barcode.BarCodeType), "Code128")
            settings.XYRatio = 3
            settings.ShowText = False
            settings.BarHeight = 4
            Dim generator As New Spire.Barcode.BarCodeGenerator(settings)
            Dim Image1 As Drawing.Image = generator.GenerateImage()
            Dim Imagems1 As New System.IO.MemoryStream
            ' The image is encoded as JPEG into memory. FileSize and arrImage keep its length and
            ' bytes for use outside this method.
            Image1.Save(Imagems1, System.Drawing.Imaging.ImageFormat.Jpeg)
            FileSize = CUInt(Imagems1.Length)
            arrImage = Imagems1.ToArray
            ' The bytes are stored against packageID, so that field must already hold the id of
            ' the saved package.
            Dim pkg As New package(packageID)
            pkg.Barcode = arrImage
            pkg.AddBarcode()
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Events"
    Private Sub AddPackage_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Types, categories, warehouses or clients added in the dialogs opened from here show up on
        ' return; the typed text is kept.
        Dim pt As String = cboPackageType.Text, cat As String = cboCategories.Text
        loadPackages()
        loadCategories()
        cboPackageType.Text = pt
        cboCategories.Text = cat
    End Sub

    Private Sub AddPackage_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stopping the timer keeps its tick from running while the form closes.
        Worker.Stop()
    End Sub

    ''' <summary>
    ''' One handler serves three controls. packageID 0 means no package is selected, so nothing
    ''' opens. After the modal dialog closes, the item list and grid are reloaded to show what it
    ''' added.
    ''' </summary>
    Private Sub btnItemAdd_Click(sender As Object, e As EventArgs) Handles btnItemAdd.Click, AddItemsToolStripMenuItem.Click, btnBulkItems.Click
        If packageID = 0 Then Exit Sub
        Dim itm As New AddItems(packageID, NorraRixId)
        itm.ShowDialog()
        packageitems(packageID)
        getDataPKGID()
    End Sub

    Private Sub btnItemDelete_Click(sender As Object, e As EventArgs) Handles btnItemDelete.Click
        If lvItems.SelectedItems.Count = 0 Then Exit Sub
        If MsgBox("Are you sure you want to delete the selected item?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Dim itm As New item
            ' Sub-item 4 is the item id in the column order packageitems builds.
            itm.Itemid = CInt(lvItems.SelectedItems(0).SubItems(4).Text)
            ' deleteitem returning 0 is reported as a failed delete.
            If itm.deleteitem = 0 Then
                lblSaveResults.Text = "Delete Unsuccessful"
            Else
                lblSaveResults.Text = "Delete Successful"
            End If
            Worker.Start()
            btnItemDelete.Enabled = False
            packageitems(packageID)
            getDataPKGID()
        End If
    End Sub

    Private Sub lvItems_Click(sender As Object, e As EventArgs) Handles lvItems.Click
        If lvItems.SelectedItems.Count = 0 Then Exit Sub
        With lvItems.SelectedItems(0)
            ' ItemID kept here is the item that btnVehicleDetails_Click passes to the vehicle
            ' dialog.
            ItemID = CInt(.SubItems(4).Text)
            lblVehicleCat.Text = .SubItems(3).Text
        End With
        btnItemDelete.Enabled = True
        ' Same category test as packageitems.
        btnVehicleDetails.Enabled = lblVehicleCat.Text.ToLower.Contains("veh") Or lblVehicleCat.Text.ToLower.Contains("car") Or lblVehicleCat.Text.ToLower.Contains("automobile")
    End Sub

    Private Sub btnVehicleDetails_Click(sender As Object, e As EventArgs) Handles btnVehicleDetails.Click
        ' The dialog gets the item, package and norrarix id left by the last item and package
        ' selection.
        Dim addNorraRixV As New AddNorraRixVehicles(ItemID, packageID, NorraRixId)
        addNorraRixV.ShowDialog()
    End Sub

    Private Sub PackageItemsCollectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PackageItemsCollectedToolStripMenuItem.Click
        Dim frm As New frmPackagesCollected
        ' The collected-packages dialog opens on the current bill of lading ohBl.
        frm.txtHouseNumber.Text = ohBl
        frm.ShowDialog()
    End Sub

    Private Sub btnAddPkg_Click(sender As Object, e As EventArgs) Handles btnAddPkg.Click
        ' AddPackageType is shown through its default form instance, and the type combo is
        ' reloaded once it closes.
        AddPackageType.ShowDialog()
        loadPackages()
    End Sub

    Private Sub btnCategory_Click(sender As Object, e As EventArgs) Handles btnCategory.Click
        AddPackageCategory.ShowDialog()
        loadCategories()
    End Sub

    Private Sub cboPackageType_Click(sender As Object, e As EventArgs) Handles cboPackageType.Click
        ' The type list is filled on demand if it is still empty when the combo is clicked.
        If cboPackageType.Items.Count = 0 Then loadPackages()
    End Sub

    Private Sub btnMultiPackages_Click(sender As Object, e As EventArgs) Handles btnMultiPackages.Click
        Dim multi As New UILoadExcelWarePackages(clientid, NorraRixId)
        multi.ShowDialog()
        ' After the import dialog closes, the packages of ohBl are listed again to show what it
        ' added.
        fill_Listview2(ohBl)
    End Sub

    ''' <summary>
    ''' The bill of lading typed in the new bill of lading panel becomes the house the packages
    ''' go to, and its packages are listed.
    ''' </summary>
    Private Sub btnBLOK_Click(sender As Object, e As EventArgs) Handles btnBLOK.Click
        If txtBL.Text.Trim = "" Then
            MsgBox("Please enter House Bill of Lading Number", MsgBoxStyle.Information, "House BL")
            Exit Sub
        End If
        Try
            ' The number is trimmed and upper-cased, so " ab12 " becomes "AB12". It then serves as
            ' bol, ohBl and the house label.
            bol = txtBL.Text.Trim.ToUpper
            ohBl = bol
            lblBL.Text = bol
            Dim h As New norrarix(0)
            ' NorraRixId is looked up from that number and is passed on to the item, vehicle and
            ' import dialogs.
            NorraRixId = h.selecthouseid(bol)
            fill_Listview2(ohBl)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtBL_KeyUp(sender As Object, e As KeyEventArgs) Handles txtBL.KeyUp
        ' Pressing Enter in the box acts as a click on the OK button.
        If e.KeyCode = Keys.Enter Then btnBLOK.PerformClick()
    End Sub

    ''' <summary>
    ''' The client picked in the new bill of lading panel owns the packages entered.
    ''' </summary>
    Private Sub cboHseBL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboHseBL.SelectedIndexChanged, cboHseBL.SelectionChangeCommitted
        Try
            ' TryCast ignores a selection that is not a client, leaving the client fields as they
            ' were.
            Dim cl As client = TryCast(cboHseBL.SelectedItem, client)
            If cl Is Nothing Then Exit Sub
            clientid = cl.clientid
            ' Both fields take the id: clID is read by the client listing, and clientid by the
            ' dialogs and row clicks.
            clID = cl.clientid
            mypkgclient = cl.name
            txtConsignee.Text = cl.name
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkDelivered1_LinkClicked(sender As Object, e As EventArgs) Handles lnkDelivered1.LinkClicked
        Dim nct As New AddClients
        nct.ShowDialog()
        cb.loadclients(cboHseBL)
    End Sub

    Private Sub cboShelf_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShelf.SelectedIndexChanged, cboShelf.SelectionChangeCommitted
        Dim sh As warehouseshelf = TryCast(cboShelf.SelectedItem, warehouseshelf)
        ' ShelfID changes only when the selected item is a shelf.
        If sh IsNot Nothing Then ShelfID = sh.WarehouseshelfID
    End Sub

    Private Sub cboSupplier_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSupplier.SelectedIndexChanged
        Dim sa As shippingagent = TryCast(cboSupplier.SelectedItem, shippingagent)
        ' SupplierID changes only when the selected item is a shipping agent.
        If sa IsNot Nothing Then SupplierID = sa.shippingagentid
    End Sub

    ''' <summary>
    ''' The shelves offered are those of the warehouse picked.
    ''' </summary>
    Private Sub cboWarehouse_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboWarehouse.SelectedIndexChanged
        Dim wh As warehouse = TryCast(cboWarehouse.SelectedItem, warehouse)
        If wh Is Nothing Then Exit Sub
        ' warehseID is kept so lnkShelfCode_LinkClicked can reload the shelves of the same
        ' warehouse.
        warehseID = wh.warehouseid
        cb.loadWarehouseShelves(cboShelf, warehseID)
    End Sub

    Private Sub lnkNewWarehouse_LinkClicked(sender As Object, e As EventArgs) Handles lnkNewWarehouse.LinkClicked
        addwarehouse.ShowDialog()
        ' The warehouse combo is reloaded after the dialog so a new warehouse can be picked.
        cb.loadwarehouses1(cboWarehouse)
    End Sub

    Private Sub lnkShelfCode_LinkClicked(sender As Object, e As EventArgs) Handles lnkShelfCode.LinkClicked
        UIWarehouseShelf.ShowDialog()
        cb.loadWarehouseShelves(cboShelf, warehseID)
    End Sub

    ''' <summary>
    ''' Checked lists every package of the client; unchecked goes back to the packages of the
    ''' current bill of lading.
    ''' </summary>
    Private Sub chkbxAllPackages_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAllPackages.CheckedChanged
        If chkbxAllPackages.Checked Then
            ' When no client was picked in the combo, the client of the last clicked row is used.
            If clID = 0 Then clID = clientid
            fill_ListviewClientAllPKGs()
        Else
            fill_Listview2(ohBl)
        End If
    End Sub

    Private Sub dtpDateReceived_ValueChanged(sender As Object, e As EventArgs) Handles dtpDateReceived.ValueChanged
        ' A future date is set back to Now. That raises ValueChanged again, but today is not after
        ' today, so it stops there.
        If dtpDateReceived.Value.Date > Now.Date Then
            MsgBox("Date received cannot be in the future", MsgBoxStyle.Information, "Date Received")
            dtpDateReceived.Value = Now
        End If
    End Sub

    Private Sub lnkClientPackageReceipt_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkClientPackageReceipt.LinkClicked
        ' The receipt needs a selected package; packageID 0 opens nothing.
        If packageID = 0 Then Exit Sub
        Dim rpt As New UIWarehouseReceipt(packageID)
        rpt.ShowDialog()
    End Sub

    Private Sub lnkWarehouseReceipt_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkWarehouseReceipt.LinkClicked
        ' The tag dialog needs a selected package; packageID 0 opens nothing.
        If packageID = 0 Then Exit Sub
        Dim tag As New UIWarehouseReceiptTag(packageID)
        tag.ShowDialog()
    End Sub

    Private Sub lnkInvoice_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkInvoice.LinkClicked
        Dim inv As New UIWarehouseInvoice
        inv.ShowDialog()
    End Sub

    Private Sub lnkOutgoingpkgs_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkOutgoingpkgs.LinkClicked
        ' The outgoing-package dialog opens for the client of the last selection.
        Dim outgoing As New UIOutGoingPackageTag(clientid)
        outgoing.ShowDialog()
    End Sub

    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults.KeyUp
        ' Arrow keys move the selection, and KeyUp comes after the move, so the editor follows the
        ' newly selected row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Packages left can be no more than the number of packages.
    ''' </summary>
    Private Sub txtPackagesLeft_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPackagesLeft.KeyUp
        Try
            ' Example: with 3 packages, typing 5 shows the message and resets the box to 3. Text
            ' that is not a number makes CDec throw, and the Catch leaves it unchanged.
            If txtPackagesLeft.Text <> "" AndAlso CDec(txtPackagesLeft.Text) > nudNoOfPkgs.Value Then
                MsgBox("Packages left cannot be more than the number of packages", MsgBoxStyle.Information, "Packages Left")
                txtPackagesLeft.Text = nudNoOfPkgs.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtSearcher_TextChanged(sender As Object, e As EventArgs) Handles txtSearcher.TextChanged
        ' An emptied search box goes back to the packages of the current bill of lading.
        If txtSearcher.Text.Trim = "" Then fill_Listview2(ohBl)
    End Sub
#End Region
End Class
