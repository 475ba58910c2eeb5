Imports LansaVex
Public Class frmFCVRIssued
    ''' <summary>
    ''' Row selection in lvIDF_Click writes these three fields, and the tsFCVR button handler reads
    ''' them to open the tracking form for that row.
    ''' </summary>
    Dim omid As Integer
    Dim bol As String
    Dim ohid As Integer
    Private Sub frmFCVRIssued_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' This instance is used here only to call selectFCVRIssued, which returns the list of
            ' issued records.
            Dim ooh As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim fcvrs As ArrayList = ooh.selectFCVRIssued
            ' A Nothing result shows an error, but an empty list simply leaves the view blank.
            If Not fcvrs Is Nothing Then
                For Each Item In fcvrs
                    ' An item that is not a norrarix fails this conversion, and the Catch below
                    ' reports it.
                    Dim oh As norrarix = Item
                    Dim lvi As New ListViewItem(oh.oceanmaster.containernumber)
                    With lvi.SubItems
                        .Add(oh.fcvr.fcvrnumber)
                        .Add(oh.fcvr.dateissued)
                        .Add(oh.billoflading)
                        .Add(oh.consignee.name)
                        ' Both dates are cut to midnight, so this counts whole days; a certificate
                        ' issued three days ago shows "3".
                        .Add((Today.Date - oh.fcvr.dateissued.Date).Days.ToString)
                        ' Sub-items 6 to 8 have no column and stay hidden; lvIDF_Click reads 3
                        ' (house BL), 7 and 8 back by index, so keep this order.
                        .Add(oh.oceanmaster.billoflading)
                        .Add(oh.oceanmaster.oceanmasterid)
                        .Add(oh.norrarixid)
                    End With
                    lvIDF.Items.Add(lvi)
                Next
            Else
                MessageBox.Show("The issued list could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            ' Any failure stops the loop, so rows added before the failing record stay in the
            ' list.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsFCVR.Click
        Try
            ' This opens the tracking form in "FCVR" mode for the row stored by the last
            ' selection.
            Dim fcvr As New HouseTracking(bol, ohid, omid, "FCVR")
            fcvr.Show(MainForm1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lvIDF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvIDF.Click
        ' A click that selects no row keeps the earlier values and button state.
        If lvIDF.SelectedItems.Count = 0 Then Exit Sub
        With lvIDF.SelectedItems(0)
            ' These indexes match the sub-items added in Load.
            bol = .SubItems(3).Text
            ' These parse the id texts that Load wrote from the record ids.
            omid = CInt(.SubItems(7).Text)
            ohid = CInt(.SubItems(8).Text)
        End With
        Me.tsFCVR.Enabled = True
    End Sub

    Private Sub lvIDF_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvIDF.KeyUp
        ' KeyUp fires after the selection has already moved, so the click handler stores the newly
        ' highlighted row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvIDF_Click(sender, e)
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter triggers the same action as clicking the tsFCVR button.
            tsFCVR.PerformClick()
        End If
    End Sub
End Class
