' Handles events on the expense form that tie a payment to a house bill of lading, pick the credit
' account with its bank or cash source, choose the vendor type, and keep rate, quantity and amount
' in step under the chosen currency. The handlers write form-level fields such as ohid, clid,
' CrAccountID, CrAccountItemID, checkBankID, curID, excRate and myCRate, which other members of
' the partial class read. The bank and cash-balance lookups take curID, so a currency should be
' chosen before the credit account. The charge rate and amount boxes update each other through
' their TextChanged handlers.
Imports System.Data.Odbc
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Workspace
Imports MaskedTextBox
Imports LansaVex
Imports MySql.Data.MySqlClient
Imports Stimulsoft.Controls

Partial Public Class frmMasterExpenses
    Inherits System.Windows.Forms.Form

    Private Sub chkbxCustomerPayment_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCustomerPayment.CheckedChanged
        Try
            ' When checked, the customer IDs come from the house bill selected in cboHseBL, and
            ' unchecking resets them to 0. If nothing is selected, reading from the empty
            ' selection throws and the exception is caught, so the panel stays visible with the
            ' IDs unchanged.
            If chkbxCustomerPayment.Checked = True Then
                pnlCustomerAccount.Visible = True
                ohid = CType(cboHseBL.SelectedItem, norrarix).norrarixid
                clid = CType(cboHseBL.SelectedItem, norrarix).consignee.clientid
            Else
                pnlCustomerAccount.Visible = False
                ohid = 0
                clid = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnNewBL_Click(sender As Object, e As EventArgs) Handles btnNewBL.Click
        Dim newbl As New NewEntry
        newbl.ShowDialog()
    End Sub

    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            ' The IDs are reset and btnAdd is disabled before any cast or lookup. If a step below
            ' throws, the IDs stay at zero and Add stays off, because btnAdd is turned back on
            ' only at the end of a successful run.
            CrAccountID = 0
            CrAccountItemID = 0
            checkBankID = 0
            btnAdd.Enabled = False
            CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            AccountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName
            ' The item name is shown in preference to the account name. For example, an empty item
            ' name under account "X" gives CrAccountName "X".
            If AccountItemName.Length > 0 Then
                CrAccountName = AccountItemName
            Else
                CrAccountName = AccountName
            End If
            Dim stiloadCombo As New loadsticombos
            ' Names are compared without regard to case. Checking banks are filtered by curID and
            ' the credit account and item IDs, but savings banks only by curID. The first bank
            ' loaded becomes checkBankID, and an empty bank list makes the cast throw, which
            ' leaves btnAdd disabled.
            If AccountItemName.ToUpper = "Checking Account".ToUpper Then
                stiloadCombo.loadCheckingbanks(cboCashBank, curID, CrAccountID, CrAccountItemID)
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then
                stiloadCombo.loadSavingsbanks(cboCashBank, curID)
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToLower = "Cash".ToLower Then
                cashBalance()
                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
            Else
                ' Any other account item clears and disables the bank list. Both panels keep
                ' whatever visibility they had before.
                cboCashBank.DataSource = Nothing
                cboCashBank.Items.Clear()
                cboCashBank.Enabled = False
            End If
            btnAdd.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cashBalance()
        ' The accountItem built here only serves to call selectcashbalance for the current curID.
        Dim acitem As New accountItem(0, "", "", 0, Nothing, "")
        acitem = acitem.selectcashbalance(curID)
        lblCashInHand.Text = acitem.AccountItemBalance
    End Sub
    Private Sub btnForwarder_Click(sender As Object, e As EventArgs) Handles btnForwarder.Click
        AddAgent.ShowDialog()
    End Sub

    Private Sub cboVendor_Click(sender As Object, e As EventArgs) Handles cboVendor.Click
        ' The agent list is reloaded on every click of the vendor box, but only in agent mode.
        If rbAgent.Checked = True Then
            loadagents()
        End If
    End Sub

    Private Sub btnRecipient_Click(sender As Object, e As EventArgs) Handles btnRecipient.Click
        UIEmployee.ShowDialog()
        Dim loademp As New loadsticombos
        ' The employee list is reloaded after the dialog closes, so that entries added in the
        ' dialog appear.
        loademp.loademployees(cboRecipient)
    End Sub
    Private Sub loadAirlines()
        Dim sticombos As New loadsticombos
        sticombos.LoadAirlines(cboVendor, myuserid)
    End Sub
    Private Sub rbAirline_CheckedChanged(sender As Object, e As EventArgs) Handles rbAirline.CheckedChanged
        Try
            ' This handler runs whenever rbAirline's checked state changes. It then loads vendors
            ' for whichever radio button is checked, and in shipping-line mode it restores the
            ' shipline text after the reload.
            If rbShippingLine.Checked = True Then
                loadshippinglines()
                cboVendor.Text = shipline
            ElseIf rbAgent.Checked = True Then
                loadagents()
            ElseIf rbAirline.Checked = True Then
                loadAirlines()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtHseBillofLading_KeyUp(sender As Object, e As KeyEventArgs) Handles txtHseBillofLading.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnSearchBL.PerformClick()
        End If
    End Sub

    Private Sub txtChargeRate_TextChanged(sender As Object, e As EventArgs) Handles txtChargeRate.TextChanged
        Try
            ' Amount is rate times quantity, and an empty box counts as 0. For example, rate 2.5
            ' and quantity 4 give 10. Non-numeric text makes CDec throw, and the amount is then
            ' left as it was.
            txtAmount.Text = CDec(IIf(txtChargeRate.Text = "", 0, txtChargeRate.Text)) * CDec(IIf(txtQty.Text = "", 0, txtQty.Text))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtAmount_TextChanged(sender As Object, e As EventArgs) Handles txtAmount.TextChanged
        Try
            ' The typed amount is captured first because setting txtChargeRate to 1 below raises
            ' its TextChanged handler, which rewrites txtAmount. The rate is back-computed only
            ' when quantity is at least 1, which avoids dividing by zero. For example, amount 10
            ' with quantity 4 gives rate 2.5, which is also kept in myCRate.
            Dim typedAmount As String = txtAmount.Text
            If CDec(IIf(txtChargeRate.Text = "", 0, txtChargeRate.Text)) = 0 Then
                txtChargeRate.Text = 1
            End If
            If txtQty.Text = "" Then
                txtQty.Text = 1
            End If
            If CDec(txtQty.Text) >= 1 And CDec(IIf(typedAmount = "", 0, typedAmount)) > 0 Then
                txtChargeRate.Text = CDec(typedAmount) / CDec(txtQty.Text)
                myCRate = txtChargeRate.Text
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboChargeDescription_Click(sender As Object, e As EventArgs) Handles cboChargeDescription.Click

        Try
            ' An empty curSymbol loads charges without a currency filter. Otherwise charges are
            ' loaded for that symbol.
            If curSymbol = "" Then
                loadcharges()
            Else
                loadcharges(curSymbol)
            End If

        Catch ex As Exception

        End Try

    End Sub


    Private Sub UiGroupBox1_Click(sender As Object, e As EventArgs) Handles UiGroupBox1.Click

    End Sub

    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click
        Try
            UICurrentShipment.ShowDialog()
            ' NewBillofLading is filled by the shipment dialog and cleared after use, so a later
            ' cancelled dialog does not reuse it. The house bill is looked up to get omid before
            ' the search runs.
            If NewBillofLading = "" Then Exit Sub
            txtHseBillofLading.Text = NewBillofLading
            NewBillofLading = ""
            If txtHseBillofLading.Text.Length > 0 Then
                Dim ohbase As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                ohbase = ohbase.selectHouseByHseLading(txtHseBillofLading.Text)
                omid = ohbase.oceanmaster.oceanmasterid
                btnSearchBL.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadcurrencies()
        Dim fcur As New loadsticombos
        fcur.loadfreightcurrencies(cboCurrency)
    End Sub
    Private Sub cboCurrency_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCurrency.SelectionChangeCommitted
        curID = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
        excRate = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
        lblCurr1.Text = CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol
        ' The branch depends on curSymbol, which this handler does not set. An empty curSymbol
        ' forces an exchange rate of 1, shows locCurr and hides the rate panels. In both branches
        ' the symbol label read from the selected item is overwritten.
        If curSymbol = "" Then
            excRate = 1
            lblCurr1.Text = locCurr
            lblFinalCurr.Text = locCurr
            flagQtyCharge = False
            lblExchangeRate.Text = excRate
            pnlExchangeRate.Visible = False
            pnlRate.Visible = False
        Else
            flagQtyCharge = True
            lblCurr1.Text = curSymbol
            lblFinalCurr.Text = curSymbol
            lblExchangeRate.Text = excRate
            pnlExchangeRate.Visible = True
            pnlRate.Visible = True
        End If
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        ' SelectedIndexChanged also fires on programmatic changes, whereas
        ' SelectionChangeCommitted fires only on a user's choice. This handler therefore updates
        ' only the ID, rate and symbol and reloads the transfer-from list, leaving the panel and
        ' label setup to the committed handler.
        If cboCurrency.Text.Length > 0 Then
            curID = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            excRate = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
            lblCurr1.Text = CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol

            loadTransferFrom()

        End If
    End Sub


    Private Sub cboVendor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVendor.SelectedIndexChanged

    End Sub


End Class
