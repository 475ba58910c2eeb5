' Provides a Windows Forms screen for searching, adding, editing and deleting ports through the
' port class. The caption of btnAdd acts as the mode: Add leads to Save, which calls saveInfo, and
' a list selection sets Edit, which leads to Update, which calls updateInfo. The btnExit caption
' likewise switches between closing the form and cancelling. Every save, update, delete or search
' starts the worker timer, whose single tick clears the status labels. cleaner and the shared
' reset steps return the form to its browse state after each action.
Imports LansaVex

Public Class AddPort
    Private Sub saveInfo()
        ' myerrors runs first, so error icons mark each empty required field before the message
        ' box appears.
        myerrors()
        If txtCity.Text = "" Or txtname.Text = "" Or cboCountry.Text = "" Then
            MessageBox.Show("Please enter value", "Value Required")
            Exit Sub
        End If
        Dim c As New port(0, "", "", "", "")

        c.name = txtname.Text.ToUpper
        ' The upper-cased name is also stored in the shared NewBillofLading value, so code
        ' elsewhere can see the port just added.
        NewBillofLading = txtname.Text.ToUpper
        c.code = txtCode.Text.ToUpper
        c.city = txtCity.Text.ToUpper
        c.country = cboCountry.Text

        ' Only the result label changes on failure; the form is still cleared and reset below.
        If (c.addport) Then
            lblSaveResults.Text = "Save Successful"
        Else
            lblSaveResults.Text = "Save Unsuccessful"
        End If
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        txtSearcher.Enabled = True
        lvResults.Enabled = True
        btnLoadAll.Enabled = True
        btnDelete.Enabled = False
    End Sub
    Private Sub updateInfo()
        myerrors()
        If txtCity.Text = "" Or txtname.Text = "" Or cboCountry.Text = "" Then
            MessageBox.Show("Please enter value", "Value Required")
            Exit Sub
        End If
        Dim c As New port(0, "", "", "", "")
        ' lblId holds the port id that lvResults_Click copied from the selected row's last column.
        c.portid = lblId.Text
        ' Unlike saveInfo, the values are sent as typed, without upper-casing.
        c.name = txtname.Text
        c.city = txtCity.Text
        c.country = cboCountry.Text
        c.code = txtCode.Text
        If (c.editport) Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If
        txtSearcher.Enabled = True
        lvResults.Enabled = True
        btnLoadAll.Enabled = True
        ' The list is reloaded with a search on the edited name, so the updated row is shown.
        fill_Listview(txtname.Text)
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub
    Private Sub fill_Listview(ByVal value As String)
        Dim i As Integer = 0
        Dim tlist As New ArrayList
        Dim exec As New port(0, "", "", "", "")
        lvResults.Items.Clear()

        ' An empty search is turned into a single space before it is passed to searchport; the
        ' Load All button sends the same value.
        If value = "" Then
            value = " "
        Else
            value = value
        End If

        tlist = exec.searchport(value)
        ' Column order is name, code, city, country, id, and lvResults_Click reads the sub-items
        ' by these indexes (1 to 4).
        For Each c As port In tlist
            Dim lv1 As New ListViewItem(c.name.ToString)

            lv1.SubItems.Add(c.code)
            lv1.SubItems.Add(c.city)
            lv1.SubItems.Add(c.country.ToString)
            lv1.SubItems.Add(c.portid.ToString)
            lv1.Tag = c
            lvResults.Items.Add(lv1)
            i += 1
        Next
        ' The count picks singular or plural: one match gives "1 Record Found", and three matches
        ' or none give "3 Records Found" or "0 Records Found".
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub deleteInfo()
        Dim c As New port(0, "", "", "", "")
        c.portid = lblId.Text
        ' A return of 0 from deleteport is treated as failure, and any other value as success.
        If c.deleteport = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        txtSearcher.Enabled = True
        lvResults.Enabled = True
        btnLoadAll.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded with the current search after a delete, so the remaining ports stay
        ' listed.
        fill_Listview(txtSearcher.Text)
    End Sub
    Private Sub cleaner()
        txtname.Text = ""
        txtCode.Text = ""
        txtCity.Text = ""
        ' The country items are cleared and reloaded, which also resets the selected country text.
        cboCountry.Items.Clear()
        txtCode.Text = ""
        Dim c As New loadsticombos
        c.loadcountries(cboCountry)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The cases compare the full captions, including the ampersand, so any change to a caption
        ' elsewhere must match these strings.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtname.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                btnLoadAll.Enabled = False
                txtSearcher.Enabled = False
                lblSaveResults.Text = ""
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtname.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                btnLoadAll.Enabled = False
                txtSearcher.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    ''' <summary>
    ''' Runs once per start of the worker timer and stops it again, so status messages disappear
    ''' after one interval.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Only the "E&xit" caption closes the form; any other caption means the form is in Add or
        ' Edit mode, and the button cancels it.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                txtSearcher.Enabled = True
                lvResults.Enabled = True
                btnLoadAll.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtSearcher.Text = ""
        lvResults.Items.Clear()
        txtSearcher.Focus()
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fill_Listview(" ")
    End Sub
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            txtCity.Visible = True
            ' SelectedItems(0) throws when no row is selected, and the empty Catch ignores that
            ' case.
            With lvResults.SelectedItems(0)
                txtname.Text = .Text
                txtCode.Text = .SubItems.Item(1).Text
                txtCity.Text = .SubItems.Item(2).Text
                cboCountry.Text = .SubItems.Item(3).Text
                lblId.Text = .SubItems.Item(4).Text
            End With
            ' Only users in the Admin or Accounts group get the Delete button enabled.
            If UserGroup = "Admin" Or UserGroup = "Accounts" Then
                btnDelete.Enabled = True
            End If
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' A port named "none", in any letter case, cannot be deleted.
        If txtname.Text.ToLower = "none" Then
            MsgBox("Cannot be deleted", MsgBoxStyle.Critical, "Delete")
            Exit Sub
        End If
        If MsgBox("Are you sure you want to delete the selected record", vbYesNo + vbQuestion, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Try
                deleteInfo()
                worker.Start()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Delete Unsuccessful")
            End Try
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Goes straight to Update mode; the single click before it has already filled the fields from
    ''' the row.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtname.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
            btnLoadAll.Enabled = False
            txtSearcher.Enabled = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub page_reload_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles page_reload.Tick
    End Sub
    Private Sub btnLoadAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        ' Searches need at least three characters: "ab" shows the prompt and starts the timer, and
        ' "abc" runs fill_Listview.
        If (txtSearcher.Text = "" Or txtSearcher.Text.Length < 3) Then
            lblSaveResults.Text = "Please enter port detail to search, > 3 x'ters"
            worker.Start()
        Else
            fill_Listview(txtSearcher.Text)
        End If
    End Sub
    ''' <summary>
    ''' The country list is filled when the form loads, before the user can pick from it.
    ''' </summary>
    Private Sub Addports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim loadit As New loadsticombos
        loadit.loadcountries(cboCountry)
    End Sub
    Private Sub myerrors()
        If txtname.Text = "" Then
            ErrorProvider1.SetError(txtname, "Please Enter Agents company name")
        Else
            ErrorProvider1.SetError(txtname, "")
        End If
        If txtCity.Text = "" Then
            ErrorProvider1.SetError(txtCity, "Please enter city")
        Else
            ErrorProvider1.SetError(txtCity, "")
        End If

        If cboCountry.Text = "" Then
            ErrorProvider1.SetError(cboCountry, "Please select country")
        Else
            ErrorProvider1.SetError(cboCountry, "")
        End If
    End Sub
    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        ' Enter in the search box runs the same length check and search as the Load All button.
        If e.KeyCode = Keys.Enter Then
            Me.btnLoadAll.PerformClick()
        End If
    End Sub

    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        ' Every change to the name overwrites both city and code with the same text, so those
        ' fields must be edited after the name.
        txtCity.Text = txtname.Text
        txtCode.Text = txtname.Text
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The merge form opens modally, so this form waits until it is closed.
        UIMergePorts.ShowDialog()
    End Sub
End Class
