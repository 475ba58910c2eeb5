' Code-behind for the ocean master form that resets the bill of lading's department, adds a
' destination forwarder, shows the house status and looks up masters by bill of lading. The
' handlers share form state: omid keys every OceanMaster they build, while DeptID,
' NewBillofLading, hStatus and _ar carry values between calls.
Imports LansaVex
Partial Public Class AddMasterOcean
    Inherits System.Windows.Forms.Form

    Private Sub lnkResetDepts_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkResetDepts.LinkClicked
        cb.loaddeptsList(cboDept)
        DeptID = 0

        Dim ocm0 As OceanMaster

        ' A placeholder OceanMaster filled with default values and keyed only by omid, so
        ' EditBLDepartment acts on the current master.
        ocm0 = New OceanMaster(omid, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

        ocm0.Dept = New dept(DeptID, "", Nothing)

        If Not ocm0.EditBLDepartment(0) Then MsgBox("The department could not be reset.", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub chkbxEstimate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxEstimate.CheckedChanged

    End Sub

    Private Sub btnDestinationForwarder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDestinationForwarder.Click
        AddAgent.ShowDialog()
        cb.loadagents(cboDestForwarder)
        ' cboDestForwarder is reloaded before its text is set so a newly added agent can be
        ' matched; NewBillofLading is then emptied so the next dialog starts blank.
        cboDestForwarder.Text = NewBillofLading
        NewBillofLading = ""
    End Sub

    Private Sub rbConsoClearing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbConsoClearing.CheckedChanged

    End Sub

    Private Sub BLStatus()
        Try
            Dim ocm As norrarix
            Dim ocm1 As OceanMaster
            ocm1 = New OceanMaster(omid, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            ocm = New norrarix(0, Nothing, "", ocm1, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            ' When SelectHouseStatus returns Nothing, txtStatus keeps its previous text.
            ocm = ocm.SelectHouseStatus()

            If Not ocm Is Nothing Then


                hStatus = ocm.HouseStatus
                ' For example, HouseStatus "A" and trackingstatus "B" display as "A - B".
                txtStatus.Text = hStatus & " - " & ocm.trackingstatus
            End If
        Catch ex As Exception
            txtStatus.Text = ""
            MessageBox.Show(ex.Message)

        End Try

    End Sub


    Private Sub txtBillLading_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBillLading.Leave
        Try
            ' The lookup runs only while btnAdd reads "&Save", and fill_Listview is called only
            ' when at least one master is found.
            If btnAdd.Text = "&Save" Then
                _ar = cat.selectmasterbybilloflading(txtBillLading.Text, shipDirection)
                If _ar.Count > 0 Then fill_Listview()
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
