' Loads received FCVR records into the list view when the form opens, one row per record.
' Selecting a row by click or arrow key copies its house bill of lading and two ids into the form
' fields and enables the BOE button. The BOE button, or Enter, then opens a HouseTracking window
' with those fields.
Imports LansaVex

Public Class frmFCVRReceived
    Private omid As Integer
    Private bol As String
    Private ohid As Integer
    Private Sub frmFCVRReceived_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The instance is used only to call selectFCVReceived; the returned list holds
            ' norrarix objects.
            Dim oh As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim objcoll As ArrayList
            objcoll = oh.selectFCVReceived
            If Not objcoll Is Nothing Then
                For Each obj As norrarix In objcoll
                    Dim lvi As New ListViewItem(obj.oceanmaster.containernumber)
                    With lvi.SubItems
                        .Add(obj.fcvr.fcvrnumber)
                        .Add(obj.fcvr.dateissued.ToString("ddd, dd MMM yyyy"))
                        .Add(obj.fcvr.datereceived.ToString("ddd, dd MMM yyyy"))
                        .Add(obj.billoflading)
                        .Add(obj.consignee.name)
                        ' Both sides are cut to dates before subtracting, so something received
                        ' yesterday at 23:00 shows 1 at any time today.
                        .Add(Today.Date.Subtract(obj.fcvr.datereceived.Date).Days.ToString)
                        ' These three subitems fall past the seven designer columns, so they stay
                        ' hidden; lvIDF_Click reads 4 (house BL), 8 and 9 back by index, so keep
                        ' this order.
                        .Add(obj.oceanmaster.billoflading)
                        .Add(obj.oceanmaster.oceanmasterid)
                        .Add(obj.norrarixid)
                    End With
                    lvIDF.Items.Add(lvi)
                Next
            Else
                MsgBox("The received list could not be loaded.")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsBOE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBOE.Click
        Try
            ' The fields keep their last selection; if no row was ever selected, bol is Nothing
            ' and both ids are 0.
            Dim frm As New HouseTracking(bol, ohid, omid, "BOE")
            frm.Show(MainForm1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub lvIDF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvIDF.Click
        ' A click that leaves nothing selected keeps the previous fields and button state.
        If lvIDF.SelectedItems.Count = 0 Then Exit Sub
        With lvIDF.SelectedItems(0)
            bol = .SubItems(4).Text
            ' The subitem text is converted implicitly to Integer, taken from the ids added at
            ' load.
            omid = .SubItems(8).Text
            ohid = .SubItems(9).Text
        End With
        tsBOE.Enabled = True
    End Sub

    Private Sub lvIDF_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvIDF.KeyUp
        ' On KeyUp the arrow has already moved the selection, so the click handler reads the new
        ' row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvIDF_Click(sender, e)
        End If

        If e.KeyCode = Keys.Enter Then
            tsBOE.PerformClick()
        End If
    End Sub
End Class
