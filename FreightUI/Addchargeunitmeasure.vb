' Maintains a list of charge unit measures: it loads them into a list view and lets the user add,
' rename or delete one through the `chargeunitmeasure` object from the imported library. The
' caption of `btnAdd` serves as the form's mode: Add, Save, Edit or Update. The caption of
' `btnExit` tells `btnExit_Click` whether to close the form or cancel an edit. Each database call
' writes its outcome to `lblSaveResults` and starts the `worker` timer, whose tick later clears
' the result labels. The hidden `lblId` carries the selected record's id from the list to the
' update and delete calls.
Imports LansaVex

Public Class Addchargeunitmeasure
#Region "My functions"
    ''' <summary>
    ''' Text that is blank or only whitespace counts as empty, so the error icon is set on the text
    ''' box; otherwise any earlier error is cleared.
    ''' </summary>
    Private Sub myerrors()
        If txtchargeunitmeasure.Text.Trim = "" Then
            ErrorProvider1.SetError(txtchargeunitmeasure, "Please enter container type")

        Else
            ErrorProvider1.SetError(txtchargeunitmeasure, "")

        End If
    End Sub

    ''' <summary>
    ''' Saves the entered name as a new record, storing it upper-cased and trimmed, so " kg " is
    ''' saved as "KG". The form returns to Add mode whether or not the save succeeded.
    ''' </summary>
    Private Sub saveInfo()
        myerrors()
        If txtchargeunitmeasure.Text.Trim = "" Then
            lblSaveResults.Text = "Please Enter Container Type"
            Exit Sub
        End If

        Dim s As New chargeunitmeasure(0, "")

        s.chargeunitmeasurename = txtchargeunitmeasure.Text.ToUpper.Trim


        If s.addchargeunitmeasure = True Then
            lblSaveResults.Text = "Save Successful"
        Else
            lblSaveResults.Text = "Save Unsuccessful"
        End If

        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        lvResults.Enabled = True
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
    End Sub
    ''' <summary>
    ''' Each row shows the name with image index 173 and holds the id as sub-item 1, which
    ''' `lvResults_Click` reads back into `lblId`.
    ''' </summary>
    Private Sub select_chargeunitmeasure()
        Dim i As Integer = 0
        Dim x As New chargeunitmeasure(0, "")
        Dim measures As Collections.ArrayList
        lvResults.Items.Clear()
        measures = x.selectchargeunitmeasures
        For Each s As chargeunitmeasure In measures
            Dim lvwi As New ListViewItem(s.chargeunitmeasurename.ToString, 173)
            lvwi.SubItems.Add(s.chargeunitmeasureid.ToString)
            lvResults.Items.Add(lvwi)
            i += 1
        Next
        ' The count gives singular or plural wording; for example, 0 rows shows "0 Records Found".
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub updateInfo()
        myerrors()
        If txtchargeunitmeasure.Text.Trim = "" Then
            lblSaveResults.Text = "Please Enter Container Type"
            Exit Sub
        End If
        Dim s As New chargeunitmeasure(0, "")
        ' `lblId` must hold the id copied from a clicked row; `CInt` raises an exception if it is
        ' not numeric.
        s.chargeunitmeasureid = CInt(lblId.Text)
        s.chargeunitmeasurename = txtchargeunitmeasure.Text.ToUpper.Trim

        If s.editchargeunitmeasure = True Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If
        lvResults.Enabled = True
        worker.Start()
        cleaner()
        pnlMain.Enabled = False

        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    Private Sub deleteInfo()
        Try
            Dim d As New chargeunitmeasure(0, "")
            d.chargeunitmeasureid = CInt(lblId.Text)
            ' The delete result is compared with 1, while add and edit return a Boolean.
            If d.deletechargeunitmeasure = 1 Then
                lblSaveResults.Text = "Delete Successful"
            Else
                lblSaveResults.Text = "Delete Unsuccessful"
            End If
            lvResults.Enabled = True
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            ' The list is reloaded after a delete, so the remaining units stay listed.
            select_chargeunitmeasure()
        Catch ex As Exception
            lblSaveResults.Text = "Delete Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Delete")
        End Try
    End Sub
    Private Sub cleaner()
        txtchargeunitmeasure.Text = ""
    End Sub
#End Region
    ''' <summary>
    ''' The button caption selects the action: Add and Edit only open the panel and switch to Save
    ''' or Update, which then write to the database. Every branch ends by reloading the list.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtchargeunitmeasure.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtchargeunitmeasure.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        select_chargeunitmeasure()
    End Sub

    ''' <summary>
    ''' Clears both result labels and stops itself, so each `worker.Start()` gives exactly one
    ''' clearing.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' Only the "E&amp;xit" caption closes the form; any other caption, such as Cancel, abandons
    ''' the edit and returns to Add mode.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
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

    ''' <summary>
    ''' Stops itself on its first tick.
    ''' </summary>
    Private Sub tmrSearcher_Tick(sender As Object, e As EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    ''' <summary>
    ''' `SelectedItems(0)` throws when no row is selected, and the empty Catch turns such a click
    ''' into a no-op. The form moves to Edit mode, but the panel stays disabled until Edit is
    ''' pressed.
    ''' </summary>
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Try

            With lvResults.SelectedItems(0)
                txtchargeunitmeasure.Text = .Text
                lblId.Text = .SubItems.Item(1).Text
            End With

            btnDelete.Enabled = True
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
    ''' A double-click skips the Edit step and opens the panel directly in Update mode.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtchargeunitmeasure.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Fills the list on load; any failure is ignored and leaves the list empty.
    ''' </summary>
    Private Sub UIchargeunitmeasure_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            select_chargeunitmeasure()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_chargeunitmeasure()
        Catch ex As Exception

        End Try
    End Sub
End Class
