' Maintains the income tax bands, each a salary ceiling with a percent, in a list view backed by
' the incometaxrate class. Load fills the list, and clicking a row copies its record into the
' fields and lblId. The btnAdd caption then steps through Add to Save, or Edit to Update, and
' calls saveInfo or updateInfo, while btnExit either closes the form or cancels through reset.
' Each save, update and delete builds its record through fromFields, then reloads the list and
' resets the form, except after a failed save. The worker timer clears the status and count labels
' on its first tick.
Imports LansaVex
''' <summary>
''' Lists, adds, edits and deletes the payroll income tax bands: the percent charged on salary up
''' to each ceiling. The btnAdd and btnExit captions hold the form's mode, as in AddPort.
''' </summary>
Public Class IncomeTaxRates

    ''' <summary>
    ''' Refuses empty required fields with a message, as the neighbouring Add forms do.
    ''' </summary>
    Private Function checkRequired() As Boolean
        ' Trim makes an all-space entry count as empty, and the first empty field gets focus so
        ' the second check is not reached.
        If txtSalaryUpto.Text.Trim = "" Then
            MsgBox("Please enter the salary ceiling", MsgBoxStyle.Exclamation, "Value Required")
            txtSalaryUpto.Focus()
            Return False
        End If
        If txtPercent.Text.Trim = "" Then
            MsgBox("Please enter the percent", MsgBoxStyle.Exclamation, "Value Required")
            txtPercent.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Builds the record from the fields; the id comes from lblId, which is 0 for a new record.
    ''' </summary>
    Private Function fromFields() As incometaxrate
        ' checkRequired only tests for presence, so text such as "abc" reaches here; it is
        ' replaced by "0" in the box itself, and the band is built with that 0.
        If Not IsNumeric(txtSalaryUpto.Text) Then txtSalaryUpto.Text = "0"
        If Not IsNumeric(txtPercent.Text) Then txtPercent.Text = "0"
        Return New incometaxrate(CInt(lblId.Text), CDec(txtSalaryUpto.Text), CDec(txtPercent.Text))
    End Function
    Private Sub saveInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As incometaxrate = fromFields()

            If (c.addincometaxrate) Then
                lblSaveResults.Text = "Save Successful"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                ' A failed save keeps the form in Save mode with its fields filled, so the user
                ' can correct them and retry; the timer only clears the message.
                worker.Start()
                Exit Sub
            End If
            fill_Listview(" ")
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub updateInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As incometaxrate = fromFields()
            If (c.editincometaxrate) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            ' Unlike saveInfo, the list is reloaded and the form reset whether or not the update
            ' succeeded.
            fill_Listview(" ")
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub deleteInfo()
        ' No Try here: an exception from fromFields or the delete call is caught in
        ' btnDelete_Click. A return of 0 counts as nothing deleted, and any other value as
        ' success.
        Dim c As incometaxrate = fromFields()
        If c.deleteincometaxrate = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        fill_Listview(" ")
        reset()
    End Sub
    Private Sub fill_Listview(ByVal value As String)
        Dim i As Integer = 0
        lvResults.Items.Clear()
        Try
            Dim tlist As ArrayList = New incometaxrate().selectincometaxrate()
            ' A Nothing result is treated as an empty list, which reports "0 Records Found".
            If tlist Is Nothing Then tlist = New ArrayList
            For Each c As incometaxrate In tlist
                ' N2 gives two decimals with group separators; in an English culture, 12500 shows
                ' as 12,500.00.
                Dim lv1 As New ListViewItem(c.salaryupto.ToString("N2"))
                lv1.SubItems.Add(c.incomepercent.ToString)
                ' The Tag holds the whole record, so lvResults_Click can refill the fields and
                ' lblId without a lookup.
                lv1.Tag = c
                lvResults.Items.Add(lv1)
                i += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' i counts only the rows actually added, so an exception midway reports those. A count of
        ' 1 gets the singular wording, while 0 and larger counts get the plural.
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub cleaner()
        txtSalaryUpto.Text = ""
        txtPercent.Text = ""
        lblId.Text = "0"
    End Sub
    Private Sub reset()
        cleaner()
        ' Disabling the panel keeps the fields read-only until Add or Edit is pressed.
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvResults.Enabled = True
        worker.Start()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                ' cleaner sets lblId to 0, so fromFields builds a new record for saveInfo.
                cleaner()
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtSalaryUpto.Focus()
            ' This caption is set only by lvResults_Click, so the fields already hold the clicked
            ' record and lblId keeps its id for updateInfo.
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtSalaryUpto.Focus()
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        If btnExit.Text = "E&xit" Then
            Me.Close()
        Else
            reset()
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", vbYesNo + vbQuestion, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Try
                deleteInfo()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Shows the clicked row in the fields; the row's record is kept in its Tag.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        ' fill_Listview set each row's Tag, so every row carries an incometaxrate.
        Dim c As incometaxrate = lvResults.SelectedItems(0).Tag
        txtSalaryUpto.Text = c.salaryupto.ToString
        txtPercent.Text = c.incomepercent.ToString
        lblId.Text = c.incometaxid.ToString
        ' As in AddPort, only the Admin and Accounts groups may delete.
        btnDelete.Enabled = UserGroup = "Admin" Or UserGroup = "Accounts"
        ' The panel stays disabled here; only pressing Edit unlocks it.
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub IncomeTaxRates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        fill_Listview(" ")

    End Sub

End Class
