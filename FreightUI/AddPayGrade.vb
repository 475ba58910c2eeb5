''' <summary>
''' A Windows Forms screen that lists pay grades and adds, edits and deletes them through
''' LansaVex.paygrade. The Add button's caption holds the current mode: "&amp;Add" becomes
''' "&amp;Save", "&amp;Edit" becomes "&amp;Update", and btnExit switches between "E&amp;xit" and
''' "&amp;Cancel". The handlers branch on these exact caption strings, so changing a caption breaks
''' the dispatch. Clicking a row copies its columns into the text boxes and lblId, and updateInfo
''' and deleteInfo read them back from there. After a save, update or delete, the worker timer is
''' started and its tick clears the status labels; select_paygrade reloads the list.
''' </summary>
Public Class AddPayGrade

    ''' <summary>
    ''' Only sets or clears the error icon on txtpaygrade and returns nothing, so each caller checks
    ''' the blank field again itself before going on.
    ''' </summary>
    Private Sub myerrors()
        If txtpaygrade.Text.Trim = "" Then
            Me.ErrorProvider1.SetError(Me.txtpaygrade, "Please enter track event")
            Exit Sub
        Else
            Me.ErrorProvider1.SetError(Me.txtpaygrade, "")
        End If
    End Sub

    Private Sub saveInfo()
        Try
            myerrors()
            If Me.txtpaygrade.Text.Trim = "" Then
                Me.lblSaveResults.Text = "Please enter track event"
                Exit Sub
            End If
            ' Starts from a blank paygrade and fills it from the form, with the name upper-cased.
            ' If assigning txtSalary.Text or the add call throws, the Catch shows a message box
            ' and the worker timer is not started.
            Dim pay As New LansaVex.paygrade(0, "", 0D)
            pay.PayGrade = txtpaygrade.Text.ToUpper()
            pay.salary = txtSalary.Text
            If pay.addpaygrade() Then
                lblSaveResults.Text = "Save Successful"
                cleaner()
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"

            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' Started on both success and failure, so either status message is cleared on the next
            ' tick.
            worker.Start()
        Catch ex As Exception
            MsgBox("Save Unsuccessful: " & ex.Message, vbCritical, "Save")
        End Try
    End Sub

    Private Sub select_paygrade()
        Try
            Dim counter As Integer = 0
            Dim pay As New LansaVex.paygrade(0, "", 0D)

            lvResults.Items.Clear()
            ' Each row is laid out as column 0 pay grade, column 1 salary, column 2 id;
            ' lvResults_Click reads back these same indices.
            For Each paResults As LansaVex.paygrade In pay.selectpaygrade()

                Dim item = New ListViewItem(paResults.PayGrade.ToString(), 173)
                item.SubItems.Add(paResults.salary)
                item.SubItems.Add(paResults.paygradeid)
                lvResults.Items.Add(item)
                counter += 1
            Next
            ' A count of 1 gives "1 Record Found"; any other count, including 0, gives "N Records
            ' Found".
            If (counter = 1) Then
                Me.lblResults.Text = 1 & " Record Found"
            Else
                Me.lblResults.Text = counter & " Records Found"
            End If

            ' Any exception in the load is swallowed, so a failed load leaves the list cleared or
            ' partly filled with no message.
            worker.Start()
        Catch exp As Exception
        End Try
    End Sub

    Private Sub updateInfo()
        Try
            myerrors()
            If Me.txtpaygrade.Text.Trim = "" Then
                Me.lblSaveResults.Text = "Please enter track event"
                Exit Sub
            End If
            Dim pay As New LansaVex.paygrade(0, "", 0D)
            ' lblId holds the id of the row last clicked in lvResults.
            pay.paygradeid = lblId.Text
            pay.PayGrade = txtpaygrade.Text.ToUpper()
            pay.salary = txtSalary.Text
            If pay.editpaygrade() Then
                lblSaveResults.Text = "Update Successful"
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            ' Re-enabled even when the update fails, while pnlMain stays enabled so the edit can
            ' be retried.
            lvResults.Enabled = True
            worker.Start()
        Catch exp As Exception
            MsgBox("Update Unsuccessful: " & exp.Message, vbCritical, "Update")
        End Try
    End Sub

    Private Sub deleteInfo()
        Try
            Dim pay As New LansaVex.paygrade(0, "", 0D)
            ' An empty lblId makes CInt throw, and the Catch then reports "Delete Unsuccessful".
            pay.paygradeid = CInt(lblId.Text)
            ' Success here is a return value equal to 1, not a Boolean as with add and edit. The
            ' list is reloaded here because btnDelete_Click does not reload it afterwards.
            If pay.deletepaygrade() = 1 Then
                lblSaveResults.Text = "Delete Successful"
                select_paygrade()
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
            lblSaveResults.Text = "Delete Unsuccessful"
            worker.Start()
        End Try
    End Sub

    Private Sub cleaner()
        txtpaygrade.Text = ""
        txtSalary.Text = ""
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtpaygrade.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtpaygrade.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                ' Only the pay grade text is checked for invalid characters; the salary text is
                ' passed on unchecked.
                If IsInvalidCharacter(txtpaygrade.Text) Then
                    MsgBox("Invalid Character Input", vbInformation, "Invalid Character")
                    Exit Sub
                Else
                    updateInfo()
                End If
            Case "&Save"
                If IsInvalidCharacter(txtpaygrade.Text) Then
                    MsgBox("Invalid Character Input", vbInformation, "Invalid Character")
                    Exit Sub
                Else
                    saveInfo()
                End If
        End Select
        ' The list is reloaded after every branch, including plain mode switches. Only an invalid
        ' character on Save or Update returns early and skips the reload.
        Call select_paygrade()
    End Sub

    ''' <summary>
    ''' Clears both status labels one tick after worker.Start() and stops itself, so each start
    ''' produces a single clear.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            ' Any caption other than "E&xit", which in practice is "&Cancel", drops the edit and
            ' returns the form to browse mode with a fresh list.
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                select_paygrade()
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        ' This timer only stops itself; no other work happens on its tick.
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' SelectedItems.Item(0) throws when nothing is selected, for example on a click over
            ' empty space, and the empty Catch ignores that click.
            With Me.lvResults.SelectedItems.Item(0)
                txtpaygrade.Text = .Text
                txtSalary.Text = .SubItems(1).Text
                lblId.Text = .SubItems(2).Text

            End With
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch exp As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' A record named "RECEIVED BY CLIENT" is protected from deletion. Upper-casing both sides
        ' makes the comparison case-insensitive.
        If txtpaygrade.Text.ToUpper() = "RECEIVED BY CLIENT".ToUpper() Then
            MsgBox("Cannot be deleted", vbCritical, "Delete")
        Else
            Dim answer As MsgBoxResult
            answer = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation")
            If answer = MsgBoxResult.Yes Then
                deleteInfo()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enters Update mode directly. It relies on the fields and lblId already filled by
    ''' lvResults_Click, since this handler loads nothing itself.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtpaygrade.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch exp As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Fills the list when the form opens; select_paygrade already swallows its own errors.
    ''' </summary>
    Private Sub UIpaygrade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call select_paygrade()
        Catch exp As Exception
        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            Call select_paygrade()
        Catch exp As Exception
        End Try
    End Sub
End Class
