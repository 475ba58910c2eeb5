' Opens the transport invoice, payment, bills-balance, waybill and bank-branch windows from menu
' buttons, and refreshes the reminder counters. Invoice, payment and bank-branch windows open
' modally with ShowDialog; bills-balance and waybill windows go through showForm. reminders1 loads
' the current user's reminder totals into the labels and starts or stops the blinking timer from
' the unseen count.
Imports System.Deployment.Application
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports FontAwesome.Sharp
Imports ComponentFactory.Krypton.Toolkit
Imports LansaVex
Imports LansaVex.User
Partial Public Class MainForm1
    Inherits System.Windows.Forms.Form


    Private Sub btnTransportInvoiceList_Click(sender As Object, e As EventArgs) Handles btnTransportInvoiceList1.Click
        Dim uI As New UIInvoiceListTransport
        uI.ShowDialog()
    End Sub

    Private Sub btnReceiveTransportPayment1_Click(sender As Object, e As EventArgs) Handles btnReceiveTransportPayment1.Click
        Dim UIClientTransportPayment As New UIClientTransportPayment
        UIClientTransportPayment.ShowDialog()
    End Sub

    Private Sub btnTransportPaymentList1_Click(sender As Object, e As EventArgs) Handles btnTransportPaymentList1.Click
        Dim UITransportPaymentList As New UITransportPaymentList
        UITransportPaymentList.ShowDialog()
    End Sub

    Private Sub krbtnBillsBalancesList_Click(sender As Object, e As EventArgs) Handles krbtnBillsBalancesList.Click
        Dim ClientBillsBalancesList As New UIClientBillsByPeriodTotals
        showForm(ClientBillsBalancesList)
    End Sub

    Private Sub krbtnWaybill_Click(sender As Object, e As EventArgs) Handles krbtnWaybill.Click
        Dim UInewWaybill As New UIWaybill
        showForm(UInewWaybill)
    End Sub

    Private Sub krbtnBankBranches_Click(sender As Object, e As EventArgs) Handles krbtnBankBranches.Click
        ' Uses the VB default form instance instead of a new one, so the same form object is
        ' reused on every click.
        UIAddBankBranch.ShowDialog()
    End Sub
    Private Async Sub reminders1()
        Dim reminder As New reminder
        Try
            ' The counts are queried only when the connection check passes; otherwise the labels
            ' keep their previous text.
            If conn.CanConnect Then
                Dim krpLBL As KryptonLinkLabel = lnkReminders
                krpLBL.Text = Await reminder.selectUserreminderCount(ModMain.myuserid)

                krpLBL = lnkNewReminders
                krpLBL.Text = Await reminder.selectNotSeenCount(ModMain.myuserid)

                ' The unseen count is fetched a second time, so this label and lnkNewReminders can
                ' differ if reminders change between the two calls.
                lblNewReminder.Text = Await reminder.selectNotSeenCount(ModMain.myuserid)

                ' A count of 3 starts the blink and 0 stops it; non-numeric text makes CInt throw,
                ' and the empty Catch then leaves the timer unchanged.
                If CInt(lnkNewReminders.Text) > 0 Then tmrBlinking.Start() Else tmrBlinking.Stop()

            End If
        Catch ex As Exception
        End Try
    End Sub


End Class
