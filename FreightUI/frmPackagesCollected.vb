' Looks up the packages filed under a house bill of lading and shows, for a chosen package, its
' delivery notes and how much of each item has been collected. Clicking OK, or pressing Enter in
' the house number box, turns the house number into an id and fills lvPackages, with delivered
' packages shown in red. Clicking a package, or arrowing through the list, stores its id in
' _packageid and calls listItems, which rebuilds lvItems and the totals from that id. _packageid
' is the state shared between the package list and the item list.
Imports LansaVex
Public Class frmPackagesCollected
    Dim _norrarixid As Integer
    Dim _packageid As Integer
    ''' <summary>
    ''' pkgQty and TotDel are running sums that listItems sets back to zero on each call.
    ''' </summary>
    Dim pkgQty As Integer = 0
    Dim TotDel As Integer = 0
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtHouseNumber.Text = "" Then
            MsgBox("Please enter House Bill of Lading Number", MsgBoxStyle.Information, "House BL")
            Exit Sub
        End If
        Dim pkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0,
                               "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, Nothing, "", 0)
        Dim h As New norrarix(0, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing,
                                True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing,
                                Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

        Try
            ' The lists are cleared before the lookup, so a failed lookup leaves no previous
            ' results on screen.
            lvPackages.Items.Clear()
            txtNotes.Text = ""
            lvItems.Items.Clear()
            lblTotDel.Text = ""
            lblTotQty.Text = ""
            ' The house number is trimmed, so stray spaces typed around it do not break the
            ' lookup.
            _norrarixid = h.selecthouseid(Trim(txtHouseNumber.Text))

            Dim al As ArrayList = pkg.selectpackagebyhouseid(_norrarixid)
            If Not al Is Nothing Then
                For Each p As package In al
                    Dim lvr As New ListViewItem(CStr(p.packageid))
                    With lvr.SubItems
                        .Add(p.description)

                        If p.packagestatus = "Delivered" Then
                            lvr.BackColor = Color.Red
                            ' The click handler spots delivered packages by this suffix on the
                            ' description text, not by packagestatus, so the suffix must stay as
                            ' it is.
                            lvr.SubItems(1).Text = lvr.SubItems(1).Text + "  (Delivered)"
                        End If
                    End With
                    lvPackages.Items.Add(lvr)
                Next

                ' With exactly one package, it is checked and its id stored, but its items are not
                ' listed until the user clicks it.
                If lvPackages.Items.Count = 1 Then
                    Dim sub1 As ListViewItem = lvPackages.Items(0)
                    _packageid = sub1.Text
                    sub1.Checked = True
                End If
            Else
                MsgBox("The packages could not be loaded", MsgBoxStyle.Exclamation, "House BL")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "House BL")
        End Try

    End Sub

    Private Sub lvPackages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvPackages.Click

        Dim pkid As Integer
        Dim pkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0,
                               "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, Nothing, "", 0)
        Try
            ' SelectedItems(0) throws when nothing is selected; this Try swallows that error and
            ' leaves the notes box empty or unchanged.
            Dim lvd As ListViewItem = lvPackages.SelectedItems(0)
            pkid = lvd.Text
            txtNotes.Text = pkg.deliverynotes(pkid)
        Catch ex As Exception

        End Try

        Try
            Dim pk As New package(0, Nothing, Nothing, "", "", "", 0, "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0,
                               "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, Nothing, "", 0)
            Dim i As New item(0, "", 0, "", Nothing, Nothing, "", 0, Nothing, "", "", "", 0)
            Dim lvr As ListViewItem = lvPackages.SelectedItems(0)
            _packageid = lvr.Text
            ' A delivered package brings a warning and is unchecked and deselected, yet its items
            ' are still listed below.
            If lvr.SubItems(1).Text.Contains("(Delivered)") Then
                MsgBox("Package has been delivered!", MsgBoxStyle.Information, "Delivered")
                lvr.Checked = False
                lvr.Selected = False
            End If

            Dim al As ArrayList = pk.selectdeliverynotebypkgid(_packageid)
            listItems()
        Catch ex As Exception
            ' The error is shown only while a package is selected, so a click that leaves no
            ' selection fails without a message.
            If lvPackages.SelectedItems.Count > 0 Then
                lvItems.Items.Clear()
                lblTotDel.Text = ""
                lblTotQty.Text = ""
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Items")
            End If
        End Try

    End Sub

    Private Sub listItems()
        pkgQty = 0
        TotDel = 0
        Dim i As New item(0, "", 0, "", Nothing, Nothing, "", 0, Nothing, "", "", "", 0)
        lvItems.Items.Clear()
        Dim ali As ArrayList = i.selectitembypkgid(_packageid)
        If ali Is Nothing Then
            MsgBox("The items could not be loaded", MsgBoxStyle.Exclamation, "Items")
            ' An empty list takes the place of the failed result, so the totals below still show 0
            ' instead of stale values.
            ali = New ArrayList()
        End If
        For Each i In ali
            Dim lvr As New ListViewItem(i.name)
            With lvr.SubItems
                .Add(i.Quantity)
                .Add(i.Qtycollected)
                ' Remaining quantity is ordered minus collected; for example, 10 ordered and 4
                ' collected shows 6.
                .Add(i.Quantity - i.Qtycollected)
                .Add(i.LastDateCollected)
                .Add(i.Itemid)
            End With
            pkgQty = pkgQty + i.Quantity
            TotDel = TotDel + i.Qtycollected
            lvItems.Items.Add(lvr)
        Next
        lblTotDel.Text = TotDel
        lblTotQty.Text = pkgQty
    End Sub

    Private Sub lvPackages_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvPackages.KeyUp
        ' KeyUp fires after the arrow key has moved the selection, so the click handler reads the
        ' newly selected package.
        If (e.KeyCode = Keys.Down) Or (e.KeyCode = Keys.Up) Then
            lvPackages_Click(sender, e)
        End If
    End Sub

    Private Sub txtHouseNumber_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHouseNumber.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter runs the same lookup as clicking OK, including its empty-input check.
            btnOK.PerformClick()
        End If
    End Sub
End Class
