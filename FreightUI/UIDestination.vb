' Windows form for listing destinations with their 20 ft and 40 ft rates, and for adding, editing,
' deleting and searching them. The captions of btnAdd and btnExit act as the form's mode ("&Add",
' "&Edit", "&Save", "&Update", "E&xit", "&Cancel"), so every path that ends an edit sets them back
' to "&Add" and "E&xit". Records go from the destination class into _ar, and fill_Listview then
' draws _ar into lvResults. A list click copies a row into the edit boxes and lblId for later
' update or delete. The worker timer clears the status labels shortly after each action.
Imports LansaVex
Public Class UIDestination

    ''' <summary>
    ''' Holds the last list returned by selectdestination or searchdestination; fill_Listview reads
    ''' it and draws nothing when it is Nothing.
    ''' </summary>
    Private _ar As ArrayList
    ''' <summary>
    ''' Used only for the select and search calls; save, update and delete each build a fresh
    ''' destination instead.
    ''' </summary>
    Dim cat As New destination(0, "", 0, 0)

    Private Sub UIDestination_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call selectAll()
    End Sub
    Private Sub saveInfo()
        ' Error icons are set before the empty-name check, so they still show when the save stops
        ' here.
        Call myerrors()

        If txtDestinationName.Text = "" Then
            MessageBox.Show("Please enter value", "Value Required")
            Exit Sub
        End If
        Dim dest As New LansaVex.destination(0, "", 0, 0)
        dest.destinationName = txtDestinationName.Text
        dest.destinationRate = txt20FtRate.Text
        dest.destination40Rate = txt40FtRate.Text
        If dest.adddestination() = True Then
            lblSaveResults.Text = "Save Successful"
        Else
            lblSaveResults.Text = "Save Unsuccessful"
        End If
        ' Reload the list, start the worker so the status text clears later, then reset the boxes
        ' and return to browse mode.
        Call selectAll()
        worker.Start()
        Call cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        txtSearcher.Enabled = True
        lvResults.Enabled = True
        btnLoadAll.Enabled = True
        btnDelete.Enabled = False
    End Sub
    Private Sub updateInfo()
        Call myerrors()
        If txtDestinationName.Text = "" Then
            MessageBox.Show("Please enter value", "Value Required")
            Exit Sub
        End If
        Dim dest As New LansaVex.destination(0, "", 0, 0)
        ' lblId holds the ID that lvResults_Click copied from the row's fourth column; CInt throws
        ' on an empty or non-numeric label, and updateInfo has no Try.
        dest.destinationID = CInt(lblId.Text)
        dest.destinationName = txtDestinationName.Text
        dest.destinationRate = txt20FtRate.Text
        dest.destination40Rate = txt40FtRate.Text
        If dest.editdestination() = True Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If
        txtSearcher.Enabled = True
        lvResults.Enabled = True
        btnLoadAll.Enabled = True

        Call selectAll()
        worker.Start()
        Call cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub
    Private Sub selectAll()
        _ar = cat.selectdestination

        Call fill_Listview()
    End Sub
    Private Sub fill_Listview()
        Try
            ' cnt picks the label wording: one row gives "1 Record Found", three give "3 Records
            ' Found", none gives "0 Records Found".
            Dim cnt As Integer = 0
            Dim dest As LansaVex.destination
            lvResults.Items.Clear()
            If _ar Is Nothing = False Then
                For Each dest In _ar
                    Dim lst As New ListViewItem(dest.destinationName.ToString)
                    lst.SubItems.Add(dest.destinationRate)
                    lst.SubItems.Add(dest.destination40Rate)
                    ' The ID goes in subitem index 3, which lvResults_Click reads back into lblId.
                    lst.SubItems.Add(dest.destinationID)
                    lst.Tag = dest
                    lvResults.Items.Add(lst)
                    cnt += 1
                Next

                If cnt = 1 Then
                    lblResults.Text = 1 & " Record Found"
                Else
                    lblResults.Text = cnt & " Records Found"
                End If
                worker.Start()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub deleteInfo()
        Dim dest As New LansaVex.destination(0, "", 0, 0)
        dest.destinationID = CInt(lblId.Text)
        ' A return of zero is treated as failure, and any other value as success.
        If dest.deletedestination() = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        txtSearcher.Enabled = True
        lvResults.Enabled = True
        btnLoadAll.Enabled = True
        Call cleaner()

        Call selectAll()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False

    End Sub
    Private Sub cleaner()
        txtDestinationName.Text = ""
        ' Rates reset to 1 rather than to empty text.
        txt20FtRate.Text = 1
        txt40FtRate.Text = 1
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' "&Add" and "&Edit" only open pnlMain and lock the list and search, while "&Save" and
        ' "&Update" commit through saveInfo or updateInfo.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtDestinationName.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                btnLoadAll.Enabled = False
                txtSearcher.Enabled = False
                lblSaveResults.Text = ""
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtDestinationName.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                btnLoadAll.Enabled = False
                txtSearcher.Enabled = False
            Case "&Update"
                Call updateInfo()
            Case "&Save"
                Call saveInfo()
        End Select
    End Sub
    ''' <summary>
    ''' Fires once per Start, then stops itself after clearing both labels.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Closes the form only when the caption is "E&xit"; otherwise it acts as Cancel, clearing
        ' the boxes and restoring browse mode without saving.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                txtSearcher.Enabled = True
                lvResults.Enabled = True
                btnLoadAll.Enabled = True
                btnDelete.Enabled = False
        End Select

    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs)
        txtSearcher.Text = ""
        lvResults.Items.Clear()
        txtSearcher.Focus()
    End Sub
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Try
            Dim objLVI As ListViewItem
            ' SelectedItems(0) throws when no row is selected, and the Catch ignores it, so the
            ' click changes nothing.
            objLVI = lvResults.SelectedItems(0)
            txtDestinationName.Text = objLVI.Text
            txt20FtRate.Text = objLVI.SubItems(1).Text
            txt40FtRate.Text = objLVI.SubItems(2).Text

            lblId.Text = objLVI.SubItems(3).Text
            objLVI = Nothing

            ' Delete is enabled only for the "Admin" and "Accounts" groups; other users still get
            ' the edit caption below.
            If UserGroup = "Admin" Or UserGroup = "Accounts" Then
                btnDelete.Enabled = True
            End If

            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' A destination named "none", in any letter case, is refused deletion.
        If txtDestinationName.Text.ToLower = "none" Then
            MsgBox("Cannot be deleted", vbCritical, "Delete")
        Else
            If MsgBox("Are you sure you want to delete the selected record", vbQuestion + vbYesNo, "Deletion Confirmation") = vbYes Then
                Try
                    Call deleteInfo()
                    worker.Start()
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Goes straight to "&amp;Update" mode, skipping the "&amp;Edit" step that a single click and
    ''' btnAdd would take.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtDestinationName.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
            btnLoadAll.Enabled = False
            txtSearcher.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub page_reload_Tick(sender As Object, e As EventArgs) Handles page_reload.Tick

    End Sub
    Private Sub btnLoadAll_Click_1(sender As Object, e As EventArgs) Handles btnLoadAll.Click
        ' Searching needs at least three characters, so "abc" already searches; shorter text shows
        ' the hint and reloads the full list.
        If txtSearcher.Text = "" Or txtSearcher.Text.Length < 3 Then
            lblSaveResults.Text = "Please enter destination detail to search, > 3 x'ters"
            worker.Start()
            Call selectAll()
        Else
            _ar = cat.searchdestination(txtSearcher.Text)
            Call fill_Listview()
        End If

    End Sub

    ''' <summary>
    ''' Only the name and 40 ft rate boxes are checked; setting "" removes an earlier error icon.
    ''' </summary>
    Private Sub myerrors()
        If txtDestinationName.Text = "" Then
            ErrorProvider1.SetError(txtDestinationName, "Please Enter  name")
        Else
            ErrorProvider1.SetError(txtDestinationName, "")
        End If
        If txt40FtRate.Text = "" Then
            ErrorProvider1.SetError(txt40FtRate, "Please Rate")
        Else
            ErrorProvider1.SetError(txt40FtRate, "")
        End If
    End Sub

    Private Sub txtSearcher_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearcher.KeyUp
        ' Enter runs the same search path as clicking btnLoadAll.
        If e.KeyCode = Keys.Enter Then
            Call btnLoadAll.PerformClick()
        End If
    End Sub
End Class
