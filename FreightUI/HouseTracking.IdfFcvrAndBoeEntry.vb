' Records the customs stages of one house shipment on separate tabs: IDF, FCVR, BOE with its duty
' payment, and compliance. Each tab runs the same caption-driven cycle. Add leads to Save and Edit
' leads to Update, and Cancel clears the panel. A fill routine reloads that stage's records for
' house ohid into a list view. When exactly one record comes back, it copies that record into the
' locked panel and switches the button to Edit. Save and update build a tracking object from the
' panel, keyed to the house by ohid, call its add or edit method, show the result in a label and
' start Worker. The house cargo list is locked while a tab is being edited, and the CloseUp
' handlers on the date pickers keep each pair of dates in order.
Imports LansaVex

Partial Public Class HouseTracking
    Inherits Form

    ''' <summary>
    ''' Opens the tracking of house ohid (bill of lading bol) under master omid, on the stage that
    ''' tab names: FCVR, BOE, DUTY (duty is paid on the BOE tab), COM or EXAM. Any other value
    ''' opens the IDF tab.
    ''' </summary>
    Public Sub New(ByVal bol As String, ByVal hid As Integer, ByVal mid As Integer, ByVal tab As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        hseBL = bol
        ohid = hid
        omid = mid
        mytab = tab
        ld = New loadsticombos
        txtBL.Text = bol
        lblMasterID.Text = mid
        ' hseBL must be assigned before this call, because loadItems looks up the packages by it.
        loadItems()
        loadmasterstatus()
        ' Tab order: IDF, FCVR, BOE, Compliance, Release/Exam, Release.
        Select Case mytab
            ' Matching is on the exact string, so under the default binary compare "fcvr" or
            ' "Duty" falls to Case Else and opens the IDF tab.
            Case "FCVR"
                UiTab1.SelectedIndex = 1
            Case "BOE", "DUTY"
                UiTab1.SelectedIndex = 2
            Case "COM"
                UiTab1.SelectedIndex = 3
            Case "EXAM"
                UiTab1.SelectedIndex = 4
            Case Else
                UiTab1.SelectedIndex = 0
        End Select
    End Sub

    ''' <summary>
    ''' Lists the packages of bill of lading hseBL as the house cargo. itemcat and itemid keep the
    ''' category and id of the last package listed.
    ''' </summary>
    Private Sub loadItems()
        Try
            Dim pkg As New package(0)
            ' The list view is cleared only after the query returns. If the query throws, the
            ' catch below swallows the error and the old rows stay on screen.
            Dim list As ArrayList = pkg.selectpackagebyHouseBL(hseBL)
            lvHouseCargo.Items.Clear()
            ' A null result leaves the cargo list empty and itemcat and itemid unchanged.
            If list Is Nothing Then Exit Sub
            For Each p As package In list
                Dim i As New ListViewItem(p.itemcategory)
                i.SubItems.Add(p.description)
                lvHouseCargo.Items.Add(i)
                ' These are overwritten on each pass, so with three packages they end up holding
                ' the third one's values.
                itemcat = p.itemcategory
                itemid = p.packageid
            Next
        Catch ex As Exception

        End Try
    End Sub

#Region "IDF"
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' The caption is the state, as on the other tabs: Add leads to Save, Edit leads to Update.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnCancel.Text = "&Cancel"
                lvHouseCargo.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnCancel.Text = "&Cancel"
                lvHouseCargo.Enabled = False
            Case "&Update"
                ' The caption goes back to Edit inside idfupdateinfo, and fillidf then reloads the
                ' list.
                idfupdateinfo()
                fillidf()
            Case "&Save"
                If txtIDF.Text = "" Then
                    MsgBox("Please enter IDF Number", MsgBoxStyle.OkOnly, "IDF")
                    Exit Sub
                End If
                ' idfsaveinfo resets the caption to Add. fillidf switches it to Edit only if
                ' exactly one IDF now exists. The cargo list is re-enabled whether or not the save
                ' succeeded.
                idfsaveinfo()
                fillidf()
                lvHouseCargo.Enabled = True
        End Select
    End Sub

    Private Sub fillidf()
        Try
            Dim mytrackingidf As New trackingidf()
            lvIDF.Items.Clear()

            ' The records are selected by the house id ohid, not by the bill of lading.
            Dim mytable As ArrayList = mytrackingidf.selecttrackingidf(ohid)
            If mytable IsNot Nothing Then
                For Each x As trackingidf In mytable
                    Dim i As New ListViewItem(x.idfnumber)
                    With i.SubItems
                        .Add(x.idfdate)
                        ' selecttrackingidf gives 01/01/2001 for an IDF not yet submitted.
                        .Add(IIf(x.idfdatesubmitted = New Date(2001, 1, 1), "Not Submitted", x.idfdatesubmitted))
                    End With
                    ' The whole record rides in Tag, so showidf and lvIDF_Click can restore every
                    ' field without parsing the displayed text.
                    i.Tag = x
                    lvIDF.Items.Add(i)
                Next
            End If

            ' As with the FCVR, the form is filled only when exactly one IDF exists.
            If lvIDF.Items.Count = 1 Then
                showidf(CType(lvIDF.Items(0).Tag, trackingidf))
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub showidf(ByVal x As trackingidf)
        txtIDF.Text = x.idfnumber
        txtInvoiceNo.Text = x.invoicenumber
        dtpIDFReceived.Value = x.idfdate
        ' A Date set to Nothing is 01/01/0001, so both the 2001 placeholder and an unset date
        ' count as not submitted. In that case dtpIDFSubmitted keeps whatever value it already
        ' had.
        If x.idfdatesubmitted = New Date(2001, 1, 1) Or x.idfdatesubmitted = Nothing Then
            chkbxSubmitted.Checked = False
        Else
            chkbxSubmitted.Checked = True
            dtpIDFSubmitted.Value = x.idfdatesubmitted
        End If
        ' The panel is locked for viewing, and the Edit and Delete buttons are armed for this
        ' record.
        pnlMain.Enabled = False
        btnAdd.Text = "&Edit"
        btnCancel.Text = "&Cancel"
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds the IDF from the panel. The house is loaded by its bill of lading, since adding an
    ''' IDF sends the consignee's email.
    ''' </summary>
    Private Function idfFromForm() As trackingidf
        Dim ohi As New norrarix(ohid)
        Dim found As norrarix = ohi.selectHouseByHseLading(hseBL)
        ' If the lookup finds nothing, the bare object built from ohid is used instead.
        If found IsNot Nothing Then ohi = found
        ' The id is forced back to ohid, so the record stays keyed to this form's house even when
        ' the lookup returned a different record.
        ohi.norrarixid = ohid
        ' Both numbers are upper-cased, and .Date drops the picker's time of day, so only the
        ' calendar day is stored.
        Dim mytrackingidf As New trackingidf(txtIDF.Text.ToUpper, txtInvoiceNo.Text.ToUpper, ohi, dtpIDFReceived.Value.Date)
        With mytrackingidf
            If chkbxSubmitted.Checked Then
                .idfdatesubmitted = dtpIDFSubmitted.Value.Date
            Else
                ' With the box unticked, the submitted date is the Date default, which showidf
                ' reads as not submitted.
                .idfdatesubmitted = Nothing
            End If
            .InvoiceSubmitted = False
            .DateUpdated = Now
            .mynorrarix = ohi
        End With
        Return mytrackingidf
    End Function

    Private Sub idfsaveinfo()
        Try
            ' Each call to idfFromForm builds a new object from the current panel, and the user id
            ' travels with the add.
            If idfFromForm.addtrackingidf(myuserid) Then
                lblSaveResults.Text = "Save successful"
            Else
                lblSaveResults.Text = "Not saved"
            End If
            ' Worker is started after every attempt, whether or not the add reported success.
            Worker.Start()
            idfcleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub idfupdateinfo()
        Try
            ' Unlike a save, an update does not clear the panel, so the edited values stay visible
            ' until fillidf reloads them.
            If idfFromForm.edittrackingidf(myuserid) Then
                lblSaveResults.Text = "Update successful"
            Else
                lblSaveResults.Text = "Not updated"
            End If
            Worker.Start()
            btnAdd.Text = "&Edit"
            pnlMain.Enabled = False
            lvHouseCargo.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub idfcleaner()
        txtIDF.Text = ""
        txtInvoiceNo.Text = ""
        chkbxSubmitted.Checked = False
        ' Both pickers go back to today, so the next Add starts from equal received and submitted
        ' dates.
        dtpIDFReceived.Value = Now.Date
        dtpIDFSubmitted.Value = Now.Date
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Nothing is re-read here. The caption returns to Add even when an IDF exists, and the
        ' panel stays blank until fillidf runs or a list row is clicked.
        idfcleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        lvHouseCargo.Enabled = True
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If MsgBox("Delete the IDF of this shipment?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "IDF") = MsgBoxResult.Yes Then
            Dim mytrackingidf As New trackingidf()
            ' Only the house is set on the record, so the delete targets this house's IDF
            ' whichever list row is selected.
            mytrackingidf.mynorrarix = New norrarix(ohid)
            ' A result of exactly 1 counts as success. Either 0 or 2 reports "Not deleted".
            If mytrackingidf.deletetrackingidf = 1 Then
                lblSaveResults.Text = "Delete successful"
            Else
                lblSaveResults.Text = "Not deleted"
            End If
            Worker.Start()
            idfcleaner()
            btnAdd.Text = "&Add"
            btnDelete.Enabled = False
            ' If no IDF remains, the list stays empty and the panel stays cleared in the Add
            ' state.
            fillidf()
        End If
    End Sub

    Private Sub dtpIDFSubmitted_CloseUp(sender As Object, e As EventArgs) Handles dtpIDFSubmitted.CloseUp
        Try
            ' Same checks as the FCVR dates: not before the IDF was received, not in the future, a
            ' later date ticks Submitted and a same-day date asks first.
            If dtpIDFReceived.Value.Date > dtpIDFSubmitted.Value.Date Then
                MsgBox("Date submitted cannot be earlier than received", MsgBoxStyle.Information, "IDF Dates")
                dtpIDFSubmitted.Value = dtpIDFReceived.Value
            ElseIf dtpIDFSubmitted.Value.Date > Now.Date Then
                MsgBox("Date in future", MsgBoxStyle.Information, "IDF Date")
                dtpIDFSubmitted.Value = Now.Date
            ElseIf dtpIDFSubmitted.Value.Date > dtpIDFReceived.Value.Date Then
                chkbxSubmitted.Checked = True
            ElseIf dtpIDFSubmitted.Value.Date = dtpIDFReceived.Value.Date Then
                chkbxSubmitted.Checked = (MsgBox("Submitted same day?", MsgBoxStyle.YesNo, "IDF") = MsgBoxResult.Yes)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvIDF_Click(sender As Object, e As EventArgs) Handles lvIDF.Click
        ' A click that lands on no row is ignored.
        If lvIDF.SelectedItems.Count = 0 Then Exit Sub
        showidf(CType(lvIDF.SelectedItems(0).Tag, trackingidf))
    End Sub
#End Region

#Region "FCVR"
    Private Sub btnFCVRAdd_Click(sender As Object, e As EventArgs) Handles btnFCVRAdd.Click
        Select Case btnFCVRAdd.Text
            Case "&Add"
                pnlFCVRMain.Enabled = True
                btnFCVRAdd.Text = "&Save"
                btnFCVRCancel.Text = "&Cancel"
                lvHouseCargo.Enabled = False
            Case "&Edit"
                pnlFCVRMain.Enabled = True
                btnFCVRAdd.Text = "&Update"
                btnFCVRCancel.Text = "&Cancel"
                ' fillfcvr disables Cancel while a record is shown, so Edit has to turn it back
                ' on.
                btnFCVRCancel.Enabled = True
                lvHouseCargo.Enabled = False
            Case "&Update"
                fcvrupdateinfo()
                fillfcvr()
            Case "&Save"

                'just a simple pop up to say an FCVR is required
                If txtFCVR.Text = "" Then MsgBox("Please enter FCVR Number", MsgBoxStyle.OkOnly, "FCVR")
                ' Only the FCVR number is required. Both dates always have a value from their
                ' pickers.
                If txtFCVR.Text = "" Then
                    Exit Sub
                End If

                fcvrsaveinfo()
                fillfcvr()
                lvHouseCargo.Enabled = True
        End Select
    End Sub

    Private Sub fillfcvr()
        Dim mytrackingfcvr As trackingfcvr
        Dim mytable As ArrayList
        Try
            ' This blank instance exists only to call selecttrackingfcvr.
            mytrackingfcvr = New trackingfcvr("", Nothing, Nothing, Nothing, "", "", "", False, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False)

            lvFCVR.Items.Clear()

            mytable = mytrackingfcvr.selecttrackingfcvr(ohid)

            If mytable IsNot Nothing Then

                Dim x As trackingfcvr
                For Each x In mytable
                    Dim i As New ListViewItem(x.fcvrnumber)
                    With i.SubItems
                        .Add(x.dateissued)
                        ' 01/01/0001 is the Date default. Its day and month are both 1, so it
                        ' reads the same in either day/month order.
                        .Add(IIf(x.datereceived = CDate("01/01/0001"), "Not Received", x.datereceived))
                    End With
                    lvFCVR.Items.Add(i)
                Next


            End If

            ' The fields are read back from the displayed text, so CDate must be able to parse the
            ' strings that the list wrote in the current culture.
            If lvFCVR.Items.Count = 1 Then
                Dim i As ListViewItem
                i = lvFCVR.Items(0)

                txtFCVR.Text = i.Text
                dtpFCVRDate.Value = CDate(i.SubItems(1).Text)

                If i.SubItems(2).Text = "Not Received" Then
                    chkbxFCVRReceived.Checked = False
                Else
                    chkbxFCVRReceived.Checked = True
                    dtpFCVRReceived.Value = CDate(i.SubItems(2).Text)
                End If


                btnFCVRAdd.Text = "&Edit"
                ' Cancel is disabled while the record is only being viewed.
                btnFCVRCancel.Enabled = False
                pnlFCVRMain.Enabled = False

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub fcvrsaveinfo()

        Try
            Dim mytrackingfcvr As New trackingfcvr("", Nothing, Nothing, Nothing, "", "", "", False, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False)
            ' The house is passed as a norrarix built from ohid with fixed default values, not
            ' looked up the way idfFromForm does it.
            Dim ohi As New norrarix(ohid, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            With mytrackingfcvr
                .fcvrnumber = txtFCVR.Text.ToUpper
                .dateissued = dtpFCVRDate.Value.Date
                .fcvritem = ohi
                If chkbxFCVRReceived.Checked Then
                    .datereceived = dtpFCVRReceived.Value.Date
                Else
                    .datereceived = Nothing
                End If

            End With

            ' Unlike the IDF add, this call takes no user id.
            If mytrackingfcvr.addtrackingfcvr Then
                lblfcvrsaveResults.Text = "Save successful"
            Else
                lblfcvrsaveResults.Text = "Not saved"
            End If
            Worker.Start()
            ' The caption and panel are not changed here. fillfcvr moves them to Edit only when
            ' exactly one FCVR comes back.
            fcvrcleaner()

        Catch ex As Exception
            ' Errors on this tab are shown in a message box, whereas the IDF routines swallow them
            ' silently.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "FCVR")

        End Try

    End Sub

    Private Sub fcvrcleaner()
        txtFCVR.Text = ""
        chkbxFCVRReceived.Checked = False
        dtpFCVRDate.Value = Now.Date
        dtpFCVRReceived.Value = Now.Date
    End Sub

    Private Sub btnFCVRCancel_Click(sender As Object, e As EventArgs) Handles btnFCVRCancel.Click
        fcvrcleaner()
        pnlFCVRMain.Enabled = False
        btnFCVRAdd.Text = "&Add"
        lvHouseCargo.Enabled = True
        dtpFCVRReceived.Value = Now.Date
        dtpFCVRDate.Value = Now.Date
    End Sub

    Private Sub fcvrupdateinfo()
        Try
            Dim mytrackingfcvr As New trackingfcvr("", Nothing, Nothing, Nothing, "", "", "", False, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False)
            Dim ohi As New norrarix(ohid, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            With mytrackingfcvr
                .fcvrnumber = txtFCVR.Text.ToUpper
                .dateissued = dtpFCVRDate.Value.Date
                .fcvritem = ohi
                If chkbxFCVRReceived.Checked Then
                    .datereceived = dtpFCVRReceived.Value.Date
                Else
                    .datereceived = Nothing
                End If

            End With

            ' The edit uses the same fields as the add, taking the number, dates and house
            ' straight from the panel.
            If mytrackingfcvr.edittrackingfcvr Then
                lblfcvrsaveResults.Text = "Update successful"
            Else
                lblfcvrsaveResults.Text = "Not updated"
            End If

            Worker.Start()

            btnFCVRAdd.Text = "&Edit"
            pnlFCVRMain.Enabled = False
            lvHouseCargo.Enabled = True


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "FCVR")

        End Try

    End Sub

    Private Sub DateTimePicker1_CloseUp(sender As Object, e As EventArgs) Handles dtpFCVRReceived.CloseUp
        Try
            Dim answer As MsgBoxResult
            ' When the received date is before the issued date, the issued date is pulled back to
            ' the received date and the checks stop. For example, with issued on the 12th and
            ' received on the 9th, issued becomes the 9th.
            If dtpFCVRDate.Value.Date > dtpFCVRReceived.Value.Date Then
                MsgBox("Date received cannot be later than issued", MsgBoxStyle.Information, "FCVR Dates")
                dtpFCVRDate.Value = dtpFCVRReceived.Value
                Exit Sub

            ElseIf dtpFCVRReceived.Value.Date > Now.Date Then
                MsgBox("Date in future", MsgBoxStyle.Information, "FCVR Date")
                dtpFCVRReceived.Value = Now.Date
                Exit Sub

            ElseIf dtpFCVRReceived.Value.Date > dtpFCVRDate.Value.Date Then
                chkbxFCVRReceived.Checked = True

            ElseIf dtpFCVRReceived.Value.Date = dtpFCVRDate.Value.Date Then
                answer = MsgBox("Received same day?", MsgBoxStyle.YesNo, "FCVR")

                If answer = MsgBoxResult.Yes Then
                    chkbxFCVRReceived.Checked = True
                Else
                    chkbxFCVRReceived.Checked = False
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "BOE"
    Private Sub btnBOEAdd_Click(sender As Object, e As EventArgs) Handles btnBOEAdd.Click
        Select Case btnBOEAdd.Text
            Case "&Add"
                pnlBOEMain.Enabled = True
                btnBOEAdd.Text = "&Save"
                btnBOECancel.Text = "&Cancel"
                lvHouseCargo.Enabled = False
            Case "&Edit"
                pnlBOEMain.Enabled = True
                btnBOEAdd.Text = "&Update"
                btnBOECancel.Text = "&Cancel"
                btnBOECancel.Enabled = True
                lvHouseCargo.Enabled = False
            Case "&Update"
                BOEupdateinfo()
                fillBOE()
            Case "&Save"
                'just a simple pop up to say a BOE required
                If txtBOE.Text = "" Then MsgBox("Please enter BOE Number", MsgBoxStyle.OkOnly, "BOE")
                If txtBOE.Text = "" Then
                    Exit Sub
                End If


                BOEsaveinfo()
                fillBOE()
                lvHouseCargo.Enabled = True
        End Select
    End Sub

    Private Sub fillBOE()
        Dim mytrackingBOE As trackingboe
        Dim mytable As ArrayList
        Try
            ' This blank instance is used only to run selecttrackingboe for the house.
            mytrackingBOE = New trackingboe(Nothing, "", Nothing, Nothing, 0D, "", True, "", Nothing, "", "", Nothing, Nothing, False, "", Nothing, Nothing, "", "", 0D, Nothing, 0D, "", 1D, "")

            lvBOE.Items.Clear()

            mytable = mytrackingBOE.selecttrackingboe(ohid)
            If mytable IsNot Nothing Then

                Dim x As trackingboe
                For Each x In mytable
                    Dim i As New ListViewItem(x.boenumber)
                    With i.SubItems
                        .Add(x.dateendorsed)
                        ' The same 01/01/0001 default marks a BOE whose duty is not yet paid.
                        .Add(IIf(x.datedutypaid = CDate("01/01/0001"), "Duty Not Paid", x.datedutypaid))
                        ' Two amount columns are added. A duty of 1234.5 shows as "1,234.50" for
                        ' display and as the raw 1234.5 in the last column.
                        .Add(FormatNumber(x.DutyAmount, 2))
                        .Add(x.DutyAmount)
                    End With
                    lvBOE.Items.Add(i)
                Next


            End If

            If lvBOE.Items.Count = 1 Then
                Dim i As ListViewItem
                i = lvBOE.Items(0)

                txtBOE.Text = i.Text
                dtpEndorsed.Value = CDate(i.SubItems(1).Text)
                ' The raw column is copied into the text box, so the thousands separator never
                ' reaches the amount that a later update converts back.
                txtDutyAmount.Text = i.SubItems(4).Text

                If i.SubItems(2).Text = "Duty Not Paid" Then
                    chkbxDutyPaid.Checked = False
                Else
                    chkbxDutyPaid.Checked = True
                    dtpDutyPaid.Value = CDate(i.SubItems(2).Text)
                End If

                btnBOEAdd.Text = "&Edit"
                btnBOECancel.Enabled = False
                pnlBOEMain.Enabled = False

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BOEsaveinfo()

        Try
            Dim mytrackingBOE As New trackingboe(Nothing, "", Nothing, Nothing, 0D, "", True, "", Nothing, "", "", Nothing, Nothing, False, "", Nothing, Nothing, "", "", 0D, Nothing, 0D, "", 1D, "")
            Dim ohi As New norrarix(ohid, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            With mytrackingBOE
                .boenumber = txtBOE.Text.ToUpper
                .dateendorsed = dtpEndorsed.Value.Date
                .myitem = ohi
                ' The text is converted implicitly. A non-numeric amount throws, the message box
                ' at 563 shows the error, nothing is saved and the panel is not cleared.
                .DutyAmount = txtDutyAmount.Text
                If chkbxDutyPaid.Checked Then
                    .datedutypaid = dtpDutyPaid.Value.Date
                Else
                    .datedutypaid = Nothing
                End If

            End With

            If mytrackingBOE.addtrackingboe Then
                lblBOESaveResults.Text = "Save successful"
                ' The panel is locked only when the add succeeds. A failed save leaves it open
                ' with the caption unchanged.
                pnlBOEMain.Enabled = False
            Else
                lblBOESaveResults.Text = "Not saved"
            End If
            Worker.Start()
            ' BOEcleaner resets the amount to "0" rather than "", so the next save still converts
            ' to a number.
            BOEcleaner()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "BOE")

        End Try

    End Sub

    Private Sub BOEcleaner()
        txtBOE.Text = ""
        txtDutyAmount.Text = "0"
        chkbxDutyPaid.Checked = False
        dtpEndorsed.Value = Now.Date
        dtpDutyPaid.Value = Now.Date
    End Sub

    Private Sub btnBOECancel_Click(sender As Object, e As EventArgs) Handles btnBOECancel.Click
        BOEcleaner()
        pnlBOEMain.Enabled = False
        btnBOEAdd.Text = "&Add"
        lvHouseCargo.Enabled = True
        dtpDutyPaid.Value = Now.Date
        dtpEndorsed.Value = Now.Date
    End Sub

    Private Sub BOEupdateinfo()

        Try
            Dim mytrackingBOE As New trackingboe(Nothing, "", Nothing, Nothing, 0D, "", True, "", Nothing, "", "", Nothing, Nothing, False, "", Nothing, Nothing, "", "", 0D, Nothing, 0D, "", 1D, "")
            Dim ohi As New norrarix(ohid, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            With mytrackingBOE
                .boenumber = txtBOE.Text.ToUpper
                .dateendorsed = dtpEndorsed.Value.Date
                .myitem = ohi
                .DutyAmount = txtDutyAmount.Text
                If chkbxDutyPaid.Checked Then
                    .datedutypaid = dtpDutyPaid.Value.Date
                Else
                    .datedutypaid = Nothing
                End If

            End With

            If mytrackingBOE.edittrackingboe Then
                lblBOESaveResults.Text = "Update successful"
            Else
                lblBOESaveResults.Text = "Not updated"
            End If

            Worker.Start()

            btnBOEAdd.Text = "&Edit"
            pnlBOEMain.Enabled = False
            lvHouseCargo.Enabled = True


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "BOE")

        End Try

    End Sub

    Private Sub dtpDutyPaid_CloseUp(sender As Object, e As EventArgs) Handles dtpDutyPaid.CloseUp
        Try
            Dim answer As MsgBoxResult
            If dtpEndorsed.Value.Date > dtpDutyPaid.Value.Date Then
                MsgBox("Duty payment date must come after BOE endorsement", MsgBoxStyle.Information, "Duty Payment Date")
                ' When the payment date is before the endorsement date, the endorsement date is
                ' pulled back to match the payment date.
                dtpEndorsed.Value = dtpDutyPaid.Value
                Exit Sub

            ElseIf dtpDutyPaid.Value > Now Then
                MsgBox("Duty paid date in the future", MsgBoxStyle.Information, "Duty Paid Date")
                dtpDutyPaid.Value = Now
                Exit Sub

            ElseIf dtpDutyPaid.Value.Date > dtpEndorsed.Value.Date Then
                chkbxDutyPaid.Checked = True

            ElseIf dtpDutyPaid.Value.Date = dtpEndorsed.Value.Date Then
                ' A payment on the endorsement day must be confirmed. Answering No leaves Duty
                ' Paid unticked.
                answer = MsgBox("Duty paid on the same day?", MsgBoxStyle.YesNo, "Duty Payment Date")

                If answer = MsgBoxResult.Yes Then
                    chkbxDutyPaid.Checked = True
                Else
                    chkbxDutyPaid.Checked = False
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Compliance"

    Private Sub btnComplianceAdd_Click(sender As Object, e As EventArgs) Handles btnComplianceAdd.Click
        Select Case btnComplianceAdd.Text
            Case "&Add"
                pnlComplianceMain.Enabled = True
                btnComplianceAdd.Text = "&Save"
                btnComplianceCancel.Text = "&Cancel"
                lvHouseCargo.Enabled = False
            Case "&Edit"
                pnlComplianceMain.Enabled = True
                btnComplianceAdd.Text = "&Update"
                btnComplianceCancel.Text = "&Cancel"
                btnComplianceCancel.Enabled = True
                lvHouseCargo.Enabled = False
            Case "&Update"
                complianceupdateinfo()
                fillcompliance()
            Case "&Save"
                ' Compliance has no required-field check before saving.
                compliancesaveinfo()
                fillcompliance()
                lvHouseCargo.Enabled = True
        End Select
    End Sub

    Private Sub fillcompliance()
        Dim mytrackingcompliance As trackingcompliance
        Dim mytable As ArrayList

        Try
            ' This blank instance is used only to run selectcompliance for the house.
            mytrackingcompliance = New trackingcompliance(Nothing, "", Nothing, "", 2, 0, "", Nothing, "", False, Nothing, False, Nothing, False, Nothing, Nothing, Nothing)
            lvCompliance.Items.Clear()

            mytable = mytrackingcompliance.selectcompliance(ohid)
            If mytable IsNot Nothing Then

                Dim x As trackingcompliance
                For Each x In mytable
                    Dim i As New ListViewItem(x.compliancedate)
                    With i.SubItems
                        .Add(x.complianceofficer)
                        ' Math.Abs maps -1 to 1, so a flag stored as -1 or 1 shows as 1. The = 1
                        ' tests below rely on this.
                        .Add(Math.Abs(x.deliveryallowed))
                        .Add(x.examinationofficer)
                        .Add(Math.Abs(x.scan))
                        .Add(x.reason)
                    End With
                    lvCompliance.Items.Add(i)
                Next

            End If

            If lvCompliance.Items.Count = 1 Then
                Dim i As ListViewItem
                i = lvCompliance.Items(0)

                ' The date is parsed back from the first column's displayed text.
                dtpComplianceDate.Value = CDate(i.Text)
                txtComplianceOfficer.Text = i.SubItems(1).Text
                ' The cell text is converted to a number for the comparison. A value other than 1
                ' or 0 leaves both delivery radio buttons as they were.
                If i.SubItems(2).Text = 1 Then
                    rbDelYes.Checked = True
                ElseIf i.SubItems(2).Text = 0 Then
                    rbDelNo.Checked = True
                    txtDeliveryReason.Text = i.SubItems(5).Text
                End If

                If i.SubItems(4).Text = 1 Then
                    rbScanning.Checked = True
                    ' A scan sets both rbScanning and rbScan, and an examination sets both rbExam
                    ' and rbExamination.
                    rbScan.Checked = True
                ElseIf i.SubItems(4).Text = 0 Then
                    rbExam.Checked = True
                    rbExamination.Checked = True
                End If

                txtExamOfficer.Text = i.SubItems(3).Text
                txtDeliveryReason.Text = i.SubItems(5).Text

                pnlComplianceMain.Enabled = False
                btnComplianceAdd.Text = "&Edit"
                btnComplianceCancel.Enabled = False


                ' Adding a release is allowed only when delivery is allowed, because btnRelAdd is
                ' disabled whenever No is selected.
                If rbDelNo.Checked = True Then
                    btnRelAdd.Enabled = False
                Else
                    btnRelAdd.Enabled = True
                End If
            End If


        Catch ex As Exception

        End Try
    End Sub


#End Region

End Class
