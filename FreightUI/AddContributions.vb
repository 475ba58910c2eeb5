' Windows form for creating, listing, editing and deleting contribution types, each saved through
' LansaVex.contribution_type with a name, taxable flag, variation, employee and employer amounts,
' SSF and cumulative flags, and credit and debit accounts. Form-level fields hold the chosen
' account IDs, flags and the selected record's ID between events, and the save, update and delete
' routines read them. The caption of btnAdd acts as the mode: Add leads to Save and Edit leads to
' Update, and btnExit switches between Exit and Cancel. After each operation the list is reloaded
' and the worker timer is started, and its tick clears the status labels.
Imports LansaVex
Public Class AddContributions
    ''' <summary>
    ''' Sets the error text on the contribution name box to an empty string in both branches.
    ''' </summary>
    Private Sub myerrors()
        If txtContribution_type.Text = "" Then
            ErrorProvider1.SetError(txtContribution_type, "")
            Exit Sub
        End If

        ErrorProvider1.SetError(txtContribution_type, "")
    End Sub
    ''' <summary>
    ''' Credit account ID, set from cboAccount or from a clicked list row; saveInfo treats zero as
    ''' "not chosen".
    ''' </summary>
    Dim CrAccID As Integer = 0
    ''' <summary>
    ''' Debit account ID, set with DrAccItemID from cboDrAccount or from a clicked list row; zero
    ''' blocks saveInfo.
    ''' </summary>
    Dim DrAccID As Integer = 0
    ''' <summary>
    ''' Current SSF flag of the record being edited, kept in step with chkbxSSF by its
    ''' CheckedChanged handler.
    ''' </summary>
    Dim ssf As Boolean = False
    ''' <summary>
    ''' True when the last list load found any contribution with SSF set, and
    ''' chkbxSSF_CheckedChanged uses it to allow only one SSF contribution.
    ''' </summary>
    Dim ssfAlready As Boolean = False
    Dim cum As Boolean
    Dim DrAccItemID As Integer
    ''' <summary>
    ''' ID of the contribution last clicked in the list; updateInfo, deleteInfo and the SS tiers
    ''' dialog act on this record.
    ''' </summary>
    Dim contID As Integer = 0
    Private Sub saveInfo()
        Try
            myerrors()

            ' Saving needs a name and both accounts; a zero ID means the matching combo never gave
            ' a selection.
            If (txtContribution_type.Text = "" Or CrAccID = 0 Or DrAccID = 0) Then
                lblSaveResults.Text = "Please enter detail "
                Exit Sub
            Else
                ' The object is built with placeholder arguments and then each property is set
                ' from the form.
                Dim cont_ As New LansaVex.contribution_type(0, "", "", False, "", 0, 0, False, Nothing, Nothing, False)
                cont_.Name = txtContribution_type.Text.ToUpper()

                cont_.Description = txtDescription.Text
                If chkbxTaxable.Checked Then
                    cont_.Taxable = True
                Else
                    cont_.Taxable = False
                End If
                If rbPercentVariation.Checked = True Then
                    cont_.Variation = "PERCENTAGE"
                Else
                    cont_.Variation = "FIXED"
                End If

                ' An empty amount box is saved as 0; otherwise the text is assigned and left to
                ' the property's implicit conversion.
                cont_.Amount = IIf(txtEmployeeAmt.Text = "", 0, txtEmployeeAmt.Text)
                cont_.Amount_By_Employer = IIf(txtEmployerAmt.Text = "", 0, txtEmployerAmt.Text)
                cont_.SSF = ssf
                ' Only the IDs matter here; the account and account item are wrapped with empty
                ' names so Add can link the debit item and the credit account.
                cont_.DrAccountItem = New accountItem(DrAccItemID, "", "", 0, New account(DrAccID, "", "", 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", ""), "")
                cont_.CrAccount = New account(CrAccID, "", "", 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", "")
                cont_.Cumulative = cum
                ' On success the form goes back to browse mode: fields cleared, panel locked, list
                ' enabled and the buttons reset to Add and Exit.
                If cont_.Add() Then
                    lblSaveResults.Text = "Save Successful"
                    cleaner()
                    pnlMain.Enabled = False
                    lvResults.Enabled = True
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                Else
                    lblSaveResults.Text = "Save Unsuccessful"
                End If
            End If
            ' Starts the timer whose tick clears the status message after it has been shown.
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessful"
            worker.Start()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads lvResults from selectcontributiontype, one row per contribution, and records whether
    ''' any contribution has SSF set.
    ''' </summary>
    Private Sub select_contribution_type()
        Try
            Dim n As Integer = 0
            Dim contrib As New contribution_type(0, "", "", False, "", 0, 0, False, Nothing, Nothing, False)

            lvResults.Items.Clear()

            Dim contribList As ArrayList = contrib.selectcontributiontype()

            ssfAlready = False
            For Each con As contribution_type In contribList
                Dim itm As New ListViewItem(con.Name.ToString, 173)

                ' The order of these subitems sets the column indexes that lvResults_Click reads
                ' back: 1 taxable, 2 description, 3 variation, 4 and 5 amounts, 6 ID, 7 SSF, 8 and
                ' 9 account IDs, 10 cumulative, 11 debit item ID, 12 and 13 account labels.
                With itm.SubItems
                    .Add(con.Taxable)
                    .Add(con.Description)
                    .Add(con.Variation)
                    .Add(con.Amount)
                    .Add(con.Amount_By_Employer)
                    .Add(con.ID.ToString())
                    If con.SSF Then
                        ssfAlready = True
                    End If
                    .Add(con.SSF)
                    .Add(con.DrAccountItem.Account.accountId)
                    .Add(con.CrAccount.accountId)
                    .Add(con.Cumulative)
                    .Add(con.DrAccountItem.AccountItemId)
                    .Add(con.CrAccount.accountType & " : " & con.CrAccount.accountName & " : ")
                    .Add(con.DrAccountItem.Account.accountType & " : " & con.DrAccountItem.Account.accountName & " : " & con.DrAccountItem.AccountItemName)
                End With
                lvResults.Items.Add(itm)
                n = n + 1
            Next


            ' Picks the singular wording only for exactly one row, so 0 gives "0 Records Found"
            ' and 3 gives "3 Records Found".
            If n = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = n & " Records Found"
            End If

            worker.Start()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Updating needs only a name; the record ID comes from contID, which the last list click set.
    ''' </summary>
    Private Sub updateInfo()
        Try
            myerrors()
            If txtContribution_type.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            Else
                Dim cont_ As New LansaVex.contribution_type(0, "", "", False, "", 0, 0, False, Nothing, Nothing, False)
                cont_.ID = contID
                cont_.Name = txtContribution_type.Text.ToUpper()
                cont_.Description = txtDescription.Text
                If chkbxTaxable.Checked Then
                    cont_.Taxable = True
                Else
                    cont_.Taxable = False
                End If
                If rbPercentVariation.Checked = True Then
                    cont_.Variation = "PERCENTAGE"
                Else
                    cont_.Variation = "FIXED"
                End If

                cont_.Amount = IIf(txtEmployeeAmt.Text = "", 0, txtEmployeeAmt.Text)
                cont_.Amount_By_Employer = IIf(txtEmployerAmt.Text = "", 0, txtEmployerAmt.Text)
                cont_.SSF = ssf
                cont_.DrAccountItem = New accountItem(DrAccItemID, "", "", 0, New account(DrAccID, "", "", 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", ""), "")
                cont_.CrAccount = New account(CrAccID, "", "", 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", "")
                cont_.Cumulative = cum

                ' On success the form returns to browse mode and Delete is disabled until another
                ' row is clicked.
                If cont_.Edit() Then
                    lblSaveResults.Text = "Update Successful"
                    cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    btnDelete.Enabled = False

                Else
                    lblSaveResults.Text = "Update Unsuccessful"
                End If
            End If
            ' The list is re-enabled whether Edit succeeded or failed, so the user can pick
            ' another row.
            lvResults.Enabled = True
            worker.Start()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub deleteInfo()
        Try
            Dim contDeactivate As New LansaVex.contribution_type(0, "", "", False, "", 0, 0, False, Nothing, Nothing, False)
            contDeactivate.ID = contID
            ' A return value of 1 counts as a successful delete; the list is then reloaded before
            ' the fields are cleared.
            If contDeactivate.delete() = 1 Then
                lblSaveResults.Text = "Delete Successful"
                select_contribution_type()
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                lvResults.Enabled = True

            Else
                lblSaveResults.Text = "Delete Unsuccessful"
            End If
            worker.Start()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Resets the entry fields and the account IDs to their "not chosen" state; loadCombo refills
    ''' both account lists.
    ''' </summary>
    Private Sub cleaner()
        txtContribution_type.Text = ""
        chkbxTaxable.Checked = False
        txtDescription.Text = ""
        txtEmployeeAmt.Text = ""
        txtEmployerAmt.Text = ""
        ' Unchecking fires chkbxSSF_CheckedChanged, which also clears ssf and shows the fixed
        ' option again.
        chkbxSSF.Checked = False
        ssf = False
        loadCombo()
        CrAccID = 0
        DrAccID = 0
        DrAccItemID = 0
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The caption is the mode: Add and Edit only unlock the panel and relabel the buttons,
        ' while Save and Update write to the store.
        Select Case btnAdd.Text

            Case "&Add"

                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtContribution_type.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"

                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtContribution_type.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                ' An invalid name leaves through Exit Sub, so the list reload below does not run
                ' in that case.
                If IsInvalidCharacter(txtContribution_type.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                    Exit Sub
                Else
                    saveInfo()
                End If
        End Select
        ' Runs after every mode change so the list and ssfAlready reflect the stored data.
        select_contribution_type()
    End Sub

    ''' <summary>
    ''' Clears both status labels once and stops itself until the next operation starts it again.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' Exit closes the form; Cancel drops the current entry and returns to browse mode with a
        ' fresh list.
        Select Case btnExit.Text = "E&xit"

            Case True
                Me.Close()

            Case False

                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                select_contribution_type()
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()

    End Sub

    ''' <summary>
    ''' Copies the selected row back into the form by subitem index and moves to Edit mode; clicking
    ''' with nothing selected throws on SelectedItems(0) and is swallowed.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click

        Try

            Dim item As ListViewItem = lvResults.SelectedItems(0)

            txtContribution_type.Text = item.Text

            ' The "True"/"False" subitem text is converted to Boolean by the If test.
            If item.SubItems(1).Text Then
                chkbxTaxable.Checked = True
            Else
                chkbxTaxable.Checked = False
            End If
            If item.SubItems(3).Text = "PERCENTAGE" Then
                rbPercentVariation.Checked = True
            Else
                rbFixedVariation.Checked = True
            End If

            txtEmployeeAmt.Text = item.SubItems(4).Text
            txtEmployerAmt.Text = item.SubItems(5).Text
            contID = CInt(item.SubItems(6).Text)
            txtDescription.Text = item.SubItems(2).Text
            If item.SubItems(7).Text Then
                ssf = item.SubItems(7).Text
                chkbxSSF.Checked = True
            End If
            ' ssf is assigned before chkbxSSF is checked, so the CheckedChanged handler sees ssf
            ' as True and does not reject the record that already holds SSF.
            If CBool(item.SubItems(7).Text) Then
                ssf = item.SubItems(7).Text
                chkbxSSF.Checked = True
                lnkSSTiers.Enabled = True
            Else
                ssf = item.SubItems(7).Text
                chkbxSSF.Checked = False
                lnkSSTiers.Enabled = False
            End If
            DrAccID = item.SubItems(8).Text
            CrAccID = item.SubItems(9).Text
            If item.SubItems(10).Text Then
                chkbxCumulative.Checked = True
            Else
                chkbxCumulative.Checked = False
            End If
            ' The combos get the labels built in select_contribution_type (type : name : ...),
            ' while the account IDs were copied directly above.
            cboAccount.Text = item.SubItems(12).Text
            cboDrAccount.Text = item.SubItems(13).Text
            item = Nothing
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' A contribution named "RECEIVED BY CLIENT", compared case-insensitively, can never be
        ' deleted from this form.
        If (txtContribution_type.Text.ToUpper() = "RECEIVED BY CLIENT".ToUpper()) Then
            MsgBox("Cannot be deleted", MsgBoxStyle.Critical, "Delete")
            Exit Sub
        End If

        Dim deleteResponse As MsgBoxResult = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deleteion Confirmation")

        If deleteResponse = MsgBoxResult.Yes Then
            deleteInfo()
        End If

    End Sub

    ''' <summary>
    ''' Double-click goes straight to Update mode, using the fields the single click has already
    ''' filled.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try

            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtContribution_type.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Dim CurrencyId As Integer
    ''' <summary>
    ''' The currency must be loaded first, because loadCombo filters both account combos by
    ''' CurrencyId.
    ''' </summary>
    Private Sub UIcontribution_type_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            Dim currecyObj As New LansaVex.currency(0, "")
            Dim User As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            Dim cli As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", User, "", 0, False, "", "", Nothing, 0)
            currecyObj = currecyObj.selectcurrency()
            CurrencyId = currecyObj.currencyid
            select_contribution_type()
            loadCombo()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills both the credit and debit combos with transaction accounts for CurrencyId; failures
    ''' are ignored and leave the combos as they were.
    ''' </summary>
    Private Sub loadCombo()
        Try
            Dim stiloader As New loadsticombos()
            stiloader.loadTransactionAccount(Me.cboAccount, CurrencyId)
            stiloader.loadTransactionAccount(Me.cboDrAccount, CurrencyId)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_contribution_type()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboAccount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAccount.SelectedIndexChanged
        Try

            ' The selected item is an accountItem, and only its parent account's ID is kept as the
            ' credit account.
            CrAccID = DirectCast(cboAccount.SelectedItem, LansaVex.accountItem).Account.accountId

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Allows only one SSF contribution: if the list holds one already and this record is not it
    ''' (ssf False), the check is undone. An SSF item is forced to percentage variation by hiding
    ''' the fixed option.
    ''' </summary>
    Private Sub chkbxSSF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxSSF.CheckedChanged
        Try
            If chkbxSSF.Checked Then

                If ssfAlready = True And ssf = False Then
                    lblSaveResults.Text = "SSF Item Already Set"
                    ' Unchecking here re-enters this handler in its else branch, which sets ssf
                    ' False and shows the fixed option again.
                    chkbxSSF.Checked = False
                    Exit Sub
                Else
                    ssf = True
                    rbFixedVariation.Visible = False
                    rbPercentVariation.Checked = True
                End If
            Else
                ssf = False
                rbFixedVariation.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDrAccount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDrAccount.SelectedIndexChanged
        Try
            ' The debit side keeps both the parent account ID and the account item ID, and
            ' saveInfo and updateInfo rebuild the accountItem from them.
            DrAccID = DirectCast(cboDrAccount.SelectedItem, LansaVex.accountItem).Account.accountId
            DrAccItemID = DirectCast(cboDrAccount.SelectedItem, LansaVex.accountItem).AccountItemId
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkbxCumulative_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxCumulative.CheckedChanged
        If chkbxCumulative.Checked Then
            cum = True
        Else
            cum = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the social security tiers dialog for the contribution in contID; the link is enabled
    ''' only after clicking a row whose SSF flag is True.
    ''' </summary>
    Private Sub lnkSSTiers_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkSSTiers.LinkClicked
        Dim ui As New UIPayrollSocialSecurityTiers(contID)
        ui.ShowDialog()
    End Sub
End Class
