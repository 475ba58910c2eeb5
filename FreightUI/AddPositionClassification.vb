' Shows position classification records in a list and lets the user add, edit and delete them
' through one text box. The caption of btnAdd holds the form's mode: "&Add" and "&Edit" unlock
' pnlMain and turn the caption into "&Save" or "&Update", which then call saveInfo or updateInfo.
' The caption of btnExit likewise decides between closing and cancelling. Changes go through a
' positionclassification object, report in lblSaveResults, reset the buttons and reload lvResults.
' The worker timer clears the status labels on the first tick after it starts.
Imports LansaVex
Public Class AddPositionClassification


#Region "Private Methods"
    ''' <summary>
    ''' Blank text shows the error icon beside the text box, and any other text clears it by setting
    ''' an empty message.
    ''' </summary>
    Private Sub myerrors()
        If txtpositionclassification.Text.Trim = "" Then
            ErrorProvider1.SetError(Me.txtpositionclassification, "Please enter container type")
            Exit Sub
        End If
        ErrorProvider1.SetError(Me.txtpositionclassification, "")
    End Sub
    ''' <summary>
    ''' On blank input it exits before resetting, so the form stays in Save mode for the user to
    ''' correct. Otherwise the form goes back to Add mode whether or not the add succeeded.
    ''' </summary>
    Private Sub saveInfo()
        myerrors()
        If Me.txtpositionclassification.Text.Trim = "" Then
            lblSaveResults.Text = "Please Enter Container Type"
            Exit Sub
        Else
            Dim classification As New positionclassification(0, "")
            ' The name is stored upper-cased and trimmed, so "  crew " is saved as "CREW".
            classification.positionclassificationname = Me.txtpositionclassification.Text.ToUpper.Trim
            If (classification.addpositionclassification = True) Then
                Me.lblSaveResults.Text = "Save Successful"
            Else
                Me.lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' Starting worker makes the save result vanish on the next tick.
            Me.worker.Start()
            cleaner()
            Me.pnlMain.Enabled = False
            Me.lvResults.Enabled = True
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds lvResults from scratch. The name is the row text and the ID goes in sub-item 1,
    ''' which lvResults_Click reads back into lblId.
    ''' </summary>
    Private Sub select_positionclassification()
        Dim count As Integer = 0
        Dim classification As New positionclassification(0, "")
        lvResults.Items.Clear()
        Dim arrpositionclassification As ArrayList = classification.selectpositionclassifications()

        For Each classificationItem As positionclassification In arrpositionclassification

            Dim lvItem As New ListViewItem(CStr(classificationItem.positionclassificationname), 173)
            lvItem.SubItems.Add(CStr(classificationItem.positionclassificationid))
            Me.lvResults.Items.Add(lvItem)
            count += 1
        Next
        ' Picks singular wording for one row; zero gives "0 Records Found".
        If count = 1 Then
            Me.lblResults.Text = 1 & " Record Found"
        Else
            Me.lblResults.Text = count & " Records Found"
        End If

        ' The record count is also cleared on the next worker tick.
        Me.worker.Start()

    End Sub

    ''' <summary>
    ''' Needs lblId to hold the numeric ID written by lvResults_Click, because CInt converts it
    ''' here.
    ''' </summary>
    Private Sub updateInfo()
        myerrors()
        If Me.txtpositionclassification.Text.Trim = "" Then
            lblSaveResults.Text = "Please Enter Container Type"
            Exit Sub
        Else
            Dim classification As New positionclassification(0, "")
            classification.positionclassificationid = CInt(lblId.Text)
            classification.positionclassificationname = Me.txtpositionclassification.Text.ToUpper.Trim
            If (classification.editpositionclassification = True) Then
                Me.lblSaveResults.Text = "Update Successful"
            Else : Me.lblSaveResults.Text = "Update Unsuccessful"
            End If
            Me.lvResults.Enabled = True
            Me.worker.Start()
            cleaner()
            Me.pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub deleteInfo()
        Try
            Dim classification As New positionclassification(0, "")
            classification.positionclassificationid = CInt(lblId.Text)
            ' The delete result is an integer, and only 1 counts as success.
            If (classification.deletepositionclassification = 1) Then
                Me.lblSaveResults.Text = "Delete Successful"
            Else : Me.lblSaveResults.Text = "Delete Unsuccessful"
            End If
            Me.lvResults.Enabled = True
            cleaner()
            Me.pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            ' The list is reloaded after a delete, so the remaining records stay listed.
            Me.select_positionclassification()

        Catch ex As Exception
            ' If the conversion or the delete throws, the list is not reloaded and the buttons
            ' keep their current state.
            Me.lblSaveResults.Text = "Delete Unsuccessful"
            MsgBox("Delete Unsuccessful: " & ex.Message, MsgBoxStyle.Exclamation, "Delete")

        End Try

    End Sub
    Private Sub cleaner()
        txtpositionclassification.Text = ""
    End Sub

#End Region
#Region "Interface"
    ''' <summary>
    ''' Entering a mode only unlocks the panel, while the second press performs the save or update.
    ''' Every case ends by reloading the list, including the first press of Add.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case Me.btnAdd.Text
            Case "&Add"
                Me.pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                Me.txtpositionclassification.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.lvResults.Enabled = False
            Case "&Edit"
                Me.pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                Me.txtpositionclassification.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.lvResults.Enabled = False
            Case "&Update"
                Me.updateInfo()
            Case "&Save"
                Me.saveInfo()
        End Select
        select_positionclassification()
    End Sub


    ''' <summary>
    ''' One-shot: clears both labels and stops until the next Start.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        Me.lblSaveResults.Text = ""
        Me.lblResults.Text = ""
        Me.worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' Any caption other than "E&xit" (in practice "&Cancel") drops the edit without saving and
        ' returns the form to Add mode.
        Select Case btnExit.Text

            Case "E&xit"
                Me.Close()
                Exit Select
            Case Else
                cleaner()
                Me.pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                Me.lvResults.Enabled = True
                Me.btnDelete.Enabled = False
        End Select

    End Sub
    ''' <summary>
    ''' Only stops itself; it does nothing else on the form.
    ''' </summary>
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        Me.tmrSearcher.Stop()
    End Sub
    ''' <summary>
    ''' Copies the selected row into the text box and lblId and arms Edit mode, while the panel
    ''' stays locked until Edit is pressed. With nothing selected, SelectedItems(0) throws and the
    ''' empty Catch ignores the click.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            Dim lvi As ListViewItem

            lvi = lvResults.SelectedItems(0)
            Me.txtpositionclassification.Text = lvi.Text
            lblId.Text = lvi.SubItems(1).Text


            lvi = Nothing
            Me.btnDelete.Enabled = True
            Me.btnAdd.Text = "&Edit"
            Me.btnExit.Text = "&Cancel"

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim iResult As Integer
        iResult = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
        "Deleteion Confirmation")
        ' The record is deleted only on Yes.
        If iResult = vbYes Then
            Me.deleteInfo()
        End If
    End Sub


    ''' <summary>
    ''' Goes straight to Update mode with whatever the text box and lblId already hold from the
    ''' preceding selection.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            Me.pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            Me.txtpositionclassification.Focus()
            Me.btnExit.Text = "&Cancel"
            Me.lvResults.Enabled = False
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Load errors are swallowed, so the form still opens with an empty list.
    ''' </summary>
    Private Sub UIpositionclassification_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.select_positionclassification()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Reloads the full list on demand.
    ''' </summary>
    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            Me.select_positionclassification()
        Catch ex As Exception

        End Try

    End Sub
#End Region
End Class
