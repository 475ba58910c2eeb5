' Shows client renewal items from the alert query in a list view, one row per item, with items
' whose expiry date has passed shown in red. Clicking a row stores that row's ID in remID, and the
' edit link opens the renewal-item dialog for that ID. The new-alert link opens the same dialog
' without an ID.
Imports LansaVex
Public Class UIClientItemRenewalsAlerts
    Dim remID As Integer
    Private Sub UIClientItemRenewalsAlerts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadstickerAlert()
    End Sub
    Private Sub loadstickerAlert()
        Try


            Dim crItem = New clientrenewalitem
            lvStickerAlert.Items.Clear()
            Dim myweek As New TimeSpan(7, 0, 0, 0)


            ' If the query returns Nothing, the list stays empty because it was cleared above.
            Dim myList As ArrayList = crItem.selectAllclientrenewalitemAlert
            If Not myList Is Nothing Then
                For Each ic As clientrenewalitem In myList
                    Dim ItemA As New ListViewItem(ic.client.name)
                    ItemA.SubItems.Add(ic.logsticker.stickerName)
                    ItemA.SubItems.Add(ic.expirydate)
                    ' The ID is at sub-item index 3, since index 0 holds the client name; the
                    ' click handler reads it back from that index.
                    ItemA.SubItems.Add(ic.clientrenewalitemID)
                    ItemA.SubItems.Add(ic.Details)

                    ' Only dates are compared, so an item expiring today stays in normal colour
                    ' and one that expired yesterday turns red.
                    If Now.Date > ic.expirydate.Date Then
                        ItemA.UseItemStyleForSubItems = True
                        ItemA.ForeColor = Color.Red
                        ItemA.ToolTipText = ic.Details
                    End If
                    lvStickerAlert.Items.Add(ItemA)

                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Renewal Alerts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub lnkNewAlert_LinkClicked(sender As Object, e As EventArgs) Handles lnkNewAlert.LinkClicked
        UIClientRenewalIems.ShowDialog()
    End Sub

    Private Sub lvStickerAlert_Click(sender As Object, e As EventArgs) Handles lvStickerAlert.Click
        Try
            lnkEditAlert.Visible = True
            ' With no row selected, Item(0) throws, and the Catch leaves remID at its previous
            ' value.
            Dim itm As ListViewItem = lvStickerAlert.SelectedItems.Item(0)
            remID = CInt(itm.SubItems(3).Text)
            itm = Nothing

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkEditAlert_LinkClicked(sender As Object, e As EventArgs) Handles lnkEditAlert.LinkClicked
        Try
            ' Uses whatever ID the latest row click stored; this is zero if no click has succeeded
            ' yet.
            Dim myitemrenewal As New UIClientRenewalIems(remID)
            myitemrenewal.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Renewal Alerts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
