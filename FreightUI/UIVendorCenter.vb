' Shows vendor balances in a list, lets the user filter it by vendor name, and shows the picked
' vendor's details and transactions. Clicking a row copies its shipping agent's id and name into
' form fields. LoadTransactions and the expense and pay-bill dialogs read those fields, so they
' reflect the last vendor clicked.
Imports LansaVex
Public Class UIVendorCenter
    Dim ClientId As Integer
    Dim NorrarixID As Integer
    Dim _clientID As Integer
    Dim clientName As String
    Dim blNum As String
    Dim vendorId As Integer
    ''' <summary>
    ''' The transaction range covers January 1 to December 31 of the year in which the form was
    ''' created, and it is not recomputed later.
    ''' </summary>
    Dim year As Date = New DateTime(Date.Now.Year, 1, 1)
    Dim yearend As Date = New DateTime(Date.Now.Year, 12, 31)
    Dim vendorName As String
    Private Sub UIClientInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadClients()
    End Sub
    Private Sub LoadClients()
        Dim ClientTrans As New bill
        Dim x = ClientTrans.selectVendorBalances()
        lvVendorList.SetObjects(x)
    End Sub
    Private Sub SearchVendor()
        Dim ClientTrans As New bill
        Dim x = ClientTrans.selectVendorBalances()
        ' The search text is matched literally as a substring of the vendor name.
        Dim v = From vendorBill As bill In x Where InStr(vendorBill.shippingagent.name, txtSearchClient.Text) > 0
        Dim c = From vendorBill As bill In v
        lvVendorList.SetObjects(c)
    End Sub
    Private Sub LoadTransactions()
        Dim ClientTrans As New transaction
        Dim x = ClientTrans.SelectVendorTransactions(vendorId, year, yearend)
        lvTransactions.SetObjects(x)
    End Sub
    Private Sub cmuEnterAnExpense_Click(sender As Object, e As EventArgs) Handles cmuEnterAnExpense.Click
        ' vendorName is still Nothing here if no vendor has been clicked yet.
        Dim AddBill As New AddBill(vendorName)
        AddBill.ShowDialog()
    End Sub

    Private Sub txtSearchClient_TextChanged(sender As Object, e As EventArgs) Handles txtSearchClient.TextChanged
        ' Searching starts at five characters; shorter text, including a cleared box, leaves the
        ' list as it was last shown.
        If txtSearchClient.TextLength > 4 Then
            SearchVendor()
        End If
    End Sub

    Private Sub lvClientList_Click(sender As Object, e As EventArgs) Handles lvVendorList.Click

    End Sub

    Private Sub cmuBLTransactions_Click(sender As Object, e As EventArgs) Handles cmuBLTransactions.Click
        Dim PayBills As New UIPayBills(vendorName)
        PayBills.ShowDialog()
    End Sub

    Private Sub lnkVendorAgeReport_LinkClicked(sender As Object, e As EventArgs) Handles lnkVendorAgeReport.LinkClicked
        UIVendorAgeReport.Show()
    End Sub

    Private Async Function GetVendorLvObjects() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)
            ' With several rows selected, each one overwrites the labels and reloads transactions,
            ' so the last one wins; with none selected, nothing changes.
            For Each vendorBill As bill In lvVendorList.SelectedObjects
                With vendorBill
                    vendorId = .shippingagent.shippingagentid
                    lblEmail.Text = .shippingagent.email
                    lblName.Text = .shippingagent.name
                    vendorName = .shippingagent.name
                    lblPhone.Text = .shippingagent.phone
                End With
                LoadTransactions()
            Next
            Return "OK"
        Catch ex As Exception
            ' The caller ignores the returned string, so this message box is the only sign of
            ' failure.
            MessageBox.Show(ex.Message)
            Return "Error"
        End Try
    End Function

    Private Async Sub lvVendorList_Click(sender As Object, e As EventArgs) Handles lvVendorList.Click
        Await GetVendorLvObjects()
    End Sub
End Class
