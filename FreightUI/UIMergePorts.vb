' Lets the user merge ports into one kept port, using two list views that show the same ports.
' Both lists are filled from one selectport call per list, with the port name as item text and its
' id in the second column. Ticking a port in the keep list records its id and takes that port out
' of the merge list. Unticking puts it back. The merge button calls Mergeports once for each
' ticked merge item against the kept id, then reloads both lists.
Imports LansaVex
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Data.Odbc

Public Class UIMergePorts


    ''' <summary>
    ''' Id of the port ticked in the keep list; zero means none is chosen, and Button1_Click refuses
    ''' to merge then.
    ''' </summary>
    Dim ClKeepID As Integer = 0
    ''' <summary>
    ''' Id of the merge item being processed, set anew on each pass of the merge loop.
    ''' </summary>
    Dim ClMergeID As Integer = 0
    Dim portID As Integer


    Dim ClTitle As String
    ''' <summary>
    ''' Holds the last selectport result; each fill method overwrites it.
    ''' </summary>
    Dim _ar As ArrayList
    Dim Alp As Char = Nothing

    Private Sub UIMergeports_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub
    Private Sub UIMergeProjects_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fill_ListviewKeep()
        fill_ListviewMerge()
    End Sub

    Private Sub fill_ListviewKeep()
        Dim i As Integer = 0
        Dim Ac As New port(0, "", "", "", "")
        Dim p As port
        lvKeep.Items.Clear()
        ' Any error here leaves the list cleared or part filled, and its message is shown.
        Try
            _ar = Ac.selectport
            For Each p In _ar
                ' Other handlers read the id back from this second column with CInt, or compare it
                ' as text.
                Dim li As New ListViewItem(p.name.ToString)
                With li.SubItems
                    .Add(p.portid)
                End With
                lvKeep.Items.Add(li)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Runs the same query as the keep list, so removing or adding items here never touches the
    ''' keep list.
    ''' </summary>
    Private Sub fill_ListviewMerge()
        Dim Ac As New port(0, "", "", "", "")
        Dim p As port
        lvMerge.Items.Clear()
        Try
            _ar = Ac.selectport
            Dim i As Integer = 0
            For Each p In _ar
                Dim li As New ListViewItem(p.name.ToString)
                With li.SubItems
                    .Add(p.portid)
                End With
                lvMerge.Items.Add(li)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Raised both for ticks and for unticks, including the unticks this handler makes itself.
    ''' </summary>
    Private Sub lvKeep_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvKeep.ItemChecked
        Dim i As Integer
        Dim clName As String
        Dim clid As Integer

        Try

            clName = e.Item.Text()
            clid = CInt(e.Item.SubItems(1).Text)
            ' On untick, ClKeepID clears only if it was this port, and the port is appended to the
            ' merge list only when no item there has the same id text.
            If Not e.Item.Checked Then
                If ClKeepID = clid Then ClKeepID = 0
                Dim found As Boolean = False
                For Each item As ListViewItem In lvMerge.Items
                    If item.SubItems(1).Text = e.Item.SubItems(1).Text Then found = True
                Next
                If Not found Then lvMerge.Items.Add(New ListViewItem(New String() {clName, e.Item.SubItems(1).Text}))
                Exit Sub
            End If
            ' Setting the kept id before removing the port from the merge list means a port cannot
            ' be both kept and merged.
            ClKeepID = CInt(e.Item.SubItems(1).Text)

            For Each item As ListViewItem In lvMerge.Items
                If item.SubItems(1).Text = clid Then
                    item.Remove()
                End If
            Next


            ' A second tick unticks every keep item; each untick re-enters this handler and
            ' restores its port to the merge list, then no port is kept and merging is disabled.
            If lvKeep.CheckedItems.Count > 1 Then

                With lvKeep
                    For i = 0 To .Items.Count - 1
                        .Items(i).Checked = False
                    Next

                End With
                ClKeepID = 0
                Button1.Enabled = False
                Exit Sub

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim i As Integer
        Dim y As port

        Try
            ' Answering No ends here without checking any ticks.
            If MsgBox("ports will be merged, cannot be reversed.", vbQuestion + vbYesNo, "Merge projects") = vbYes Then
                If lvMerge.CheckedItems.Count = 0 Then Exit Sub
                If ClKeepID = 0 Then
                    MsgBox("Tick one port to keep.")
                    Exit Sub
                End If
                i = 0
                y = New port(0, "", "", "", "")
                ' The index i follows the checked items in For Each order, so with three ticked
                ' ports Mergeports runs three times, each with the kept id, and the Do loop ends
                ' once i reaches three.
                Do
                    For Each item As ListViewItem In lvMerge.CheckedItems
                        With y
                            ClMergeID = lvMerge.CheckedItems(i).SubItems(1).Text
                            ' A False result (Mergeports shows it) stops the remaining merges at once.
                            ' Merges already done stay, and the lists are reloaded.
                            If .Mergeports(ClKeepID, ClMergeID) Then
                            Else
                                loadLists()
                                Exit Sub
                            End If

                        End With
                        i += 1
                    Next
                Loop Until i = lvMerge.CheckedItems.Count

                MsgBox("Merged")
                loadLists()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            loadLists()

        End Try
    End Sub

    ''' <summary>
    ''' The button follows merge-list ticks only; the kept port is checked when it is clicked.
    ''' </summary>
    Private Sub lvMerge_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvMerge.ItemChecked
        If lvMerge.CheckedItems.Count > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False

        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        loadLists()
    End Sub
    ''' <summary>
    ''' Keep list first, then merge list, so both reflect merges already made.
    ''' </summary>
    Private Sub loadLists()
        fill_ListviewKeep()
        fill_ListviewMerge()
    End Sub

    Private Sub cboGroup_SelectionChangeCommitted(sender As Object, e As EventArgs)

        ' The fill methods catch and show their own errors, so little reaches this handler.
        Try
            loadLists()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboGroup_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub cboAlphabets_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub


End Class
