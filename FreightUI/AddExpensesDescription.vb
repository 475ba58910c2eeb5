' Maintains a list of expense descriptions: it shows them in lvResults and adds, edits and deletes
' them through expensesdescription objects. The captions of btnAdd and btnExit act as the form's
' mode. Add or Edit opens pnlMain and switches the caption to Save or Update, and the next click
' performs the write. Clicking a row fills the fields and sets Edit mode. A successful save or
' update, a delete or a cancel returns the form to Add mode. Status labels are cleared later by
' the worker timer tick.
Imports System.ComponentModel
Imports LansaVex
Public Class AddExpensesDescription


    ''' <summary>
    ''' Shows an error icon on the textbox when it is empty and clears the icon otherwise. saveInfo
    ''' and updateInfo call it before their own empty check, so the icon and the status label agree.
    ''' </summary>
    Private Sub myerrors()
        If txtExpensesDescription.Text = "" Then
            ErrorProvider1.SetError(txtExpensesDescription, "Please enter expenses description")

        Else : ErrorProvider1.SetError(txtExpensesDescription, "")
        End If
    End Sub


    Private Sub saveInfo()
        Dim obj As expensesdescription
        Try
            myerrors()
            ' Only an exactly empty string is rejected; text made of spaces passes.
            If txtExpensesDescription.Text = "" Then
                lblSaveResults.Text = "Please enter expenses description"
            Else
                ' The constructor values are placeholders. The description and category code are
                ' assigned below, before the add call.
                obj = New expensesdescription(0, "", "n"c)
                obj.expensesdescription = txtExpensesDescription.Text

                ' Category code mapping: Transport gives 't', employee account gives 'e', office
                ' expenses gives 'n', and anything else gives 'y'. For example, with no radio
                ' button checked the code is 'y'. lvResults_Click maps the same codes back to the
                ' controls.
                If rbTransport.Checked = True Then
                    obj.custAcc = "t"c
                Else
                    If rbEmployeeAcc.Checked = True Then
                        obj.custAcc = "e"c
                    Else
                        If rbOfficeExpenses.Checked = True Then
                            obj.custAcc = "n"c
                        Else
                            obj.custAcc = "y"c
                        End If
                    End If
                End If

                ' On success the form returns to Add mode. On failure it stays in Save mode with
                ' the list disabled, so the user can retry.
                If obj.addexpensesdescription Then
                    lblSaveResults.Text = "Save Successful"
                    cleaner()
                    pnlMain.Enabled = False
                    lvResults.Enabled = True
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                Else
                    lblSaveResults.Text = "Save Unsuccessful"
                End If
                ' Starting worker lets tmrWk_Tick clear the status message once the timer interval
                ' passes.
                worker.Start()
            End If
        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list. Each record becomes a row with the description as its text, the id in
    ''' subitem 1 and the category code in subitem 2. lvResults_Click reads those positions, so the
    ''' order must match.
    ''' </summary>
    Private Sub select_expensesdescription()
        Try
            Dim xtraCount As Integer
            xtraCount = 0
            Dim obj As New expensesdescription(0, "", "n"c)
            lvResults.Items.Clear()
            Dim custlists As ArrayList = obj.selectexpensesdescription
            For Each custlist As expensesdescription In custlists
                Dim itmX As New ListViewItem(custlist.expensesdescription.ToString)
                itmX.SubItems.Add(custlist.expensesdescriptionid.ToString)
                itmX.SubItems.Add(CStr(custlist.custAcc))
                lvResults.Items.Add(itmX)
                xtraCount += 1
            Next
            ' Chooses singular or plural wording; zero records reads "0 Records Found".
            If xtraCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else : lblResults.Text = xtraCount & " Records Found"
            End If

            worker.Start()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub updateInfo()
        Dim obj As expensesdescription
        Try
            myerrors()
            If txtExpensesDescription.Text = "" Then
                lblSaveResults.Text = "Please enter expenses description"
            Else
                obj = New expensesdescription(0, "", "n"c)
                ' lblId holds the id of the row chosen in lvResults_Click. If the label is not
                ' numeric, CInt throws and the catch reports an unsuccessful update.
                obj.expensesdescriptionid = CInt(lblId.Text)
                obj.expensesdescription = txtExpensesDescription.Text

                If rbTransport.Checked = True Then
                    obj.custAcc = "t"c
                Else
                    If rbEmployeeAcc.Checked = True Then
                        obj.custAcc = "e"c
                    Else
                        If rbOfficeExpenses.Checked = True Then
                            obj.custAcc = "n"c
                        Else
                            obj.custAcc = "y"c
                        End If
                    End If
                End If

                If obj.editexpensesdescription Then
                    lblSaveResults.Text = "Update Successful"
                    cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    btnDelete.Enabled = False
                Else
                    lblSaveResults.Text = "Update Unsuccessful"
                End If

                ' Unlike saveInfo, the list is re-enabled even when the update fails.
                lvResults.Enabled = True
                worker.Start()
            End If
        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub deleteInfo()
        Dim obj As New expensesdescription(0, "", "n"c)
        obj.expensesdescriptionid = CInt(lblId.Text)
        ' Only a return value of 1 is reported. Any other result leaves the status label
        ' unchanged, but the form still resets to Add mode.
        If obj.deleteexpensesdescription = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining records stay listed.
        select_expensesdescription()
    End Sub

    ''' <summary>
    ''' Clears only the text and the checkbox; the radio buttons keep their state.
    ''' </summary>
    Private Sub cleaner()
        txtExpensesDescription.Text = ""
        chkbxCustommerAccount.Checked = False
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' The caption selects the action. "&Add" and "&Edit" only open the panel for input, while
        ' "&Save" and "&Update" write the record.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtExpensesDescription.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtExpensesDescription.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        ' The list reloads after every click, including clicks that only open the panel.
        select_expensesdescription()
    End Sub

    ''' <summary>
    ''' Works as a one-shot timer: it clears both status labels once, then stops itself until the
    ''' next Start.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Any caption other than "E&xit" means input is in progress, so the click cancels without
        ' saving and restores Add mode.
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(sender As Object, e As EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Try
            ' SelectedItems(0) throws when no row is selected. The empty catch then leaves the
            ' form as it was.
            Dim lvtemp As ListViewItem = lvResults.SelectedItems(0)
            txtExpensesDescription.Text = lvtemp.Text
            lblId.Text = lvtemp.SubItems(1).Text

            ' Maps the stored code back to the controls: 'y' ticks the checkbox, while 't', 'n'
            ' and 'e' each select their radio button.
            If lvtemp.SubItems(2).Text = "y" Then
                chkbxCustommerAccount.Checked = True
            Else : chkbxCustommerAccount.Checked = False
            End If

            If lvtemp.SubItems(2).Text = "t" Then
                rbTransport.Checked = True
            Else : rbTransport.Checked = False
            End If

            If lvtemp.SubItems(2).Text = "n" Then
                rbOfficeExpenses.Checked = True
            Else : rbOfficeExpenses.Checked = False
            End If

            If lvtemp.SubItems(2).Text = "e" Then
                rbEmployeeAcc.Checked = True
            Else : rbEmployeeAcc.Checked = False
            End If

            lvtemp = Nothing

            ' Delete is enabled only for these three group names. Other users can still edit the
            ' record.
            If UserGroup = "Accounting" Or UserGroup = "Boss" Or UserGroup = "Accounts" Then
                btnDelete.Enabled = True
            End If
            ' The caption change makes the next btnAdd click open the panel for editing instead of
            ' adding.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub

    ''' <summary>
    ''' Goes straight to Update mode, skipping the Edit step. It relies on the fields already filled
    ''' by the click handler.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtExpensesDescription.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the list when the form first loads.
    ''' </summary>
    Private Sub UIexpensesdescription_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        select_expensesdescription()
    End Sub

    ''' <summary>
    ''' Reloads the full list on demand; any error is ignored and the current list stays.
    ''' </summary>
    Private Sub lnkLoadAll_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_expensesdescription()
        Catch ex As Exception

        End Try
    End Sub
End Class
