' Marks checked rows in two pending-charge lists as paid, copies the selected bill's accounts
' fields into the edit controls, and saves billing entries. Each Move function builds a
' trackingconsolidation for every checked package, sets its paid flag and date from that list's
' checkbox and date picker, stamps the user, status and date, and saves it. It then reloads its
' list. The Get functions fill controls from the selected bills, and btnBillAdd_Click checks the
' input before saving one bill or all checked bills.
Imports LansaVex

Partial Public Class UIShipmentReadyForBilling
    Inherits System.Windows.Forms.Form

    Private Async Function MoveLvPendingFreightObjects() As Task(Of String)

        Try

            ' Awaiting the short delay hands an unfinished task back to the caller first. The rest
            ' resumes on the form's UI thread, so it may touch controls.
            Await Threading.Tasks.Task.Delay(10)

            For Each ob As package In lvFreehandList.CheckedObjects

                Dim Ocnhse As New norrarix(ob.norrarix.norrarixid)
                Dim conso As New trackingconsolidation(Ocnhse)

                With conso
                    If chkbxFreehandChargesPaid.Checked = True Then
                        .AdminChargesPaid = True
                        .DatePaid = dtpDatePaid.Value
                    Else
                        .AdminChargesPaid = False
                        .DatePaid = "01-01-2001"
                    End If

                    .User = New User(myuserid)
                    .TrackingStatus = "CONSOL CHARGES PAID"
                    .DateUpdated = Now.Date
                    If .EditFreightChargesPaid() Then
                    End If
                End With

            Next

            chkbxFreehandList.Checked = False

            ' Reloads the list so that rows just saved as paid no longer show up as pending.
            loadPendingFreightCharges()

            Return "OK"

        Catch ex As Exception

            MsgBox(ex.Message)
            Return ex.Message

        End Try

    End Function

    ''' <summary>
    ''' Works the same as MoveLvPendingFreightObjects, but uses the pickup list, its own checkbox
    ''' and date picker, and EditPickUpFreightChargesPaid.
    ''' </summary>
    Private Async Function MoveLvPickUpFreightObjects() As Task(Of String)

        Try

            Await Threading.Tasks.Task.Delay(10)

            For Each ob As package In lvPickUpFreight.CheckedObjects

                Dim Ocnhse As New norrarix(ob.norrarix.norrarixid)
                Dim conso As New trackingconsolidation(Ocnhse)

                With conso
                    If chkbxPickupChargesPaid.Checked = True Then
                        .AdminChargesPaid = True
                        .DatePaid = dtpPickupDatePaid.Value
                    Else
                        .AdminChargesPaid = False
                        .DatePaid = "01-01-2001"
                    End If

                    .User = New User(myuserid)
                    .TrackingStatus = "CONSOL CHARGES PAID"
                    .DateUpdated = Now.Date

                    If .EditPickUpFreightChargesPaid() Then
                    End If
                End With

            Next

            chkbxPickupChargesPaid.Checked = False

            loadPendingPickUpCharges()

            Return "OK"

        Catch ex As Exception

            MsgBox(ex.Message)
            Return ex.Message

        End Try

    End Function

    Private Async Function GetLvClearingObjects() As Task(Of String)

        Await Threading.Tasks.Task.Delay(10)

        ' If several bills are selected, the controls keep the last bill's values. If none is
        ' selected, the controls are left unchanged. There is no Try here, so an error ends up in
        ' the returned task.
        For Each tbill As trackingBLBill In lvClearingBilling.SelectedObjects

            With tbill

                dtpFilesReceived.Value = tbill.AccountsDateFileReceived

                If tbill.AccountsFileReceived = True Then
                    chkbxFilesReceived.Checked = True
                Else
                    chkbxFilesReceived.Checked = False
                End If

                txtBillingRemarks.Text = .AccountsRemarks

            End With
        Next

        Return "OK"

    End Function

    Private Async Function GetLvClearingFilesReceivedObjects() As Task(Of String)

        Await Threading.Tasks.Task.Delay(10)

        For Each tbill As trackingBLBill In lvClearingBillingFilesReceived.SelectedObjects

            With tbill
                ' Stores the bill's norrarixid, which btnBillAdd_Click accepts as a selection when
                ' it is not 0.
                NorrarixID_Bill = tbill.Ocnhse.norrarixid
                txtBillingRemarksFilesReceived.Text = .AccountsRemarks
            End With
        Next

        Return "OK"

    End Function

    Private Async Function GetLvPaymentObjects() As Task(Of String)

        Await Threading.Tasks.Task.Delay(10)

        For Each tbill As trackingBLBill In lvPayment.SelectedObjects

            With tbill

                If .PartialPaid = True Then
                    chkbxPartialPayment.Checked = True
                    dtpPartialPayment.Value = .DatePartialPaid
                Else
                    chkbxPartialPayment.Checked = False
                    ' A missing payment shows as the placeholder date 01-01-2001 rather than
                    ' leaving the previous bill's date in the picker.
                    dtpPartialPayment.Value = "01-01-2001"
                End If

                If .FullPaid = True Then
                    chkbxFullPayment.Checked = True
                    dtpFullPayment.Value = .DateFullPaid
                Else
                    chkbxFullPayment.Checked = False
                    dtpFullPayment.Value = "01-01-2001"
                End If

            End With
        Next

        Return "OK"

    End Function

    Private Async Sub btnBillAdd_Click(sender As Object, e As EventArgs) Handles btnBillAdd.Click

        ' A save needs either a bill picked in the files-received list, which sets
        ' NorrarixID_Bill, or at least one checked row.
        If NorrarixID_Bill = 0 And lvClearingBilling.CheckedItems.Count = 0 Then

            MsgBox("Please select a BL")
            Exit Sub

        Else

            Dim datePaid As Date = dtpFilesReceived.Value.Date

            ' Only the date part is compared. So a picker still set to 1 January 2001 with Files
            ' Received ticked is rejected.
            If datePaid = "01-01-2001" And chkbxFilesReceived.Checked = True Then
                MsgBox("Enter Date File Received.")
                Exit Sub
            End If
        End If

        ' In single mode the bill is saved and the view refreshed without asking for confirmation.
        If Not flagMulti Then
            Releasesaveinfo()
            fillRelease()
            Exit Sub
        End If

        If MsgBox("This will give all selected BLs the values put in.", MsgBoxStyle.OkCancel, "Multi Selection") = vbOK Then

            ' The bulk save runs only after the user presses OK. Cancel leaves everything
            ' unchanged.
            Await MoveLvClearingShipmentObjects()

            fillRelease()
        End If

    End Sub

End Class
