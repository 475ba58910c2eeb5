' The shipment monitoring form's context-menu handlers move the checked items between stages. Each
' handler asks the user to confirm and maps the clicked menu item's Text to a short status code.
' It stores that code in the shared housestatus field before it awaits the move method for its own
' list, then clears that list's select-all check box. If the text matches no branch, housestatus
' keeps its previous value and the move still runs. Clicking the track list loads the selected BL
' and warns the user on any result other than "OK".
Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The menu text serves as both the prompt wording and the branch key, so renaming a menu item
    ''' changes which status code is chosen. For example, "Delivery" sets "trl".
    ''' </summary>
    Private Async Sub cmuShippingLine_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles cmuShippingLine.ItemClicked
        If MsgBox("Are you sure you want to move items to " & e.ClickedItem.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Move Confirmation") = vbYes Then
            If e.ClickedItem.Text = "Examination" Then
                housestatus = "exS"
            ElseIf e.ClickedItem.Text = "Delivery" Then
                housestatus = "trl"
            ElseIf e.ClickedItem.Text = "Compliance" Then
                housestatus = "com"
            End If
            Await MoveLvShippinglineObjects()
            ' The box is cleared only after the awaited move has finished, and only on the
            ' confirmed path.
            chkbxShippinglineCheckboxes.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' For example, choosing "Shipping Line Release" sets "do" before MoveLvExaminationObjects is
    ''' awaited.
    ''' </summary>
    Private Async Sub cmuExamination_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles cmuExamination.ItemClicked
        If MsgBox("Are you sure you want to move items to " & e.ClickedItem.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Move Confirmation") = vbYes Then
            If e.ClickedItem.Text = "Delivery" Then
                housestatus = "trl"
            ElseIf e.ClickedItem.Text = "Shipping Line Release" Then
                housestatus = "do"
            ElseIf e.ClickedItem.Text = "Billed" Then
                housestatus = "bil"
            End If
            Await MoveLvExaminationObjects()
            chkbxExaminationCheckboxes.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' This menu offers two targets, and "Examination" maps to the same "exS" code that the
    ''' shipping line menu uses.
    ''' </summary>
    Private Async Sub cmuDelivery_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles cmuDelivery.ItemClicked
        If MsgBox("Are you sure you want to move items to " & e.ClickedItem.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Move Confirmation") = vbYes Then
            If e.ClickedItem.Text = "Ready For Billing" Then
                housestatus = "rfb"
            ElseIf e.ClickedItem.Text = "Examination" Then
                housestatus = "exS"
            End If
            Await MoveLvDeliveryObjects()
            chkbxDeliveryCheckboxes.Checked = False
        End If
    End Sub

    Private Async Sub cmuCCVRPetitions_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles cmuCCVRPetitions.ItemClicked
        If MsgBox("Are you sure you want to move items to " & e.ClickedItem.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Move Confirmation") = vbYes Then
            ' Only "CCVR" sets a code here; any other item leaves housestatus unchanged.
            If e.ClickedItem.Text = "CCVR" Then
                housestatus = "ccvr"
            End If
            ' On "Error" the list is reloaded to show the moves that stood and the user is told;
            ' the check boxes are cleared only on "OK".
            If Await MoveCCVRPetitionsLVObjects() = "Error" Then
                loadCCVRPendingShipmentPetition()
                MsgBox("Some items could not be moved to " & e.ClickedItem.Text & ". Please check the list and try again.", vbOKOnly Or vbExclamation, "Move Items")
            Else
                chkbxCCVRPetitionListViewBoxes.Checked = False
            End If
        End If

    End Sub


    Private Async Sub lvTrack_Click(sender As Object, e As System.EventArgs) Handles lvTrack.Click
        ' The warning is shown for every result other than exactly "OK", not just for "Error".
        If Await GetTrackLVObjects() <> "OK" Then MsgBox("The selected BL could not be loaded", vbExclamation)
    End Sub

End Class
