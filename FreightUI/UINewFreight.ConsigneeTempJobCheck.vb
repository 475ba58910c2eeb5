' When a consignee is chosen, the form records its client id, loads that client's temporary jobs,
' and warns the user if any appear in the results list.
Imports MySql.Data.MySqlClient
Imports System
Imports System.Net.Mail
Imports MimeKit
Imports MailKit
Imports MailKit.Net.Smtp
Imports LansaVex
Partial Public Class UINewFreight
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub cboConsignee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboConsignee.SelectedIndexChanged
        ' This must run before checkTempJob, which queries by clientID.
        clientID = CType(cboConsignee.SelectedItem, client).clientid
        checkTempJob()
    End Sub
    Private Sub checkTempJob()
        Dim ocean As OceanMaster = New OceanMaster()
        _ar = ocean.selectClientTemporaryJob(clientID)
        Me.fill_ListviewNoFill()

        ' The warning depends on the list view's item count, not on _ar directly.
        If Me.lvResults.Items.Count > 0 Then
            MsgBox("Client has temporary / deposit payment", MsgBoxStyle.OkOnly, "Deposit Payment")

        End If
    End Sub

End Class
