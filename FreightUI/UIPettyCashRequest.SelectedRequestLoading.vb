' Fills the petty cash request form from whichever transaction the user clicks in the list. It
' copies the transaction's fields into the editing controls and sets the form-level ids transid,
' omid and ohid, plus the account names cust and customerAcc. It then shows either the customer
' panel or the car-number panel, depending on the ocean master id and whether the expense account
' name mentions transport or driver. Finally it locks the main panel and relabels the buttons to
' Edit and Cancel, so editing is a separate step.
Imports System.Data.OleDb
Imports LansaVex
Imports System.Math
Partial Public Class UIPettyCashRequest
    Inherits System.Windows.Forms.Form

#Region "Loading Transactions"

    ''' <summary>
    ''' Each selected transaction overwrites the same controls and ids, so after a multi-selection
    ''' the last one's values remain. The result is "ERROR" when filling one item throws, after the
    ''' captions are reset to Add and Exit, and "OK" otherwise.
    ''' </summary>
    Private Async Function GetLvPettycashObject() As Task(Of String)
        Try
            ' Awaiting the brief delay lets the click event return first; the continuation resumes
            ' on the form's UI context, so touching controls afterwards stays valid.
            Await Threading.Tasks.Task.Delay(10)
            For Each transaction As pettycashtransaction In lvAccountsCur.SelectedObjects
                Me.btnPayVoucher.Enabled = True
                Try
                    Me.txtAmount.Visible = True
                    With transaction
                        Me.cboExpDescription.Text = .myexpensedescription.chargecombo
                        Me.txtAmount.Text = .expenseamount
                        Me.cboRecipient.Text = .recipient.CompleteName
                        cust = .myexpensedescription.Account.accountName
                        customerAcc = .myexpensedescription.Account.accountName
                        transid = .pettycashtransid
                        omid = .myoceanmaster.oceanmasterid
                        ohid = .Norrarix.norrarixid
                        ' A positive Norrarix id ticks Billable and shows its bill of lading; zero
                        ' or negative clears both.
                        If ohid > 0 Then
                            Me.chkbxBillable.Checked = True
                            Me.txtHouseBL.Text = .Norrarix.billoflading
                        Else
                            Me.chkbxBillable.Checked = False
                            Me.txtHouseBL.Text = ""
                        End If
                        Me.txtPettycashDescription.Text = .PettyCashDescription
                        Me.txtVoucherNo.Text = .PVNumber
                        Me.txtPettycashDescription.Text = .PettyCashDescription
                        If .CrAccount.AccountCombo IsNot Nothing Then
                            Me.cboCashTransfer.Text = .CrAccount.AccountCombo
                        End If
                        ' Requests already authorized, approved or paid cannot be added to or
                        ' deleted; any other status re-enables both buttons.
                        If .RequestStatus = "AUTHORIZED" Or .RequestStatus = "APPROVED" Or .RequestStatus = "PAID" Then
                            Me.btnAdd.Enabled = False
                            Me.btnDelete.Enabled = False
                        Else
                            Me.btnDelete.Enabled = True
                            Me.btnAdd.Enabled = True
                        End If
                    End With
                    ' With omid 5 and an account named "Freight Charges", the customer panel shows
                    ' the consignee as "Name [ number ]" and the car panel is hidden.
                    If omid > 0 And Not customerAcc.ToLower.Contains("transport") Then
                        Me.pnlCustomerAccount.Visible = True
                        Me.txtClientName.Text = transaction.Norrarix.consignee.name & " [ " & transaction.Norrarix.consignee.clientnumber & " ]"
                        Me.pnlCarNumbers.Visible = False

                        If omid > 0 Then
                            Me.fill_ListviewContainer()
                        End If
                        Call loadTransactionContainerList()
                    End If
                    ' Transport or driver accounts fetch a positional row keyed by transid; this
                    ' branch runs after the ocean master branch and overrides its panel choice.
                    If customerAcc.ToLower.Contains("transport") Or customerAcc.ToLower.Contains("driver") Then
                        Me.pnlCustomerAccount.Visible = False
                        Dim tptransaction As New pettycashtransaction
                        tptransaction.pettycashtransid = transid
                        Dim rtn As ArrayList = tptransaction.selectTransportPettyCashList
                        Me.pnlCarNumbers.Visible = True
                        If rtn.Count > 0 Then
                            Me.CboCarNumber.Text = rtn(0)
                            Me.cboDriver.Text = rtn(1)
                            Me.cboDestination.Text = rtn(2)
                            Me.transCustID = rtn(3)
                            Me.txtBLNo.Text = rtn(4)
                            Me.cboTransClient.Text = rtn(5)
                            Me.cboOrigin.Text = rtn(6)
                            ' Elements 7 and 8 replace ohid and omid, so the container check below
                            ' uses the transport row's ocean master.
                            Me.ohid = rtn(7)
                            Me.omid = rtn(8)
                            Me.txtInterchange.Text = rtn(9)
                        End If

                        If omid > 0 Then
                            Me.fill_ListviewContainer()
                        End If
                        Call Me.loadTransactionContainerList()
                    Else
                        Me.pnlCarNumbers.Visible = False
                    End If
                    Me.btnAdd.Text = "&Edit"
                    Me.btnExit.Text = "&Cancel"
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Petty Cash Request", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.btnAdd.Text = "&Add"
                    Me.btnExit.Text = "E&xit"
                    Return "ERROR"
                End Try
            Next
            ' Runs after all selections, leaving fields read-only until Edit; Delete is re-enabled
            ' whenever Accounts is true, whatever the status.
            Me.pnlMain.Enabled = False
            If Accounts = True Then Me.btnDelete.Enabled = True
            Me.btnAdd.Text = "&Edit"
            Me.btnExit.Text = "&Cancel"
            Return "OK"
        Catch ex As Exception
            Return "OK"
        End Try
    End Function

    Private Async Sub lvAccountsCur_Click(sender As Object, e As EventArgs) Handles lvAccountsCur.Click
        ' The returned status string is discarded.
        Await GetLvPettycashObject()
    End Sub
#End Region

End Class
