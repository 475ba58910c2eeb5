''' <summary>
''' Lists, adds, edits and deletes employee bank records through LansaVex.empbank objects, with the
''' name held in upper case and the bank code as a number. The caption of btnAdd drives the mode:
''' Add opens the panel and becomes Save, while Edit, or a double-click on the list, opens it as
''' Update, and btnExit switches between Exit and Cancel to match. Each save, update or delete
''' writes a message and starts the worker timer, whose first tick clears both message labels and
''' stops it. The list is reloaded by select_empbank on load, on the link, after cancel and after
''' every btnAdd click.
''' </summary>
Public Class UIEmpBank
    Private Sub myerrors()
        ' Only the name box is checked; callers repeat the same emptiness test because setting the
        ' error does not stop them.
        If txtEmpBank.Text = "" Then
            ErrorProvider1.SetError(txtEmpBank, "Please enter track event")
        Else
            ErrorProvider1.SetError(txtEmpBank, "")
        End If
    End Sub
    Private Sub saveInfo()
        Try
            Call myerrors()
            If txtEmpBank.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            End If
            ' A new empbank with placeholder constructor values serves only to carry the fields
            ' set below into addempbank.
            With New LansaVex.empbank(0, "", 0)
                .name = txtEmpBank.Text.ToUpper
                ' Val reads leading digits and gives 0 for non-numeric text, so "12A" stores 12
                ' and "abc" stores 0.
                .BankCode = Val(txtBankCode.Text)
                If .addempbank Then
                    lblSaveResults.Text = "Save Successful"
                    Call cleaner()
                    pnlMain.Enabled = False
                    lvResults.Enabled = True

                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                Else
                    lblSaveResults.Text = "Save Unsuccessful"
                End If
                ' Runs on both success and failure so the message shown is cleared on the timer's
                ' next tick.
                worker.Start()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save")
        End Try
    End Sub
    Private Sub select_empbank()
        Try
            ' icount ends equal to the number of rows added from objArrayList.
            Dim icount As New Integer
            icount = 0

            With New LansaVex.empbank(0, "", 0)
                lvResults.Items.Clear()
                Dim objArrayList As ArrayList = .selectempbank

                Dim item As LansaVex.empbank
                For Each item In objArrayList
                    ' Subitems go in a fixed order, bank code at index 1 and id at index 2, which
                    ' lvResults_Click reads back by those indexes; 173 is the image index.
                    Dim listItem As New ListViewItem(item.name.ToString, 173)
                    listItem.SubItems.Add(item.BankCode)
                    listItem.SubItems.Add(item.empbankid)
                    lvResults.Items.Add(listItem)
                    icount += 1
                Next
                ' Chooses singular wording, so 1 gives "1 Record Found" and 3 gives "3 Records
                ' Found".
                If icount = 1 Then
                    lblResults.Text = 1 & " Record Found"
                Else
                    lblResults.Text = icount & " Records Found"
                End If
                worker.Start()
            End With
        Catch ex As Exception

        End Try
    End Sub
    Private Sub updateInfo()
        Try
            Call myerrors()
            If txtEmpBank.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            End If
            With New LansaVex.empbank(0, "", 0)
                ' The id comes from lblId, which lvResults_Click fills from the selected row's
                ' subitem 2.
                .empbankid = lblId.Text
                .name = txtEmpBank.Text.ToUpper
                .BankCode = Val(txtBankCode.Text)
                If .editempbank Then
                    lblSaveResults.Text = "Update Successful"
                    Call cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    btnDelete.Enabled = False
                    lvResults.Enabled = True
                Else
                    lblSaveResults.Text = "Update Unsuccessful"
                End If
                worker.Start()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Update")
        End Try
    End Sub
    Private Sub deleteInfo()
        Try
            With New LansaVex.empbank(0, "", 0)
                .empbankid = lblId.Text
                ' Success here is a return value of 1, unlike add and edit whose results are
                ' tested as Boolean; the list is reloaded before the box is cleared.
                If .deleteempbank = 1 Then
                    lblSaveResults.Text = "Delete Successful"
                    Call select_empbank()
                    Call cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    btnDelete.Enabled = False
                    lvResults.Enabled = True
                Else
                    lblSaveResults.Text = "Delete Unsuccessful"
                End If
                worker.Start()
            End With

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clears only the name box; txtBankCode and lblId keep their last values.
    ''' </summary>
    Private Sub cleaner()
        txtEmpBank.Text = ""

    End Sub
    'Event Handlers
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Captions include the & mnemonic marker, so each Case must match it exactly.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtEmpBank.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtEmpBank.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Update"
                Call updateInfo()

            Case "&Save"
                Call saveInfo()
        End Select
        ' Runs after every branch, including Add and Edit which only open the panel.
        Call select_empbank()
    End Sub
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()


    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Selects on the Boolean result, so any caption other than E&xit is treated as Cancel.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                Call select_empbank()
        End Select
    End Sub
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' SelectedItems(0) throws when nothing is selected, and the Catch then leaves the
            ' fields as they were.
            With lvResults.SelectedItems(0)
                txtEmpBank.Text = .Text
                txtBankCode.Text = .SubItems(1).Text
                lblId.Text = .SubItems(2).Text
            End With
            btnDelete.Enabled = True
            ' Setting &Edit makes the next btnAdd click open the panel in update mode.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Both sides are upper-cased, so the blocked name matches in any case.
        If txtEmpBank.Text.ToUpper = "RECEIVED BY CLIENT".ToUpper Then
            MsgBox("Cannot be deleted", MsgBoxStyle.Critical, "Delete")
        Else
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation") = MsgBoxResult.Yes Then
                Call deleteInfo()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Goes straight to update mode, relying on the click that precedes a double-click to have
    ''' filled the fields and lblId.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtEmpBank.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False

        Catch ex As Exception

        End Try
    End Sub
    Private Sub UIempbank_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call select_empbank()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            Call select_empbank()
        Catch ex As Exception

        End Try
    End Sub
End Class
