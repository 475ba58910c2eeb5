' Lets the user look up a client, see its details, its new bills of lading (BLs) and its payment
' transactions, and open follow-up forms for a chosen BL or transaction. Clicking a client sets
' ClientId and clears the BL selection. It then reloads the BL list and awaits the transaction
' list, both filtered by ClientId. Clicking a BL or transaction row copies its ids and client name
' into form fields, which the context-menu handlers pass to the dialog forms they open.
Imports LansaVex
Public Class UIClientInfo

    ''' <summary>
    ''' Id of the client last picked in lvClientList, and the id the BL and transaction queries
    ''' filter on; _clientID below is set from BL and transaction rows instead.
    ''' </summary>
    Dim ClientId As Integer
    Dim NorrarixID As Integer

    ''' <summary>
    ''' Held as text; filled from a transaction row and parsed back to an integer when the invoice
    ''' form is opened.
    ''' </summary>
    Dim transNo As String
    Dim _clientID As Integer
    Dim clientName As String
    Dim blNum As String

    Private Sub UIClientInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LoadClients()

    End Sub


    ''' <summary>
    ''' Fills the client list with every client; the client object built here only runs the query
    ''' and carries the current user id.
    ''' </summary>
    Private Sub LoadClients()
        Dim c As New client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "", New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0D, False, "", "", Date.MinValue, 0D)
        Dim olditems As ArrayList
        olditems = c.selectAllclient
        lvClientList.SetObjects(olditems)
    End Sub

    ''' <summary>
    ''' Same setup as LoadClients, but the list is replaced with the rows matching the search box
    ''' text.
    ''' </summary>
    Private Sub SearchClients()
        Dim c As New client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "", New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0D, False, "", "", Date.MinValue, 0D)
        Dim olditems As ArrayList
        olditems = c.searchclient1(txtSearchClient.Text)
        lvClientList.SetObjects(olditems)
    End Sub

    Private Sub loadCustomerNewBLs()
        ' A failed query returns Nothing, which empties the BL list.
        Try
            ' Only the client id is filled in, so the query returns the BL rows of the client
            ' currently held in ClientId.
            Dim pkg As New package(0, Nothing, New client(ClientId, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            Dim olditems As ArrayList
            olditems = pkg.selectClientBLItems
            lvNewBL.SetObjects(olditems)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cmuBLTransactions_Click(sender As Object, e As EventArgs) Handles cmuBLTransactions.Click

        ' The BL fields are cleared on each client click, so until a BL row is clicked this form
        ' receives 0 and Nothing.
        Dim frm As New UIBLTransactions(NorrarixID, blNum, clientName) 'To display incoming transactions
        frm.ShowDialog()
    End Sub

    Private Sub cmuEnterAnExpense_Click(sender As Object, e As EventArgs) Handles cmuEnterAnExpense.Click
        Dim frm As New UIExpenseChequePayments(blNum)
        frm.ShowDialog()
    End Sub

    Private Sub txtSearchClient_TextChanged(sender As Object, e As EventArgs) Handles txtSearchClient.TextChanged

        ' Four or more characters trigger a search: "Smit" does, "Smi" doesn't. Shortening or
        ' clearing the box leaves the last result in place rather than reloading all clients.
        If txtSearchClient.TextLength > 3 Then
            SearchClients()
        End If
    End Sub

    Private Sub TransactionInvoicesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransactionInvoicesToolStripMenuItem.Click
        Dim frm As New UITransactionInvoices(CInt(transNo))
        frm.ShowDialog()
    End Sub

    Private Sub cmnuTransactions_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cmnuTransactions.Opening

        If transNo = 0 Then
            TransactionInvoicesToolStripMenuItem.Enabled = False
            Exit Sub
        Else
            TransactionInvoicesToolStripMenuItem.Enabled = True
        End If
    End Sub

    Private Async Function LoadTransactionsAsync() As Threading.Tasks.Task

        Dim paymentMade As New clientpaymentmade(0, 0D, 0D, 0D, Date.MinValue, Nothing, "", Nothing, Nothing, 0D, "", "", 0D, "", Nothing, "", Nothing, New client(ClientId, "", "", "", "", "", "", "", "", "", 0D, 1, "", New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0D, False, "", "", Date.MinValue, 0D), "")
        Dim olditemsb As ArrayList
        ' Captured before the await, because a later client click can overwrite ClientId while the
        ' query is still running.
        Dim requestedId As Integer = ClientId

        olditemsb = Await paymentMade.SelectTransactionsByClientAsync()
        If requestedId = ClientId Then
            lvTransactions.SetObjects(olditemsb)
        End If

    End Function

    Private Async Function GetClientLvObjects() As Task(Of String)

        Try

            ' Yields once, so the selection is read in a continuation on the UI thread after the
            ' click handler has returned.
            Await Threading.Tasks.Task.Delay(10)

            Dim dto As client

            ' With several rows selected, each is processed in turn, and the last one's values
            ' remain in the fields and labels.
            For Each dto In lvClientList.SelectedObjects
                With dto
                    ClientId = .clientid
                    ' Clears the BL picked for the previous client so the menu actions can't act
                    ' on it.
                    NorrarixID = 0
                    blNum = Nothing
                    clientName = Nothing
                    lblAccountNo.Text = .clientnumber
                    lblEmail.Text = .email
                    lblName.Text = .name
                    lblPhone.Text = .phone

                    Call loadCustomerNewBLs()
                    ' Awaited; a result is shown only if its client is still the selected one.
                    Await LoadTransactionsAsync()

                End With

            Next
            ' The returned status is ignored by the click handler that awaits this.
            Return "OK"

        Catch ex As Exception

            Return "Error"

        End Try

    End Function
    Private Async Sub lvClientList_Click(sender As Object, e As EventArgs) Handles lvClientList.Click
        Await GetClientLvObjects

    End Sub

    Private Async Function GetLvBLObjects() As Task(Of String)

        Await Threading.Tasks.Task.Delay(1)
        Dim dto As package
        For Each dto In lvNewBL.SelectedObjects
            With dto

                ' Takes the BL's norrarix id, bill-of-lading number and client name, which the BL
                ' transactions and expense forms receive.
                NorrarixID = .norrarix.norrarixid
                _clientID = .client.clientid
                clientName = .client.name
                blNum = .norrarix.billoflading
            End With

        Next
        Return "OK"

    End Function

    Private Async Function GetLvTransactionObjects() As Task(Of String)

        Await Threading.Tasks.Task.Delay(1)
        Dim dto As clientpaymentmade
        For Each dto In lvTransactions.SelectedObjects
            With dto

                ' The number passes through CInt and is stored back as text in the String field.
                transNo = CInt(dto.TransNo)
                _clientID = dto.Client.clientid
                clientName = dto.Client.name

            End With

        Next
        Return "OK"

    End Function

    Private Async Sub lvNewBL_Click(sender As Object, e As EventArgs) Handles lvNewBL.Click
        Await GetLvBLObjects

    End Sub

    ''' <summary>
    ''' Records the clicked transaction's number, which the menu's Opening handler checks to enable
    ''' the invoice item.
    ''' </summary>
    Private Async Function LvTransactions_ClickAsync(sender As Object, e As EventArgs) As Threading.Tasks.Task Handles lvTransactions.Click
        Await GetLvTransactionObjects
    End Function
End Class
