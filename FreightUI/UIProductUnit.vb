' A Windows form for maintaining links between a product and the unit it is packed in, with a
' quantity per unit, and for transferring a product unit to a store. The Add/Save/Edit/Update
' button's caption acts as the form's mode, and the Exit/Cancel button's caption decides whether
' it closes the form or resets it. Save, update and delete each build a ProductUnit whose product
' and unit carry only an item id, then call its data method. The worker timer clears the status
' labels once and then stops. Picking a transfer product caches its ids in form fields that the
' Transfer button later reads.
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports LansaVex
Imports MaskedTextBox
Public Class UIProductUnit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Combo loader, used on load and again after products are added through the link.
    ''' </summary>
    Dim list As New loadsticombos
    ''' <summary>
    ''' Sets or clears the error icon on each required input; an empty message clears it, so icons
    ''' left from an earlier attempt disappear once the field is filled.
    ''' </summary>
    Private Sub myerrors()
        If cboProduct.Text = "" Then
            ErrorProvider1.SetError(cboProduct, "Please select Product")
        Else
            ErrorProvider1.SetError(cboProduct, "")
        End If

        If txtUnitQty.Text = "" Then
            ErrorProvider1.SetError(txtUnitQty, "Please enter Unit Qty")
        Else
            ErrorProvider1.SetError(txtUnitQty, "")
        End If

        If cboProductUnit.Text = "" Then
            ErrorProvider1.SetError(cboProductUnit, "Please select Product")
        Else
            ErrorProvider1.SetError(cboProductUnit, "")
        End If
    End Sub

    Private Sub saveInfo()
        myerrors()

        ' Any empty input blocks the save; Or evaluates all three tests.
        If cboProduct.Text = "" Or cboProductUnit.Text = "" Or txtUnitQty.Text = "" Then
            lblsaveresults.Text = "Select products and enter Unit Qty"
        Else
            ' Only the ids matter here; every other productItem constructor argument is a blank
            ' placeholder.
            Dim p As New ProductUnit(Nothing, Nothing, 0)
            p.Product = New productItem(CType(cboProduct.SelectedItem, productItem).ProductItemid, "", "", Nothing, 0D, Nothing, 0D, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
            p.Unit = New productItem(CType(cboProductUnit.SelectedItem, productItem).ProductItemid, "", "", Nothing, 0D, Nothing, 0D, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
            ' The quantity text is converted directly, so it must hold an integer.
            p.UnitQty = CType(txtUnitQty.Text, Integer)
            p.AddProductUnit()
            lblsaveresults.Text = "Save Successful"
            ' Starts the one-shot timer that clears the status label.
            worker.Start()
            cleaner()
            ' Returns the form to its idle state, matching what Cancel does.
            pnlmain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        End If
    End Sub
    Private Sub cleaner()

        txtUnitQty.Text = ""
        cboProduct.Text = ""
        cboProductUnit.Text = ""
    End Sub

    Private Sub updateInfo()

        myerrors()

        If cboProduct.Text = "" Or cboProductUnit.Text = "" Or txtUnitQty.Text = "" Then
            lblsaveresults.Text = "Select products and enter Unit Qty"
        Else
            Dim p As New ProductUnit(Nothing, Nothing, 0)
            p.Product = New productItem(CType(cboProduct.SelectedItem, productItem).ProductItemid, "", "", Nothing, 0D, Nothing, 0D, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
            p.Unit = New productItem(CType(cboProductUnit.SelectedItem, productItem).ProductItemid, "", "", Nothing, 0D, Nothing, 0D, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
            p.UnitQty = CType(txtUnitQty.Text, Integer)
            ' The success message appears only when EditProductUnit returns True; otherwise the
            ' label keeps its previous text.
            If p.EditProductUnit() Then
                lblsaveresults.Text = "Update Successful"
            End If
            ' Re-enables the list, which was disabled when Edit was pressed.
            lvResults.Enabled = True
            worker.Start()

            cleaner()
            pnlmain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' The link is identified by its product alone. The list is reloaded afterwards, so the
    ''' remaining links stay listed.
    ''' </summary>
    Private Sub deleteInfo()

        Dim p As New ProductUnit(Nothing, Nothing, 0)
        p.Product = New productItem(CType(cboProduct.SelectedItem, productItem).ProductItemid, "", "", Nothing, 0D, Nothing, 0D, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
        ' The outcome is shown either way and the form is reset regardless.
        If p.deleteProductUnit = False Then
            lblsaveresults.Text = "Delete Unsuccessful"
        Else
            lblsaveresults.Text = "Delete Successful"
        End If

        lvResults.Enabled = True
        cleaner()
        pnlmain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        fill_Listview()

    End Sub
    Private Sub fill_Listview()

        Dim cnt As Integer = 0
        Dim i As ProductUnit
        Dim infoList As ArrayList
        Dim p As New ProductUnit(Nothing, Nothing, 0)
        ' The list is cleared before loading, so repeated calls from Load, Search and Delete do
        ' not duplicate rows.
        lvResults.Items.Clear()
        infoList = p.SelectProductUnits

        For Each i In infoList

            ' Each row shows product name, unit name and quantity, the same column order that
            ' lvResults_click reads back.
            Dim lvlist As New ListViewItem(i.Product.chargename.ToString)
            lvlist.SubItems.Add(i.Unit.chargename)
            lvlist.SubItems.Add(i.UnitQty)
            ' The row's Tag keeps the full ProductUnit object.
            lvlist.Tag = i
            lvResults.Items.Add(lvlist)
            cnt += 1
        Next
        ' Picks the singular wording: 1 gives "1 Record Found", while 0 or 3 give "0 Records
        ' Found" or "3 Records Found".
        If cnt = 1 Then
            lblresults.Text = 1 & " Record Found"
        Else
            lblresults.Text = cnt & " Records Found"
        End If
        worker.Start()


    End Sub

    Private Sub btnLoadAll_Click(sender As System.Object, e As System.EventArgs)
        fill_Listview()

    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        ' The caption is the mode: Add leads to Save, a list click sets Edit, and Edit leads to
        ' Update.
        Select Case btnAdd.Text
            Case "&Add"
                ' Enabling the panel unlocks the inputs, and disabling the list stops a row click
                ' from overwriting them mid-entry.
                pnlmain.Enabled = True
                btnAdd.Text = "&Save"
                cboProduct.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                lblsaveresults.Text = ""
            Case "&Edit"

                pnlmain.Enabled = True
                btnAdd.Text = "&Update"
                cboProduct.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                If cboProductUnit.Text = " " Or cboProduct.Text = " " Then
                    MessageBox.Show("Select products")
                End If
                saveInfo()
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Clears both labels, then stops, so the timer fires once per Start.
    ''' </summary>
    Private Sub worker_Tick(sender As System.Object, e As System.EventArgs) Handles worker.Tick
        lblsaveresults.Text = ""
        lblresults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        ' Only a Yes answer deletes; any other answer leaves everything unchanged.
        Dim answer = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Deletion Confirmation")
        If answer = vbYes Then
            deleteInfo()
            worker.Start()
        End If
    End Sub

    Private Sub lvResults_click(sender As Object, e As System.EventArgs) Handles lvResults.Click
        Try
            Dim moveLvItemtoTextBox As ListViewItem
            ' With no row selected this index throws, and the empty Catch leaves the form as it
            ' was.
            moveLvItemtoTextBox = Me.lvResults.SelectedItems(0)
            cboProduct.Text = moveLvItemtoTextBox.Text
            cboProductUnit.Text = moveLvItemtoTextBox.SubItems(1).Text
            txtUnitQty.Text = moveLvItemtoTextBox.SubItems(2).Text
            moveLvItemtoTextBox = Nothing
            pnlmain.Enabled = True
            btnDelete.Enabled = True

            ' Puts the form into Edit mode for the clicked row, with Delete available.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        ' d is True only when the caption shows Exit, meaning the form is idle; any other caption
        ' acts as Cancel.
        Dim d = btnExit.Text = "E&xit"
        Select Case d
            Case True
                Me.Close()
            Case Else
                cleaner()
                pnlmain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select

    End Sub

    Private Sub Addproductunit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Both product combos get the same item list, since a unit is itself a product item.
        list.loadProductItems(cboProduct)
        list.loadProductItems(cboProductUnit)
        list.loadStorelocations(cboStores)
        list.loadProductUnits(cboTransferProducts)
        fill_Listview()

    End Sub

    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        fill_Listview()

    End Sub

    Private Sub lnkAddProduct_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddProduct.LinkClicked
        ' ShowDialog waits until that form closes, then both product combos reload so new items
        ' can be picked.
        UIAddProductItems.ShowDialog()
        list.loadProductItems(cboProduct)
        list.loadProductItems(cboProductUnit)
    End Sub

    Private Sub MaskedTextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtQtyInUnit.TextChanged

    End Sub

    Private Sub cboTransferProducts_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboTransferProducts.SelectedIndexChanged
        ' The selected item is treated as a ProductUnit; its unit name, quantity per unit and the
        ' product's inventory quantity are shown.
        txtTransferProductUnit.Text = CType(cboTransferProducts.SelectedItem, ProductUnit).Unit.chargename
        txtQtyInUnit.Text = CType(cboTransferProducts.SelectedItem, ProductUnit).UnitQty
        lblQtyAvailable.Text = CType(cboTransferProducts.SelectedItem, ProductUnit).Product.Inventory.Qty
        ' These ids are kept for btnTransfer_Click, so a transfer product must be chosen before
        ' transferring.
        ProductUnitId = CType(cboTransferProducts.SelectedItem, ProductUnit).Unit.ProductItemid
        ProductId = CType(cboTransferProducts.SelectedItem, ProductUnit).Product.ProductItemid

    End Sub
    ''' <summary>
    ''' Both stay 0 until a transfer product is selected.
    ''' </summary>
    Dim ProductUnitId, ProductId As Integer
    ''' <summary>
    ''' Nothing is transferred unless a store is selected and txtTransferQty holds an integer.
    ''' </summary>
    Private Sub btnTransfer_Click(sender As System.Object, e As System.EventArgs) Handles btnTransfer.Click
        Dim qty As Integer
        ' TryParse fills qty only when the text is an integer; a missing store or a non-integer
        ' quantity stops the transfer with a message.
        If cboStores.SelectedItem Is Nothing OrElse Not Integer.TryParse(txtTransferQty.Text, qty) Then
            MessageBox.Show("Select a store and enter a transfer quantity")
            Exit Sub
        End If
        Dim p As New ProductUnit(Nothing, Nothing, 0)
        p.Product = New productItem(ProductId, "", "", Nothing, 0D, Nothing, 0D, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
        p.Unit = New productItem(ProductUnitId, "", "", Nothing, 0D, Nothing, 0D, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
        ' Only the date part of the dispatch picker is passed, so its time of day is dropped.
        p.TransferItemDetail(dtpDateDispatched.Value.Date, qty, myuserid, CType(cboStores.SelectedItem, location).locationid, "Product Transfer")

    End Sub
End Class
