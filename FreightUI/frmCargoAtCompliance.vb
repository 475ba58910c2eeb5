''' <summary>
''' Fills lvIDF with one row for each compliance record returned by selectcompliance when the form
''' loads. Choosing a row by click or arrow keys copies its house bill of lading and two ids from
''' the row's sub-items into the three fields and enables tsDelivery. The toolbar button, or Enter,
''' then opens HouseTracking with those field values and "DEL". The fields are the only state shared
''' between the selection and delivery handlers.
''' </summary>
Public Class frmCargoAtCompliance
    Private omid As Integer
    Private bol As String
    Private ohid As Integer

    Private Sub frmCargoAtCompliance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The instance is built only to call selectcompliance, and its arguments are not read
            ' again in this form.
            Dim cp As New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", _
                Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, _
                Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, _
                "", "", "", "", "", Nothing)
            Dim companydisplaylist As ArrayList
            companydisplaylist = cp.selectcompliance
            If companydisplaylist Is Nothing Then
                ' selectcompliance returns Nothing on any error without a message of its own.
                MessageBox.Show("The compliance list could not be loaded.")
                Exit Sub
            End If
            For Each cdl As LansaVex.norrarix In companydisplaylist
                Dim lvi As New ListViewItem(cdl.oceanmaster.containernumber)
                With lvi.SubItems
                    ' The format gives the abbreviated weekday, a two-digit day, the abbreviated
                    ' month and a four-digit year.
                    .Add(cdl.com.compliancedate.ToString("ddd, dd MMM yyyy"))
                    .Add(cdl.com.complianceofficer)
                    .Add(cdl.com.examinationofficer)
                    .Add(cdl.billoflading)
                    .Add(cdl.consignee.name)
                    ' A scan value of 1 shows "Scan", and any other value shows "Exam".
                    .Add(IIf(cdl.com.scan = 1, "Scan", "Exam"))
                    ' Only seven columns exist, so these last three sub-items stay hidden. They
                    ' keep the master bill of lading and both ids; the house BL is read from 4.
                    .Add(cdl.oceanmaster.billoflading)
                    .Add(cdl.oceanmaster.oceanmasterid)
                    .Add(cdl.norrarixid)
                End With
                lvIDF.Items.Add(lvi)
            Next
        Catch ex As Exception
            MessageBox.Show("The compliance list could not be fully loaded: " & ex.Message)
        End Try
    End Sub

    Private Sub lvIDF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvIDF.Click
        ' With no row selected, the fields keep whatever values an earlier selection gave them.
        If lvIDF.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        Dim lvi As ListViewItem = lvIDF.SelectedItems(0)
        ' Indexes 4, 8 and 9 must match the order of the sub-items added in Load. Index 0 is
        ' the container number.
        bol = lvi.SubItems(4).Text
        ' The sub-item text is converted to Integer implicitly, which needs Option Strict to be
        ' off.
        omid = lvi.SubItems(8).Text
        ohid = lvi.SubItems(9).Text
        tsDelivery.Enabled = True
    End Sub

    Private Sub tsDelivery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDelivery.Click
        Try
            ' Arguments go in the order bol, ohid, omid, and ohid holds the norrarixid from
            ' sub-item 9.
            Dim ht As New HouseTracking(bol, ohid, omid, "DEL")
            ht.Show(MainForm1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub lvIDF_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvIDF.KeyUp
        ' By the time KeyUp fires, the selection has already moved, so the click handler reads the
        ' new row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvIDF_Click(sender, e)
        End If
        If e.KeyCode = Keys.Enter Then
            tsDelivery.PerformClick()
        End If
    End Sub
End Class
