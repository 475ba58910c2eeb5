''' <summary>
''' Tiers of a social security contribution: name, tier, percent and the account the tier is paid to.
''' </summary>
Public Class UIPayrollSocialSecurityTiers
    ''' <summary>
    ''' Stays 0 when the parameterless constructor is used. loadList filters by this contribution
    ''' type id and btnSave_Click stamps it on every saved row.
    ''' </summary>
    Private contID As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the tiers of one contribution type.
    ''' </summary>
    Public Sub New(ByVal pContID As Integer)
        InitializeComponent()
        contID = pContID
    End Sub

    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            ' A probe object carrying only the contribution type id serves as the filter for
            ' selectpayrollSSTiers.
            Dim obj As LansaVex.payrollSSTiers = New LansaVex.payrollSSTiers
            obj.Contribution_type = New LansaVex.contribution_type()
            obj.Contribution_type.ID = contID
            For Each r As LansaVex.payrollSSTiers In obj.selectpayrollSSTiers()
                Dim lvitem As New ListViewItem(CStr(r.tierName) & "")
                lvitem.SubItems.Add(CStr(r.Tier) & "")
                lvitem.SubItems.Add(CStr(r.tierPercent) & "")
                lvitem.SubItems.Add(CStr(r.Account.accountName) & "")
                ' btnDelete_Click and lvResults_Click read the row object back from Tag.
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            ' Picks the singular wording only for exactly one row, so 0 rows gives "0 Records
            ' Found".
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            ' The list was cleared first, so a failure partway through leaves only the rows added
            ' before it.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cleaner()
        ' lblId "0" makes the next save an insert. The account combo keeps its current selection.
        lblId.Text = "0"
        txtTierName.Text = ""
        txtTier.Text = ""
        txtPercent.Text = ""
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Checks run in the order name, percent, account. The first one missing gets focus.
            ' Tier is not checked.
            If txtTierName.Text.Trim = "" Then
                MsgBox("Please enter the tier name", MsgBoxStyle.Exclamation)
                txtTierName.Focus()
                Exit Sub
            End If
            If txtPercent.Text.Trim = "" Then
                MsgBox("Please enter the percent", MsgBoxStyle.Exclamation)
                txtPercent.Focus()
                Exit Sub
            End If
            If cboAccount.SelectedIndex < 0 Then
                MsgBox("Please select the account", MsgBoxStyle.Exclamation)
                cboAccount.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.payrollSSTiers = New LansaVex.payrollSSTiers
            ' lblId holds either "0" or the tierID that showRow copied from the clicked row.
            obj.tierID = CInt(lblId.Text)
            obj.Contribution_type = New LansaVex.contribution_type()
            obj.Contribution_type.ID = contID
            obj.tierName = txtTierName.Text
            obj.Tier = txtTier.Text
            ' Val reads the leading number and ignores the rest, e.g. "12.5%" gives 12.5 and "abc"
            ' gives 0.
            obj.tierPercent = CDec(Val(txtPercent.Text))
            obj.accountItem = CType(cboAccount.SelectedItem, LansaVex.accountItem)
            ' Account comes from the selected combo item, the same object loadList later reads
            ' accountName from.
            obj.Account = obj.accountItem.Account
            Dim ok As Boolean
            ' Insert and update report differently: addpayrollSSTiers returns a Boolean, while
            ' editpayrollSSTiers counts as success when nonzero.
            If lblId.Text = "0" Then
                ok = obj.addpayrollSSTiers()
            Else
                ok = obj.editpayrollSSTiers() <> 0
            End If
            ' On success the fields are reset and the list is reloaded. On failure the fields stay
            ' as typed, so the user can retry.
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
            ' Deletes the object stored in the selected row's Tag, not whatever is in the edit
            ' fields.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.payrollSSTiers = CType(lvResults.SelectedItems(0).Tag, LansaVex.payrollSSTiers)
                ' Any nonzero result counts as success, the same rule as for edits.
                If obj.deletepayrollSSTiers() <> 0 Then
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
            ' A click that leaves nothing selected changes nothing.
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.payrollSSTiers = CType(lvResults.SelectedItems(0).Tag, LansaVex.payrollSSTiers)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.payrollSSTiers)
        lblId.Text = CStr(r.tierID)
        txtTierName.Text = r.tierName
        txtTier.Text = r.Tier
        txtPercent.Text = CStr(r.tierPercent)
        ' The combo may hold different instances than the row's, so the match is made by pickItem
        ' rather than by reference.
        pickItem(cboAccount, r.accountItem)
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        ' With no item the current combo selection is kept.
        If item Is Nothing Then Exit Sub
        ' First tries an exact, case-insensitive match on the displayed text, which gives -1 when
        ' nothing matches.
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' The fallback is used only when a ValueMember is set, and it compares that property's
        ' values as strings.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    ' idx is overwritten on each match, so the last matching item wins.
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIPayrollSocialSecurityTiers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' The account combo is filled before cleaner and loadList run.
            cb.loadAccountTypes(cboAccount)
            cleaner()
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
