''' <summary>
''' Lets the user choose which record groups (shipments, accounting, clients) to reset with three
''' check boxes, then asks OceanMaster.ResetDatabase to do it on one button press. Each checkbox
''' handler copies its box's state into a matching Boolean field. The purge handler asks for a
''' Yes/No confirmation, then passes those three flags to ResetDatabase in shipment, accounting,
''' client order.
''' </summary>
Public Class UIResetDatabase
    ''' <summary>
    ''' Starts False, and only the CheckedChanged handler below changes it, so a box's flag follows
    ''' whatever state the box last changed to.
    ''' </summary>
    Dim vship As Boolean = False
    Dim vAcc As Boolean = False
    Dim vClient As Boolean = False

    Private Sub chkbxShipment_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxShipment.CheckedChanged
        If chkbxShipment.Checked Then
            vship = True
        Else
            vship = False
        End If
    End Sub

    Private Sub chkbxAccounting_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAccounting.CheckedChanged
        If chkbxAccounting.Checked Then
            vAcc = True
        Else
            vAcc = False
        End If
    End Sub

    Private Sub chkbxClients_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxClients.CheckedChanged
        If chkbxClients.Checked Then
            vClient = True
        Else
            vClient = False
        End If
    End Sub

    Private Sub btnPurge_Click(sender As Object, e As EventArgs) Handles btnPurge.Click
        Try
            ' Nothing runs unless the user answers Yes; a No ends the handler silently.
            If MsgBox("Are you sure you want to reset the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Data Reset") = MsgBoxResult.Yes Then
                ' The constructor gets only empty or default values, because the instance is used
                ' just to call ResetDatabase.
                Dim obj As New LansaVex.OceanMaster(0, DateTime.MinValue, "", 0, "", "", DateTime.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, DateTime.MinValue, "", "", Nothing, "", Nothing, Nothing, DateTime.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                ' Only a return of 1 shows the confirmation; any other value ends with no message,
                ' and an exception shows its error.
                If obj.ResetDatabase(vship, vAcc, vClient) = 1 Then
                    MsgBox("Database reset")
                End If
            End If
        Catch ex As Exception
            ' Any exception from building the object or from the reset is shown here instead of
            ' escaping the click handler.
            MsgBox("Database reset failed: " & ex.Message, MsgBoxStyle.Critical, "Data Reset")
        End Try
    End Sub
End Class
