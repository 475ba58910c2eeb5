' On load, fills labels with the selected currency name, the day's start amount and today's
' payment figures, each read by a fixed position in the list todaysPayments returns; an exception
' stops the filling and leaves later labels unchanged.
Imports LansaVex
Public Class Summary
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Summary_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Dim c As New currency(0, "")
            c = c.selectcurrency
            lblCurr1.Text = c.currencyname
            lblCurr.Text = c.currencyname
            ' The start amount has its own Try, so a failure there does not stop the payment
            ' labels.
            Call loadstartamount()
            Dim mp As New masterpayment(0, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            Dim list As ArrayList = mp.todaysPayments()
            lblDepositPayments.Text = list.Item(11)
            lblCashInv.Text = list.Item(0)
            lblChequeInv.Text = list.Item(1)
            lblCashDeposit.Text = list.Item(3)
            lblChequeDeposit.Text = list.Item(4)
            ' Positions 2 and 5 count toward credits without a label of their own; position 11 is
            ' shown but not totalled.
            lblTotalCredits.Text = list.Item(0) + list.Item(1) + list.Item(2) + list.Item(3) + list.Item(4) + list.Item(5)

            lblCashExp.Text = list.Item(6)
            lblChequeExp.Text = list.Item(7)
            lblOtherExp.Text = list.Item(9)
            lblClientRefunds.Text = list.Item(10)
            ' Position 8 enters the debit total without a label of its own.
            lblTotalDebits.Text = list.Item(6) + list.Item(7) + list.Item(8) + list.Item(9) + list.Item(10)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadstartamount()
        Try
            Dim p As New daystartamount(Nothing, Now.Date, Nothing, "", "", "", Nothing, 0, Nothing, Nothing, Nothing)
            p = p.selectpettycash
            lblStartAmount.Text = p.pettycashamount
        Catch ex As Exception

        End Try
    End Sub

End Class
