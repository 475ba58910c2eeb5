''' <summary>
''' Records a petty-cash opening amount or payment for a chosen day, lists that day's petty-cash
''' entries and deletes a selected one. On load the picker moves to the day after the last recorded
''' petty-cash day, or stays on today if that day is today. It then fills the payments list, the
''' current balance and the brought-forward balance. Picking a date re-checks whether the day is
''' closed or voided and locks the inputs if so. The pay-mode, employee, bank and house-bill
''' handlers set clientid, empID and bankid, which btnSet_Click and deleteentry read when they save
''' or delete.
''' </summary>
Public Class UIDayStartAmount
    ''' <summary>
    ''' Only userid is read from this object when saving, and customerpettycash passes the whole
    ''' object as the payment's user detail.
    ''' </summary>
    Private auser As LansaVex.User = New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Set to True when a house bill lookup returns a record with an ocean master, and to False
    ''' when it does not.
    ''' </summary>
    Private HseFound As Boolean = False
    ''' <summary>
    ''' Consignee client id from the last successful house bill lookup; the Cheque, Cash and Cash in
    ''' hand pay modes reset it to 0, and only Customer records carry it.
    ''' </summary>
    Private clientid As Integer
    ''' <summary>
    ''' Set only when the pay mode is Cheque; otherwise the value from an earlier cheque save, or 0,
    ''' is passed to insert or update.
    ''' </summary>
    Private bankid As Short
    ''' <summary>
    ''' Zero means no employee has been chosen; a Cash save or a Cash deletion is refused while it
    ''' is 0.
    ''' </summary>
    Private empID As Integer = 0
    Private dayclosed As Boolean = False
    Private voidDay As Boolean = False
    Private cashDate As Date
    ''' <summary>
    ''' These fields hold the payments row last clicked in lvPayments_Click and are what deleteentry
    ''' sends to the delete call.
    ''' </summary>
    Private pettycashday As Date
    Private ref, paymode As String
    Private pettycashamt As Decimal
    Private paymentid As Integer

    Public Sub New()
        ' This call is required by the designer.

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Load later sets the picker from the last petty-cash day, so the date passed here stays in
    ''' cashDate, but the picker keeps it only if that lookup throws first.
    ''' </summary>
    Public Sub New(ByVal fdate As Date)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.cashDate = fdate
        Me.dtpDate.Value = fdate

    End Sub

    ''' <summary>
    ''' currentBalance ticks this box when the picked day already has a petty-cash record, so the
    ''' balance brought-forward override is hidden in edit mode.
    ''' </summary>
    Private Sub chkbxEdit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkbxEdit.CheckedChanged
        If chkbxEdit.Checked = True Then
            chkBalBF.Visible = False

        Else
            chkBalBF.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Clears the typed values only; the pay mode, bank, employee and house bill selections are
    ''' kept.
    ''' </summary>
    Private Sub cleaner()
        txtAmount.Text = ""
        txtChequeNumber.Text = ""
        txtBalanceBF.Text = ""
    End Sub
    Private Sub checkdate()
        ErrorProvider1.SetError(dtpDate, "Is the date correct?")
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        Try
            ' An empty amount becomes 0, and "12.50" becomes 12.5; text that is not a number makes
            ' CDec throw, the message is shown and nothing is saved.
            ModMain.transAmount = CDec(IIf(txtAmount.Text = "", 0, txtAmount.Text))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            Exit Sub
        End Try
        ' Only Yes goes on; No and Cancel both leave without saving.
        If MsgBox("Is the date correct? No pettycash transactions can be made for previous days!", _
               MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Balance Date") = MsgBoxResult.Yes Then
            Try
                If cboPayMode.Text = "Cash" And empID = 0 Then
                    MsgBox("Please select Staff", MsgBoxStyle.Information, "Cash")
                    Exit Sub
                End If
                ' A Cash in hand payment may not exceed the balance shown in lblCashInHand; with a
                ' balance of 100 an amount of 150 is refused, while 100 is accepted.
                If cboPayMode.Text = "Cash in hand" And CDec(lblCashInHand.Text) < CDec(IIf(txtAmount.Text = "", 0, txtAmount.Text)) Then
                    MsgBox("Not Enough Cash in hand", MsgBoxStyle.Information, "Cash in hand")
                    Exit Sub
                End If
                If cboPayMode.Text = "Cheque" And txtChequeNumber.Text.Length = 0 Then
                    MsgBox("Please enter cheque number", MsgBoxStyle.Information, "Cheque No.")
                    Exit Sub
                End If
                ' With an empty amount, or with no pay mode while not editing, the user must
                ' confirm that the brought-forward balance stands as the opening balance.
                If txtAmount.Text = "" Or (cboPayMode.Text = "" And chkbxEdit.Checked = False) Then
                    If MsgBox("Accept balance BF as Opening Balance?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                    Else
                        Exit Sub
                    End If
                End If
            Catch ex As Exception
                ' Any exception raised by these checks ends the click without a message.
                Exit Sub
            End Try

            ' This zero-valued record with no date stays in use if none of the pay-mode branches
            ' below matches.
            Dim adaystartamount As LansaVex.daystartamount = New LansaVex.daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
            Try
                ' The not-editing and editing branches build the record the same way, except for
                ' an empty pay mode: when not editing it always records 0, and when editing it
                ' also needs the amount box to be empty.
                If chkbxEdit.Checked = False Then
                    If cboPayMode.Text = "Cheque" Then
                        ' With no bank selected the cast yields Nothing, reading bankid throws,
                        ' and the outer catch shows the message.
                        bankid = DirectCast(cboBank.SelectedItem, LansaVex.bank).bankid
                        ' Cheque and cash records carry a client with id 0; only the Customer
                        ' branch uses clientid.
                        Dim aClient As LansaVex.client = New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
                        adaystartamount = New LansaVex.daystartamount(CDec(txtAmount.Text), dtpDate.Value.Date, Nothing, cboPayMode.Text, txtChequeNumber.Text, "", Nothing, 0, 0, 0, Nothing)
                        adaystartamount.myclient = aClient

                        ' A typed override wins; otherwise the figure in lblCurrentBalance is
                        ' used, so an empty box and a label of "250" give 250.
                        If txtBalanceBF.Text.Length > 0 Then
                            adaystartamount.balanceBF = CDec(txtBalanceBF.Text)
                        Else
                            adaystartamount.balanceBF = CDec(lblCurrentBalance.Text)
                        End If
                    ElseIf cboPayMode.Text = "Customer" Then
                        ' clientid comes from the house bill lookup; if no lookup has succeeded it
                        ' is 0 or whatever an earlier lookup left.
                        Dim aClient As LansaVex.client = New LansaVex.client(clientid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
                        adaystartamount = New LansaVex.daystartamount(CDec(txtAmount.Text), dtpDate.Value.Date, Nothing, cboPayMode.Text, "", "", Nothing, 0, 0, 0, Nothing)
                        adaystartamount.myclient = aClient
                        If txtBalanceBF.Text.Length > 0 Then
                            adaystartamount.balanceBF = CDec(txtBalanceBF.Text)
                        Else
                            adaystartamount.balanceBF = CDec(lblCurrentBalance.Text)
                        End If
                    ElseIf cboPayMode.Text = "Cash" Or cboPayMode.Text = "Cash in hand" Then
                        Dim aClient As LansaVex.client = New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
                        adaystartamount = New LansaVex.daystartamount(CDec(txtAmount.Text), dtpDate.Value.Date, Nothing, cboPayMode.Text, "", "", Nothing, 0, 0, 0, Nothing)
                        adaystartamount.myclient = aClient
                        If txtBalanceBF.Text.Length > 0 Then
                            adaystartamount.balanceBF = CDec(txtBalanceBF.Text)
                        Else
                            adaystartamount.balanceBF = CDec(lblCurrentBalance.Text)
                        End If
                    ElseIf cboPayMode.Text = "" Then
                        Dim aClient As LansaVex.client = New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
                        ' An empty pay mode records an amount of 0 even when the amount box holds
                        ' text.
                        adaystartamount = New LansaVex.daystartamount(0, dtpDate.Value.Date, Nothing, cboPayMode.Text, "", "", Nothing, 0, 0, 0, Nothing)
                        adaystartamount.myclient = aClient
                        If txtBalanceBF.Text.Length > 0 Then
                            adaystartamount.balanceBF = CDec(txtBalanceBF.Text)
                        Else
                            adaystartamount.balanceBF = CDec(lblCurrentBalance.Text)
                        End If
                    End If
                Else
                    ' Edit mode builds the same records as above, and update rather than insert
                    ' saves them.
                    If cboPayMode.Text = "Cheque" Then
                        bankid = DirectCast(cboBank.SelectedItem, LansaVex.bank).bankid
                        Dim aClient As LansaVex.client = New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
                        adaystartamount = New LansaVex.daystartamount(CDec(txtAmount.Text), dtpDate.Value.Date, Nothing, cboPayMode.Text, txtChequeNumber.Text, "", Nothing, 0, 0, 0, Nothing)
                        adaystartamount.myclient = aClient
                        If txtBalanceBF.Text.Length > 0 Then
                            adaystartamount.balanceBF = CDec(txtBalanceBF.Text)
                        Else
                            adaystartamount.balanceBF = CDec(lblCurrentBalance.Text)
                        End If
                    ElseIf cboPayMode.Text = "Customer" Then
                        Dim aClient As LansaVex.client = New LansaVex.client(clientid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
                        adaystartamount = New LansaVex.daystartamount(CDec(txtAmount.Text), dtpDate.Value.Date, Nothing, cboPayMode.Text, "", "", Nothing, 0, 0, 0, Nothing)
                        adaystartamount.myclient = aClient
                        If txtBalanceBF.Text.Length > 0 Then
                            adaystartamount.balanceBF = CDec(txtBalanceBF.Text)
                        Else
                            adaystartamount.balanceBF = CDec(lblCurrentBalance.Text)
                        End If
                    ElseIf cboPayMode.Text = "Cash" Or cboPayMode.Text = "Cash in hand" Then
                        Dim aClient As LansaVex.client = New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
                        adaystartamount = New LansaVex.daystartamount(CDec(txtAmount.Text), dtpDate.Value.Date, Nothing, cboPayMode.Text, "", "", Nothing, 0, 0, 0, Nothing)
                        adaystartamount.myclient = aClient
                        If txtBalanceBF.Text.Length > 0 Then
                            adaystartamount.balanceBF = CDec(txtBalanceBF.Text)
                        Else
                            adaystartamount.balanceBF = CDec(lblCurrentBalance.Text)
                        End If
                    ElseIf cboPayMode.Text = "" And txtAmount.Text = "" Then
                        Dim aClient As LansaVex.client = New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
                        adaystartamount = New LansaVex.daystartamount(0, dtpDate.Value.Date, Nothing, cboPayMode.Text, "", "", Nothing, 0, 0, 0, Nothing)
                        adaystartamount.myclient = aClient
                        If txtBalanceBF.Text.Length > 0 Then
                            adaystartamount.balanceBF = CDec(txtBalanceBF.Text)
                        Else
                            adaystartamount.balanceBF = CDec(lblCurrentBalance.Text)
                        End If
                    End If
                End If

                ' currentBalance sets this caption: "&Set" when the picked day has no petty-cash
                ' record and "Up&date" when it does, so the caption chooses between insert and
                ' update.
                If btnSet.Text = "&Set" Then
                    ' Sends the house bill text, user id, bank id and employee id with the record.
                    If adaystartamount.insert(txtHouseBL.Text, auser.userid, bankid, empID) = True Then
                        lblSaveResults.Text = "Insert successfull"
                        ' The balance and list are refreshed and the inputs cleared before the
                        ' form closes.
                        currentBalance()
                        payments()
                        cleaner()
                        worker.Start()
                        Me.Close()
                    Else
                        MsgBox("Error saving", vbOKOnly, "Error")
                        Exit Sub
                    End If
                Else
                    ' A failed update shows no message and leaves the form open.
                    If adaystartamount.update(txtHouseBL.Text, auser.userid, bankid, empID) = True Then
                        MsgBox("Update successfull", MsgBoxStyle.OkOnly, "")
                        Me.Close()
                    End If
                End If
                ' Runs after either save path except a failed insert, which has already left the
                ' sub.
                txtBalanceBF.Visible = False
                chkBalBF.Checked = False
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
            End Try
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Runs only when the calendar drop-down closes, so a date typed into the picker is not checked
    ''' here.
    ''' </summary>
    Private Sub dtpDate_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDate.CloseUp
        Dim daystart As LansaVex.daystartamount = New LansaVex.daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
        dayclosed = daystart.PettyCashDayClose(dtpDate.Value.Date)
        voidDay = daystart.PettyCashVoidDays(dtpDate.Value.Date)
        ' A closed or voided day locks the pay mode, amount and Set button until another open day is picked.
        If dayclosed = True Or voidDay = True Then
            MsgBox("Cannot set balance for this date, date closed", MsgBoxStyle.Information, "Day Closed")
            ' Clearing the pay mode before disabling it keeps a mode chosen for an open day from
            ' carrying over to a locked one.
            cboPayMode.Text = ""
            cboPayMode.Enabled = False
            txtAmount.Enabled = False
            btnSet.Enabled = False
        Else
            cboPayMode.Enabled = True
            txtAmount.Enabled = True
            btnSet.Enabled = True
            ' A future date is reset to now and the handler runs again so the closed and void
            ' checks apply to today; the second run stops there because today is not beyond today.
            If dtpDate.Value.Date > Now.Date Then
                MsgBox("day cannot be beyond today", MsgBoxStyle.Information, "")
                dtpDate.Value = Now
                dtpDate_CloseUp(sender, e)
            Else
                ' balanceBF runs last and, when a brought-forward record exists, overwrites the
                ' current balance that currentBalance just set.
                payments()
                currentBalance()
                balanceBF()
            End If
        End If
    End Sub

    Private Sub UIDayStartAmount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim acurr As LansaVex.currency = New LansaVex.currency(0, "")
            Dim adaystartamount As LansaVex.daystartamount = New LansaVex.daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
            ' If the last petty-cash day is today the picker shows today; otherwise it shows the
            ' next day, so a last day of the 3rd gives the 4th.
            Dim paycashdate As Date = adaystartamount.selectpettycashLastDay(1).pettycashday
            If paycashdate = Now.Date Then
                dtpDate.Value = Now.Date
            Else
                dtpDate.Value = DateAdd(DateInterval.Day, 1, paycashdate)
            End If

            acurr = acurr.selectcurrency
            ' Appends the currency name in brackets and a colon to the label's designer text.
            lblAmtPaid.Text = lblAmtPaid.Text & " (" & acurr.currencyname & "):"
            ' Same order as in dtpDate_CloseUp, so the brought-forward lookup has the last word on
            ' lblCurrentBalance; an exception anywhere above skips the remaining steps without a
            ' message.
            payments()
            loadbanks()
            currentBalance()
            balanceBF()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills both the bank and the employee combos.
    ''' </summary>
    Private Sub loadbanks()
        Dim aSticombo As loadsticombos = New loadsticombos()
        aSticombo.loadbanks(cboBank)
        aSticombo.loademployees(cboEmployee)
    End Sub
    ''' <summary>
    ''' Fires only on a user choice; cboPayMode_SelectedIndexChanged also sets these panels and is
    ''' the only handler that deals with Cash in hand. Customer keeps clientid so a house bill found
    ''' earlier still applies.
    ''' </summary>
    Private Sub cboPayMode_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayMode.SelectionChangeCommitted
        If cboPayMode.Text = "Cheque" Then
            clientid = 0
            pnlCheque.Visible = True
            pnlCustomer.Visible = False
            pnlEmpAccount.Visible = False
        Else
            If cboPayMode.Text = "Customer" Then
                pnlCheque.Visible = False
                pnlCustomer.Visible = True
                pnlEmpAccount.Visible = False
            Else
                If cboPayMode.Text = "Cash" Then
                    clientid = 0
                    pnlCheque.Visible = False
                    pnlCustomer.Visible = False
                    pnlEmpAccount.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up the petty-cash record for the picked date. If one is found the form switches to
    ''' edit mode with the Update caption and Cash as the pay mode; otherwise the balance shows 0
    ''' and the form is in Set mode. Changing chkbxEdit also shows or hides chkBalBF through its
    ''' handler.
    ''' </summary>
    Private Sub currentBalance()
        Dim daystart1 As LansaVex.daystartamount = New LansaVex.daystartamount(0, dtpDate.Value.Date, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
        daystart1 = daystart1.selectpettycash
        If daystart1 IsNot Nothing Then
            lblCurrentBalance.Text = CStr(daystart1.pettycashamount)
            chkbxEdit.Checked = True
            btnSet.Text = "Up&date"
            cboPayMode.Text = "Cash"
        Else
            lblCurrentBalance.Text = CStr(0)
            chkbxEdit.Checked = False
            btnSet.Text = "&Set"
        End If
    End Sub

    ''' <summary>
    ''' When a brought-forward record exists for the picked date, both labels are taken from it and
    ''' the current balance becomes its credit. When none exists only the brought-forward label is
    ''' zeroed, and the current balance keeps what currentBalance put there.
    ''' </summary>
    Private Sub balanceBF()
        Dim bamount As LansaVex.daystartamount = New LansaVex.daystartamount(0, dtpDate.Value.Date, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
        bamount = bamount.selectpettycashbroughtforward()
        If bamount IsNot Nothing Then
            If dtpDate.Value.Date = Now.Date Then
                lblBalanceBF.Text = CStr(bamount.balanceBF)
                lblCurrentBalance.Text = CStr(bamount.credit)
            Else
                lblBalanceBF.Text = CStr(bamount.balanceBF)
                lblCurrentBalance.Text = CStr(bamount.credit)
            End If
        Else
            lblBalanceBF.Text = CStr(0)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the payments stored for the picked date; an exception leaves the list
    ''' empty or partly filled, with no message.
    ''' </summary>
    Private Sub payments()
        Try
            Dim i As Integer = 0
            Dim adaystartamount1 As LansaVex.daystartamount = New LansaVex.daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
            lvPayments.Items.Clear()
            Dim daystartamount As System.Collections.ArrayList = adaystartamount1.selectpettycashpayments(dtpDate.Value.Date)
            For Each adaystartamount As LansaVex.daystartamount In daystartamount
                ' The column order is pay mode, amount, cheque number and payment id;
                ' lvPayments_Click reads sub-items 1 to 3 by these positions.
                Dim listitm As New ListViewItem(adaystartamount.paymode)
                listitm.SubItems.Add(CStr(adaystartamount.pettycashamount))
                listitm.SubItems.Add(adaystartamount.chequenumber)
                listitm.SubItems.Add(CStr(adaystartamount.paymentid))
                ' The full record is kept in Tag, although the click handler reads the displayed
                ' text.
                listitm.Tag = adaystartamount
                lvPayments.Items.Add(listitm)
            Next

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies the first selected row into the fields deleteentry uses and enables btnDelete; with
    ''' no selected row SelectedItems(0) throws and the catch ignores it.
    ''' </summary>
    Private Sub lvPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvPayments.Click
        Try
            btnDelete.Enabled = True
            Dim paycash As ListViewItem = lvPayments.SelectedItems(0)
            pettycashday = dtpDate.Value.Date
            paymode = paycash.Text
            ' Sub-item 2 is the cheque number column, used as the reference passed to the delete
            ' call.
            ref = paycash.SubItems(2).Text
            pettycashamt = CDec(paycash.SubItems(1).Text)
            paymentid = CInt(paycash.SubItems(3).Text)
            paycash = Nothing
            ' A Cash entry cannot be deleted without an employee, so the employee panel is shown
            ' for it.
            If paymode = "Cash" Then
                pnlEmpAccount.Visible = True
            Else
                pnlEmpAccount.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' paymode here is the clicked row's mode, not the combo's, so the employee check
            ' follows the entry being deleted.
            If paymode = "Cash" And empID = 0 Then
                MsgBox("Select employee", MsgBoxStyle.Information, "Employee Account")
                Exit Sub
            End If
            ' After deleting, the list and balance are reloaded for the same date, and btnDelete
            ' stays disabled until another row is clicked.
            deleteentry()
            payments()
            currentBalance()
            btnDelete.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds a record from the fields set in lvPayments_Click. A result of 1 from
    ''' deletepettycashentry counts as deleted, and any other value is reported as not deleted; the
    ''' timer starts either way so the message is cleared.
    ''' </summary>
    Private Sub deleteentry()
        Dim apettyCash As LansaVex.daystartamount
        Try
            apettyCash = New LansaVex.daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
            apettyCash.paymentid = paymentid
            apettyCash.paymode = paymode
            apettyCash.pettycashday = pettycashday
            apettyCash.pettycashamount = pettycashamt
            If apettyCash.deletepettycashentry(ref, empID) = 1 Then
                lblSaveResults.Text = "Entry Deleted"
            Else
                lblSaveResults.Text = "Entry Not Deleted"
            End If
        Catch ex As Exception

        End Try
        worker.Start()
    End Sub

    ''' <summary>
    ''' Acts as a one-shot timer: the first tick blanks the result message and stops it.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' Despite its name it handles LostFocus, so the house bill lookup runs whenever focus leaves
    ''' the box with text in it.
    ''' </summary>
    Private Sub txtHouseBL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHouseBL.LostFocus
        If txtHouseBL.Text.Length > 0 Then


            Dim ahouse As LansaVex.norrarix = New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            ahouse = ahouse.selectHouseByHseLading(txtHouseBL.Text)
            ' A result without an ocean master counts as not found; focus goes back to the box and
            ' the client panel is hidden.
            If ahouse.oceanmaster Is Nothing Then
                pnlHouseNotFound.Visible = True
                txtHouseBL.Focus()
                pnlClientname.Visible = False
                HseFound = False
            Else
                ' Shows the consignee as "name [number ]" and keeps its client id for a Customer
                ' save.
                txtClientName.Text = ahouse.consignee.name & " [" & ahouse.consignee.clientnumber & " ]"
                clientid = ahouse.consignee.clientid
                pnlClientname.Visible = True
                pnlHouseNotFound.Visible = False
                HseFound = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same lookup when Enter is pressed, so pressing Enter and then leaving the box looks
    ''' the house up twice; exceptions are ignored here but not in the LostFocus handler.
    ''' </summary>
    Private Sub txtHouseBL_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHouseBL.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                If txtHouseBL.Text.Length > 0 Then


                    Dim ahouse As LansaVex.norrarix = New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    ahouse = ahouse.selectHouseByHseLading(txtHouseBL.Text)

                    If ahouse.oceanmaster Is Nothing Then
                        pnlHouseNotFound.Visible = True
                        txtHouseBL.Focus()
                        pnlClientname.Visible = False
                        HseFound = False
                    Else
                        txtClientName.Text = ahouse.consignee.name & " [" & ahouse.consignee.clientnumber & " ]"
                        clientid = ahouse.consignee.clientid
                        pnlClientname.Visible = True
                        pnlHouseNotFound.Visible = False
                        HseFound = True
                    End If

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Records a client credit payment of the typed amount against the typed house bill for today,
    ''' marked "PettyCash". A missing house bill stops it with a message, and an empty pay mode is
    ''' saved as Cash. On success the inputs are cleared and the customer panel hidden; an empty or
    ''' non-numeric amount makes CDec throw.
    ''' </summary>
    Private Sub customerpettycash()
        If txtHouseBL.Text.Length = 0 Then
            MsgBox("Please enter House Bill of Lading Number", MsgBoxStyle.Information, "House BL")
            Exit Sub
        End If
        Dim ccp As LansaVex.clientcreditpayment = New LansaVex.clientcreditpayment(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, "")
        Dim aClient As LansaVex.client = New LansaVex.client(clientid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
        Dim ahouse As LansaVex.norrarix = New LansaVex.norrarix(0, Nothing, "", Nothing, txtHouseBL.Text, 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

        ccp.amountpaid = CDec(txtAmount.Text)
        ccp.userdetail = auser
        ccp.datepaid = Now.Date
        ccp.house = ahouse
        If cboPayMode.Text = "" Then
            ccp.paymentmode = "Cash"
        Else
            ccp.paymentmode = cboPayMode.Text
        End If
        ccp.myclient = aClient
        ccp.cashSave = "PettyCash"
        If ccp.addclientcreditpayment(0, 0) Then
            cleaner()
            pnlCustomer.Visible = False


        End If
    End Sub

    ''' <summary>
    ''' Only toggles visibility: btnSet_Click reads txtBalanceBF's text whether or not it is shown,
    ''' and cleaner empties it after an insert.
    ''' </summary>
    Private Sub chkBalBF_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBalBF.CheckedChanged
        If chkBalBF.Checked = True Then
            txtBalanceBF.Visible = True
        Else
            txtBalanceBF.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Set only when the user commits a choice, and it keeps its value after the employee panel is
    ''' hidden.
    ''' </summary>
    Private Sub cboEmployee_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEmployee.SelectionChangeCommitted
        empID = DirectCast(cboEmployee.SelectedItem, LansaVex.employee).employeeid
    End Sub

    ''' <summary>
    ''' Unlike SelectionChangeCommitted, this also fires when the code sets the combo's value. Only
    ''' Cash in hand fetches and shows the cash balance that btnSet_Click checks the amount against,
    ''' and the other modes blank that label. Any other mode text leaves the panels as they were.
    ''' </summary>
    Private Sub cboPayMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPayMode.SelectedIndexChanged
        If cboPayMode.Text = "Cheque" Then
            clientid = 0
            pnlCheque.Visible = True
            pnlCustomer.Visible = False
            pnlEmpAccount.Visible = False
            pnlCashInHand.Visible = False
            lblCashInHand.Text = ""
        Else
            If cboPayMode.Text = "Customer" Then
                pnlCheque.Visible = False
                pnlCustomer.Visible = True
                pnlEmpAccount.Visible = False
                pnlCashInHand.Visible = False
                lblCashInHand.Text = ""
            Else
                If cboPayMode.Text = "Cash" Then
                    clientid = 0
                    pnlCheque.Visible = False
                    pnlCustomer.Visible = False
                    pnlEmpAccount.Visible = True
                    pnlCashInHand.Visible = False
                    lblCashInHand.Text = ""
                Else
                    If cboPayMode.Text = "Cash in hand" Then
                        Dim acasbal As LansaVex.accountItem = New LansaVex.accountItem(0, "", "", 0, Nothing, "")
                        clientid = 0
                        pnlCheque.Visible = False
                        pnlCustomer.Visible = False
                        pnlEmpAccount.Visible = False
                        pnlCashInHand.Visible = True
                        acasbal = acasbal.selectcashbalance(1)
                        lblCashInHand.Text = CStr(acasbal.AccountItemBalance)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the date warning on the picker each time the amount box gets focus.
    ''' </summary>
    Private Sub txtAmount_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.GotFocus
        checkdate()
    End Sub

End Class
