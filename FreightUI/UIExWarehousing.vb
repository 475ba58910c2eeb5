' Runs a warehouse screen for clearing-declaration items, with one list drill-down and two grids.
' Choosing a client in cboHseBL loads that client's bills of lading into lvClearingBilling,
' picking a bill there loads its packages into lvWarehousePkgs, and picking a package sets pkgid
' and NoOfPkgs. From pkgid the form reloads the export list, the editable dgvDeclarationItems grid
' and the dgvPackagesLeft grid. Class fields carry the current selection (clID, NorrarixID,
' norrarixbl, pkgid, expid, NoLeft) and the "last item" figures between handlers, so each step
' needs the one before it to have run. The worker timer clears lblSaveResults one tick after any
' status message.
Imports LansaVex

Public Class UIExWarehousing
    ''' <summary>
    ''' User built from myuserid with a fixed set of flags. updateInfo attaches it to each export it
    ''' edits.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim NoOfPkgs As Integer = 0
    Dim TotNoPkgs As Integer = 0
    Dim totPkgWt As Integer = 0
    Dim hseid As Integer
    Dim pkgid As Short
    Dim totalexp As Integer = 0
    Dim expid As Integer
    Dim NoLeft As Integer
    Dim ItemID As Integer = 0
    Dim orderEmployeeID As Integer = 0
    Dim Qty As Integer = 0
    Dim QtyLeft As Integer = 0
    Dim clID As Integer = 0
    ''' <summary>
    ''' Index of the grid row that was current before LoadDutyItems1 rebuilt the grid, or -1 when
    ''' none has been recorded.
    ''' </summary>
    Dim CurrentMarker As Integer = -1
    Dim cb As New loadsticombos
    Dim NorrarixID As Integer
    Dim norrarixbl As String
    ''' <summary>
    ''' Despite its name, this handles cboHseBL. It clears all three views first, so a failed cast
    ''' or load leaves them empty rather than showing another client's data. It then stores the
    ''' client id in clID, which fill_ListviewBLs reads.
    ''' </summary>
    Private Sub cboConsignee_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboHseBL.SelectedIndexChanged
        Try
            lvClearingBilling.Items.Clear()
            lvWarehousePkgs.Items.Clear()
            dgvDeclarationItems.Rows.Clear()
            clID = CType(Me.cboHseBL.SelectedItem, client).clientid
            fill_ListviewBLs()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills cboHseBL with the declaration entries found for the text in txtBOL, shown by
    ''' "housecombo" and valued by "norrarixid".
    ''' </summary>
    Private Sub selectBillLadingMBL()
        Try
            Cursor = Cursors.WaitCursor
            ' The DataSource is set to Nothing before Items.Clear, because WinForms refuses to
            ' clear the items of a combo box while it is data-bound.
            cboHseBL.DataSource = Nothing
            cboHseBL.Items.Clear()
            Dim hse As New norrarix
            Dim blNo As String = Me.txtBOL.Text.Trim
            Dim ar As ArrayList
            ar = hse.selectClientDeclarationNumber(blNo)
            ' When nothing matches, the combo box stays empty and unbound.
            If ar.Count = 0 Then

            Else
                Me.cboHseBL.DataSource = ar
                Me.cboHseBL.DisplayMember = "housecombo"
                Me.cboHseBL.ValueMember = "norrarixid"
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the packages for hseid into lvWarehousePkgs. SetObjects replaces everything the list
    ''' held before.
    ''' </summary>
    Private Sub fill_Listview1()
        Dim count As Integer = 0
        Try
            Dim apkg As New package
            Dim loadpackages As ArrayList
            TotNoPkgs = 0
            totPkgWt = 0
            loadpackages = apkg.selectpackagebyhouseid(hseid)
            lvWarehousePkgs.SetObjects(loadpackages)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the packages for the bill chosen in lvClearingBilling into lvWarehousePkgs. The
    ''' package carries only a norrarix built from NorrarixID, so NorrarixID must be set first.
    ''' </summary>
    Private Sub fill_ListviewClient()
        Dim count As Integer = 0
        Try
            Dim apkg As New package(0, New norrarix(NorrarixID))
            Dim loadpackages As ArrayList
            TotNoPkgs = 0
            totPkgWt = 0
            loadpackages = apkg.selectpackagebyNorrarixExWH
            lvWarehousePkgs.SetObjects(loadpackages)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the bills of lading for the client in clID into lvClearingBilling. The query package
    ''' carries only that client.
    ''' </summary>
    Private Sub fill_ListviewBLs()
        Dim count As Integer = 0
        Try
            Dim apkg As New package(0, Nothing, New client(clID))
            Dim loadpackages As ArrayList
            TotNoPkgs = 0
            totPkgWt = 0
            loadpackages = apkg.selectWarehouseBLs
            lvClearingBilling.SetObjects(loadpackages)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads every warehouse bill of lading, with no client filter, into lvWarehousePkgs.
    ''' </summary>
    Private Sub fill_ListviewAllBLs()
        Dim count As Integer = 0
        Try
            Dim apkg As New package
            Dim loadpackages As ArrayList
            TotNoPkgs = 0
            totPkgWt = 0
            loadpackages = apkg.selectWarehouseAllBLs
            lvWarehousePkgs.SetObjects(loadpackages)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Counts the listed packages whose NoOfPackagesLeft still equals NoOfPkgs, meaning none has
    ''' been taken out. For example, five packages of which two are untouched show "( 2 )".
    ''' FormatRow colours these same rows green.
    ''' </summary>
    Private Sub GetLvPackageTotals()
        Dim ctr As Integer = 0
        Dim ctr2 As Integer = 0
        For Each lvitem As package In lvWarehousePkgs.Objects

            With lvitem
                ctr += 1
                If .NoOfPkgs = .NoOfPackagesLeft Then ctr2 += 1

            End With

        Next
        lblNewPkgs.Text = "( " & ctr2 & " )"
    End Sub
    ''' <summary>
    ''' The Add button saves the declaration grid rather than an export record.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
        saveInfo()
    End Sub
    ''' <summary>
    ''' Turns each grid row into a declarationitem tied to the package in pkgid and saves it. The
    ''' current txtPackageRemarks text goes on every row's package.
    ''' </summary>
    Private Sub saveInfo()

        Try
            Dim I As Integer
            ' RowCount - 2 stops one row short of the end, so the blank placeholder row the grid
            ' shows for new entries is not saved.
            For I = 0 To dgvDeclarationItems.RowCount - 2

                Dim declarationitem As New declarationitem
                Dim pkg As New package(pkgid, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, txtPackageRemarks.Text, 0)

                ' Cells left blank fall back to False, an empty string, zero, or today's date for
                ' the declaration date, so each optional column can be left unfilled.
                If dgvDeclarationItems.Item("chkbxMasterDocument", I).Value Is DBNull.Value Then
                    declarationitem.MasterDocument = False
                Else
                    declarationitem.MasterDocument = dgvDeclarationItems.Item("chkbxMasterDocument", I).Value
                End If
                If dgvDeclarationItems.Item("cboCPC", I).Value Is DBNull.Value Then
                    declarationitem.CPC = False
                Else
                    declarationitem.CPC = dgvDeclarationItems.Item("cboCPC", I).Value
                End If

                If dgvDeclarationItems.Item("dtpCPCDeclarationDate", I).Value Is DBNull.Value Then
                    declarationitem.datepaid = Now().Date
                Else
                    declarationitem.datepaid = dgvDeclarationItems.Item("dtpCPCDeclarationDate", I).Value
                End If
                If dgvDeclarationItems.Item("txtCPCReferenceNo", I).Value Is DBNull.Value Then
                    declarationitem.ReferenceNo = ""
                Else
                    declarationitem.ReferenceNo = dgvDeclarationItems.Item("txtCPCReferenceNo", I).Value
                End If
                If dgvDeclarationItems.Item("txtCPCDeclarationNo", I).Value Is DBNull.Value Then
                    declarationitem.DeclarationNo = ""
                Else
                    declarationitem.DeclarationNo = dgvDeclarationItems.Item("txtCPCDeclarationNo", I).Value
                End If

                ' Quantity has no blank fallback. A value that cannot be converted throws here and
                ' ends the loop through the catch below.
                declarationitem.Quantity = dgvDeclarationItems.Item("txtCPCQuantity", I).Value

                If dgvDeclarationItems.Item("txtGrossWeight", I).Value Is DBNull.Value Then
                    declarationitem.GrossWeight = 0
                Else
                    declarationitem.GrossWeight = dgvDeclarationItems.Item("txtGrossWeight", I).Value
                End If

                If dgvDeclarationItems.Item("txtCPCNetWt", I).Value Is DBNull.Value Then
                    declarationitem.NetWeight = 0
                Else
                    declarationitem.NetWeight = dgvDeclarationItems.Item("txtCPCNetWt", I).Value
                End If

                If dgvDeclarationItems.Item("txtSuppUnit", I).Value Is DBNull.Value Then
                    declarationitem.SuppUnit = 0
                Else
                    declarationitem.SuppUnit = dgvDeclarationItems.Item("txtSuppUnit", I).Value
                End If

                If dgvDeclarationItems.Item("txtFOB", I).Value Is DBNull.Value Then
                    declarationitem.FOB = 0
                Else
                    declarationitem.FOB = dgvDeclarationItems.Item("txtFOB", I).Value
                End If
                If dgvDeclarationItems.Item("txtFOB", I).Value Is DBNull.Value Then
                    declarationitem.FOB = 0
                Else
                    declarationitem.FOB = dgvDeclarationItems.Item("txtFOB", I).Value
                End If


                If dgvDeclarationItems.Item("txtFreight", I).Value Is DBNull.Value Then
                    declarationitem.Freight = 0
                Else
                    declarationitem.Freight = dgvDeclarationItems.Item("txtFreight", I).Value
                End If


                If dgvDeclarationItems.Item("txtInsurance", I).Value Is DBNull.Value Then
                    declarationitem.Insurance = 0
                Else
                    declarationitem.Insurance = dgvDeclarationItems.Item("txtInsurance", I).Value
                End If

                If dgvDeclarationItems.Item("txtCIF", I).Value Is DBNull.Value Then
                    declarationitem.CIF = 0
                Else
                    declarationitem.CIF = dgvDeclarationItems.Item("txtCIF", I).Value
                End If

                If dgvDeclarationItems.Item("txtVAT", I).Value Is DBNull.Value Then
                    declarationitem.VAT = 0
                Else
                    declarationitem.VAT = dgvDeclarationItems.Item("txtVAT", I).Value
                End If

                ' A row with no id takes 0, which is the id new rows are saved with.
                If dgvDeclarationItems.Item("DeclarationItemid", I).Value Is DBNull.Value Then
                    declarationitem.declarationitemid = 0
                Else
                    declarationitem.declarationitemid = dgvDeclarationItems.Item("DeclarationItemid", I).Value
                End If

                If dgvDeclarationItems.Item("txtDuty", I).Value Is DBNull.Value Then
                    declarationitem.Duty = 0
                Else
                    declarationitem.Duty = dgvDeclarationItems.Item("txtDuty", I).Value
                End If

                If dgvDeclarationItems.Item("txtExchangeRate", I).Value Is DBNull.Value Then
                    declarationitem.ExchangeRate = 0
                Else
                    declarationitem.ExchangeRate = dgvDeclarationItems.Item("txtExchangeRate", I).Value
                End If

                ' A User with the same arguments as the auser field is built for each row.
                declarationitem.userdetail = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

                declarationitem.Package = pkg
                ' Each row is saved separately. If one row throws, the rows before it stay saved,
                ' the rest are skipped, no message is shown, and the grid is reloaded.
                declarationitem.adddeclarationitem()

            Next I


            ' Reached only when every row saved. Both this path and the catch reload the grid, so
            ' the grid shows whatever was stored.
            MsgBox("Inserted!")
            LoadDutyItems1()
        Catch ex As Exception
            LoadDutyItems1()
        End Try

    End Sub
    ''' <summary>
    ''' Saves the edited quantity, declaration number, destination and date onto the export selected
    ''' in lvExports (expid) for the package in pkgid.
    ''' </summary>
    Private Sub updateInfo()
        Try
            ' Both the quantity and the declaration number must be filled in. Otherwise the
            ' message shows until the worker timer clears it, and nothing is saved.
            If Me.txtQuantity.Text = "" Or Me.txtDeclarationNumber.Text = "" Then

                lblSaveResults.Text = "Value required"
                worker.Start()
                Exit Sub
            Else


                Dim pkgExportItem As New pkgExport With {.exportid = expid}
                pkgExportItem.quantity = Me.txtQuantity.Text
                pkgExportItem.package = New package(pkgid)
                pkgExportItem.declarationnumber = Me.txtDeclarationNumber.Text
                pkgExportItem.destination = Me.cboDestination.Text

                ' The declaration date is taken from the picker's display text.
                pkgExportItem.declarationdate = Me.dtpDeclarationDate.Text
                pkgExportItem.myuser = auser
                ' On success, the destination is recorded in upper case and the export list and
                ' destination choices are reloaded. The form then returns to its idle state with
                ' the panel disabled and Delete off.
                If pkgExportItem.editpkgexport = True Then
                    Dim logcompanyvehicle As New logcompanyvehicle
                    logcompanyvehicle.addExportDestination(Me.cboDestination.Text.ToUpper)
                    lblSaveResults.Text = "Update Successful"
                    fill_Listview()
                    Me.loaddest()
                    Me.cleaner()
                    Me.pnlMain.Enabled = False
                    Me.btnExit.Text = "E&xit"
                    Me.btnDelete.Enabled = False
                Else
                    lblSaveResults.Text = "Update Unsuccessful"
                    worker.Start()
                    Exit Sub
                End If
            End If
            ' Reached only after a successful save, because both failure paths exit earlier.
            lvExports.Enabled = True
            worker.Start()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lists the exports of the package in pkgid and totals their quantities. The remainder is
    ''' stored in NoLeft and shown as the default quantity.
    ''' </summary>
    Private Sub fill_Listview()
        Try
            Me.txtQuantity.Text = 0
            Dim count As Integer = 0
            Dim pkgExportItem As New pkgExport
            lvExports.Items.Clear()
            totalexp = 0
            Cursor.Current = Cursors.WaitCursor
            pkgExportItem.package = New package(pkgid)
            Dim lstItems As ArrayList
            lstItems = pkgExportItem.selectpkgexport
            For Each itm As pkgExport In lstItems
                Dim lvi As New ListViewItem(itm.quantity.ToString("#,##0"))
                lvi.SubItems.Add(itm.declarationnumber)
                lvi.SubItems.Add(itm.declarationdate)
                lvi.SubItems.Add(itm.exportid)
                ' The order of these sub-items matters: lvExports_Click reads the declaration
                ' number at 1, the date at 2, the export id at 3 and the destination at 4.
                lvi.SubItems.Add(itm.destination)


                lvi.Tag = itm


                Me.lvExports.Items.Add(lvi)
                totalexp += itm.quantity
                count += 1
            Next
            lblTotalExported.Text = totalexp.ToString("#,##0") & "  exported."
            ' For example, NoOfPkgs 10 with exports of 3 and 4 gives totalexp 7, "7  exported.",
            ' "3 left." and NoLeft 3.
            lblQtyLeft.Text = (NoOfPkgs - totalexp).ToString("#,##0") & " left."
            NoLeft = NoOfPkgs - totalexp
            worker.Start()
            Cursor.Current = Cursors.Default
            Me.txtQuantity.Text = NoLeft
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the clicked export into the edit fields and switches the buttons into edit mode. With
    ''' no selection, SelectedItems.Item(0) throws and the catch leaves the form unchanged.
    ''' </summary>
    Private Sub lvExports_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvExports.Click
        Try
            Dim lvs As ListViewItem = lvExports.SelectedItems.Item(0)
            Me.txtQuantity.Text = lvs.Text
            ' expid is kept for updateInfo and for the drivers form.
            expid = lvs.SubItems(3).Text
            Me.txtDeclarationNumber.Text = lvs.SubItems(1).Text
            Me.cboDestination.Text = lvs.SubItems(4).Text
            Me.dtpDeclarationDate.Value = lvs.SubItems(2).Text
            ' lblOutgoingQty keeps the export's own quantity, while txtQuantity is overwritten
            ' with NoLeft just below.
            Me.lblOutgoingQty.Text = lvs.Text
            lvs = Nothing
            Me.txtQuantity.Text = NoLeft
            btnDelete.Enabled = True
            Me.btnAddDrivers.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the declaration item in the grid's current row by its Declarationitemid cell. A
    ''' message appears only when the call reports a non-zero count. The grid is not reloaded here.
    ''' </summary>
    Private Sub deleteInfo()
        Try
            Dim declarationitem As New declarationitem
            Dim itemid As Integer = dgvDeclarationItems.CurrentRow.Cells("Declarationitemid").Value
            Dim package As New package
            declarationitem.declarationitemid = itemid
            declarationitem.Package = package
            Dim count As Integer = declarationitem.deletedeclarationitem

            If count <> 0 Then

                MsgBox("Deleted!")

            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub cleaner()

        Me.txtDeclarationNumber.Text = ""
        Me.txtDeclarationNumber.Text = ""
        Me.cboDestination.Text = ""
        lblSaveResults.Text = ""
    End Sub
    ''' <summary>
    ''' One-shot timer: clears the status label once, then stops.
    ''' </summary>
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        Me.lblSaveResults.Text = ""
        Me.tmrSearcher.Stop()
    End Sub
    ''' <summary>
    ''' On each activation, while NewBillofLading holds text, that text is copied into txtBOL and
    ''' the OK button's click runs. Nothing here clears NewBillofLading, so every later activation
    ''' repeats it.
    ''' </summary>
    Private Sub UIReExport_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If NewBillofLading.Length > 0 Then
            txtBOL.Text = NewBillofLading
            btnOK.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Fills the destination choices and loads the clients into cboHseBL, which the bill-of-lading
    ''' drill-down starts from.
    ''' </summary>
    Private Sub UIReExport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loaddest()
        cb.loadclients(cboHseBL)
    End Sub
    Private Sub loaddest()
        Dim cb As New loadsticombos
        cb.loadPackageDestination(cboDestination)
    End Sub
    ''' <summary>
    ''' Started after status messages, so each message stays until the timer's first tick and is
    ''' then cleared.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles worker.Tick
        Me.lblSaveResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Deletes only after the user answers Yes. The worker timer then clears any status text.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete this record?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
            worker.Start()
        End If
    End Sub
    Private Sub btnAddDrivers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddDrivers.Click
        Try
            ' Passes the selected export's id, the declaration number in upper case, and the
            ' quantity from lblOutgoingQty, which lvExports_Click set.
            Dim driversForm As New UIAddReExportDrivers(expid, Me.txtDeclarationNumber.Text.ToUpper, Me.lblOutgoingQty.Text)
            driversForm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub lnkNewBL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewBL.LinkClicked
        Dim newent As New NewEntry
        newent.ShowDialog()
    End Sub
    Private Sub lnkReport_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkReport.LinkClicked
        UIReExportRpt.Show()
    End Sub
    ''' <summary>
    ''' While NoLeft is 0, each key released in txtQuantity warns the user and puts the text back to
    ''' 0.
    ''' </summary>
    Private Sub txtQuantity_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQuantity.KeyUp
        Try

            If NoLeft = 0 Then
                MsgBox("No Quantity left")
                Me.txtQuantity.Text = 0
                Exit Sub
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Enter in the bill-of-lading box runs the same search as the OK button.
    ''' </summary>
    Private Sub txtBOL_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBOL.KeyUp
        Try
            If e.KeyData = Keys.Enter Then
                btnOK.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvPackages_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
    ''' <summary>
    ''' Opens the transfer record for the package in pkgid as a modal dialog.
    ''' </summary>
    Private Sub btnItemsCollected_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim uiwhitr As New UIWarehouseItemTransferRecord(pkgid)
        uiwhitr.ShowDialog()
    End Sub
    Private Sub lnkItems_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkItems.LinkClicked
        Try
            ' Opens the item dialog for the selected package id and hseid.
            Dim additms As New AddItems(pkgid, hseid)
            additms.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub lnkPackages_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPackages.LinkClicked
        Try
            ' The client comes from cboHseBL, so this throws, and the catch skips the dialog, if
            ' the selected item is not a client. The bill of lading and NorrarixID are the ones
            ' stored by GetLvNorrarixObjects.
            Dim clientid As New client(CType(Me.cboHseBL.SelectedItem, client).clientid)
            Dim addpkg As New AddPackage(norrarixbl, NorrarixID, clientid, totPkgWt)
            addpkg.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Up and Down keys change the selection without a click, so this re-runs the click logic to
    ''' keep the package details in step.
    ''' </summary>
    Private Sub lvWarehousePkgs_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvWarehousePkgs.KeyUp
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            lvWarehousePkgs_Click(sender, e)
        End If
    End Sub
    Private Sub txtBOL_TextChanged(sender As Object, e As System.EventArgs) Handles txtBOL.TextChanged

    End Sub
    ''' <summary>
    ''' Rows for packages that are still whole (none taken out) are drawn in dark green.
    ''' </summary>
    Private Sub lvWarehousePkgs_FormatRow(ByVal sender As Object, ByVal e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvWarehousePkgs.FormatRow
        Try
            Dim MyObject As New package
            MyObject = CType(e.Model, package)
            With MyObject
                If .NoOfPkgs = .NoOfPackagesLeft Then e.Item.ForeColor = Color.DarkGreen
            End With
            MyObject = Nothing
        Catch ex As Exception
        End Try
    End Sub
    Private Sub lnkRefreshPackages_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefreshPackages.LinkClicked
        fill_ListviewAllBLs()
    End Sub
    ''' <summary>
    ''' Rebuilds the declaration grid from the items of pkgid with only the first five columns
    ''' filled. Afterwards it drops every row, apart from the new-row placeholder, whose cells are
    ''' all Nothing.
    ''' </summary>
    Private Sub LoadDutyItems()
        Try
            Dim TotQuantityDebited As Integer = 0
            Dim bl As Boolean = True
            Dim declarationitem As New declarationitem(0, "", 0, 0D, 0D, 0D, Date.MinValue, Nothing, 0D, "", "", 0D, 0D, 0D, 0D, New package(pkgid), 0D, 0D, 0D, False)
            Dim lst As ArrayList = declarationitem.selectdeclarationitem
            Try
                For Each dv As DataGridViewRow In dgvDeclarationItems.Rows
                    dgvDeclarationItems.Rows.Remove(dv)
                Next
            Catch ex As Exception
            End Try

            ' BindingSource1 is pointed at the same list that is copied into the grid by hand
            ' below.
            BindingSource1.DataSource = lst
            For Each itm As declarationitem In lst

                dgvDeclarationItems.Rows.Add()
                dgvDeclarationItems.Rows(TotQuantityDebited).Cells("chkbxMasterDocument").Value = itm.MasterDocument
                dgvDeclarationItems.Rows(TotQuantityDebited).Cells("dtpCPCDeclarationDate").Value = itm.datepaid
                dgvDeclarationItems.Rows(TotQuantityDebited).Cells("cboCPC").Value = itm.CPC
                dgvDeclarationItems.Rows(TotQuantityDebited).Cells("txtCPCReferenceNo").Value = itm.ReferenceNo
                dgvDeclarationItems.Rows(TotQuantityDebited).Cells("txtCPCDeclarationNo").Value = itm.DeclarationNo
                TotQuantityDebited = 1
            Next
            ' A row counts as empty only if every one of its cells is Nothing.
            For Each row As DataGridViewRow In dgvDeclarationItems.Rows
                bl = True

                For i As Integer = 0 To row.Cells.Count - 1

                    If Not (row.Cells(i).Value Is Nothing) Then

                        bl = False
                        Exit For

                    End If

                Next

                If (bl = True) Then

                    If Not row.IsNewRow Then
                        dgvDeclarationItems.Rows.Remove(row)
                    End If

                End If

            Next

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Main reload of the declaration grid for pkgid. It remembers the current row, reads the last
    ''' saved item's figures for CellLeave, binds the CPC code list, refills all the columns and
    ''' then puts the current row back.
    ''' </summary>
    Private Sub LoadDutyItems1()
        Try
            Try
                If dgvDeclarationItems.Rows.Count > 0 Then
                    CurrentMarker = dgvDeclarationItems.CurrentRow.Index
                End If
            Catch

            End Try
            Dim bl As Boolean = True
            Dim declarationitem As New declarationitem(0, "", 0, 0D, 0D, 0D, Date.MinValue, Nothing, 0D, "", "", 0D, 0D, 0D, 0D, New package(pkgid), 0D, 0D, 0D, False)
            Dim lst As ArrayList = declarationitem.selectdeclarationitem
            ' Only the last entry in lstLast is kept, because each pass overwrites the fields. An
            ' empty list leaves the previous values in place.
            Dim lstLast As ArrayList = declarationitem.selectdeclarationitemLast

            For Each itm As declarationitem In lstLast
                With itm
                    GWLast = .GrossWeight
                    NWLast = .NetWeight
                    FOBLast = .FOB
                    FreightLast = .Freight
                    InsuranceLast = .Insurance
                    QtyLast = .Quantity

                End With
            Next
            Dim dt As DataTable = Nothing

            ' The CPC codes are bound to the grid's combo column, with the code used both as
            ' display and value, so stored CPC values show in that column.
            dt = declarationitem.selectCPCCodesDT
            Dim currentAllowUsersToAddNewRowsSetting = dgvDeclarationItems.AllowUserToAddRows
            ' New rows are allowed while filling, and the previous setting is restored after the
            ' loop.
            dgvDeclarationItems.AllowUserToAddRows = True
            Dim rSampleRow As DataGridViewRow = Nothing
            Try
                ' Rows.Clear on the first pass empties the grid, and the catch absorbs the error
                ' from the changed collection.
                For Each dv As DataGridViewRow In dgvDeclarationItems.Rows
                    dgvDeclarationItems.Rows.Clear()
                Next
            Catch ex As Exception
            End Try
            cboCPC.DisplayMember = "CPCCode"
            cboCPC.ValueMember = "CPCCode"
            cboCPC.DataPropertyName = "CPCCode"
            cboCPC.DataSource = dt
            cboCPC.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing

            For Each itm As declarationitem In lst
                With itm
                    ' CIF is recomputed as FOB + Freight + Insurance rather than taken from the
                    ' stored item. For example, 500 + 50 + 10 gives 560.
                    CIFCalc = (.FOB + .Freight + .Insurance)
                    ' The values are positional and must follow the grid's column order. The 0
                    ' sits between Duty and the item id, and the id column is the one saveInfo and
                    ' deleteInfo read.
                    dgvDeclarationItems.Rows.Add(
                                        itm.MasterDocument,
                                     itm.datepaid,
                                     itm.CPC,
                                     itm.ReferenceNo,
                                     itm.DeclarationNo,
                                     itm.Quantity, .GrossWeight, .NetWeight, .SuppUnit, .FOB, .Freight, .Insurance, CIFCalc, .VAT, .Duty, 0, .declarationitemid, .ExchangeRate)
                    ' The placeholder new row takes the MasterDocument flag of each item in turn,
                    ' so it ends with the flag of the last item.
                    dgvDeclarationItems.Rows(dgvDeclarationItems.NewRowIndex).Cells("chkbxMasterDocument").Value = itm.MasterDocument
                End With


            Next
            dgvDeclarationItems.AllowUserToAddRows = currentAllowUsersToAddNewRowsSetting
            For Each row As DataGridViewRow In dgvDeclarationItems.Rows

                bl = True


                For i As Integer = 0 To row.Cells.Count - 1

                    If Not (row.Cells(i).Value Is Nothing) Then

                        bl = False
                        Exit For

                    End If

                Next

                If (bl = True) Then

                    If Not row.IsNewRow Then
                        dgvDeclarationItems.Rows.Remove(row)
                    End If

                End If

            Next
            ' The earlier current row is restored if it still exists. Otherwise the first row
            ' becomes current, and an empty grid makes this throw into the catch.
            If Not CurrentMarker = -1 Then

                If CurrentMarker < dgvDeclarationItems.Rows.Count Then
                    dgvDeclarationItems.CurrentCell = dgvDeclarationItems.Item(0, CurrentMarker)
                Else
                    dgvDeclarationItems.CurrentCell = dgvDeclarationItems.Item(0, 0)
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills dgvPackagesLeft with the quantities and values still left for the package in pkgid.
    ''' New rows are turned off, so the grid shows only loaded rows.
    ''' </summary>
    Private Sub PackagesLeft()
        Dim declarationitem As New declarationitem(0, "", 0, 0D, 0D, 0D, Date.MinValue, Nothing, 0D, "", "", 0D, 0D, 0D, 0D, New package(pkgid), 0D, 0D, 0D, False)
        Dim lst As ArrayList = declarationitem.selectdeclarationQuantitiesLeft
        Dim currentAllowUsersToAddNewRowsSetting = dgvDeclarationItems.AllowUserToAddRows
        dgvPackagesLeft.AllowUserToAddRows = False
        Dim rSampleRow As DataGridViewRow = Nothing
        Try
            For Each dv As DataGridViewRow In dgvPackagesLeft.Rows
                dgvPackagesLeft.Rows.Clear()
            Next
        Catch ex As Exception
        End Try


        For Each itm As declarationitem In lst
            With itm
                ' The values are positional and must match dgvPackagesLeft's column order. Unlike
                ' LoadDutyItems1, this uses the stored CIF rather than a recomputed one.
                dgvPackagesLeft.Rows.Add(
                                     itm.Quantity,
                                  .GrossWeight,
                                  .NetWeight,
                                  .SuppUnit,
                                  .FOB,
                                  .Freight,
                                  .Insurance,
                                  .CIF,
                                  .VAT,
                                  .Duty, 0,
                                  .declarationitemid,
                                  .ExchangeRate)
            End With


        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the declaration grid by copying the new-row template, filling its first six cells
    ''' from each item and inserting it before the placeholder. The all-empty rows are then removed,
    ''' as in LoadDutyItems1.
    ''' </summary>
    Private Sub LoadDutyItems2()
        Try

            Dim bl As Boolean = True
            Dim declarationitem As New declarationitem(0, "", 0, 0D, 0D, 0D, Date.MinValue, Nothing, 0D, "", "", 0D, 0D, 0D, 0D, New package(pkgid), 0D, 0D, 0D, False)
            Dim lst As ArrayList = declarationitem.selectdeclarationitem
            Dim currentAllowUsersToAddNewRowsSetting = dgvDeclarationItems.AllowUserToAddRows
            dgvDeclarationItems.AllowUserToAddRows = True
            Dim rSampleRow As DataGridViewRow = dgvDeclarationItems.Rows(dgvDeclarationItems.NewRowIndex).Clone()

            Try
                For Each dv As DataGridViewRow In dgvDeclarationItems.Rows
                    dgvDeclarationItems.Rows.Remove(dv)
                Next
            Catch ex As Exception
            End Try

            For Each itm As declarationitem In lst
                With itm
                    rSampleRow.Cells("chkbxMasterDocument").Value = itm.MasterDocument
                    rSampleRow.Cells("dtpCPCDeclarationDate").Value = itm.datepaid
                    rSampleRow.Cells("cboCPC").Value = itm.CPC
                    rSampleRow.Cells("txtCPCReferenceNo").Value = itm.ReferenceNo
                    rSampleRow.Cells("txtCPCDeclarationNo").Value = itm.DeclarationNo
                    rSampleRow.Cells("txtCPCQuantity").Value = itm.Quantity

                    dgvDeclarationItems.Rows.Insert(dgvDeclarationItems.NewRowIndex, rSampleRow)


                End With


            Next
            dgvDeclarationItems.AllowUserToAddRows = currentAllowUsersToAddNewRowsSetting

            For Each row As DataGridViewRow In dgvDeclarationItems.Rows

                bl = True


                For i As Integer = 0 To row.Cells.Count - 1

                    If Not (row.Cells(i).Value Is Nothing) Then

                        bl = False
                        Exit For

                    End If

                Next

                If (bl = True) Then

                    If Not row.IsNewRow Then
                        dgvDeclarationItems.Rows.Remove(row)
                    End If

                End If

            Next

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rows the user starts typing into are stamped with the current pkgid, so saveInfo ties them
    ''' to the selected package.
    ''' </summary>
    Private Sub dgvDeclarationItems_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles dgvDeclarationItems.DefaultValuesNeeded
        e.Row.Cells("txtPackageID").Value = pkgid

    End Sub

    ''' <summary>
    ''' Having this handler keeps the DataGridView from showing its own error dialog for cell values
    ''' it cannot format or parse, such as a CPC value missing from the code list.
    ''' </summary>
    Private Sub dgvDeclarationItems_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgvDeclarationItems.DataError
        Try
            '' Handle error condition; nothing to do in this event handler.
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvDeclarationItems_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgvDeclarationItems.CellEndEdit

    End Sub
    ''' <summary>
    ''' Figures of the last saved declaration item, set by LoadDutyItems1 and used by CellLeave to
    ''' fill new rows in proportion. QtyLast starts at 1 so the division has a divisor before any
    ''' load.
    ''' </summary>
    Dim GWLast As Decimal
    Dim NWLast As Decimal
    Dim FOBLast As Decimal
    Dim FreightLast As Decimal
    Dim InsuranceLast As Decimal
    Dim CIFCalc As Decimal
    Dim QtyLast As Integer = 1
    ''' <summary>
    ''' When a cell of a row with a positive quantity is left, the weight and value cells are
    ''' refilled in proportion to the last saved item. For example, GWLast 100 with QtyLast 10 and a
    ''' quantity of 4 gives a gross weight of 40. FOB 500, freight 50 and insurance 10 give 200, 20
    ''' and 4, so CIF is 224.
    ''' </summary>
    Private Sub dgvDeclarationItems_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles dgvDeclarationItems.CellLeave

        Try

            ' This runs for every cell leave, so any hand edit to these cells is overwritten the
            ' next time the user leaves a cell in that row.
            If dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCPCQuantity").Value > 0 Then

                dgvDeclarationItems.Rows(e.RowIndex).Cells("txtGrossWeight").Value = GWLast * dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCPCQuantity").Value / QtyLast
                dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCPCNetWt").Value = NWLast * dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCPCQuantity").Value / QtyLast
                dgvDeclarationItems.Rows(e.RowIndex).Cells("txtSuppUnit").Value = NWLast * dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCPCQuantity").Value / QtyLast
                dgvDeclarationItems.Rows(e.RowIndex).Cells("txtFOB").Value = FOBLast * dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCPCQuantity").Value / QtyLast
                dgvDeclarationItems.Rows(e.RowIndex).Cells("txtFreight").Value = FreightLast * dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCPCQuantity").Value / QtyLast
                dgvDeclarationItems.Rows(e.RowIndex).Cells("txtInsurance").Value = InsuranceLast * dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCPCQuantity").Value / QtyLast
                dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCIF").Value = FOBLast * dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCPCQuantity").Value / QtyLast + FreightLast * dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCPCQuantity").Value / QtyLast + InsuranceLast * dgvDeclarationItems.Rows(e.RowIndex).Cells("txtCPCQuantity").Value / QtyLast
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads the selected package, then reloads the exports, declaration items and remaining
    ''' quantities for it. The short delay first returns control to the message loop, so the
    ''' selection is read after the click has been processed.
    ''' </summary>
    Private Async Function GetLvPackageObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        ' With several rows selected the last one wins. With none, pkgid keeps its old value and
        ' that package is reloaded.
        For Each lvitem1 As package In lvWarehousePkgs.SelectedObjects
            With lvitem1
                pkgid = .packageid
                NoOfPkgs = .NoOfPkgs
                txtPackageRemarks.Text = .PackageRemarks
            End With
        Next

        ' fill_Listview must follow the assignment of NoOfPkgs, because it works out NoLeft from
        ' it.
        fill_Listview()
        LoadDutyItems1()
        PackagesLeft()
        Return "OK"
    End Function
    ''' <summary>
    ''' Async Sub event handler. The Await makes exceptions from GetLvPackageObjects surface here,
    ''' where the catch discards them.
    ''' </summary>
    Private Async Sub lvWarehousePkgs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvWarehousePkgs.Click
        Try
            Await GetLvPackageObjects()
        Catch ex As Exception

        End Try

    End Sub
    Private Async Function GetLvNorrarixObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        ' The last selected bill of lading sets NorrarixID and norrarixbl. Both the package
        ' list and the Packages link use these values.
        For Each lvitem1 As package In lvClearingBilling.SelectedObjects

            With lvitem1
                NorrarixID = .norrarix.norrarixid
                norrarixbl = .norrarix.billoflading
            End With


        Next
        ' The package list is reloaded for the NorrarixID just stored. If nothing was selected,
        ' the previous bill's packages are shown again.
        fill_ListviewClient()

        Return "OK"
    End Function

    ''' <summary>
    ''' Same async pattern as lvWarehousePkgs_Click, one level up in the drill-down.
    ''' </summary>
    Private Async Sub lvClearingBilling_Click(sender As Object, e As EventArgs) Handles lvClearingBilling.Click
        Try
            Await GetLvNorrarixObjects()
        Catch ex As Exception

        End Try
    End Sub
End Class
