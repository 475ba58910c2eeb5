' Maintains shipping agents through one form whose buttons change role by caption. btnAdd moves
' from Add to Save, or from Edit to Update, and btnExit switches between Exit and Cancel. Every
' handler decides what to do by reading those captions. Data flows from the text fields through
' fromFields into a shippingagent call, then fill_Listview reloads the list and reset returns the
' form to browse mode. The worker timer is restarted after each action, and its tick clears both
' status labels, so every result message shows only until the next tick.
Imports LansaVex
''' <summary>
''' Lists, adds, edits and deletes agents (shippingagent). Name, city and country are required.
''' A saved name is left in NewBillofLading for the calling form to pick up.
''' </summary>
Public Class AddAgent

    ''' <summary>
    ''' Refuses empty required fields with a message, as the neighbouring Add forms do.
    ''' </summary>
    Private Function checkRequired() As Boolean
        ' Trim makes a field holding only spaces count as empty.
        If txtname.Text.Trim = "" Then
            MsgBox("Please enter the agent's name", MsgBoxStyle.Exclamation, "Value Required")
            txtname.Focus()
            Return False
        End If
        If txtCity.Text.Trim = "" Then
            MsgBox("Please enter city", MsgBoxStyle.Exclamation, "Value Required")
            txtCity.Focus()
            Return False
        End If
        If cboCountry.Text.Trim = "" Then
            MsgBox("Please select country", MsgBoxStyle.Exclamation, "Value Required")
            cboCountry.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Builds the record from the fields; the id comes from lblId, which is 0 for a new record.
    ''' </summary>
    Private Function fromFields() As shippingagent
        ' lblId must always hold integer text; cleaner writes "0" and lvResults_Click writes the
        ' stored id, otherwise CInt throws and the caller's Catch shows the message.
        Return New shippingagent(CInt(lblId.Text), txtname.Text.Trim, txtAddress.Text, txtCity.Text, txtEmail.Text, txtPhone.Text, txtFax.Text, txtIataCode.Text, cboCountry.Text)
    End Function
    Private Sub saveInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As shippingagent = fromFields()

            ' On success the upper-cased name is left in the shared NewBillofLading value for the
            ' calling form to read.
            If (c.addshippingagent) Then
                lblSaveResults.Text = "Save Successful"
                NewBillofLading = c.name.ToUpper
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                ' On failure the method leaves before reset, so the typed values and the Save
                ' caption stay and the user can correct and retry.
                worker.Start()
                Exit Sub
            End If
            fill_Listview(c.name)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub updateInfo()
        If Not checkRequired() Then Exit Sub
        Try
            Dim c As shippingagent = fromFields()
            ' Unlike saveInfo, this refreshes and resets whether or not the update succeeded, so a
            ' failed edit discards the typed values.
            If (c.editshippingagent) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            fill_Listview(c.name)
            reset()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub deleteInfo()
        Dim c As shippingagent = fromFields()
        ' A result of 0 is treated as nothing deleted; any other number counts as success.
        If c.deleteshippingagent = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        ' A single space is the same value the Load handler uses to fill the full list.
        fill_Listview(" ")
        reset()
    End Sub
    Private Sub fill_Listview(ByVal value As String)
        Dim i As Integer = 0
        lvResults.Items.Clear()
        Try
            ' A blank search is sent as one space rather than an empty string, and a Nothing
            ' result becomes an empty list so the loop and count still run.
            Dim tlist As ArrayList = New shippingagent().searchshippingagent(IIf(value.Trim = "", " ", value))
            If tlist Is Nothing Then tlist = New ArrayList
            For Each c As shippingagent In tlist
                Dim lv1 As New ListViewItem(c.name)
                lv1.SubItems.Add(c.iatacode)
                lv1.SubItems.Add(c.city)
                lv1.SubItems.Add(c.country)
                lv1.Tag = c
                lvResults.Items.Add(lv1)
                i += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' The count gives the label, for example 0 → "0 Records Found", 1 → "1 Record Found", 3 →
        ' "3 Records Found". If the search throws, only the rows added before the failure are
        ' counted.
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub cleaner()
        txtname.Text = ""
        txtAddress.Text = ""
        txtCity.Text = ""
        cboCountry.Text = ""
        txtPhone.Text = ""
        txtFax.Text = ""
        txtEmail.Text = ""
        txtIataCode.Text = ""
        ' Resetting lblId to "0" marks the fields as a new record for fromFields.
        lblId.Text = "0"
    End Sub
    Private Sub reset()
        cleaner()
        ' Disabling the panel makes the fields read-only until Add or Edit is pressed again.
        pnAgents.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvResults.Enabled = True
        txtSearcher.Enabled = True
        btnLoadAll.Enabled = True
        worker.Start()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The captions, including the ampersand access-key marker, are the state. Editing any
        ' caption text here without also changing the matching Case and btnExit test breaks the
        ' flow.
        Select Case btnAdd.Text
            Case "&Add"
                cleaner()
                pnAgents.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtSearcher.Enabled = False
                btnLoadAll.Enabled = False
                txtname.Focus()
            ' Edit is reached only after lvResults_Click has loaded a row, so the fields already
            ' hold that record's values and id.
            Case "&Edit"
                pnAgents.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtname.Focus()
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' In Add or Edit mode the same button acts as Cancel and only returns the form to browse
        ' mode.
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
        ' Tag is typed Object, so this assignment relies on late binding to convert it back to
        ' shippingagent.
        Dim c As shippingagent = lvResults.SelectedItems(0).Tag
        txtname.Text = c.name
        txtAddress.Text = c.address
        txtCity.Text = c.city
        cboCountry.Text = c.country
        txtPhone.Text = c.phone
        txtFax.Text = c.fax
        txtEmail.Text = c.email
        txtIataCode.Text = c.iatacode
        lblId.Text = c.shippingagentid.ToString
        ' As in AddPort, only the Admin and Accounts groups may delete.
        btnDelete.Enabled = UserGroup = "Admin" Or UserGroup = "Accounts"
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        fill_Listview(txtSearcher.Text.Trim)
    End Sub
    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        If e.KeyCode = Keys.Enter Then btnLoadAll.PerformClick()
    End Sub
    ''' <summary>
    ''' Stopping here makes the timer one-shot: each Start clears the labels once, one interval
    ''' later.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub AddAgent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim loadit As New loadsticombos
        loadit.loadcountries(cboCountry)
        ' Countries are loaded before the list, so the combo box is ready before any row can be
        ' clicked.
        fill_Listview(" ")

    End Sub

End Class
