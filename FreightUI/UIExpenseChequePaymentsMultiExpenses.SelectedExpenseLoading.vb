' Loads the expense selected in lvAccountsCur into the payment form and switches the form into
' view-then-edit mode. Each selected expense overwrites the form fields and the shared fields
' transid, omid, ohid, transCustID, cust and customerAcc, so the last one loaded is the one shown.
' Expenses linked to an ocean master also fill in the client, and expenses on transport or driver
' accounts fill in the car, driver and route details.
Imports LansaVex

Partial Public Class UIExpenseChequePaymentsMultiExpenses

    Private Async Function GetLvExpenseObject() As Task(Of String)
        Try
            ' Yields to the UI message loop for about 10 ms before the selection is read.
            Await Threading.Tasks.Task.Delay(10)
            For Each company As companyexpenses In lvAccountsCur.SelectedObjects
                btnPayVoucher.Enabled = True
                ' A failure on one expense stops the load, reports the error and disables paying,
                ' deleting and editing until an expense loads completely.
                Try
                    txtAmount.Visible = True
                    With company
                        cboCurrency.Text = .Currency.currencysymbol
                        cboExpDescription.Text = .myexpensedescription.chargecombo
                        txtAmount.Text = .expenseamount
                        cboRecipient.Text = .recipient.CompleteName
                        ' customerAcc is the value the transport check below tests.
                        cust = .myexpensedescription.Account.accountName
                        customerAcc = .myexpensedescription.Account.accountName
                        ' transid is the key for both the customer and the transport lookups
                        ' below.
                        transid = .companyexpensesid
                        transNo = .transtype
                        omid = .myoceanmaster.oceanmasterid
                        txtHouseBL.Text = .myoceanmaster.billoflading
                        txtPettycashDescription.Text = .DescribeExpense
                        txtVoucherNo.Text = .VourcherNo
                        cboCashTransfer.Text = .CrAccount.AccountCombo
                        cboCashBank.Text = .abank.Name
                        txtChequeNo.Text = .cheque.Number 'only one cheque no
                    End With
                    ' A positive omid means the expense is tied to an ocean master, so the client
                    ' and house BL come from that record and overwrite the BL set above.
                    If omid > 0 Then
                        pnlCustomerAccount.Visible = True
                        Dim singleCustExpense As New companyexpenses
                        singleCustExpense = singleCustExpense.selectExpensecustomer(transid)
                        txtClientName.Text = singleCustExpense.TransCustomer.name & " [ " & singleCustExpense.TransCustomer.clientnumber & " ]"
                        txtHouseBL.Text = singleCustExpense.myoceanmaster.billoflading
                        pnlCarNumbers.Visible = False 'hide car numbers
                    End If

                    'Check transport   
                    If customerAcc.ToLower.Contains("transport") Or customerAcc.ToLower.Contains("driver") Then
                        ' The match ignores case and looks for a substring, so an account named
                        ' "Transport Costs" takes this branch and hides the customer panel even if
                        ' the ocean master block just showed it.
                        pnlCustomerAccount.Visible = False
                        Dim transportParam As New companyexpenses
                        transportParam.companyexpensesid = transid
                        Dim transportList As ArrayList = transportParam.selectTransportExpenseList
                        pnlCarNumbers.Visible = True
                        ' The list is read by position, from index 0 through 8, in the order given
                        ' by the trailing comments.
                        If transportList.Count > 0 Then
                            CboCarNumber.Text = CStr(transportList.Item(0)) 'cartruck
                            cboDriver.Text = CStr(transportList.Item(1)) 'employee
                            cboDestination.Text = CStr(transportList.Item(2)) 'transportdestination
                            transCustID = CInt(transportList.Item(3)) 'oceancustid
                            txtBLNo.Text = CStr(transportList.Item(4)) 'bl no
                            cboTransClient.Text = CStr(transportList.Item(5)) 'client
                            cboOrigin.Text = CStr(transportList.Item(6)) 'transportorigin
                            ohid = CInt(transportList.Item(7)) 'ohid
                            ' Replaces the omid taken from the expense with the one from the
                            ' transport record.
                            omid = CInt(transportList.Item(8)) 'omid
                        End If
                    Else
                        pnlCarNumbers.Visible = False
                    End If
                    btnDelete.Enabled = True
                    btnAdd.Enabled = True
                    btnAdd.Text = "&Edit"
                    btnExit.Text = "&Cancel"
                Catch ex As Exception
                    btnPayVoucher.Enabled = False
                    btnDelete.Enabled = False
                    btnAdd.Enabled = False
                    MsgBox("Unable to load the selected expense: " & ex.Message)
                    Return "OK"
                End Try
            Next
            ' Also runs when nothing is selected; in that case the pay button is left as it was
            ' and no fields change.
            pnlMain.Enabled = False
            ' Deleting stays enabled after the load only when Accounts is true.
            If Accounts Then btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
            Return "OK"
        Catch ex As Exception
            ' Any other error is dropped silently, and the same "OK" is returned as on success.
            Return "OK"
        End Try
    End Function
    ''' <summary>
    ''' Each click on the list reloads the current selection.
    ''' </summary>
    Private Async Sub lvAccountsCur_Click(sender As Object, e As EventArgs) Handles lvAccountsCur.Click
        Await GetLvExpenseObject()
    End Sub

End Class
