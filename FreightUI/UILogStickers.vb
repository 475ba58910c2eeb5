' A Windows form for listing, adding, renaming and deleting stickers through the logsticker class.
' The caption of btnAdd holds the form's mode: "&Add" becomes "&Save", and selecting a row sets
' "&Edit", which becomes "&Update". btnAdd_Click dispatches on that caption, and btnExit switches
' between Exit and Cancel in the same way. lblId carries the selected record's id from
' lvResults_Click to updateInfo and deleteInfo. Most actions reload the list with
' select_LogSticker and start the worker timer, whose tick clears the status labels and stops the
' timer.
Imports LansaVex
Public Class UILogStickers
    ''' <summary>
    ''' Shows or clears the error icon beside the text box but returns no result, so every caller
    ''' checks the text again itself.
    ''' </summary>
    Private Sub myerrors()
        If Me.txtLogSticker.Text = "" Then
            ErrorProvider1.SetError(txtLogSticker, "Please enter track event")
            Return
        Else
            ErrorProvider1.SetError(txtLogSticker, "")
        End If
    End Sub

    ''' <summary>
    ''' Called only in "&amp;Save" mode. On success it returns the form to browse mode: panel
    ''' locked, list enabled, captions reset.
    ''' </summary>
    Private Sub saveInfo()
        Try
            myerrors()
            If Me.txtLogSticker.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Return
            End If

            ' The name is upper-cased before saving, so "pallet" is stored as "PALLET".
            Dim logsticker As New logsticker(0, "")
            logsticker.stickerName = txtLogSticker.Text.ToUpper
            If logsticker.addsticker = True Then
                lblSaveResults.Text = "Save Successful"
                cleaner()
                pnlMain.Enabled = False
                Me.lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' The timer starts after both success and failure, so either message clears on the
            ' next tick. The exception path does not start it.
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Unsuccessful")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds lvResults from logsticker.selectsticker. The list is cleared first, so a Nothing
    ''' result leaves it empty with no count shown.
    ''' </summary>
    Private Sub select_LogSticker()
        Try
            Dim counter As Integer
            counter = 0
            Dim logsticker As New logsticker(0, "")
            lvResults.Items.Clear()

            Dim lista As ArrayList = logsticker.selectsticker
            If lista Is Nothing Then Exit Sub
            For Each d As logsticker In lista
                ' Each row shows the name with image index 173 and keeps the id in sub-item 1,
                ' which lvResults_Click reads back into lblId.
                Dim itmx As New ListViewItem(d.stickerName.ToString, 173)
                itmx.SubItems.Add(d.stickerid.ToString)

                lvResults.Items.Add(itmx)
                counter = counter + 1
            Next
            ' The count picks singular or plural: 1 gives "1 Record Found" and 0 gives "0 Records
            ' Found".
            If counter = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = counter & " Records Found"
            End If
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Load Unsuccessful")
        End Try
    End Sub

    ''' <summary>
    ''' Sends the id in lblId and the upper-cased text as the new name, so a row must have been
    ''' selected first to fill lblId.
    ''' </summary>
    Private Sub updateInfo()
        Try
            myerrors()
            If Me.txtLogSticker.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Return
            End If

            Dim logsticker As New logsticker(0, "")
            logsticker.stickerid = Me.lblId.Text
            logsticker.stickerName = txtLogSticker.Text.ToUpper
            If logsticker.editsticker = True Then
                lblSaveResults.Text = "Update Successful"
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            ' The list is re-enabled whether or not the update succeeded, unlike in saveInfo.
            Me.lvResults.Enabled = True
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Update Unsuccessful")
        End Try
    End Sub

    Private Sub deleteInfo()
        Try
            Dim logsticker As New logsticker(0, "")
            logsticker.stickerid = Me.lblId.Text
            ' Success here means a return value of exactly 1.
            If logsticker.deletesticker = 1 Then
                lblSaveResults.Text = "Delete Successful"
                ' The list is reloaded here because btnDelete_Click does not reload it itself.
                select_LogSticker()
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                Me.lvResults.Enabled = True
            Else
                lblSaveResults.Text = "Delete Unsuccessful"
            End If
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Delete Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Delete Unsuccessful")
        End Try
    End Sub

    Private Sub cleaner()
        Me.txtLogSticker.Text = ""
    End Sub

    ''' <summary>
    ''' Add and Edit unlock the panel and lock the list for input, while Update and Save write the
    ''' record.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtLogSticker.Focus()
                btnExit.Text = "&Cancel"
                Me.lvResults.Enabled = False

            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtLogSticker.Focus()
                btnExit.Text = "&Cancel"
                Me.lvResults.Enabled = False

            Case "&Update"
                updateInfo()

            Case "&Save"
                saveInfo()

        End Select
        ' The reload runs in every mode, even after a failed or rejected save.
        select_LogSticker()
    End Sub

    ''' <summary>
    ''' Status messages stay visible only until the first tick after worker.Start.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Select Case on a Boolean: True closes the form, and any other caption cancels editing.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
                Return

            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                Me.lvResults.Enabled = True
                btnDelete.Enabled = False

        End Select
        select_LogSticker()
    End Sub

    ''' <summary>
    ''' This timer's only handler stops it again.
    ''' </summary>
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' SelectedItems(0) throws when no row is selected. The empty Catch turns a click on
            ' blank space into a no-op.
            Dim li As ListViewItem = lvResults.SelectedItems(0)

            txtLogSticker.Text = li.Text
            lblId.Text = li.SubItems(1).Text
            li = Nothing
            btnDelete.Enabled = True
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
    ''' Jumps straight to Update mode. It relies on lvResults_Click having already filled the text
    ''' box and lblId.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtLogSticker.Focus()
            btnExit.Text = "&Cancel"
            Me.lvResults.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The list is populated on load. Any error is swallowed, though select_LogSticker reports its
    ''' own errors.
    ''' </summary>
    Private Sub UILogSticker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            select_LogSticker()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the full list on demand.
    ''' </summary>
    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_LogSticker()
        Catch ex As Exception

        End Try
    End Sub


End Class
