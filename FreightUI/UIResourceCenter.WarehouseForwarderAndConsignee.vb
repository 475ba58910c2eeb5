' Handles the warehouse, master-tracking, search, date-range, forwarder, consignee and house-note
' controls of the resource-center form. Most handlers read form-level values such as masterID and
' HouseID, build a domain object from them, call one method on it and then refresh a list view,
' panel or label with the result. Search results go into the shared dbArray and are shown through
' lvBLList.SetObjects, so the container search and the consignee search replace each other's
' output. Nearly every handler swallows exceptions, so a failed call leaves the screen unchanged
' and raises no error. Combo boxes are reloaded on click so they show records added elsewhere.
Imports System.Data.SqlClient
Imports Stimulsoft.Controls
Imports MailKit.Net.Smtp
Imports MimeKit
Imports LansaVex
#Disable Warning IDE1006 ' Naming Styles
Partial Public Class UIResourceCenter
#Enable Warning IDE1006 ' Naming Styles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the choice first. With no warehouse text, the error label is shown and nothing is
    ''' saved.
    ''' </summary>
    Private Sub btnChangeWarehouse_Click(sender As Object, e As EventArgs) Handles btnChangeWarehouse.Click
        Try
            If cboChangeWarehouse.Text = "" Then
                lblChangeWarehouseError.Visible = True
                lblChangeWarehouseError.Text = "Choose a warehouse"
                Exit Sub
            End If

            btnChangeWarehouse.Text = "O&K"

            Try
                If btnChangeWarehouse.Text = "E&xit" Then
                    pnlChangeWarehouse.Visible = False
                Else

                    ' Builds a master that carries only masterID, with neutral defaults for every
                    ' other argument, and links it to the chosen warehouse name.
                    ' editunstuffedinwarehouse reports success as True.
                    Dim uw As New unstuffedinwarehouse(0, cboChangeWarehouse.Text, New OceanMaster(masterID, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7))
                    If uw.editunstuffedinwarehouse = True Then
                        pnlChangeWarehouse.Visible = False
                        ' Reuses the tracking-list click handler to reload the warehouse label
                        ' from the database, so the panel shows the value just saved.
                        lvMasterTracking_Click(sender, e)
                    Else
                        ' On failure the panel stays open and the error label is shown with
                        ' whatever text it already holds.
                        lblChangeWarehouseError.Visible = True
                    End If

                End If

            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Looks up the warehouse recorded for the current master. trackwarehouse returns Nothing when
    ''' there is none, and that hides the warehouse panel.
    ''' </summary>
    Private Sub lvMasterTracking_Click(sender As Object, e As EventArgs) Handles lvMasterTracking.Click

        Try
            ' The empty instance exists only so trackwarehouse can be called on it, and its result
            ' replaces it.
            Dim unstuff As New unstuffedinwarehouse(0, "", Nothing)
            unstuff = unstuff.trackwarehouse(masterID)

            If unstuff Is Nothing Then
                pnlUnstuffWarehouse.Visible = False
            Else
                pnlUnstuffWarehouse.Visible = True
                lblWarehouse.Text = unstuff.warehouse
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Any committed pick puts the button back into its save state.
    ''' </summary>
    Private Sub cboChangeWarehouse_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboChangeWarehouse.SelectionChangeCommitted
        Try
            btnChangeWarehouse.Text = "O&K"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboWarehouse_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboWarehouse.SelectionChangeCommitted
        btnOK.Text = "O&K"
    End Sub

    Private Sub btnWarehouseCancel_Click(sender As Object, e As EventArgs) Handles btnWarehouseCancel.Click
        pnlChangeWarehouse.Visible = False
    End Sub

    Private Sub btnWArehsepanel_Click(sender As Object, e As EventArgs) Handles btnWArehsepanel.Click
        pnlWarehouse.Visible = False
    End Sub

    ''' <summary>
    ''' Keeps the range in order. Closing the From picker on a date after To moves To forward, so
    ''' From on the 10th with To on the 5th gives both the 10th.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror rule for the To picker: a To earlier than From pulls From back to it.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same ordering rule for the second pair of date pickers, which the preset ranges below fill.
    ''' </summary>
    Private Sub dtpFFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFdatefrom.CloseUp
        Try
            If dtpFdateto.Value < dtpFdatefrom.Value Then
                dtpFdateto.Value = dtpFdatefrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpFTo_CloseUp(sender As Object, e As EventArgs) Handles dtpFdateto.CloseUp
        Try
            If dtpFdateto.Value < dtpFdatefrom.Value Then
                dtpFdatefrom.Value = dtpFdateto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboWarehouse_Click(sender As Object, e As EventArgs) Handles cboWarehouse.Click
        ' Reloads the list on every click so warehouses added since the last load appear.
        cb.loadwarehouses(cboWarehouse)
    End Sub

    Private Sub lnkAddWarehouse_LinkClicked(sender As Object, e As EventArgs) Handles lnkAddWarehouse.LinkClicked
        Try
            addwarehouse.ShowDialog()
            ' Reloads after the modal dialog closes so a warehouse just added can be picked at
            ' once.
            cb.loadwarehouses(cboWarehouse)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup as the tracking-list click, but callable without an event.
    ''' </summary>
    Private Sub unstuffwarehouse()

        Try
            Dim unstuff As New unstuffedinwarehouse(0, "", Nothing)
            unstuff = unstuff.trackwarehouse(masterID)

            If unstuff Is Nothing Then
                pnlUnstuffWarehouse.Visible = False
            Else
                pnlUnstuffWarehouse.Visible = True
                lblWarehouse.Text = unstuff.warehouse
            End If

        Catch ex As Exception
        End Try
    End Sub


    Private Sub lnkMasterReset_LinkClicked(sender As Object, e As EventArgs) Handles lnkMasterReset.LinkClicked

        Try
            ' Asks first because the reset removes all tracking rows for this master. Answering No
            ' leaves without refreshing.
            If MsgBox("This will delete all master tracking information, do you want to continue?", vbYesNo, "Reset Master Tracking") = vbYes Then
                Dim tracking As New OceanMaster(masterID, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                ' resetmastertracking must return exactly 1 to count as success. Any other value
                ' only shows the message.
                If tracking.resetmastertracking = 1 Then
                    lvMasterTracking.Items.Clear()

                Else
                    MsgBox("Error", vbInformation, "Error")
                End If
            Else
                Exit Sub
            End If

            ' Reached after both success and failure of the reset, so the view is reloaded either
            ' way.
            btnRefresh.PerformClick()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Serves both links. Without a master there is nothing to attach containers to, so it returns.
    ''' </summary>
    Private Sub lnkAddContainers_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkAddContainers.LinkClicked, lnkMoreCargo.LinkClicked
        Try
            If masterID = "0" Then Exit Sub
            Dim child As New UIContainers(masterID, lblMasterBillofLading.Text)
            ' Hides the change-master panel so the dialog works only on the master passed in.
            child.pnlChageMaster.Visible = False
            child.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub btnSearch_Click_1(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            ' The trimmed text is the search key, and the results replace the bill-of-lading list.
            dbArray = cat.selectmasterbycontainernumber(txtSearchContainerNo.Text.Trim)
            lvBLList.SetObjects(dbArray)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtSearchContainerNo_TextChanged(sender As Object, e As EventArgs) Handles txtSearchContainerNo.TextChanged
        btnSearch.Enabled = True

        ' Searches as the user types once the text reaches four characters. TextLength counts the
        ' untrimmed text, so spaces count toward the limit.
        If txtSearchContainerNo.TextLength > 3 Then
            dbArray = cat.selectmasterbycontainernumber(txtSearchContainerNo.Text.Trim)
            lvBLList.SetObjects(dbArray)
        End If
    End Sub

    ''' <summary>
    ''' authorize runs again each time the form regains focus, not only on first load.
    ''' </summary>
    Private Sub UIResourceCenter_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        authorize()
    End Sub

    ''' <summary>
    ''' Turns a preset name into a from/to range on the second date pickers. Any other text leaves
    ''' them unchanged.
    ''' </summary>
    Private Sub cboFDates_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboFDates.SelectionChangeCommitted

        If cboFDates.Text = "Today" Then
            dtpFdatefrom.Value = Now.Date
            dtpFdateto.Value = Now.Date
        ElseIf cboFDates.Text = "This month" Then
            Dim month As Integer = 1
            Dim totaldays As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim firstdate As Date = New Date(Now.Year, Now.Month, 1)
            ' DaysInMonth gives the last day of the month, for example 30 for April, so the range
            ' ends on April 30.
            Dim lastdate As Date = New Date(Now.Year, Now.Month, totaldays)
            dtpFdatefrom.Value = firstdate
            dtpFdateto.Value = lastdate

        ElseIf cboFDates.Text = "This month to date" Then
            Dim month As Integer = 1
            Dim totaldays As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim firstdate As Date = New Date(Now.Year, Now.Month, 1)
            Dim lastdate As Date = Date.Today
            dtpFdatefrom.Value = firstdate
            dtpFdateto.Value = lastdate

        ElseIf cboFDates.Text = "Yesterday" Then
            Dim ts As New TimeSpan(1)
            Dim yesterday As Date
            yesterday = Now.Date.Subtract(ts)
            dtpFdatefrom.Value = yesterday
            dtpFdateto.Value = yesterday
            ' Unlike the other presets, this one also clicks Refresh.
            btnRefresh.PerformClick()

        ElseIf cboFDates.Text = "Last month" Then
            Dim month As Integer = 1
            ' AddMonths(-1) moves to the same day last month, clamped to that month's length, and
            ' only its year and month are used. In January this gives December of the previous
            ' year.
            Dim lastmonth As Date = Now.Date.AddMonths(-1)
            Dim firstdate As Date = New Date(lastmonth.Year, lastmonth.Month, 1)
            Dim totaldays As Integer = DateTime.DaysInMonth(lastmonth.Year, lastmonth.Month)
            Dim lastdate As Date = New Date(lastmonth.Year, lastmonth.Month, totaldays)
            dtpFdatefrom.Value = firstdate
            dtpFdateto.Value = lastdate

        ElseIf cboFDates.Text = "Next month" Then
            Dim month As Integer = 1
            Dim lastmonth As Date = Now.Date.AddMonths(1)
            Dim firstdate As Date = New Date(lastmonth.Year, lastmonth.Month, 1)
            Dim totaldays As Integer = DateTime.DaysInMonth(lastmonth.Year, lastmonth.Month)
            Dim lastdate As Date = New Date(lastmonth.Year, lastmonth.Month, totaldays)
            dtpFdatefrom.Value = firstdate
            dtpFdateto.Value = lastdate

        ElseIf cboFDates.Text = "Next two months" Then
            Dim month As Integer = 1
            ' The month two ahead supplies the end of the range, and the start is the first of
            ' next month. In March the range runs from April 1 to May 31.
            Dim lastmonth As Date = Now.Date.AddMonths(2)

            Dim firstdate As Date = New Date(Now.Year, Now.Month, 1).AddMonths(1)
            Dim totaldays As Integer = DateTime.DaysInMonth(lastmonth.Year, lastmonth.Month)
            Dim lastdate As Date = New Date(lastmonth.Year, lastmonth.Month, totaldays)
            dtpFdatefrom.Value = firstdate
            dtpFdateto.Value = lastdate

            ' Year expressions
        ElseIf cboFDates.Text = "This year" Then
            Dim firstdate As Date = New Date(Now.Year, 1, 1)
            Dim lastdate As Date = New Date(Now.Year, 12, 31)
            dtpFdatefrom.Value = firstdate
            dtpFdateto.Value = lastdate

        ElseIf cboFDates.Text = "Last year" Then
            Dim firstdate As Date = New Date(Now.Year - 1, 1, 1)
            Dim lastdate As Date = New Date(Now.Year - 1, 12, 31)
            dtpFdatefrom.Value = firstdate
            dtpFdateto.Value = lastdate

        ElseIf cboFDates.Text = "This year to date" Then
            Dim firstdate As Date = New Date(Now.Year, 1, 1)
            Dim lastdate As Date = Date.Today
            dtpFdatefrom.Value = firstdate
            dtpFdateto.Value = lastdate

        ElseIf cboFDates.Text = "Last year to date" Then
            Dim firstdate As Date = New Date(Now.Year - 1, 1, 1)
            ' Ends on today's day and month one year back. AddYears on February 29 gives February
            ' 28.
            Dim lastdate As Date = Date.Today.AddYears(-1)
            dtpFdatefrom.Value = firstdate
            dtpFdateto.Value = lastdate

        End If
    End Sub

    Private Sub btnForwarderRefresh_Click(sender As Object, e As EventArgs) Handles btnForwarderRefresh.Click
        Try
            ' With All Agents checked, the forwarder combo is ignored. Otherwise a forwarder must
            ' be chosen first.
            If chkbxAllAgents.Checked Then
                allagentsShipmentInfo()
            Else
                If cboForwarders.Text = "" Then
                    MsgBox("Please select a forwarder or check All Agents", vbInformation, "Shipment")
                    Exit Sub
                Else
                    forwarderinfo()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboForwarders_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboForwarders.SelectionChangeCommitted
        Try
            ' Keeps the chosen agent's id in _forwarderid. A selected item that is not a
            ' shippingagent makes the cast throw, the error is swallowed, and the old id stays.
            _forwarderid = CType(cboForwarders.SelectedItem, shippingagent).shippingagentid
        Catch ex As Exception
        End Try
    End Sub

    Private Sub chkbxAllAgents_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAllAgents.CheckedChanged
        ' Only checking the box has an effect: the forwarder list is rebuilt and all-agent data is
        ' loaded. Unchecking does nothing.
        If chkbxAllAgents.Checked = True Then
            cboForwarders.Items.Clear()
            loadforwarders()
            allagentsShipmentInfo()
        End If
    End Sub

    Private Sub AddEditHouseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles btnEditHouse.Click
        Try
            ' Needs a master because the house dialog opens for it, together with its bill of
            ' lading and vDirection.
            If masterID = 0 Then
                MsgBox("No Master selected", vbInformation, "")
                Exit Sub
            End If

            Dim addhouse As New AddHouseOcean(masterID, lblMasterBillofLading.Text, vDirection)
            addhouse.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtSearchContainerNo_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearchContainerNo.KeyUp
        ' Enter runs the same search as the button.
        If e.KeyCode = Keys.Enter Then
            btnSearch.PerformClick()
        End If
    End Sub

    Private Sub cboConsignee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboConsignee.SelectionChangeCommitted

        Try
            ' Filters masters for the chosen consignee within the From/To range of the first date
            ' pickers.
            searchhseid = CType(cboConsignee.SelectedItem, client).clientid
            dbArray = cat.selectmasterbyConsigneeResource(dtpFrom.Value, dtpTo.Value, searchhseid)
            lvBLList.SetObjects(dbArray)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboForwarders_Click(sender As Object, e As EventArgs) Handles cboForwarders.Click
        loadforwarders()
    End Sub

    Private Sub cboConsignee_Click(sender As Object, e As EventArgs) Handles cboConsignee.Click
        cb.loadAllclients(cboConsignee)
    End Sub

    Private Sub btnTrackCargo_Click(sender As Object, e As EventArgs) Handles btnTrackCargo.Click, tsmnuEnterTrackingItem.Click
        Try
            ' Tracking needs a house. The monitoring window opens non-modally and is owned by
            ' MainForm1.
            If HouseID = 0 Then
                MsgBox("No house selected", vbInformation, "No House")
                Exit Sub
            End If
            Try
                Dim strack As New UIShipmentMonitoring(lblBillOfLading.Text, HouseID, masterID, "")
                strack.Show(MainForm1)
            Catch ex As Exception

            End Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboChangeWarehouse_Click(sender As Object, e As EventArgs) Handles cboChangeWarehouse.Click
        cb.loadwarehouses(cboChangeWarehouse)
    End Sub

    Private Sub btnUpdateNote_Click(sender As Object, e As EventArgs) Handles btnUpdateNote.Click
        ' The button caption holds the state: Edit Note unlocks the notes box, and Update Note
        ' saves it.
        Select Case btnUpdateNote.Text

            Case "&Edit Note"
                lblNotes.ReadOnly = False
                btnUpdateNote.Text = "&Update Note"

            Case "&Update Note"
                ' Only notes and norrarixid are set before the save, so HouseID decides which
                ' house gets the note.
                Dim norrarix As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                norrarix.notes = lblNotes.Text
                norrarix.norrarixid = HouseID
                ' On success the box locks, the button is disabled and the house list is reloaded
                ' for masterID. On failure the box stays editable for another try.
                If norrarix.editnorrarixNotes Then
                    btnUpdateNote.Text = "&Edit Note"
                    lblNotes.ReadOnly = True
                    btnUpdateNote.Enabled = False
                    fill_HouseListview(masterID)
                End If
        End Select
    End Sub

    Private Sub AddReminderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddReminderToolStripMenuItem.Click
        ' Passes the selected house and the bill of lading, master and consignee labels to the
        ' reminder dialog.
        Dim reminder As New AddReminder(HouseID, lblBillOfLading.Text, lblMasterBillofLading.Text, lblConsignee.Text)
        reminder.ShowDialog()

    End Sub

    Private Sub AddBLReminderToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Opens the same dialog for the master, with a blank house bill of lading and consignee.
        Dim reminder As New AddReminder(HouseID, "", lblMasterBillofLading.Text, "")
        reminder.ShowDialog()
    End Sub

    Private Sub cboConsignee_KeyUp(sender As Object, e As KeyEventArgs) Handles cboConsignee.KeyUp


        Try

        Catch ex As Exception
        End Try

    End Sub

    Private Sub lnkCustomerSummary_LinkClicked(sender As Object, e As EventArgs) Handles lnkCustomerSummary.LinkClicked
        ' Opens the summary for the current bill of lading through showForm, which replaces an
        ' open copy.
        Dim uibl As New UIBLSummary(lblBillOfLading.Text)
        showForm(uibl)
    End Sub

    ''' <summary>
    ''' Shows a form as a child of MainForm1. If the active child has the same Name, it is closed
    ''' first, so only one copy of that form is open.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try
            If MainForm1.ActiveMdiChild.Name = formname.Name Then
                MainForm1.ActiveMdiChild.Close()
                formname.MdiParent = MainForm1
                formname.Show()
            Else
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Catch ex As Exception
            ' With no active child, ActiveMdiChild is Nothing and reading its Name throws. In that
            ' case the form is still shown, while any other error leaves it unshown.
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Finally
            ' Resumes layout in Finally so a failure cannot leave the form's layout suspended.
            Me.ResumeLayout()
        End Try
    End Sub

    Private Sub cboConsignee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboConsignee.SelectedIndexChanged
        ' Runs the same consignee query as the committed handler. This event also fires when the
        ' selection is changed in code.
        searchhseid = CType(cboConsignee.SelectedItem, client).clientid
        dbArray = cat.selectmasterbyConsigneeResource(dtpFrom.Value, dtpTo.Value, searchhseid)
        lvBLList.SetObjects(dbArray)
    End Sub

End Class
