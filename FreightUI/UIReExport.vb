' Looks up warehouse packages and records how many of a selected package are exported, along with
' collected items and customs declaration rows for that package. On load, the form fills lookup
' combos and the package list. Clicking a package sets pkgid and NoOfPkgs, then reloads the
' exports (which recomputes totalexp and NoLeft), the items list and the declaration grid. The
' same shared fields feed the save, update and delete routines. btnAdd and btnExit act as a mode
' switch driven by their captions (Add/Save, Edit/Update, Exit/Cancel). The worker timer clears
' the status labels a moment after each operation.
Imports System.Math
Imports LansaVex
Public Class UIReExport
    ''' <summary>
    ''' Every saved or updated export carries this user as myuser. It is built once from myuserid
    ''' when the form is created.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Package count of the selected package, set in GetLvPackageObjects. It is the upper bound in
    ''' the quantity checks of saveInfo and updateInfo, and the base from which NoLeft is computed.
    ''' </summary>
    Dim NoOfPkgs As Integer = 0
    Dim TotNoPkgs As Integer = 0
    Dim totPkgWt As Integer = 0
    ''' <summary>
    ''' Set in btnOK_Click from the single matching combo entry. It selects packages in
    ''' fill_Listview1 and is passed to the AddItems and AddPackage dialogs.
    ''' </summary>
    Dim hseid As Integer
    ''' <summary>
    ''' Id of the selected package. It keys the export list, the item list and the declaration
    ''' items, and new grid rows get it as their default.
    ''' </summary>
    Dim pkgid As Short
    ''' <summary>
    ''' Sum of export quantities for pkgid. Only fill_Listview rebuilds it, so it is stale until
    ''' that runs for the current package.
    ''' </summary>
    Dim totalexp As Integer = 0
    ''' <summary>
    ''' Export id of the last clicked export row. updateInfo, deleteInfo and the drivers dialog act
    ''' on this row.
    ''' </summary>
    Dim expid As Integer
    ''' <summary>
    ''' NoOfPkgs minus totalexp, computed in fill_Listview. It starts at 0, so txtQuantity_KeyUp
    ''' blocks typing until a package has been loaded.
    ''' </summary>
    Dim NoLeft As Integer
    ''' <summary>
    ''' Filled from the clicked lvItems row. A value of 0 means no item is chosen, and
    ''' btnRecordItemTaken refuses to proceed.
    ''' </summary>
    Dim ItemID As Integer = 0
    ''' <summary>
    ''' Employee chosen in cboAuthorisedBy. While it is 0, no item collection can be recorded.
    ''' </summary>
    Dim orderEmployeeID As Integer = 0
    Dim Qty As Integer = 0
    Dim QtyLeft As Integer = 0
    Dim clID As Integer = 0
    ''' <summary>
    ''' Holds the index of the current declaration row across reloads. -1 means none has
    ''' been remembered.
    ''' </summary>
    Dim CurrentMarker As Integer = -1
    ''' <summary>
    ''' Used in Load to fill cboHseBL with clients. loaddest and loadEmployees each create their own
    ''' instance instead.
    ''' </summary>
    Private cb As New loadsticombos

    ''' <summary>
    ''' cboHseBL holds client objects after Load but norrarix objects after btnOK. This cast only
    ''' succeeds for clients. Otherwise the exception is swallowed, and clID and the package list
    ''' stay as they were.
    ''' </summary>
    Private Sub cboConsignee_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHseBL.SelectedIndexChanged
        Try
            clID = DirectCast(cboHseBL.SelectedItem, client).clientid
            fill_ListviewClient()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reloads cboHseBL with the declarations matching txtBOL. The form continues only when exactly
    ''' one match comes back. With two matches, the combo is filled but nothing else changes. With
    ''' one match, it loads that entry's packages and jumps straight into Save mode with the panel
    ''' enabled.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            selectBillLadingMBL()
            If cboHseBL.Items.Count = 1 Then
                ' The cast works here because selectBillLadingMBL has just replaced the combo's
                ' client items with norrarix items.
                hseid = DirectCast(cboHseBL.SelectedItem, norrarix).norrarixid
                fill_Listview1()
                ' Prefilling the declaration number means saveInfo's required-field check passes
                ' without retyping.
                txtDeclarationNumber.Text = txtBOL.Text
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                btnDelete.Enabled = False
                pnlMain.Enabled = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the combo contents with the declarations found for the trimmed txtBOL text, or
    ''' leaves it empty when nothing matches.
    ''' </summary>
    Private Sub selectBillLadingMBL()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' DataSource is cleared first because WinForms refuses Items.Clear while a data source
            ' is bound.
            cboHseBL.DataSource = Nothing
            cboHseBL.Items.Clear()
            ' A placeholder object whose only job here is to run selectClientDeclarationNumber.
            Dim ahse As New norrarix(0, Nothing, "", Nothing, "", Decimal.Zero, Decimal.Zero, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim consoleText As String = txtBOL.Text.Trim
            Dim listBOL As ArrayList = ahse.selectClientDeclarationNumber(consoleText)
            ' On no match, the cursor is restored here because Exit Sub skips the reset at the
            ' end.
            If listBOL.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            cboHseBL.DataSource = listBOL
            cboHseBL.DisplayMember = "housecombo"
            cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the packages of declaration hseid in lvWarehousePkgs. SetObjects replaces the whole
    ''' list. Unlike fill_ListviewAllPackages, this routine does not refresh the lblNewPkgs count.
    ''' </summary>
    Private Sub fill_Listview1()
        Try
            Dim counta As Integer = 0
            TotNoPkgs = 0
            totPkgWt = 0
            Dim lst As ArrayList
            Dim mypkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", Decimal.Zero, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, Nothing, "", 0)
            lst = mypkg.selectpackagebyhouseid(hseid)
            lvWarehousePkgs.SetObjects(lst)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub fill_ListviewClient()
        Try
            Dim counta As Integer = 0
            TotNoPkgs = 0
            totPkgWt = 0
            Dim lst As ArrayList
            ' The query reads its filter from the client embedded in this package, so clID must be
            ' set before the call.
            Dim mypkg As New package(0, Nothing, New client(clID, "", "", "", "", "", "", "", "", "", Decimal.Zero, 1, "", Nothing, "", Decimal.Zero, False, "", "", Date.MinValue, Decimal.Zero), "", "", "", 0, "", "", Decimal.Zero, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, Nothing, "", 0)
            lst = mypkg.selectpackagebyClientExWH()
            lvWarehousePkgs.SetObjects(lst)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads every package into lvWarehousePkgs and then refreshes the untouched-package count
    ''' label.
    ''' </summary>
    Private Sub fill_ListviewAllPackages()
        Try
            Dim counta As Integer = 0
            TotNoPkgs = 0
            totPkgWt = 0
            Dim lst As ArrayList
            Dim mypkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", Decimal.Zero, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, Nothing, "", 0)
            lst = mypkg.selectpackageAllExWH()
            lvWarehousePkgs.SetObjects(lst)
            GetLvPackageTotals()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Counts packages still complete, meaning NoOfPkgs equals NoOfPackagesLeft. For example, pairs
    ''' (5,5), (5,3) and (2,2) give "( 2 )". This is the same test FormatRow uses to colour rows
    ''' dark green.
    ''' </summary>
    Private Sub GetLvPackageTotals()
        Dim numcount As Integer = 0
        Dim numFull As Integer = 0
        For Each plist As package In lvWarehousePkgs.Objects
            With plist
                numcount = numcount + 1
                If .NoOfPkgs = .NoOfPackagesLeft Then
                    numFull = numFull + 1
                End If
            End With
        Next
        lblNewPkgs.Text = "( " & numFull & " )"
    End Sub

    ''' <summary>
    ''' Lists the items of package pkgid. Each row holds category, description, quantity, collected,
    ''' remaining and item id, in that order. lvItems_Click reads columns 2, 4 and 5 by position, so
    ''' the order must stay in step with it.
    ''' </summary>
    Private Sub fill_ListviewItems()
        Try
            Dim counta As Integer = 0
            Dim lst As ArrayList
            Dim myitem As New item(0, "", 0, "", Nothing, Decimal.Zero, "", 0, Date.MinValue, "", "", "", 0)
            lvItems.Items.Clear()
            TotNoPkgs = 0
            totPkgWt = 0
            lst = myitem.selectCommoditybypkgid(pkgid)
            ' The loop reuses myitem, the variable used to run the query, as its iteration
            ' variable.
            For Each myitem In lst
                Dim lvi As New ListViewItem(myitem.itemcategory)
                With lvi.SubItems
                    .Add(myitem.Description)
                    .Add(myitem.Quantity)
                    .Add(myitem.Qtycollected)
                    ' Remaining quantity is Quantity minus Qtycollected. For example, 10 with 3
                    ' collected shows 7.
                    .Add(myitem.Quantity - myitem.Qtycollected)
                    .Add(myitem.Itemid)
                End With
                lvi.Tag = myitem
                Me.lvItems.Items.Add(lvi)
                counta = counta + 1
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Acts on the button's current caption, compared exactly, ampersand included. "&amp;Add"
    ''' becomes "&amp;Save", "&amp;Edit" becomes "&amp;Update", "&amp;Update" calls updateInfo and
    ''' "&amp;Save" calls saveInfo. Changing a caption anywhere without changing these tests breaks
    ''' the cycle.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If btnAdd.Text = "&Add" Then
            pnlMain.Enabled = True
            btnAdd.Text = "&Save"
            txtQuantity.Focus()
            btnExit.Text = "&Cancel"
            lvExports.Enabled = False
            If txtDeclarationNumber.Text = "" Then txtDeclarationNumber.Text = txtBOL.Text
            lblSaveResults.Text = ""
        ElseIf btnAdd.Text = "&Edit" Then
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtQuantity.Focus()
            btnExit.Text = "&Cancel"
            lvExports.Enabled = False
        ElseIf btnAdd.Text = "&Update" Then
            updateInfo()
        ElseIf btnAdd.Text = "&Save" Then
            ' Repeats saveInfo's own check but reports it in a message box instead of the status
            ' label.
            If txtQuantity.Text = "" Or txtDeclarationNumber.Text = "" Then
                MsgBox("Enter values")
                Exit Sub
            End If
            saveInfo()
        End If
    End Sub
    ''' <summary>
    ''' Validates the entry, caps it against the packages left, asks for confirmation, then stores a
    ''' new export for pkgid. On success it records the destination, reloads the export list, clears
    ''' the editor and returns to Add mode. If the user cancels the confirmation, the form stays in
    ''' Save mode with the panel enabled.
    ''' </summary>
    Private Sub saveInfo()
        Try
            If txtQuantity.Text = "" Or txtDeclarationNumber.Text = "" Then
                lblSaveResults.Text = "Value required"
                ' worker is a one-shot timer whose Tick clears the status labels.
                worker.Start()
                Exit Sub
            End If
            ' The removal cap counts what is already exported for this package. With 10 packages
            ' and 7 already removed, entering 4 gives 11 > 10 and is refused. totalexp is only
            ' current after fill_Listview has run for the present pkgid. A non-numeric quantity
            ' makes CDec throw, and the Catch below reports it.
            If CDec(txtQuantity.Text) + totalexp > NoOfPkgs Then
                MsgBox("Not enough packages")
                Exit Sub
            End If
            If MsgBox("Confirm package removal?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Removal Confirmation") = MsgBoxResult.Ok Then
                Dim apkgexp As New pkgExport(0, Nothing, 0, "", Date.MinValue, Nothing, "", Nothing)
                apkgexp.quantity = txtQuantity.Text
                ' The declaration number is stored in upper case. updateInfo stores it as typed.
                apkgexp.declarationnumber = txtDeclarationNumber.Text.ToUpper
                apkgexp.myuser = auser
                apkgexp.destination = cboDestination.Text
                ' Only the date part of the picker is kept.
                apkgexp.declarationdate = dtpDeclarationDate.Value.Date
                ' Only the id is set on this package. It serves to link the export to pkgid.
                Dim fpackage As New package(pkgid, Nothing, Nothing, "", "", "", 0, "", "", Decimal.Zero, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, Nothing, "", 0)
                apkgexp.package = fpackage
                If apkgexp.addpkgexport Then
                    Dim acv As New logcompanyvehicle(0, "", Nothing, "", "", Date.MinValue, "", "", "", "", Nothing, "", "", 0, "", Decimal.Zero, Decimal.Zero, Decimal.Zero, 0S, 0S, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0S, "", "", Decimal.Zero, "", "", "", Nothing, False, Nothing, 1S, "", Nothing)
                    ' The destination is stored upper-cased, and loaddest afterwards makes it
                    ' available in cboDestination.
                    acv.addExportDestination(cboDestination.Text.ToUpper)
                    ' fill_Listview runs before cleaner. fill_Listview leaves txtQuantity holding
                    ' the new remaining count, and cleaner does not touch that field.
                    fill_Listview()
                    cleaner()
                    lblSaveResults.Text = "Save Successful"
                    loaddest()
                    btnAddDrivers.Enabled = True
                Else
                    lblSaveResults.Text = "Save Unsuccessfull"
                    worker.Start()
                    Exit Sub
                End If
                worker.Start()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvExports.Enabled = True
                btnDelete.Enabled = False
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saves changes to export expid. The quantity cap subtracts the row's old quantity
    ''' (lblOutgoingQty) because totalexp already includes it. For example, with NoOfPkgs 10,
    ''' totalexp 9 and the old row at 4, a new value of 5 gives 5+9-4=10 and passes, while 6 gives
    ''' 11 and is refused.
    ''' </summary>
    Private Sub updateInfo()
        Try
            If txtQuantity.Text = "" Or txtDeclarationNumber.Text = "" Then
                lblSaveResults.Text = "Value required"
                worker.Start()
                Exit Sub
            End If
            If CDec(txtQuantity.Text) + totalexp - CDec(lblOutgoingQty.Text) > NoOfPkgs Then
                MsgBox("Not enough packages")
                Exit Sub
            End If
            Dim apkgexp As New pkgExport(0, Nothing, 0, "", Date.MinValue, Nothing, "", Nothing)
            ' expid selects which stored export is overwritten.
            apkgexp.exportid = expid
            apkgexp.quantity = txtQuantity.Text
            Dim fpkg As New package(pkgid, Nothing, Nothing, "", "", "", 0, "", "", Decimal.Zero, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, Nothing, "", 0)
            apkgexp.package = fpkg
            apkgexp.declarationnumber = txtDeclarationNumber.Text
            apkgexp.destination = cboDestination.Text
            apkgexp.declarationdate = dtpDeclarationDate.Text
            apkgexp.myuser = auser
            If apkgexp.editpkgexport Then
                Dim acv As New logcompanyvehicle(0, "", Nothing, "", "", Date.MinValue, "", "", "", "", Nothing, "", "", 0, "", Decimal.Zero, Decimal.Zero, Decimal.Zero, 0S, 0S, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0S, "", "", Decimal.Zero, "", "", "", Nothing, False, Nothing, 1S, "", Nothing)
                acv.addExportDestination(cboDestination.Text.ToUpper)
                fill_Listview()
                loaddest()
                cleaner()
                lblSaveResults.Text = "Update Successful"
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
            Else
                lblSaveResults.Text = "Update Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            ' This line is reached only on success. On failure the form stays in Update mode with
            ' lvExports disabled, so the user can retry or cancel.
            lvExports.Enabled = True
            worker.Start()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the exports of pkgid and sums them into totalexp. It then shows the exported and
    ''' remaining counts, sets NoLeft and proposes NoLeft as the next quantity. For example, with
    ''' NoOfPkgs 12 and exports of 5 and 4, it shows "9 exported.", "3 left." and puts 3 in
    ''' txtQuantity.
    ''' </summary>
    Private Sub fill_Listview()
        Try
            ' If loading fails, the quantity stays at 0 because the Catch leaves it there.
            txtQuantity.Text = 0
            Dim counta As Integer = 0
            Dim lst As ArrayList
            Dim myexp As New pkgExport(0, Nothing, 0, "", Date.MinValue, Nothing, "", Nothing)
            lvExports.Items.Clear()
            totalexp = 0
            Cursor.Current = Cursors.WaitCursor
            Dim mpkg As New package(pkgid, Nothing, Nothing, "", "", "", 0, "", "", Decimal.Zero, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, Nothing, "", 0)
            myexp.package = mpkg
            lst = myexp.selectpkgexport()
            For Each myexp In lst
                ' Column order is quantity, declaration number, date, export id and destination.
                ' lvExports_Click reads these back by position.
                Dim lvi As New ListViewItem(myexp.quantity.ToString("#,##0"))
                With lvi.SubItems
                    .Add(myexp.declarationnumber)
                    .Add(myexp.declarationdate)
                    .Add(myexp.exportid)
                    .Add(myexp.destination)
                End With
                lvi.Tag = myexp
                Me.lvExports.Items.Add(lvi)
                totalexp = totalexp + myexp.quantity
                counta = counta + 1
            Next
            ' Only the wording differs, "Record" for exactly one and "Records" otherwise,
            ' including zero.
            If counta = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = counta & " Records Found"
            End If
            lblTotalExported.Text = totalexp.ToString("#,##0") & "  exported."
            lblQtyLeft.Text = (NoOfPkgs - totalexp).ToString("#,##0") & " left."
            NoLeft = NoOfPkgs - totalexp
            worker.Start()
            Cursor.Current = Cursors.Default
            txtQuantity.Text = NoLeft
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies the clicked export into the editor and switches to Edit mode. lblOutgoingQty keeps
    ''' the original quantity for updateInfo's cap and the drivers dialog. A click with no selection
    ''' throws on SelectedItems(0), and the empty Catch leaves everything unchanged.
    ''' </summary>
    Private Sub lvExports_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvExports.Click
        Try
            Dim lvitem As ListViewItem = lvExports.SelectedItems(0)
            txtQuantity.Text = lvitem.Text
            ' The export id comes from the fourth column and is converted implicitly to Integer.
            expid = lvitem.SubItems(3).Text
            txtDeclarationNumber.Text = lvitem.SubItems(1).Text
            cboDestination.Text = lvitem.SubItems(4).Text
            ' The date column's text is converted back to a Date for the picker.
            dtpDeclarationDate.Value = lvitem.SubItems(2).Text
            lblOutgoingQty.Text = lvitem.Text
            lvitem = Nothing
            btnDelete.Enabled = True
            btnAddDrivers.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Deletes export expid. deletepkgexport returning 0 is treated as failure. On success the list
    ''' reload recalculates totalexp, so the freed quantity becomes available again.
    ''' </summary>
    Private Sub deleteInfo()
        Dim pkge As New pkgExport(0, Nothing, 0, "", Date.MinValue, Nothing, "", Nothing)
        pkge.exportid = expid
        If pkge.deletepkgexport = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
            worker.Start()
        Else
            fill_Listview()
            lvExports.Enabled = True
            cleaner()
            lblSaveResults.Text = "Delete Successful"
            worker.Start()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' Clears declaration, destination and status, but leaves txtQuantity as it is.
    ''' </summary>
    Private Sub cleaner()
        txtDeclarationNumber.Text = ""
        txtDeclarationNumber.Text = ""
        cboDestination.Text = ""
        lblSaveResults.Text = ""
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        lblSaveResults.Text = ""
        tmrSearcher.Stop()
    End Sub

    ''' <summary>
    ''' Each activation while NewBillofLading is non-empty copies it into txtBOL and runs the same
    ''' lookup as pressing OK.
    ''' </summary>
    Private Sub UIReExport_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If NewBillofLading.Length > 0 Then
            txtBOL.Text = NewBillofLading
            btnOK.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Order of work: destination and employee combos first, then cboHseBL with clients, which
    ''' hooks the client filter in cboConsignee_SelectedIndexChanged, and finally the full package
    ''' list.
    ''' </summary>
    Private Sub UIReExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loaddest()
        loadEmployees()
        cb.loadclients(cboHseBL)
        fill_ListviewAllPackages()
    End Sub
    Private Sub loaddest()
        Dim cb As New loadsticombos
        cb.loadPackageDestination(cboDestination)

    End Sub
    Private Sub loadEmployees()
        Dim cb As New loadsticombos
        cb.loademployees(cboAuthorisedBy)
    End Sub
    ''' <summary>
    ''' Clears both status labels and stops, so each worker.Start yields a single clear.
    ''' </summary>
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' The caption decides the action. "E&amp;xit" closes the form. Any other caption abandons the
    ''' edit and restores Add mode without saving.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
                Exit Sub
            Case False
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvExports.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete this record?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
            worker.Start()
        End If
    End Sub

    ''' <summary>
    ''' Opens the drivers dialog for export expid with its original quantity. If lblOutgoingQty is
    ''' not a whole number within Short range, CShort throws and no dialog opens.
    ''' </summary>
    Private Sub btnAddDrivers_Click(sender As Object, e As EventArgs) Handles btnAddDrivers.Click
        Try
            Dim frmAdd As New UIAddReExportDrivers(expid, txtDeclarationNumber.Text.ToUpper, CShort(lblOutgoingQty.Text))
            frmAdd.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkNewBL_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkNewBL.LinkClicked
        ' Shown modally. When it closes, this form is activated again, so UIReExport_Activated
        ' runs and may repeat the lookup.
        Dim frmCB As New NewEntry
        frmCB.ShowDialog()
    End Sub

    Private Sub lnkReport_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkReport.LinkClicked
        ' Opens the report form's default instance without blocking this form.
        UIReExportRpt.Show()

    End Sub

    ''' <summary>
    ''' While NoLeft is 0, any key in the quantity box shows a message and resets the value to 0.
    ''' </summary>
    Private Sub txtQuantity_KeyUp(sender As Object, e As KeyEventArgs) Handles txtQuantity.KeyUp
        Try
            If NoLeft = 0 Then
                MsgBox("No Quantity left")
                txtQuantity.Text = 0
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtBOL_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBOL.KeyUp
        Try
            ' Pressing Enter in the bill-of-lading box performs the OK lookup.
            If e.KeyData = Keys.Enter Then btnOK.PerformClick()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads item id, quantity and remaining quantity from the selected row by the column positions
    ''' fill_ListviewItems uses. If nothing is selected, the fields stay as they were.
    ''' </summary>
    Private Sub lvItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvItems.Click
        Try
            Dim lvitem As ListViewItem = lvItems.SelectedItems(0)
            ItemID = lvitem.SubItems(5).Text
            Qty = lvitem.SubItems(2).Text
            QtyLeft = lvitem.SubItems(4).Text
            lvitem = Nothing
        Catch ex As Exception
        End Try
    End Sub
    Private Sub lvItems_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvItems.KeyUp
        ' KeyUp fires after the arrow key has moved the selection, so re-reading the row follows
        ' keyboard navigation.
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            lvItems_Click(sender, e)
        End If
    End Sub

    Private Sub cboAuthorisedBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAuthorisedBy.SelectedIndexChanged
        Try
            ' If the selection is not an employee, the cast throws and the previous id is kept.
            orderEmployeeID = DirectCast(cboAuthorisedBy.SelectedItem, employee).employeeid
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Records a collection only when an authoriser, a positive numeric quantity and an item are
    ''' chosen, and the remaining quantity covers the request. For example, with QtyLeft 7, entering
    ''' 8 does nothing and shows no message.
    ''' </summary>
    Private Sub btnRecordItemTaken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecordItemTaken.Click
        If orderEmployeeID = 0 Then
            MsgBox("Choose person authorizing", MsgBoxStyle.Information, "Authorized by")
            Exit Sub
        End If
        ' OrElse stops the chain before the comparison with 0 is reached on empty or non-numeric
        ' text.
        If txtItemQty.Text = "" OrElse Not IsNumeric(txtItemQty.Text) OrElse txtItemQty.Text = 0 Then
            Exit Sub
        End If
        If ItemID = 0 Then
            MsgBox("No selected item", MsgBoxStyle.Information, "Select Item")
            Exit Sub
        End If
        If QtyLeft > 0 And QtyLeft >= CInt(txtItemQty.Text) Then
            If MsgBox("Selected item will be reduced by " & txtItemQty.Text, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Item Reduction") = MsgBoxResult.Ok Then
                updateItemsRemoved()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears the chosen item so the next collection needs a fresh row click.
    ''' </summary>
    Private Sub resetItems()
        ItemID = 0
        txtItemQty.Text = 0
        QtyLeft = 0
    End Sub
    ''' <summary>
    ''' ItemID and QtyLeft are reset after a successful collection, until a row is clicked
    ''' again.
    ''' </summary>
    Private Sub updateItemsRemoved()
        Try
            ' The item carries the id, the quantity collected, the date and the authorising
            ' employee. editItemCollected reports success as a Boolean.
            Dim itm As New item(0, "", 0, "", Nothing, Decimal.Zero, "", 0, Date.MinValue, "", "", "", 0)

            itm.LastDateCollected = dtpDateItemTaken.Value.Date
            itm.Itemid = ItemID
            itm.Qtycollected = txtItemQty.Text
            itm.CollectionOrderedBy = New employee(orderEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            If itm.editItemCollected Then
                MsgBox("Item Updated", MsgBoxStyle.Information, "Item Collection")
                ' The item list is refreshed before the reset, so the new remaining quantities are
                ' shown.
                fill_ListviewItems()
                resetItems()
            Else
                MsgBox("Item Not Updated", MsgBoxStyle.Information, "Item Collection")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvPackages_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub
    Private Sub btnItemsCollected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemsCollected.Click
        ' Opens the item transfer record for the current package.
        Dim frmItem As New UIWarehouseItemTransferRecord(pkgid)
        frmItem.ShowDialog()
    End Sub
    Private Sub lnkItems_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkItems.LinkClicked
        Try
            ' Opens AddItems with the current package and declaration ids.
            Dim fitem As New AddItems(pkgid, hseid)
            fitem.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkPackages_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPackages.LinkClicked
        Try
            ' This cast needs norrarix items, which are only present after btnOK has filled the
            ' combo. With client items it throws and no dialog opens.
            Dim consignee As New client(DirectCast(cboHseBL.SelectedItem, norrarix).consignee.clientid, "", "", "", "", "", "", "", "", "", Decimal.Zero, 1, "", Nothing, "", Decimal.Zero, False, "", "", Date.MinValue, Decimal.Zero)
            ' The visible combo text is passed as the bill-of-lading label.
            Dim BL As String = cboHseBL.Text

            Dim frmAddPackage As New AddPackage(BL, hseid, consignee, Decimal.Zero)
            frmAddPackage.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub chkbxClientPackages_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxClientPackages.CheckedChanged
        Try
            ' Reloads the full package list on each change of the check box.
            fill_ListviewAllPackages()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvWarehousePkgs_KeyUp(sender As Object, e As KeyEventArgs) Handles lvWarehousePkgs.KeyUp
        ' Arrow keys re-run the click handler so the selected package follows the keyboard.
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            lvWarehousePkgs_Click(sender, e)
        End If

    End Sub

    Private Sub txtBOL_TextChanged(sender As Object, e As EventArgs) Handles txtBOL.TextChanged

    End Sub

    ''' <summary>
    ''' Colours a row dark green when no pieces of that package have left (NoOfPkgs equals
    ''' NoOfPackagesLeft). The package built first is replaced at once by the row's model.
    ''' </summary>
    Private Sub lvWarehousePkgs_FormatRow(sender As Object, e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvWarehousePkgs.FormatRow
        Try
            Dim myPackage As New package(0, Nothing, Nothing, "", "", "", 0, "", "", Decimal.Zero, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, Nothing, "", 0)
            myPackage = e.Model
            With myPackage
                If .NoOfPkgs = .NoOfPackagesLeft Then
                    e.Item.ForeColor = Color.DarkGreen
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkRefreshPackages_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRefreshPackages.LinkClicked
        ' Reloads all packages and the untouched-package count.
        fill_ListviewAllPackages()
    End Sub

    ''' <summary>
    ''' Fills dgvDeclarationItems for pkgid by adding a blank row per declaration item and setting
    ''' its named cells. It then drops rows whose cells are all Nothing.
    ''' </summary>
    Private Sub LoadDutyItems()
        Dim Count As Integer = 0
        Dim RowEmpty As Boolean = True
        Try
            Dim Item As New declarationitem(0, "", 0, decimal.Zero, decimal.Zero, decimal.Zero, #12:00:00 AM#, Nothing, decimal.Zero, "", "", decimal.Zero, decimal.Zero, decimal.Zero, decimal.Zero, New package(pkgid, Nothing, Nothing, "", "", "", 0, "", "", Decimal.Zero, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, Nothing, "", 0), decimal.Zero, decimal.Zero, decimal.Zero, False)
            Dim itemList As ArrayList = Item.selectdeclarationitem
            Try
                ' This Try is nested so that a failure while removing rows is caught here and the
                ' fill below still runs.
                For Each row As DataGridViewRow In dgvDeclarationItems.Rows
                    dgvDeclarationItems.Rows.Remove(row)
                Next
            Catch ex As Exception
            End Try
            BindingSource1.DataSource = itemList
            For Each itemDetail As declarationitem In itemList
                dgvDeclarationItems.Rows.Add()

                dgvDeclarationItems.Rows(Count).Cells("chkbxMasterDocument").Value = itemDetail.MasterDocument
                dgvDeclarationItems.Rows(Count).Cells("dtpCPCDeclarationDate").Value = itemDetail.datepaid
                dgvDeclarationItems.Rows(Count).Cells("cboCPC").Value = itemDetail.CPC
                dgvDeclarationItems.Rows(Count).Cells("txtCPCReferenceNo").Value = itemDetail.ReferenceNo
                dgvDeclarationItems.Rows(Count).Cells("txtCPCDeclarationNo").Value = itemDetail.DeclarationNo
                Count = Count + 1
            Next
            ' A row counts as empty when every cell Value is Nothing. The uncommitted new row is
            ' kept, because the grid does not allow removing it.
            For Each row As DataGridViewRow In dgvDeclarationItems.Rows
                RowEmpty = True
                For Each c As DataGridViewCell In row.Cells
                    If Not c.Value Is Nothing Then
                        RowEmpty = False
                        Exit For
                    End If
                Next

                If RowEmpty Then
                    If Not row.IsNewRow Then
                        dgvDeclarationItems.Rows.Remove(row)
                    End If
                End If
            Next

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Remembers the current row, loads declaration items and CPC codes for pkgid, binds the CPC
    ''' column to those codes and adds one row per item. It then drops empty rows and moves the
    ''' current cell back.
    ''' </summary>
    Private Sub LoadDutyItems1()
        Dim RowEmpty As Boolean = True
        Try
            Try
                If dgvDeclarationItems.Rows.Count > 0 Then
                    ' CurrentRow can be Nothing. The resulting exception is caught and
                    ' CurrentMarker keeps its previous value.
                    CurrentMarker = dgvDeclarationItems.CurrentRow.Index
                End If
            Catch ex As Exception

            End Try

            Dim Item As New declarationitem(0, "", 0, decimal.Zero, decimal.Zero, decimal.Zero, #12:00:00 AM#, Nothing, decimal.Zero, "", "", decimal.Zero, decimal.Zero, decimal.Zero, decimal.Zero, New package(pkgid, Nothing, Nothing, "", "", "", 0, "", "", Decimal.Zero, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, Nothing, "", 0), decimal.Zero, decimal.Zero, decimal.Zero, False)
            Dim itemList As ArrayList = Item.selectdeclarationitem
            Dim cpcdt As DataTable = Item.selectCPCCodesDT

            ' The grid's add-row setting is saved here and restored once the rows are added.
            Dim saveAllowUserToDelete = dgvDeclarationItems.AllowUserToAddRows
            dgvDeclarationItems.AllowUserToAddRows = True
            Dim prevRow As DataGridViewRow = Nothing
            Try
                For Each row As DataGridViewRow In dgvDeclarationItems.Rows
                    dgvDeclarationItems.Rows.Clear()
                Next
            Catch ex As Exception
            End Try
            ' Display and value are both CPCCode, so a cell's value is the code string itself and
            ' matches itemDetail.CPC. A code missing from the table raises the grid's DataError
            ' event.
            cboCPC.DisplayMember = "CPCCode"
            cboCPC.ValueMember = "CPCCode"
            cboCPC.DataPropertyName = "CPCCode"
            cboCPC.DataSource = cpcdt
            ' With this style, CPC cells are drawn without the drop-down button.
            cboCPC.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing

            For Each itemDetail As declarationitem In itemList
                ' Values must follow the grid's column order: master document, date paid, CPC,
                ' reference, declaration number and quantity, with 0 for the column after them.
                dgvDeclarationItems.Rows.Add(New Object() {itemDetail.MasterDocument, itemDetail.datepaid, itemDetail.CPC, itemDetail.ReferenceNo, itemDetail.DeclarationNo, itemDetail.Quantity, 0})
            Next
            dgvDeclarationItems.AllowUserToAddRows = saveAllowUserToDelete

            For Each row As DataGridViewRow In dgvDeclarationItems.Rows

                RowEmpty = True

                For Each c As DataGridViewCell In row.Cells

                    If Not c.Value Is Nothing Then
                        RowEmpty = False
                        Exit For
                    End If
                Next

                If RowEmpty Then
                    If Not row.IsNewRow Then
                        dgvDeclarationItems.Rows.Remove(row)
                    End If
                End If
            Next

            ' CurrentMarker stays -1 until a row has been remembered, and then the grid keeps its
            ' default position. If the remembered row index is past the last row, the first cell
            ' becomes current.
            If CurrentMarker <> -1 Then
                If CurrentMarker < dgvDeclarationItems.Rows.Count Then
                    dgvDeclarationItems.CurrentCell = dgvDeclarationItems(0, CurrentMarker)
                Else
                    dgvDeclarationItems.CurrentCell = dgvDeclarationItems(0, 0)
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Builds rows by cloning the grid's new-row as a template, filling its named cells per item
    ''' and inserting it before the new-row position. The uncommitted row therefore stays last.
    ''' Empty rows are then removed as in the other loaders.
    ''' </summary>
    Private Sub LoadDutyItems2()
        Dim RowEmpty As Boolean = True
        Dim template As DataGridViewRow
        Try
            'Get Item
            Dim Item As New declarationitem(0, "", 0, decimal.Zero, decimal.Zero, decimal.Zero, #12:00:00 AM#, Nothing, decimal.Zero, "", "", decimal.Zero, decimal.Zero, decimal.Zero, decimal.Zero, New package(pkgid, Nothing, Nothing, "", "", "", 0, "", "", Decimal.Zero, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, Nothing, "", 0), decimal.Zero, decimal.Zero, decimal.Zero, False)
            Dim itemList As ArrayList = Item.selectdeclarationitem

            'Remove any rows added
            Dim saveAllowUserToDelete = dgvDeclarationItems.AllowUserToAddRows
            ' NewRowIndex is -1 unless adding rows is allowed, so it is switched on before the
            ' template is taken.
            dgvDeclarationItems.AllowUserToAddRows = True
            template = dgvDeclarationItems.Rows(dgvDeclarationItems.NewRowIndex).Clone()
            Try
                For Each row As DataGridViewRow In dgvDeclarationItems.Rows
                    dgvDeclarationItems.Rows.Remove(row)
                Next
            Catch ex As Exception
            End Try

            'add declaration items
            For Each itemDetail As declarationitem In itemList
                template.Cells("chkbxMasterDocument").Value = itemDetail.MasterDocument
                template.Cells("dtpCPCDeclarationDate").Value = itemDetail.datepaid
                template.Cells("cboCPC").Value = itemDetail.CPC
                template.Cells("txtCPCReferenceNo").Value = itemDetail.ReferenceNo
                template.Cells("txtCPCDeclarationNo").Value = itemDetail.DeclarationNo
                template.Cells("txtCPCQuantity").Value = itemDetail.Quantity
                dgvDeclarationItems.Rows.Insert(dgvDeclarationItems.NewRowIndex, template)
            Next
            dgvDeclarationItems.AllowUserToAddRows = saveAllowUserToDelete
            For Each row As DataGridViewRow In dgvDeclarationItems.Rows

                RowEmpty = True

                For Each c As DataGridViewCell In row.Cells

                    If Not c.Value Is Nothing Then
                        RowEmpty = False
                        Exit For
                    End If
                Next

                If RowEmpty Then
                    If Not row.IsNewRow Then
                        dgvDeclarationItems.Rows.Remove(row)
                    End If
                End If
            Next

        Catch ex As Exception
        End Try
    End Sub
    Private Sub dgvItems_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvDeclarationItems.DefaultValuesNeeded
        ' Rows the user adds get the current package id, tying them to pkgid.
        e.Row.Cells("txtPackageID").Value = pkgid
    End Sub
    ''' <summary>
    ''' Having a handler stops DataGridView's default error dialog. The Try body is empty, so no
    ''' message appears.
    ''' </summary>
    Private Sub dgvItems_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvDeclarationItems.DataError
        Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads everything for the selected package. The short awaited delay runs the rest in a later
    ''' UI message, and it resumes on the UI thread. With several rows selected, the last one wins.
    ''' With none selected, pkgid and NoOfPkgs keep their old values. NoOfPkgs must be set before
    ''' fill_Listview, which uses it.
    ''' </summary>
    Private Async Function GetLvPackageObjects() As Task(Of String)

        Await Threading.Tasks.Task.Delay(10)
        For Each plist As package In Me.lvWarehousePkgs.SelectedObjects
            With plist
                pkgid = .packageid
                NoOfPkgs = .NoOfPkgs
            End With
        Next
        btnAdd.Text = "&Add"
        fill_Listview()
        fill_ListviewItems()
        LoadDutyItems1()
        Return "OK"
    End Function

    ''' <summary>
    ''' The click is handled asynchronously. An exception from the awaited work surfaces here and is
    ''' caught.
    ''' </summary>
    Private Async Sub lvWarehousePkgs_Click(sender As Object, e As EventArgs) Handles lvWarehousePkgs.Click
        Try
            Await GetLvPackageObjects()
        Catch ex As Exception

        End Try
    End Sub

End Class
