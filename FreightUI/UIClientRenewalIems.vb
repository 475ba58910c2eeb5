''' <summary>
''' Items of clients that must be renewed (permits, licences...) with expiry and last renewal dates.
''' </summary>
Public Class UIClientRenewalIems
    ''' <summary>
    ''' Zero means no row is preselected. Only the second constructor sets it, and the Load handler
    ''' shows that row only when it is above 0.
    ''' </summary>
    Private itemRenewalID As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the form on one renewal item (from the renewal alerts), ready to be edited.
    ''' </summary>
    Public Sub New(ByVal pItemRenewalID As Integer)
        InitializeComponent()
        ' The id is only stored here. The row is fetched in the Load handler after both combos are
        ' filled, because showRow selects the row's client and item from their items.
        itemRenewalID = pItemRenewalID
    End Sub

    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            ' The list is cleared first, so a reload after Save or Delete does not duplicate rows.
            lvResults.Items.Clear()
            Dim obj As LansaVex.clientrenewalitem = New LansaVex.clientrenewalitem

            For Each r As LansaVex.clientrenewalitem In obj.selectAllclientrenewalitems()
                ' If a row's client or logsticker is Nothing, this throws. The catch then shows
                ' the message, and the rows added so far stay.
                Dim lvitem As New ListViewItem(CStr(r.client.name) & "")
                lvitem.SubItems.Add(CStr(r.logsticker.stickerName) & "")
                lvitem.SubItems.Add(CStr(r.expirydate.ToShortDateString) & "")
                lvitem.SubItems.Add(CStr(r.LastRenewedDate.ToShortDateString) & "")
                lvitem.SubItems.Add(CStr(r.Details) & "")
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            ' For example, 1 row gives "1 Record Found" and 0 rows give "0 Records Found".
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This resets to new-record state. lblId "0" makes the next Save an add, and Delete stays
    ''' disabled until a row is shown. The combos keep their last selection.
    ''' </summary>
    Private Sub cleaner()
        lblId.Text = "0"
        txtDetails.Text = ""
        dtpExpiryDate.Value = Today
        dtpLastRenewed.Value = Today
        chkItemFinished.Checked = False
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If cboClient.SelectedIndex < 0 Then
                MsgBox("Please select the client", MsgBoxStyle.Exclamation)
                cboClient.Focus()
                Exit Sub
            End If
            If cboItem.SelectedIndex < 0 Then
                MsgBox("Please select the item", MsgBoxStyle.Exclamation)
                cboItem.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.clientrenewalitem = New LansaVex.clientrenewalitem
            ' lblId is "0" for a new row, otherwise the id set by showRow. An id outside the Short
            ' range throws here, and the catch shows the message.
            obj.clientrenewalitemID = CShort(lblId.Text)
            obj.client = CType(cboClient.SelectedItem, LansaVex.client)
            obj.logsticker = CType(cboItem.SelectedItem, LansaVex.logsticker)
            obj.expirydate = dtpExpiryDate.Value.Date
            obj.LastRenewedDate = dtpLastRenewed.Value.Date
            obj.Details = txtDetails.Text
            ' This is stored as 1 or 0. showRow treats only 1 as finished.
            obj.ItemFinished = CShort(If(chkItemFinished.Checked, 1, 0))
            obj.User = New LansaVex.User(myuserid)
            Dim ok As Boolean
            If lblId.Text = "0" Then
                ok = obj.addclientlogsticker()
            Else
                ok = obj.editclientlogsticker()
            End If
            ' On failure the fields are kept, so the same entry can be saved again.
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
            ' Delete acts on the row selected in the list, not on lblId.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.clientrenewalitem = CType(lvResults.SelectedItems(0).Tag, LansaVex.clientrenewalitem)
                ' Any nonzero result counts as a successful delete.
                If obj.deleteCompanyclientrenewalitem() <> 0 Then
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
            ' Tag holds the object stored for the row by loadList.
            Dim r As LansaVex.clientrenewalitem = CType(lvResults.SelectedItems(0).Tag, LansaVex.clientrenewalitem)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.clientrenewalitem)
        ' A nonzero id here turns the next Save into an edit of this row.
        lblId.Text = CStr(r.clientrenewalitemID)
        pickItem(cboClient, r.client)
        pickItem(cboItem, r.logsticker)
        ' An unset date (Date.MinValue) leaves the picker as it was, for example Today after
        ' cleaner.
        If r.expirydate > Date.MinValue Then dtpExpiryDate.Value = r.expirydate
        If r.LastRenewedDate > Date.MinValue Then dtpLastRenewed.Value = r.LastRenewedDate
        txtDetails.Text = r.Details
        chkItemFinished.Checked = (r.ItemFinished = 1)
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        ' With Nothing, the combo keeps its current selection.
        If item Is Nothing Then Exit Sub
        ' This matches the displayed text exactly, ignoring case, and gives -1 when nothing
        ' matches.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                ' The ValueMember property is read by late binding and compared as text. The loop
                ' does not stop at the first match, so the last equal item wins. If a property is
                ' missing, the exception ends the fallback with whatever idx holds.
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' With no match, the previous selection stays.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIClientRenewalIems_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The combos are filled before cleaner, loadList and showRow, so pickItem can find the
            ' row's client and item.
            Dim cb As New loadsticombos
            cb.loadAllclients(cboClient)
            ' cboItem holds the logsticker objects themselves and shows each one's stickerName. It
            ' sets no ValueMember, so pickItem matches it by text only.
            cboItem.Items.AddRange(New LansaVex.logsticker().selectsticker().ToArray())
            cboItem.DisplayMember = "stickerName"
            cleaner()
            loadList()
            If itemRenewalID > 0 Then
                Dim item As New LansaVex.clientrenewalitem
                item.clientrenewalitemID = CShort(itemRenewalID)
                ' Each returned row is shown in turn, so with several the last one stays. With
                ' none, the form stays in new-record state.
                For Each r As LansaVex.clientrenewalitem In item.selectclientrenewalitemsByID()
                    showRow(r)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
