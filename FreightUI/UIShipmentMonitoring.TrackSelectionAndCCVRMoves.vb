' Copies the fields of the selected shipment rows into the tracking and CCVR petition screens, and
' moves checked CCVR shipments to another status. The two Get functions walk a list view's
' selected objects and write form-level fields that other code reads, such as NorrarixID_Common,
' oceanmasterID_All, the email subject and the client id; with several rows selected, the last
' row's values are the ones left. The two Move functions reuse one norrarix object, set its id for
' each checked row and call MoveHouse with housestatus as the target. The menu handler must set
' housestatus before it awaits the move. Each async function catches its own exceptions and
' returns "Error", or "OK" on success.
Imports LansaVex

Partial Public Class UIShipmentMonitoring
    Inherits Form

    Private Async Function GetTrackLVObjects() As Task(Of String)
        Try
            ' Awaiting the delay gives control back to the caller before any control is written;
            ' the rest of the method runs when the delay ends.
            Await Threading.Tasks.Task.Delay(10)
            Dim oItem As package
            For Each oItem In lvTrack.SelectedObjects
                Dim item As package = oItem
                ' These fields are overwritten for every selected row, so the last row processed
                ' wins and no values are combined.
                norrarixID_Track = oItem.norrarix.norrarixid
                NorrarixID_Common = oItem.norrarix.norrarixid
                BillOfLadingNo_Common = oItem.norrarix.billoflading
                dtpDateIDFSubmitted.Value = oItem.norrarix.idf.idfdatesubmitted
                oceanmasterID_All = oItem.norrarix.oceanmaster.oceanmasterid
                dischargePortID_Exam = oItem.norrarix.oceanmaster.portofdischarge.portid
                dischargePortName_Exam = oItem.norrarix.oceanmaster.portofdischarge.name
                dtpTrackETA.Value = oItem.norrarix.oceanmaster.eta
                JType = oItem.norrarix.oceanmaster.JobType
                loadShippingLine()
                _emailSubject = "Your " & oItem.description & " from " & oItem.norrarix.oceanmaster.portofloading.name
                _clientEmail = oItem.client.email
                OceaanMasterBL = oItem.norrarix.oceanmaster.billoflading
                oceanmasterID_All = oItem.norrarix.oceanmaster.oceanmasterid

                _clientID = oItem.client.clientid
                cboShippingLine.Text = oItem.norrarix.oceanmaster.shippingline.name
                cboVessel.Text = oItem.norrarix.oceanmaster.mastervessel.name
                ld.loadterminal(cboTrackTerminal, dischargePortID_Exam)
                cboTrackTerminal.Text = oItem.norrarix.oceanmaster.dischargeterminal.name
                txtTrackRemarks.Text = oItem.norrarix.boe.TrackingComment
                cboTrackBOEStatus.Text = oItem.norrarix.boe.BOEStatus
                ' This assignment has its own Try, so a failure in this field alone is ignored and
                ' the remaining rows are still processed.
                Try
                    dtpDateSentForDuty.Value = oItem.norrarix.boe.DateSentForDuty
                Catch ex As Exception

                End Try
                item = Nothing
            Next
            Return "OK"
        Catch ex As Exception
            Return "Error"
        End Try
    End Function
    Private Async Function GetCCVRPetitionLVObjects() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)
            Dim oItem As package
            For Each oItem In lvCCVRPetitionItems.SelectedObjects
                Dim item As package = oItem
                norrarixID_CCVR = oItem.norrarix.norrarixid
                NorrarixID_Common = oItem.norrarix.norrarixid
                BillOfLadingNo_Common = oItem.norrarix.billoflading
                oceanmasterID_All = oItem.norrarix.oceanmaster.oceanmasterid
                dtpDateIDFSubmittedPetition.Value = oItem.norrarix.idf.idfdatesubmitted
                txtCCVRPetitionRemarks.Text = oItem.norrarix.idf.IDFRemarks
                _emailSubject = "Your " & oItem.description & " from " & oItem.norrarix.oceanmaster.portofloading.name
                _clientEmail = oItem.client.email
                txtCCVRPetitionConsigneeEmail.Text = oItem.client.email
                OceaanMasterBL = oItem.norrarix.oceanmaster.billoflading
                oceanmasterID_All = oItem.norrarix.oceanmaster.oceanmasterid
                _clientID = oItem.client.clientid
                item = Nothing
            Next
            ' This runs once, after the loop, so it works from the last selected row's fields.
            fillfcvrPetition()
            Return "OK"
        Catch ex As Exception
            Return "Error"
        End Try
    End Function
    Private Async Function MoveCCVRPendingLVObjects() As Task(Of String)
        Try
            ' One instance serves every move. Only norrarixid changes per item, so MoveHouse
            ' works from that id.
            Dim oh As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Await Threading.Tasks.Task.Delay(10)
            ' The move uses checked rows, not selected ones. If MoveHouse throws for one row, the
            ' later rows are skipped, the reload below does not run, and the method returns
            ' "Error".
            For Each oItem As package In lvCCVRPending.CheckedObjects
                With oItem
                    Dim item As package = oItem
                    oh.norrarixid = oItem.norrarix.norrarixid
                    ' The target status comes from housestatus, which cmuCCVR_ItemClicked sets
                    ' before this method is awaited.
                    oh.MoveHouse(housestatus, "PENDING", myuserid, Date.MinValue)
                    item = Nothing
                End With
            Next
            loadCCVRPendingShipment()
            Return "OK"
        Catch ex As Exception
            Return "Error"
        End Try
    End Function
    Private Async Function MoveCCVRPetitionsLVObjects() As Task(Of String)
        Try
            Dim oh As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Await Threading.Tasks.Task.Delay(10)
            For Each oItem As package In lvCCVRPetitionItems.CheckedObjects
                With oItem
                    Dim item As package = oItem
                    oh.norrarixid = oItem.norrarix.norrarixid
                    ' Only the second argument differs from the pending move. Here it is "CCVR
                    ' PETITION" instead of "PENDING".
                    oh.MoveHouse(housestatus, "CCVR PETITION", myuserid, Date.MinValue)
                    item = Nothing
                End With
            Next
            loadCCVRPendingShipment()
            Return "OK"
        Catch ex As Exception
            Return "Error"
        End Try
    End Function

    Private Async Sub cmuCCVR_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles cmuCCVR.ItemClicked
        ' Nothing is changed unless the user answers Yes.
        If MsgBox("Are you sure you want to move items to " & e.ClickedItem.Text & "?", vbYesNo Or vbQuestion, "Deletion Confirmation") = vbYes Then
            ' The menu text is mapped to a status code; for example "Compliance" gives "com". Text
            ' that matches none of these branches leaves housestatus with whatever value it had
            ' before, and the move still runs with that value.
            If e.ClickedItem.Text = "Declaration" Then
                housestatus = "boe"
            ElseIf e.ClickedItem.Text = "Compliance" Then
                housestatus = "com"
            ElseIf e.ClickedItem.Text = "Shipping Line Release" Then
                housestatus = "do"
            ElseIf e.ClickedItem.Text = "Examination" Then
                housestatus = "exS"
            ElseIf e.ClickedItem.Text = "Delivery" Then
                housestatus = "trl"
            ElseIf e.ClickedItem.Text = "Ready For Billing" Then
                housestatus = "rfb"
            ElseIf e.ClickedItem.Text = "Billed" Then
                housestatus = "bilD"
            End If
            ' On "Error" the list is reloaded to show the moves that stood and the user is told;
            ' the check boxes are cleared only on "OK".
            Dim moveResult As String = Await MoveCCVRPendingLVObjects()
            If moveResult = "Error" Then
                loadCCVRPendingShipment()
                MsgBox("Some items could not be moved to " & e.ClickedItem.Text & ". Please check the list and try again.", vbOKOnly Or vbExclamation, "Move Items")
            Else
                chkbxCCVRListViewBoxes.Checked = False
            End If
        End If
    End Sub
End Class
