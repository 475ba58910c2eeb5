' Runs a master bill-of-lading entry form as a small state machine whose mode is held in the
' captions of btnAdd and btnExit: "&Add" goes to "&Save", selecting a row goes to "&Edit" and then
' "&Update", and "&Cancel" returns to "E&xit". Selecting a row in lvResults copies its subitems
' into the panel by fixed column index, then enables house entry and, under a status check,
' deletion. Load fills the lookup combo boxes through the shared cb helper, then triggers either a
' search or a refresh. Combo handlers chain lookups: the port of loading drives its terminals and
' the shipping line drives its vessels, and the chosen IDs are kept in _portID and _shipLineID.
' Messages put in lblResults and the other labels are blanked by the worker timer's tick, which
' then stops the timer.
Imports System.Windows.Forms
Imports LansaVex
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class AddMasterOcean
    Inherits Form

#Region "CLEAR PANEL"
    ''' <summary>
    ''' Blanks the text of direct children of pnlMain whose runtime type equals StiComboBox,
    ''' compared through a throwaway instance's type; controls nested inside child containers are
    ''' not reached.
    ''' </summary>
    Private Sub clear()
        Dim c As Control
        Dim t As New TextBox
        Dim cb As New Stimulsoft.Controls.StiComboBox

        For Each c In pnlMain.Controls
            If c.GetType Is cb.GetType Then
                c.Text = ""
            End If
        Next

    End Sub
#End Region

#Region "BUTTONS"
    ''' <summary>
    ''' The btnAdd caption is the form's mode, so any change to the "&amp;Add", "&amp;Edit",
    ''' "&amp;Update" or "&amp;Save" strings must match every place that sets these captions.
    ''' </summary>
    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click

        Select Case btnAdd.Text
            Case "&Add"
                ' New-record defaults: the received date is today, ETA and sailing date are reset,
                ' and the destination agent is myCompany; the list and search are locked so a
                ' click can't overwrite the entry under way.
                dtpDateReceived1.Value = Now.Date
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnAdd.ImageIndex = 5
                txtBillLading.Focus()
                btnExit.Text = "&Cancel"
                btnExit.ImageIndex = 3
                lvResults.Enabled = False
                pnlSearch.Enabled = False
                dtpETA.ResetText()
                dtpSailingDate.ResetText()
                btnDelete.Enabled = False
                cboDestShipsAgent.Text = myCompany
                Exit Select
            Case "&Edit"
                Try
                    ' Edit only unlocks the panel and moves the caption to "&Update"; the fields
                    ' already hold the record that lvResults_Click copied in.
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    btnAdd.ImageIndex = 6
                    txtBillLading.Focus()
                    btnExit.Text = "&Cancel"
                    btnExit.ImageIndex = 3
                    lvResults.Enabled = False
                    pnlSearch.Enabled = False
                Catch ex As Exception

                End Try

                Exit Select
            Case "&Update"
                Try
                    ' Exceptions from updateInfo are swallowed here, so this handler shows nothing
                    ' when an update fails.
                    updateInfo()
                Catch ex As Exception

                End Try

                Exit Select
            Case "&Save"
                ' airfreight
                If cboPortOfLoading.Text = cboPortOfDischarge.Text And cboPortOfLoading.Text <> "" Then
                    ' Equal, non-empty loading and discharge ports stop the save, and worker is
                    ' started so the tick clears the message later. Both "TEMA" is rejected; both
                    ' empty passes this check.
                    lblResults.Text = "Port of loading cannot be the same as port of discharge"
                    worker.Start()
                    Return
                End If
                ' travelType only feeds the confirmation prompt text here.
                If chkbxAirFreight.Checked = True Then
                    travelType = "AIR WAYBILL"
                Else
                    travelType = "SEA BILLOFLADING"
                End If
                ' end airfreight
                If rbConsoClearing.Checked = True Then
                    ' Consolidation clearing also forces rbLCL on. If neither consolidation nor
                    ' freehand is checked, the pickup caption is used whether or not rbPickup is
                    ' checked.
                    JType = rbConsoClearing.Text
                    rbLCL.Checked = True
                ElseIf rbFreehand.Checked = True Then
                    JType = rbFreehand.Text

                Else
                    JType = rbPickup.Text
                End If

                ' saveInfo runs only on Yes; the prompt joins JType and travelType with " - ".
                If MsgBox("This will save a " & JType & " - " & travelType, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "BL Confirmation") = DialogResult.Yes Then
                    'save masterBL here
                    saveInfo()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Works as a one-shot: each worker.Start() gives a single clear of the three message labels
    ''' after the timer interval, because the tick stops the timer.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As System.Object, e As System.EventArgs) Handles Worker.Tick
        lblMessage.Text = ""
        lblResults.Text = ""
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub
    ''' <summary>
    ''' Exit closes the form. Cancel empties the fields, removes error icons and restores browse
    ''' mode, and turns off house entry and delete because no record is selected.
    ''' </summary>
    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
                Exit Select
            Case "&Cancel"
                cleaner()
                ClearErrorMessages()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnAdd.ImageIndex = 0
                btnAdd.Enabled = True
                btnExit.Text = "E&xit"
                btnExit.ImageIndex = 8
                lvResults.Enabled = True
                btnHouseAdd.Enabled = False
                btnDelete.Enabled = False
                pnlSearch.Enabled = True
                Exit Select
        End Select
    End Sub

#Region "SEARCH - BILLOFLADING"

    ''' <summary>
    ''' Subitem indexes are the column layout that fill_Listview produces for lvResults, so
    ''' reordering those columns needs matching changes here.
    ''' </summary>
    Private Sub lvResults_Click(sender As System.Object, e As System.EventArgs) Handles lvResults.Click


        Try
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim items = lvResults.SelectedItems(0)
            ' Columns 33, 35, 36 and 38 hold Boolean text such as "True" or "False". Any text that
            ' can't convert throws into the Catch, which shows the error, empties the fields and
            ' returns the buttons to browse mode.
            If items.SubItems(33).Text Then
                chkbxAirFreight.Checked = True
            Else
                chkbxAirFreight.Checked = False
            End If
            ' FCL and LCL are set only when their column is true and have no Else, so when both
            ' are false the radio state left by the previous row stays.
            If items.SubItems(36).Text Then
                rbFCL.Checked = True
            End If
            If items.SubItems(35).Text Then
                rbLCL.Checked = True
            End If
            If items.SubItems(38).Text Then
                chkbxEstimate.Checked = True
            Else
                chkbxEstimate.Checked = False

            End If
            ' The text is converted to Decimal implicitly; non-numeric text throws into the Catch.
            nudCars.Value = items.SubItems(34).Text
            txtBillLading.Text = items.Text
            txtVoyage.Text = items.SubItems(32).Text
            cboPortOfLoading.Text = items.SubItems(2).Text
            dtpETA.Value = CDate(items.SubItems(3).Text)
            txtBookNo.Text = items.SubItems(4).Text
            nudNoOfUnits.Text = items.SubItems(5).Text
            ' NoOfContainers keeps the same column-5 unit count as a form-level value beside the
            ' nudNoOfUnits display.
            NoOfContainers = items.SubItems(5).Text
            dtpSailingDate.Value = CDate(items.SubItems(6).Text)
            txtGrossWeight.Text = items.SubItems(7).Text
            txtVolume.Text = items.SubItems(8).Text
            txtContainerNo.Text = items.SubItems(9).Text
            cboShippingLine.Text = items.SubItems(10).Text
            cboLoadTerminal.Text = items.SubItems(11).Text
            cboPortOfDischarge.Text = items.SubItems(12).Text
            cboVessel.Text = items.SubItems(13).Text
            cboLoadingForwarder.Text = items.SubItems(14).Text
            cboDestForwarder.Text = items.SubItems(15).Text
            cboDestShipsAgent.Text = items.SubItems(16).Text
            ' shipDirection and omid are form-level values, not controls; omid is later passed to
            ' AddHouseOcean, so it has to be set before btnHouseAdd is enabled below.
            shipDirection = items.SubItems(17).Text      'direction
            omid = items.SubItems(18).Text
            cboContainerType.Text = items.SubItems(19).Text
            txtSealNumber.Text = items.SubItems(20).Text
            txtCepsRotation.Text = items.SubItems(21).Text
            cboDischargeTerminal.Text = items.SubItems(22).Text
            txtDischargeTerminalCode.Text = items.SubItems(23).Text
            cboPortofTransit.Text = items.SubItems(24).Text
            txtTransitPortCode.Text = items.SubItems(25).Text
            txtDischargePortCode.Text = items.SubItems(26).Text
            ' The text is converted to a Date implicitly, which also throws into the Catch on bad
            ' text.
            dtpRotationDate.Value = items.SubItems(27).Text
            dtpDateReceived1.Value = items.SubItems(28).Text
            txtBoxFileNo.Text = items.SubItems(29).Text
            lblJobNumber.Text = items.SubItems(30).Text
            txtContainerMix.Text = items.SubItems(31).Text
            cboDept.Text = items.SubItems(37).Text
            ' Column 1 holds the job type; any other text leaves the previous radio choice in
            ' place.
            If items.SubItems(1).Text = "CONSOLIDATION" Then
                rbConsoClearing.Checked = True
            ElseIf items.SubItems(1).Text = "PICKUP" Then
                rbPickup.Checked = True
            ElseIf items.SubItems(1).Text = "FREE HAND SHIPMENT" Then
                rbFreehand.Checked = True
            End If
            nud20FT.Value = items.SubItems(39).Text
            nud40FT.Value = items.SubItems(40).Text

            ' hStatus is tested only after BLStatus runs. Delete is enabled only when hStatus is
            ' "p" and DeleteBL is true, and this code never disables it, so it relies on the
            ' Cancel and error paths to turn it off.
            BLStatus()
            'don't change this code
            If hStatus = "p" And DeleteBL Then
                btnDelete.Enabled = True
            End If
            btnAdd.Text = "&Edit"
            btnAdd.ImageIndex = 6
            btnExit.Text = "&Cancel"
            btnExit.ImageIndex = 3
            btnHouseAdd.Enabled = True

        Catch ex As Exception
            ' Any conversion failure shows its message, empties the fields and returns the buttons
            ' to browse mode; pnlMain's enabled state is left as it was.
            MessageBox.Show(ex.Message)
            cleaner()
            btnAdd.Text = "&Add"
            btnAdd.ImageIndex = 0
            btnExit.Text = "E&xit"
            btnExit.ImageIndex = 8
            btnHouseAdd.Enabled = False
            btnDelete.Enabled = False
        End Try
    End Sub
    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        ' deleteInfo runs only on Yes, and worker is then started so the message labels are
        ' cleared after the interval.
        If MsgBox("Are you sure you want to delete the selected BL? Cannot be reversed", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation") = DialogResult.Yes Then
            deleteInfo()
            worker.Start()
        End If

    End Sub
    Private Sub lvResults_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lvResults.DoubleClick
        ' Double-click goes straight to Update mode and skips Edit; the Click event raised first
        ' has already copied the row into the fields.
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            btnAdd.ImageIndex = 6
            txtBillLading.Focus()
            btnExit.Text = "&Cancel"
            btnExit.ImageIndex = 3
            lvResults.Enabled = False
            pnlSearch.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnLoadAll_Click(sender As System.Object, e As System.EventArgs)

        ' Passes a single space as the search text to fill_Listview.
        fill_Listview(" ")
    End Sub

    Private Sub cboFreightPayAt_GotFocus(sender As Object, e As System.EventArgs)

    End Sub
#End Region

#End Region

#Region "AddMasterBL_LOAD"
    Private Sub AddMasterOcean_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Order matters: the combos are filled before "TEMA" is written to the port of discharge,
        ' and a search runs if txtSearch already holds text, otherwise a refresh. Every exception
        ' is swallowed, so a failed load leaves the form open with whatever was filled.
        Try
            ' A blank company instance is built only so SelectCompany can be called on it.
            Dim mc As New company(0, "", "", "", "", "", "", "", Nothing, "", "", "", "", "", "", "", "", "", "", "", "", "", False, False)
            loadcombos()
            mc = mc.SelectCompany
            cboPortOfDischarge.Text = "TEMA"
            authorize()
            If txtSearch.TextLength > 0 Then
                ' PerformClick raises no Click while the button is disabled or hidden, so this
                ' depends on the button's state at load time.
                btnSearch1.PerformClick()
            Else
                btnRefresh.PerformClick()
            End If

        Catch ex As Exception

        End Try

    End Sub
#End Region


#Region "Authorize Users"
    Private Sub authorize()

        If UserGroup = "Accounting" Then
        End If
    End Sub

#End Region

#Region "LOAD COMBO-BOXES"

    Private Sub loadcombos()

        ' All the loads share one Try, so the first exception skips every load after it without
        ' any message.
        Try
            cb.loadcontainertypes(cboContainerType)

            ' The shipping-line list is filtered by myuserid; loadShippingLine swaps it for
            ' airlines when air freight is checked.
            cb.myshippinglines(cboShippingLine, myuserid)
            cb.loadports(cboPortOfLoading)
            cb.loadports(cboPortOfDischarge)
            cb.loadports(cboPortofTransit)
            cb.loadagents(cboLoadingForwarder)
            cb.loadagents(cboDestForwarder)
            cb.loadagents(cboDestShipsAgent)
            cb.loaddeptsList(cboDept)

        Catch ex As Exception

        End Try

    End Sub


#End Region

#Region "LOAD PORTS"
    Private Sub loadLoadingPort()

        cb.loadports(cboPortOfLoading)
    End Sub

    Private Sub cboPortOfLoading_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboPortOfLoading.SelectedIndexChanged
        ' A _portID of 0 with non-empty text, such as a typed name that isn't in the list, clicks
        ' btnLoadingPort after the terminals are reloaded.
        Try
            ' If the selected item isn't a port, the cast throws and _portID is reset to 0.
            _portID = CType(cboPortOfLoading.SelectedItem, port).portid
        Catch ex As Exception
            _portID = 0
        End Try
        'loads terminal based on the selected port
        Try
            loadportterminal()

            btnAddTerminal.Enabled = True
        Catch ex As Exception

        End Try
        If _portID = 0 And cboPortOfLoading.Text <> "" Then
            btnLoadingPort.PerformClick()
        End If

    End Sub

    'loads terminal based on port of loading
    Private Sub cboLoadTerminal_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles cboLoadTerminal.MouseClick
        ' Only warns; the terminals are loaded by the DropDown handler, not here.
        If cboPortOfLoading.SelectedItem Is Nothing Then

            MsgBox("Please select port of loading")
            Exit Sub
        End If

    End Sub

    'end - load terminal

    Private Sub cboPortOfLoading_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboPortOfLoading.SelectionChangeCommitted
        loadportterminal()
    End Sub
    ''' <summary>
    ''' With no selected port, CType gives Nothing and reading portid throws; the exception is
    ''' swallowed and cboLoadTerminal keeps its current items.
    ''' </summary>
    Private Sub loadportterminal()
        Try
            Dim port As New port(CType(cboPortOfLoading.SelectedItem, port).portid, "", "", "", "")
            cb.loadterminal(cboLoadTerminal, port.portid)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Does the same for the discharge side, filling cboDischargeTerminal from the selected
    ''' discharge port.
    ''' </summary>
    Private Sub loaddischargeportterminal()
        Try
            Dim port As New port(CType(cboPortOfDischarge.SelectedItem, port).portid, "", "", "", "")
            cb.loadterminal(cboDischargeTerminal, port.portid)
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "ADD HOUSE"
    Private Sub btnAddHouse_Click(sender As Object, e As System.EventArgs) Handles btnHouseAdd.Click

        ' A BL number is required. The house form is modal and receives omid from the last
        ' selected row, the BL text, and "Import" when chkbxImport is checked or "Export"
        ' otherwise; the status bar shows loading text until it closes.
        If txtBillLading.Text = "" Then
            MsgBox("No Bill of Lading Entered", MsgBoxStyle.Information, "")
            Exit Sub
        End If

        MainForm1.tsFormStatus.Text = "Loading Houses..."

        Dim addHouse As New AddHouseOcean(omid, txtBillLading.Text, CStr(IIf(chkbxImport.Checked = True, "Import", "Export")))
        addHouse.ShowDialog()
        MainForm1.tsFormStatus.Text = "Ready"

    End Sub
#End Region

#Region "ADD NEW PORT/TERMINAL"
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles btnAddTerminal.Click
        ' AddTerminal is opened without waiting, so the terminal list isn't reloaded when it
        ' closes; the next dropdown of cboLoadTerminal picks up the new terminal.
        Dim portNew As String = cboPortOfLoading.Text

        Dim portTerminal As New AddTerminal(portNew)
        portTerminal.Show()
    End Sub
#End Region

#Region "DROPDOWN"
    Private Sub cboLoadTerminal_DropDown(sender As Object, e As EventArgs) Handles cboLoadTerminal.DropDown
        ' Reloading on every dropdown shows terminals added since the last load and follows the
        ' current port of loading.
        loadportterminal()
    End Sub

    ''' <summary>
    ''' Picks the airline or shipping-line source for cboShippingLine from the air freight check
    ''' box.
    ''' </summary>
    Private Sub loadShippingLine()
        Try
            If chkbxAirFreight.Checked Then
                cb.LoadAirlines(Me.cboShippingLine, myuserid)

            Else
                cb.myshippinglines(cboShippingLine, myuserid)

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboShippingLine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShippingLine.SelectedIndexChanged
        ' A zero ID with typed text clicks btnShippineline. If loadVessel throws, _shipLineID is
        ' reset to Nothing even though it was resolved, which for a numeric field is its zero
        ' default.
        Try
            _shipLineID = CType(cboShippingLine.SelectedItem, shippingline).shippinglineid
            If _shipLineID = 0 And cboShippingLine.Text <> "" Then
                btnShippineline.PerformClick()
            End If
            loadVessel()

        Catch ex As Exception
            _shipLineID = Nothing
        End Try

    End Sub
    Private Sub loadVessels()
        cb.loadAllvessels(cboVessel)

    End Sub
    Private Sub loadVessel()
        ' The shippingline object only carries the selected ID; vessels are loaded for that ID,
        ' and a missing selection throws to the caller.
        Dim sline As New shippingline(CType(cboShippingLine.SelectedItem, shippingline).shippinglineid, "", "", "", "", "", "", "", "", "", Nothing, 12, 0D)
        cb.loadvessels(cboVessel, sline.shippinglineid)

    End Sub


    Private Sub dtpETA_CloseUp(sender As Object, e As EventArgs) Handles dtpETA.CloseUp
        ' Compares full date-time values, time of day included; the warning is cleared later
        ' through worker and focus returns to the ETA picker.
        If dtpETA.Value < dtpSailingDate.Value Then
            lblResults.Text = "Expected Time of Arrival cannot come before sailing date"
            worker.Start()
            dtpETA.Focus()
        End If

    End Sub

    Private Sub cboPortOfDischarge_Click(sender As Object, e As EventArgs) Handles cboPortOfDischarge.Click, cboPortOfDischarge.GotFocus
        ' Runs on both Click and GotFocus, so the port list is reloaded each time the control is
        ' entered.
        cb.loadports(cboPortOfDischarge)
    End Sub

#End Region

#Region "EXTRA"
    Private Sub ToolStripMenuItem1_Click_1(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ' Menu items reuse the button handlers through PerformClick so the mode logic stays in one
        ' place; a disabled button makes the menu item do nothing.
        Me.btnHouseAdd.PerformClick()
    End Sub

    Private Sub EditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditToolStripMenuItem.Click
        Me.btnAdd.PerformClick()
    End Sub

    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults.KeyUp
        ' Arrow keys change the selection without a Click, so the click handler is rerun to keep
        ' the panel in step with the highlighted row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

#Region "agent"
    Private Sub btnForwarder_Click(sender As Object, e As EventArgs) Handles btnForwarder.Click
        ' The agent dialog is modal. Afterwards the list is reloaded, the shared NewBillofLading
        ' value is shown in the combo, and then it is reset to empty so a later call can't reuse
        ' it.
        AddAgent.ShowDialog()
        cb.loadagents(cboLoadingForwarder)
        cboLoadingForwarder.Text = NewBillofLading
        NewBillofLading = ""
    End Sub

    Private Sub loadLoadingForwarder()

        cb.loadagents(cboLoadingForwarder)

    End Sub
#End Region


#Region "Error Provider"

    Private Sub cboDestForwarder_Click(sender As Object, e As EventArgs) Handles cboDestForwarder.Click, cboDestForwarder.GotFocus
    End Sub

    Private Sub ErrorMessages()
        ' Sets or clears one error icon per required field and blocks nothing by itself. Blank
        ' text is flagged, and so is any date equal to today; a sailing date left at today's date
        ' gets "Please check sailing date".
        If txtBillLading.Text = "" Then
            ErrorProvider1.SetError(txtBillLading, "Cannot leave bill of lading blank")
        Else
            ErrorProvider1.SetError(txtBillLading, "")
        End If
        If txtSealNumber.Text = "" Then
            ErrorProvider1.SetError(txtSealNumber, "Cannot leave blank")
        Else
            ErrorProvider1.SetError(txtSealNumber, "")
        End If
        If txtBookNo.Text = "" Then
            ErrorProvider1.SetError(txtBookNo, "Cannot leave blank")
        Else
            ErrorProvider1.SetError(txtBookNo, "")
        End If
        If txtContainerNo.Text = "" Then
            ErrorProvider1.SetError(txtContainerNo, "Please enter container number")
        Else
            ErrorProvider1.SetError(txtContainerNo, "")
        End If
        If dtpSailingDate.Value.Date = Now.Date Then
            ErrorProvider1.SetError(dtpSailingDate, "Please check sailing date")
        Else
            ErrorProvider1.SetError(dtpSailingDate, "")
        End If
        If dtpETA.Value.Date = Now.Date Then
            ErrorProvider1.SetError(dtpETA, "Please Check ETA")
        Else
            ErrorProvider1.SetError(dtpETA, "")
        End If
        If dtpRotationDate.Value.Date = Now.Date Then
            ErrorProvider1.SetError(dtpRotationDate, "Please Check Rotation Date")
        Else
            ErrorProvider1.SetError(dtpRotationDate, "")
        End If
        If cboVessel.Text = "" Then
            ErrorProvider1.SetError(cboVessel, "Please select vessel")
        Else
            ErrorProvider1.SetError(cboVessel, "")
        End If
        If cboContainerType.Text = "" Then
            ErrorProvider1.SetError(cboContainerType, "Please select container type")
        Else
            ErrorProvider1.SetError(cboContainerType, "")
        End If
        If cboLoadingForwarder.Text = "" Then
            ErrorProvider1.SetError(cboLoadingForwarder, "Please select origin forwarder")
        Else
            ErrorProvider1.SetError(cboLoadingForwarder, "")
        End If
        If cboDestForwarder.Text = "" Then
            ErrorProvider1.SetError(cboDestForwarder, "Please select destination forwarder")
        Else
            ErrorProvider1.SetError(cboDestForwarder, "")
        End If
        If cboDestShipsAgent.Text = "" Then
            ErrorProvider1.SetError(cboDestShipsAgent, "Please select shippinline destination agent")
        Else
            ErrorProvider1.SetError(cboDestShipsAgent, "")
        End If
        If cboPortOfLoading.Text = "" Then
            ErrorProvider1.SetError(cboPortOfLoading, "Please select Port of loading")
        Else
            ErrorProvider1.SetError(cboPortOfLoading, "")
        End If
        If cboPortOfDischarge.Text = "" Then
            ErrorProvider1.SetError(cboPortOfDischarge, "Please select Port of discharge")
        Else
            ErrorProvider1.SetError(cboPortOfDischarge, "")
        End If

        If cboShippingLine.Text = "" Then
            ErrorProvider1.SetError(cboShippingLine, "Please select shipping line")
        Else
            ErrorProvider1.SetError(cboShippingLine, "")
        End If
        If txtVoyage.Text = "" Then
            ErrorProvider1.SetError(txtVoyage, "Please enter voyage number")
        Else
            ErrorProvider1.SetError(txtVoyage, "")
        End If

        If txtCepsRotation.Text = "" Then
            ErrorProvider1.SetError(txtCepsRotation, "Please enter CEPS Rotation Number")
        Else
            ErrorProvider1.SetError(txtCepsRotation, "")
        End If
    End Sub
    Private Sub ClearErrorMessages()
        ' Clears the same seventeen controls that ErrorMessages marks, so any field added there
        ' must be added here too.
        ErrorProvider1.SetError(txtBillLading, "")
        ErrorProvider1.SetError(txtSealNumber, "")
        ErrorProvider1.SetError(txtBookNo, "")
        ErrorProvider1.SetError(txtContainerNo, "")
        ErrorProvider1.SetError(dtpSailingDate, "")
        ErrorProvider1.SetError(dtpETA, "")
        ErrorProvider1.SetError(dtpRotationDate, "")
        ErrorProvider1.SetError(cboVessel, "")
        ErrorProvider1.SetError(cboContainerType, "")
        ErrorProvider1.SetError(cboLoadingForwarder, "")
        ErrorProvider1.SetError(cboDestForwarder, "")
        ErrorProvider1.SetError(cboDestShipsAgent, "")
        ErrorProvider1.SetError(cboPortOfLoading, "")
        ErrorProvider1.SetError(cboPortOfDischarge, "")
        ErrorProvider1.SetError(cboShippingLine, "")
        ErrorProvider1.SetError(txtVoyage, "")
        ErrorProvider1.SetError(txtCepsRotation, "")
    End Sub
#End Region


#End Region
End Class
