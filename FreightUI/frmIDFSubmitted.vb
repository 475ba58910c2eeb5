''' <summary>
''' Lists submitted IDFs and lets the user open house tracking for one of them. On load, the
''' submitted records are fetched once and each becomes a row with visible columns plus hidden id
''' subitems. Clicking a row, or moving to one with the arrow keys, copies its house bill of lading
''' and two ids into fields and enables tsSubmitted. That button, or Enter, opens a HouseTracking
''' form from those fields, so it relies on a row having been selected first.
''' </summary>
Public Class frmIDFSubmitted

    Private Sub frmIDFSubmitted_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The instance is built only to call selectIDFsSubmitted; its own field values are not
            ' read here.
            Dim norrarix As New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim idfsubmitted As ArrayList
            idfsubmitted = norrarix.selectIDFsSubmitted
            ' A Nothing result is reported as a load failure, while an empty list just leaves the
            ' view empty.
            If Not idfsubmitted Is Nothing Then
                For Each oh As LansaVex.norrarix In idfsubmitted
                    Dim item As New ListViewItem(oh.oceanmaster.containernumber)
                    With item.SubItems
                        .Add(oh.idf.idfnumber)
                        .Add(oh.idf.idfdate.ToString("ddd, dd MMM yyyy"))
                        .Add(oh.billoflading)
                        .Add(oh.consignee.name)
                        .Add(oh.idf.idfdatesubmitted.ToString("ddd, dd MMM yyyy"))
                        ' Whole-day difference as a day count, e.g. submitted three days ago shows
                        ' "3".
                        .Add(Today.Date.Subtract(oh.idf.idfdatesubmitted.Date).Days.ToString())
                        ' Subitems 7 to 9 have no column, so they stay hidden; they carry the
                        ' master bill of lading, master id and house id. lvIDF_Click reads 3
                        ' (house BL), 8 and 9 back by index, so keep this order.
                        .Add(oh.oceanmaster.billoflading)
                        .Add(CStr(oh.oceanmaster.oceanmasterid))
                        .Add(CStr(oh.norrarixid))

                    End With
                    Me.lvIDF.Items.Add(item)
                Next
            Else
                MessageBox.Show("The submitted list could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        
    End Sub
    ''' <summary>
    ''' Set by lvIDF_Click and read by tsSubmitted_Click; until a row is picked they hold 0 and
    ''' Nothing.
    ''' </summary>
    Private omid, ohid As Integer
    Private bol As String
    Private Sub lvIDF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvIDF.Click
        ' With nothing selected, the previous selection and button state stay as they were.
        If Me.lvIDF.SelectedItems.Count = 0 Then Exit Sub
        Dim item As ListViewItem = Me.lvIDF.SelectedItems(0)
        ' Indexes 3, 8 and 9 must match the order of the subitems added in Load.
        bol = item.SubItems(3).Text
        ' These subitems were written with CStr in Load, so CInt reads back the same ids.
        omid = CInt(item.SubItems(8).Text)
        ohid = CInt(item.SubItems(9).Text)
        tsSubmitted.Enabled = True
    End Sub

    Private Sub tsSubmitted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsSubmitted.Click
        Try
            Dim housetracking As New HouseTracking(bol, ohid, omid, "FCVR")
            housetracking.Show(My.Forms.MainForm1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub lvIDF_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvIDF.KeyUp
        ' KeyUp runs after the arrow key has moved the selection, so reusing the click handler
        ' captures the new row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvIDF_Click(sender, e)
        End If
        If e.KeyCode = Keys.Enter Then
            tsSubmitted.PerformClick()
        End If
    End Sub

  
End Class
