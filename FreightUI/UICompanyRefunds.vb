' Records a refund against a company deposit, either paid from a chosen debit account (cash or
' bank) or marked as paid by the consignee. The parameterised constructors preload the deposit id,
' the refund cap, the bill of lading, the vendor kind and the vendor name. Load fills the
' currencies, sets currencyId from selectcurrency and then loads the transfer-from accounts for
' that currency. Picking an account fills the DrAccount fields, AccountName and checkBankID, and
' btnAdd_Click passes them to addcompanyRefund together with the vendor taken from cboVendor. A
' currency change reloads the account list, so the currency should be settled before the account
' is picked.
Imports LansaVex

Public Class UICompanyRefunds

    ''' <summary>
    ''' User built from myuserid with fixed flags; it is attached to every refund as userdetail.
    ''' </summary>
    Private auser As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Private _intoBankIdCheque As Short = 0
    Private _intoBankIDCash As Short = 0
    ''' <summary>
    ''' Set only by the parameterised constructors; the parameterless constructor leaves it at 0.
    ''' </summary>
    Private depositid As Integer
    ''' <summary>
    ''' Upper limit for the refund amount; with the parameterless constructor it stays 0, so any
    ''' positive amount fails the check in btnAdd_Click.
    ''' </summary>
    Private _depAmt As Decimal
    ''' <summary>
    ''' The DrAccount fields are filled only by cboCashTransfer_SelectedIndexChanged and stay 0 or
    ''' empty until an account is picked.
    ''' </summary>
    Private DrAccountID As Short = 0
    Private DrAccountItemID As Short = 0
    Private DrAccType As String = ""
    Private DrAccountItemName As String = ""
    Private DrAccountName As String = ""
    ''' <summary>
    ''' Compared with "Checking Account" in btnAdd_Click; after an account is picked it holds the
    ''' item name whenever that name is not empty.
    ''' </summary>
    Private AccountName As String = ""
    Private AccountItemName As String = ""
    ''' <summary>
    ''' Bank sent with the refund; reset to 0 for accounts that are neither bank nor cash.
    ''' </summary>
    Private checkBankID As Short = 0
    ''' <summary>
    ''' Mirrors chkbxPaidByConsignee and is passed to addcompanyRefund.
    ''' </summary>
    Private vConsignee As Boolean = False
    ''' <summary>
    ''' Used by every account, bank and cash-balance lookup, so it must be set before
    ''' loadTransferFrom runs.
    ''' </summary>
    Private currencyId As Integer
    Private cmb As New loadsticombos

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' A vndrtype of "s" selects shipping line and any other character selects agent; if this
    ''' changes the button's state, its CheckedChanged handler loads cboVendor before its text is
    ''' set.
    ''' </summary>
    Public Sub New(ByVal depid As Integer, ByVal depAmt As Decimal, ByVal BL As String, ByVal vndrtype As Char, ByVal vndr As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        depositid = depid

        If vndrtype = "s" Then
            rbShippingLine.Checked = True
        Else
            rbAgent.Checked = True
        End If
        cboVendor.Text = vndr
        txtBillofLading.Text = BL
        pnlMain.Enabled = True
        ' Putting a non-empty value here also enables btnAdd through txtAmountPaid_TextChanged.
        txtAmountPaid.Text = depAmt
        _depAmt = depAmt

    End Sub


    ''' <summary>
    ''' Same as the constructor above, plus a preset cheque number and consignee flag; the flag
    ''' reaches the checkbox only in the Load handler.
    ''' </summary>
    Public Sub New(ByVal depid As Integer, ByVal depAmt As Decimal, ByVal BL As String, ByVal vndrtype As Char, ByVal vndr As String, ByVal chqNo As String, ByVal consigneePaid As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        depositid = depid

        If vndrtype = "s" Then
            rbShippingLine.Checked = True
        Else
            rbAgent.Checked = True
        End If
        cboVendor.Text = vndr
        txtBillofLading.Text = BL
        pnlMain.Enabled = True
        txtAmountPaid.Text = depAmt
        _depAmt = depAmt
        txtChequeNo.Text = chqNo
        vConsignee = consigneePaid
    End Sub


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' An empty amount is treated as zero rather than failing in CDec.
            If txtAmountPaid.Text = "" Then
                txtAmountPaid.Text = 0
            End If

            ' With a 500 deposit, 600 is rejected and 500 goes through; non-numeric text makes
            ' CDec throw, and the Catch below reports it.
            If CDec(txtAmountPaid.Text) > _depAmt Then
                MsgBox("Amount more than deposit", MsgBoxStyle.Information, "Deposit Amt")

                Exit Sub
            End If


            ' Because AccountName is overwritten by the item name when an account is picked, this
            ' matches an account item named "Checking Account".
            If AccountName = "Checking Account" And txtChequeNo.Text.Length = 0 Then

                MsgBox("Please enter refund cheque number", MsgBoxStyle.Information, "Deposit Amt")
                Exit Sub

            End If

            ' Nothing is built or saved unless the user answers Yes.
            If MsgBox("Is the REFUND AMOUNT and REFUND DATE correct?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Refund Amount") = vbYes Then


                Dim vtype As String
                Dim avendor
                If rbShippingLine.Checked Then

                    ' If text was typed but no item is selected, SelectedItem is Nothing. The
                    ' exception lands in the Catch, which reports it, and nothing is saved.
                    avendor = New shippingline(DirectCast(cboVendor.SelectedItem, shippingline).shippinglineid, "", "", "", "", "", "", "", "", "", Nothing, 12, Decimal.Zero)
                    vtype = "s"

                Else

                    avendor = New shippingagent(DirectCast(cboVendor.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")
                    vtype = "a"

                End If

                ' Created empty, then filled field by field below.
                Dim comprfnd As New companyRefund(0, Decimal.Zero, DateTime.MinValue, Nothing, "", Nothing, ChrW(0), Nothing, "", 0)
                comprfnd.vendor = avendor
                comprfnd.amountpaid = CDec(txtAmountPaid.Text)
                comprfnd.userdetail = auser
                comprfnd.datepaid = dtpDatePaid.Value.Date
                comprfnd.vendortype = vtype
                ' Only the cheque number from the text box is carried; the other cheque fields are
                ' left empty.
                comprfnd.cheque = New chequenumber(0, txtChequeNo.Text, "", Nothing, 0, Decimal.Zero, Nothing, DateTime.MinValue, "", Nothing, 0, "", Nothing)
                comprfnd.Depositid = depositid
                ' On success the panel is disabled, so the same refund cannot be submitted twice
                ' from this form.
                If comprfnd.addcompanyRefund(DrAccountID, DrAccountItemID, AccountName, DrAccType, checkBankID, vConsignee) Then
                    pnlMain.Enabled = False
                End If
            Else
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Deposit Amt")
        End Try


    End Sub

    ''' <summary>
    ''' Fills cboCashTransfer with the accounts for the current currencyId.
    ''' </summary>
    Private Sub loadTransferFrom()

        Dim loadCombos As New loadsticombos
        loadCombos.loadTransferFromAccount(cboCashTransfer, currencyId)

    End Sub
    ''' <summary>
    ''' Both radio handlers load the list that matches which button is now checked, so either event
    ''' leaves cboVendor consistent with the selection.
    ''' </summary>
    Private Sub rbShippingLine_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbShippingLine.CheckedChanged
        cboVendor.Enabled = True
        If rbShippingLine.Checked = True Then
            loadshippinglines()
        Else
            loadagents()
        End If


    End Sub

    Private Sub rbAgent_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbAgent.CheckedChanged
        cboVendor.Enabled = True
        If rbAgent.Checked = True Then
            loadagents()
        Else
            loadshippinglines()
        End If

    End Sub

    Private Sub loadshippinglines()
        ' Shipping lines are filtered by myuserid; the agent list takes no user.
        cmb.myshippinglines(cboVendor, myuserid)
    End Sub
    Private Sub loadagents()
        cmb.loadagents(cboVendor)
    End Sub

    Private Sub loadcurrencies()
        cmb.loadfreightcurrencies(cboCurrency)
    End Sub

    ''' <summary>
    ''' Order matters: currencyId is set from selectcurrency before loadTransferFrom uses it.
    ''' </summary>
    Private Sub UICompanyRefunds_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadcurrencies()
        Dim acurr As New LansaVex.currency(0, "")
        Dim aclient As New client(0, "", "", "", "", "", "", "", "", "", Decimal.Zero, 1, "", New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", Decimal.Zero, False, "", "", DateTime.MinValue, Decimal.Zero)
        acurr = acurr.selectcurrency
        currencyId = acurr.currencyid
        cboCurrency.Text = acurr.currencyname


        loadTransferFrom()
        ' Setting the checkbox runs chkbxPaidByConsignee_CheckedChanged when the state changes,
        ' which hides cboCashTransfer for consignee-paid refunds.
        If vConsignee Then
            chkbxPaidByConsignee.Checked = True
        Else
            chkbxPaidByConsignee.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Choosing a vendor re-enables the entry panel, for example after a bill of lading lookup
    ''' found nothing.
    ''' </summary>
    Private Sub cboVendor_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVendor.SelectionChangeCommitted
        pnlMain.Enabled = True
    End Sub

    ''' <summary>
    ''' btnAdd follows whether any amount text is present; btnAdd_Click does the numeric and limit
    ''' checks.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        If txtAmountPaid.Text.Length > 0 Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If
    End Sub



    ''' <summary>
    ''' Opens NewEntry as a modal dialog.
    ''' </summary>
    Private Sub lnkNewBL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim entryForm As New NewEntry
        entryForm.ShowDialog()
    End Sub


    ''' <summary>
    ''' Runs on every keystroke, so each partial bill of lading is looked up among Import masters;
    ''' errors are swallowed and the label keeps its last text.
    ''' </summary>
    Private Sub txtBillofLading_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBillofLading.TextChanged
        Try

            Dim aMaster As New OceanMaster(0, DateTime.MinValue, "", 0, "", "", DateTime.MinValue, Nothing, Nothing, Nothing, Nothing, Decimal.Zero, Decimal.Zero, Nothing, Nothing, "Expected", Nothing, Nothing, "", New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), DateTime.MinValue, "", "", Nothing, "", Nothing, Nothing, DateTime.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            Dim arlMaster As ArrayList
            arlMaster = aMaster.selectmasterbybilloflading(txtBillofLading.Text, "Import")

            If arlMaster.Count > 0 Then
                lblFound.Visible = True
                lblFound.Text = "FOUND IN DATABASE"
                pnlMain.Enabled = True

                ' The loop reuses aMaster, so with several matches the last record's shipping line
                ' ends up in cboVendor.
                For Each aMaster In arlMaster
                    rbShippingLine.Checked = True
                    cboVendor.Text = aMaster.shippingline.name
                Next

            Else
                lblFound.Visible = True
                lblFound.Text = "NOT FOUND IN DATABASE"

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged


        Try
            ' An empty selection only returns focus and leaves the earlier account values
            ' unchanged.
            If cboCashTransfer.Text = "" Then
                cboCashTransfer.Focus()
                Exit Sub
            Else

                ' Cleared first, so if the cast below throws, the account ids stay 0 instead of
                ' keeping an older account.
                DrAccountID = 0
                DrAccountItemID = 0

                DrAccType = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountType
                DrAccountID = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountId
                DrAccountItemID = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemId
                AccountItemName = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemName
                AccountName = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountName

                Dim loadcombos As New loadsticombos
                ' Any one match sends an account down the bank path: item "Checking - Main" or
                ' account "Bank Accounts" both qualify, so a savings item containing "bank" never
                ' reaches the savings branch.
                If AccountItemName.ToUpper.Contains("CHECKING") Or AccountName.ToUpper.Contains("BANK") Or _
                    DrAccType.ToLower.Contains("bank") Or AccountItemName.ToLower.Contains("bank") Then
                    loadcombos.loadCheckingbanks(Me.cboCashBank, currencyId, DrAccountID, DrAccountItemID)
                    ' Defaults checkBankID to the first listed bank until the user picks another.
                    If Me.cboCashBank.SelectedItem IsNot Nothing Then checkBankID = DirectCast(Me.cboCashBank.SelectedItem, bank).bankid Else checkBankID = 0
                    cboCashBank.Enabled = True
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False

                ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then
                    loadcombos.loadSavingsbanks(Me.cboCashBank, currencyId)
                    If Me.cboCashBank.SelectedItem IsNot Nothing Then checkBankID = DirectCast(Me.cboCashBank.SelectedItem, bank).bankid Else checkBankID = 0
                    cboCashBank.Enabled = True
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False

                ElseIf AccountItemName.ToLower = "Cash".ToLower Then
                    Call cashBalance()
                    pnlCashInHand.Visible = True
                    pnlCheque.Visible = False

                Else
                    ' For any other account the bank list is emptied and no bank is sent.
                    cboCashBank.DataSource = Nothing
                    cboCashBank.Items.Clear()
                    cboCashBank.Enabled = False
                    checkBankID = 0
                End If

                btnAdd.Enabled = True
            End If

            ' For example, item "Checking Account" under account "Main Bank" leaves AccountName as
            ' "Checking Account", so a cheque number becomes required.
            If AccountItemName.Length > 0 Then
                AccountName = AccountItemName
            Else
                AccountName = AccountName
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Shows the cash balance for the current currency in lblCashInHand.
    ''' </summary>
    Private Sub cashBalance()
        Dim bankAccountItem As New accountItem(0, "", "", Decimal.Zero, Nothing, "")
        bankAccountItem = bankAccountItem.selectcashbalance(currencyId)

        Me.lblCashInHand.Text = bankAccountItem.AccountItemBalance

    End Sub

    ''' <summary>
    ''' Only a user-committed choice updates checkBankID; if the cast fails, the previous bank is
    ''' kept.
    ''' </summary>
    Private Sub cboCashBank_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCashBank.SelectionChangeCommitted
        Try
            checkBankID = DirectCast(cboCashBank.SelectedItem, bank).bankid

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hiding the account combo does not clear the DrAccount fields; any account picked earlier is
    ''' still passed with the refund.
    ''' </summary>
    Private Sub chkbxPaidByConsignee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxPaidByConsignee.CheckedChanged
        If chkbxPaidByConsignee.Checked = True Then
            vConsignee = True
            cboCashTransfer.Visible = False
        Else
            vConsignee = False
            cboCashTransfer.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' A new currency reloads the account list; the stored account and bank values stay until a new
    ''' account is picked.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            currencyId = DirectCast(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            loadTransferFrom()
        Catch ex As Exception

        End Try
    End Sub

End Class
