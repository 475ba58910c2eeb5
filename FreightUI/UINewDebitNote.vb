''' <summary>
''' Lets a user build a debit note for one client from the invoices that selectNewClientInvoice
''' returns for that client. Choosing a client stores its id in CLid and refills the list. Checking
''' invoices recomputes the total label and toggles the button. The button first saves the debit
''' note header, keeping its id in dbNoteId, then links each checked invoice to it and reloads the
''' list. The header must be saved first, because addInvoices reads dbNoteId.
''' </summary>
Public Class UINewDebitNote
    Dim CLid As Integer
    Dim dbNoteId As Integer
    ''' <summary>
    ''' Built once when the form is created and attached as the user on every debit note this form
    ''' saves.
    ''' </summary>
    Dim auser As New LansaVex.User(ModMain.myuserid)

    Private Sub UINewDebitNote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim d As New loadsticombos
        d.loadclients4Payment(cboClient)
    End Sub
    Private Sub fill_Listview()
        Dim newin As New LansaVex.clientinvoice
        Dim newcl As New LansaVex.client(CLid)

        Dim newin_list As ArrayList

        ' Clearing before the query means a client with no invoices ends up with an empty list,
        ' because the early exit below skips the fill.
        lvInvoices.Items.Clear()

        Try
            With newin
                .client = newcl
                newin_list = .selectNewClientInvoice()
                If newin_list Is Nothing OrElse newin_list.Count = 0 Then Exit Sub
                Dim item As ListViewItem

                For Each ninvoice As LansaVex.clientinvoice In newin_list
                    ' Column positions are relied on elsewhere: index 4 is the amount summed when
                    ' items are checked, and index 6 is the invoice id read when linking.
                    item = New ListViewItem(ninvoice.invoicenumber) 'Invoice number
                    item.SubItems.Add(ninvoice.invoicedate.ToString("dd / MM / yyyy"))
                    item.SubItems.Add(ninvoice.client.name)
                    item.SubItems.Add(ninvoice.norrarix.billoflading)
                    ' Written with the current culture and parsed back with CDec under the same
                    ' culture, so amounts survive the round trip through the text.
                    item.SubItems.Add(ninvoice.invoiceamount.ToString)
                    item.SubItems.Add(ninvoice.client.clientid)
                    item.SubItems.Add(ninvoice.clientinvoiceid)
                    item.Tag = ninvoice
                    lvInvoices.Items.Add(item)
                Next
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub
    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        ' Items loaded by loadclients4Payment must be LansaVex.client for this cast.
        CLid = CType(cboClient.SelectedItem, LansaVex.client).clientid
        ' CLid must be set before this call, since fill_Listview builds its client from it.
        fill_Listview()
    End Sub
    Private Sub addInvoices()
        Try
            Dim debit As New LansaVex.debitnote
            Dim i As Integer = 0
            Dim x As Integer = 0
            Do
                For Each itm As ListViewItem In lvInvoices.CheckedItems
                    With debit
                        .debitnoteid = dbNoteId
                        ' The invoice is rebuilt from the id text in column 6 rather than taken
                        ' from the item's Tag.
                        .clientinvoice = New LansaVex.clientinvoice(lvInvoices.CheckedItems(i).SubItems(6).Text)
                        .adddebitNoteInvoice()

                    End With
                    i += 1
                Next
            Loop Until i = lvInvoices.CheckedItems.Count
            With lvInvoices
                ' Unchecking raises ItemChecked for each item, which brings the total back toward
                ' zero and disables the button.
                For x = 0 To .Items.Count - 1
                    .Items(x).Checked = False
                    .Items(x).Selected = False
                Next
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Function addDebitNote() As Boolean
        Try
            Dim debitnote As LansaVex.debitnote
            Dim debit As New LansaVex.debitnote
            With debit
                ' The amount comes from the label text that ItemChecked writes, so it equals the
                ' sum of the checked rows.
                .debitnoteamount = CDec(lblTotalAmount.Text)
                .debitnotedate = dtpDate.Value.Date
                .client = New LansaVex.client(CLid)
                .user = auser
                debitnote = .adddebitnote
                ' A Nothing result makes this return False, which stops the click handler before
                ' any invoices are linked.
                If debitnote Is Nothing Then Return False
                ' Kept in the form field so addInvoices can attach each invoice to this note.
                dbNoteId = debitnote.debitnoteid
            End With
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function
    Private Sub lvInvoices_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvInvoices.ItemChecked
        Try
            Dim i As Int16 = 0
            Dim totalAmount As Decimal = 0
            For i = 0 To lvInvoices.CheckedItems.Count - 1
                lvInvoices.CheckedItems(0).Checked = True
            Next
            For Each itm As ListViewItem In lvInvoices.CheckedItems

                If itm.Checked Then
                    ' For example, checked rows of 100.50 and 49.50 give a label of 150.00.
                    totalAmount = totalAmount + CDec(itm.SubItems.Item(4).Text)
                End If
            Next
            lblTotalAmount.Text = totalAmount
            btnDebitNote.Enabled = lvInvoices.CheckedItems.Count > 0

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDebitNote_Click(sender As Object, e As EventArgs) Handles btnDebitNote.Click
        ' The order is header, then invoice links, then a reload of the list from the data source.
        If Not addDebitNote() Then Exit Sub
        addInvoices()
        fill_Listview()
    End Sub

    Private Sub chkBxSelectAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkBxSelectAll.CheckedChanged
        Try

            Dim i As Integer
            If chkBxSelectAll.Checked = True Then
                Dim itm As New ListViewItem
                With lvInvoices
                    For i = 0 To .Items.Count - 1
                        If .BackColor <> Color.Red Then
                            .Items(i).Checked = True
                        Else
                            .Items(i).Checked = False
                        End If
                    Next
                End With

            ElseIf chkBxSelectAll.Checked = False Then
                With lvInvoices
                    For i = 0 To .Items.Count - 1
                        ' Each uncheck raises ItemChecked, so clearing everything leaves the total
                        ' at 0 and the button disabled.
                        .Items(i).Checked = False
                        .Items(i).Selected = False
                    Next
                End With
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
