' Lists released cargo and opens house tracking for a chosen row. On load, norrarix.selectReleased
' supplies the records, and each becomes one list row holding container, house bill of lading,
' consignee, release date, days since release and hidden ids. Selecting a row by click or arrow
' key copies the house bill of lading and both ids into the form fields and enables tsDelivered.
' That button, or Enter, hands those fields with "REL" to a new HouseTracking form, so a selection
' must come first.
Imports LansaVex
Public Class frmCargoReleased
    Private omid, ohid As Integer
    Private bol As String
    Private Sub frmCargoReleased_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The object is used only to call selectReleased; none of these constructor values are
            ' read again in this form.
            Dim ocOH As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim arr As ArrayList
            arr = ocOH.selectReleased
            ' A Nothing result shows the error below, while an empty list simply leaves the view
            ' without rows.
            If Not arr Is Nothing Then
                For Each o As norrarix In arr
                    Dim lvItem As New ListViewItem(o.oceanmaster.containernumber)
                    With lvItem.SubItems
                        .Add(o.billoflading)
                        .Add(o.consignee.name)
                        .Add(o.rel.releasedate.ToString("ddd, dd MMM yyyy"))
                        ' Both dates are cut to midnight, so the span is whole days; a release
                        ' three days ago shows as 3.
                        .Add(Today.Date.Subtract(o.rel.releasedate.Date).Days.ToString())
                        ' Subitems past the five headers stay hidden; lvReleased_Click reads 1
                        ' (house BL), 6 and 7 back by index, so keep this order.
                        .Add(o.oceanmaster.billoflading)
                        .Add(o.oceanmaster.oceanmasterid)
                        .Add(o.norrarixid)
                    End With
                    lvReleased.Items.Add(lvItem)
                Next
            Else
                MessageBox.Show("The released list could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lvReleased_Click(sender As Object, e As EventArgs) Handles lvReleased.Click
        ' When nothing is selected, the values from the previous selection stay in place.
        If lvReleased.SelectedItems.Count = 0 Then Exit Sub
        Dim lvItem As ListViewItem
        lvItem = lvReleased.SelectedItems(0)
        bol = lvItem.SubItems(1).Text
        omid = CType(lvItem.SubItems(6).Text, Integer)
        ohid = CType(lvItem.SubItems(7).Text, Integer)
        lvItem = Nothing
        tsDelivered.Enabled = True
    End Sub

    Private Sub tsDelivered_Click(sender As Object, e As EventArgs) Handles tsDelivered.Click
        Try
            Dim x As New HouseTracking(bol, ohid, omid, "REL")
            x.Show(MainForm1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lvreleased_KeyUp(sender As Object, e As KeyEventArgs) Handles lvReleased.KeyUp
        ' KeyUp comes after the selection has moved, so rereading the selected item follows the
        ' new row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvReleased_Click(sender, e)
        End If
        ' Enter works as a shortcut for the delivered button.
        If e.KeyCode = Keys.Enter Then
            tsDelivered.PerformClick()
        End If
    End Sub
End Class
