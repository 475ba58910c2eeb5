' Event handlers for a billing form's shipment lists and "paid" buttons. Clicks on the freehand,
' pick-up, payment, billed and dispatched lists each await a matching Get… method. The freehand
' and pick-up paid buttons use a multi-selection flag to choose between a single-item update and
' an awaited Move… method. Typing a BL number reloads the list on whichever navigator page is
' selected.
Imports ComponentFactory.Krypton.Toolkit
Imports LansaVex
Imports System.Security.Cryptography
Imports MailKit
Imports MimeKit
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Linq
Partial Public Class UIShipmentReadyForBilling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wired to lvFreehandList's click, not a control named lvPendingFreight.
    ''' </summary>
    Private Async Sub lvPendingFreight_Click(sender As Object, e As EventArgs) Handles lvFreehandList.Click


        Await GetLvPendingFreightObjects()

    End Sub
    Private Async Sub btnFreehandFreightPaid_Click(sender As Object, e As EventArgs) Handles btnFreehandFreightPaid.Click


        ' When flagFreehandMulti is False the synchronous single update runs; otherwise the
        ' awaited multi-item move runs.
        If flagFreehandMulti = False Then
            SingleFreehandUpdate()


        Else

            Await MoveLvPendingFreightObjects()


        End If

    End Sub
    Private Async Sub txtBL_TextChanged(sender As Object, e As EventArgs) Handles txtBL.TextChanged

        ' The package instance exists only to call selectItemsReadyForBillingByBL; none of its
        ' constructor values are read here.
        Dim pck As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)

        ' Queries start at five characters: "ABCD" does nothing, "ABCDE" runs the lookup. Shorter
        ' text leaves every list unchanged.
        If txtBL.TextLength > 4 Then
            Dim readyItems = Await pck.selectItemsReadyForBillingByBL(txtBL.Text)


            ' Each check compares the selected page with a different page, so at most one list
            ' receives the results.
            If KryptonNavigator1.SelectedPage Is krPageClearingJobs Then lvClearingBilling.SetObjects(readyItems)
            If KryptonNavigator1.SelectedPage Is krPagePayments Then lvPaymentShipmentList.SetObjects(readyItems)
            If KryptonNavigator1.SelectedPage Is krPageFilesReceived Then lvClearingBillingFilesReceived.SetObjects(readyItems)
            If KryptonNavigator1.SelectedPage Is krPageBilled Then lvClearingBillingBilled.SetObjects(readyItems)
            If KryptonNavigator1.SelectedPage Is krPageDispatched Then lvClearingBillingDispatched.SetObjects(readyItems)

        End If

    End Sub
    Private Async Sub btnPickUpChargesPaid_Click(sender As Object, e As EventArgs) Handles btnPickUpChargesPaid.Click

        If flagPickUpMulti = False Then
            SinglePickUpUpdate()


        Else

            Await MoveLvPickUpFreightObjects()


        End If

    End Sub
    Private Async Sub lvPickUpFreight_Click(sender As Object, e As EventArgs) Handles lvPickUpFreight.Click

        ' Any exception from the pick-up lookup is discarded with no message.
        Try

            Await GetLvPickUpFreightObjects()

        Catch ex As Exception
        End Try

    End Sub
    Private Async Sub lvPaymentShipmentList_Click(sender As Object, e As EventArgs) Handles lvPaymentShipmentList.Click


        Await GetLvPaymentShipmentObjects()


    End Sub
    Private Async Sub btnUpdatePayment_Click(sender As Object, e As EventArgs) Handles btnUpdatePayment.Click

        ' Stops only when there is neither a current bill ID nor any checked row.
        If NorrarixID_Bill = 0 And lvPaymentShipmentList.CheckedItems.Count = 0 Then
            MsgBox("Please select a BL")
            Exit Sub
        End If

        ' With flagMulti True but nothing checked, the single path still runs and needs a nonzero
        ' NorrarixID_Bill.
        If flagMulti = False Or lvPaymentShipmentList.CheckedItems.Count = 0 Then
            If NorrarixID_Bill = 0 Then Exit Sub
            PaymentSaveinfo()
            fillpayment()

        Else
            If lvPaymentShipmentList.CheckedItems.Count > 0 Then
                ' Choosing Cancel skips both the move and the refresh by fillpayment.
                If MsgBox("This will give all selected BLs the values Selected.", MsgBoxStyle.OkCancel, "Payment Multi Selection") = MsgBoxResult.Ok Then

                    Await MoveLvPaymentShipmentObjects()
                    fillpayment()

                End If

            End If


        End If
    End Sub
    Private Async Sub lvClearingBillingBilled_Click(sender As Object, e As EventArgs) Handles lvClearingBillingBilled.Click


        Await GetLvClearingShipmentBilledObjects()


    End Sub

    Private Async Sub lvClearingBillingDispatched_Click(sender As Object, e As EventArgs) Handles lvClearingBillingDispatched.Click

        Await GetLvClearingShipmentDispatchedObjects()

    End Sub

End Class
