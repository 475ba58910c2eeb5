' Drives the last steps of a client invoice: choosing a house bill or customer creates a draft
' invoice header, and the final button saves it or updates it together with the charge rows in
' lvResults. The form-level fields ClientID, OceanhseID, _hseid, InvoiceID, omid, flagSelect,
' CurrencyId, whtax and the debit account fields carry state from the selection handlers to the
' save handler, so a selection must run before saving. flagSelect records that a draft header
' exists. When it is set, a new selection first cancels the current invoice through btnExit. Key
' handlers pass Delete, the arrow keys and Enter on to the existing delete, click and add
' handlers.
Imports System.Math
Imports LansaVex

Partial Public Class frmClientInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The button caption picks the path. "&amp;Save Invoice" completes the draft header that
    ''' selectClient created, adds each list row as a new detail and can delete an older invoice.
    ''' "&amp;Update Invoice" rewrites the header and edits each detail by its stored id. Any
    ''' exception ends in one error message box.
    ''' </summary>
    Private Sub btnFinalOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalOK.Click
        Dim rep As New MsgBoxResult
        rep = MsgBox("Is the Invoice Date and Other details correct? ", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Check Invoice Date")
        If rep = MsgBoxResult.No Then
            Exit Sub
        End If
        Try

            Cursor.Current = Cursors.WaitCursor

            NewBillofLading = ""
            If btnFinalOK.Text = "&Save Invoice" Then
                ' Only the total is checked for empty text. The tax and levy boxes and the list
                ' cells go through CDec, which throws on empty or non-numeric text, so those cases
                ' reach the outer Catch and show "could not be saved".
                If txtTotalInvoiceAmount.Text = "" Then
                    MsgBox("Please enter invoice details", MsgBoxStyle.OkOnly, "Details Needed")
                    Exit Sub

                End If
                ' One detail object is reused for every row. Each pass overwrites the fields set
                ' in the loop before adding, so any field the loop does not set keeps its
                ' constructor value for all rows.
                Dim invD As New invoicedetail(0, 0, 0, 0, Nothing, Nothing, 0, "", 0, 0, Nothing)

                ' The header is built with InvoiceID, the draft id returned by addclientinvoice in
                ' selectClient. That means this path fills in the existing draft row through
                ' editclientinvoice rather than inserting a new header.
                Dim clientinv As New clientinvoice(InvoiceID, 0, Nothing, Nothing, Nothing, "", #12:00:00 AM#,
                                                 "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, #12:00:00 AM#, 0, Nothing, Nothing, 0, 0,
                                                 #12:00:00 AM#, Nothing, 0, Nothing, "", 0, False, Nothing)

                Dim cp As New clientpaymentmade(0, 0, 0, 0, #12:00:00 AM#, Nothing, "", Nothing, Nothing, 0,
                                                "", "", 0, "", Nothing, "", Nothing, Nothing, "")


                Dim myclient As New client(ClientID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)

                With clientinv
                    .invoicedate = dtpInvoiceDate.Value
                    .DueDate = dtpDueDate.Value.Date
                    .Term = New clientinvoiceterm(termId, "", "", 0, 0, 0)

                    .invoicenumber = txtInvoiceNumber.Text
                    .invoiceamount = CDec(txtTotalInvoiceAmount.Text)
                    .notes = txtNotes.Text
                    .clientinvoiceid = InvoiceID
                    .totaltax = CDec(txtInvoiceTax.Text)
                    .TotalLevy = CDec(txtLevy.Text)
                    .ContactPerson = New clientcontactperson(ClientContactId, "", "", "", Nothing, False)
                    .user = auser
                    .InvoiceType = CboInvoiceType.Text
                    .client = myclient
                    .Currency = New freightcurrency(CurrencyId, "", 0, "", Nothing, #12:00:00 AM#, "", "")
                    .TermsOfSale = cboTermsOfSale.Text
                    .QtyInvoice = False
                    ' editclientinvoice reports success as a Boolean. On False no details are
                    ' written and the handler returns with the form left as it was.
                    If .editclientinvoice(whtax, DrAccountID, DrAccountItemID, DraccType, DrAccountName) Then

                        ' List columns used here: 0 is the charge name, 1 the amount, 2 the levy,
                        ' 3 the tax, 7 the charge id, 8 the charge's third constructor argument, 9
                        ' the tax table id and 10 the detail description. The Int16 counter
                        ' overflows beyond 32767 rows.
                        For y As Int16 = 0 To lvResults.Items.Count - 1
                            With invD
                                .invoice = clientinv

                                .chargeamount = CDec(lvResults.Items(y).SubItems(1).Text)
                                .ChargeLevy = CDec(lvResults.Items(y).SubItems(2).Text)
                                .chargetax = CDec(lvResults.Items(y).SubItems(3).Text)
                                .mycharge = New charge(CInt(lvResults.Items(y).SubItems(7).Text), lvResults.Items(y).SubItems(0).Text, lvResults.Items(y).SubItems(8).Text, 0, 0, Nothing, 0,
                                                       New taxtable(CInt(lvResults.Items(y).SubItems(9).Text), "", Nothing),
                                                       Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                                .DetailDescription = lvResults.Items(y).SubItems(10).Text

                                .addclientinvoicedetail1(_hseid)
                            End With
                        Next
                    Else
                        Exit Sub

                    End If
                    ' The old invoice is deleted only after the new header and all of its details
                    ' have been written. An exception or a failed edit before this point leaves
                    ' OldInvoiceID untouched.
                    If Editing = True Then
                        Dim clExist As New clientinvoice(OldInvoiceID, 0, Nothing, Nothing, Nothing, "", #12:00:00 AM#,
                                                 "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, #12:00:00 AM#, 0, Nothing, Nothing, 0, 0,
                                                 #12:00:00 AM#, Nothing, 0, Nothing, "", 0, False, Nothing)
                        clExist.deleteclientinvoice()
                    End If
                End With
                ' The supplementary mark is written as a separate call after the header.
                ' selectClient forces the checkbox on and locks it when an invoice already exists
                ' for the client.
                If chkbxSupplementary.Checked = True Then
                    clientinv.addSupplementaryinvoice(True)
                End If

                Cursor.Current = Cursors.Default
                If MsgBox("Do you want to print the invoice?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Print Invoice") = MsgBoxResult.Yes Then
                    ' InvoiceID, OceanhseID and ClientID still hold the invoice just saved,
                    ' because the reset below runs only after printing.
                    PrintForEldatix(InvoiceID, OceanhseID, ClientID)

                End If

                ' Answering Yes resets the form for the next invoice. InvoiceID, _hseid and omid
                ' return to zero and flagSelect to False, so the next selection starts a fresh
                ' draft instead of cancelling one. Any error during the reset is ignored.
                If MsgBox("Do you want to enter a new invoice?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "New Invoice") = MsgBoxResult.Yes Then
                    Try
                        whtax = Nothing
                        chkbxWHT1.Checked = False
                        cboHseBL.Enabled = True
                        txtInvoiceNumber.Enabled = True
                        chkbxSupplementary.Enabled = True
                        chkbxSupplementary.Checked = False
                        dtpETA.Enabled = True
                        tottax = 0.0
                        first_save = True 'this is for editing purposes to know if this is  a new invoice or we've selected an old one
                        omid = 0
                        _hseid = 0
                        InvoiceID = 0
                        edit = False
                        invdetailID = 0

                        lvResults.Items.Clear()

                        pnlCharges1.Enabled = False

                        btnAdd.Enabled = False


                        txtTotalInvoiceAmount.Text = ""
                        txtInvoiceamount.Text = ""

                        txtInvoiceTax.Text = ""
                        flagSelect = False
                        btnExit.Text = "E&xit"
                        btnFinalOK.Enabled = False
                        loadchargesCurrency()
                        txtAmount.Text = ""
                    Catch ex As Exception

                    End Try

                Else
                    ' Answering No closes this form and opens the invoice list maximised inside
                    ' MainForm1.
                    Me.Close()
                    UIInvoiceList.MdiParent = MainForm1
                    UIInvoiceList.WindowState = FormWindowState.Maximized
                    UIInvoiceList.Show()

                End If


            ElseIf btnFinalOK.Text = "&Update Invoice" Then
                ' The header object starts with id 0 and then takes InvoiceID, so
                ' UpdateClientinvoice works on the invoice that is loaded. Its result is not
                ' checked, so only an exception keeps the detail loop from running.
                Dim invD As New invoicedetail(0, 0, 0, 0, Nothing, Nothing, 0, "", 0, 0, Nothing)

                Dim newinv As New clientinvoice(0, 0, Nothing, Nothing, Nothing, "", #12:00:00 AM#,
                                                 "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, #12:00:00 AM#, 0, Nothing, Nothing, 0, 0,
                                                 #12:00:00 AM#, Nothing, 0, Nothing, "", 0, False, Nothing)


                With newinv
                    .invoicedate = dtpInvoiceDate.Value
                    ' The text is assigned without CDec and relies on implicit conversion. Empty
                    ' text throws and lands in the outer Catch.
                    .invoiceamount = txtTotalInvoiceAmount.Text
                    .DueDate = dtpDueDate.Value.Date
                    .Term = New clientinvoiceterm(termId, "", "", 0, 0, 0)
                    .invoicenumber = txtInvoiceNumber.Text
                    .TotalLevy = CDec(txtLevy.Text)
                    .notes = txtNotes.Text
                    .clientinvoiceid = InvoiceID
                    .totaltax = CDec(txtInvoiceTax.Text)
                    .QtyInvoice = False
                    .ContactPerson = New clientcontactperson(ClientContactId, "", "", "", Nothing, False)
                    .user = auser
                    .InvoiceType = CboInvoiceType.Text
                    .Currency = New freightcurrency(CurrencyId, "", 0, "", Nothing, #12:00:00 AM#, "", "")
                    .TermsOfSale = cboTermsOfSale.Text
                    .UpdateClientinvoice(whtax, DrAccountID, DrAccountItemID, DraccType, DrAccountName)
                End With

                For y As Int16 = 0 To lvResults.Items.Count - 1

                    With invD
                        .invoice = newinv
                        .chargeamount = CDec(lvResults.Items(y).SubItems(1).Text)
                        .chargetax = CDec(lvResults.Items(y).SubItems(3).Text)
                        .ChargeLevy = CDec(lvResults.Items(y).SubItems(2).Text)
                        .mycharge = New charge(CInt(lvResults.Items(y).SubItems(7).Text), lvResults.Items(y).SubItems(0).Text, lvResults.Items(y).SubItems(8).Text, 0, 0, Nothing, 0,
                                               New taxtable(CInt(lvResults.Items(y).SubItems(9).Text), "", Nothing),
                                               Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                        ' Column 12 holds the id of the detail row to rewrite. Column 13 goes to
                        ' Editinvoicedetail as its second argument.
                        .invoicedetailid = CInt(lvResults.Items(y).SubItems(12).Text)
                        .DetailDescription = lvResults.Items(y).SubItems(10).Text
                        .Editinvoicedetail(_hseid, CInt(lvResults.Items(y).SubItems(13).Text))
                    End With
                Next


                Me.Close()
                UIInvoiceList.MdiParent = MainForm1
                UIInvoiceList.WindowState = FormWindowState.Maximized
                UIInvoiceList.Show()

            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox("The invoice could not be saved: " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Save Invoice")
        End Try

    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp

        ' The arrow keys re-run the click handler so the edit fields follow the highlighted row.
        If e.KeyCode = Keys.Delete Then
            ' Delete runs the same handler as the Delete button, acting on the highlighted row.
            btnDelete_Click(sender, e)
        End If

        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then

            lvResults_Click(sender, e)

        End If
    End Sub

    Private Sub txtAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyUp
        ' Enter adds the typed charge through btnAdd_Click, then clears the description and moves
        ' focus to btnAdd, ready for the next charge.
        If e.KeyCode = Keys.Enter Then
            btnAdd_Click(sender, e)
            cboChargeDescription.Text = ""
            btnAdd.Focus()

        End If
    End Sub


    ''' <summary>
    ''' Uses ClientID, OceanhseID, clName and HBL exactly as they stand; this handler does not set
    ''' them. With a draft already open, btnExit is given the cancel caption before PerformClick so
    ''' its handler takes the cancel path. flagSelect is then cleared and the client selected again.
    ''' Any error is ignored.
    ''' </summary>
    Private Sub lvCustomers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCustomers.DoubleClick
        Try

            Cursor.Current = Cursors.WaitCursor

            If flagSelect = False Then


                selectClient()

            Else
                btnExit.Text = "&Cancel Invoice"
                btnExit.PerformClick()
                flagSelect = False
                selectClient()

            End If


            Cursor.Current = Cursors.Default

        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadContacts()
        ' Fills cboAttention with the contacts of the current ClientID, and save later reads
        ' ClientContactId.
        cb.loadclientContacts(cboAttention, ClientID)
    End Sub
    ''' <summary>
    ''' Both events are handled, so one pick can run this twice. selectClient enables btnAdd when it
    ''' finishes, so the guard makes the second run, and any later change while charges are being
    ''' entered, return at once.
    ''' </summary>
    Private Sub cboHseBL_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHseBL.SelectionChangeCommitted, cboHseBL.SelectedIndexChanged
        If btnAdd.Enabled = True Then
            Exit Sub
        End If


        Try
            If cboHseBL.Text.Length > 0 Then

                ' Copies the chosen house bill's id, consignee id, name and bill of lading into
                ' the fields that the parameterless selectClient reads.
                OceanhseID = CType(cboHseBL.SelectedItem, norrarix).norrarixid
                ClientID = CType(cboHseBL.SelectedItem, norrarix).consignee.clientid
                clName = CType(cboHseBL.SelectedItem, norrarix).consignee.name()
                HBL = CType(cboHseBL.SelectedItem, norrarix).billoflading
                Cursor.Current = Cursors.WaitCursor
                If flagSelect = False Then


                    selectClient()

                Else
                    ' With a draft already open, a house whose id is 0 cancels the current
                    ' invoice, and no new selection is made here.
                    If ohse.norrarixid = 0 Then
                        btnExit.Text = "&Cancel Invoice"
                        btnExit.PerformClick()
                        flagSelect = False

                    End If
                End If
                ' The deposit label shows credits as a positive figure, while the balance below
                ' keeps its sign.
                lblDeposits.Text = ClCredits(ClientID)
                lblClientBalance.Text = ClBalance(ClientID)

                Cursor.Current = Cursors.Default


                ' estimate runs after the balances and before the contact list is loaded. Any
                ' error in this chain is ignored and leaves the labels partly updated.
                estimate()

                loadContacts()
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Returns the client's credits in CurrencyId for the DrAccountName_Dep account as an absolute
    ''' value. For example, a lookup of -250 is shown as 250.
    ''' </summary>
    Private Function ClCredits(ByVal vCliD As Integer) As Decimal
        Dim cl As New client(vCliD, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
        Return Abs(cl.selectclientcredits(CurrencyId, DrAccountName_Dep))
    End Function
    Private Function ClBalance(ByVal vCliD As Integer) As Decimal
        Dim cl As New client(vCliD, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
        ' The balance is in the current currency and keeps its sign.
        Return (cl.selectClientACBalance(CurrencyId))
    End Function
    ''' <summary>
    ''' Builds a house bill from the current fields, loads the full house record by bill of lading
    ''' and keeps its master id in omid. It then creates the draft header whose id InvoiceID keeps
    ''' for the save. If any lookup returns Nothing it stops early, leaving flagSelect False and
    ''' btnAdd disabled.
    ''' </summary>
    Private Sub selectClient()

        Try
            Dim clientWhTax As Decimal = 0.0
            ' Only the id, consignee and bill of lading are real values. The other constructor
            ' arguments are placeholders, because the full record comes from
            ' selectHouseByHseLading below.
            Dim hsebl As New norrarix(OceanhseID,
                                        New client(ClientID, clName, "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0),
                                        "", Nothing, HBL, 0, 0, "", "", Nothing, #12:00:00 AM#, False, False, "",
                                        Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                        #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing,
                                        "", "", "", "", "", Nothing)
            OceanhseID = hsebl.norrarixid
            _hseid = hsebl.norrarixid
            hseBL1 = hsebl.billoflading
            lblClientname.Text = clName
            ohse = hsebl.selectHouseByHseLading(hsebl.billoflading)
            ' Nothing means the lookup failed and has shown its own message.
            If ohse Is Nothing Then Exit Sub

            Dim oMaster As New OceanMaster(0, #12:00:00 AM#, "", 0, "", "", #12:00:00 AM#, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing,
                                           "Expected", Nothing, Nothing, "", Nothing, #12:00:00 AM#, "", "", Nothing, "", Nothing, Nothing, #12:00:00 AM#,
                                           "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            ' The OceanMaster built above is replaced at once by the house's own master, and only
            ' its id is kept.
            oMaster = ohse.oceanmaster
            omid = oMaster.oceanmasterid
            Dim clinvoice As New clientinvoice(0, 0, Nothing, Nothing, Nothing, "", #12:00:00 AM#,
                                                 "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, #12:00:00 AM#, 0, Nothing, Nothing, 0, 0,
                                                 #12:00:00 AM#, Nothing, 0, Nothing, "", 0, False, Nothing)
            Dim cl As New client(hsebl.consignee.clientid, hsebl.consignee.name, "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
            clinvoice.client = cl
            clinvoice.norrarix = hsebl
            clinvoice.user = auser

            ClientID = cl.clientid
            lblClientBalance.Text = cl.selectClientACBalance(CurrencyId)

            pnlBalance.Visible = True
            ' A non-empty result means the client already has an invoice on this house bill. The
            ' new one is then marked supplementary, and the checkbox is locked so the save writes
            ' that mark.
            Dim priorInvoices As ArrayList = clinvoice.checkinvoice_exist
            If priorInvoices Is Nothing Then Exit Sub
            If priorInvoices.Count > 0 Then
                MsgBox("There is an invoice for this customer,this is a supplementary invoice (Debit Note).", vbInformation, "Invoice Exists")
                CboInvoiceType.Text = "SUPPLEMENTARY INVOICE"
                chkbxSupplementary.Checked = True
                chkbxSupplementary.Enabled = False

            Else

                chkbxSupplementary.Checked = False
                chkbxSupplementary.Enabled = True
            End If
            ' Inserts the draft header at once, so the invoice number can be shown now. The save
            ' path later completes this row using InvoiceID.
            clinvoice = clinvoice.addclientinvoice(False)
            If clinvoice Is Nothing Then Exit Sub


            InvoiceID = clinvoice.clientinvoiceid
            txtInvoiceNumber.Text = clinvoice.invoicenumber

            Me.Text = "Client Billing - [ " & hsebl.consignee.name & " ]"
            ' Marks the open draft, so the next selection cancels it before creating another.
            flagSelect = True

            lnkDelivered1.Visible = True
            estimate()
            btnAdd.Enabled = True
            btnAdd.Focus()

            btnExit.Text = "&Cancel Invoice"
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox("The client could not be selected: " & ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Select Client")
        End Try

    End Sub

    ''' <summary>
    ''' Same draft creation as the other overload, but from passed-in ids. It does not set
    ''' OceanhseID, _hseid or omid, or change the invoice type. Errors are ignored without a
    ''' message.
    ''' </summary>
    Private Sub selectClient(ByVal ohID As Integer, ByVal clID As Integer, ByVal clName As String)


        Try
            Dim clinvoice As New clientinvoice(0, 0, Nothing, Nothing, Nothing, "", #12:00:00 AM#,
                                                 "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, #12:00:00 AM#, 0, Nothing, Nothing, 0, 0,
                                                 #12:00:00 AM#, Nothing, 0, Nothing, "", 0, False, Nothing)
            Dim cl As New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
            clinvoice.client = cl
            clinvoice.norrarix = New norrarix(ohID, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, #12:00:00 AM#, False, False, "",
                                                  Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                  #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing,
                                                  "", "", "", "", "", Nothing)
            clinvoice.user = auser

            ClientID = clID
            lblClientBalance.Text = cl.selectClientACBalance(CurrencyId)

            pnlBalance.Visible = True
            ' This local whtax hides the form field of the same name, so the lookup only decides
            ' the checkbox. A positive value leaves it as it is, and zero or less clears it.
            Dim whtax As Integer = cl.SelectWithholdingTaxClient
            If whtax > 0 Then
            Else
                chkbxWHT1.Checked = False

            End If
            ' Unlike the other overload, the result is used without a Nothing check, so Nothing
            ' throws into the silent Catch.
            If clinvoice.checkinvoice_exist.Count > 0 Then
                MsgBox("There is an invoice for this customer,this is a supplementary invoice (Debit Note).", vbInformation, "Invoice Exists")
                chkbxSupplementary.Checked = True
                chkbxSupplementary.Enabled = False


            Else

                chkbxSupplementary.Checked = False
                chkbxSupplementary.Enabled = True
            End If
            clinvoice = clinvoice.addclientinvoice(False)
            If clinvoice Is Nothing Then Exit Sub


            InvoiceID = clinvoice.clientinvoiceid
            txtInvoiceNumber.Text = clinvoice.invoicenumber

            Me.Text = "Client Billing - [ " & clName & " ]"
            flagSelect = True

            lnkDelivered1.Visible = True
            estimate()
            btnAdd.Enabled = True
            btnAdd.Focus()

            btnExit.Text = "&Cancel Invoice"
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try

    End Sub
End Class
