Imports LansaVex

Public Class BOEDutyPaid
    Private omid As Integer
    'declare place holders for var
    Private bol As String
    Private ohid As Integer

    Private Sub BOEDutyPaid_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim housetr As New norrarix(0, Nothing, "", Nothing, "", 0.00, 0.00, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim lstncont As ArrayList = housetr.selectdutypaid()
            ' A null list leaves the view empty and is reported below.
            If lstncont IsNot Nothing Then
                For Each tsk As norrarix In lstncont
                    Dim item = New ListViewItem(tsk.oceanmaster.containernumber)
                    ' Keep this order: subitems 7 to 9 have no column header, so they stay hidden,
                    ' and lvIDF_Click reads 4 (house BL), 8 and 9 by index.
                    With item.SubItems
                        .Add(tsk.boe.boenumber)
                        .Add(tsk.boe.dateendorsed.ToString("ddd, dd MMM yyyy"))
                        .Add(tsk.boe.datedutypaid.ToString("ddd, dd MMM yyyy"))
                        .Add(tsk.billoflading)
                        .Add(tsk.consignee.name)
                        ' Day count, so a payment three days ago shows as 3.
                        .Add(Today.Date.Subtract(tsk.boe.datedutypaid.Date).Days.ToString)
                        .Add(tsk.oceanmaster.billoflading)
                        .Add(tsk.oceanmaster.oceanmasterid)
                        .Add(tsk.norrarixid)
                    End With
                    lvIDF.Items.Add(item)

                Next
            Else
                MessageBox.Show("The duty paid list could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub lvIDF_Click(sender As Object, e As EventArgs) Handles lvIDF.Click
        If lvIDF.SelectedItems.Count = 0 Then Exit Sub
        Dim item As ListViewItem
        item = lvIDF.SelectedItems(0)
        '0.containernumber, 1.boenumber, 2.dateendorsed, 3.datedutypaid, 4. billoflading house, 5. name, 6. days, 7. master bol, 8. omid, 9.ohid

        'extract the information we need
        bol = item.SubItems.Item(4).Text
        omid = CInt(item.SubItems.Item(8).Text)
        ohid = CInt(item.SubItems.Item(9).Text)
        item = Nothing
        ' Enabled only once bol, omid and ohid hold a selected row.
        tsCompliance.Enabled = 1
    End Sub

    Private Sub lvIDF_KeyUp(sender As Object, e As KeyEventArgs) Handles lvIDF.KeyUp
        ' Arrow keys move the selection without a Click, so the fields are re-read here.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvIDF_Click(sender, e)
        End If

        ' PerformClick raises nothing while the button is still disabled.
        If e.KeyCode = Keys.Enter Then
            Me.tsCompliance.PerformClick()
        End If
    End Sub

    Private Sub tsCompliance_Click(sender As Object, e As EventArgs) Handles tsCompliance.Click
        Try
            Dim compli As New HouseTracking(bol, ohid, omid, "COM")
            compli.Show(MainForm1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
