''' <summary>
''' Freight commission setup per currency: commission percent, document commission and the default currency.
''' </summary>
Public Class UIFreightSetup


    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        ' An exception while querying or filling rows ends the reload with a message box, leaving
        ' the rows already added and the old count label.
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.freightsetup = New LansaVex.freightsetup

            ' Each row's Tag holds its freightsetup object, which lvResults_Click and
            ' btnDelete_Click cast back.
            For Each r As LansaVex.freightsetup In obj.selectFreightSetup()
                Dim lvitem As New ListViewItem(CStr(r.freightCurrency.freightcurrency) & "")
                lvitem.SubItems.Add(CStr(r.FreightCommissionPercent) & "")
                lvitem.SubItems.Add(CStr(r.FreightDocCommission) & "")
                ' DefaultCurrency shows as its stored number, which btnSave_Click writes as 1 or
                ' 0.
                lvitem.SubItems.Add(CStr(r.DefaultCurrency) & "")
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
        ' Resetting lblId to "0" is what makes the next Save an add rather than an edit. The
        ' currency combo is not cleared and keeps its last selection.
        lblId.Text = "0"
        txtCommissionPercent.Text = ""
        txtDocCommission.Text = ""
        chkDefaultCurrency.Checked = False
        ' Delete stays disabled until showRow enables it for a clicked row.
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If cboCurrency.SelectedIndex < 0 Then
                MsgBox("Please select the currency", MsgBoxStyle.Exclamation)
                cboCurrency.Focus()
                Exit Sub
            End If
            ' Only the commission percent is required. An empty document commission is saved as 0,
            ' because Val("") returns 0.
            If txtCommissionPercent.Text.Trim = "" Then
                MsgBox("Please enter the commission percent", MsgBoxStyle.Exclamation)
                txtCommissionPercent.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.freightsetup = New LansaVex.freightsetup
            ' lblId only ever holds "0" from cleaner or an id written by showRow.
            obj.FreightSetupID = CInt(lblId.Text)
            obj.freightCurrency = CType(cboCurrency.SelectedItem, LansaVex.freightcurrency)
            ' Val reads leading numeric text and stops at the first character it cannot use. For
            ' example, "2.5%" gives 2.5 and "abc" gives 0, so text that is not a number is saved
            ' as 0 without a message.
            obj.FreightCommissionPercent = CDec(Val(txtCommissionPercent.Text))
            obj.FreightDocCommission = CDec(Val(txtDocCommission.Text))
            ' The checkbox is stored as 1 or 0. showRow ticks it again only when the stored value
            ' is exactly 1.
            obj.DefaultCurrency = CShort(If(chkDefaultCurrency.Checked, 1, 0))
            Dim ok As Boolean
            ' The lblId test picks add or edit. Both results are read as counts, where nonzero
            ' means success.
            If lblId.Text = "0" Then
                ok = obj.addFreightSetup() <> 0
            Else
                ok = obj.editFreightSetup() <> 0
            End If
            If ok Then
                lblSaveResults.Text = "Save Successful"
                ' cleaner runs before loadList, so after a save the fields are back in add mode
                ' and the list shows the change.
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
            ' With nothing selected, Delete returns without a message.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.freightsetup = CType(lvResults.SelectedItems(0).Tag, LansaVex.freightsetup)
                If obj.deleteFreightSetupID() <> 0 Then
                    lblSaveResults.Text = "Delete Successful"
                    ' cleaner resets lblId to "0", so a later Save adds a new row instead of
                    ' editing the deleted id.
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
            Dim r As LansaVex.freightsetup = CType(lvResults.SelectedItems(0).Tag, LansaVex.freightsetup)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.freightsetup)
        ' Writing the row's id into lblId switches btnSave_Click to edit this row.
        lblId.Text = CStr(r.FreightSetupID)
        ' The row's currency is matched through pickItem by displayed text or by ValueMember, not
        ' by object reference.
        pickItem(cboCurrency, r.freightCurrency)
        txtCommissionPercent.Text = CStr(r.FreightCommissionPercent)
        txtDocCommission.Text = CStr(r.FreightDocCommission)
        chkDefaultCurrency.Checked = (r.DefaultCurrency = 1)
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        If item Is Nothing Then Exit Sub
        ' FindStringExact compares case-insensitively against each item's displayed text, and
        ' GetItemText renders item the same way the combo does. For example, an item showing "usd"
        ' would find a combo entry "USD".
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' The value search runs only when the text search found nothing and the combo has a
        ' ValueMember.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                ' CallByName reads the property named by ValueMember through late binding, on item
                ' and then on each combo entry.
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    ' The loop has no Exit For, so when several entries share the value, the last
                    ' one wins.
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' When nothing matched, the combo keeps its current selection.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIFreightSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' Currencies are loaded before cleaner and loadList, so pickItem has entries to match
            ' when a row is clicked.
            cb.loadfreightcurrencies(cboCurrency)
            cleaner()
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
