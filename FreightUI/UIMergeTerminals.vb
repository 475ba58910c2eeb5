' Lets the user pick one terminal to keep and tick others to merge into it. Both list views are
' filled from the same terminal query, each row showing the name with the terminal id in its
' second column. Ticking a keep row stores its id in ClKeepID and removes that row from the merge
' list. Button1 then merges each ticked merge row into the kept terminal through
' terminal.MergeTerminals, and both lists are reloaded afterwards through loadLists.
Imports LansaVex

Public Class UIMergeTerminals
    ''' <summary>
    ''' Zero means no keep terminal is ticked, and Button1_Click refuses to merge while it is zero.
    ''' </summary>
    Private ClKeepID As Integer = 0
    Private ClMergeID As Integer = 0
    Private terminalID As Integer
    Private ClTitle As String

    ''' <summary>
    ''' Holds the terminals from the most recent fill; each fill overwrites it.
    ''' </summary>
    Private _ar As ArrayList

    Private Alp As Char = Chr(0)

    Private Sub UIMergeterminals_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    Private Sub UIMergeProjects_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        fill_ListviewKeep()
        fill_ListviewMerge()
    End Sub

    ''' <summary>
    ''' The terminal built with placeholder arguments only serves to call selectterminals. Sub-item
    ''' 1 holds the id that the ItemChecked handlers and Button1_Click read back. An exception is
    ''' shown in a message box and leaves whatever rows were added before it.
    ''' </summary>
    Private Sub fill_ListviewKeep()
        Dim k As Integer = 0
        Dim f As New terminal(0, "", Nothing, "")
        lvKeep.Items.Clear()

        Try
            _ar = f.selectterminals
            For Each item As terminal In _ar
                Dim lvKeepItem As New ListViewItem(item.name.ToString)
                With lvKeepItem.SubItems
                    .Add(item.terminalid)

                End With
                lvKeep.Items.Add(lvKeepItem)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same query as the keep list, so the kept terminal sits in both lists until it is
    ''' ticked on the keep side.
    ''' </summary>
    Private Sub fill_ListviewMerge()
        Dim f As New terminal(0, "", Nothing, "")
        lvMerge.Items.Clear()
        Try
            _ar = f.selectterminals
            Dim k As Integer = 0
            For Each item As terminal In _ar
                Dim lvMergeItem As New ListViewItem(item.name.ToString)

                With lvMergeItem.SubItems
                    .Add(item.terminalid)
                End With
                lvMerge.Items.Add(lvMergeItem)

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub lvKeep_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvKeep.ItemChecked
        Try
            Dim name As String = e.Item.Text
            ' The id text is converted implicitly to Integer; text that does not convert throws
            ' and lands in the empty Catch.
            Dim id As Integer = e.Item.SubItems(1).Text
            ' Unticking clears the choice and appends a fresh copy of the row to the end of the
            ' merge list, unticked.
            If Not e.Item.Checked Then
                ClKeepID = 0
                Dim backItem As New ListViewItem(name)
                backItem.SubItems.Add(id.ToString)
                lvMerge.Items.Add(backItem)
                Exit Sub
            End If
            ClKeepID = e.Item.SubItems(1).Text

            ' Drops the kept terminal from the merge list so it cannot be merged into itself; it
            ' comes back when it is unticked or the lists are reloaded.
            For Each item As ListViewItem In lvMerge.Items
                If item.SubItems(1).Text = id Then
                    item.Remove()
                End If
            Next

            ' A second tick cancels the choice: every ticked keep row is unticked, which re-enters
            ' this handler and adds each back to the merge list. The user must then tick one row
            ' again.
            If lvKeep.CheckedItems.Count > 1 Then
                With lvKeep
                    For ln As Integer = 0 To .Items.Count - 1
                        .Items(ln).Checked = False
                    Next
                End With
                ClKeepID = 0
                Button1.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The confirmation is asked before the ticked rows and ClKeepID are checked, so answering Yes
    ''' with no keep terminal only shows a prompt.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If MsgBox("terminals will be merged, cannot be reversed.", CType(vbQuestion + vbYesNo, MsgBoxStyle), "Merge projects") = vbYes Then
                If lvMerge.CheckedItems.Count = 0 Then
                    Exit Sub
                ElseIf ClKeepID = 0 Then
                    MsgBox("Tick one terminal to keep.")
                Else
                    Dim k As Integer = 0
                    Dim f As New terminal(0, "", Nothing, "")
                    ' The inner For Each visits every ticked row once, so k ends equal to the
                    ' count and the Do runs once. With three ticked rows k takes 0, 1 and 2, then
                    ' becomes 3 and the loop ends.
                    Do
                        ' k indexes CheckedItems. The first failed merge (MergeTerminals shows it)
                        ' stops the rest, terminals merged before it stay merged, and the lists
                        ' are reloaded.
                        For Each item As ListViewItem In lvMerge.CheckedItems
                            With f
                                ClMergeID = lvMerge.CheckedItems.Item(k).SubItems(1).Text

                                If f.MergeTerminals(ClKeepID, ClMergeID) = True Then
                                Else
                                    loadLists()
                                    Exit Sub
                                End If
                            End With
                            k = k + 1
                        Next
                    Loop Until k = lvMerge.CheckedItems.Count

                    MsgBox("Merged")
                    loadLists()
                End If
            End If
        Catch ex As Exception
            ' Merges finished before the exception are not undone; the reload shows the current
            ' terminals.
            MsgBox(ex.Message)
            loadLists()
        End Try

    End Sub

    ''' <summary>
    ''' Keeps Button1 enabled only while at least one merge row is ticked.
    ''' </summary>
    Private Sub lvMerge_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvMerge.ItemChecked
        If lvMerge.CheckedItems.Count > 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        loadLists()
    End Sub

    Private Sub loadLists()
        fill_ListviewKeep()
        fill_ListviewMerge()
    End Sub

    Private Sub cboGroup_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            loadLists()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub cboAlphabets_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
