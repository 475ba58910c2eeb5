' Lets the user fold one or more freight charges into a single kept charge, for the currency
' picked in cboCurrency. On load, currencies are filled in, a default currency is selected, and
' two list views are filled with the same charge list, each row holding a name and a charge id.
' Ticking a keep row removes that charge from lvMerge so it cannot be merged into itself, and
' ticking merge rows enables Button1. Button1 then merges each ticked merge charge into the single
' kept one. loadLists rebuilds both lists afterwards.
Imports LansaVex

Public Class UIMergeCharges
    ''' <summary>
    ''' Id of the single ticked lvKeep row, read from its second column just before merging.
    ''' </summary>
    Dim ClKeepID As Integer = 0
    ''' <summary>
    ''' Id of the merge row currently being merged, overwritten for each ticked row in turn.
    ''' </summary>
    Dim ClMergeID As Integer = 0
    Dim chargeid As Integer
    Dim ClTitle As String
    ''' <summary>
    ''' Holds whichever charge list was fetched most recently; each fill method replaces it.
    ''' </summary>
    Dim _ar As ArrayList
    Dim Alp As Char = Nothing
    ''' <summary>
    ''' Currency filter passed to selectAllcharges; it stays 0 until
    ''' cboCurrency_SelectedIndexChanged stores a selected currency's id.
    ''' </summary>
    Private CurrencyId As Integer
    Private Sub UIMergeClients_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    Private Sub UIMergeProjects_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadcurrencies()
        ' The placeholder is replaced by the result of selectcurrency. If that call fails, the
        ' error is ignored, so the form still opens and fills its lists.
        Dim selectedcurrency As New LansaVex.currency(0, "")
        Try
            selectedcurrency = selectedcurrency.selectcurrency
            cboCurrency.Text = selectedcurrency.currencyname
        Catch ex As Exception

        End Try
        ' Both lists are filled after the currency is set, because setting cboCurrency.Text can
        ' select the matching item and so set CurrencyId first.
        fill_ListviewKeep()
        fill_ListviewMerge()
    End Sub

    Private Sub loadcurrencies()
        Dim stiload As New loadsticombos
        stiload.loadfreightcurrencies(cboCurrency)
    End Sub

    ''' <summary>
    ''' Rebuilds lvKeep from all charges for CurrencyId, one row per charge, with the id as subitem
    ''' 1. A Nothing result leaves the list empty, and errors are shown in a message box.
    ''' </summary>
    Private Sub fill_ListviewKeep()
        Dim counter As Integer = 0
        ' The empty charge object only serves to call selectAllcharges.
        Dim charge As New LansaVex.charge(0, "", "", 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
        Dim listviewIt As ListViewItem
        lvKeep.Items.Clear()
        Try
            _ar = charge.selectAllcharges(CurrencyId)
            If _ar Is Nothing Then Exit Sub
            For Each tempcharge As LansaVex.charge In _ar
                listviewIt = New ListViewItem(tempcharge.chargename.ToString)
                With listviewIt.SubItems
                    .Add(tempcharge.chargeid)
                End With
                lvKeep.Items.Add(listviewIt)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Merge Charges")
        End Try
    End Sub

    ''' <summary>
    ''' Fills lvKeep the same way as fill_ListviewKeep, but any exception is dropped without a
    ''' message.
    ''' </summary>
    Private Sub fill_ListviewKeepByLetter()
        Dim counter As Integer = 0
        Dim charge As New LansaVex.charge(0, "", "", 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
        Dim listviewIt As ListViewItem
        lvKeep.Items.Clear()
        Try
            _ar = charge.selectAllcharges(CurrencyId)
            For Each tempcharge As LansaVex.charge In _ar
                listviewIt = New ListViewItem(tempcharge.chargename.ToString)
                With listviewIt.SubItems
                    .Add(tempcharge.chargeid)
                End With
                lvKeep.Items.Add(listviewIt)
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors fill_ListviewKeep for lvMerge, so both lists start with identical rows and ids.
    ''' </summary>
    Private Sub fill_ListviewMerge()
        Dim charge As New LansaVex.charge(0, "", "", 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
        Dim listviewIt As ListViewItem
        lvMerge.Items.Clear()
        Try
            _ar = charge.selectAllcharges(CurrencyId)
            If _ar Is Nothing Then Exit Sub
            Dim counter As Integer
            counter = 0
            For Each tempcharge As LansaVex.charge In _ar
                listviewIt = New ListViewItem(tempcharge.chargename.ToString)

                With listviewIt.SubItems
                    .Add(tempcharge.chargeid)
                End With
                lvMerge.Items.Add(listviewIt)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Merge Charges")
        End Try
    End Sub

    ''' <summary>
    ''' Fills lvMerge like fill_ListviewMerge, but exceptions are dropped silently.
    ''' </summary>
    Private Sub fill_ListviewMergeByLetter()
        Dim charge As New LansaVex.charge(0, "", "", 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
        Dim listviewIt As ListViewItem
        lvMerge.Items.Clear()
        Try
            _ar = charge.selectAllcharges(CurrencyId)
            Dim counter As Integer
            counter = 0
            For Each tempcharge As LansaVex.charge In _ar
                listviewIt = New ListViewItem(tempcharge.chargename.ToString)

                With listviewIt.SubItems
                    .Add(tempcharge.chargeid)
                End With
                lvMerge.Items.Add(listviewIt)
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking. Either way, the lvMerge row with the same id is
    ''' removed, and it returns only when the lists are reloaded. For example, ticking keep id 5
    ''' drops the merge row whose subitem reads "5".
    ''' </summary>
    Private Sub lvKeep_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvKeep.ItemChecked
        Try
            Dim i As Integer
            Dim a As String = e.Item.Text
            Dim aCode As Integer
            aCode = CInt(e.Item.SubItems(1).Text)
            For Each lv As ListViewItem In lvMerge.Items
                If lv.SubItems(1).Text = aCode Then
                    lv.Remove()
                End If
            Next
            ' Only one charge may be kept: checking a second clears every check and disables
            ' Merge.
            If lvKeep.CheckedItems.Count > 1 Then
                With lvKeep
                    ' Each Checked = False raises this handler again for that row, which again
                    ' removes any matching lvMerge row.
                    For i = 0 To .Items.Count - 1
                        .Items(i).Checked = False
                    Next
                End With
                Button1.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After a Yes confirmation, the merge needs at least one ticked merge row and exactly one
    ''' ticked keep row. With no merge rows ticked, it returns quietly.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If MsgBox("Charges will be merged, cannot be reversed.", MsgBoxStyle.Question + vbYesNo, "Merge Charges") <> vbYes Then
            Else
                Dim i As Integer = 0

                If lvMerge.CheckedItems.Count = 0 Then
                    Exit Sub
                End If
                If lvKeep.CheckedItems.Count <> 1 Then
                    MsgBox("Tick one charge to keep.", MsgBoxStyle.Exclamation, "Merge Charges")
                    Exit Sub
                End If
                ' The id comes from subitem 1, the column the fill methods write chargeid into.
                ClKeepID = CInt(lvKeep.CheckedItems(0).SubItems(1).Text)
                Dim charge As New LansaVex.charge(0, "", "", 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
                Dim success As Boolean
                Do
                    ' i indexes CheckedItems alongside the For Each. With keep 3 and ticked merge
                    ' ids 7 and 9, MergeCharges(3,7) runs, then MergeCharges(3,9). i then reaches
                    ' 2, which equals the count, so the Do loop ends.
                    For Each lv As ListViewItem In Me.lvMerge.CheckedItems
                        With charge
                            ClMergeID = CInt(lvMerge.CheckedItems(i).SubItems(1).Text)
                            ' Each ticked charge is merged into ClKeepID in list order. The first
                            ' failure (MergeCharges shows it) stops here, earlier merges are not
                            ' undone, and the lists are rebuilt.
                            success = charge.MergeCharges(ClKeepID, ClMergeID)
                            If success = True Then
                            Else
                                loadLists()
                                Exit Sub
                            End If

                        End With
                        i = i + 1
                    Next
                Loop Until i = lvMerge.CheckedItems.Count
                ' Reached only when every merge succeeded; reloading then drops the merged charges
                ' if selectAllcharges no longer returns them.
                MsgBox("Merged", MsgBoxStyle.OkOnly)
                loadLists()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Merge Charges")
            loadLists()
        End Try
    End Sub

    ''' <summary>
    ''' Button1 is usable only while at least one merge row is ticked. Unticking the last one
    ''' disables it again.
    ''' </summary>
    Private Sub lvMerge_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvMerge.ItemChecked
        If lvMerge.CheckedItems.Count > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        loadLists()
    End Sub

    ''' <summary>
    ''' Reloads both lists for the current CurrencyId, clearing every tick.
    ''' </summary>
    Private Sub loadLists()
        fill_ListviewKeep()
        fill_ListviewMerge()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if wired elsewhere.
    ''' </summary>
    Private Sub cboGroup_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            loadLists()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cboAlphabets_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAlphabets.SelectedIndexChanged

    End Sub

    Private Sub cboAlphabets_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAlphabets.SelectionChangeCommitted

        ' Stores the first character of the chosen text in Alp.
        Alp = CChar(cboAlphabets.Text)

    End Sub

    ''' <summary>
    ''' Updates CurrencyId only; the lists show the new currency once loadLists runs, for example
    ''' through LinkLabel1. Items must be freightcurrency objects, as loaded by
    ''' loadfreightcurrencies, or the cast fails and the error is ignored.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            If cboCurrency.Text.Length > 0 Then
                CurrencyId = DirectCast(cboCurrency.SelectedItem, LansaVex.freightcurrency).freightcurrencyid
            End If
        Catch ex As Exception

        End Try

    End Sub


    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub
End Class
