' Lists shipments with an IDF that are waiting to be submitted, and opens the house tracking form
' for the chosen one. Load fills lvIDF from norrarix.selectIDFsForSubmit. A click on a row, or
' Up/Down, copies its house BL and two IDs into the three form fields and enables tsSubmitIDF.
' tsSubmitIDF then passes those fields to HouseTracking, so a row must be selected before
' submitting.
Imports LansaVex

Public Class frmIDFToSubmit

    Dim omid As Integer
    Dim bol As String
    Dim ohid As Integer
    Private Sub frmIDFToSubmit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' This instance is used only to call selectIDFsForSubmit; each element of the returned
            ' ArrayList is cast to norrarix in the loop below.
            Dim myOHouse As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, DateTime.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, DateTime.MinValue, DateTime.MinValue, Nothing, "PREPAID", Nothing, Nothing, DateTime.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim idfToSubmit As ArrayList = myOHouse.selectIDFsForSubmit()
            ' A Nothing result leaves the list empty and is reported below.
            If idfToSubmit IsNot Nothing Then
                For Each myoh As norrarix In idfToSubmit
                    Dim lvi As New ListViewItem(myoh.oceanmaster.containernumber) 'Container Number
                    With lvi.SubItems
                        .Add(myoh.idf.idfnumber) 'IDF Number
                        ' The day and month names come from the current culture.
                        .Add(myoh.idf.idfdate.ToString("ddd, dd MMM yyyy")) 'IDF Date
                        .Add(myoh.billoflading) 'House BL
                        .Add(myoh.consignee.name) 'Consignee
                        .Add(myoh.oceanmaster.billoflading) 'oceanmaster BOL
                        ' Sub-items 5 to 7 have no column, so they stay hidden; lvIDF_Click reads
                        ' 3 (house BL), 6 and 7 back by index, so their order here must match those
                        ' indices.
                        .Add(myoh.oceanmaster.oceanmasterid) 'oceanmaster ID
                        .Add(myoh.norrarixid) 'ocean house ID

                    End With
                    Me.lvIDF.Items.Add(lvi)
                Next
            Else
                MessageBox.Show("The pending list could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub lvIDF_Click(sender As Object, e As EventArgs) Handles lvIDF.Click
        Try
            ' With no row selected, indexing SelectedItems throws. The empty Catch then leaves the
            ' fields and the button as they were.
            With lvIDF.SelectedItems(0)
                bol = .SubItems(3).Text
                ' The Text is converted implicitly to Integer, so a non-numeric value throws and
                ' is swallowed the same way.
                omid = .SubItems(6).Text
                ohid = .SubItems(7).Text
            End With
            tsSubmitIDF.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsSubmitIDF_Click(sender As Object, e As EventArgs) Handles tsSubmitIDF.Click
        Try
            Dim houseTrackingForm As New HouseTracking(bol, ohid, omid, "IDF")
            ' Shown modelessly with MainForm1 as owner, so this list stays usable.
            houseTrackingForm.Show(MainForm1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lvIDF_KeyUp(sender As Object, e As KeyEventArgs) Handles lvIDF.KeyUp
        ' KeyUp fires after the selection has moved, so rerunning the click handler picks up the
        ' new row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then lvIDF_Click(sender, e)
        If e.KeyCode = Keys.Return Then tsSubmitIDF.PerformClick()
    End Sub
End Class
