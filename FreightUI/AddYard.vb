' Maintains yard records in a Windows form that pairs a search list with an edit panel, which is
' enabled only while adding or editing. The caption of btnAdd doubles as the form's mode: it moves
' from Add to Save, or, after a row is clicked, from Edit to Update, while btnExit switches
' between Exit and Cancel. Saving, updating and deleting build a yard object from the panel, call
' its addyard, edityard or deleteyard, show the outcome, then return the form to browse mode
' through cleaner. The one-shot worker timer clears the result labels on its next tick.
Imports LansaVex


Public Class AddYard
    ''' <summary>
    ''' Agent id sent with every add or update; it is set by choosing in the combo or by clicking a
    ''' list row, and cleaner resets it to 0.
    ''' </summary>
    Dim shipAgentID As Integer = 0
    '=================================================================================================
    Private Sub saveInfo()
        ' myerrors only places error marks beside the fields; of those checks, only an empty name
        ' stops the save.
        myerrors()
        If txtname.Text = "" Then
            MessageBox.Show("Please enter value", "Value Required")
        Else
            Dim aYard As New yard
            With aYard
                .name = txtname.Text.ToUpper
                .yardCode = txtCode.Text.ToUpper
                If chkbxShipyard.Checked Then
                    .ShipYard = True
                Else
                    .ShipYard = False
                End If
                ' The agent is built from the stored id, not from the combo's text, so a save made
                ' before any agent is chosen sends id 0.
                .ShippingAgent = New shippingagent(shipAgentID)
                If .addyard Then
                    lblSaveResults.Text = "Save Successful"
                Else
                    lblSaveResults.Text = "Save Unsuccessful"
                End If
                ' Starting worker makes lblSaveResults clear itself on the timer's next tick.
                worker.Start()
                ' cleaner runs after the result label is set, so the message stays on screen while
                ' the panel is reset.
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                txtSearcher.Enabled = True
                lvResults.Enabled = True
                btnLoadAll.Enabled = True
                btnDelete.Enabled = False
            End With
        End If
    End Sub
    '=================================================================================================
    Private Sub updateInfo()
        myerrors()
        If txtname.Text = "" Then
            MessageBox.Show("Please enter value", "Value Required")
        Else
            Dim ayard As New yard
            With ayard
                ' The id comes from the row last clicked in lvResults, which copied it into lblId.
                .yardid = (lblId.Text)
                ' The name property upper-cases, as in saveInfo. yardCode is not set: edityard and
                ' companyyards keep no yard code.
                .name = txtname.Text
                If chkbxShipyard.Checked Then
                    .ShipYard = True
                Else
                    .ShipYard = False
                End If
                .ShippingAgent = New shippingagent(shipAgentID)
                If .edityard Then
                    lblSaveResults.Text = "Update Successful"
                Else
                    lblSaveResults.Text = "Update Unsuccessful"
                End If
                txtSearcher.Enabled = True
                lvResults.Enabled = True
                btnLoadAll.Enabled = True
                ' The list is refilled with a search on the edited name, so the updated row is
                ' shown before the panel is cleared.
                fill_Listview(txtname.Text)
                worker.Start()
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
            End With
        End If
    End Sub
    '=================================================================================================
    Private Sub fill_Listview(ByVal value As String)
        Dim ctr As Integer = 0
        Dim aldyard As ArrayList
        Dim y As New yard

        lvResults.Items.Clear()
        ' An empty search becomes a single space, so searchyard is never passed an empty string;
        ' Load and Load All rely on this.
        If value = "" Then
            value = " "
        Else
            value = value
        End If
        aldyard = y.searchyard(value)
        For Each yard As LansaVex.yard In aldyard
            With yard
                ' Column order is name, agent name, yard id, agent id, ship-yard flag;
                ' lvResults_Click reads columns 1 to 3 by position, so both must change together.
                Dim loadLVRow = New ListViewItem(.name.ToString)
                loadLVRow.SubItems.Add(.ShippingAgent.name)
                loadLVRow.SubItems.Add(.yardid.ToString)
                loadLVRow.SubItems.Add(.ShippingAgent.shippingagentid)
                loadLVRow.SubItems.Add(.ShipYard.ToString)
                loadLVRow.Tag = yard
                lvResults.Items.Add(loadLVRow)
                ctr += 1
            End With
        Next
        ' Zero rows gives "0 Records Found" and three gives "3 Records Found"; only exactly one
        ' uses the singular.
        If ctr = 1 Then
            lblResults.Text = "1 Record Found"
        Else
            lblResults.Text = ctr & " Records Found"
        End If

        ' The count label is also cleared on the worker timer's next tick.
        worker.Start()
    End Sub
    '=================================================================================================
    Private Sub deleteInfo()
        Dim ayard As New yard
        With ayard
            .yardid = (lblId.Text)
            ' deleteyard returning 0 counts as failure; any other value is reported as success.
            If .deleteyard = 0 Then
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
            ' After a delete the list is reloaded with the current search.
            fill_Listview(txtSearcher.Text)
        End With
    End Sub
    '=================================================================================================
    Private Sub cleaner()
        txtname.Text = ""
        txtCode.Text = ""
        txtCity.Text = ""
        ' The agent combo is emptied and refilled through myshippinglines for the current user,
        ' and the selected agent id goes back to 0.
        cboShippingAgent.Items.Clear()
        shipAgentID = 0
        txtCode.Text = ""
        Dim sti As New loadsticombos
        sti.myshippinglines(Me.cboShippingAgent, myuserid)
    End Sub
    '=================================================================================================
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The exact caption, ampersand included, picks the action, so any caption text set
        ' elsewhere must match these cases.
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
    '=================================================================================================
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        ' Stopping inside the tick makes each Start a single delayed clear rather than a repeating
        ' one.
        worker.Stop()
    End Sub
    '=================================================================================================
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' Any caption other than Exit is treated as Cancel: edits are discarded and the form
        ' returns to browse mode.
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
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
    '=================================================================================================
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtSearcher.Text = ""
        lvResults.Items.Clear()
        txtSearcher.Focus()
    End Sub
    '=================================================================================================
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fill_Listview(" ")
    End Sub
    '=================================================================================================
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' With no row selected, SelectedItems(0) throws, and the empty Catch leaves the form
            ' unchanged.
            Dim lvi As ListViewItem = lvResults.SelectedItems(0)
            With lvi
                txtname.Text = .Text
                cboShippingAgent.Text = .SubItems(1).Text
                lblId.Text = .SubItems(2).Text
                ' The agent id is taken from the hidden fourth column and converted from text to
                ' the Integer field.
                shipAgentID = .SubItems(3).Text
            End With
            ' Delete is enabled only for the Admin and Accounts groups, and only after a row has
            ' been picked.
            If UserGroup = "Admin" Or UserGroup = "Accounts" Then
                btnDelete.Enabled = True
            End If
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub
    '=================================================================================================
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' A record named "none", in any letter case, is refused before the confirmation prompt.
        If txtname.Text.ToLower = "none" Then
            MsgBox("Cannot be deleted", MsgBoxStyle.Critical, "Delete")
        Else
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, _
            "Deletion Confirmation") = MsgBoxResult.Yes Then
                Try
                    deleteInfo()
                    ' Any exception from deleteInfo is shown in a message box instead of reaching
                    ' the form.
                    worker.Start()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Delete Unsuccessful")
                End Try
            End If
        End If

    End Sub
    '=================================================================================================
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            ' A double-click goes straight to Update mode; the Click raised before it has already
            ' copied the row into the panel.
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
    '=================================================================================================
    Private Sub page_reload_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles page_reload.Tick

    End Sub
    '=================================================================================================
    Private Sub btnLoadAll_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        ' Load All searches with the current search text, which fill_Listview turns into a space
        ' when it is empty.
        fill_Listview(txtSearcher.Text)

    End Sub

    Private Sub Addyards_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim stic As New loadsticombos
        ' The combo is filled through loadagents at load, while cleaner later refills it through
        ' myshippinglines.
        stic.loadagents(Me.cboShippingAgent)
        fill_Listview("")

    End Sub
    Private Sub myerrors()
        If (txtname.Text = "") Then
            ErrorProvider1.SetError(txtname, "Please Enter Agents company name")
        Else
            ErrorProvider1.SetError(txtname, "")
        End If
        If (txtCity.Text = "") Then
            ErrorProvider1.SetError(txtCity, "Please enter city")
        Else
            ErrorProvider1.SetError(txtCity, "")
        End If
        If (cboShippingAgent.Text = "") Then
            ErrorProvider1.SetError(cboShippingAgent, "Please select shipping Agent")
        Else
            ErrorProvider1.SetError(cboShippingAgent, "")
        End If

    End Sub


    Private Sub txtSearcher_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearcher.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in the search box runs the same search as clicking Load All.
            btnLoadAll.PerformClick()
        End If
    End Sub

    Private Sub cboshippingline_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShippingAgent.SelectedIndexChanged
        ' Combo items are expected to be shippingagent objects; the chosen one's id becomes the id
        ' used by the next save or update.
        shipAgentID = CType(cboShippingAgent.SelectedItem, shippingagent).shippingagentid
    End Sub

    Private Sub cboshippingline_Click(sender As Object, e As EventArgs) Handles cboShippingAgent.Click
        Dim stic As New loadsticombos
        ' Every click on the combo asks loadagents to fill it again.
        stic.loadagents(Me.cboShippingAgent)
    End Sub
End Class
