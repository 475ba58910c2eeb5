' Moves checked shipments from one billing stage to the next. Billed bills become dispatched,
' dispatched bills become delivered, and paid items get payment flags. Each move builds a
' trackingBLBill for the shipment's norrarix and calls that stage's edit method. It then turns off
' the list checkboxes, clears the select-all box and flagMulti, and runs the stage's cleaner,
' pending loader and fill routine. Two further functions copy the norrarix id of the selected row
' into NorrarixID_Freight or NorrarixID_PickUp. The move functions show any caught exception in a
' message box and return its text.
Imports LansaVex
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports ComponentFactory
Imports System.Drawing.Printing
Imports ComponentFactory.Krypton.Toolkit
Imports System.Windows.Forms


Partial Public Class UIShipmentReadyForBilling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks each checked shipment's bill as dispatched and stamps it with the current user, then
    ''' clears the selection and reloads the lists. It returns the exception message when an
    ''' exception is caught.
    ''' </summary>
    Private Async Function MoveLvClearingShipmentBilledObjects() As Task(Of String)
        Try
            ' The awaited delay makes the function yield once before the loop starts.
            Await Threading.Tasks.Task.Delay(10)
            For Each pck As package In lvClearingBillingBilled.CheckedObjects()

                With pck
                    Dim ocn As New norrarix(.norrarix.norrarixid)
                    Dim cb As New trackingBLBill(ocn) With {
                        .Dispatched = True,
                        .DateDispatched = dtpDateDispatched.Value.Date,
                        .BillStatus = cboBillsStatus.Text,
                        .DispatchedRemarks = txtBillingRemarksBilled.Text,
                        .User = New User(myuserid)
                    }

                    ' The label is overwritten for each shipment, so after the loop it shows only
                    ' the last checked item's result.
                    If cb.edittrackingBLBillBilled = True Then
                        lblSaveResultsBilled.Text = "Save successful"
                    Else
                        lblSaveResultsBilled.Text = "Error"
                    End If
                    ' Runs once per checked shipment inside the loop, while the payment move
                    ' starts the worker once after reloading.
                    worker.Start()
                End With

            Next
            ' Checkboxes, the select-all box and flagMulti are reset together so the reloaded list
            ' starts without a multi-selection.
            lvClearingBillingBilled.CheckBoxes = False
            chkbxClearingCheckboxesBilled.Checked = False
            flagMulti = False
            ' These calls run only after every checked item has been saved, so the reloaded lists
            ' include all edits from this pass.
            ReleasecleanerBilled()
            loadClearingPendingShipmentBilled()
            fillReleaseBilled()
            Return "OK"
        Catch ex As Exception
            lblSaveResultsBilled.Text = "Error"
            MsgBox(ex.Message)
            Return ex.Message
        End Try
    End Function
    Private Async Function MoveLvClearingShipmentDispatchedObjects() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)
            For Each pck As package In lvClearingBillingDispatched.CheckedObjects()

                With pck
                    Dim ocn As New norrarix(.norrarix.norrarixid)
                    ' The delivered date keeps dtpDateDelivered's full value, time included,
                    ' whereas the billed move stores only the .Date part.
                    Dim cb As New trackingBLBill(ocn) With {
                        .BillDelivered = True,
                        .DateBillDelivered = dtpDateDelivered.Value,
                        .BillStatus = cboDispatchedStatus.Text,
                        .BillReceivedBy = txtDeliveryReceivedBy.Text,
                        .DeliverdRemarks = txtBillingRemarksDispatched.Text,
                        .User = New User(myuserid)
                    }

                    If cb.edittrackingBLBillDispatched = True Then
                        lblSaveResultsDispatched.Text = "Save successful"
                    Else
                        lblSaveResultsDispatched.Text = "Error"
                    End If
                    worker.Start()
                End With

            Next
            lvClearingBillingDispatched.CheckBoxes = False
            chkbxClearingCheckboxesDispatched.Checked = False
            flagMulti = False
            ReleasecleanerDispatched()
            loadClearingPendingShipmentDispatched()
            fillReleaseDispatched()
            Return "OK"
        Catch ex As Exception
            lblSaveResultsDispatched.Text = "Error"
            MsgBox(ex.Message)
            Return ex.Message
        End Try
    End Function
    Private Async Function MoveLvPaymentShipmentObjects() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)

            ' This flag keeps an error visible. For example, with three checked items where only
            ' the second fails, the label stays "Error" because the success text is written after
            ' the loop only when no save failed.
            Dim saveFailed As Boolean = False
            For Each pck As package In lvPaymentShipmentList.CheckedObjects()

                With pck
                    Dim ocn As New norrarix(.norrarix.norrarixid)
                    Dim cb As New trackingBLBill(ocn)
                    ' An unchecked box clears the flag and assigns the literal "01-01-2001" to the
                    ' date.
                    If chkbxPartialPayment.Checked = True Then
                        cb.PartialPaid = True
                        cb.DatePartialPaid = dtpPartialPayment.Value.Date
                    Else
                        cb.PartialPaid = False
                        cb.DatePartialPaid = "01-01-2001"
                    End If

                    If chkbxFullPayment.Checked = True Then
                        cb.FullPaid = True
                        cb.DateFullPaid = dtpPartialPayment.Value.Date
                    Else
                        cb.FullPaid = False
                        cb.DateFullPaid = "01-01-2001"
                    End If
                    cb.User = New User(myuserid)

                    ' Only a failed save acts here; success is reported once, after the loop.
                    If cb.edittrackingBLBillPayment = True Then
                    Else
                        saveFailed = True
                        lblSaveResults1.Text = "Error"
                    End If
                End With

            Next
            lvPaymentShipmentList.CheckBoxes = False
            chkbxPayment.Checked = False
            flagMulti = False
            If Not saveFailed Then lblSaveResults1.Text = "Save successful"
            Paymentcleaner()
            loadPaymentPendingShipment()
            fillpayment()
            worker.Start()
            Return "OK"
        Catch ex As Exception
            lblSaveResults1.Text = "Error"
            MsgBox(ex.Message)
            Return ex.Message
        End Try
    End Function
    Private Async Function GetLvPendingFreightObjects() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)

            ' With several rows selected, each pass overwrites the id, so the last row's id
            ' remains; with none selected, NorrarixID_Freight keeps its earlier value.
            For Each pck As package In lvFreehandList.SelectedObjects()

                With pck
                    NorrarixID_Freight = .norrarix.norrarixid
                End With

            Next
            Return "OK"
        Catch ex As Exception
            ' An exception also returns "OK", so the caller cannot tell a failure from success.
            Return "OK"
        End Try
    End Function
    Private Async Function GetLvPickUpFreightObjects() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)

            For Each pck As package In lvPickUpFreight.SelectedObjects()

                With pck
                    ' Same rule as the freight list: the last selected row wins, and an empty
                    ' selection leaves NorrarixID_PickUp unchanged.
                    NorrarixID_PickUp = .norrarix.norrarixid
                End With

            Next
            Return "OK"
        Catch ex As Exception
            Return "OK"
        End Try
    End Function
End Class
