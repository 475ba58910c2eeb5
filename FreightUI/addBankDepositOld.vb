' A Windows form that lists each bank's balance, lets the user add to or subtract from a chosen
' bank's balance with a reason, and moves money between a bank, cash in hand and an employee. On
' load it fills the bank list, the bank and employee combo boxes and the cash-in-hand box.
' Clicking a list row stores that bank's id in bankid, which the balance update then sends. After
' a successful update or a transfer, newBalance and cashBalance reload the figures and cleaner
' resets the inputs.
Imports LansaVex


Public Class addBankDepositOld

    Dim transid As Integer = 0
    Dim balance As Decimal '############PREVIOUS BALANCE
    Dim bankid As Integer
    Dim type As String
    ''' <summary>
    ''' Its userid is sent as the acting user for balance edits and employee cash transfers.
    ''' </summary>
    Dim auser As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True,
                                True, True, True, False, False, False, False, False, False, False, False, False, False, False, False,
                                False, False, False, False, False, False, True, True, False, True, True, False, False, False, False,
                                False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Checks run in this order: a reason of at least five characters unless Interest or Charges is
    ''' ticked, then Add or Subtract chosen, then a non-empty amount. For example, "fee" with
    ''' neither box ticked is rejected. If updateinfo throws, newBalance and cleaner are skipped, so
    ''' the inputs stay in place for correction.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click


        If txtAmtDescription.Text.Length < 5 And chkbxInterest.Checked = False And chkbxCharges.Checked = False Then
            MsgBox("Please give a reason for the balance update", vbInformation, "Balance Update")
            Exit Sub

        End If
        If rbAdd.Checked = False And rbSubtract.Checked = False Then
            errors()
            Exit Sub

        End If


        If txtNewBalance.Text.Length = 0 Then Exit Sub

        Dim x = MsgBox("Are you sure you want change the bank balance?",
        vbYesNo + vbQuestion, "Update Bank Balance")
        If x = vbYes Then
            Try
                updateinfo()
                newBalance()
                cleaner()

            Catch ex As Exception
            End Try
        Else

            Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' The error is always attached to rbAdd and is cleared once either radio button is checked.
    ''' </summary>
    Private Sub errors()


        If rbAdd.Checked = False And rbSubtract.Checked = False Then
            ErrorProvider1.SetError(rbAdd, "Please select update type")
        Else
            ErrorProvider1.SetError(rbAdd, "")
        End If

    End Sub
    ''' <summary>
    ''' The blank text at the start fires txtNewBalance_TextChanged, which enables btnUpdate.
    ''' Disabling the button must therefore come after it, or the button would stay enabled.
    ''' </summary>
    Private Sub cleaner()
        txtNewBalance.Text = ""
        transid = 0
        txtChequeNumber.Text = ""
        txtAmtDescription.Text = ""
        btnUpdate.Enabled = False
        Me.chkbxCharges.Visible = False
        Me.chkbxInterest.Visible = False
        Me.chkbxCharges.Checked = False
        Me.chkbxInterest.Checked = False


    End Sub
    ''' <summary>
    ''' The bank object carries only the bankid from the last list click, and the amount is parsed
    ''' from txtNewBalance. Non-numeric text makes CDec throw, which is shown here and then rethrown
    ''' to btnUpdate_Click.
    ''' </summary>
    Private Sub updateinfo()
        Try
            Dim amtDesc As String = ""
            Dim banktrans As New LansaVex.banktransactions(0, 0, Nothing, Nothing, Nothing)
            Dim newbankbal As New LansaVex.bank(bankid, "", "", 0, Nothing, "", Nothing, "", "", False, "", "")
            banktrans.bankbalance = CDec(txtNewBalance.Text)
            banktrans.mybank = newbankbal

            ' Charges wins over Interest, which wins over the free text. RbAdd_CheckedChanged
            ' unticks whichever box is hidden, so only one of them can be checked.
            If chkbxCharges.Checked = True Then
                amtDesc = "Bank Charges"
            ElseIf chkbxInterest.Checked Then
                amtDesc = "Interest"
            Else
                amtDesc = txtAmtDescription.Text.Trim.ToUpper
            End If

            If rbAdd.Checked = True Then
                type = "Add"
            Else
                type = "Subtract"
            End If

            ' A False result is turned into an exception so that the caller skips the refresh and
            ' reset.
            If banktrans.Editbankbalance(auser.userid, type, amtDesc) Then
                MsgBox("Bank Balance updated", vbInformation, "Bank Balance")
                txtNewBalance.Enabled = False
            Else
                Throw New Exception("Error Updating")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Bank Balance")
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the bank balances, the bank and employee combo boxes, and the cash-in-hand figure.
    ''' </summary>
    Private Sub addBankDeposit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        newBalance()
        loadbanks()
        cashBalance()

    End Sub
    Private Sub cashBalance()
        Dim accitem As New LansaVex.accountItem(0, "", "", 0, Nothing, "")
        accitem = accitem.selectcashbalance(1)
        ' selectcashbalance shows its own message and returns Nothing when it fails.
        If accitem Is Nothing Then Exit Sub
        txtCashInHand.Text = CStr(accitem.AccountItemBalance)
    End Sub
    Private Sub loadbanks()
        Dim stiCombos As New loadsticombos
        stiCombos.loadbanks(cboBank)
        stiCombos.loademployees(cboEmployee)
    End Sub
    ''' <summary>
    ''' The list is cleared first, so a Nothing or empty result leaves it empty rather than stale.
    ''' </summary>
    Private Sub newBalance()
        Try
            Dim ObjBankTransaction As New LansaVex.banktransactions(0, 0, Nothing, Nothing, Nothing)
            lvBank.Items.Clear()
            Dim li As ListViewItem
            Dim checkresult As ArrayList = ObjBankTransaction.selectbankbalance()
            If checkresult Is Nothing OrElse checkresult.Count = 0 Then
                Exit Sub
            Else
                For Each Banks In checkresult
                    li = New ListViewItem(CType(Banks, LansaVex.bank).Name)
                    Dim sub_li As ListViewItem.ListViewSubItemCollection = li.SubItems
                    ' Sub-item 1 holds the formatted balance and sub-item 3 the id, and
                    ' lvBank_Click reads both back. For example, 1234.5 is shown as "1,234.50",
                    ' which CDec parses back to 1234.5.
                    sub_li.Add(CType(Banks, LansaVex.bank).AccountBalance.ToString("#,##0.00"))
                    sub_li.Add(CType(Banks, LansaVex.bank).Accounttype)
                    sub_li.Add(CStr(CType(Banks, LansaVex.bank).bankid))
                    li.Tag = Banks
                    lvBank.Items.Add(li)

                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Bank Balance")
        End Try
    End Sub

    ''' <summary>
    ''' If no row is selected, Item(0) throws and the exception is swallowed, so bankid and balance
    ''' keep their previous values.
    ''' </summary>
    Private Sub lvBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvBank.Click
        txtNewBalance.Enabled = True
        Try
            With lvBank.SelectedItems.Item(0)
                lblBankName.Text = .SubItems(0).Text
                balance = CDec(.SubItems(1).Text)
                bankid = CInt(.SubItems(3).Text)
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick

    End Sub

    ''' <summary>
    ''' A zero amount exits at once, and non-numeric text throws into the catch below. The bank
    ''' comes from cboBank for the bank-to-cash and cash-to-bank modes. When neither of those radio
    ''' buttons is checked, the employee transfer runs and needs EmID to have been set from
    ''' cboEmployee. The local type and bankid hide the form fields of the same name.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        Try
            If CDbl(txtTransferAmount.Text) = 0 Then Exit Sub
            Dim ObjCashTransaction As cashtransactions
            Dim cheque As String = ""
            Dim type As String = ""
            Dim bankid As Integer = 0
            Dim cashbankid As Short = 0
            ObjCashTransaction = New cashtransactions(0, 0, Nothing)
            ''1)  we need bank name and cheque number and id
            cashbankid = CShort(CType(cboBank.SelectedItem, LansaVex.bank).bankid)


            If rbBankToCash.Checked = True Then
                ' A cheque number must be longer than one character.
                If txtChequeNumber.Text.Length <= 1 Then
                    MsgBox("Please enter cheque number")
                    Exit Sub
                Else

                    cheque = txtChequeNumber.Text
                    type = "addtocash"


                    If ObjCashTransaction.CashTransfer(type, CDec(txtTransferAmount.Text), cheque, cashbankid) = True Then
                        txtTransferAmount.Text = ""
                    End If
                End If
            ElseIf rbCashInHandtoBank.Checked Then
                'first update the account with the money make sure there is cash in hand
                'then deposit in the bank

                If CDbl(txtCashInHand.Text) <= 0 Then
                    Exit Sub
                End If

                If CDec(txtCashInHand.Text) >= CDec(txtTransferAmount.Text) Then

                    type = "addtobank"
                    If ObjCashTransaction.CashTransfer(type, CDec(txtTransferAmount.Text), cheque, cashbankid) = True Then
                        txtTransferAmount.Text = ""
                    End If
                Else
                    Exit Sub
                End If
            Else
                If EmID = 0 Then
                    MsgBox("Please select an employee")
                    Exit Sub
                End If
                If ObjCashTransaction.EmployeeCashTransfer(CDec(txtTransferAmount.Text), CShort(auser.userid), EmID) = True Then
                    txtTransferAmount.Text = ""
                End If
            End If
            ' Reached after every transfer attempt that did not exit early, whether or not the
            ' transfer call returned True.
            newBalance()

            cashBalance()


            cleaner()
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Cash Transfer")
        End Try


    End Sub

    ''' <summary>
    ''' rbCashInHandtoBank_CheckedChanged also handles this event and sets the same controls, and it
    ''' also hides the employee panel.
    ''' </summary>
    Private Sub rbBankToCash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBankToCash.CheckedChanged

        If rbBankToCash.Checked Then
            pnlCheque.Visible = True
            txtTransferAmount.Enabled = True

        Else
            pnlCheque.Visible = False
            txtTransferAmount.Enabled = True
        End If
    End Sub
 
    ''' <summary>
    ''' The transfer button is enabled only while the amount box has text.
    ''' </summary>
    Private Sub txtTransferAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTransferAmount.TextChanged
        If txtTransferAmount.TextLength > 0 Then
            btnTransfer.Enabled = True
        Else
            btnTransfer.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' The last branch covers rbEmpToCash, showing the employee panel and clearing any cheque
    ''' number.
    ''' </summary>
    Private Sub rbCashInHandtoBank_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbCashInHandtoBank.CheckedChanged, rbEmpToCash.CheckedChanged, rbBankToCash.CheckedChanged
        If rbBankToCash.Checked Then
            pnlCheque.Visible = True
            txtTransferAmount.Enabled = True
            pnlEmpAccount.Visible = False
        ElseIf rbCashInHandtoBank.Checked Then
            pnlCheque.Visible = False
            txtTransferAmount.Enabled = True
            txtChequeNumber.Text = ""
            pnlEmpAccount.Visible = False
        Else
            pnlEmpAccount.Visible = True
            pnlCheque.Visible = False
            txtTransferAmount.Enabled = True
            txtChequeNumber.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Interest is offered only when adding and Charges only when subtracting. The hidden box is
    ''' unticked so that it cannot override the reason in updateinfo.
    ''' </summary>
    Private Sub RbAdd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAdd.CheckedChanged
        If rbAdd.Checked Then
            chkbxInterest.Visible = True
            chkbxCharges.Visible = False
            chkbxCharges.Checked = False
        Else
            chkbxInterest.Visible = False
            chkbxCharges.Visible = True
            chkbxInterest.Checked = False

        End If


    End Sub

    Private Sub txtNewBalance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewBalance.TextChanged
        btnUpdate.Enabled = True

    End Sub

    Private Sub lnkReset_LinkClicked(ByVal sender As System.Object, ByVal e As EventArgs) Handles lnkReset.LinkClicked

        Dim p As MsgBoxResult = MsgBox("Cash in hand balance will be set to zero (0)", MsgBoxStyle.Question + vbOKCancel, "Update Cash Balance")
        ' The cash box is refreshed only when ResetCashTransaction returns True.
        If p = vbOK Then
            Try
                Dim CashTrans = New LansaVex.cashtransactions(0, 0, Nothing)
                If CashTrans.ResetCashTransaction Then
                    cashBalance()
                End If

            Catch ex As Exception

            End Try
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Stays 0 until an employee is chosen, which blocks the employee transfer. cleaner does not
    ''' reset it.
    ''' </summary>
    Dim EmID As Integer
    ''' <summary>
    ''' SelectionChangeCommitted fires only on a user's choice, not when the combo box is filled in
    ''' code.
    ''' </summary>
    Private Sub cboEmployee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmployee.SelectionChangeCommitted
        Dim Emp As LansaVex.employee
        Emp = CType(cboEmployee.SelectedItem, LansaVex.employee)

        EmID = Emp.employeeid
    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
