' Lets a user pick one client to keep and fold other clients into it. On load the keep list (an
' ObjectListView) and the merge list (a plain ListView of name and id) are both filled from
' selectclient. Checking a keep client records its id in ClKeepID and removes that client's row
' from the merge list, and a keep client must have a non-empty TIN. Ticking merge rows enables
' Button1, which after confirmation calls MergeClients once per ticked row with ClKeepID, then
' reloads both lists. TIN cells in the keep list can be edited in place and are saved through
' updateClientTIN.
Imports System.Windows.Forms
Imports BrightIdeasSoftware
Imports LansaVex
Public Class UIMergeClients


    ''' <summary>
    ''' Id of the single client chosen to keep; Nothing gives 0, meaning none, which Button1_Click
    ''' refuses. It is reset to 0 whenever more than one keep row is ticked.
    ''' </summary>
    Dim ClKeepID As Integer = Nothing
    Dim ClMergeID As Integer = Nothing
    Dim clientID As Integer
    Dim ClTitle As String
    ''' <summary>
    ''' Each fill method overwrites this with the clients it loaded.
    ''' </summary>
    Dim _ar As ArrayList
    ''' <summary>
    ''' Letter used by the by-letter fill methods and set from cboAlphabets; Nothing for a Char
    ''' gives ChrW(0).
    ''' </summary>
    Dim Alp As Char = Nothing

    Private Sub UIMergeClients_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Both lists are filled on load so the keep and merge sides start from the same client set.
    ''' </summary>
    Private Sub UIMergeProjects_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fill_ListviewKeep()
        fill_ListviewMerge()
    End Sub


    Private Sub fill_ListviewKeep()
        Dim I As Integer = Nothing

        Dim C1ientObj As New client(0, "", "", "", "", "", "", "", "", "", 0.0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0.0, False, "", "", Nothing, 0.0)

        ' lvKeep is only cleared here; the clients go to lvKeepClient, which is given the client
        ' objects rather than built rows.
        lvKeep.Items.Clear()

        Try
            '+ 1of2 Create array list object to hold client items
            _ar = C1ientObj.selectclient
            lvKeepClient.SetObjects(_ar)
        Catch ex As Exception
            MsgBox("Clients could not be loaded: " & ex.Message, MsgBoxStyle.Exclamation, "Merge clients")
        End Try

    End Sub

    ''' <summary>
    ''' Builds plain lvKeep rows as name, TIN, id, so the id sits in SubItems(2), which
    ''' lvKeep_ItemChecked reads. Errors are swallowed and leave the list empty or partly filled.
    ''' </summary>
    Private Sub fill_ListviewKeepByLetter()
        Dim I As Integer = Nothing

        Dim C1ientObj As New client(0, "", "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0)

        lvKeep.Items.Clear()

        Try
            '+ 1of2 Create array list object to hold client items
            _ar = C1ientObj.SelectAllClientsByLetter(Alp)


            '+ 2of2 Load list with data
            For Each C1ient As client In _ar

                Dim lvI As New ListViewItem(C1ient.name.ToString)

                With lvI.SubItems
                    .Add(C1ient.TIN)
                    .Add(C1ient.clientid)
                End With
                lvKeep.Items.Add(lvI)

            Next

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Merge rows are name then id, so SubItems(1) holds the id that Button1_Click and both keep
    ''' handlers compare against.
    ''' </summary>
    Private Sub fill_ListviewMerge()
        Dim I As Integer

        Dim C1ientObj As New client(0, "", "", "", "", "", "", "", "", "", 0.0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0.0, False, "", "", Nothing, 0.0)

        lvMerge.Items.Clear()

        Try
            '+ 1of2 Create array list object to hold client items
            _ar = C1ientObj.selectclient

            '+ 2of2 Load list with data
            I = 0
            For Each C1ient As client In _ar

                Dim lvI As New ListViewItem(C1ient.name.ToString)
                With lvI.SubItems
                    .Add(C1ient.clientid)

                End With
                lvMerge.Items.Add(lvI)


            Next

        Catch ex As Exception
            MsgBox("Clients could not be loaded: " & ex.Message, MsgBoxStyle.Exclamation, "Merge clients")
        End Try

    End Sub

    ''' <summary>
    ''' Same row layout as fill_ListviewMerge but limited to the clients returned for Alp; a failure
    ''' leaves the list as far as it got, with no message.
    ''' </summary>
    Private Sub fill_ListviewMergeByLetter()
        Dim I As Integer

        Dim C1ientObj As New client(0, "", "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0)

        lvMerge.Items.Clear()

        Try
            '+ 1of2 Create array list object to hold client items
            _ar = C1ientObj.SelectAllClientsByLetter(Alp)


            '+ 2of2 Load list with data
            I = 0
            For Each C1ient As client In _ar

                Dim lvI As New ListViewItem(C1ient.name.ToString)
                With lvI.SubItems
                    .Add(C1ient.clientid)

                End With
                lvMerge.Items.Add(lvI)
            Next

        Catch ex As Exception
        End Try

    End Sub

    Private Sub lvKeep_ItemChecked(sender As Object, e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvKeep.ItemChecked

        Dim clName As String
        Dim keepClID As Integer
        Dim I As Integer


        Try
            clName = e.Item.Text
            ' The id is read as text and converted implicitly to Integer; a non-numeric cell
            ' throws and is swallowed by the empty Catch.
            keepClID = e.Item.SubItems(2).Text
            ClKeepID = e.Item.SubItems(2).Text
            ' Removing the keep client from the merge list stops it being merged into itself; rows
            ' removed here come back only on the next reload.
            For Each lvI As ListViewItem In lvMerge.Items
                If lvI.SubItems(1).Text = keepClID Then
                    lvI.Remove()
                End If
            Next

            ' Ticking a second keep row unchecks every row, so the user must start again with one.
            If lvKeep.CheckedItems.Count > 1 Then
                With lvKeep
                    For a = 0 To .Items.Count - 1
                        .Items(a).Checked = False
                    Next

                    ClKeepID = Nothing
                    Button1.Enabled = False
                End With
            End If


        Catch ex As Exception
        End Try
    End Sub

    Private Sub  Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim numMergeItems As Integer
        Dim cl As client

        Try
            ' The confirmation comes before the selection checks, so a user can answer Yes and
            ' still be stopped by them.
            If MsgBox("Clients will be merged, cannot be reversed.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Merge projects") = MsgBoxResult.Yes Then
                If lvMerge.CheckedItems.Count = 0 Then Exit Sub
                ' The keep id must match the only checked object in lvKeepClient, so a ClKeepID
                ' left over from lvKeep or an earlier tick is refused.
                If ClKeepID = 0 OrElse lvKeepClient.CheckedObjects.Count <> 1 OrElse CType(lvKeepClient.CheckedObjects(0), client).clientid <> ClKeepID Then
                    MsgBox("Select one client to keep.", MsgBoxStyle.Exclamation, "Merge clients")
                    Exit Sub
                End If

                numMergeItems = 0
                cl = New client(0, "", "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0)
                ' Each ticked row's id is read by its index. The first merge that fails (MergeClients
                ' shows it) stops the rest and reloads the lists. Merges already done stay done.
                Do
                    ' The inner For Each runs once over all ticked rows, so numMergeItems reaches
                    ' the count and the Do exits after one pass; with three ticked rows
                    ' MergeClients runs for indexes 0, 1 and 2.
                    For Each lvI As ListViewItem In lvMerge.CheckedItems
                        With cl
                            ClMergeID = lvMerge.CheckedItems(numMergeItems).SubItems(1).Text
                            If cl.MergeClients(ClKeepID, ClMergeID) Then
                            Else
                                Call loadLists()
                                Exit Sub
                            End If
                        End With
                        numMergeItems += 1
                    Next
                Loop Until numMergeItems = lvMerge.CheckedItems.Count

                ' Reloading clears all ticks and restores merge rows that were removed when a keep
                ' client was chosen.
                MsgBox("Merged")
                Call loadLists()
            End If

        Catch ex As Exception
            ' An exception part-way leaves earlier merges done; the reload shows the current
            ' state.
            MsgBox("Merging stopped: " & ex.Message, MsgBoxStyle.Exclamation, "Merge clients")
            Call loadLists()
        End Try
    End Sub

    Private Sub lvMerge_ItemChecked(sender As Object, e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvMerge.ItemChecked


        ' Only the merge side enables the button; the keep choice is checked at click time.
        If lvMerge.CheckedItems.Count > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If

    End Sub




    ''' <summary>
    ''' Manual refresh that discards ticks and rebuilds both lists.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        loadLists()
    End Sub

    Private Sub loadLists()
        fill_ListviewKeep()
        fill_ListviewMerge()
    End Sub

    ''' <summary>
    ''' Errors from the reload are ignored here.
    ''' </summary>
    Private Sub cboGroup_SelectionChangeCommitted(sender As Object, e As EventArgs)
        Try
            loadLists()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub cboGroup_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub cboAlphabets_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboAlphabets.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Converting the text to Char keeps only its first character; no list is reloaded here.
    ''' </summary>
    Private Sub cboAlphabets_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboAlphabets.SelectionChangeCommitted
        Alp = cboAlphabets.Text
        Exit Sub
    End Sub

    Private Sub lvKeepClient_ItemChecked(sender As Object, e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvKeepClient.ItemChecked


        Dim clName As String
        Dim keepClID As Integer
        Dim I As Integer


        Try
            clName = e.Item.Text
            ' A keep client needs a TIN; the row's second cell is tested for empty text.
            If e.Item.SubItems(1).Text = "" Then
                MsgBox("Select Consignee with TIN")
                ' Rows are unchecked only when this is the only tick.
                If lvKeepClient.CheckedItems.Count = 1 Then
                    With lvKeepClient
                        For a = 0 To .Items.Count - 1
                            .Items(a).Checked = False
                        Next
                        ClKeepID = Nothing
                        Button1.Enabled = False
                    End With
                End If

            Else
                ' ClKeepID is rebuilt from CheckedObjects; with several ticked the last one wins
                ' until the check below clears it, and with none ticked it stays 0.
                ClKeepID = Nothing
                For Each cl As client In lvKeepClient.CheckedObjects
                    keepClID = cl.clientid
                    ClKeepID = cl.clientid
                Next
                ' keepClID stays 0 when nothing is ticked, so no merge row matches and none is
                ' removed.
                For Each lvI As ListViewItem In lvMerge.Items
                    If lvI.SubItems(1).Text = keepClID Then
                        lvI.Remove()
                    End If
                Next
                If lvKeepClient.CheckedItems.Count > 1 Then
                    With lvKeepClient
                        For a = 0 To .Items.Count - 1
                            .Items(a).Checked = False
                        Next
                        ClKeepID = Nothing
                        Button1.Enabled = False
                    End With
                End If
            End If




        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvKeepClient_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles lvKeepClient.ItemCheck

    End Sub

    ''' <summary>
    ''' An empty value in the TIN column cancels the edit, so the old value stays in the list.
    ''' </summary>
    Private Sub lvKeepClient_CellEditFinishing(sender As Object, e As BrightIdeasSoftware.CellEditEventArgs) Handles lvKeepClient.CellEditFinishing

        Dim column As OLVColumn = e.Column
        If column.AspectName = "TIN" Then
            ' Ensure that the TIN is not empty
            If e.NewValue.ToString = String.Empty Then e.Cancel = True
        End If
        If e.Cancel Then Exit Sub

        ' The save uses a new client carrying only the row's id and the new value, rather than the
        ' row object itself.
        Dim id As Integer = (CType(e.RowObject, client)).clientid

        Dim cl = New client(id, "", "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0)

        cl.TIN = e.NewValue
        ' A False result cancels the edit so the list keeps the old TIN after the save failed.
        If cl.updateClientTIN Then
        Else
            MsgBox("TIN could not be saved.", MsgBoxStyle.Exclamation, "Merge clients")
            e.Cancel = True
        End If
    End Sub
End Class
