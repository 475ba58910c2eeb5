''' <summary>
''' Maintains item categories (called container types in the messages) through a form that lists
''' them and lets the user add, edit and delete them with LansaVex.itemcategory. The btnAdd caption
''' works as a mode switch: Add goes to Save, Edit goes to Update, and btnExit shows Cancel while a
''' mode is open. lvResults_Click copies the clicked row's name and id into txtItemCategory and
''' lblId, and updateInfo and deleteInfo later read that id. After each change the list is reloaded
''' and the worker timer is started so that the status labels clear on its next tick.
''' </summary>
Public Class AddItemCategory
    ''' <summary>
    ''' Setting the error text to an empty string removes the error icon, so this method both raises
    ''' and clears the validation mark.
    ''' </summary>
    Private Sub myerrors()
        If txtItemCategory.Text = "" Then
            Me.ErrorProvider1.SetError(Me.txtItemCategory, "Please enter container type")
        Else
            Me.ErrorProvider1.SetError(Me.txtItemCategory, "")
        End If
    End Sub

    ''' <summary>
    ''' The form returns to browse mode whether additemcategory reports success or failure, but if
    ''' an exception is thrown it stays in Save mode with the typed text kept.
    ''' </summary>
    Private Sub saveInfo()
        Try
            myerrors()

            If txtItemCategory.Text = "" Then
                lblSaveResults.Text = "Please Enter Container Type"
            Else
                ' Only name is set before the add call, and the id passed to the constructor stays
                ' 0.
                Dim itcat As New LansaVex.itemcategory(0, "")

                itcat.name = txtItemCategory.Text

                If itcat.additemcategory() = True Then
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
            End If
        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Unsuccessful")
        End Try

    End Sub

    ''' <summary>
    ''' Each row shows the name with image index 173 and holds the id as subitem 1, which
    ''' lvResults_Click reads back. The counter ends equal to the number of rows, so 1 row gives "1
    ''' Record Found" and 0 rows gives "0 Records Found".
    ''' </summary>
    Private Sub select_itemcategory()
        Dim i As Integer = 0
        Dim l As ListViewItem
        Dim itemCatClass As New LansaVex.itemcategory(0, "")
        Dim coll As ArrayList

        lvResults.Items.Clear()

        coll = itemCatClass.selectitemcategory()

        For Each x As LansaVex.itemcategory In coll

            l = New ListViewItem(x.name.ToString, 173)
            l.SubItems.Add(x.itemcategoryid.ToString)

            lvResults.Items.Add(l)

            i = i + 1
        Next


        If i = 1 Then
            lblResults.Text = 1 & " Record Found"

        Else
            lblResults.Text = i & " Records Found"
        End If

        ' The count label is only shown until the worker's next tick clears it.
        worker.Start()

    End Sub

    Private Sub updateInfo()
        myerrors()
        If txtItemCategory.Text = "" Then
            lblSaveResults.Text = "Please Enter Container Type"
        Else
            Dim itcat As New LansaVex.itemcategory(0, "")
            ' CInt needs lblId to hold a numeric id, which lvResults_Click copies from the row's
            ' second column.
            itcat.itemcategoryid = CInt(lblId.Text)
            itcat.name = txtItemCategory.Text
            If itcat.edititemcategory() Then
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
            ' The delete button is disabled again because the edited row is no longer the active
            ' selection.
            btnDelete.Enabled = False
        End If

    End Sub

    Private Sub deleteInfo()
        Dim itemcat As New LansaVex.itemcategory(0, "")

        itemcat.itemcategoryid = CInt(lblId.Text)
        ' The success message is set only when the result equals 1. Any other result shows a
        ' failure message.
        If itemcat.deleteitemcategory() = 1 Then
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
        ' The list is reloaded after a delete, so the remaining categories stay listed.
        select_itemcategory()

    End Sub

    ''' <summary>
    ''' Only the text box is cleared, so lblId still holds the last selected id.
    ''' </summary>
    Private Sub cleaner()
        txtItemCategory.Text = ""
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The cases match the captions exactly, ampersand included, so a caption that changes
        ' elsewhere must change here as well.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtItemCategory.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtItemCategory.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Update"
                updateInfo()

            Case "&Save"
                saveInfo()
        End Select
        ' The list reloads after every case, including Add and Edit, which only open the panel.
        select_itemcategory()
    End Sub

    ''' <summary>
    ''' The timer clears both labels once and then stops itself, so each Start produces one delayed
    ''' clear.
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
            ' Any caption other than Exit, which means Cancel, discards the edit and returns to
            ' browse mode without saving.
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' SelectedItems(0) throws when nothing is selected, and the empty Catch leaves the
            ' form unchanged in that case.
            Dim kk As ListViewItem = lvResults.SelectedItems(0)
            txtItemCategory.Text = kk.Text
            lblId.Text = kk.SubItems(1).Text
            kk = Nothing
            btnDelete.Enabled = True
            ' Only the captions change here, and the panel stays disabled until btnAdd is pressed
            ' in Edit mode.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If


    End Sub

    ''' <summary>
    ''' A double-click goes straight to Update mode and relies on the Click that comes before it to
    ''' have filled the text and id.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtItemCategory.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Errors during the first load are ignored, which leaves the list empty.
    ''' </summary>
    Private Sub UIitemcategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            select_itemcategory()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_itemcategory()
        Catch ex As Exception

        End Try
    End Sub
End Class
