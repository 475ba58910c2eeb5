' Drives the secondary behaviour of a shipment entry and search form: required-field markers,
' quick-add dialogs for lookup lists, date-range presets and three mutually exclusive search
' boxes. Lookup combos are refilled through cb on click or focus. Most quick-add buttons open a
' dialog, reload the matching list, copy the shared NewBillofLading field into the combo and then
' blank that field. Searches put their result in _ar through cat and then call fill_Listview, and
' the direction field set by the import checkbox decides which shipments they query. Most handlers
' swallow exceptions, so a missing selection or unparsable value leaves the form as it was.
Imports LansaVex

Partial Public Class FullLoad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads cboVessel for the selected shipping line. With no line selected, the DirectCast
    ''' yields Nothing and reading shippinglineid throws; the empty Catch then leaves the vessel
    ''' list as it was.
    ''' </summary>
    Private Sub loadVessel()
        Try
            Dim s As New shippingline(DirectCast(cboShippingLine.SelectedItem, shippingline).shippinglineid)
            cb.loadvessels(Me.cboVessel, s.shippinglineid)

        Catch ex As Exception
        End Try

    End Sub


    Private Sub dtpETA_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpETA.CloseUp
    End Sub

    ''' <summary>
    ''' Handles both GotFocus and Click, so clicking into an unfocused box can refill the port list
    ''' twice in a row.
    ''' </summary>
    Private Sub cboPortOfDischarge_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPortOfDischarge.GotFocus, cboPortOfDischarge.Click
        cb.loadports(cboPortOfDischarge)

    End Sub

    Private Sub ToolStripMenuItem1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        btnHouseAdd.PerformClick()
    End Sub

    Private Sub EditToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditToolStripMenuItem.Click
        btnAdd.PerformClick()

    End Sub

    ''' <summary>
    ''' Arrow keys move the selection without a mouse click, so the click handler is reused to treat
    ''' keyboard navigation the same as clicking a row.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both forwarder buttons; the sender decides which combo is reloaded and
    ''' given the new name.
    ''' </summary>
    Private Sub btnForwarder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDestinationForwarder.Click, btnForwarder.Click

        AddAgent.ShowDialog()

        If sender Is btnDestinationForwarder Then
            loadDestinationForwarder()
            cboDestForwarder.Text = NewBillofLading
        Else
            loadLoadingForwarder()
            cboLoadingForwarder.Text = NewBillofLading
        End If
        ' Blanking the shared field stops a later dialog that leaves it untouched from putting
        ' this name into another box.
        NewBillofLading = ""
    End Sub

    Private Sub loadLoadingForwarder()
        cb.loadagents(Me.cboLoadingForwarder)
    End Sub

    Private Sub loadDestinationForwarder()
        cb.loadagents(Me.cboDestForwarder)
    End Sub

    Private Sub cboDestForwarder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDestForwarder.Click, cboDestForwarder.GotFocus


    End Sub

    ''' <summary>
    ''' Marks or clears each required control independently, so every failing field shows its icon
    ''' at once; passing an empty message to SetError removes the icon. Only an exactly empty Text
    ''' counts as blank, so a single space passes. Nothing is returned and nothing is blocked: the
    ''' markers only display.
    ''' </summary>
    Private Sub ErrorMessages()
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
        ' A date picker still showing today's date is marked for checking. A different date clears
        ' the mark, whether it is earlier or later.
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
        If txtDescription.Text = "" Then
            ErrorProvider1.SetError(txtDescription, "Please describe package contents")
        Else
            ErrorProvider1.SetError(txtDescription, "")
        End If
        If cboCategories.Text = "" Then
            ErrorProvider1.SetError(cboCategories, "Please select item category")
        Else
            ErrorProvider1.SetError(cboCategories, "")
        End If
        If cboConsignee.Text = "" Then
            ErrorProvider1.SetError(cboConsignee, "Please select consignee")
        Else
            ErrorProvider1.SetError(cboConsignee, "")
        End If

    End Sub

    ''' <summary>
    ''' Clears the markers on the same nineteen controls that ErrorMessages checks, without looking
    ''' at their values.
    ''' </summary>
    Private Sub ClearErrorMessages()
        ErrorProvider1.SetError(cboConsignee, "")
        ErrorProvider1.SetError(txtBillLading, "")
        ErrorProvider1.SetError(txtSealNumber, "")
        ErrorProvider1.SetError(cboCategories, "")
        ErrorProvider1.SetError(txtBookNo, "")
        ErrorProvider1.SetError(txtDescription, "")
        ErrorProvider1.SetError(txtContainerNo, "")
        ErrorProvider1.SetError(dtpSailingDate, "")
        ErrorProvider1.SetError(dtpETA, "")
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
    Private Sub btnShippineline_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShippineline.Click

        ' Maps JType to the transport kind passed to the dialog: "AIR WAYBILL" gives "Airline",
        ' "WAYBILL" gives "Road", and any other value, including empty, gives "Shipline". type is
        ' a field, so the value remains after the handler returns.
        If JType = "AIR WAYBILL" Then
            type = "Airline"
        ElseIf JType = "WAYBILL" Then
            type = "Road"
        Else
            type = "Shipline"
        End If
        ' The current combo text is handed to the dialog so a name typed but not found can be
        ' carried into the add form.
        Dim nct As New AddShippingLine(type, cboShippingLine.Text)
        nct.ShowDialog()
        loadShippingLine()
        cboShippingLine.Text = NewBillofLading
        NewBillofLading = ""

    End Sub

    Private Sub btnVessel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVessel.Click

        If JType = "AIR WAYBILL" Then
            type = "Airline"
        ElseIf JType = "WAYBILL" Then
            type = "Road"
        Else
            type = "Shipline"
        End If
        ' The shipping line text goes along with the vessel name. The reload after the dialog
        ' still depends on a selected shipping line item, as loadVessel requires.
        Dim ncv As New AddVessel(type, cboVessel.Text, cboShippingLine.Text)
        ncv.ShowDialog()
        loadVessel()
        cboVessel.Text = NewBillofLading
        NewBillofLading = ""

    End Sub

    Private Sub btnLoadingPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoadingPort.Click
        Dim ncp As New AddPort()
        ncp.ShowDialog()
        loadLoadingPort()
        cboPortOfLoading.Text = NewBillofLading
        NewBillofLading = ""
    End Sub

    Private Sub cboLoadTerminal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLoadTerminal.Click, cboLoadTerminal.GotFocus
        Try
            ' Terminals are filtered by the selected loading port. With no port selected, the cast
            ' gives Nothing, the property read throws, and the terminal list keeps its old
            ' contents.
            cb.loadterminal(cboLoadTerminal, DirectCast(cboPortOfLoading.SelectedItem, port).portid)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearchContainerNo.KeyUp
        ' Enter in the container box runs the same search as the button, without leaving the
        ' keyboard.
        If e.KeyCode = Keys.Enter Then
            btnSearch1.PerformClick()
        End If


    End Sub

    ''' <summary>
    ''' Runs the date-range search using the picked date field (ETA, sailing or entry) and the
    ''' current direction. .Date drops any time part, so a range always covers whole days. If no
    ''' radio button is checked, _ar keeps its previous result and fill_Listview shows it again.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        Try

            MainForm1.tsFormStatus.Text = "Searching for shipment..."
            txtStatus.Text = ""


            If rbETA.Checked = True Then

                _ar = cat.selectmasterbyeta(dtpFrom.Value.Date, dtpTo.Value.Date, direction)
            ElseIf rbSailingDate.Checked = True Then
                _ar = cat.selectmasterbysailingdate(dtpFrom.Value.Date, dtpTo.Value.Date, direction)
            ElseIf rbEntryDate.Checked = True Then
                _ar = cat.selectmasterbyEntryDate(dtpFrom.Value.Date, dtpTo.Value.Date, direction)

            End If

            fill_Listview()
            ' "Ready" is only set on success; if a query throws, the status bar keeps showing
            ' "Searching for shipment...".
            MainForm1.tsFormStatus.Text = "Ready"

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each preset writes both pickers and then clicks btnRefresh, so the search runs at once on
    ''' the new range. Text that matches no preset changes nothing. Setting Value from code does not
    ''' raise CloseUp, so the From/To ordering handlers do not run here; every preset already puts
    ''' From on or before To.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted

        Try


            If cboDate.Text = "Today" Then

                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()

                '' //This month
            ElseIf cboDate.Text = "This month" Then
                Dim Days As Integer
                Dim FirstDayOfMonth As Date
                Dim EndDayOfMonth As Date
                Days = 1 'Just any value here
                ' DaysInMonth gives the true month end; in a leap-year February it returns 29, so
                ' the range ends on the 29th.
                Days = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                FirstDayOfMonth = New Date(Now.Year, Now.Month, 1)
                EndDayOfMonth = New Date(Now.Year, Now.Month, Days)

                dtpFrom.Value = FirstDayOfMonth
                dtpTo.Value = EndDayOfMonth
                btnRefresh.PerformClick()

                '////This month to date
            ElseIf cboDate.Text = "This month to date" Then
                Dim Days As Integer
                Dim FirstDayOfMonth As Date
                Dim EndDayOfMonth As Date
                Days = 1 'Just any value here
                Days = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                FirstDayOfMonth = New Date(Now.Year, Now.Month, 1)
                EndDayOfMonth = Date.Today

                dtpFrom.Value = FirstDayOfMonth
                dtpTo.Value = EndDayOfMonth
                btnRefresh.PerformClick()

                '' //yesterday
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so strtFrom is the last tick of the previous day. The
                ' pickers show yesterday's date, and btnRefresh takes .Date, which truncates it to
                ' yesterday's midnight.
                Dim oneDay As New TimeSpan(1)
                Dim strtFrom As Date
                strtFrom = Now.Date.Subtract(oneDay)
                dtpFrom.Value = strtFrom
                dtpTo.Value = strtFrom
                btnRefresh.PerformClick()

                ''////Last month
            ElseIf cboDate.Text = "Last month" Then

                Dim Days As Integer
                Dim FirstDayOfMonth As Date
                Dim EndDayOfMonth As Date
                Dim LastMonth As Integer
                Dim Year As Integer
                Days = 1 'Just any value here
                ' January gives 0, which wraps to December of the previous year before the Date is
                ' built; otherwise New Date would throw for month 0.
                LastMonth = Now.Month - 1
                If LastMonth = 0 Then
                    LastMonth = 12
                    Year = Now.Year - 1
                Else
                    Year = Now.Year
                End If


                FirstDayOfMonth = New Date(Year, LastMonth, 1)
                Days = System.DateTime.DaysInMonth(Year, LastMonth)
                EndDayOfMonth = New Date(Year, LastMonth, Days)


                dtpFrom.Value = FirstDayOfMonth
                dtpTo.Value = EndDayOfMonth

                btnRefresh.PerformClick()

                ''//////Next month
            ElseIf cboDate.Text = "Next month" Then


                Dim Days As Integer
                Dim FirstDayOfMonth As Date
                Dim EndDayOfMonth As Date
                Dim LastMonth As Integer
                Dim Year As Integer
                Days = 1 'Just any value here
                ' December gives 13, which wraps to January of the next year.
                LastMonth = Now.Month + 1
                If LastMonth > 12 Then
                    LastMonth = LastMonth - 12
                    Year = Now.Year + 1
                Else
                    Year = Now.Year
                End If


                FirstDayOfMonth = New Date(Year, LastMonth, 1)
                Days = System.DateTime.DaysInMonth(Year, LastMonth)
                EndDayOfMonth = New Date(Year, LastMonth, Days)


                dtpFrom.Value = FirstDayOfMonth
                dtpTo.Value = EndDayOfMonth

                btnRefresh.PerformClick()

                '' //Two months from now.
            ElseIf cboDate.Text = "Next two months" Then

                Dim Days As Integer
                Dim FirstDayOfMonth As Date
                Dim EndDayOfMonth As Date
                Dim LastMonth As Integer
                Dim Year As Integer
                Days = 1 'Just any value here
                ' Covers the next two calendar months. In November, LastMonth is 13, which wraps
                ' to January of the next year. The start is the first of the current month plus
                ' one month, so the range runs from December 1 to January 31.
                LastMonth = Now.Month + 2

                If LastMonth > 12 Then
                    LastMonth = LastMonth - 12
                    Year = Now.Year + 1
                Else
                    Year = Now.Year
                End If


                ' AddMonths handles the December rollover for the start date, which is why it uses
                ' Now.Year, Now.Month here rather than the wrapped Year.
                FirstDayOfMonth = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                Days = System.DateTime.DaysInMonth(Year, LastMonth)
                EndDayOfMonth = New Date(Year, LastMonth, Days)


                dtpFrom.Value = FirstDayOfMonth
                dtpTo.Value = EndDayOfMonth

                btnRefresh.PerformClick()

                '// This year
            ElseIf cboDate.Text = "This year" Then

                Dim DtThisYear As Date
                Dim DtEndThisYear As Date

                DtThisYear = New Date(Now.Year, 1, 1)
                DtEndThisYear = New Date(Now.Year, 12, 31)

                dtpFrom.Value = DtThisYear
                dtpTo.Value = DtEndThisYear

                btnRefresh.PerformClick()

                '' // Last year
            ElseIf cboDate.Text = "Last year" Then

                Dim DtLastYear As Date
                Dim DtEndLastYear As Date

                DtLastYear = New Date(Now.Year - 1, 1, 1)
                DtEndLastYear = New Date(Now.Year - 1, 12, 31)

                dtpFrom.Value = DtLastYear
                dtpTo.Value = DtEndLastYear

                btnRefresh.PerformClick()

                '////This year to date
            ElseIf cboDate.Text = "This year to date" Then
                Dim FirstDayOfMonth As Date
                Dim EndDayOfMonth As Date
                FirstDayOfMonth = New Date(Now.Year, 1, 1)
                EndDayOfMonth = Date.Today
                dtpFrom.Value = FirstDayOfMonth
                dtpTo.Value = EndDayOfMonth
                btnRefresh.PerformClick()

                '////Last year to date
            ElseIf cboDate.Text = "Last year to date" Then
                Dim FirstDayOfMonth As Date
                Dim EndDayOfMonth As Date
                FirstDayOfMonth = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) on February 29 yields February 28, so the end date always exists.
                EndDayOfMonth = Date.Today.AddYears(-1)

                dtpFrom.Value = FirstDayOfMonth
                dtpTo.Value = EndDayOfMonth
                btnRefresh.PerformClick()
            End If

        Catch ex As Exception

        End Try



    End Sub

    ''' <summary>
    ''' Only the first non-empty box is used, in the order bill of lading, container number, job
    ''' number. The container search alone also passes myuserid. With all three boxes empty, no
    ''' query runs and the list is left alone.
    ''' </summary>
    Private Sub btnSearch1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch1.Click
        Try
            MainForm1.tsFormStatus.Text = "Searching for shipment..."
            txtStatus.Text = ""

            If txtSearch.TextLength > 0 Then
                _ar = cat.selectmasterbybilloflading(txtSearch.Text, direction)
                fill_Listview()


            ElseIf txtSearchContainerNo.TextLength > 0 Then
                _ar = cat.selectmasterbycontainernumber(txtSearchContainerNo.Text, direction, myuserid)
                fill_Listview()

            ElseIf txtJobNo.TextLength > 0 Then
                _ar = cat.selectmasterbyJobNumber(txtJobNo.Text, direction)
                fill_Listview()

            End If
            ' All three boxes are enabled again after a search, undoing the locking done by the
            ' TextChanged handlers.
            txtSearchContainerNo.Enabled = True
            txtSearch.Enabled = True
            txtJobNo.Enabled = True


            MainForm1.tsFormStatus.Text = "Ready"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Typing a bill of lading clears and locks the container box. Clearing the container text
    ''' raises its own TextChanged, which briefly disables btnSearch1 and enables this box again;
    ''' the lines after the clear then set the final state, with the container box disabled and the
    ''' button enabled.
    ''' </summary>
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        If txtSearch.Text = "" Then
            btnSearch1.Enabled = False
            txtSearchContainerNo.Enabled = True
            txtJobNo.Enabled = True


        Else
            txtSearchContainerNo.Text = ""
            txtSearchContainerNo.Enabled = False
            txtJobNo.Text = ""
            btnSearch1.Enabled = True
        End If
    End Sub

    Private Sub cboDestShipsAgent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDestShipsAgent.Click
        cb.loadagents(cboDestShipsAgent)
    End Sub

    ''' <summary>
    ''' Closing the From picker on a date after To pulls To forward to match, so the range never
    ''' runs backwards.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try


            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The mirror rule: a To date before From pulls From back, for example From the 10th and To the
    ''' 5th leaves both on the 5th.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try


            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch
        End Try
    End Sub

    Private Sub cboTransitport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTransitPort.Click, cboTransitPort.GotFocus
        cb.loadports(cboTransitPort)
    End Sub

    ''' <summary>
    ''' Selecting with the mouse also raises SelectedIndexChanged below, so the terminals load twice
    ''' and the code is written twice. If anything throws, txtDischargePortCode keeps its old value.
    ''' </summary>
    Private Sub cboPortOfDischarge_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPortOfDischarge.SelectionChangeCommitted
        Try
            loaddischargeportterminal()
            txtDischargePortCode.Text = DirectCast(cboPortOfDischarge.SelectedItem, port).code
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboDischargeTerminal_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDischargeTerminal.SelectionChangeCommitted
        Try
            txtDischargeTerminalCode.Text = DirectCast(cboDischargeTerminal.SelectedItem, terminal).terminalCode
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only warns; it does not stop the list from opening, and DropDown still reloads terminals.
    ''' </summary>
    Private Sub cboDischargeTerminal_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboDischargeTerminal.MouseClick
        If cboPortOfDischarge.SelectedItem Is Nothing Then
            MsgBox("Please select port of discharge")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The terminal list is rebuilt each time it opens, so it follows any change of discharge port.
    ''' </summary>
    Private Sub cboDischargeTerminal_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDischargeTerminal.DropDown
        loaddischargeportterminal()
    End Sub

    ''' <summary>
    ''' Also fires when code changes the selection. An index of -1 makes the cast return Nothing,
    ''' and the code box is then left unchanged.
    ''' </summary>
    Private Sub cboPortOfDischarge_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPortOfDischarge.SelectedIndexChanged
        Try
            loaddischargeportterminal()
            txtDischargePortCode.Text = DirectCast(cboPortOfDischarge.SelectedItem, port).code
        Catch
        End Try

    End Sub

    Private Sub pnlChageMaster_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlChageMaster.Paint

    End Sub

    Private Sub cboContainerType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboContainerType.SelectionChangeCommitted
    End Sub

    Private Sub lblId_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblId.Click
    End Sub

    ''' <summary>
    ''' Enables the terminal-containers link only for a saved record (numeric id above 0) with more
    ''' than one unit. Non-numeric text makes CInt throw and leaves the link as it was. The check
    ''' runs only when lblId changes, not when nudNoOfUnits changes.
    ''' </summary>
    Private Sub lblId_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblId.TextChanged

        Try
            If (CInt(lblId.Text) > 0) And (nudNoOfUnits.Value > 1) Then
                lnkTerminalContainers.Enabled = True
            Else
                lnkTerminalContainers.Enabled = False
            End If
        Catch
        End Try
    End Sub

    Private Sub lnkAddContainers_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddContainers.LinkClicked
        Try
            ' "0" marks an unsaved record. Other non-numeric text, including empty, passes this
            ' test, and then CInt throws and the error is swallowed.
            If lblId.Text = "0" Then
                MsgBox("Please save BL first")
            Else
                Dim ncc As New UIContainers(CInt(lblId.Text), txtBillLading.Text)
                ncc.ShowDialog()
                ' After the containers dialog closes, the list is reloaded by this bill of lading
                ' so that it shows the updated record.
                _ar = cat.selectmasterbybilloflading(txtBillLading.Text, direction)
                fill_Listview()
            End If

        Catch
        End Try


    End Sub

    ''' <summary>
    ''' This mirrors txtSearch_TextChanged for the container box, but clears the other boxes only
    ''' while it has text, and also calls cleaner().
    ''' </summary>
    Private Sub txtSearchContainerNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchContainerNo.TextChanged
        cleaner()

        If txtSearchContainerNo.Text = "" Then
            btnSearch1.Enabled = False
            txtSearch.Enabled = True
            txtJobNo.Enabled = True
        Else
            ' Clearing txtSearch raises its TextChanged, which disables btnSearch1 and re-enables
            ' the container box; the lines after the clear then lock txtSearch and enable the
            ' button again.
            txtSearch.Text = ""
            txtSearch.Enabled = False
            txtJobNo.Text = ""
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
    ''' Fires both when the radio is checked and when it is unchecked, so the notify list is rebuilt
    ''' each time the choice flips.
    ''' </summary>
    Private Sub rbNotifyClient_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbNotifyClient.CheckedChanged
        loadNotifyParties()
    End Sub

    Private Sub cboPackageType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPackageType.Click
        cb.loadpackagetypes(cboPackageType)
    End Sub

    ''' <summary>
    ''' direction is read by every search in this class, but changing it does not rerun one; the
    ''' list updates on the next search.
    ''' </summary>
    Private Sub chkboxImport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkbxImport.CheckedChanged
        If chkbxImport.Checked = True Then
            direction = "Import"
        Else
            direction = "Export"
        End If

    End Sub

    Private Sub btnVehicleDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnItems.Click
        Dim itm As AddItems = New AddItems(pkgid, ohid)
        itm.ShowDialog()
    End Sub

    Private Sub btnAddConsignee_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddConsignee.Click
        ' The consignee dialog opens only after the user confirms the duplicate check. The name
        ' typed is passed upper-cased, together with a fixed country.
        If MsgBox("Have you checked if Consignee Exists?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Check Consignee Exist") = MsgBoxResult.Yes Then
            Dim nct As New AddClients(cboConsignee.Text.ToUpper, "GHANA")
            nct.ShowDialog()
            loadclients()
            loadNotifyParties()
            ' The new client becomes both consignee and notify party, since both lists were just
            ' reloaded.
            cboConsignee.Text = NewBillofLading
            cboNotify.Text = NewBillofLading
            NewBillofLading = ""


        End If

    End Sub

    ''' <summary>
    ''' The radio decides whether a client or an agent is added. The notify list is reloaded either
    ''' way, but unlike the other add buttons, no new name is copied into cboNotify.
    ''' </summary>
    Private Sub btnAddNotifyParty_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddNotifyParty.Click
        If rbNotifyClient.Checked = True Then
            AddClients.ShowDialog()
        Else
            AddAgent.ShowDialog()
        End If
        loadNotifyParties()

    End Sub

    Private Sub cboNotify_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNotify.Click

    End Sub

End Class
