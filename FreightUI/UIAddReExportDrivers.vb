' A Windows Forms dialog assigns drivers to one re-export declaration and splits the declaration's
' quantity among them. The constructor stores the export id and shows the declaration number and
' total quantity. Load then fills a checkable list of available drivers and ticks those already
' linked, with their saved quantities. Ticking drivers sets the driver count, and the
' divide-equally option turns the total into an equal share plus a remainder kept in aMod. btnAdd
' and btnExit change what they do by their own captions, so each action resets those captions, and
' the worker timer clears status messages after each one.
Imports LansaVex
Public Class UIAddReExportDrivers
    ''' <summary>
    ''' Id of the export being edited; every load, save and report call is keyed by it.
    ''' </summary>
    Dim expID As Integer
    ''' <summary>
    ''' Driver id of the row last picked in lvDrivers; updateInfo and deleteInfo act on it.
    ''' </summary>
    Dim drivID As Integer
    ''' <summary>
    ''' Remainder left by equalQuantityCalc, which saveMultiDrivers adds to the last ticked driver's
    ''' share.
    ''' </summary>
    Dim aMod As Integer
    Dim _cons As New pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)
    Dim _notCl As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
    Dim _notAg As New shippingagent(0, "", "", "", "", "", "", "", "")
    ''' <summary>
    ''' Quantity of the selected lvDrivers row, taken off the listed total in txtQuantity_KeyUp so
    ''' that row's old value is not counted twice; Cancel resets it to 0.
    ''' </summary>
    Dim driverQty As Integer
    Dim TotalNumberOfDrivers As Integer


    ''' <summary>
    ''' Labels are filled before fill_Listview runs, because fill_Listview works out the quantity
    ''' left from lblExpQty.
    ''' </summary>
    Public Sub New(ByVal pexpid As Integer, ByVal declareNo As String, ByVal Qty As Short)

        InitializeComponent()

        expID = pexpid
        lbldeclareNo.Text = declareNo
        lblExpQty.Text = Qty
        btnAdd.Enabled = True
        loadDrivers()
        fill_Listview()


    End Sub



    ''' <summary>
    ''' Saves one record per ticked row in lvAvailableDrivers, skipping drivers already shown in
    ''' lvDrivers. Column 0 of a row is the driver id. The quantity is the equal share from
    ''' txtQuantity, or the row's own column 3. Example: total 10 over 3 ticked drivers gives a
    ''' share of 3 and aMod 1, so the last ticked driver gets 4.
    ''' </summary>
    Private Sub saveMultiDrivers()
        Try


            Dim pkgExp As New pkgExport(0, Nothing, 0, "", Nothing, Nothing, "", Nothing)
            Dim index As Integer
            Do
                For Each driv As ListViewItem In lvAvailableDrivers.CheckedItems
                    ' A skipped row still advances index, so index stays in step with the For Each
                    ' position.
                    If isAssignedDriver(lvAvailableDrivers.CheckedItems(index).SubItems(0).Text) Then
                        index += 1
                        Continue For
                    End If
                    ' pkg refers to the same object as pkgExp, so the fields set on pkg are what
                    ' addpkgexportDriver saves.
                    Dim pkg As pkgExport = pkgExp
                    pkg.exportid = expID
                    pkg.pkgDrivers = New pkgReExportDriver(lvAvailableDrivers.CheckedItems(index).SubItems(0).Text, lvAvailableDrivers.CheckedItems(index).SubItems(1).Text, lvAvailableDrivers.CheckedItems(index).SubItems(2).Text, "", Nothing, "", Nothing)
                    If chkbxDivideEqually.Checked Then
                        pkg.quantity = txtQuantity.Text
                        ' The last ticked driver takes the equal share plus the remainder aMod.
                        If index = lvAvailableDrivers.CheckedItems.Count - 1 Then
                            pkg.quantity = CInt(txtQuantity.Text) + aMod
                        End If

                    Else
                        pkg.quantity = lvAvailableDrivers.CheckedItems(index).SubItems(3).Text
                    End If


                    ' fill_Listview reloads lvDrivers after each save, and isAssignedDriver reads
                    ' that list for the rows that follow.
                    If pkgExp.addpkgexportDriver = True Then

                        fill_Listview()
                        lblSaveResults.Text = "Save Successful"
                        worker.Start()
                    Else

                        lblMessage.Text = "Save Unsuccessful"
                        worker.Start()

                    End If

                    pkg = Nothing
                    index += 1

                Next
            Loop Until index = lvAvailableDrivers.CheckedItems.Count

        Catch ex As Exception
            lblMessage.Text = "Save Unsuccessful: " & ex.Message
            worker.Start()
        End Try

    End Sub

    ''' <summary>
    ''' Matches against the fifth column of lvDrivers, where fill_Listview puts the driver id; rows
    ''' with fewer columns are skipped, and an empty list gives False.
    ''' </summary>
    Private Function isAssignedDriver(ByVal driverId As String) As Boolean
        For Each item As ListViewItem In lvDrivers.Items
            If item.SubItems.Count > 4 AndAlso item.SubItems(4).Text = driverId Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Saves the single driver chosen in cboDrivers with the typed quantity; if the selected item
    ''' is not a pkgReExportDriver, DirectCast throws and the empty Catch ends the method with no
    ''' message.
    ''' </summary>
    Private Sub saveInfo()
        Try
            Dim pkgExp As New pkgExport(expID, Nothing, 0, "", Nothing, Nothing, "", New pkgReExportDriver(DirectCast(cboDrivers.SelectedItem, pkgReExportDriver).driverid, "", "", "", Nothing, "", Nothing))
            pkgExp.quantity = txtQuantity.Text
            If pkgExp.addpkgexportDriver = True Then
                lblSaveResults.Text = "Save Successful"
                worker.Start()
                ' With divide-equally on, the panel stays open in Save mode so the next driver can
                ' be added with the same share; otherwise the form returns to Add mode and the
                ' inputs are cleared.
                If chkbxDivideEqually.Checked = False Then
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "&Exit"
                    lvDrivers.Enabled = True
                    cleaner()
                Else
                    btnAdd.Text = "&Save"
                    btnExit.Text = "&Cancel"
                    lvDrivers.Enabled = False
                    pnlMain.Enabled = True

                End If
                fill_Listview()
                btnDelete.Enabled = False
            Else
                lblMessage.Text = "Save Unsuccessful"
                worker.Start()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Changes the quantity for drivID on this export. On failure it exits early and leaves the
    ''' panel in its editing state.
    ''' </summary>
    Private Sub updateInfo()
        Try
            Dim pkgExp As New pkgExport(expID, Nothing, 0, "", Nothing, Nothing, "", New pkgReExportDriver(drivID, "", "", "", Nothing, "", Nothing))
            pkgExp.quantity = txtQuantity.Text
            If pkgExp.editpkgexportDriver = True Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
                Exit Sub
            End If
            lvDrivers.Enabled = True
            fill_Listview()
            worker.Start()
            If chkbxDivideEqually.Checked = False Then
                cleaner()
            End If

            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds lvDrivers from the saved assignments in the column order name, vehicle, licence,
    ''' quantity, driver id. It then sums the quantities: with a total of 100 and rows of 30 and 45,
    ''' the listed total is 75 and 25 is left. A non-numeric lblExpQty throws and the rest of the
    ''' method is skipped.
    ''' </summary>
    Private Sub fill_Listview()
        Try
            Dim count As Integer = 0
            Dim _exp As New pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)
            lvDrivers.Items.Clear()
            Dim declarations As ArrayList = _exp.selectpkgDriver(CInt(expID))
            For Each driver As pkgReExportDriver In declarations
                Dim lsvitem As New ListViewItem(driver.drivername.ToString())
                With lsvitem.SubItems
                    .Add(driver.vehiclenumber)
                    .Add(driver.licensenumber)
                    .Add(driver.pkgExp.quantity)
                    .Add(driver.driverid)

                End With
                lvDrivers.Items.Add(lsvitem)
                count += driver.pkgExp.quantity
            Next
            lblTotalQuantity.Text = count.ToString
            lblQtyLeft.Text = CInt(lblExpQty.Text) - count
            ' While divide-equally is on, the panel and captions are left as they are so entry of
            ' several drivers can continue.
            If chkbxDivideEqually.Checked = False Then
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Ticks each available driver whose column 0 equals a saved driverid and copies the saved
    ''' quantity into column 3. lblQtySelected gets the number of matches, not a quantity sum. It
    ''' must run after loadDriversList, because SetObjects rebuilds the rows and their ticks.
    ''' </summary>
    Private Sub loadExportDriversList()
        Dim _exp As New pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)
        Try
            Dim index As Integer = 0
            Dim drivCount As Integer = 0
            Dim _drivs As New logcompanyvehicle(0, "", Nothing, "", "", Nothing, "", "", "", "", Nothing, "", "", 0, "", Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", "", Nothing, "", "", "", Nothing, False, Nothing, 1, "", Nothing)

            Dim declarations As ArrayList = _exp.selectpkgDriver(CInt(expID))
            If declarations.Count > 0 Then


                For index = 0 To lvAvailableDrivers.Items.Count - 1


                    For Each driver As pkgReExportDriver In declarations

                        If driver.driverid = lvAvailableDrivers.Items(index).SubItems(0).Text Then
                            lvAvailableDrivers.Items(index).Checked = True
                            lvAvailableDrivers.Items(index).SubItems(3).Text = driver.pkgExp.quantity
                            drivCount += 1

                        End If

                    Next


                Next
            End If
            lblQtySelected.Text = drivCount
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills lvDrivers from selectpkgexportDrivers in the column order name, vehicle, licence,
    ''' driver id, export id. With exactly one row, that row is shown in the combo and drivID takes
    ''' its fifth column.
    ''' </summary>
    Private Sub fill_HouseListview()
        Try

            lvDrivers.Items.Clear()
            Dim _exp As New pkgExport(expID, Nothing, 0, "", Nothing, Nothing, "", Nothing)
            Dim declarations As ArrayList = _exp.selectpkgexportDrivers
            If declarations Is Nothing OrElse declarations.Count = 0 Then
                Exit Sub
            End If

            For Each export As pkgExport In declarations
                Dim lsvitem As New ListViewItem(export.pkgDrivers.drivername)
                With lsvitem.SubItems
                    .Add(export.pkgDrivers.vehiclenumber)
                    .Add(export.pkgDrivers.licensenumber)
                    .Add(export.pkgDrivers.driverid)
                    .Add(export.exportid)
                End With
                lvDrivers.Items.Add(lsvitem)

            Next
            If lvDrivers.Items.Count = 1 Then
                Dim item As ListViewItem = lvDrivers.Items(0)
                cboDrivers.Text = item.Text
                drivID = item.SubItems(4).Text
                item = Nothing
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deletes by drivID alone, with export id 0. A return of 0 counts as failure, and the form is
    ''' reset to Add mode either way.
    ''' </summary>
    Private Sub deleteInfo()
        Dim DrivenExport As New pkgExport(0, Nothing, 0, "", Nothing, Nothing, "", New pkgReExportDriver(drivID, "", "", "", Nothing, "", Nothing))
        If DrivenExport.deletepkgexportDriver = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        lvDrivers.Enabled = True
        fill_Listview()
        cleaner()
        pnlMain.Enabled = False

        btnAdd.Text = "&Add"

        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub


    ''' <summary>
    ''' Empties the driver combo and the quantity box, then refills the combo.
    ''' </summary>
    Private Sub cleaner()
        cboDrivers.Items.Clear()
        loadDrivers()
        txtQuantity.Text = ""
    End Sub

    Private Sub loadDrivers()
        Dim _Drivers As New loadsticombos()
        _Drivers.loadPkgDrivers(cboDrivers)

    End Sub

    ''' <summary>
    ''' lvAvailableDrivers is a BrightIdeasSoftware ObjectListView fed model objects, so SetObjects
    ''' replaces every row and clears existing ticks.
    ''' </summary>
    Private Sub loadDriversList()
        Dim _availableDrivers As New ArrayList
        Dim _driver As New pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)

        _availableDrivers = _driver.selectpkgDrivers
        lvAvailableDrivers.SetObjects(_availableDrivers)

    End Sub


    ''' <summary>
    ''' Works as a state machine on the caption, so each Case string must match the caption exactly,
    ''' including the access-key ampersand. Add and Edit open the panel and lock lvDrivers; Update
    ''' does nothing here; Save runs saveMultiDrivers.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvDrivers.Enabled = False

            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvDrivers.Enabled = False

            Case "&Update"

            Case "&Save"
                saveMultiDrivers()
        End Select
    End Sub

    ''' <summary>
    ''' Clears both status labels and stops the timer, so each message stays up for one timer
    ''' interval.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblMessage.Text = ""
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' Only the exact caption "E&amp;xit" closes the form; any other caption, including "&amp;Exit"
    ''' as set by saveInfo, cancels and resets the panel.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()
                driverQty = 0
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvDrivers.Enabled = True
                btnDelete.Enabled = False
        End Select

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        lvDrivers.Items.Clear()
    End Sub


    ''' <summary>
    ''' Reads the selected row in fill_Listview's layout: column 3 is the quantity and column 4 the
    ''' driver id. A click with nothing selected throws on SelectedItems(0) and the empty Catch
    ''' ignores it.
    ''' </summary>
    Private Sub lvDrivers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvDrivers.Click
        Try
            Dim item As ListViewItem = lvDrivers.SelectedItems(0)
            cboDrivers.Text = item.Text
            txtQuantity.Text = item.SubItems(3).Text
            drivID = item.SubItems(4).Text
            driverQty = item.SubItems(3).Text

            item = Nothing
            btnDelete.Enabled = True


            pnlMain.Enabled = False
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' deleteInfo already refreshes the list; the timer is started so the result message clears.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
            fill_Listview()
            worker.Start()
        End If
    End Sub

    ''' <summary>
    ''' Goes straight to Update mode; btnAdd_Click has no action for that caption.
    ''' </summary>
    Private Sub lvDrivers_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvDrivers.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            btnExit.Text = "&Cancel"
            lvDrivers.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkAddNewDriver_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkAddNewDriver.LinkClicked
        pkgSetExpDrivers.ShowDialog()
    End Sub

    ''' <summary>
    ''' The driver combo is reloaded on every click.
    ''' </summary>
    Private Sub cboDrivers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDrivers.Click
        loadDrivers()
    End Sub



    ''' <summary>
    ''' Left = declared total − (listed total − selected row's old quantity) − typed quantity.
    ''' Example: 100 − (75 − 30) − 40 = 15. Text that is not a number throws, and the label keeps
    ''' its old value.
    ''' </summary>
    Private Sub txtQuantity_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQuantity.KeyUp
        Try
            lblQtyLeft.Text = CInt(lblExpQty.Text) - ((CInt(lblTotalQuantity.Text)) - driverQty) - CInt(txtQuantity.Text)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Splits the declared total over nudNoDrivers: 10 over 3 gives a share of 3 and a remainder of
    ''' 1, which is shown in pnlPlus. With a divisor of 0 the Decimal division throws
    ''' DivideByZeroException, and the Catch leaves the share and aMod unchanged.
    ''' </summary>
    Private Sub equalQuantityCalc()
        Try
            If chkbxDivideEqually.Checked Then
                txtQuantity.Text = Math.Truncate(CDec(lblExpQty.Text) / CInt(nudNoDrivers.Value))
                aMod = CInt(CDec(lblExpQty.Text) Mod CInt(nudNoDrivers.Value))

                If aMod > 0 Then
                    pnlPlus.Visible = True
                    lblPlus.Text = aMod
                Else
                    pnlPlus.Visible = False
                    lblPlus.Text = 0

                End If


            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub nudNoDrivers_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudNoDrivers.ValueChanged
        equalQuantityCalc()
    End Sub

    Private Sub nudNoDrivers_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles nudNoDrivers.KeyUp
        equalQuantityCalc()
    End Sub

    ''' <summary>
    ''' Clicks btnAdd automatically when divide-equally is on or the typed quantity is over 10.
    ''' Empty text counts as 0, and text that is not a number throws and is ignored.
    ''' </summary>
    Private Sub cboDrivers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDrivers.SelectedIndexChanged
        Try
            If chkbxDivideEqually.Checked = True Or CInt(IIf(txtQuantity.Text = "", 0, txtQuantity.Text)) > 10 Then
                btnAdd.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkReport_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkReport.LinkClicked
        Dim reexportreports As New UIReExportRpt(lbldeclareNo.Text, expID)
        reexportreports.ShowDialog()
    End Sub

    ''' <summary>
    ''' The available drivers are loaded before loadExportDriversList ticks the saved ones.
    ''' </summary>
    Private Sub UIAddReExportDrivers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lvAvailableDrivers.HoverSelection = False
        loadDriversList()
        loadExportDriversList()
    End Sub


    Private Sub chkbxDivideEqually_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxDivideEqually.CheckedChanged
        equalQuantityCalc()
    End Sub

    ''' <summary>
    ''' Setting nudNoDrivers raises its ValueChanged event, so the equal share is worked out again
    ''' on every tick or untick. A count above the control's Maximum throws and is ignored.
    ''' </summary>
    Private Sub lvAvailableDrivers_ItemChecked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvAvailableDrivers.ItemChecked
        Try
            nudNoDrivers.Value = lvAvailableDrivers.CheckedItems.Count
            lblQtySelected.Text = lvAvailableDrivers.CheckedItems.Count

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rejects an empty Qty edit. Otherwise the new value plus the ticked sum, minus this row's old
    ''' value if it is ticked, must not exceed the declared total. Example: total 100, ticked sum 80
    ''' with this row at 20, new value 50 gives 110 and is reset to 0. The row ends ticked only if
    ''' its final value is positive.
    ''' </summary>
    Private Sub lvAvailableDrivers_CellEditFinishing(ByVal sender As System.Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvAvailableDrivers.CellEditFinishing
        If e.Column.AspectName = "Qty" Then

            If e.NewValue.ToString() = String.Empty Then
                e.Cancel = True
                Exit Sub
            End If


        End If
        calcListTotalQtySelected()
        Dim oldQty As Decimal = 0
        If e.ListViewItem.Checked Then
            oldQty = CDec(e.ListViewItem.SubItems(3).Text)
        End If
        If e.NewValue + CInt(lblQtySelected.Text) - oldQty > CInt(lblExpQty.Text) Then

            e.NewValue = 0
            e.ListViewItem.Checked = False
        Else

            btnAdd.Enabled = True

        End If
        If e.NewValue > 0 Then
            e.ListViewItem.Checked = True
        Else
            e.ListViewItem.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Sums column 3 of the ticked rows; a value that is not a number throws, and the label is not
    ''' updated.
    ''' </summary>
    Private Sub calcListTotalQtySelected()
        Try
            Dim totalQty As Integer = 0
            Dim i As Integer = 1
            For Each drvr As ListViewItem In lvAvailableDrivers.CheckedItems

                totalQty += CDec(drvr.SubItems(3).Text)

            Next

            lblQtySelected.Text = totalQty

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same load order as Load, so the saved ticks are applied to the fresh rows.
    ''' </summary>
    Private Sub lnkRefreshList_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkRefreshList.LinkClicked
        loadDriversList()
        loadExportDriversList()
    End Sub

    ''' <summary>
    ''' Left = declared total − drivers × typed share. Example: 100 − 3 × 33 = 1. When typing, the
    ''' KeyUp handler also writes this label with its own formula.
    ''' </summary>
    Private Sub txtQuantity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQuantity.TextChanged
        Try
            lblQtyLeft.Text = CInt(IIf(lblExpQty.Text = "", 0, lblExpQty.Text)) - (nudNoDrivers.Value * CInt(txtQuantity.Text))

        Catch ex As Exception
        End Try
    End Sub

    Private Sub UIAddReExportDrivers_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        lvAvailableDrivers.HoverSelection = False
    End Sub

    ''' <summary>
    ''' Rows whose model already has a saved quantity above 0 are drawn in blue; the model must be a
    ''' pkgReExportDriver.
    ''' </summary>
    Private Sub lvAvailableDrivers_FormatRow(ByVal sender As System.Object, ByVal e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvAvailableDrivers.FormatRow

        Try
            Dim _exports As New pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)
            If lvAvailableDrivers.Items.Count > 0 Then
                ' formatting the rows for already selected drivers
                _exports = DirectCast(e.Model, pkgReExportDriver)
                If _exports.pkgExp.quantity > 0 Then
                    e.Item.ForeColor = Color.Blue
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the same blue marking to the Qty cell only.
    ''' </summary>
    Private Sub lvAvailableDrivers_FormatCell(ByVal sender As System.Object, ByVal e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvAvailableDrivers.FormatCell
        If e.Column.AspectName = "Qty" Then

            Dim _exports As New pkgReExportDriver(0, "", "", "", Nothing, "", Nothing)
            _exports = DirectCast(e.Model, pkgReExportDriver)

            ' Do some aspect specific formatting
            If _exports.pkgExp.quantity > 0 Then
                e.SubItem.ForeColor = Color.Blue
            End If

        End If

    End Sub
End Class
