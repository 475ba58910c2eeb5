' Handles the buttons that move BLs between billing stages and the menu item that moves selected
' files-received rows to a new house status. Each add button first checks a required date or bill
' number. It then either moves every selected row after an OK/Cancel prompt when flagMulti is set,
' or saves the single row held in NorrarixID_Bill. The shared fields dateDelivered, flagMulti,
' NorrarixID_Bill and housestatus are set elsewhere in the class and must be current before a
' click.
Imports LansaVex
Imports LansaVex.ModMain


Partial Public Class UIShipmentReadyForBilling
    Inherits Form

    Private Async Sub btnBillAddBilled_Click(sender As Object, e As EventArgs) Handles btnBillAddBilled.Click
        Try

            ' The date 01-01-2001 is the "not yet set" value, and its day and month are both 01,
            ' so culture date order does not change the parse. This check only blocks the move
            ' when the target status is DISPATCHED.
            If dateDelivered = CDate("01-01-2001") And cboBillsStatus.Text = "DISPATCHED" Then
                MsgBox("BL Dispatch Date Not updated")
                Exit Sub
            Else
                If flagMulti Then
                    Dim msgcof = MsgBox("This will move all selected BLs.", MsgBoxStyle.OkCancel, "Multi Selection")

                    If msgcof = vbOK Then
                        Await MoveLvClearingShipmentBilledObjects()

                    End If
                Else
                    ' A zero id means no single row is chosen, so the handler ends without saving
                    ' anything.
                    If NorrarixID_Bill <> 0 Then
                        ReleasesaveinfoBilled()
                    Else
                        Exit Sub
                    End If

                End If


            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Async Sub btnBillAddDispatched_Click(sender As Object, e As EventArgs) Handles btnBillAddDispatched.Click
        ' This is the same date check, but it only blocks when the target is DELIVERED. It runs
        ' before the Try, unlike the other buttons.
        If dateDelivered = CDate("01-01-2001") And cboDispatchedStatus.Text = "DELIVERED" Then
            MsgBox("BL Delivery Status Not updated")
            Exit Sub
        Else
            Try
                If flagMulti Then
                    Dim msgcof = MsgBox("This will move all selected BLs.", MsgBoxStyle.OkCancel, "Multi Selection")

                    If msgcof = vbOK Then
                        Await MoveLvClearingShipmentDispatchedObjects()

                    End If
                Else
                    If NorrarixID_Bill <> 0 Then
                        ReleasesaveinfoDispatched()
                    Else
                        Exit Sub
                    End If

                End If

            Catch ex As Exception

            End Try


        End If


    End Sub

    Private Async Sub btnBillAddFilesReceived_Click(sender As Object, e As EventArgs) Handles btnBillAddFilesReceived.Click
        Try
            ' This date check applies whatever status is picked, so files can never be moved while
            ' the date is still the 01-01-2001 value.
            If dateDelivered = CDate("01-01-2001") Then
                MsgBox("BL Delivery Status Not updated")
                Exit Sub
            Else

                ' A blank bill number only blocks the move when the target status is BILL
                ' COMPLETED. Other statuses may proceed without one.
                If txtBillNumber.Text = "" And cboFileReceivedStatus.Text = "BILL COMPLETED" Then
                    MsgBox("Please Enter Bill Number")
                    Exit Sub
                Else

                    If flagMulti Then
                        Dim msgcof = MsgBox("This will move all selected BLs.", MsgBoxStyle.OkCancel, "Multi Selection")

                        If msgcof = vbOK Then
                            Await MoveLvClearingShipmentFilesReceivedObjects()

                        End If
                    Else
                        If NorrarixID_Bill <> 0 Then
                            ReleasesaveinfoFilesReceived()
                        Else
                            Exit Sub
                        End If

                    End If

                End If


            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Async Sub lvClearingBillingFilesReceived_Click(sender As Object, e As EventArgs) Handles lvClearingBillingFilesReceived.Click
        Try
            Await GetLvClearingShipmentFilesReceivedObjects()
        Catch ex As Exception

        End Try
    End Sub

    Private Async Sub cmusReadyForBilling_Click(sender As Object, e As EventArgs) Handles cmusReadyForBilling.Click


        Dim msgcof = MsgBox("Are you sure you want to move items to " & cmusReadyForBilling.Text & "?", MsgBoxStyle.Question + vbYesNo, "Move Confirmation")
        If msgcof = vbYes Then


            ' housestatus is only assigned when the menu text is exactly "Ready For Billing". For
            ' any other text, MoveHouse receives whatever value housestatus already held.
            If cmusReadyForBilling.Text = "Ready For Billing" Then
                housestatus = "rfb"
            End If


            Await (MoveLvDeliveryObjects())


        End If
    End Sub
    Private Async Function MoveLvDeliveryObjects() As Task(Of String)
        ' The short delay gives the method an await, so the loop runs as a continuation after it.
        Await Threading.Tasks.Task.Delay(10)

        ' One object is reused for every selected row; only norrarixid changes between calls to
        ' MoveHouse.
        Dim objDests As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
        ' Each selected package gives one MoveHouse call from FILES RECEIVED to housestatus. For
        ' example, three selected rows mean three calls, and no selection means no calls.
        For Each tObj As package In lvClearingBillingFilesReceived.SelectedObjects

            Dim forpackageObject As package = tObj

            objDests.norrarixid = tObj.norrarix.norrarixid
            objDests.MoveHouse(housestatus, "FILES RECEIVED", myuserid, Date.MinValue)

            forpackageObject = Nothing
        Next

        ' The list is reloaded once, after all moves, so it shows the updated statuses.
        loadClearingPendingShipmentFilesReceived()


        Return "OK"
    End Function
End Class
