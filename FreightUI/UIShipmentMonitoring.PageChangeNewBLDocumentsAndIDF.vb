' Drives the tabbed shipment-monitoring form: changing the tab resets the per-tab selected IDs and
' reloads the data for the page now shown, and the rest of the code serves the New BL and IDF
' pages. A New BL save checks the date, the selection and the status, writes the tracking record,
' then writes a received-or-not row for each document type listed in lvHouseDocuments and reloads
' the list. The IDF page fills its editor from tracking rows for NorrarixID_IDF, and its check
' boxes and date pickers set each other when changed. The date 01-01-2001 is written into pickers
' to clear them and is compared against to detect an unentered date.
Imports BrightIdeasSoftware
Imports LansaVex
Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resetting the IDs first means no tab keeps a record chosen on another tab; with
    ''' FlagSingleHouse True only the reset happens and nothing reloads. Each branch matches the
    ''' page's designer Name against a literal, so renaming a page stops its loading, and ActiveTab
    ''' is set to a short label for the page just loaded.
    ''' </summary>
    Private Sub KryptonDockableNavigator1_SelectedPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles krNavShipment.SelectedPageChanged
        Me.norrarixID_BOE = 0
        Me.norrarixID_CCVR = 0
        Me.NorrarixID_Common = 0
        Me.NorrarixID_Compliance = 0
        Me.NorrarixID_Delivery = 0
        Me.NorrarixID_Exam = 0
        Me.NorrarixID_IDF = 0
        Me.NorrarixID_MDA = 0
        Me.NorrarixID_NewBL = 0
        Me.NorrarixID_ShippingLine = 0
        Me.norrarixID_Track = 0
        If Me.FlagSingleHouse = False Then
            If Me.krNavShipment.SelectedPage.Name = "krPageNewBLs" Then

                loadNewBLs()
                LoadNewBLStatuses()
                Me.ActiveTab = "New BL"
            End If
            If Me.krNavShipment.SelectedPage.Name = "krpageCCVR" Then
                loadCCVRPendingShipment()
                Me.ActiveTab = "CCVR"
            End If
            If Me.krNavShipment.SelectedPage.Name = "krPageTrack" Then
                loadHouseTrackingETA()
                Me.ActiveTab = "Track"
            End If
            If Me.krNavShipment.SelectedPage.Name = "krPageCCVRPetitions" Then
                loadCCVRPendingShipmentPetition()
                Me.ActiveTab = "CCVRPetitions"
            End If
            If Me.krNavShipment.SelectedPage.Name = "krPageBOE" Then

                loadShipmentBOE()
                ld.loadGCNETemployees(Me.cboDutyPersonnel)
                ld.loadGCNETemployees(Me.cboStaff)
                Me.ActiveTab = "BOE"

            End If
            If Me.krNavShipment.SelectedPage.Name = "krPageCompliance" Then

                loadShipmentAtComplianc()
                Me.ActiveTab = "Compliance"

            End If
            If Me.krNavShipment.SelectedPage.Name = "krPageExamination" Then
                ' The Saturday box is unchecked on every visit to the examination page, so a
                ' Saturday choice does not carry over between visits.
                Me.chkbxSaturday.Checked = False
                If Now.DayOfWeek = DayOfWeek.Friday Then
                    Me.chkbxSaturday.Visible = True
                Else
                    Me.chkbxSaturday.Visible = True
                End If
                loadShipmentExamination()
                loadExaminationStatus()
                Me.ActiveTab = "Exam"
                ld.loadDeliveryemployees(Me.cboExaminationEmployee)

            End If
            If Me.krNavShipment.SelectedPage.Name = "krPageDelivery" Then
                loadDeliveryPendingShipment()
                Me.ActiveTab = "Delivery"

            End If
            If Me.krNavShipment.SelectedPage.Name = "krPageNewShipment" Then

                loadPendingShipment()
                Me.ActiveTab = "IDF"
            End If
            If Me.krNavShipment.SelectedPage.Name = "krtabPgMDA" Then
                loadShipmentNotDeliveredMDA()
                Me.ActiveTab = "MDA"
            End If
            If Me.krNavShipment.SelectedPage.Name = "krPageShippingLine" Then
                loadShippingLineReleaseItems()
                loadShippingLineStatus()
                Me.ActiveTab = "ShippingLine"
            End If
        End If


    End Sub



    ''' <summary>
    ''' Checking enables the sent-for-documentation picker set to today and also fills the
    ''' final-documents date when it still holds the marker; unchecking disables the picker and
    ''' writes the marker back, so a later save sends the marker instead of an old date.
    ''' </summary>
    Private Sub chkbxNewBLDateSentForDocumentation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxNewBLDateSentForDocumentation.CheckedChanged
        If Me.chkbxNewBLDateSentForDocumentation.Checked = True Then
            Me.dtpDateNewBLSentForDocumentation.Enabled = True
            Me.dtpDateNewBLSentForDocumentation.Value = Now.Date
            ' The string is converted to a Date for the comparison; since day and month are both
            ' 01, the literal reads the same in day-first and month-first cultures.
            If Me.dtpDateFinalDocumentReceived.Value.Date = "01-01-2001" Then
                Me.dtpDateFinalDocumentReceived.Value = Now.Date
            End If
        Else
            Me.dtpDateNewBLSentForDocumentation.Enabled = False
            Me.dtpDateNewBLSentForDocumentation.Value = "01-01-2001"
        End If
    End Sub

    ''' <summary>
    ''' The type list is reloaded after the dialog closes so any type added there shows up at once.
    ''' </summary>
    Private Sub lnkAddDocumentTypes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddDocumentTypes.LinkClicked
        AddHouseDocumentType.ShowDialog()
        LoadDocumentTypes()
    End Sub
    Private Sub loadNewBLs()
        Try
            Dim myPackage As New package()
            Dim mypackages As ArrayList = myPackage.selectNewBLItems
            ' The message does not end the method; the list and the count label are still set from
            ' whatever was returned.
            If mypackages Is Nothing Then MsgBox("New BLs could not be loaded")
            Me.lvNewBL.SetObjects(mypackages)
            ' The label counts rows actually in the list view, so 12 packages give "12 BLs".
            Me.lblNoOfNewFiles.Text = CStr(Me.lvNewBL.Items.Count) & " BLs"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The checks run in order: received date not the marker, a BL chosen, then a status other than
    ''' empty or "NOT ENTERED"; the first failure shows its message and nothing is saved.
    ''' </summary>
    Private Sub SaveTrackingNewBL()
        If Me.dtpDateNewBLReceived.Value.Date = "01-01-2001" Then
            MsgBox("Please select date received")
            Exit Sub
        End If
        ' Comparing with Nothing matches the 0 written to this ID on every page change, so a tab
        ' switch forces the BL to be picked again.
        If Me.NorrarixID_NewBL = Nothing Then
            MsgBox("Please Select BL")
            Exit Sub
        End If


        If Me.cboNewBLStatus.Text = "NOT ENTERED" Or Me.cboNewBLStatus.Text = "" Then
            MsgBox("Please state Status of BL")
            Exit Sub
        End If
        Dim mystisubs As New loadsticombos
        Dim newBLReceived As New trackingNewBLsReceived
        Try
            With newBLReceived
                .BLRemarks = Me.txtNewBLRemarks.Text
                .BLStatus = Me.cboNewBLStatus.Text
                .DateFinalDocumentsReceived = Me.dtpDateFinalDocumentReceived.Value.Date

                .DateReceived = Me.dtpDateNewBLReceived.Value.Date
                .User = New User(ModMain.myuserid)
                .DateBLSentForIDF = Me.dtpDateNewBLSentForDocumentation.Value.Date
                .myNorrarix = New norrarix(NorrarixID_NewBL)

                ' House documents are written only after the tracking edit returns True, and the
                ' BL list is then reloaded; the status combo at the end is refilled whether or not
                ' the edit succeeded.
                If .edittrackingNewBLsReceived() = True Then
                    SaveNewBLDocuments()

                    loadNewBLs()
                Else
                    MsgBox("Tracking not saved")
                End If
            End With
            mystisubs.loadNewBLStatus(Me.cboNewBLStatus)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any exception is swallowed, leaving the document list as it was.
    ''' </summary>
    Private Sub LoadDocumentTypes()
        Try
            Dim [myclass] As New housedocumentreceived
            Dim x As ArrayList


            x = [myclass].selectHousedocumenttype
            Me.lvHouseDocuments.SetObjects(x)
        Catch ex As Exception

        End Try



    End Sub
    Private Sub LoadNewBLStatuses()
        ld.loadNewBLStatus(Me.cboNewBLStatus)
    End Sub
    ''' <summary>
    ''' Only the DateReceived column gets a picker editor; other columns keep the list's default
    ''' editor. The picker covers the cell, uses the list's font, and shows the same "dd . MM .
    ''' yyyy" text that HouseDocuments writes.
    ''' </summary>
    Private Sub lvHouseDocuments_CellEditStarting(ByVal sender As Object, ByVal e As CellEditEventArgs) Handles lvHouseDocuments.CellEditStarting
        Try
            Dim dtp As New DateTimePicker
            Dim action As String = e.Column.AspectName

            If action = "DateReceived" Then ' Check the column is a date
                ' listview location and sizing
                dtp.SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height)
                ' allign date control font with listview font
                dtp.Font = CType(sender, ObjectListView).Font
                ' Set date format
                dtp.Format = DateTimePickerFormat.Custom
                dtp.CustomFormat = "dd . MM . yyyy"

                ' assign editor control
                e.Control = dtp
            End If
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Reloads every document type, then asks for documents of each type for the selected BL and
    ''' checks the row and writes the date when any exist.
    ''' </summary>
    Private Sub HouseDocuments()

        Try
            Dim [myclass] As New housedocumentreceived
            Dim x As ArrayList
            Dim indx As Integer = 0
            x = [myclass].selectHousedocumenttype
            Me.lvHouseDocuments.SetObjects(x)

            ' indx counts positions in Objects and indexes Items with it, relying on both being in
            ' the same order; if a type has three received documents, the last one's date is the
            ' one left in the cell.
            For Each it As housedocumentreceived In lvHouseDocuments.Objects
                Dim housedocs As ArrayList = [myclass].selectDocumentByHouseID(it.HouseDocument.Housedocumenttypeid, Me.NorrarixID_NewBL)
                For Each house As housedocumentreceived In housedocs
                    Me.lvHouseDocuments.Items(indx).SubItems(1).Text = house.DateReceived.ToString("dd . MM . yyyy")
                    Me.lvHouseDocuments.Items(indx).Checked = True
                Next
                indx += 1
            Next

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' For each type row, a checked row whose date is still 01-01-0001 stops the loop with a
    ''' message; otherwise the row is written with flagReceived telling whether it was checked. A
    ''' False return from the add stops the loop, leaving rows already written in place, and
    ''' exceptions are swallowed.
    ''' </summary>
    Private Sub SaveNewBLDocuments()
        If Me.cboNewBLStatus.Text = "" Then
            MsgBox("Please Enter Status")
            Exit Sub
        End If
        Dim [myclass] As New housedocumentreceived

        Dim flagReceived As Boolean

        Try
            Dim indx As Integer = 0

            For Each myitem As housedocumentreceived In lvHouseDocuments.Objects
                ' The same instance is reused for every row; all three fields are overwritten
                ' before each add, so nothing carries over from the previous row.
                With [myclass]
                    If Me.lvHouseDocuments.IsChecked(myitem) Then
                        flagReceived = True
                        If myitem.DateReceived = "01-01-0001" Then
                            MsgBox("Select Date Doc Received")
                            Exit Sub
                        End If
                    Else
                        flagReceived = False
                    End If
                    .Norrarix = New norrarix(NorrarixID_NewBL)
                    .HouseDocument = New Housedocumenttype(myitem.HouseDocument.Housedocumenttypeid)
                    .DateReceived = myitem.DateReceived

                    If .addhousedocumentreceived(flagReceived) = True Then
                        LoadNewBLStatuses()
                    Else
                        Exit Sub
                    End If
                End With

            Next
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' The update button only runs the New BL save, which does its own validation.
    ''' </summary>
    Private Sub StiButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateNewBL.Click
        SaveTrackingNewBL()
    End Sub
    Private Sub lvPending_FormatRow(ByVal sender As Object, ByVal e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvPending.FormatRow
        Try
            Dim myitem As New package
            myitem = e.Model
            ' Rows whose IDF is flagged incomplete are drawn in pink. Any exception, including a
            ' missing norrarix or idf, leaves the row in its default colors.
            If myitem.norrarix.idf.IncompleteIDF = True Then
                e.Item.ForeColor = Color.DeepPink
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' When the picker closes, a submitted date earlier than received is reset to the received
    ''' date; a later one checks the submitted box; the same day asks the user. With received on the
    ''' 5th and submitted chosen as the 3rd, submitted becomes the 5th.
    ''' </summary>
    Private Sub dtpSubmitted_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpIDFSubmitted.CloseUp
        Try
            If Me.dtpIDFReceived.Value.Date > Me.dtpIDFSubmitted.Value.Date Then
                MsgBox("Date received cannot be later than submitted", MsgBoxStyle.Information, "Dates")
                Me.dtpIDFSubmitted.Value = Me.dtpIDFReceived.Value
                Exit Sub
            ElseIf Me.dtpIDFSubmitted.Value.Date > Me.dtpIDFReceived.Value.Date Then
                ' Turning the box on from off raises chkbxSubmitted_CheckedChanged, which sets the
                ' submitted picker to today; if the box is already checked no event fires and the
                ' chosen date stays.
                Me.chkbxSubmitted.Checked = True
            ElseIf Me.dtpIDFSubmitted.Value.Date = Me.dtpIDFReceived.Value.Date Then
                If MsgBox("Same day submission?", MsgBoxStyle.YesNo, "Submission") = MsgBoxResult.Yes Then
                    Me.chkbxSubmitted.Checked = True
                Else
                    Me.chkbxSubmitted.Checked = False

                End If
            End If
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Checking enables the submitted picker at today, clears the incomplete flag, fills an unset
    ''' received date with today, adds the remarks suffix and puts "NIL" into an empty IDF number.
    ''' Unchecking disables the picker and writes the marker, but leaves the remarks suffix in
    ''' place.
    ''' </summary>
    Private Sub chkbxSubmitted_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkbxSubmitted.CheckedChanged
        If Me.chkbxSubmitted.Checked = True Then
            Me.dtpIDFSubmitted.Enabled = True
            Me.dtpIDFSubmitted.Value = Now.Date
            Me.chkbxIncompleteIDF.Checked = False

            If Me.dtpIDFReceived.Value.Date = "01-01-2001" Then
                Me.dtpIDFReceived.Value = Now.Date
            End If
            ' The suffix is appended when the box becomes checked and the remarks do not hold it yet.
            If Not Me.txtIDFRemarks.Text.Contains(" - IDF SUBMITTED") Then Me.txtIDFRemarks.Text &= " - IDF SUBMITTED"
            If Me.txtIDF.Text = "" Then
                Me.txtIDF.Text = "NIL"
            End If

        Else
            Me.dtpIDFSubmitted.Enabled = False
            Me.dtpIDFSubmitted.Value = "01-01-2001"

        End If
    End Sub


    ''' <summary>
    ''' Follows the same load pattern as loadNewBLs, but fills the pending list from houses still to
    ''' be worked on and updates lblIDFBLs.
    ''' </summary>
    Private Sub loadPendingShipment()
        Try
            Dim myPackage As New package()
            Dim mypackages As ArrayList = myPackage.selectNewHouseToWorkOn
            If mypackages Is Nothing Then MsgBox("Pending BLs could not be loaded")
            Me.lvPending.SetObjects(mypackages)
            Me.lblIDFBLs.Text = CStr(Me.lvPending.Items.Count) & " BLs"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds lvIDF from the tracking rows for NorrarixID_IDF; its columns, in order, are date
    ''' updated, IDF number, IDF date, submitted date or "Not Submitted", invoice number, invoice
    ''' date, remarks, incomplete flag and invoice-submitted flag.
    ''' </summary>
    Private Sub fillidf()

        Try
            Dim [myclass] As New trackingidf
            Dim x As ArrayList
            lvIDF.Items.Clear()
            x = [myclass].selecttrackingidf(NorrarixID_IDF)

            If x Is Nothing Then

            Else

                For Each item As trackingidf In x
                    Dim it As New ListViewItem(item.DateUpdated)
                    With it.SubItems
                        .Add(item.idfnumber)
                        .Add(item.idfdate)
                        ' CDate on "01/01/2001" is culture-neutral for the same reason as the
                        ' dashed literal, since day and month are both 01.
                        .Add(IIf(item.idfdatesubmitted = CDate("01/01/2001"), "Not Submitted", item.idfdatesubmitted))
                        .Add(item.invoicenumber)
                        .Add(item.DateInvoiceSubmitted)
                        .Add(item.IDFRemarks)
                        .Add(item.IncompleteIDF)
                        .Add(item.InvoiceSubmitted)
                    End With
                    Me.lvIDF.Items.Add(it)
                Next
            End If
            ' The editor fields are filled only when exactly one row exists; with zero or several
            ' rows they keep their current values.
            If Me.lvIDF.Items.Count = 1 Then
                With lvIDF.Items(0)
                    Me.txtIDF.Text = .SubItems(1).Text
                    Me.txtInvoiceNo.Text = .SubItems(4).Text
                    ' Cell texts are turned back into dates by implicit conversion in the current
                    ' culture, and the flag cells are parsed with CBool from their "True" or
                    ' "False" text.
                    Me.dtpIDFReceived.Value = .SubItems(2).Text
                    If .SubItems(3).Text = "Not Submitted" Then
                        ' Setting this box raises its CheckedChanged handler, which sets today,
                        ' appends the remarks suffix and clears the incomplete box; the submitted
                        ' date, the incomplete box and the remarks are all set again below, so the
                        ' stored values win.
                        Me.chkbxSubmitted.Checked = False
                    Else
                        Me.chkbxSubmitted.Checked = True
                        ' A cell reading "1-1-0001" is replaced by the marker date before being
                        ' assigned to the picker.
                        Me.dtpIDFSubmitted.Value = IIf(.SubItems(3).Text = "1-1-0001", "01-01-2001", .SubItems(3).Text)


                    End If
                    If CBool(.SubItems(8).Text) = True Then

                        Me.dtpDateInvoiceNumberSubmitted.Value = .SubItems(5).Text
                        Me.chkbxInvoiceSubmitted.Checked = True
                    Else

                        Me.dtpDateInvoiceNumberSubmitted.Value = "01-01-2001"
                        Me.chkbxInvoiceSubmitted.Checked = False

                    End If
                    If CBool(.SubItems(7).Text) = True Then

                        Me.chkbxIncompleteIDF.Checked = True
                    Else

                        Me.chkbxIncompleteIDF.Checked = False
                    End If
                    Me.dtpIDFDateUpdated.Value = .SubItems(0).Text
                    Me.txtIDFRemarks.Text = .SubItems(6).Text
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub


    ''' <summary>
    ''' A checked submitted box with the picker still at the marker blocks the update; otherwise
    ''' updateinfo runs and fillidf then reloads the list and editor.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Me.chkbxSubmitted.Checked = True And Me.dtpIDFSubmitted.Value.Date = "01-01-2001" Then
            MsgBox("Please Select the date of Submission")
            Exit Sub
        End If
        updateinfo()
        fillidf()
    End Sub
End Class
