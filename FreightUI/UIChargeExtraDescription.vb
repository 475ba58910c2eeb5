' Windows Forms screen for maintaining extra charge descriptions: it lists them in lvResults and
' lets the user add, edit or delete one. The caption of btnAdd acts as the mode. Add becomes Save,
' and Edit or a double-click becomes Update, while btnExit switches between Exit and Cancel.
' pnlMain is enabled only while editing, and the list is disabled during that time. Between a list
' click and an update or delete, the selected record's ID is held in lblId. Each action writes a
' status message and starts the worker timer, whose tick clears the status labels.
Imports System.ComponentModel
Public Class UIChargeExtraDescription

    ''' <summary>
    ''' Whitespace-only input counts as empty, because the text is trimmed before the check.
    ''' </summary>
    Private Sub myerrors()
        'validate data
        If Me.txtChargeExtraDescription.Text.Trim = "" Then
            ErrorProvider1.SetError(Me.txtChargeExtraDescription, "Please enter Extra Description")

        Else
            ErrorProvider1.SetError(Me.txtChargeExtraDescription, "")

        End If

    End Sub

    Private Sub saveInfo()
        myerrors()
        ' The check is repeated because myerrors only shows the indicator and does not stop the
        ' save.
        If Me.txtChargeExtraDescription.Text.Trim = "" Then
            Me.lblSaveResults.Text = "Please Enter Extra Description"
            Exit Sub
        End If

        ' The ID is left at the 0 given to the constructor, so only the description matters for an
        ' insert.
        Dim ext As New LansaVex.chargeExtraDescription(0, "")
        ' The text is stored upper-case and trimmed, so "  fuel surcharge " is saved as "FUEL
        ' SURCHARGE".
        ext.chargeExtraDescription = Me.txtChargeExtraDescription.Text.ToUpper.Trim


        If ext.addChargeExtraDescription = True Then
            Me.lblSaveResults.Text = "Save Successful"
        Else
            Me.lblSaveResults.Text = "Save Unsuccessful"
        End If
        ' The list is not reloaded here, because btnAdd_Click calls select_ChargeExtraDescription
        ' after this returns.
        Me.worker.Start()
        cleaner()
        pnlMain.Enabled = False
        lvResults.Enabled = True

        Me.btnAdd.Text = "&Add"

        Me.btnExit.Text = "E&xit"

    End Sub

    ''' <summary>
    ''' Rebuilds the list from selectChargeExtraDescription. Each item shows the description with
    ''' image index 173, and its ID goes in the second column, which lvResults_Click reads back as
    ''' SubItems(1).
    ''' </summary>
    Private Sub select_ChargeExtraDescription()

        Dim myCount As Integer = 0


        Dim ext As New LansaVex.chargeExtraDescription(0, "")
        Me.lvResults.Items.Clear()
        Dim mySelection As ArrayList = ext.selectChargeExtraDescription
        Dim lvItems As ListViewItem
        For Each chargeExt As LansaVex.chargeExtraDescription In mySelection
            lvItems = New ListViewItem(chargeExt.chargeExtraDescription.ToString, 173)
            lvItems.SubItems.Add(chargeExt.chargeExtraDescriptionID.ToString)
            Me.lvResults.Items.Add(lvItems)
            myCount += 1
        Next

        ' A count of 1 gives "1 Record Found", while 0 or 2 gives "0 Records Found" or "2 Records
        ' Found".
        If myCount = 1 Then
            Me.lblResults.Text = 1 & " Record Found"
        Else
            Me.lblResults.Text = myCount & " Records Found"
        End If

        ' The tick clears the record count as well as any save message.
        Me.worker.Start()

    End Sub

    Private Sub updateInfo()
        myerrors()
        If Me.txtChargeExtraDescription.Text.Trim = "" Then
            Me.lblSaveResults.Text = "Please Enter Extra Description"
            Exit Sub
        End If
        Dim ext As New LansaVex.chargeExtraDescription(0, "")
        ' The ID comes from lblId, which lvResults_Click filled, so the edit targets the record
        ' that was last clicked.
        ext.chargeExtraDescriptionID = CInt(Me.lblId.Text)
        ext.chargeExtraDescription = Me.txtChargeExtraDescription.Text.ToUpper.Trim


        If ext.editChargeExtraDescription = True Then
            Me.lblSaveResults.Text = "Update Successful"
        Else
            Me.lblSaveResults.Text = "Update Unsuccessful"
        End If

        lvResults.Enabled = True
        Me.worker.Start()
        cleaner()
        pnlMain.Enabled = False

        Me.btnAdd.Text = "&Add"

        Me.btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    Private Sub deleteInfo()
        Try
            Dim ext As New LansaVex.chargeExtraDescription(0, "")
            ext.chargeExtraDescriptionID = CInt(Me.lblId.Text)
            ' Only a return value of exactly 1 counts as success.
            If ext.deleteChargeExtraDescription = 1 Then
                Me.lblSaveResults.Text = "Delete Successful"
            Else
                Me.lblSaveResults.Text = "Delete Unsuccessful"
            End If
            lvResults.Enabled = True

            cleaner()
            pnlMain.Enabled = False

            Me.btnAdd.Text = "&Add"

            Me.btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            ' The list is reloaded here because btnDelete_Click, unlike btnAdd_Click, does not
            ' reload it.
            select_ChargeExtraDescription()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub cleaner()
        Me.txtChargeExtraDescription.Text = ""
    End Sub

    ''' <summary>
    ''' The caption decides the action. Every branch is followed by a reload, so entering Add or
    ''' Edit mode also refreshes the list.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Select Case Me.btnAdd.Text

            Case "&Add"
                pnlMain.Enabled = True
                Me.btnAdd.Text = "&Save"
                Me.txtChargeExtraDescription.Focus()

                Me.btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Edit"
                pnlMain.Enabled = True
                Me.btnAdd.Text = "&Update"
                Me.txtChargeExtraDescription.Focus()

                Me.btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Update"
                updateInfo()

            Case "&Save"
                saveInfo()
        End Select
        select_ChargeExtraDescription()

    End Sub

    ''' <summary>
    ''' The timer acts once: it clears both labels and then stops itself.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        Me.lblSaveResults.Text = ""
        Me.lblResults.Text = ""
        Me.worker.Stop()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' The Cancel branch discards the typed text and returns to browse mode without saving.
        Select Case Me.btnExit.Text = "E&xit"

            Case True
                Close()
            Case Else
                cleaner()
                pnlMain.Enabled = False

                Me.btnAdd.Text = "&Add"

                Me.btnExit.Text = "E&xit"

                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select

    End Sub

    Private Sub tmrSearcher_Tick(sender As Object, e As EventArgs) Handles tmrSearcher.Tick
        Me.tmrSearcher.Stop()

    End Sub

    ''' <summary>
    ''' Copies the selected description and ID into the form. With nothing selected,
    ''' SelectedItems(0) throws, and the Try leaves the form unchanged.
    ''' </summary>
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Try
            With lvResults.SelectedItems(0)
                Me.txtChargeExtraDescription.Text = .Text
                Me.lblId.Text = .SubItems(1).Text

            End With
            btnDelete.Enabled = True

            ' Changing the caption to Edit makes the next btnAdd click enable the panel rather
            ' than insert a new record.
            Me.btnAdd.Text = "&Edit"

            Me.btnExit.Text = "&Cancel"

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' deleteInfo runs only when the user answers Yes.
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub

    ''' <summary>
    ''' Switches straight to Update mode, using the text and ID that the preceding Click already
    ''' placed in the form.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            Me.btnAdd.Text = "&Update"
            Me.txtChargeExtraDescription.Focus()

            Me.btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UIChargeExtraDescription_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            select_ChargeExtraDescription()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_ChargeExtraDescription()
        Catch ex As Exception

        End Try
    End Sub
End Class
