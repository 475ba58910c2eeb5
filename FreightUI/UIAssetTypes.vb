' A Windows form for listing, adding, editing and deleting asset types, each with a name and a
' depreciation percentage. The caption of btnAdd works as the mode switch: Add and Edit unlock the
' entry panel and change the caption to Save or Update, and a click in those modes runs saveInfo
' or updateInfo. btnExit likewise toggles between Exit and Cancel. Clicking a list row copies its
' name, percent and id into the editors and lblId, which update and delete then read. Each
' operation starts the worker timer, whose tick clears the status labels.
Imports LansaVex
Public Class UIAssetTypes

    ''' <summary>
    ''' An empty message clears the error icon, so each save or update call sets the icon or removes
    ''' it from the last attempt.
    ''' </summary>
    Private Sub myerrors()
        If txtassettype.Text = "" Then
            ErrorProvider1.SetError(txtassettype, "Please enter track event")
        Else
            ErrorProvider1.SetError(txtassettype, "")
        End If
    End Sub

    ''' <summary>
    ''' Builds a new assettype with the name upper-cased and the percent stored as a fraction. On
    ''' success it returns the form to browsing mode; btnAdd_Click reloads the list afterwards.
    ''' </summary>
    Private Sub saveInfo()
        Try
            Call myerrors()

            If txtassettype.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            Else
                Dim myassettype As New assettype(0, "", Decimal.Zero)
                'Call populate
                myassettype.Name = txtassettype.Text.ToUpper
                ' An empty box counts as 0. Entering 12.5 stores 12.5 / 100 = 0.125. Text that is
                ' not a number makes CDec throw, which the Catch reports in a message box.
                myassettype.DeprPercent = CDec(IIf(txtAmt.Text = "", 0, txtAmt.Text)) / 100
                If myassettype.addassettype Then
                    lblSaveResults.Text = "Save Successful"
                    Call cleaner()
                    pnlMain.Enabled = False
                    lvResults.Enabled = True
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                Else
                    lblSaveResults.Text = "Save Unsuccessful"
                End If
            End If

            ' The Exit Sub on an empty name skips this line, so that warning stays until the next
            ' operation starts the timer.
            worker.Start()
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Unsuccessful")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list from selectassettype. The columns hold name, percent and id at positions
    ''' 0, 1 and 2, and lvResults_Click reads them by those positions.
    ''' </summary>
    Private Sub select_assettype()
        Try
            Dim Count As Integer = 0

            Dim myassettype As New assettype(0, "", Decimal.Zero)

            lvResults.Items.Clear()

            Dim result As ArrayList = myassettype.selectassettype

            For Each row As assettype In result

                Dim lvitem As New System.Windows.Forms.ListViewItem(row.Name.ToString, 173)

                ' This converts the fraction back to a percent without rounding, so 0.125 shows
                ' as 12.5. An edit reloads txtAmt from this text, so an update writes back 0.125.
                lvitem.SubItems.Add((row.DeprPercent * 100).ToString("0.####"))
                lvitem.SubItems.Add(row.assettypeid.ToString)
                lvResults.Items.Add(lvitem)
                Count = Count + 1

            Next


            ' The wording is singular only for exactly one row. Zero rows give "0 Records Found".
            If Count = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = Count & " Records Found"
            End If

            worker.Start()
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works like saveInfo, but the id comes from lblId, which holds the row that was last clicked.
    ''' </summary>
    Private Sub updateInfo()
        Try
            Call myerrors()

            If txtassettype.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            Else
                Dim myassettype As New assettype(0, "", Decimal.Zero)
                'Call populate
                myassettype.assettypeid = lblId.Text
                myassettype.Name = txtassettype.Text.ToUpper
                myassettype.DeprPercent = CDec(IIf(txtAmt.Text = "", 0, txtAmt.Text)) / 100
                If myassettype.editassettype Then
                    lblSaveResults.Text = "Update Successful"
                    Call cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    btnDelete.Enabled = False
                Else
                    lblSaveResults.Text = "Update Unsuccessful"
                End If
            End If
            ' The list is re-enabled whether or not the edit succeeds. On failure the panel stays
            ' enabled, so the user can correct the values and retry.
            lvResults.Enabled = True
            worker.Start()
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update Unsuccessful")
        End Try
    End Sub

    Private Sub deleteInfo()
        Try

            Dim myassettype As New assettype(0, "", Decimal.Zero)
            myassettype.assettypeid = lblId.Text
            ' Only a return of exactly 1 counts as success. This branch reloads the list itself
            ' before clearing the editors.
            If myassettype.deleteassettype() = 1 Then
                lblSaveResults.Text = "Delete Successful"
                Call select_assettype()
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                lvResults.Enabled = True
            Else
                lblSaveResults.Text = "Delete Unsuccessful"
            End If

            worker.Start()
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub

   
    ''' <summary>
    ''' lblId is not cleared here, so callers disable btnDelete to keep a stale id from being
    ''' deleted.
    ''' </summary>
    Private Sub cleaner()

        txtassettype.Text = ""
        txtAmt.Text = ""
    End Sub


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The cases compare the full caption text, ampersand accelerator included, so they must
        ' match the literals set elsewhere character for character.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtassettype.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtassettype.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case "&Update"
                'call update function
                Call updateInfo()

            Case "&Save"
                Call saveInfo()
        End Select
        ' The list reloads after every click, including the clicks that only switch into Add or
        ' Edit mode.
        Call select_assettype()
    End Sub

    ''' <summary>
    ''' Stopping the timer makes each Start give one tick, which clears both status labels.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The Cancel caption returns to browsing mode and discards the edits.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                Call cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                Call select_assettype()
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            Dim itm As System.Windows.Forms.ListViewItem
            ' With no row selected, Item(0) throws and the Catch leaves the form unchanged.
            itm = lvResults.SelectedItems.Item(0)
            txtassettype.Text = itm.Text
            txtAmt.Text = itm.SubItems(1).Text
            lblId.Text = itm.SubItems(2).Text
            itm = Nothing
            btnDelete.Enabled = True
            ' The Edit caption means the next btnAdd click unlocks the panel with an Update
            ' caption for this row.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            Call deleteInfo()
        End If

    End Sub

    ''' <summary>
    ''' Goes straight to Update mode, skipping the Edit step. It relies on lvResults_Click having
    ''' already filled the editors and lblId from the row.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtassettype.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False

        Catch ex As Exception
        End Try
    End Sub


    Private Sub UIassettype_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The list is filled when the form opens.
            Call select_assettype()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            ' Reloads the full list on demand.
            Call select_assettype()
        Catch ex As Exception

        End Try
    End Sub
End Class
