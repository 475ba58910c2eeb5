' Lists the records returned by selectDeliveryAllowed in a list view when the form loads. Clicking
' a row copies its house bill of lading, ocean master id and norrarix id into form fields and
' enables the ship release button. That button opens HouseTracking with those values, so a row
' must be clicked before the button can be used.
Imports LansaVex
Public Class frmDelAllowed
    Private omid As Integer
    Dim bol As String
    Dim ohid As Integer
    Private Sub frmDelAllowed_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim oh As LansaVex.norrarix
        Try
            oh = New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim ohlist As ArrayList
            ohlist = oh.selectDeliveryAllowed()
            ' A Nothing result shows an error, while an empty list just leaves the view without
            ' rows.
            If Not ohlist Is Nothing Then
                For Each k As LansaVex.norrarix In ohlist
                    ' The item text is the container number, and the subitem order below sets the
                    ' indexes that the click handler reads: 5 is the house bill of lading, 7 the
                    ' ocean master id and 8 the norrarix id.
                    Dim lvitem As New ListViewItem(k.oceanmaster.containernumber)
                    With lvitem.SubItems
                        .Add(k.consignee.name)
                        .Add(CStr(k.com.compliancedate))
                        .Add(k.com.complianceofficer)
                        .Add(k.com.examinationofficer)
                        .Add(k.billoflading)
                        .Add(k.oceanmaster.billoflading)
                        .Add(CStr(k.oceanmaster.oceanmasterid))
                        .Add(CStr(k.norrarixid))
                    End With
                    lvCompliance.Items.Add(lvitem)
                Next
            Else
                MessageBox.Show("The delivery allowed list could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub lvCompliance_Click(sender As Object, e As EventArgs) Handles lvCompliance.Click
        Dim lvsum As ListViewItem = lvCompliance.SelectedItems(0)
        bol = lvsum.SubItems(5).Text
        omid = CInt(lvsum.SubItems(7).Text)
        ohid = CInt(lvsum.SubItems(8).Text)
        lvsum = Nothing
        ' The button stays enabled after this, and each later click overwrites the stored values.
        tsShipRelease.Enabled = True
    End Sub

    Private Sub tsDeliveryAllowed_Click(sender As Object, e As EventArgs) Handles tsShipRelease.Click
        Try
            ' The argument order is house bill of lading, norrarix id, ocean master id, then the
            ' "EXAM" mode.
            Dim track As New HouseTracking(bol, ohid, omid, "EXAM")
            track.Show(MainForm1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
