' Searches master shipment records and keeps the shipment entry fields of this form consistent as
' the user edits them. Searches run either over a date range picked by the radio buttons or over a
' bill of lading or container number. Results go into _ar before fill_Listview is called.
' shipDirection, set by the import checkbox, is passed to every search. For carrier, vessel, port
' and forwarder combos, an id left at 0 beside non-empty text means the entry is unknown, so the
' matching add dialog opens. NewBillofLading carries the new name back from that dialog. The 20FT
' and 40FT counters drive the unit count, which in turn picks FCL or LCL and enables container
' entry.
Imports LansaVex
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Design
Imports Stimulsoft.Report.Export
Imports MySql.Data.MySqlClient
Imports FreightUI.CustomExtensionMethods.CustomMethodHelper
Imports System.Security.Cryptography.X509Certificates
Imports Stimulsoft.Controls.Win.DataVisualization
Imports FontAwesome.Sharp

Partial Public Class AddMasterOcean
    Inherits Form

    ''' <summary>
    ''' The type string decides whether the add dialog works on airlines or shipping lines. After
    ''' the dialog closes, the list is reloaded before its text is set from NewBillofLading. The
    ''' shared value is then cleared so the next dialog return cannot reuse a stale name.
    ''' </summary>
    Private Sub btnShippineline_Click(sender As Object, e As EventArgs) Handles btnShippineline.Click
        If chkbxAirFreight.Checked = True Then
            type = "Airline"
        Else
            type = "Shipline"
        End If

        Dim addshippline As New AddShippingLine(type, cboShippingLine.Text)
        addshippline.ShowDialog()
        loadShippingLine()
        cboShippingLine.Text = NewBillofLading
        NewBillofLading = ""
    End Sub

    ''' <summary>
    ''' Follows the same dialog, reload, assign and clear order as the shipping line button. The
    ''' current shipping line is also passed so the new vessel can be tied to it.
    ''' </summary>
    Private Sub btnVessel_Click(sender As Object, e As EventArgs) Handles btnVessel.Click
        If chkbxAirFreight.Checked = True Then
            type = "Airline"
        Else
            type = "Shipline"
        End If
        Dim vesselForm As New AddVessel(type, cboVessel.Text, cboShippingLine.Text)
        vesselForm.ShowDialog()
        loadVessel()
        cboVessel.Text = NewBillofLading
        NewBillofLading = ""
    End Sub

    ''' <summary>
    ''' Ports need no air or sea type, so the dialog is opened without arguments.
    ''' </summary>
    Private Sub btnLoadingPort_Click(sender As Object, e As EventArgs) Handles btnLoadingPort.Click
        Dim portForm As New AddPort
        portForm.ShowDialog()
        loadLoadingPort()
        cboPortOfLoading.Text = NewBillofLading
        NewBillofLading = ""
    End Sub

    ''' <summary>
    ''' Terminals are reloaded on every click or focus for the port of loading that is selected at
    ''' that moment. If no port is selected, the cast yields Nothing and reading portid throws. The
    ''' empty Catch then leaves the terminal list as it was.
    ''' </summary>
    Private Sub cboLoadTerminal_Click(sender As Object, e As EventArgs) Handles cboLoadTerminal.Click, cboLoadTerminal.GotFocus
        Try
            cb.loadterminal(cboLoadTerminal, CType(cboPortOfLoading.SelectedItem, port).portid)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lets Enter in the container number box run the same search as the search button.
    ''' </summary>
    Private Sub txtSearcher_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearchContainerNo.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnSearch1.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' The date part of both pickers is passed, so the time of day plays no part. If no date radio
    ''' button is checked, _ar keeps its previous results and the list is filled again from them.
    ''' The status text is reset on both the success path and the error path.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            MainForm1.tsFormStatus.Text = "Searching for shipment..."
            If rbETA.Checked = True Then
                _ar = cat.selectmasterbyetaConso(dtpFrom.Value.Date, dtpTo.Value.Date, shipDirection)
            ElseIf rbSailingDate.Checked = True Then
                _ar = cat.selectmasterbysailingdate(dtpFrom.Value.Date, dtpTo.Value.Date, shipDirection)
            ElseIf rbEntryDate.Checked = True Then
                _ar = cat.selectmasterbyentrydateConso(dtpFrom.Value.Date, dtpTo.Value.Date, shipDirection)
            End If
            fill_Listview()
            MainForm1.tsFormStatus.Text = "Ready"
        Catch ex As Exception
            MainForm1.tsFormStatus.Text = "Ready"
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then runs the refresh search. Text that matches no preset
    ''' does nothing. Setting Value from code does not raise CloseUp, so the from/to ordering
    ''' handlers are not involved, and every preset already has from no later than to.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim firstDay As Integer
            Dim daysInMonth As Integer
            Dim month As Integer
            Dim year As Integer
            Dim startDate As Date
            Dim endDate As Date
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                firstDay = 1
                daysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                startDate = New Date(Now.Year, Now.Month, 1)
                endDate = New Date(Now.Year, Now.Month, daysInMonth)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                firstDay = 1
                daysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                startDate = New Date(Now.Year, Now.Month, 1)
                endDate = Date.Today
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' Subtracting one tick from midnight today gives the last instant of the previous
                ' day. The pickers therefore show yesterday's date, and the refresh search uses
                ' its .Date.
                Dim oneTick As System.TimeSpan = New System.TimeSpan(1)
                startDate = Now.Date
                startDate = startDate.Subtract(oneTick)
                dtpFrom.Value = startDate
                dtpTo.Value = startDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                firstDay = 1
                ' With Now.Month = 1 the month becomes 0, so it wraps to month 12 of the previous
                ' year.
                month = Now.Month - 1
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                startDate = New Date(year, month, 1)
                daysInMonth = Date.DaysInMonth(year, month)
                endDate = New Date(year, month, daysInMonth)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Next month" Then
                firstDay = 1
                ' With Now.Month = 12 the month becomes 13, so it wraps to month 1 of the next
                ' year.
                month = Now.Month + 1
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                startDate = New Date(year, month, 1)
                daysInMonth = Date.DaysInMonth(year, month)
                endDate = New Date(year, month, daysInMonth)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Next two months" Then
                firstDay = 1
                ' With Now.Month = 11 the month becomes 13 and wraps to 1 of next year. The start
                ' is then the first day of month 12 and the end is the last day of month 1. The
                ' range always starts at next month, not this one.
                month = Now.Month + 2
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                startDate = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                daysInMonth = Date.DaysInMonth(year, month)
                endDate = New Date(year, month, daysInMonth)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                startDate = New Date(Now.Year, 1, 1)
                endDate = New Date(Now.Year, 12, 31)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                startDate = New Date(Now.Year - 1, 1, 1)
                endDate = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                startDate = New Date(Now.Year, 1, 1)
                endDate = Date.Today
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                startDate = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) keeps the same month and day one year back, so the range covers the
                ' same part of last year as "This year to date" covers of this year.
                endDate = Date.Today.AddYears(-1)
                dtpFrom.Value = startDate
                dtpTo.Value = endDate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A bill of lading search takes precedence over a container number search. Only the container
    ''' search also passes myuserid. With both boxes empty the list is not touched. Both boxes are
    ''' re-enabled afterwards, undoing the mutual disabling done by their TextChanged handlers.
    ''' </summary>
    Private Sub btnSearch1_Click(sender As Object, e As EventArgs) Handles btnSearch1.Click


        MainForm1.tsFormStatus.Text = "Searching for shipment..."
        If txtSearch.TextLength > 0 Then
            _ar = cat.selectmasterbybilloflading(txtSearch.Text, shipDirection)
            fill_Listview()
        ElseIf txtSearchContainerNo.TextLength > 0 Then
            _ar = cat.selectmasterbycontainernumber(txtSearchContainerNo.Text, shipDirection, myuserid)
            fill_Listview()
        End If

        txtSearchContainerNo.Enabled = True
        txtSearch.Enabled = True
        MainForm1.tsFormStatus.Text = "Ready"

    End Sub

    ''' <summary>
    ''' The two search boxes are kept mutually exclusive. Typing here clears and disables the
    ''' container box. Emptying this box re-enables the container box and disables the search
    ''' button.
    ''' </summary>
    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        txtSearchContainerNo.Text = ""

        txtSearchContainerNo.Enabled = False


        If txtSearch.Text = "" Then
            btnSearch1.Enabled = False
            txtSearchContainerNo.Enabled = True
        Else
            btnSearch1.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Keeps the range ordered: moving From past To pulls To forward to match.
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
    ''' Moving To before From pulls From back to match.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboPortofTransit_Click(sender As Object, e As EventArgs) Handles cboPortofTransit.Click, cboPortofTransit.GotFocus
        cb.loadports(cboPortofTransit)
    End Sub

    ''' <summary>
    ''' The terminal list depends on the discharge port, so it is reloaded before the port code is
    ''' shown. With no selection the cast gives Nothing, and the exception is swallowed.
    ''' </summary>
    Private Sub cboPortOfDischarge_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboPortOfDischarge.SelectionChangeCommitted
        Try
            loaddischargeportterminal()
            txtDischargePortCode.Text = CType(cboPortOfDischarge.SelectedItem, port).code
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboPortofTransit_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboPortofTransit.SelectionChangeCommitted
        Try
            txtTransitPortCode.Text = CType(Me.cboPortofTransit.SelectedItem, port).code
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDischargeTerminal_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDischargeTerminal.SelectionChangeCommitted
        Try
            txtDischargeTerminalCode.Text = CType(cboDischargeTerminal.SelectedItem, terminal).terminalCode
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only warns when no discharge port is chosen, since terminals are listed per port.
    ''' </summary>
    Private Sub cboDischargeTerminal_MouseClick(sender As Object, e As MouseEventArgs) Handles cboDischargeTerminal.MouseClick
        If cboPortOfDischarge.SelectedItem Is Nothing = True Then
            MsgBox("Please select port of discharge")
        Else

        End If
    End Sub

    ''' <summary>
    ''' Terminals are reloaded on every drop-down, so they follow the current discharge port.
    ''' </summary>
    Private Sub cboDischargeTerminal_DropDown(sender As Object, e As EventArgs) Handles cboDischargeTerminal.DropDown
        loaddischargeportterminal()
    End Sub

    ''' <summary>
    ''' Unlike the SelectionChangeCommitted handler, this one also stores dischPortID, so
    ''' code-driven selections update it too.
    ''' </summary>
    Private Sub cboPortOfDischarge_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPortOfDischarge.SelectedIndexChanged
        Try
            loaddischargeportterminal()
            txtDischargePortCode.Text = CType(cboPortOfDischarge.SelectedItem, port).code
            dischPortID = CType(cboPortOfDischarge.SelectedItem, port).portid
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboContainerType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboContainerType.SelectionChangeCommitted

    End Sub

    Private Sub lblId_Click(sender As Object, e As EventArgs) Handles lblId.Click

    End Sub

    ''' <summary>
    ''' Container entry is enabled only for a record with a nonzero omid that has more than one
    ''' unit.
    ''' </summary>
    Private Sub lblId_TextChanged(sender As Object, e As EventArgs) Handles lblId.TextChanged
        Try
            If omid > 0 And nudNoOfUnits.Value > 1 Then
                lnkAddContainers.Enabled = True
            Else
                lnkAddContainers.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkAddContainers_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkAddContainers.LinkClicked
        Try
            ' Leaves when no record id is set, so containers are only added against a record that
            ' has one.
            If omid = "0" Then Return
            Dim addcont As New UIContainers(omid, txtBillLading.Text)
            addcont.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A count of 1 disables container entry. A count above 1 enables it only when omid is not "0".
    ''' At 0 the link is left as it was. Zero units selects LCL and any other count selects FCL.
    ''' </summary>
    Private Sub nudNoOfUnits_ValueChanged(sender As Object, e As EventArgs) Handles nudNoOfUnits.ValueChanged
        If nudNoOfUnits.Value = 1 Then
            lnkAddContainers.Enabled = False
        ElseIf nudNoOfUnits.Value > 1 And omid <> "0" Then
            lnkAddContainers.Enabled = True
        End If

        If nudNoOfUnits.Value = 0 Then
            rbLCL.Checked = True
        Else
            rbFCL.Checked = True
        End If
        Try
            If cboContainerType.Text <> "" Then
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The txtSearch handler is detached while that box is cleared. Otherwise txtSearch_TextChanged
    ''' would run and clear and disable this container number box.
    ''' </summary>
    Private Sub txtSearchContainerNo_TextChanged(sender As Object, e As EventArgs) Handles txtSearchContainerNo.TextChanged
        cleaner()
        RemoveHandler txtSearch.TextChanged, AddressOf txtSearch_TextChanged
        txtSearch.Text = ""
        AddHandler txtSearch.TextChanged, AddressOf txtSearch_TextChanged

        txtSearch.Enabled = False

        If txtSearchContainerNo.Text = "" Then
            btnSearch1.Enabled = False
            txtSearch.Enabled = True
        Else
            btnSearch1.Enabled = True
        End If
    End Sub

    Private Sub txtSearch_Click(sender As Object, e As EventArgs) Handles txtSearch.Click
        txtSearch.Enabled = True
    End Sub

    Private Sub txtSearchContainerNo_Click(sender As Object, e As EventArgs) Handles txtSearchContainerNo.Click
        txtSearchContainerNo.Enabled = True
    End Sub

    ''' <summary>
    ''' Checking the box loads the full vessel list through loadVessels. Unchecking it goes back to
    ''' loadVessel.
    ''' </summary>
    Private Sub chkbxAllVessels_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAllVessels.CheckedChanged
        Try
            If chkbxAllVessels.Checked = True Then
                loadVessels()

            Else
                loadVessel()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Contains(20) and Contains(40) match the digits within the container type name. Setting a
    ''' counter from 0 to 1 raises its ValueChanged, which rebuilds txtContainerMix and the unit
    ''' count and overwrites the text set just above. For example, a 40 type with both counters at 0
    ''' ends as " 1 X 40FT", with 1 unit and FCL checked.
    ''' </summary>
    Private Sub cboContainerType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboContainerType.SelectedIndexChanged
        Try
            txtContainerMix.Text = nudNoOfUnits.Value & " X " & CType(cboContainerType.SelectedItem, containertype).containertypename
            If CType(cboContainerType.SelectedItem, containertype).containertypename.Contains(20) Then
                If nud20FT.Value = 0 Then
                    nud20FT.Value = 1
                End If
            End If
            If CType(cboContainerType.SelectedItem, containertype).containertypename.Contains(40) Then
                If nud40FT.Value = 0 Then
                    nud40FT.Value = 1
                End If
            End If
            If CType(cboContainerType.SelectedItem, containertype).containertypename.Contains("CAR") Then
                nudCars.Value = 1
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' shipDirection is what every search in this form passes, so toggling this changes which
    ''' shipments are found.
    ''' </summary>
    Private Sub chkbxImport_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxImport.CheckedChanged
        Try
            If chkbxImport.Checked = True Then shipDirection = "Import" Else shipDirection = "Export"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Air mode relabels the fields, sets the container type to NONE, hides the container number
    ''' and clears both FCL and LCL. Going back to sea mode restores the labels and the container
    ''' number, but not the container type or the FCL/LCL choice. The shipping line list is reloaded
    ''' in both modes.
    ''' </summary>
    Private Sub chkbxAirFreight_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxAirFreight.CheckedChanged
        Try
            If chkbxAirFreight.Checked = True Then
                lblBillNo.Text = "Air way bill No:"
                lblVoyageNo.Text = "Flight No:"
                cboContainerType.Text = "NONE"
                lblContainerNo.Visible = False
                txtContainerNo.Visible = False

                lblVessel.Text = "Carrier:"
                lblLine.Text = "Airline:"
                rbFCL.Checked = False
                rbLCL.Checked = False
            Else
                lblBillNo.Text = "Bill of Lading:"
                lblVoyageNo.Text = "Voy. No:"
                lblContainerNo.Visible = True
                txtContainerNo.Visible = True

                lblVessel.Text = "Vessel Name:"
                lblLine.Text = "Shippingline:"
            End If
            loadShippingLine()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub rbPickup_CheckedChanged(sender As Object, e As EventArgs) Handles rbPickup.CheckedChanged

    End Sub

    Private Sub cboDept_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDept.SelectionChangeCommitted

        Try
            ' The object is built around omid, and only its Dept is set before the department
            ' save. The Catch covers failures before that call, such as no department being
            ' selected.
            Dim OCM As New OceanMaster(omid, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", Nothing, Nothing, Nothing, False, Nothing, Nothing, False, Nothing, Nothing, Nothing, False, Nothing, "", 7)
            DeptID = CType(cboDept.SelectedItem, dept).deptid
            OCM.Dept = New dept(DeptID, "", Nothing)
            ' EditBLDepartment catches a failed write itself and returns False.
            If Not OCM.EditBLDepartment(0) Then MsgBox("The department change was not saved.", MsgBoxStyle.Exclamation)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' With no selected item, reading shippingagentid throws and the id falls back to 0. Text typed
    ''' with no matching item then opens the add forwarder dialog.
    ''' </summary>
    Private Sub cboLoadingForwarder_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboLoadingForwarder.SelectedIndexChanged
        Try
            _shipperID = CType(cboLoadingForwarder.SelectedItem, shippingagent).shippingagentid
        Catch ex As Exception
            _shipperID = 0
        End Try
        If _shipperID = 0 And cboLoadingForwarder.Text <> "" Then
            btnForwarder.PerformClick()

        End If

    End Sub

    ''' <summary>
    ''' If nothing is selected, the exception sets the id to 0 without opening the dialog. The Leave
    ''' handler opens it later if text remains.
    ''' </summary>
    Private Sub cboVessel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVessel.SelectedIndexChanged
        Try
            _vesID = CType(cboVessel.SelectedItem, vessel).vesselid
            If _vesID = 0 And cboVessel.Text <> "" Then
                btnVessel.PerformClick()
            End If
        Catch ex As Exception
            _vesID = 0
        End Try
    End Sub

    ''' <summary>
    ''' Clearing the text also clears the id, so Leave will not treat an empty box as unknown.
    ''' </summary>
    Private Sub cboVessel_TextChanged(sender As Object, e As EventArgs) Handles cboVessel.TextChanged
        Try
            If cboVessel.Text = "" Then _vesID = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboVessel_KeyUp(sender As Object, e As KeyEventArgs) Handles cboVessel.KeyUp
        If e.KeyCode = Keys.Tab Then

            Try
                _vesID = CType(cboVessel.SelectedItem, vessel).vesselid
                If _vesID = 0 And cboVessel.Text <> "" Then
                    btnVessel.PerformClick()
                End If
            Catch ex As Exception
                _vesID = 0
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Tab or Enter resolves the typed line and reloads vessels. When nothing is selected, the
    ''' exception sets the id to 0 and skips the vessel reload.
    ''' </summary>
    Private Sub cboShippingLine_KeyUp(sender As Object, e As KeyEventArgs) Handles cboShippingLine.KeyUp
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Enter Then

            Try
                _shipLineID = CType(cboShippingLine.SelectedItem, shippingline).shippinglineid
                If _shipLineID = 0 And cboShippingLine.Text <> "" Then
                    btnShippineline.PerformClick()
                End If
                loadVessel()
            Catch ex As Exception
                _shipLineID = 0
            End Try
        End If
    End Sub

    ''' <summary>
    ''' An id of 0 with text present means the name matched no known line, so the add dialog opens
    ''' when focus leaves the box.
    ''' </summary>
    Private Sub cboShippingLine_Leave(sender As Object, e As EventArgs) Handles cboShippingLine.Leave
        If _shipLineID = 0 And cboShippingLine.Text <> "" Then
            btnShippineline.PerformClick()

        End If
    End Sub


    Private Sub cboVessel_Leave(sender As Object, e As EventArgs) Handles cboVessel.Leave
        If _vesID = 0 And cboVessel.Text <> "" Then
            btnVessel.PerformClick()

        End If
    End Sub

    ''' <summary>
    ''' Same unknown-entry rule for the port of loading, keyed on _portID.
    ''' </summary>
    Private Sub cboPortOfLoading_Leave(sender As Object, e As EventArgs) Handles cboPortOfLoading.Leave
        If _portID = 0 And cboPortOfLoading.Text <> "" Then
            btnLoadingPort.PerformClick()
        End If
    End Sub

    Private Sub cboLoadingForwarder_Leave(sender As Object, e As EventArgs) Handles cboLoadingForwarder.Leave
        If _shipperID = 0 And cboLoadingForwarder.Text <> "" Then
            btnForwarder.PerformClick()

        End If
    End Sub


    ''' <summary>
    ''' The mix text joins the nonzero counts. For example, 2 and 1 give "2 X 20FT 1 X 40FT" and 3
    ''' units. Setting nudNoOfUnits raises its ValueChanged, which picks FCL or LCL, so 0 and 0 give
    ''' " " and LCL.
    ''' </summary>
    Private Sub nud20FT_ValueChanged(sender As Object, e As EventArgs) Handles nud20FT.ValueChanged
        Try
            txtContainerMix.Text = If(nud20FT.Value > 0, nud20FT.Value & " X 20FT", "") + " " + If(nud40FT.Value > 0, nud40FT.Value & " X 40FT", "")
            nudNoOfUnits.Value = nud20FT.Value + nud40FT.Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub nud40FT_ValueChanged(sender As Object, e As EventArgs) Handles nud40FT.ValueChanged
        Try
            txtContainerMix.Text = If(nud20FT.Value > 0, nud20FT.Value & " X 20FT", "") + " " + If(nud40FT.Value > 0, nud40FT.Value & " X 40FT", "")
            nudNoOfUnits.Value = nud20FT.Value + nud40FT.Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDestForwarder_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDestForwarder.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Repeats the ValueChanged computation on each key release in the 20FT box.
    ''' </summary>
    Private Sub nud20FT_KeyUp(sender As Object, e As KeyEventArgs) Handles nud20FT.KeyUp
        Try
            txtContainerMix.Text = If(nud20FT.Value > 0, nud20FT.Value & " X 20FT", "") + " " + If(nud40FT.Value > 0, nud40FT.Value & " X 40FT", "")
            nudNoOfUnits.Value = nud20FT.Value + nud40FT.Value
        Catch ex As Exception


        End Try
    End Sub

End Class
