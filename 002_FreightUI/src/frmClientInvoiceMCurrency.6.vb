Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports FontAwesome.Sharp

Partial Public Class frmClientInvoiceMCurrency
    Inherits Form

    Private Async Function GetLvInvoiceObject() As Task(Of String)
        Try
            Await Task.Delay(10)
            ' With several rows selected, the last row's consignee and bill of lading win.
            ' With none selected, the previous values stay.
            For Each pkx As LansaVex.package In lvClearingBilling.SelectedObjects
                With pkx
                    Dim pk = pkx
                    _clID = pkx.norrarix.consignee.clientid
                    _hseID = pk.norrarix.norrarixid
                    clName = pk.norrarix.consignee.name
                    HBL = pk.norrarix.billoflading
                    lblHseBL.Text = pk.norrarix.billoflading
                    lblClientName.Text = pk.norrarix.consignee.name
                End With
            Next
            Return "OK"
        Catch ex As Exception
            Return "OK"
        End Try
    End Function

    Private Async Sub lvClearingBilling_Click(sender As Object, e As EventArgs) Handles lvClearingBilling.Click
        ' Awaited so the selected shipment's IDs are set before the discharge details load.
        Await GetLvInvoiceObject()
        Call LoadPortCallDischarge()
    End Sub
End Class
