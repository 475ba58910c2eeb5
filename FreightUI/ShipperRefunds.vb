''' <summary>
''' Pays out and transfers credits held for shippers against ocean masters. On load it fills the
''' currency label, the shipper combo, the full credit list, the petty-cash balance and the bank
''' combo. Choosing a shipper narrows the list to that shipper and totals it. Clicking a row copies
''' its shipper id, amount, master id and bill of lading into form fields that save and the transfer
''' code read. btnAdd checks the amount against that row's credit before save records a
''' shipperrefundpayment. With chkTransfer ticked, two row clicks fill the "from" and "to" sides,
''' and btnTransfer moves an amount between two masters of one shipper.
''' </summary>
Public Class ShipperRefunds
    ''' <summary>
    ''' The user attached as userdetail to every refund that save records; it is built from
    ''' ModMain.myuserid with fixed flag arguments.
    ''' </summary>
    Dim auser As New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Decides which side of a transfer the next row click fills: False fills "from", True fills
    ''' "to". lvCredits_Click flips it after each side, and unticking chkTransfer sets it back to
    ''' False.
    ''' </summary>
    Dim transfer As Boolean = False
    Dim pcontNo As String
    Dim creditfrom As Decimal = 0
    Dim creditTo As Decimal = 0
    ''' <summary>
    ''' clientFrom/clientTo and hsefrom/hseTo hold the shipper ids and master ids of the two
    ''' transfer sides. btnTransfer needs the clients to match and the masters to differ.
    ''' </summary>
    Dim clientFrom As Short
    Dim clientTo As Short
    Dim hsefrom As Integer
    Dim hseTo As Integer
    ''' <summary>
    ''' Set in save only when the pay mode is Cheque, but passed to addshippingagentrefundpayment
    ''' for every mode.
    ''' </summary>
    Dim bankid As Integer = 0
    ''' <summary>
    ''' Set by the shipper combo or by a row click; it stays 0 until one of these happens.
    ''' </summary>
    Dim shipperID As Integer = 0
    Dim masterID As Integer
    ''' <summary>
    ''' The credit list and the balance are loaded before the banks. The pay mode defaults to
    ''' Cheque, so the cheque panel starts visible.
    ''' </summary>
    Private Sub ClientRefunds_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim aCurrency As New LansaVex.currency(0, "")
        aCurrency = aCurrency.selectcurrency
        lblCurr.Text = aCurrency.currencyname
        Me.loadclients()
        Me.creditList()
        Me.currentBalance()
        Me.loadbanks()
        Me.cboPayMode.Text = "Cheque"
        Me.pnlCheque.Visible = True
    End Sub
    Private Sub loadbanks()
        Dim cb As New loadsticombos
        cb.loadbanks(Me.cboBankInto)
    End Sub
    Private Sub currentBalance()
        'Current balance section
        Dim adayStartAmount As New LansaVex.daystartamount(0D, Now.Date, Date.MinValue, "", "", "", Nothing, 0, 0D, 0D, Nothing)
        ' selectpettycash returns a record or Nothing; with Nothing the balance label shows 0.
        adayStartAmount = adayStartAmount.selectpettycash
        If Not IsNothing(adayStartAmount) Then
            ' "#,###.00" turns 1234.5 into "1,234.50" and 0.5 into ".50". save parses this label
            ' back with CDec for the petty-cash check.
            Me.lblCurrentBalance.Text = adayStartAmount.pettycashamount.ToString("#,###.00")
        Else
            Me.lblCurrentBalance.Text = 0
        End If
        'End of current balance
    End Sub
    Sub loadclients()
        Dim cb As New loadsticombos
        cb.loadShippers4Refund(Me.cboShipper)
    End Sub
    Sub save()
        Try
            ' Each missing field is marked; an empty amount, or a cheque with no number, ends the
            ' save here.
            Me.myerrors()
            ' A blank pay mode does not stop the save; it is recorded as "Petty Cash" below.
            If Me.txtAmountPaid.Text = "" Then Exit Sub
            If Me.pnlCheque.Visible = True And Me.txtChequeNumber.Text = "" Then Exit Sub
            Dim Nexpense As New LansaVex.shipperrefundpayment(0, 0D, Date.MinValue, Nothing, Nothing, "", Nothing, Nothing)
            Dim NshippingAgent As New LansaVex.shippingagent(shipperID, "", "", "", "", "", "", "", "")
            ' Built around masterID from the last clicked credit row; the other constructor
            ' arguments are fixed values.
            Dim NOceanMaster As New LansaVex.OceanMaster(masterID, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            Nexpense.amountpaid = CDec(Me.txtAmountPaid.Text.Trim)
            Nexpense.userdetail = auser
            Nexpense.datepaid = Me.dtpDatePaid.Value.Date
            If Me.cboPayMode.Text = "" Then
                Nexpense.paymentmode = "Petty Cash"
            Else
                Nexpense.paymentmode = Me.cboPayMode.Text
            End If
            Nexpense.master = NOceanMaster
            Nexpense.cheque = Me.txtChequeNumber.Text
            If Me.cboPayMode.Text = "Cheque" Then
                ' If no bank is selected, the cast yields Nothing and reading bankid throws, which
                ' the Catch below reports.
                bankid = CType(Me.cboBankInto.SelectedItem, LansaVex.bank).bankid
            End If
            Nexpense.myshippingagent = NshippingAgent
            If Me.cboPayMode.Text = "Petty Cash" Then
                ' Example: a balance of 500.00 and an amount of 600 give -100, so the refund is
                ' dropped and nothing is recorded.
                If CDec(Me.lblCurrentBalance.Text) - CDec(Me.txtAmountPaid.Text) < 0 Then
                    MsgBox("Not enough cash at hand", MsgBoxStyle.Information, "Petty Cash")
                    Nexpense = Nothing
                    Exit Sub
                End If
            End If
            ' On success the inputs are cleared and the balance is refreshed. The list reloads for
            ' all shippers when the combo has no selection, or for the chosen shipper otherwise.
            ' pnlMain stays disabled until another row is clicked.
            If Nexpense.addshippingagentrefundpayment(bankid, CDec(Me.txtAmountPaid.Text)) Then
                cleaner()
                Me.currentBalance()
                If Me.cboShipper.SelectedItem Is Nothing Then
                    Me.creditList()
                Else
                    Me.loadclientcredit()
                End If
                Me.pnlMain.Enabled = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Refund")
        End Try
    End Sub
    ''' <summary>
    ''' Only sets or clears the error marks and returns nothing, so save repeats the amount and
    ''' cheque checks itself.
    ''' </summary>
    Private Sub myerrors()
        If Me.cboPayMode.Text = "" Then
            ErrorProvider1.SetError(Me.cboPayMode, "Please select mode of payment")
        Else
            ErrorProvider1.SetError(Me.cboPayMode, "")
        End If
        If Me.pnlCheque.Visible = True And Me.txtChequeNumber.Text = "" Then
            ErrorProvider1.SetError(Me.txtChequeNumber, "Please enter cheque number")
        Else
            ErrorProvider1.SetError(Me.txtChequeNumber, "")
        End If
        If Me.txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(Me.txtAmountPaid, "Please enter amount paid")
        Else
            ErrorProvider1.SetError(Me.txtAmountPaid, "")
        End If

    End Sub
    Private Sub cleaner()
        Me.txtAmountPaid.Text = ""
        Me.txtChequeNumber.Text = ""
        ' Keeps the cheque panel in line with the current pay mode. Resetting lblCredits to 0
        ' means a second Add fails the credit check until a row is clicked again.
        Me.pnlCheque.Visible = (Me.cboPayMode.Text = "Cheque")
        Me.lblCredits.Text = 0
        Me.lblPreviouscredit.Text = 0
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Example with a row credit of 100: an amount of 150 is refused and 0 or -5 is
            ' refused. An amount of 60 asks for confirmation and 100 saves directly. Text that is
            ' not a number throws, and the Catch shows the message.
            If CDec(Me.txtAmountPaid.Text) > CDec(Me.lblCredits.Text) Then
                MsgBox("Cannot pay more than client's available credits", MsgBoxStyle.Critical, "Refund")

                Exit Sub
            ElseIf CDec(Me.txtAmountPaid.Text) <= 0 Then
                MsgBox("Cannot refund a negative or 0 credits", MsgBoxStyle.Critical, "Refund")
                Exit Sub
            End If

            If CDec(IIf(Me.txtAmountPaid.Text = "", 0, Me.txtAmountPaid.Text)) < CDec(Me.lblCredits.Text) Then
                If MsgBox("Please check amount entered, continue?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Check Amount") = MsgBoxResult.No Then
                    Exit Sub
                Else
                    save()
                End If
            Else
                save()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Refund")
        End Try
    End Sub
    Private Sub txtAmountPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        If Me.txtAmountPaid.Text = "" Then
            Me.btnAdd.Enabled = False
        Else
            Me.btnAdd.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Cheque shows the cheque panel and hides the balance; any other mode does the opposite.
    ''' </summary>
    Private Sub cboPayMode_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMode.SelectionChangeCommitted
        If Me.cboPayMode.Text = "Cheque" Then
            Me.pnlCheque.Visible = True
            Me.pnlCurrentBalance.Visible = False
        Else
            Me.pnlCheque.Visible = False
            Me.pnlCurrentBalance.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Lists credits for all shippers. The column order is name, bill of lading, ETA, amount,
    ''' shipper id, master id, and lvCredits_Click reads the columns by these indexes. Any exception
    ''' is swallowed, which can leave the list partly filled.
    ''' </summary>
    Private Sub creditList()
        Try
            Dim anexpense As New LansaVex.shipperrefundpayment(0, 0D, Date.MinValue, Nothing, Nothing, "", Nothing, Nothing)
            Me.lvCredits.Items.Clear()
            Dim myexpenses As ArrayList = anexpense.selectshippingagentcredits()
            For Each Nexpense As LansaVex.shipperrefundpayment In myexpenses
                Dim lvitem As New ListViewItem(Nexpense.myshippingagent.name)
                lvitem.SubItems.Add(Nexpense.master.billoflading)
                lvitem.SubItems.Add(Nexpense.master.eta)
                lvitem.SubItems.Add(Nexpense.amountpaid)
                lvitem.SubItems.Add(Nexpense.myshippingagent.shippingagentid)
                lvitem.SubItems.Add(Nexpense.master.oceanmasterid)
                Me.lvCredits.Items.Add(lvitem)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same columns as creditList, but limited to shipperID and summed into lblTotCredits; for
    ''' example, credits of 40 and 60 show 100.
    ''' </summary>
    Private Sub loadclientcredit()
        Try
            Dim anexpense As New LansaVex.shipperrefundpayment(0, 0D, Date.MinValue, Nothing, Nothing, "", Nothing, Nothing)
            Me.lvCredits.Items.Clear()
            Me.lblTotCredits.Text = 0
            Dim myexpenses As ArrayList = anexpense.selectshippingagentcredits(shipperID)
            For Each Nexpense As LansaVex.shipperrefundpayment In myexpenses
                Dim lvitem As New ListViewItem(Nexpense.myshippingagent.name)
                lvitem.SubItems.Add(Nexpense.master.billoflading)
                lvitem.SubItems.Add(Nexpense.master.eta)
                lvitem.SubItems.Add(Nexpense.amountpaid)
                lvitem.SubItems.Add(Nexpense.myshippingagent.shippingagentid)
                lvitem.SubItems.Add(Nexpense.master.oceanmasterid)
                Me.lblTotCredits.Text = CDec(Me.lblTotCredits.Text) + Nexpense.amountpaid
                Me.lvCredits.Items.Add(lvitem)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub lvCredits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCredits.Click
        Try
            ' A click with no selected row throws here; the exception is swallowed and every field
            ' keeps its earlier value.
            Dim lvitem As ListViewItem = lvCredits.SelectedItems(0)
            shipperID = CInt(lvitem.SubItems(4).Text)
            Me.lblCredits.Text = lvitem.SubItems(3).Text
            masterID = lvitem.SubItems(5).Text
            pcontNo = lvitem.SubItems(1).Text
            lvitem = Nothing
            Me.pnlMain.Enabled = True
            ' The sides alternate on each click while the box is ticked: the first click sets
            ' "from", the second sets "to", and a third click sets "from" again.
            If Me.chkTransfer.Checked = True Then
                If transfer = False Then
                    Me.txtFrom.Text = pcontNo
                    creditfrom = CDec(Me.lblCredits.Text)
                    clientFrom = shipperID
                    hsefrom = masterID
                    Me.lblFromAmt.Text = Me.lblCredits.Text
                    transfer = True
                Else
                    Me.txtTo.Text = pcontNo
                    creditTo = CDec(Me.lblCredits.Text)
                    clientTo = shipperID
                    hseTo = masterID
                    Me.lblToAmt.Text = Me.lblCredits.Text
                    transfer = False
                End If

            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Bound to TextChanged despite its name, so the Transfer button tracks whether any amount text
    ''' is present.
    ''' </summary>
    Private Sub txtTAmount_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTAmount.TextChanged
        Try
            If txtTAmount.Text.Length > 0 Then
                btnTransfer.Enabled = True
            Else
                btnTransfer.Enabled = False
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        Try
            ' Example with creditfrom 100: 120 gives -20 and is refused. -10 passes this test
            ' (110) but is caught by the next one. Empty text counts as 0 here.
            If Not creditfrom - CDec(IIf(txtTAmount.Text = "", 0, txtTAmount.Text)) >= 0 Then
                MsgBox("Not enough credit", MsgBoxStyle.Exclamation, "Credit")
                Me.txtTAmount.Focus()
                Me.txtTAmount.SelectAll()
                Exit Sub

            ElseIf CDec(IIf(txtTAmount.Text = "", 0, txtTAmount.Text)) < 0 Then
                MsgBox("Cannot transfer a negative amount", MsgBoxStyle.Exclamation, "Credit")
                Me.txtTAmount.Focus()
                Me.txtTAmount.SelectAll()
                Exit Sub

            ElseIf hsefrom = hseTo Then
                MsgBox("Cannot transfer credit to the same entry", MsgBoxStyle.Exclamation, "Credit")
                Me.lvCredits.Focus()
                Exit Sub

            ElseIf clientFrom <> clientTo Then
                MsgBox("Cannot transfer credit to a different client", MsgBoxStyle.Exclamation, "Credit")
                Me.lvCredits.Focus()
                Exit Sub

            End If

            Dim anexpense As New LansaVex.shipperrefundpayment(0, 0D, Date.MinValue, Nothing, Nothing, "", Nothing, Nothing)
            ' shipperID comes from the last clicked row, which is the "to" side. The checks above
            ' make it equal to clientFrom. Non-numeric amount text throws and is swallowed
            ' silently.
            If anexpense.creditTransfer(CDec(Me.txtTAmount.Text), hsefrom, hseTo, shipperID) Then
                If shipperID = 0 Then
                    creditList()
                Else
                    loadclientcredit()
                End If
                ' Unticking raises chkTransfer_CheckedChanged, which resets the transfer fields
                ' and the transfer flag before resetTransfer runs again here.
                Me.chkTransfer.Checked = False
                resetTransfer()
                Me.lblCredits.Text = ""
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clears both sides and disables btnTransfer, but leaves the transfer flag as it is;
    ''' chkTransfer_CheckedChanged resets that flag.
    ''' </summary>
    Private Sub resetTransfer()
        Me.txtFrom.Text = ""
        Me.txtTAmount.Text = ""
        Me.txtTo.Text = ""
        Me.lblFromAmt.Text = ""
        Me.lblToAmt.Text = ""
        creditfrom = 0 : creditTo = 0 : clientFrom = 0 : clientTo = 0 : hsefrom = 0 : hseTo = 0
        btnTransfer.Enabled = False
    End Sub
    Private Sub chkTransfer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTransfer.CheckedChanged
        If Me.chkTransfer.Checked = False Then
            resetTransfer()
            transfer = False
        End If
    End Sub



    ''' <summary>
    ''' Sets shipperID and disables pnlMain until a row is clicked, so no refund uses an old row's
    ''' amount or master.
    ''' </summary>
    Private Sub cboClient_SelectionChangeCommitted_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShipper.SelectionChangeCommitted
        Try
            Me.lblCredits.Text = ""
            Me.pnlCredits.Visible = True
            shipperID = CType(Me.cboShipper.SelectedItem, LansaVex.shippingagent).shippingagentid
            Me.pnlMain.Enabled = False
            loadclientcredit()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' KeyUp fires after the selection has moved, so using the arrow keys updates the same fields
    ''' that a mouse click does.
    ''' </summary>
    Private Sub lvCredits_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvCredits.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvCredits_Click(sender, e)
        End If
    End Sub
End Class
