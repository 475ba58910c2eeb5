''' <summary>
''' Loads the refund-day count into txtDays on form load and after each successful update, and saves
''' an edited count through LansaVex.companyRefund, reporting the outcome in lblReport.
''' </summary>
Public Class UIRefundDays

    Private Sub txtDays_TextChanged(sender As Object, e As EventArgs) Handles txtDays.TextChanged
        btnUpDate.Enabled = True
        lblReport.Text = ""
    End Sub

    Private Sub btnUpDate_Click(sender As Object, e As EventArgs) Handles btnUpDate.Click
        Try

            Dim op As New LansaVex.companyRefund

            ' CInt throws on empty or non-numeric text, which the Catch reports as "Not Updated".
            Dim ifUpdated As Integer = op.UpdateRefundDays(CInt(txtDays.Text))
            ' Only a return of exactly 1 counts as success.
            If ifUpdated = 1 Then
                lblReport.Text = "Updated"
                selectRefundDays()
            Else
                lblReport.Text = "Not Updated"
            End If
        Catch ex As Exception
            lblReport.Text = "Not Updated"
        End Try
    End Sub

    Private Sub UIRefundDays_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        selectRefundDays()
    End Sub
    Private Sub selectRefundDays()
        Dim op As New LansaVex.companyRefund
        Dim refDays As Integer = op.selectRefundDays
        ' Assigning the number fires TextChanged, which enables btnUpDate and clears lblReport.
        txtDays.Text = refDays

    End Sub
End Class
