''' <summary>
''' Transport sales: bill of lading, route, vehicle, amount and how it was paid (or the invoice it is billed on); the list shows the sales of a period.
''' </summary>
Public Class UISales
    ''' <summary>
    ''' Set only by the invoice constructor. cleaner reads them as the defaults for a blank form, so
    ''' New, a successful Save and a successful Delete all reset the fields to these invoice values
    ''' rather than to empty ones.
    ''' </summary>
    Private houseBL As String = ""
    Private fromInvoice As Boolean = False
    Private invoiceNo As String = ""
    Private startAmount As String = ""
    Private invoiceID As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the form for the transport part of an invoice being written: the BL, whether it is
    ''' billed on that invoice, the invoice number and, from the multi-currency invoice, the amount
    ''' and the invoice id.
    ''' </summary>
    Public Sub New(ByVal pHouseBL As String, ByVal pFromInvoice As Boolean, ByVal pInvoiceNo As String, Optional ByVal pAmount As String = "", Optional ByVal pInvoiceID As Integer = 0)
        InitializeComponent()
        ' If(x, "") turns a Nothing argument into an empty string, so cleaner's comparisons and
        ' assignments never see Nothing.
        houseBL = If(pHouseBL, "")
        fromInvoice = pFromInvoice
        invoiceNo = If(pInvoiceNo, "")
        startAmount = If(pAmount, "")
        ' Stays 0 unless the caller passes an invoice id. btnSave wraps it in a clientinvoice for
        ' every sale, whatever the payment mode.
        invoiceID = pInvoiceID
    End Sub

    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.sale = New LansaVex.sale

            ' .Date drops the time of day, so a To picker showing 15:30 passes midnight of that
            ' day.
            For Each r As LansaVex.sale In obj.selectsale(dtpFrom.Value.Date, dtpTo.Value.Date)
                Dim lvitem As New ListViewItem(CStr(r.Saledate.ToShortDateString) & "")
                lvitem.SubItems.Add(CStr(r.BillofLading) & "")
                lvitem.SubItems.Add(CStr(r.Origin.destinationName) & "")
                lvitem.SubItems.Add(CStr(r.Destination.destinationName) & "")
                lvitem.SubItems.Add(CStr(r.VehicleNumber) & "")
                ' Two decimals, for display only. showRow reads the amount from the Tag object,
                ' not from this text.
                lvitem.SubItems.Add(CStr(FormatNumber(r.Saleamount, 2)) & "")
                lvitem.SubItems.Add(CStr(r.paymentmode) & "")
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cleaner()
        lblId.Text = "0"
        txtBillOfLading.Text = houseBL
        txtAmount.Text = startAmount
        txtChequeNo.Text = ""
        ' An invoiceNo of "12" gives the description "Invoice 12". With no invoice the description
        ' is left empty.
        txtDescription.Text = If(invoiceNo <> "", "Invoice " & invoiceNo, "")
        dtpSaleDate.Value = Today
        ' Load calls cleaner only after adding the three payment modes, so this default text
        ' matches an item in the list.
        cboPaymentMode.Text = If(fromInvoice, "Invoice", "Cash")
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Each required field is checked in turn. The first one missing gets a message and the
            ' focus, and nothing is saved.
            If txtBillOfLading.Text.Trim = "" Then
                MsgBox("Please enter the bill of lading", MsgBoxStyle.Exclamation)
                txtBillOfLading.Focus()
                Exit Sub
            End If
            If cboOrigin.SelectedIndex < 0 Then
                MsgBox("Please select where the trip starts", MsgBoxStyle.Exclamation)
                cboOrigin.Focus()
                Exit Sub
            End If
            If cboDestination.SelectedIndex < 0 Then
                MsgBox("Please select the destination", MsgBoxStyle.Exclamation)
                cboDestination.Focus()
                Exit Sub
            End If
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
            Dim obj As LansaVex.sale = New LansaVex.sale

            ' A cheque number is required only in Cheque mode.
            If cboPaymentMode.Text = "Cheque" And txtChequeNo.Text.Trim = "" Then
                MsgBox("Please enter the cheque number", MsgBoxStyle.Exclamation)
                txtChequeNo.Focus()
                Exit Sub
            End If
            ' An Invoice sale needs no account. Every other mode must name the account the money
            ' goes into.
            If cboPaymentMode.Text <> "Invoice" And cboAccount.SelectedIndex < 0 Then
                MsgBox("Please select the account the money is paid into", MsgBoxStyle.Exclamation)
                cboAccount.Focus()
                Exit Sub
            End If
            obj.BillofLading = txtBillOfLading.Text
            obj.Origin = CType(cboOrigin.SelectedItem, LansaVex.destination)
            obj.Destination = CType(cboDestination.SelectedItem, LansaVex.destination)
            obj.VehicleNumber = cboVehicle.Text
            obj.Saledate = dtpSaleDate.Value.Date
            ' Val reads the leading number and ignores the rest, always with a period as the
            ' decimal point. "12.5abc" saves as 12.5, and a non-numeric amount saves as 0 instead
            ' of being rejected.
            obj.Saleamount = CDec(Val(txtAmount.Text))
            obj.paymentmode = cboPaymentMode.Text
            obj.saledescription = txtDescription.Text
            obj.Userdetail = New LansaVex.User(myuserid)
            obj.Invoice = New LansaVex.clientinvoice(invoiceID)
            obj.cheque = New LansaVex.chequenumber()
            obj.cheque.Number = txtChequeNo.Text
            Dim bankID As Short = 0
            ' bankID stays 0 when no bank is selected.
            If cboBank.SelectedIndex >= 0 Then bankID = CShort(CType(cboBank.SelectedItem, LansaVex.bank).bankid)
            ' An invoiced sale is paid later through the invoice, so no account is debited now.
            Dim drAcc As LansaVex.accountItem = Nothing
            If cboPaymentMode.Text <> "Invoice" Then drAcc = CType(cboAccount.SelectedItem, LansaVex.accountItem)
            Dim ok As Boolean
            If lblId.Text = "0" Then
                ' With no account (Invoice mode), zeros and empty strings are passed. Otherwise
                ' the account id, item id, type and name come from the selected accountItem.
                ok = If(drAcc Is Nothing, obj.addsalepayment(bankID, 0, 0, "", ""), obj.addsalepayment(bankID, drAcc.Account.accountId, drAcc.AccountItemId, drAcc.Account.accountType, drAcc.Account.accountName))
            Else
                ' lblId is non-zero only after showRow has filled the form from a list row.
                ' Editing is refused, so Save only ever inserts.
                MsgBox("A saved sale cannot be changed here; delete it and enter it again", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If ok Then
                lblSaveResults.Text = "Save Successful"
                ' The form is reset first, then the list is reloaded. The new sale appears only if
                ' its date falls within the From–To range.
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
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                ' The sale comes from the Tag that loadList stored on the selected row, not from
                ' lblId.
                Dim obj As LansaVex.sale = CType(lvResults.SelectedItems(0).Tag, LansaVex.sale)
                ' Any non-zero result counts as success.
                If obj.deletesale() <> 0 Then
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
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.sale = CType(lvResults.SelectedItems(0).Tag, LansaVex.sale)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.sale)
        lblId.Text = CStr(r.Saleid)
        txtBillOfLading.Text = r.BillofLading
        ' Origin and destination are matched by display text first, then by ValueMember.
        pickItem(cboOrigin, r.Origin)
        pickItem(cboDestination, r.Destination)
        cboVehicle.Text = r.VehicleNumber
        ' An unset date (Date.MinValue) leaves the picker at its current value.
        If r.Saledate > Date.MinValue Then dtpSaleDate.Value = r.Saledate
        txtAmount.Text = CStr(r.Saleamount)
        ' Bank, account and cheque number are not restored from the row, so they keep whatever the
        ' form last held.
        cboPaymentMode.Text = r.paymentmode
        txtDescription.Text = r.saledescription
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        If item Is Nothing Then Exit Sub
        ' FindStringExact compares the item's display text without regard to case. It returns -1
        ' when nothing matches.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                ' CallByName reads the property named by ValueMember. Any failure, such as a
                ' missing property, is swallowed and leaves idx at -1. If several items share the
                ' value, the loop keeps the last one.
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' When nothing matches, the previous selection stays, so the combo may still show another
        ' row's value.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UISales_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' The default range runs from the first of the current month to today. It is set
            ' before loadList so the first load uses it.
            dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
            dtpTo.Value = Today
            cb.loadDestinationSale(cboOrigin)
            cb.loadDestinationSale(cboDestination)
            cb.loadCarNumbers(cboVehicle)
            ' Payment modes are fixed values, not loaded from data. Save compares against the
            ' literal strings "Cheque" and "Invoice".
            cboPaymentMode.Items.AddRange(New Object() {"Cash", "Cheque", "Invoice"})
            cb.loadbanks(cboBank)
            ' Save casts the selected item of cboAccount to accountItem.
            cb.loadAccountTypes(cboAccount)
            cleaner()
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the list using the dates currently in the pickers.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        loadList()
    End Sub
End Class
