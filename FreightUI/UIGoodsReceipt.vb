' Runs the goods-receipt screen: the user picks a consignee, sees that consignee's packages, opens
' one to list its items, and then records item collections or clears fully collected packages.
' State passes through two fields: _norrarixid is set when a consignee is chosen and _packageid
' when a package is picked, and later queries read them, so a consignee must be selected before
' packages and a package before items. The caption of btnSave doubles as a mode switch: listItems
' and lvPackages_Click set it to "&Deliver" or "&Clear Package", and btnSave_Click branches on
' that exact text.
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIGoodsReceipt
    Private mycon As New conn
    ''' <summary>
    ''' Id of the package whose items are shown; set from the package row's text, which holds the
    ''' package id.
    ''' </summary>
    Private _packageid As Integer
    ''' <summary>
    ''' Id of the selected consignee; stays 0 until a consignee is chosen, so queries keyed on it
    ''' return that consignee's data only after selection.
    ''' </summary>
    Private _norrarixid As Integer
    ''' <summary>
    ''' Totals over the current package's items, rebuilt by each listItems call; equal totals mean
    ''' every item has been fully collected.
    ''' </summary>
    Private pkgQty As Integer = 0
    Private TotDel As Integer = 0

    Private Sub UIGoodsReceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            loadclients()
        Catch ex As Exception
        End Try

    End Sub

    Public Sub loadclients()

        Dim sticombos As New loadsticombos
        sticombos.loadclients4PkgReceived(cboConsignees)

    End Sub

    ''' <summary>
    ''' Adds a row holding myUserFullName to dtUser; each call appends another row rather than
    ''' replacing the existing one.
    ''' </summary>
    Public Sub user()
        Dim mydatarow As DataRow
        Try
            mydatarow = dsFreight.Tables("dtUser").NewRow
            mydatarow("username") = myUserFullName
            dsFreight.dtUser.Rows.Add(mydatarow)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    Private Sub cboConsignees_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConsignees.SelectionChangeCommitted
        Dim mypkg As New package
        btnNote.Enabled = True
        btnNote.Text = "&Print Note"
        txtComments.Clear()
        dtpCollectionDate.Value = Now
        Try
            ' A selected item that is not a norrarix makes CType throw, and the Catch below
            ' reports it in a message box.
            _norrarixid = CType(cboConsignees.SelectedItem, norrarix).norrarixid
            lvPackages.Items.Clear()
            Dim pkglist As ArrayList = mypkg.selectpackagebyhouseid(_norrarixid)

            If pkglist IsNot Nothing Then

                For Each mypackage As package In pkglist
                    ' The row text is the package id; lvPackages_Click, listItems and
                    ' btnSave_Click read it back through .Text.
                    Dim lvitem As New ListViewItem(mypackage.packageid)
                    With lvitem.SubItems
                        .Add(mypackage.Description)

                        ' Delivered packages are marked by a red background and a "(Delivered)"
                        ' suffix. Other handlers recognise them by that suffix or by
                        ' the red colour, so both markers must stay.
                        If mypackage.packagestatus = "Delivered" Or mypackage.packagestatus.ToLower = "Rececived by client".ToLower Then
                            lvitem.BackColor = Color.Red
                            lvitem.SubItems(1).Text = lvitem.SubItems(1).Text + "  (Delivered)"
                        End If
                    End With
                    lvPackages.Items.Add(lvitem)
                Next

                ' With a single package, its id is taken at once so comments can be entered
                ' without clicking the row, but its items are not listed until the row is clicked.
                If lvPackages.Items.Count = 1 Then
                    With lvPackages.Items(0)
                        _packageid = .Text
                        txtComments.Enabled = True
                    End With
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Packages")
        End Try

    End Sub

    Private Sub btnNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNote.Click
        Dim mini As New UIPackageItemCollection(_norrarixid)
        mini.Show(MainForm1)
    End Sub

    ''' <summary>
    ''' Handles both Click and SelectedIndexChanged. When the selection becomes empty,
    ''' SelectedItems(0) throws and the empty Catch ends the handler silently; the same happens
    ''' after .Selected = False below re-raises SelectedIndexChanged.
    ''' </summary>
    Private Sub lvPackages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvPackages.Click, lvPackages.SelectedIndexChanged

        Try
            txtComments.Enabled = True
            Dim mypackage As New package
            Dim myitem As New item

            With lvPackages.SelectedItems(0)
                _packageid = .Text
                If .SubItems.Item(1).Text.EndsWith("(Delivered)") Then
                    MsgBox("Package has been delivered!", MsgBoxStyle.Information, "Delivered")
                    .Checked = False
                    .Selected = False
                    btnSave.Enabled = False
                Else
                    btnSave.Enabled = True
                End If

            End With

            ' When several delivery notes exist, each overwrites the fields, so the last one
            ' returned is what is shown.
            Dim mylist1 As ArrayList = mypackage.selectdeliverynotebypkgid(_packageid)

            For Each deliverynote As package In mylist1
                txtComments.Text = deliverynote.DeliveryComment
                dtpCollectionDate.Value = deliverynote.DeliveryDate
            Next
            listItems()
            ' A package with no items counts as fully collected, so it goes straight to clear
            ' mode.
            If lvItems.Items.Count = 0 Then btnSave.Text = "&Clear Package"
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds lvItems for _packageid. Columns are: remaining quantity (the row text), name,
    ''' quantity, collected, remaining again, last collection date, item id. Example: Quantity 10
    ''' with 4 collected gives 6 in both remaining columns. btnSave_Click reads the row text as the
    ''' amount to deliver and SubItems(4) and SubItems(6) as the limit and id, so the column order
    ''' must stay.
    ''' </summary>
    Private Sub listItems()
        pkgQty = 0
        TotDel = 0
        Dim myitem As New item
        lvItems.Items.Clear()
        Dim mylist As ArrayList = myitem.selectitembypkgid(_packageid)
        For Each myitems As item In mylist
            Dim lvitem As New ListViewItem(myitems.Quantity - myitems.Qtycollected)
            With lvitem.SubItems
                .Add(myitems.Name)
                .Add(myitems.Quantity)
                .Add(myitems.Qtycollected)
                .Add(myitems.Quantity - myitems.Qtycollected)
                .Add(myitems.LastDateCollected)
                .Add(myitems.Itemid)
            End With

            pkgQty += myitems.Quantity
            TotDel += myitems.Qtycollected

            lvItems.Items.Add(lvitem)
        Next

        lblTotDel.Text = TotDel
        lblTotQty.Text = pkgQty

        ' Example: items of 10 and 5, both fully collected, give 15 = 15, so the selected package
        ' is checked and the button switches to clear mode; an empty package gives 0 = 0 and does
        ' the same.
        If TotDel = pkgQty Then

            Dim k As Integer = 0
            For Each l As ListViewItem In lvPackages.SelectedItems
                If lvPackages.SelectedItems(k).Text = _packageid Then
                    With lvPackages.SelectedItems(k)
                        .Checked = True
                        txtComments.Enabled = True

                    End With
                    btnSave.Text = "&Clear Package"
                Else
                    With lvPackages.SelectedItems(k)
                        .Checked = False
                        txtComments.Enabled = True
                    End With
                    btnSave.Text = "&Deliver"
                End If
                k += 1
            Next

        Else
            btnSave.Text = "&Deliver"
        End If

    End Sub

    ''' <summary>
    ''' Sums quantity and collected across the package's items; a package with no items yields 0 = 0
    ''' and counts as collected.
    ''' </summary>
    Private Function allCollected(ByVal pkgid As Integer) As Boolean
        Dim myitem As New item
        Dim qty As Integer = 0
        Dim collected As Integer = 0
        For Each myitems As item In myitem.selectitembypkgid(pkgid)
            qty += myitems.Quantity
            collected += myitems.Qtycollected
        Next
        Return qty = collected
    End Function

    Private Sub companydetails()
        Dim cmd3 As New MySqlCommand
        Try
            ' The parameterless query fills dtCompanyDetails. The Finally closes the connection
            ' attached to the command, which is mycon._cn.
            If mycon.connect Then
                With cmd3
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd3
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)

        Catch ex As Exception
        Finally
            If cmd3.Connection IsNot Nothing Then cmd3.Connection.Close()
            cmd3.Dispose()
        End Try
    End Sub

    Private Sub deliverydetails()
        Dim cmd2 As New MySqlCommand

        Try
            If mycon.connect Then
                With cmd2
                    .Connection = mycon._cn
                    ' The stored procedure is keyed on _norrarixid, so this gives useful rows only
                    ' after a consignee has been selected.
                    .CommandText = "collectionnotes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", _norrarixid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd2
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtGoodsReceived)

        Catch ex As Exception
        Finally
            If cmd2.Connection IsNot Nothing Then cmd2.Connection.Close()
            cmd2.Dispose()
        End Try

    End Sub

    Private Sub lvPackages_ItemChecked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvPackages.ItemChecked
        Try
            ' Comment entry and the note button are enabled only while at least one package is
            ' checked.
            If lvPackages.CheckedItems.Count = 0 Then
                txtComments.Enabled = False
                btnNote.Enabled = False
            Else
                txtComments.Enabled = True
                btnNote.Enabled = True
            End If

            If lvPackages.CheckedItems.Count = 1 Then
                ' Unchecking a delivered package raises ItemChecked again, and that pass
                ' re-evaluates the counts above.
                If lvPackages.CheckedItems(0).SubItems(1).Text.EndsWith("(Delivered)") Then
                    lvPackages.CheckedItems(0).Checked = False
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboConsignees_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboConsignees.MouseHover
    End Sub

    Private Sub cboConsignees_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboConsignees.Click
        Try
            ' The list is reloaded on each click. An empty result shows a hint through
            ' ErrorProvider1, and a non-empty one clears it.
            loadclients()
        Catch ex As Exception
        End Try

        If cboConsignees.Items.Count = 0 Then
            ErrorProvider1.SetError(cboConsignees, "To see the importers, you have" & vbCrLf & "to change the HOUSE tracking" & vbCrLf & "status to RECEIVED BY CLIENT")
        Else
            ErrorProvider1.SetError(cboConsignees, "")
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Branches on the button caption; any caption other than these two does nothing.
        If btnSave.Text = "&Deliver" Then
            Try
                If MsgBox("Please confirm", vbOKCancel + vbInformation, "Delivery Confirmation") = MsgBoxResult.Ok Then
                    Dim myitem As New item

                    Dim i As Integer = 0

                    ' One For Each pass advances i to the item count, so the Do runs once; with no
                    ' items i stays 0, matches the count and the loop ends.
                    Do
                        For Each L As ListViewItem In lvItems.Items
                            ' Example: 6 remaining but 8 entered gives 6 < 8, so the row turns
                            ' green and the handler stops. Rows before it have already been
                            ' written by editItemsCollected.
                            If CInt(lvItems.Items(i).SubItems(4).Text) < CInt(lvItems.Items(i).Text) Then
                                MsgBox("Items to deleiver cannot be more than items left", MsgBoxStyle.Information, "Item Delivery")
                                lvItems.Items(i).BackColor = Color.LimeGreen
                                Exit Sub
                            End If
                            With myitem
                                ' The row text, the amount the user delivers now, is what is sent
                                ' as Qtycollected for this item.
                                .Qtycollected = lvItems.Items(i).Text
                                .Itemid = lvItems.Items(i).SubItems(6).Text
                                .LastDateCollected = dtpCollectionDate.Value.Date
                                .editItemsCollected()
                            End With
                            i += 1
                        Next
                    Loop Until (i = lvItems.Items.Count)
                    ' Reloads the items so the remaining quantities and the button mode reflect
                    ' the new collections.
                    listItems()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Item Delivery")
            End Try

        ElseIf btnSave.Text = "&Clear Package" Then
            Dim mypackage As New package
            Dim myhouse As New norrarix(_norrarixid)
            Try
                ' An empty comment needs confirmation and is then stored as "None"; any other
                ' comment is stored in upper case.
                If txtComments.Text = "" Then
                    If MsgBox("No comment entered, continue?", vbQuestion + vbYesNo, "Comment") = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If
                Dim i As Int16 = 0
                Do
                    For Each checkedpackage As ListViewItem In lvPackages.CheckedItems
                        ' Red packages are already delivered and are skipped, as are packages with
                        ' items still to collect. i still advances, so
                        ' it keeps indexing CheckedItems in step with the For Each.
                        If checkedpackage.BackColor <> Color.Red AndAlso allCollected(checkedpackage.Text) Then
                            ' The same package object is refilled and saved for each qualifying
                            ' checked package.
                            With mypackage
                                .packageid = lvPackages.CheckedItems.Item(i).Text
                                .Description = lvPackages.CheckedItems.Item(i).SubItems(1).Text.ToUpper
                                .norrarix = myhouse
                                If txtComments.Text = "" Then
                                    .DeliveryComment = "None"
                                Else
                                    .DeliveryComment = txtComments.Text.ToUpper
                                End If
                                .DeliveryDate = dtpCollectionDate.Value.Date
                                .addpackageReceived()
                            End With
                        End If
                        i += 1
                    Next

                Loop Until i = lvPackages.CheckedItems.Count
                ' Disabled after the pass; the button is enabled again when a package row that is
                ' not delivered is clicked.
                btnSave.Enabled = False

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Clear Package")
            End Try

        End If

    End Sub

End Class
