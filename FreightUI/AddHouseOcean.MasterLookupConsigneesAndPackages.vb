' Handles the house ocean bill form's lookup of a master bill of lading, the client combo boxes
' and the package details for a selected house. btnBLOK_Click finds masters by bill of lading and
' Direction, stores the id in omid, refills the combos and the house list, then hides the new-BL
' panel. The consignee handlers keep clID matched to the selected client, copy the consignee into
' notify, and click the add-consignee button when typed text matches no client. LoadHousePackages
' sets the package button caption, which btnSavePkg_Click reads to choose between saving and
' updating.
Imports LansaVex
Partial Public Class AddHouseOcean
    Inherits System.Windows.Forms.Form

    Private Sub loadclients()
        cb.loadAllclients(cboConsignee)
        cb.loadAllclients(cboNotify)

    End Sub

    Private Sub btnResetShippers_Click(sender As Object, e As EventArgs) Handles btnResetShippers.Click

        loadhouseshippers()

    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user picks from the list, so setting
    ''' cboConsignee.Text in code does not overwrite notify here.
    ''' </summary>
    Private Sub cboConsignee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboConsignee.SelectionChangeCommitted
        cboNotify.Text = cboConsignee.Text
    End Sub

    Private Sub btnBLOK_Click(sender As Object, e As EventArgs) Handles btnBLOK.Click
        Try
            If txtBL.Text.Length > 0 Then
                ' This object only gives access to selectmasterbybilloflading; its constructor
                ' values are not read in this method.
                Dim di As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                di.user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                Dim mstr As ArrayList = di.selectmasterbybilloflading(txtBL.Text, Direction)
                If mstr.Count > 0 Then
                    ' When several masters match, each pass overwrites the labels, so omid and the
                    ' labels end up holding the last one.
                    For Each mst As OceanMaster In mstr
                        omid = mst.oceanmasterid
                        lblOceanMasterId.Text = CStr(mst.oceanmasterid)
                        lblOceanMstrBillofLading.Text = mst.billoflading
                        lblContainerNumber.Text = mst.containernumber
                        lblContainertype.Text = mst.mycontainertype.containertype
                    Next
                    ' This local cb hides the cb used by loadclients, so cboNotify is filled here
                    ' and filled again inside loadclients.
                    Dim cb As New loadsticombos
                    cb.loadAllclients(cboNotify)
                    loadclients()
                    cb.loadShippers(cboShippers)
                    fill_HouseListview()
                    pnlNewBL.Visible = False
                Else
                    ' txtBL_TextChanged sets this label back to "." as soon as the bill of lading
                    ' text is edited.
                    lblNotFound.Text = "Not found"
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Switches the form to add mode, the counterpart of lvResults_DoubleClick_1, which switches it
    ''' to update mode and enables delete.
    ''' </summary>
    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        pnlNewBL.Visible = True
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    Private Sub txtBL_TextChanged(sender As Object, e As EventArgs) Handles txtBL.TextChanged
        lblNotFound.Text = "."
    End Sub

    Private Sub btnAddMorePackage_Click(sender As Object, e As EventArgs) Handles btnAddMorePackage.Click
        ' The panel is hidden and package set before the check below, so both stay changed even
        ' when no house is selected.
        pnlPackage.Visible = False
        package = True
        Try
            If lblId.Text = "0" Then
                MsgBox("Please click on a House in the list")
                Exit Sub
            End If
            ' If no consignee is selected or the gross weight is not numeric, the cast or CDec
            ' throws, the catch swallows it and AddPackage is not shown.
            _cons = New client(CType(cboConsignee.SelectedItem, client).clientid, cboConsignee.Text, "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D)
            Dim ap As New AddPackage(txtBillLading.Text, CInt(lblId.Text), _cons, CDec(txtGrossWeight.Text))
            ap.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSavePkg_Click(sender As Object, e As EventArgs) Handles btnSavePkg.Click
        ' LoadHousePackages sets this caption: "&Save Pkg" when the house has no saved package to
        ' edit, otherwise "&Update Package".
        If btnSavePkg.Text = "&Save Pkg" Then
            saveInfoPackage()
        Else
            updatePackageInfo()
        End If
    End Sub

    Private Sub btnHidePkg_LinkClicked(sender As Object, e As EventArgs) Handles btnHidePkg.LinkClicked
        pnlPackage.Visible = False
    End Sub

    Private Sub lvResults_DoubleClick_1(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        btnExit.Text = "&Cancel"
        btnDelete.Enabled = True

    End Sub
    Private Sub LoadHousePackages(ByVal value As Integer)
        Try
            Dim selected As Integer = 0
            Dim pk As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            Dim pkgs As ArrayList = pk.selectpackagebyhouseid(value)
            ' Fields are filled for editing only when exactly one package exists. With zero or two
            ' or more, defaults are shown instead; for a gross weight of 120, the weight becomes
            ' 120 and the count becomes 1.
            If pkgs.Count = 1 Then
                For Each pkg As package In pkgs
                    cboPackageType.Text = pkg.packagetype
                    txtDescription.Text() = pkg.description
                    txtWeight.Text = pkg.weight
                    nudNoOfPkgs.Value = pkg.NoOfPkgs
                    pkgID = pkg.packageid
                    btnSavePkg.Text = "&Update Package"
                Next
            Else
                cboPackageType.Text = "PACKAGE"
                txtDescription.Text = ""
                txtWeight.Text = txtGrossWeight.Text
                nudNoOfPkgs.Value = 1
                pkgID = pkgID
                btnSavePkg.Text = "&Save Pkg"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboConsignee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboConsignee.SelectedIndexChanged
        ' clID is reset first so that a failed cast, or no selection, leaves it at 0 instead of
        ' the previous client's id.
        clID = 0
        Try
            clID = CType(cboConsignee.SelectedItem, client).clientid
            If clID > 0 Then
                cboNotify.Text = cboConsignee.Text
            End If
        Catch ex As Exception

        End Try
        ' A value of 0 with non-empty text means the typed name matches no loaded client, so the
        ' add-consignee button is clicked.
        If clID = 0 And cboConsignee.Text <> "" Then
            btnAddConsignee.PerformClick()
        End If
    End Sub

    Private Sub cboNotify_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboNotify.SelectedIndexChanged
        If rbNotifyClient.Checked Then

        End If
    End Sub

    Private Sub cboConsignee_Leave(sender As Object, e As EventArgs) Handles cboConsignee.Leave
        ' The same check runs when focus leaves the combo, which catches names that were typed and
        ' never committed through a selection.
        If clID = 0 And cboConsignee.Text <> "" Then
            btnAddConsignee.PerformClick()
        End If
    End Sub

    Private Sub cboConsignee_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboConsignee.SelectedValueChanged
        If cboConsignee.Text = "" Then clID = 0
    End Sub

    Private Sub cboConsignee_TextChanged(sender As Object, e As EventArgs) Handles cboConsignee.TextChanged
        ' Clearing the text drops the stored id so that a stale consignee is not kept.
        If cboConsignee.Text = "" Then clID = 0
    End Sub

    Private Sub chkbxDifferentConsignee_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxDifferentConsignee.CheckedChanged
        If chkbxDifferentConsignee.Checked Then
            cboConsignedTo.Visible = True
            cb.loadAllclients(cboConsignedTo)
        Else
            cboConsignedTo.Visible = False
            ' When the box is unchecked, the consigned-to party falls back to the current
            ' consignee id.
            ConsignedToId = clID
        End If
    End Sub

    Private Sub cboConsignedTo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboConsignedTo.SelectedIndexChanged
        Try
            ' If the selected item is not a client, the exception is swallowed and ConsignedToId
            ' keeps its previous value.
            ConsignedToId = CType(cboConsignedTo.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub
End Class
