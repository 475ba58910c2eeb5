' Drives the freight shipment form: it finds shipments, loads the chosen one into the edit fields,
' keeps the lookup combos filled and marks missing input. Searches (document number, container
' number or a date range) store their result in the shared _ar, with the shared direction as the
' Import/Export filter, and then call fill_Listview to show it. Picking a row in lvResults copies
' its columns into the form and fills the house list. A double-click then unlocks the panel for
' editing. Dialogs that add lookup records are each followed by a reload of the combo they feed.
Imports LansaVex
Imports Stimulsoft.Controls

Partial Public Class UINewFreight
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the selected row of lvResults into the edit fields by fixed column position. The
    ''' fixed column indexes must match the column order that fill_Listview writes. It also switches
    ''' btnAdd and btnExit into edit/cancel mode.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' SelectedItems(0) throws when no row is selected. The Catch reports it in a "List
            ' Click" message box, and no field is changed.
            Dim lvi As ListViewItem = lvResults.SelectedItems(0)
            lblJobNumber.Text = lvi.SubItems(5).Text
            txtBillLading.Text = lvi.SubItems(1).Text
            cboPortOfLoading.Text = lvi.SubItems(3).Text
            ' The column text is converted to a Date. Text that does not parse throws, and every
            ' field from here on keeps its old value.
            dtpETA.Value = lvi.SubItems(4).Text
            txtBookNo.Text = lvi.Text
            NoOfContainers = lvi.SubItems(6).Text
            txtGrossWeight.Text = lvi.SubItems(8).Text
            txtVolume.Text = lvi.SubItems(9).Text
            txtContainerNo.Text = lvi.SubItems(10).Text
            cboShippingLine.Text = lvi.SubItems(11).Text
            cboPortOfDischarge.Text = lvi.SubItems(13).Text
            cboVessel.Text = lvi.SubItems(14).Text
            cboLoadingForwarder.Text = lvi.SubItems(15).Text
            ' Only the exact text "Import" checks the box. Changing Checked raises
            ' chkboxImport_CheckedChanged, so loading a row also changes direction for later
            ' searches.
            If lvi.SubItems(18).Text = "Import" Then
                chkboxImport.Checked = True
            Else
                chkboxImport.Checked = False
            End If
            omid = lvi.SubItems(19).Text
            cboContainerType.Text = lvi.SubItems(20).Text
            dtpDateReceived.Value = lvi.SubItems(29).Text
            txtBoxFileNo.Text = lvi.SubItems(30).Text
            lvi = Nothing
            ' Delete is disabled first and is re-enabled for the two accounting groups only after
            ' fill_HouseListview returns. An exception anywhere above therefore leaves it
            ' disabled.
            btnDelete.Enabled = False
            btnAdd.Text = "&Edit"
            btnAdd.ImageIndex = 6
            btnExit.Text = "&Cancel"
            btnExit.ImageIndex = 8

            fill_HouseListview()
            If UserGroup = "Accounting" Or UserGroup = "Accounts" Then
                btnDelete.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "List Click")
        End Try
    End Sub


    ''' <summary>
    ''' Nothing is deleted unless the user answers Yes. Worker.Start runs only after deleteInfo has
    ''' returned.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Call deleteInfo()
            Worker.Start()
        End If
    End Sub
    ''' <summary>
    ''' Unlocks pnlMain for editing and disables lvResults, so the record being edited cannot be
    ''' swapped by a click or arrow key until the list is re-enabled.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            btnAdd.ImageIndex = 6
            txtBillLading.Focus()
            btnExit.Text = "&Cancel"
            btnExit.ImageIndex = 8
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call fill_Listview(" ")
    End Sub

    Private Sub cboFreightPayAt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub AddMasterOcean_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Try
            MyBase.Dispose()
            components.Dispose()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Runs on MyBase.Load together with UINewFreight_Load_1, which performs the same steps. This
    ''' one swallows any exception, while the other lets it propagate.
    ''' </summary>
    Private Sub AddMasterOcean_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim loc As New loadsticombos
        Try
            Dim mycompany As New company(0, "", "", "", "", "", "", "", Nothing, "", "", "", "", "", "", "", "", "", "", "", "", "", False, False)
            Call loadclragent()
            Call loadcombos()
            mycompany = mycompany.SelectCompany
            loc.loadports(cboPortOfDischarge)
            ' The defaults are applied after loadports has filled the discharge list.
            cboPortOfDischarge.Text = "TEMA"
            cboCategories.Text = "NON COMMERCIAL"

            Call loadclients()
            Call authorize()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub authorize()
        If UserGroup = "Accounting" Then

        End If
    End Sub
    ''' <summary>
    ''' All loaders share one Try, so a failure in one skips every loader after it without any
    ''' message.
    ''' </summary>
    Private Sub loadcombos()
        Dim loc As New loadsticombos
        Try
            loc.loadcontainertypes(cboContainerType)
            loc.myshippinglines(cboShippingLine, myuserid)
            loc.loadports(cboPortOfLoading)
            loc.loadagents(cboLoadingForwarder)
            loc.loadAllclients(cboConsignee)
            loc.loadpackagetypes(cboPackageType)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub loadclragent()

    End Sub
    Private Sub loadLoadingPort()

        Dim loc As New loadsticombos
        loc.loadports(cboPortOfLoading)
    End Sub
    Private Sub loadShippingLine()
        Dim loc As New loadsticombos
        loc.myshippinglines(cboShippingLine, myuserid)
    End Sub
    ''' <summary>
    ''' Reloads cboVessel with the vessels of the selected shipping line. SelectedItem must be a
    ''' shippingline. With nothing selected, reading shippinglineid throws a NullReferenceException.
    ''' </summary>
    Private Sub loadVessel()
        Dim loc As New loadsticombos
        ' The shippingline is built with placeholder values only to carry the id into loadvessels.
        Dim shp As New shippingline(CType(cboShippingLine.SelectedItem, shippingline).shippinglineid, "", "", "", "", "", "", "", "", "", Nothing, 12, 0D)
        loc.loadvessels(cboVessel, shp.shippinglineid)
    End Sub
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp

        ' KeyUp fires after the arrow key has moved the selection, so the row that is now selected
        ' gets loaded.
        If e.KeyCode = Windows.Forms.Keys.Up Or e.KeyCode = Windows.Forms.Keys.Down Then
            Call lvResults_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until AddAgent closes, so the reload picks up any agent added there.
    ''' </summary>
    Private Sub btnForwarder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForwarder.Click
        AddAgent.ShowDialog()
        Call loadLoadingForwarder()
    End Sub
    Private Sub loadLoadingForwarder()
        Dim loc As New loadsticombos
        loc.loadagents(cboLoadingForwarder)
    End Sub
    ''' <summary>
    ''' Sets or clears one ErrorProvider icon per required field, so it can be called repeatedly
    ''' without leaving stale icons. Only an exact empty string counts as blank: a field holding
    ''' only spaces passes.
    ''' </summary>
    Private Sub ErrorMessages()

        If txtBillLading.Text = "" Then
            Me.ErrorProvider1.SetError(txtBillLading, "Cannot leave bill of lading blank")
        Else
            Me.ErrorProvider1.SetError(txtBillLading, "")
        End If
        If txtBookNo.Text = "" Then
            Me.ErrorProvider1.SetError(txtBookNo, "Cannot leave blank")
        Else
            Me.ErrorProvider1.SetError(txtBookNo, "")
        End If
        If txtContainerNo.Text = "" Then
            Me.ErrorProvider1.SetError(txtContainerNo, "Please enter container number")
        Else
            Me.ErrorProvider1.SetError(txtContainerNo, "")
        End If

        ' Only the date part is compared, so an ETA on today's date at any time is flagged. Every
        ' other date, past or future, passes.
        If dtpETA.Value.Date = Now.Date Then
            Me.ErrorProvider1.SetError(dtpETA, "Please Check ETA")
        Else
            Me.ErrorProvider1.SetError(dtpETA, "")
        End If
        If cboVessel.Text = "" Then
            Me.ErrorProvider1.SetError(cboVessel, "Please select vessel")
        Else
            Me.ErrorProvider1.SetError(cboVessel, "")
        End If
        If cboContainerType.Text = "" Then
            Me.ErrorProvider1.SetError(cboContainerType, "Please select container type")
        Else
            Me.ErrorProvider1.SetError(cboContainerType, "")
        End If

        If cboLoadingForwarder.Text = "" Then
            Me.ErrorProvider1.SetError(cboLoadingForwarder, "Please select origin forwarder")
        Else
            Me.ErrorProvider1.SetError(cboLoadingForwarder, "")
        End If
        If cboPortOfLoading.Text = "" Then
            Me.ErrorProvider1.SetError(cboPortOfLoading, "Please select Port of loading")
        Else
            Me.ErrorProvider1.SetError(cboPortOfLoading, "")
        End If
        If cboPortOfDischarge.Text = "" Then
            Me.ErrorProvider1.SetError(cboPortOfDischarge, "Please select Port of discharge")
        Else
            Me.ErrorProvider1.SetError(cboPortOfDischarge, "")
        End If
        If cboShippingLine.Text = "" Then
            Me.ErrorProvider1.SetError(cboShippingLine, "Please select shipping line")
        Else
            Me.ErrorProvider1.SetError(cboShippingLine, "")
        End If

        If txtDescription.Text = "" Then
            Me.ErrorProvider1.SetError(txtDescription, "Please describe package contents")
        Else
            Me.ErrorProvider1.SetError(txtDescription, "")
        End If

        If cboCategories.Text = "" Then
            Me.ErrorProvider1.SetError(cboCategories, "Please select item category")
        Else
            Me.ErrorProvider1.SetError(cboCategories, "")
        End If
        If cboConsignee.Text = "" Then
            Me.ErrorProvider1.SetError(cboConsignee, "Please select consignee")
        Else
            Me.ErrorProvider1.SetError(cboConsignee, "")
        End If
    End Sub
    ''' <summary>
    ''' Clears the same thirteen controls that ErrorMessages can mark.
    ''' </summary>
    Private Sub ClearErrorMessages()
        Me.ErrorProvider1.SetError(cboConsignee, "")
        Me.ErrorProvider1.SetError(txtBillLading, "")
        Me.ErrorProvider1.SetError(cboCategories, "")
        Me.ErrorProvider1.SetError(txtBookNo, "")
        Me.ErrorProvider1.SetError(txtDescription, "")
        Me.ErrorProvider1.SetError(txtContainerNo, "")
        Me.ErrorProvider1.SetError(dtpETA, "")
        Me.ErrorProvider1.SetError(cboVessel, "")
        Me.ErrorProvider1.SetError(cboContainerType, "")
        Me.ErrorProvider1.SetError(cboLoadingForwarder, "")
        Me.ErrorProvider1.SetError(cboPortOfLoading, "")
        Me.ErrorProvider1.SetError(cboPortOfDischarge, "")
        Me.ErrorProvider1.SetError(cboShippingLine, "")
    End Sub

    Private Sub btnShippineline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShippineline.Click
        AddShippingLine.ShowDialog()
        Call loadShippingLine()
    End Sub

    Private Sub btnVessel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVessel.Click
        AddVessel.ShowDialog()
        ' loadVessel needs a shipping line selected in cboShippingLine.
        Call loadVessel()
    End Sub

    Private Sub btnLoadingPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AddPort.ShowDialog()
        Call loadLoadingPort()
    End Sub


    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearchContainerNo.KeyUp
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            ' PerformClick does nothing while btnSearch1 is disabled, which is the case whenever
            ' the container box is empty.
            btnSearch1.PerformClick()
        End If
    End Sub


    ''' <summary>
    ''' Searches by ETA or by entry date between the two pickers, using only their date parts. If
    ''' neither radio button is checked, _ar keeps the previous result and fill_Listview shows it
    ''' again.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            MainForm1.tsFormStatus.Text = "Searching for shipment..."

            If rbETA.Checked = True Then
                _ar = cat.selectmasterbyetaFreight(dtpFrom.Value.Date, dtpTo.Value.Date, direction)
            ElseIf rbEntryDate.Checked = True Then
                _ar = cat.selectmasterbyEntryDateFreight(dtpFrom.Value.Date, dtpTo.Value.Date, direction)
            End If
            Call fill_Listview()

            ' This line is skipped on an exception, so the status bar then stays at "Searching for
            ' shipment...".
            MainForm1.tsFormStatus.Text = "Ready"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks btnRefresh. The search therefore uses
    ''' whichever date type (ETA or entry date) is currently chosen by the radio buttons.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                Call btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim d1 As Integer = 1
                Dim daysInMonth As Integer
                ' DaysInMonth gives the last day, for example 30 in a 30-day month, so the range
                ' runs from the 1st to the 30th.
                daysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                Dim dtime1 As New DateTime(Now.Year, Now.Month, 1)
                Dim dtime2 As New DateTime(Now.Year, Now.Month, daysInMonth)

                dtpFrom.Value = dtime1
                dtpTo.Value = dtime2
                Call btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim d1 As Integer = 1

                Dim daysInMonth As Integer
                daysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                Dim dtime1 As New DateTime(Now.Year, Now.Month, 1)
                Dim dtime2 As New DateTime
                dtime2 = Date.Today
                dtpFrom.Value = dtime1
                dtpTo.Value = dtime2
                Call btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim day As New TimeSpan(1)
                Dim dtime1 As New DateTime
                ' TimeSpan(1) is one tick, so dtime1 is 23:59:59.9999999 on the previous day.
                ' btnRefresh reads .Value.Date, which turns it into yesterday's date.
                dtime1 = Now.Date - day
                dtpFrom.Value = dtime1
                dtpTo.Value = dtime1
                Call btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim d1 As Integer = 1
                Dim daysInMonth As Integer
                Dim actMonth As Integer = Now.Month - 1
                Dim actYear As New Integer
                ' When the current month is January, Now.Month - 1 gives 0. It wraps to December
                ' (12) of the previous year, so the DateTime constructor never gets month 0.
                If actMonth = 0 Then
                    actMonth = 12
                    actYear = Now.Year - 1
                Else
                    actYear = Now.Year
                End If
                Dim dtime1 As New DateTime(actYear, actMonth, 1)
                daysInMonth = Date.DaysInMonth(actYear, actMonth)
                Dim dtime2 As New DateTime(actYear, actMonth, daysInMonth)
                dtpFrom.Value = dtime1
                dtpTo.Value = dtime2
                Call btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim dtime1 As New DateTime(Now.Year, 1, 1)
                Dim dtime2 As New DateTime(Now.Year, 12, 31)
                dtpFrom.Value = dtime1
                dtpTo.Value = dtime2
                Call btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim dtime1 As New DateTime(Now.Year - 1, 1, 1)
                Dim dtime2 As New DateTime(Now.Year - 1, 12, 31)
                dtpFrom.Value = dtime1
                dtpTo.Value = dtime2
                Call btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim dtime1 As New DateTime(Now.Year, 1, 1)
                Dim dtime2 As New DateTime()
                dtime2 = Date.Today
                dtpFrom.Value = dtime1
                dtpTo.Value = dtime2
                Call btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim dtime1 As New DateTime(Now.Year - 1, 1, 1)
                Dim dtime2 As New DateTime()
                ' Ends on today's month and day one year back. AddYears maps a 29 February to 28
                ' February.
                dtime2 = Date.Today.AddYears(-1)
                dtpFrom.Value = dtime1
                dtpTo.Value = dtime2
                Call btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When both boxes hold text, the document number wins. The TextChanged handlers normally keep
    ''' only one box filled. With both boxes empty, nothing is searched, but the status still
    ''' returns to "Ready".
    ''' </summary>
    Private Sub btnSearch1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch1.Click
        Try
            MainForm1.tsFormStatus.Text = "Searching for shipment..."

            If txtSearch.TextLength > 0 Then

                _ar = cat.selectmasterbyDocumentNo(txtSearch.Text, direction)
                Call fill_Listview()
            ElseIf txtSearchContainerNo.TextLength > 0 Then
                _ar = cat.selectmasterbycontainernumberFreight(txtSearchContainerNo.Text, direction)
                Call fill_Listview()
            End If

            ' Both boxes are re-enabled after a search, so the user can switch search type without
            ' clearing the current text first.
            txtSearchContainerNo.Enabled = True
            txtSearch.Enabled = True
            MainForm1.tsFormStatus.Text = "Ready"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Makes the two search boxes mutually exclusive and enables btnSearch1 only when this box has
    ''' text.
    ''' </summary>
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Call cleaner()

        If txtSearch.Text = "" Then
            btnSearch1.Enabled = False
            txtSearchContainerNo.Enabled = True

        Else
            ' The other box is cleared before btnSearch1 is enabled. Clearing it raises its
            ' TextChanged, which disables btnSearch1, so the reverse order would leave the button
            ' disabled.
            txtSearchContainerNo.Text = ""
            txtSearchContainerNo.Enabled = False
            btnSearch1.Enabled = True

        End If

    End Sub


    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
    End Sub

    ''' <summary>
    ''' Keeps From no later than To by pulling From back. It only runs when the calendar drop-down
    ''' closes, so a date typed into dtpTo is not checked here.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try

            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of txtSearch_TextChanged. Clearing txtSearch before enabling btnSearch1 matters for
    ''' the same reason.
    ''' </summary>
    Private Sub txtSearchContainerNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchContainerNo.TextChanged
        Call cleaner()

        If txtSearchContainerNo.Text = "" Then
            btnSearch1.Enabled = False
            txtSearch.Enabled = True

        Else
            txtSearch.Text = ""
            txtSearch.Enabled = False
            btnSearch1.Enabled = True

        End If

    End Sub




    Private Sub txtSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.Click
        txtSearch.Enabled = True
    End Sub

    Private Sub txtSearchContainerNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchContainerNo.Click
        txtSearchContainerNo.Enabled = True
    End Sub

    ''' <summary>
    ''' The package types are reloaded on every click, so the list is refreshed each time the combo
    ''' is opened by mouse.
    ''' </summary>
    Private Sub cboPackageType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPackageType.Click
        Dim loc As New loadsticombos
        Call loc.loadpackagetypes(cboPackageType)
    End Sub

    ''' <summary>
    ''' direction is the shared filter passed to every search in this form, so toggling it affects
    ''' the next search rather than the current results.
    ''' </summary>
    Private Sub chkboxImport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkboxImport.CheckedChanged
        If chkboxImport.Checked = True Then
            direction = "Import"
        Else
            direction = "Export"
        End If
    End Sub

    ''' <summary>
    ''' Both the consignee list and the notify-party list are reloaded, since AddClients may have
    ''' added a client used by either.
    ''' </summary>
    Private Sub btnAddConsignee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddConsignee.Click
        AddClients.ShowDialog()
        Call loadclients()
        Call loadNotifyParties()
    End Sub

    ''' <summary>
    ''' Until the package count changes, txtWeight simply mirrors the gross weight text.
    ''' </summary>
    Private Sub txtGrossWeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGrossWeight.TextChanged
        Try
            txtWeight.Text = txtGrossWeight.Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub nudNoOfPkgs_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudNoOfPkgs.ValueChanged
        Try
            ' Weight per package is gross weight divided by the package count, for example 1000 /
            ' 4 = 250. An empty gross weight counts as 0. Non-numeric text or a count of 0 throws,
            ' the exception is caught, and txtWeight keeps its old value.
            txtWeight.Text = CDec(IIf(txtGrossWeight.Text = "", 0, txtGrossWeight.Text)) / Convert.ToInt32(nudNoOfPkgs.Value)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the calculation on KeyUp so that typing a number updates the weight at once.
    ''' </summary>
    Private Sub nudNoOfPkgs_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles nudNoOfPkgs.KeyUp
        Try
            txtWeight.Text = CDec(IIf(txtGrossWeight.Text = "", 0, txtGrossWeight.Text)) / Convert.ToInt32(nudNoOfPkgs.Value)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAddPkg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPkg.Click
        AddPackageType.ShowDialog()
        Dim loc As New loadsticombos
        loc.loadpackagetypes(cboPackageType)
    End Sub

    ''' <summary>
    ''' The port button's only handler, so the dialog opens once per press; the new port is offered
    ''' as port of discharge and of loading.
    ''' </summary>
    Private Sub btnLoadingPort_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadingPort.Click
        AddPort.ShowDialog()
        Dim loc As New loadsticombos
        loc.loadports(cboPortOfDischarge)
        loc.loadports(cboPortOfLoading)
    End Sub

    ''' <summary>
    ''' Performs the same steps as AddMasterOcean_Load, but without a Try, so an exception here is
    ''' not swallowed.
    ''' </summary>
    Private Sub UINewFreight_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mycompany As New company(0, "", "", "", "", "", "", "", Nothing, "", "", "", "", "", "", "", "", "", "", "", "", "", False, False)
        Dim loc As New loadsticombos
        Call loadclragent()
        Call loadcombos()
        mycompany = mycompany.SelectCompany
        loc.loadports(cboPortOfDischarge)
        cboPortOfDischarge.Text = "TEMA"
        cboCategories.Text = "NON COMMERCIAL"
        Call loadclients()
        Call authorize()
    End Sub


    ''' <summary>
    ''' SelectionChangeCommitted has no Try, so an exception thrown by loadVessel here reaches the
    ''' caller. SelectedIndexChanged below catches it instead.
    ''' </summary>
    Private Sub cboShippingLine_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboShippingLine.SelectionChangeCommitted
        Call loadVessel()
    End Sub

    Private Sub cboShippingLine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboShippingLine.SelectedIndexChanged
        Try
            loadVessel()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checking the box fetches a temporary job number into tempNumber. Unchecking it clears
    ''' tempNumber but does not touch fields that were already filled.
    ''' </summary>
    Private Sub chkbxTempJob_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxTempJob.CheckedChanged
        If chkbxTempJob.Checked = True Then
            ' The norrarix is built with placeholder arguments only to call temporaryJobNumber.
            Dim myhouseshp As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, DateTime.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, DateTime.MinValue, DateTime.MinValue, Nothing, "PREPAID", Nothing, Nothing, DateTime.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            tempNumber = myhouseshp.temporaryJobNumber()
        Else
            tempNumber = ""
        End If
    End Sub

    ''' <summary>
    ''' The fields are filled when focus leaves the checkbox, not when it is checked. The temporary
    ''' number is copied into every text field that must not be blank, so ErrorMessages finds them
    ''' filled.
    ''' </summary>
    Private Sub chkbxTempJob_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkbxTempJob.Leave
        If chkbxTempJob.Checked = True Then
            txtBoxFileNo.Text = "TEMP"
            txtBookNo.Text = tempNumber
            txtContainerNo.Text = tempNumber
            txtBillLading.Text = tempNumber
            cboShippingLine.Text = "NONE"
            txtDescription.Text = tempNumber
            cboPackageType.Text = "PACKAGE"
            txtNotes.Text = tempNumber
        End If
    End Sub

End Class
