''' <summary>
''' Income from outside freight (non-freight income): client, income type, amount, container/reference and the account it is paid into; the list shows the income of a period.
''' </summary>
Public Class UIOtherIncome


    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        ' Only the date parts of dtpFrom and dtpTo go to selectOtherIncomeByDate, so the time held
        ' by either picker has no effect on which rows come back.
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.otherincome = New LansaVex.otherincome

            For Each r As LansaVex.otherincome In obj.selectOtherIncomeByDate(dtpFrom.Value.Date, dtpTo.Value.Date)
                ' Appending "" gives an empty string when a value is Nothing, so every column gets
                ' text even when a property is unset.
                Dim lvitem As New ListViewItem(CStr(r.otherincomedate.ToShortDateString) & "")
                lvitem.SubItems.Add(CStr(r.payclient.name) & "")
                lvitem.SubItems.Add(CStr(r.incomeType.vehicletype) & "")
                ' Always two decimals: an amount of 1500 shows as 1,500.00 under a culture that
                ' groups thousands with commas.
                lvitem.SubItems.Add(CStr(FormatNumber(r.otherincomeamount, 2)) & "")
                lvitem.SubItems.Add(CStr(r.paymentmode) & "")
                lvitem.SubItems.Add(CStr(r.containerNo) & "")
                lvitem.SubItems.Add(CStr(r.otherincomedescription) & "")
                ' lvResults_Click and btnDelete_Click read the row's otherincome back from Tag, so
                ' each row must keep its own object here.
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            ' The wording is singular only for exactly one row: 0 and 3 rows both read "Records
            ' Found".
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            ' Any error, such as a row whose payclient or incomeType is Nothing, stops the fill at
            ' that row; rows already added stay shown and the count label keeps its old text.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cleaner()
        ' "0" is the marker btnSave reads as a new entry, so clearing must reset it before the
        ' next save.
        lblId.Text = "0"
        txtAmount.Text = ""
        txtContainerNo.Text = ""
        txtReferenceNo.Text = ""
        txtChequeNo.Text = ""
        txtDescription.Text = ""
        dtpIncomeDate.Value = Today
        chkInvoice.Checked = False
        ' This picks the "Cash" item that the Load handler adds, so btnSave's payment mode check
        ' passes. The client, income type, bank and account combos are not touched and keep their
        ' selection.
        cboPaymentMode.Text = "Cash"
        ' Delete stays off until a row is clicked in the list.
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Each check stops at the first missing field and puts the focus on it, so only one
            ' message shows per click.
            If cboClient.SelectedIndex < 0 Then
                MsgBox("Please select the client", MsgBoxStyle.Exclamation)
                cboClient.Focus()
                Exit Sub
            End If
            If cboIncomeType.SelectedIndex < 0 Then
                MsgBox("Please select the income type", MsgBoxStyle.Exclamation)
                cboIncomeType.Focus()
                Exit Sub
            End If
            ' Only emptiness is checked. Val reads the leading number: "12abc" saves 12, "abc"
            ' saves 0, and "1,500" saves 1 because Val stops at the comma.
            If txtAmount.Text.Trim = "" Then
                MsgBox("Please enter the amount", MsgBoxStyle.Exclamation)
                txtAmount.Focus()
                Exit Sub
            End If
            If cboPaymentMode.SelectedIndex < 0 Then
                MsgBox("Please select the payment mode", MsgBoxStyle.Exclamation)
                cboPaymentMode.Focus()
                Exit Sub
            End If
            If cboAccount.SelectedIndex < 0 Then
                MsgBox("Please select the account the money is paid into", MsgBoxStyle.Exclamation)
                cboAccount.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.otherincome = New LansaVex.otherincome

            ' A cheque number is required only when the payment mode text is exactly "Cheque"; for
            ' the other modes an empty number is passed on.
            If cboPaymentMode.Text = "Cheque" And txtChequeNo.Text.Trim = "" Then
                MsgBox("Please enter the cheque number", MsgBoxStyle.Exclamation)
                txtChequeNo.Focus()
                Exit Sub
            End If
            obj.payclient = CType(cboClient.SelectedItem, LansaVex.client)
            obj.incomeType = CType(cboIncomeType.SelectedItem, LansaVex.vehicletype)
            obj.otherincomedate = dtpIncomeDate.Value.Date
            obj.otherincomeamount = CDec(Val(txtAmount.Text))
            obj.containerNo = txtContainerNo.Text
            obj.referenceNo = txtReferenceNo.Text
            obj.paymentmode = cboPaymentMode.Text
            obj.otherincomedescription = txtDescription.Text
            obj.Invoice = chkInvoice.Checked
            obj.Userdetail = New LansaVex.User(myuserid)
            ' A chequenumber object is attached on every save, whatever the payment mode.
            obj.cheque = New LansaVex.chequenumber()
            obj.cheque.Number = txtChequeNo.Text
            ' The bank is optional: with no bank picked, bankID stays 0.
            Dim bankID As Short = 0
            If cboBank.SelectedIndex >= 0 Then bankID = CShort(CType(cboBank.SelectedItem, LansaVex.bank).bankid)
            ' The selected account item supplies the account id, the item id, the account type and
            ' the account name passed to addotherincomepayment1.
            Dim drAcc As LansaVex.accountItem = CType(cboAccount.SelectedItem, LansaVex.accountItem)
            Dim ok As Boolean
            ' The save goes ahead only when lblId is "0". After a row click, showRow puts that
            ' row's id here, and the branch below shows a message instead of saving.
            If lblId.Text = "0" Then
                ok = obj.addotherincomepayment1(bankID, drAcc.Account.accountId, drAcc.AccountItemId, drAcc.Account.accountType, drAcc.Account.accountName)
            Else
                MsgBox("A saved income cannot be changed here; delete it and enter it again", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' On success the form returns to a new entry and the list reloads; the new row shows
            ' only if its date lies between dtpFrom and dtpTo. On failure the fields are kept as
            ' typed.
            If ok Then
                lblSaveResults.Text = "Save Successful"
                cleaner()
                loadList()
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' With no row selected the click does nothing, without a message.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.otherincome = CType(lvResults.SelectedItems(0).Tag, LansaVex.otherincome)
                ' A nonzero result from deleteotherincome counts as success.
                If obj.deleteotherincome() <> 0 Then
                    lblSaveResults.Text = "Delete Successful"
                    cleaner()
                    loadList()
                Else
                    lblSaveResults.Text = "Delete Unsuccessful"
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the fields from the row clicked, so Save updates that row.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' A click on empty space in the list selects nothing and is ignored.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.otherincome = CType(lvResults.SelectedItems(0).Tag, LansaVex.otherincome)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.otherincome)
        ' A non-zero id here switches btnSave from adding to its "cannot be changed" message until
        ' cleaner resets it.
        lblId.Text = CStr(r.otherincomeid)
        pickItem(cboClient, r.payclient)
        pickItem(cboIncomeType, r.incomeType)
        ' An unset date is left out because a DateTimePicker throws for values below its MinDate;
        ' the picker then keeps its previous date.
        If r.otherincomedate > Date.MinValue Then dtpIncomeDate.Value = r.otherincomedate
        ' CStr writes the decimal without grouping, unlike the list column, so the amount is not
        ' shown with thousands separators here.
        txtAmount.Text = CStr(r.otherincomeamount)
        txtContainerNo.Text = r.containerNo
        txtReferenceNo.Text = r.referenceNo
        cboPaymentMode.Text = r.paymentmode
        txtDescription.Text = r.otherincomedescription
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        ' A Nothing item leaves the current selection unchanged.
        If item Is Nothing Then Exit Sub
        ' FindStringExact ignores case, and GetItemText shows the item through the combo's
        ' DisplayMember, so a match needs the same display text.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' The fallback runs only when the text did not match and the combo has a ValueMember; the
        ' property of that name is read by late binding and compared as strings.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    ' There is no early exit, so when several items share the value, the last one
                    ' wins.
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' With no match the previous selection stays, so the combo may still show the last row's
        ' value.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIOtherIncome_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' The list opens on the current month, from its first day to today.
            dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
            dtpTo.Value = Today
            cb.loadOtherIncomeclients(cboClient)
            cboIncomeType.Items.AddRange(New LansaVex.vehicletype().selectOtherIncomeType().ToArray())
            ' The income types show their vehicletype property, which pickItem also matches on
            ' when a row is shown.
            cboIncomeType.DisplayMember = "vehicletype"
            cboPaymentMode.Items.AddRange(New Object() {"Cash", "Cheque", "Mobile Money", "Bank Transfer"})
            cb.loadbanks(cboBank)
            cb.loadAccountTypes(cboAccount)
            ' cleaner runs after the payment modes are added, so its "Cash" finds an item to
            ' select.
            cleaner()
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        loadList()
    End Sub
End Class
