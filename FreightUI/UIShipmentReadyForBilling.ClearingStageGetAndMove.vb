' Loads selected shipments into this form's edit fields and moves checked shipments through the
' clearing billing stages. The three Get functions clear their panel, copy values from the
' selected package into shared form fields such as NorrarixID_Bill and OceaanMasterBL, and then
' call a fill routine. The two Move functions save each checked package through a trackingBLBill
' record and report the result in a label. They then turn off multi-select and reload their list.
' Each function awaits a short delay before it touches any controls.
Imports System.Data.SqlClient

Imports System.Net.Mail
Imports LansaVex
Imports Janus.Windows.ExplorerBar

Partial Public Class UIShipmentReadyForBilling
    Inherits Form

    Private Async Function GetLvClearingShipmentBilledObjects() As Task(Of String)
        ' This call comes before the Try block, so an exception thrown here is not caught by this
        ' function.
        ReleasecleanerBilled()
        Try
            ' The short awaited delay yields to the message loop. In WinForms the code after it
            ' resumes on the UI thread, so the control reads below stay on that thread.
            Await Threading.Tasks.Task.Delay(10)
            ' When several rows are selected, each pass overwrites the same shared fields, so the
            ' fill routine sees only the last selected package.
            For Each packages As package In lvClearingBillingBilled.SelectedObjects
                With packages
                    NorrarixID_Bill = .norrarix.norrarixid
                    OceaanMasterBL = .norrarix.oceanmaster.billoflading
                    clientID = .norrarix.consignee.clientid
                    clientName = .norrarix.consignee.name
                    dateDelivered = .norrarix.rel.datedelivered
                End With
            Next
            fillReleaseBilled()
            Return "OK"
        Catch ex As Exception
            ' Any exception is caught and "OK" is still returned, so a caller gets the same value
            ' whether or not an error occurred.
            Return "OK"
        End Try
    End Function
    Private Async Function GetLvClearingShipmentDispatchedObjects() As Task(Of String)
        ReleasecleanerDispatched()
        Try
            Await Threading.Tasks.Task.Delay(10)
            For Each packages As package In lvClearingBillingDispatched.SelectedObjects
                With packages
                    NorrarixID_Bill = .norrarix.norrarixid
                    OceaanMasterBL = .norrarix.oceanmaster.billoflading
                    dateDelivered = .norrarix.rel.datedelivered
                    ' This panel writes the delivered-by name straight into a control, not only
                    ' into a shared field.
                    cboBillDeliveredBY.Text = .norrarix.Bil.BillDeliveredBy.CompleteName
                End With
            Next
            fillReleaseDispatched()
            Return "OK"
        Catch ex As Exception
            Return "OK"
        End Try
    End Function
    Private Async Function GetLvPaymentShipmentObjects() As Task(Of String)
        Paymentcleaner()
        Try
            Await Threading.Tasks.Task.Delay(10)
            For Each packages As package In lvPaymentShipmentList.SelectedObjects
                With packages
                    NorrarixID_Bill = .norrarix.norrarixid
                    OceaanMasterBL = .norrarix.oceanmaster.billoflading
                    dateDelivered = .norrarix.rel.datedelivered
                    ' Here the client comes from the package's own client, not from the consignee,
                    ' and goes into the underscore fields.
                    _clientname = .client.name
                    _clientID = .client.clientid
                End With
            Next
            fillpayment()
            Return "OK"
        Catch ex As Exception
            Return "OK"
        End Try
    End Function

    Private Async Function MoveLvClearingShipmentObjects() As Task(Of String)
        Try

            Await Threading.Tasks.Task.Delay(10)
            For Each packages As package In lvClearingBilling.CheckedObjects
                With packages
                    Dim tracking As New trackingBLBill(New norrarix(.norrarix.norrarixid))
                    With tracking
                        ' The flag and its date are set together. When the box is checked, the
                        ' picker's date is stored without its time. When it is unchecked, False is
                        ' stored with the fixed date 01-01-2001.
                        If chkbxFilesReceived.Checked = True Then
                            .AccountsFileReceived = True
                            .AccountsDateFileReceived = dtpFilesReceived.Value.Date
                        Else
                            .AccountsFileReceived = False
                            .AccountsDateFileReceived = CDate("01-01-2001")
                        End If

                        .BillStatus = cboBillStatus.Text
                        .ReceivedRemarks = txtBillingRemarks.Text
                        .User = New User(myuserid)
                    End With
                    ' Every checked row writes to the same label, so it ends up showing only the
                    ' last row's outcome.
                    If tracking.edittrackingBLBill Then
                        lblSaveResults.Text = "Save successful"
                    Else
                        lblSaveResults.Text = "Error"
                    End If
                    worker.Start()
                End With
            Next
            ' Once all checked rows are saved, the checkboxes are hidden and flagMulti is reset.
            ' The panel is then cleared and the lists reloaded, so the saved rows show their new
            ' state.
            lvClearingBilling.CheckBoxes = False
            chkbxClearingCheckboxes.Checked = False
            flagMulti = False
            Releasecleaner()
            loadFilesClosedByOperations()
            fillRelease()
            Return "OK"
        Catch ex As Exception
            lblSaveResults.Text = "Error"
            MessageBox.Show(ex.Message)
            Return ex.Message
        End Try
    End Function
    Private Async Function MoveLvClearingShipmentFilesReceivedObjects() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)
            For Each packages As package In lvClearingBillingFilesReceived.CheckedObjects
                With packages
                    Dim tracking As New trackingBLBill(New norrarix(.norrarix.norrarixid))
                    With tracking
                        .Billed = True
                        ' The picker is set to today before it is read, so the bill date is always
                        ' the current date and the form displays it.
                        dtpBillDate.Value = Now.Date
                        .BillDate = dtpBillDate.Value.Date
                        .BillNumber = packages.norrarix.Bil.BillNumber
                        ' If the stored amount is 0, the other-invoice text box is used instead.
                        ' Blank text gives 0 and "150" gives 150. A stored amount of 200 is kept
                        ' as 200.
                        If packages.norrarix.Bil.BillAmount = 0 Then
                            .BillAmount = IIf(txtOtherInvAmount.Text = "", 0, txtOtherInvAmount.Text)
                        Else
                            .BillAmount = packages.norrarix.Bil.BillAmount
                        End If
                        .BillCurrency = New freightcurrency(CurrencyID)
                        .BillStatus = cboFileReceivedStatus.Text
                        .BilledRemarks = txtBillingRemarksFilesReceived.Text
                        .User = New User(myuserid)
                    End With
                    If tracking.edittrackingBLBillFilesReceived(taxTableID) Then
                        lblSaveResultsFilesReceived.Text = "Save successful"
                    Else
                        lblSaveResultsFilesReceived.Text = "Error"
                    End If
                    worker.Start()
                End With
            Next
            lvClearingBillingFilesReceived.CheckBoxes = False
            chkbxClearingCheckboxesFilesReceived.Checked = False
            flagMulti = False
            ReleasecleanerFilesReceived()
            loadClearingPendingShipmentFilesReceived()
            fillReleaseFilesReceived()
            Return "OK"
        Catch ex As Exception
            lblSaveResultsFilesReceived.Text = "Error"
            MessageBox.Show(ex.Message)
            Return ex.Message
        End Try
    End Function
End Class
