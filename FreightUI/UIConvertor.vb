' Converts an amount typed into txtFrom into txtTo by multiplying it by the exchange rate of the
' currency chosen in cboCurrTo, with both currency lists filled through loadsticombos. The
' selection handlers cache each chosen currency's exchangerate in form fields that the text and
' commit handlers then read, so before any cboCurrTo selection the rate is zero and results show
' 0.
Imports System.Data.SqlClient
Imports LansaVex
Public Class UIConvertor
    Dim fromRate, toRate As Decimal

    Private Sub UIConvertor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadCurrencies()

    End Sub
    Private Sub loadCurrencies()
        Dim comboLoader As New loadsticombos
        comboLoader.loadfreightcurrencies(cboCurrFrom)
        comboLoader.loadfreightcurrencies(cboCurrTo)
    End Sub

    Private Sub cboCurrFrom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrFrom.SelectedIndexChanged
        Dim currFrom As freightcurrency
        currFrom = cboCurrFrom.SelectedItem
        fromRate = currFrom.exchangerate
    End Sub

    Private Sub cboCurrFrom_TextChanged(sender As Object, e As EventArgs) Handles cboCurrFrom.TextChanged
    End Sub

    Private Sub cboCurrTo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrTo.SelectedIndexChanged
        Dim currTo As freightcurrency
        currTo = cboCurrTo.SelectedItem
        toRate = currTo.exchangerate
    End Sub

    Private Sub txtTo_TextChanged(sender As Object, e As EventArgs) Handles txtTo.TextChanged

    End Sub

    Private Sub txtFrom_TextChanged(sender As Object, e As EventArgs) Handles txtFrom.TextChanged
        Try
            ' Text that CDec cannot parse, such as letters or an emptied box, throws and is
            ' swallowed, leaving txtTo as it was; 10 with toRate 1.5 shows 15.
            txtTo.Text = CDec(txtFrom.Text) * toRate
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkRates_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRates.LinkClicked
        UIManageCurrency.ShowDialog()
    End Sub

    Private Sub cboCurrTo_Click(sender As Object, e As EventArgs) Handles cboCurrTo.Click
        loadCurrencies()
    End Sub

    Private Sub cboCurrTo_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCurrTo.SelectionChangeCommitted
        Try
            ' An empty txtFrom skips recalculation, so txtTo keeps its last value.
            If txtFrom.Text <> "" Then
                txtTo.Text = CDec(txtFrom.Text) * toRate
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
