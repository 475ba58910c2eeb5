' A Windows Forms screen that records, or updates, a refund from a shipping line or agent against
' an ocean master record. Typing a bill of lading looks up its master expenses. If any are found,
' the main panel is enabled, masterid is set from them, and the vendor combo shows the matching
' vendor for the checked vendor type. Save and update build the same companyshippingrefund from
' the form fields, masterid and auser, and differ only in the final call. The two bank-id fields
' keep their values from one save to the next.
Imports LansaVex
Public Class UICompanyShippingRefunds
    Dim masterid As Integer
    ''' <summary>
    ''' Built once per form from myuserid and fixed flags, then attached as userdetail to every
    ''' refund saved or updated here.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Both ids start at 0 and are only overwritten when cheque mode or the Bank radio is chosen.
    ''' Otherwise they pass on whatever an earlier save on this form left in them.
    ''' </summary>
    Private _intoBankIdCheque As Short = 0
    Private _intoBankIDCash As Short = 0
    Private Sub UICompanyShippingRefunds_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Because the text is set to Cheque just before the test, the cheque panel is the one
        ' shown when the form opens.
        cboPayMode.Text = "Cheque"
        If cboPayMode.Text = "Cash" Then
            pnlCashSave.Visible = True
        Else
            pnlCheque.Visible = True
        End If
        ' Saving casts the SelectedItem of both bank combos to bank, so they must be filled before
        ' a refund can be saved.
        Call loadbanks()
    End Sub
    ''' <summary>
    ''' Fills cboBank (where saved cash goes) and cboBankInto (where a cheque is paid in) from the
    ''' same bank list.
    ''' </summary>
    Private Sub loadbanks()
        With Me
            With New loadsticombos
                .loadbanks(cboBank)
                .loadbanks(cboBankInto)
            End With
        End With
    End Sub

    Private Sub loadshippinglines()
        With Me
            With New loadsticombos
                ' The shipping-line list is filtered by the current user id.
                .myshippinglines(cboVendor, myuserid)
            End With
        End With
    End Sub
    Private Sub loadagents()
        With Me
            With New loadsticombos
                .loadagents(cboVendor)
            End With

        End With
    End Sub

    ''' <summary>
    ''' If the two radio buttons share a group, each switch raises both handlers, and both reload
    ''' the same list into cboVendor.
    ''' </summary>
    Private Sub rbAgent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAgent.CheckedChanged
        cboVendor.Enabled = True
        If rbAgent.Checked = True Then
            loadagents()
        Else
            loadshippinglines()
        End If
    End Sub

    Private Sub rbShippingLine_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbShippingLine.CheckedChanged
        cboVendor.Enabled = True
        If rbShippingLine.Checked = True Then
            loadshippinglines()
        Else
            loadagents()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so the database is queried once per character typed. Any exception
    ''' is swallowed, which leaves the label and the panel as they were.
    ''' </summary>
    Private Sub txtBillofLading_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBillofLading.TextChanged
        Try
            Dim expenses As New masterexpenses(0, 0D, Nothing, Nothing, "", Date.MinValue, "", Nothing, Nothing, Nothing, "", "", 0D, Nothing)
            Dim expenseList As ArrayList = expenses.selectmasterexpenses4Refund(txtBillofLading.Text)
            If expenseList IsNot Nothing AndAlso expenseList.Count > 0 Then
                lblFound.Visible = True
                lblFound.Text = "FOUND IN DATABASE"
                pnlMain.Enabled = True
                masterid = DirectCast(expenseList(expenseList.Count - 1), masterexpenses).oceanmaster.oceanmasterid
                ' masterid is taken from the last expense. The vendor is only filled when a vendor
                ' type is checked.
                If rbShippingLine.Checked = True Then
                    ' masterid is reassigned on every pass and ends on the last expense's id, the
                    ' same value set above. If several expenses are of type "s", the last one's
                    ' name is the one left in cboVendor.
                    For Each aexpense As masterexpenses In expenseList
                        If aexpense.vendortype = "s" Then
                            rbShippingLine.Checked = True
                            Dim mysc As New shippingline(0, "", "", "", "", "", "", "", "", "", Nothing, 12, 0D)
                            ' The vendor stored on the expense is only used for its id. A fresh
                            ' lookup by that id supplies the display name.
                            mysc = mysc.selectshippinglinebyid(DirectCast(aexpense.vendor, shippingline).shippinglineid)
                            cboVendor.Text = mysc.name
                        End If
                        masterid = aexpense.oceanmaster.oceanmasterid
                    Next
                ElseIf rbAgent.Checked = True Then
                    For Each aexpense As masterexpenses In expenseList
                        If aexpense.vendortype = "a" Then
                            rbAgent.Checked = True
                            Dim shipagt As New shippingagent(0, "", "", "", "", "", "", "", "")
                            shipagt = shipagt.selectshippingagentbyid(DirectCast(aexpense.vendor, shippingagent).shippingagentid)
                            cboVendor.Text = shipagt.name
                        End If
                        masterid = aexpense.oceanmaster.oceanmasterid
                    Next
                End If

            Else
                ' A Nothing or empty result disables pnlMain, so no refund can be entered for an
                ' unknown bill of lading.
                lblFound.Visible = True
                lblFound.Text = "EXPENSES NOT RECORDED"
                pnlMain.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The caption must match exactly, ampersand included. Any other caption makes the click do
        ' nothing.
        If btnAdd.Text = "&Save Refund" Then
            saveRefund()
        ElseIf btnAdd.Text = "&Update Refund" Then
            updateRefund()
        End If
    End Sub

    Private Sub saveRefund()
        Try
            ' Answering No leaves the form untouched.
            If MsgBox("Is the amount correct?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Refund Amount") = MsgBoxResult.Yes Then

                Dim ven As String
                Dim vendor As Object
                If rbShippingLine.Checked = True Then
                    ' Only the id of the selected vendor is carried over. With nothing selected,
                    ' or an item of the other type, the cast or property access throws, and the
                    ' catch below shows the message.
                    vendor = New shippingline(DirectCast(cboVendor.SelectedItem, shippingline).shippinglineid, "", "", "", "", "", "", "", "", "", Nothing, 12, 0D)
                    ven = "s"
                Else
                    vendor = New shippingagent(DirectCast(cboVendor.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")
                    ven = "a"
                End If
                ' Of the arguments here, only masterid comes from the form's state. It is still 0
                ' if no lookup has succeeded since the form opened.
                Dim expense As New OceanMaster(masterid, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                Dim rbacct As New companyshippingrefund(0, 0D, Date.MinValue, Nothing, "", Nothing, Nothing, Nothing, "", Nothing)


                With rbacct
                    .vendor = vendor
                    .amountpaid = txtAmountPaid.Text
                    .userdetail = auser
                    .datepaid = dtpDatePaid.Value.Date
                    .vendortype = ven

                    ' An empty payment mode is saved as Cash.
                    If cboPayMode.Text = "" Then
                        .paymentmode = "Cash"
                    Else
                        .paymentmode = cboPayMode.Text
                    End If

                    ' A cheque object is attached whatever the payment mode, built from whatever
                    ' is in the cheque number and bank boxes.
                    Dim mycheq As New chequenumber(0, txtChequeNumber.Text, txtBank.Text, Nothing, 0, 0D, Nothing, Date.MinValue, "", Nothing, 0, "", Nothing)
                    .cheque = mycheq
                    If cboPayMode.Text = "Cheque" Then
                        ' In cheque mode a paid-into bank must be selected, or the property access
                        ' on the cast result throws.
                        _intoBankIdCheque = DirectCast(cboBankInto.SelectedItem, bank).bankid
                    End If
                    ' Only the Bank choice records a bank id for the cash. Petty cash and cash in
                    ' hand leave _intoBankIDCash at its previous value.
                    If rbBank.Checked = True Then
                        .cashSave = "Bank"
                        _intoBankIDCash = DirectCast(cboBank.SelectedItem, bank).bankid
                    ElseIf rbPettyCash.Checked = True Then
                        .cashSave = "PettyCash"
                    Else
                        .cashSave = "Cash in hand"
                    End If
                    .oceanmaster = expense

                    ' A successful add disables the panel, which blocks a second submission until
                    ' a later successful lookup enables it again.
                    If .addcompanyRefund(_intoBankIdCheque, _intoBankIDCash) Then
                        pnlMain.Enabled = False
                    End If
                End With
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Refund Amount")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the refund exactly as saveRefund does. editcompanyRefund receives no bank ids, even
    ''' though the same two fields are still updated here.
    ''' </summary>
    Private Sub updateRefund()
        Try
            If MsgBox("Is the amount correct?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Refund Amount") = MsgBoxResult.Yes Then

                Dim ven As String
                Dim vendor As Object
                If rbShippingLine.Checked = True Then
                    vendor = New shippingline(DirectCast(cboVendor.SelectedItem, shippingline).shippinglineid, "", "", "", "", "", "", "", "", "", Nothing, 12, 0D)
                    ven = "s"
                Else
                    vendor = New shippingagent(DirectCast(cboVendor.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")
                    ven = "a"
                End If
                Dim expense As New OceanMaster(masterid, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                Dim rbacct As New companyshippingrefund(0, 0D, Date.MinValue, Nothing, "", Nothing, Nothing, Nothing, "", Nothing)


                With rbacct
                    .vendor = vendor
                    .amountpaid = txtAmountPaid.Text
                    .userdetail = auser
                    .datepaid = dtpDatePaid.Value.Date
                    .vendortype = ven

                    If cboPayMode.Text = "" Then
                        .paymentmode = "Cash"
                    Else
                        .paymentmode = cboPayMode.Text
                    End If

                    Dim mycheq As New chequenumber(0, txtChequeNumber.Text, txtBank.Text, Nothing, 0, 0D, Nothing, Date.MinValue, "", Nothing, 0, "", Nothing)
                    .cheque = mycheq
                    If cboPayMode.Text = "Cheque" Then
                        _intoBankIdCheque = DirectCast(cboBankInto.SelectedItem, bank).bankid
                    End If
                    If rbBank.Checked = True Then
                        .cashSave = "Bank"
                        _intoBankIDCash = DirectCast(cboBank.SelectedItem, bank).bankid
                    ElseIf rbPettyCash.Checked = True Then
                        .cashSave = "PettyCash"
                    Else
                        .cashSave = "Cash in hand"
                    End If
                    .oceanmaster = expense

                    ' As with adding, the panel is disabled only when the edit reports success.
                    If .editcompanyRefund Then
                        pnlMain.Enabled = False
                    End If
                End With
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Refund Amount")
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the cheque number and the amount. Vendor, bank and payment-mode choices stay as
    ''' they are.
    ''' </summary>
    Private Sub cleaner()
        txtChequeNumber.Text = ""
        txtAmountPaid.Text = ""
    End Sub
End Class
