' Lists newly found house shipments in a list view and opens a tracking form for the one the user
' picks. Loading fills each row with visible details plus hidden ids. Selecting a row, by mouse or
' arrow keys, copies its house bill of lading and ids into form fields and enables the two
' tracking buttons. The buttons pass those fields to HouseTracking in "IDF" or "BOE" mode.
Imports LansaVex

Public Class NewHouseToWorkOn
    Dim omid As Integer
    Dim bol As String
    Dim ohid As Integer
    Private Sub NewHouseToWorkOn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' This object is built only to call selectNewHouseToWorkOn, so its constructor
            ' arguments are mostly zeros, empty strings, Nothing and minimum dates.
            Dim currohObject As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim houses As ArrayList = currohObject.selectNewHouseToWorkOn
            Dim lvi As ListViewItem
            'complete the list view of new houses found and put in the database
            If Not houses Is Nothing Then
                For Each house As norrarix In houses
                    ' Column order matters because lvIDF_Click reads values by position: 2 is the
                    ' house bill of lading, 6 the ocean master id and 7 the house id.
                    lvi = New ListViewItem(house.oceanmaster.containernumber)
                    With lvi.SubItems
                        .Add(house.consignee.name)
                        .Add(house.billoflading)
                        .Add(house.oceanmaster.eta.ToString("ddd, dd MMM yyyy"))
                        .Add(house.stamp)
                        'hidden columns
                        .Add(house.oceanmaster.billoflading)
                        .Add(house.oceanmaster.oceanmasterid)
                        .Add(house.norrarixid)
                    End With

                    Me.lvIDF.Items.Add(lvi)
                Next
            Else
                MessageBox.Show("The new house list could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lvIDF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvIDF.Click
        If lvIDF.SelectedItems.Count = 0 Then Exit Sub
        Dim item As ListViewItem = lvIDF.SelectedItems(0)
        bol = item.SubItems(2).Text
        omid = CInt(item.SubItems(6).Text)
        ohid = CInt(item.SubItems(7).Text)
        item = Nothing
        'set the buttons that make the tracking happen to enabled 
        tsEnterBOE.Enabled = True
        tsEnterIDF.Enabled = True

    End Sub

    Private Sub tsEnterIDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsEnterIDF.Click
        Try
            ' The mode string is the only thing that differs from the BOE button, and MainForm1
            ' owns the new form.
            Dim idff As New HouseTracking(bol, ohid, omid, "IDF")
            idff.Show(MainForm1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tsEnterBOE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsEnterBOE.Click
        Try
            Dim idff As New HouseTracking(bol, ohid, omid, "BOE")
            idff.Show(MainForm1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lvIDF_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvIDF.KeyUp
        ' Arrow keys rerun the click handler, so the stored fields follow the keyboard selection.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvIDF_Click(sender, e)
        End If
        ' Enter always opens IDF tracking, never BOE.
        If e.KeyCode = Keys.Enter Then
            tsEnterIDF.PerformClick()
        End If
    End Sub
End Class
