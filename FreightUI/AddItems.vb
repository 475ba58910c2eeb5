' Maintains the items of one package in a modal form. It loads the item names and categories into
' combo boxes, lists the package's items in lvItems, and saves, updates and deletes single items
' through the item class. The text of btnAdd and btnExit serves as the form's mode: each click
' handler reads it to decide what to do and then rewrites it. The fields itmid, pkgid and hseID
' are shared by the handlers, and itmid always points at the item that updates, deletes and
' vehicle details act on.
Imports Stimulsoft.Controls
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class AddItems
    Dim itmid, pkgid, hseID As Integer
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Opens the form on a package: hides the category panel and fills lvItems with that package's
    ''' items straight away.
    ''' </summary>
    Public Sub New(ByVal pkgid1 As Integer, ByVal vhsID As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        pnlCategory.Visible = False
        pkgid = pkgid1
        hseID = vhsID
        packageitems()
    End Sub
    ''' <summary>
    ''' Opens the form on one existing item with its fields filled in; btnAdd starts as
    ''' "&amp;Update", so the first click goes straight to updateInfo. hseID is left at zero here.
    ''' </summary>
    Public Sub New(ByVal name As String, ByVal desc As String, _
                   ByVal qty As Integer, ByVal itemcat As String, _
                   ByVal itid As Integer, ByVal pkgid1 As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        cboItems.Text = name
        txtDescription.Text = desc
        nudQuantity.Value = qty
        lblCategory.Text = itemcat
        lblItemID.Text = CStr(itid)
        itmid = itid
        pkgid = pkgid1
        btnAdd.Text = "&Update"
        btnExit.Text = "&Cancel"
        pnlMain.Enabled = True
        pnlCategory.Visible = True
    End Sub
    Private Sub loadCategories()

        Dim cb As New loadsticombos
        cb.loaditemcategories(cboCategories)

    End Sub
    ''' <summary>
    ''' Runs after whichever constructor was used, so the category and name combos are filled even
    ''' when a constructor has set cboItems.Text.
    ''' </summary>
    Private Sub AddItems_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            loadCategories()
            loaditems()
            nudQuantity.Enabled = True
        Catch ex As Exception

        End Try

    End Sub
    Private Sub loaditems()
        Dim it As New item
        ' The item objects themselves are added to the combo; DisplayMember and ValueMember name
        ' the item properties that give the shown text and the value.
        Dim itemar As ArrayList = it.selectitemname
        cboItems.Items.Clear()
        For Each itm As item In itemar
            cboItems.Items.Add(itm)
        Next
        cboItems.DisplayMember = "name"
        cboItems.ValueMember = "itemid"
    End Sub
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            ' Mode switch on the button caption: "&Add" opens the panel and becomes "&Save", and
            ' "&Edit" (set by lvItems_Click) becomes "&Update" and locks the list. Only "&Save"
            ' and "&Update" write to the database.
            Select Case btnAdd.Text
                Case "&Add"
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Save"
                    cboItems.Focus()
                    btnExit.Text = "&Cancel"
                Case "&Edit"
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    cboItems.Focus()
                    btnExit.Text = "&Cancel"
                    lvItems.Enabled = False
                Case "&Update"
                    updateInfo()
                Case "&Save"
                    saveInfo()
                    ' Reloads the name combo so that a name stored by saveInfo shows up in the
                    ' next drop-down.
                    loaditems()
            End Select
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Only sets or clears the error icon beside cboItems and returns nothing; callers carry on
    ''' whatever the result.
    ''' </summary>
    Private Sub myerrors()
        If cboItems.Text = "" Then
            ErrorProvider1.SetError(cboItems, "Please enter item's name")
        Else
            ErrorProvider1.SetError(cboItems, "")
        End If
    End Sub
    Private Sub saveInfo()
        myerrors()
        Try
            Dim item As New item
            ' The package is built from pkgid, so the item is stored under the package the form
            ' was opened on.
            Dim pkg As New package(pkgid)
            item.Description = txtDescription.Text.ToUpper
            item.itemcategory = cboCategories.Text
            item.package = pkg
            item.Quantity = CInt(nudQuantity.Value)
            item.name = cboItems.Text.ToUpper
            Dim itemar As New ArrayList()
            If item.additem() = True Then
                lblSaveResults.Text = "Save Successful"
                contain_item = 2
                ' worker is a timer; its first Tick blanks lblSaveResults and stops it, so the
                ' result message shows only briefly.
                worker.Start()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                packageitems()
            Else

                lblSaveResults.Text = "Save Unsuccessful"
            End If
            item.name = cboItems.Text.ToUpper
            ' Runs whether or not additem succeeded, storing the upper-cased name through
            ' additemname before the fields are cleared.
            item.additemname()
            cleaner()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds lvItems from the database. Each row holds category, description, quantity and item
    ''' id in that order, and lvItems_Click reads the columns back by position 1 to 3.
    ''' </summary>
    Private Sub packageitems()
        Try
            Dim itm As New item
            Dim qty As Integer = 0
            Dim i As Integer
            lvItems.Items.Clear()
            Dim itmar As ArrayList = itm.selectitembypkgid(pkgid)

            For Each itm In itmar
                Dim litm As New ListViewItem(itm.itemcategory)
                With litm.SubItems
                    .Add(itm.Description)
                    .Add(CStr(itm.Quantity))
                    .Add(CStr(itm.Itemid))
                    qty += itm.Quantity
                End With
                lvItems.Items.Add(litm)
                i += 1
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Appends a row built from the current form values without touching the database. Its columns
    ''' are name, description and quantity.
    ''' </summary>
    Private Sub addItems()
        Dim litm As New ListViewItem(cboItems.Text)
        With litm.SubItems
            .Add(txtDescription.Text)
            .Add(CStr(nudQuantity.Value))
        End With
        lvItems.Items.Add(litm)
    End Sub
    Private Sub updateInfo()
        myerrors()
        Dim item As New item
        Dim pkg As New package(pkgid)
        ' itmid holds the id of the item the dialog was opened on, or of the row last picked in
        ' lvItems_Click; updates and deletes act on that row.
        item.Itemid = itmid
        item.Description = txtDescription.Text.ToUpper
        item.itemcategory = cboCategories.Text
        item.package = pkg
        item.Quantity = CInt(nudQuantity.Value)
        item.name = cboItems.Text.ToUpper
        ' On success the list is reloaded and re-enabled, because the "&Edit" branch had disabled
        ' it. btnExit ends as "&Cancel", the later of its two assignments.
        If item.edititem = True Then
            lblSaveResults.Text = "Update Successful"
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            cleaner() : packageitems()
            btnExit.Text = "&Cancel" : lvItems.Enabled = True
        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If
        ' Started in both outcomes so that either message is cleared by worker_Tick.
        worker.Start()
    End Sub
    Private Sub deleteInfo()

        Dim item As New item
        item.Itemid = itmid
        ' deleteitem returns a number, and zero is read as failure. The list is then cleared, and
        ' btnDelete_Click reloads it.
        If item.deleteitem = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If

        lvItems.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvItems.Items.Clear()

    End Sub
    Private Sub cleaner()
        txtDescription.Text = ""
        cboItems.Text = ""
        cboCategories.Text = ""
        nudQuantity.Value = 1
    End Sub
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        ' "E&xit" closes the form. Any other caption ("&Cancel") resets the fields and returns
        ' both buttons to the idle captions.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
        End Select
    End Sub
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = "" : worker.Stop()
    End Sub
    Private Sub cboCategories_DropDownClosed(sender As Object, e As EventArgs) Handles cboCategories.DropDownClosed

        ' The match ignores case, so "Vehicles" is lowered to "vehicles", contains "veh", and
        ' quantity entry is locked.
        If cboCategories.Text.ToLower.Contains("veh") Then
            nudQuantity.Enabled = False
        Else
            nudQuantity.Enabled = True
        End If


    End Sub
    Private Sub lvItems_Click(sender As Object, e As EventArgs) Handles lvItems.Click
        btnAdd.Text = "&Edit" : btnExit.Text = "&Cancel"
        Try
            ' Throws when nothing is selected, so the fields are then left as they were. Example:
            ' row "VEHICLE", "BLUE SEDAN", "1", "42" sets quantity 1 and itmid 42, and enables
            ' btnVehicleDetails because "vehicle" contains "veh".
            Dim selItem As ListViewItem = lvItems.SelectedItems(index:=0)
            cboCategories.Text = selItem.Text
            txtDescription.Text = selItem.SubItems(1).Text
            nudQuantity.Value = CDec(selItem.SubItems(2).Text)
            itmid = CInt(selItem.SubItems(3).Text)

            If cboCategories.Text.ToLower.Contains("veh") Or cboCategories.Text.ToLower.Contains("car") Or cboCategories.Text.ToLower.Contains("automobile") Then
                btnVehicleDetails.Enabled = True

            Else
                btnVehicleDetails.Enabled = False
            End If
            btnAdd.Enabled = True

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo() : packageitems()
        End If

    End Sub

    Private Sub btnVehicleDetails_Click(sender As Object, e As EventArgs) Handles btnVehicleDetails.Click
        ' Passes the selected item, the package and hseID, which only the package constructor
        ' sets.
        Dim addNorraRixV As New AddNorraRixVehicles(itmid, pkgid, hseID)
        addNorraRixV.ShowDialog()
    End Sub
    Private Sub cboitems_KeyUp(sender As Object, e As KeyEventArgs) Handles cboItems.KeyUp

    End Sub
    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
    Private Sub btnLoadExcel_Click(sender As Object, e As EventArgs) Handles btnLoadExcel.Click
        Try
            ' Modal, so packageitems runs only after the import dialog closes and then shows any
            ' imported rows.
            Dim upi As New UIImportPackageItems(pkgid)
            upi.ShowDialog()
            packageitems()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lvItems_KeyUp(sender As Object, e As KeyEventArgs) Handles lvItems.KeyUp
        Try
            ' Arrow keys reuse the click handler so that the fields follow the newly selected row,
            ' and Delete goes through the same confirmation as the button.
            If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
                lvItems_Click(sender, e)
            End If
            If e.KeyData = Keys.Delete Then
                btnDelete_Click(sender, e)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAddCategory_Click(sender As Object, e As EventArgs) Handles btnAddCategory.Click
        Try
            ' Shown modally; the categories are reloaded afterwards so that one just added can be
            ' picked.
            AddItemCategory.ShowDialog()
            loadCategories()
        Catch ex As Exception

        End Try

    End Sub
End Class
