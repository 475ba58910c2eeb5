Imports LansaVex
''' <summary>
''' This form shows the house bls that have been tagged as 'No delivery Allowed'
''' due to reasons identified by the compliance officer
''' </summary>
Public Class frmNoDeliveryAllowed
    Dim omid, ohid As Integer
    Dim bol As String
    Private Sub frmNoDeliveryAllowed_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim o As New norrarix
            Dim l As ArrayList = o.selectDeliveryNotAllowed
            If Not l Is Nothing Then
                For Each oh As norrarix In l
                    Dim i As New ListViewItem(oh.oceanmaster.containernumber)
                    With i.SubItems
                        .Add(oh.consignee.name)
                        .Add(oh.com.compliancedate.ToString("ddd, dd MMM yyyy"))
                        .Add(oh.com.complianceofficer)
                        .Add(oh.com.examinationofficer)
                        .Add(oh.billoflading)
                        .Add(oh.com.reason)
                        ' Subitems 7 to 9 have no column header, so they stay hidden; the click
                        ' handler reads 5 (house BL), 8 and 9 back by index, so this order must not
                        ' change.
                        .Add(oh.oceanmaster.billoflading)
                        .Add(oh.oceanmaster.oceanmasterid)
                        .Add(oh.norrarixid)
                    End With
                    lvCompliance.Items.Add(i)
                Next
            Else
                MessageBox.Show("The list could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub lvCompliance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCompliance.Click
        Dim item As ListViewItem = lvCompliance.SelectedItems.Item(0)
        bol = item.SubItems(5).Text
        omid = CType(item.SubItems(8).Text, Integer)
        ohid = CType(item.SubItems(9).Text, Integer)
        ' The button starts disabled and is enabled only here, once a row has been picked.
        tsDeliveryAllowed.Enabled = True
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDeliveryAllowed.Click
        Try
            ' "COM" opens the tracking window at the compliance stage.
            Dim t As New HouseTracking(bol, ohid, omid, "COM")
            t.Show(MainForm1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
End Class
