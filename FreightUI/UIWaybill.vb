' Drives a form that creates, edits, lists and prints waybills for a bill of lading, a consignee
' client and a house record. Class fields such as clID, houseid, myomid, wybillID, EmpID, OriginID
' and DestID hold the current selection. They are filled by the constructor, by combo selections
' or by clicking a row in lvResults, and are read whenever a waybill object is built. The caption
' of btnGenerateWaybill picks the action: ListWaybills sets it to Generate when the query returns
' no rows, and a row click sets it to Update, so the next press calls UpdateInfo with that row's
' waybill id. Every save, edit or query fills lvResults with the same fifteen columns, and
' lvResults_Click reads fields back from those positions.
Imports LansaVex

Public Class UIWaybill
    ''' <summary>
    ''' Client id of the consignee. Zero means no client chosen yet, which lets
    ''' cboConsignee_SelectionChangeCommitted take the client from the picked item.
    ''' </summary>
    Dim clID As Integer = 0
    ''' <summary>
    ''' Id of the OceanMaster record that waybills are built and queried against. It is set by the
    ''' constructor, by the consignee loop in selectBillLadingMBL, or from column 10 of a clicked
    ''' row.
    ''' </summary>
    Dim myomid As Integer = 0
    ''' <summary>
    ''' User built once, when the form is created, from myuserid. Every saved or edited waybill gets
    ''' this same object as its user.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Id of the waybill being edited. It is only set from column 8 of a clicked row and is only
    ''' read by UpdateInfo.
    ''' </summary>
    Dim wybillID As Integer
    Dim houseid As Integer = 0
    ''' <summary>
    ''' House bill number, set only when a consignee is picked. lnkPackages prefers it over the text
    ''' box.
    ''' </summary>
    Dim houseBL As String = ""
    Dim EmpID As Integer
    ''' <summary>
    ''' Flags mirrored from chkbxEditDriver and chkbxEditLicense. They are passed unchanged to
    ''' AddWaybill and editwaybill.
    ''' </summary>
    Dim EditDriver As Boolean = False
    Dim EditLicense As Boolean = False
    ''' <summary>
    ''' Port ids held as Int16. They are filled only by the two port combo SelectedIndexChanged
    ''' handlers, so text typed without a selection keeps the previous id or 0.
    ''' </summary>
    Dim OriginID As Int16 = 0
    Dim DestID As Int16 = 0

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Opens the form for one known consignee: the bill, client, house and ocean master ids come
    ''' from the caller. The consignee picker and refresh button are hidden, and existing waybills
    ''' are listed at once.
    ''' </summary>
    Public Sub New(ByVal BLNo As String, ByVal cl As Integer, ByVal hseid As Integer, ByVal msid As Integer, ByVal clname As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        txtBillofLading.Text = BLNo
        clID = cl
        houseid = hseid
        myomid = msid
        lblConsigneeName.Text = clname
        ' The consignee panel is hidden because the consignee is already fixed by the constructor
        ' arguments.
        pnlConsignee.Visible = False
        btnRefresh.Visible = False
        btnGenerateWaybill.Enabled = True
        ' Runs before the Load event, so the list is filled before the combos are loaded. It may
        ' disable btnGenerateWaybill again if waybills already exist.
        ListWaybills()
    End Sub

    ''' <summary>
    ''' Fills the driver, vehicle, employee and both port combos through loadsticombos. Both port
    ''' combos draw on the same destination list.
    ''' </summary>
    Private Sub UIWaybill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bl As New loadsticombos
        ' Any load failure is swallowed, leaving the remaining combos unfilled.
        Try
            bl.loadDrivers(Me.cboDriver)
            bl.loadCarNumbers(Me.CboCarNumber)
            bl.loademployees(Me.cboEmployees)
            bl.loadCardestinations(Me.cboPortOfLoading)
            bl.loadCardestinations(Me.cboPortOfDischarge)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on the button caption, so the caption set elsewhere decides whether a press
    ''' inserts or updates a waybill.
    ''' </summary>
    Private Sub btnGenerateWaybill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerateWaybill.Click
        '***********************************************************************
        'Method for generating and updating Waybill
        '***********************************************************************
        Try
            'If you click generate waybill go to saveInfo() procedure
            'If you click update waybill go to UpdateInfo() procedure

            Select Case btnGenerateWaybill.Text
                ' The Edit caption has no action here.
                Case "&Edit Waybill"

                ' The Update caption is set by lvResults_Click after a row is chosen.
                Case "&Update Waybill"
                    UpdateInfo()
                ' The Generate caption is set by ListWaybills when the consignee has no waybills.
                Case "&Generate Waybill"
                    saveInfo()
            End Select

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds a waybill from the form fields and the stored ids, then inserts it through
    ''' AddWaybill. The returned list goes into lvResults, and the generate button stays disabled
    ''' once any waybill exists.
    ''' </summary>
    Private Sub saveInfo()
        '***********************************************************************
        'Method for saving waybill to the database
        '***********************************************************************

        Dim retring As String = ""
        Dim secondretStr As String = ""
        ' Empty waybill whose related objects are attached one by one below.
        Dim wb As New waybill(0, Nothing, Nothing, "", "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, "")
        Dim Waybills As ArrayList
        Dim cl As client
        Dim omarine As OceanMaster
        Try

            'If no value in boxes tell user to enter values 
            If CboCarNumber.Text = "" Or myomid = Nothing Or cboDriver.Text = "" Or cboPortOfDischarge.Text = "" _
            Or cboPortOfLoading.Text = "" Then
                ' Shown when the vehicle, driver or either port text is blank, or myomid is 0.
                ' Comparing an Integer with Nothing tests against 0, and Or evaluates every test.
                MessageBox.Show("Please enter value", "Value Required")
                Exit Try
            End If
            ' Only clID matters in this client; the remaining arguments are placeholders for the
            ' constructor.
            cl = New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            wb.client = cl
            wb.drvname = cboDriver.Text
            wb.drvLicense = cboLicenseNo.Text
            wb.vehReg = CboCarNumber.Text
            ' OceanMaster carrying myomid, with the same placeholder arguments used in UpdateInfo
            ' and ListWaybills.
            omarine = New OceanMaster(myomid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, _
                "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", _
                    "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0 _
                        , 0, Nothing, False, Nothing, "", 7)
            wb.oceanmaster = omarine

            ' norrarix built from houseid, which links the waybill to the selected house record.
            Dim ocHouse As New norrarix(houseid, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, _
            False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", _
            Nothing, 1, 0, 0, 0, 0, "", "", "", False, _
            Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, _
            "", "", "", "", "", Nothing)
            wb.norrarix = ocHouse

            wb.user = auser

            ' Employee recorded as LoadedBy. EmpID comes from cboEmployees or from column 12 of a
            ' clicked row, and stays 0 otherwise.
            Dim lby As New employee(EmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", _
            "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", _
            "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            wb.LoadedBy = lby

            wb.wblDate = dtpDate.Value
            wb.remarks = txtRemarks.Text
            ' Port names come from the combo text, but the ids come from OriginID and DestID, so
            ' the two can disagree if the text was typed rather than selected.
            Dim dest As New destination(OriginID, cboPortOfLoading.Text, 0, 0)
            wb.Origin = dest
            Dim pdest As New destination(DestID, cboPortOfDischarge.Text, 0, 0)
            wb.Destination = pdest
            ' The edit flags tell AddWaybill whether the driver and licence values should also be
            ' changed.
            Waybills = wb.AddWaybill(EditDriver, EditLicense)
            ' A Nothing result ends the save with no message and leaves the list unchanged.
            If Waybills Is Nothing Then
                Exit Try
            Else
                ' A non-empty result disables the button so the same house cannot get a second
                ' waybill from this form.
                If Waybills.Count > 0 Then
                    btnGenerateWaybill.Enabled = False
                Else
                    btnGenerateWaybill.Enabled = True
                End If
                'Display records in the ListView control

                lvResults.Items.Clear()
                ' Column order here is relied on by lvResults_Click: 0 number, 1 ocean bill, 2
                ' house bill with client, 3 date, 4 driver, 5 vehicle, 6 user, 7 remarks, 8
                ' waybill id, 9 house id, 10 ocean master id, 11 client id, 12 employee id, 13
                ' origin, 14 destination.
                For Each waybill As waybill In Waybills
                    With lvResults
                        Dim lstItem As New ListViewItem(waybill.WaybillNumber)
                        With lstItem.SubItems
                            .Add(waybill.oceanmaster.billoflading)
                            ' Column 2 joins the house bill and client name, for example a bill
                            ' and a client give "bill  ( client )". lvResults_Click copies this
                            ' combined text into cboConsignee.
                            .Add(waybill.norrarix.billoflading & "  ( " & waybill.client.name & " )")
                            .Add(waybill.wblDate)
                            .Add(waybill.drvname)
                            .Add(waybill.vehReg)
                            .Add(waybill.user.name)
                            .Add(waybill.remarks)
                            .Add(waybill.waybillid)
                            .Add(waybill.norrarix.norrarixid)
                            .Add(waybill.oceanmaster.oceanmasterid)
                            .Add(waybill.client.clientid)
                            .Add(waybill.LoadedBy.employeeid)
                            .Add(waybill.Origin.destinationName)
                            .Add(waybill.Destination.destinationName)
                        End With
                        .Items.Add(lstItem)
                    End With
                Next
            End If


        Catch ex As Exception
            ' Unlike the other handlers, a failed save is shown to the user.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same construction as saveInfo, but it also carries wybillID and calls editwaybill, so it
    ''' needs a row chosen in lvResults first.
    ''' </summary>
    Private Sub UpdateInfo()
        '***********************************************************************
        'Method for Updating waybill in the database
        '***********************************************************************
        Dim retring As String = ""
        Dim secondretStr As String = ""
        Dim wb As New waybill(0, Nothing, Nothing, "", "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, "")
        Dim Waybills As ArrayList
        Dim cl As client
        Dim omarine As OceanMaster
        Try

            'If no value in boxes tell user to enter values 
            If CboCarNumber.Text = "" Or cboConsignee.Text = "" Or cboDriver.Text = "" Then
                ' The check here uses cboConsignee instead of myomid and the port combos, so a
                ' blank port passes this check.
                MessageBox.Show("Please enter value", "Value Required")
                Exit Try
            End If
            cl = New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            wb.client = cl
            wb.drvname = cboDriver.Text
            wb.drvLicense = cboLicenseNo.Text
            wb.vehReg = CboCarNumber.Text
            omarine = New OceanMaster(myomid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, _
                "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", _
                    "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0 _
                        , 0, Nothing, False, Nothing, "", 7)
            wb.oceanmaster = omarine

            Dim ocHouse As New norrarix(houseid, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, _
            False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", _
            Nothing, 1, 0, 0, 0, 0, "", "", "", False, _
            Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, _
            "", "", "", "", "", Nothing)
            wb.norrarix = ocHouse

            wb.user = auser

            Dim lby As New employee(EmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", _
            "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", _
            "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            wb.LoadedBy = lby

            ' wybillID selects which stored waybill is changed; it comes from column 8 of the
            ' clicked row.
            wb.waybillid = wybillID
            wb.wblDate = dtpDate.Value
            wb.remarks = txtRemarks.Text

            Dim dest As New destination(OriginID, cboPortOfLoading.Text, 0, 0)
            wb.Origin = dest
            Dim pdest As New destination(DestID, cboPortOfDischarge.Text, 0, 0)
            wb.Destination = pdest

            ' The result is read without a Nothing check, so a Nothing return surfaces as an
            ' exception that the Catch below absorbs.
            Waybills = wb.editwaybill(EditDriver, EditLicense)
            If Waybills.Count > 0 Then
                btnGenerateWaybill.Enabled = False
            Else
                btnGenerateWaybill.Enabled = True
            End If

            'Display records in the ListView control
            lvResults.Items.Clear()
            For Each waybill As waybill In Waybills
                With lvResults
                    Dim lstItem As New ListViewItem(waybill.WaybillNumber)
                    With lstItem.SubItems
                        .Add(waybill.oceanmaster.billoflading)
                        .Add(waybill.norrarix.billoflading & "  ( " & waybill.client.name & " )")
                        .Add(waybill.wblDate)
                        .Add(waybill.drvname)
                        .Add(waybill.vehReg)
                        .Add(waybill.user.name)
                        .Add(waybill.remarks)
                        .Add(waybill.waybillid)
                        .Add(waybill.norrarix.norrarixid)
                        .Add(waybill.oceanmaster.oceanmasterid)
                        .Add(waybill.client.clientid)
                        .Add(waybill.LoadedBy.employeeid)
                        .Add(waybill.Origin.destinationName)
                        .Add(waybill.Destination.destinationName)
                    End With
                    .Items.Add(lstItem)
                End With
            Next


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists waybills found through the house bill typed in txtBillofLading, replacing the current
    ''' rows.
    ''' </summary>
    Private Sub LoadWaybill()
        '***********************************************************************
        'Method for retrieving waybill from the database
        '***********************************************************************
        Try

            ' The typed bill number is the fifth argument of the nested norrarix, which is passed
            ' to the waybill as its house record; selectwaybillByHouse runs from this object.
            Dim wb As New waybill(0, Nothing, Nothing, "", "", "", Nothing, "", Nothing, "", New norrarix(0, Nothing, "", Nothing, txtBillofLading.Text, 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing _
            , Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), Nothing, Nothing, Nothing, Nothing, "")
            Dim Waybills As ArrayList = wb.selectwaybillByHouse
            lvResults.Items.Clear()
            For Each waybill As waybill In Waybills
                With lvResults
                    Dim lstItem As New ListViewItem(waybill.WaybillNumber)
                    With lstItem.SubItems
                        .Add(waybill.oceanmaster.billoflading)
                        .Add(waybill.norrarix.billoflading & "  ( " & waybill.client.name & " )")
                        .Add(waybill.wblDate)
                        .Add(waybill.drvname)
                        .Add(waybill.vehReg)
                        .Add(waybill.user.name)
                        .Add(waybill.remarks)
                        .Add(waybill.waybillid)
                        .Add(waybill.norrarix.norrarixid)
                        .Add(waybill.oceanmaster.oceanmasterid)
                        .Add(waybill.client.clientid)
                        .Add(waybill.LoadedBy.employeeid)
                        .Add(waybill.Origin.destinationName)
                        .Add(waybill.Destination.destinationName)
                    End With
                    .Items.Add(lstItem)
                End With
            Next


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same as LoadWaybill, but calls selectwaybillMonth on the same object to fill the list.
    ''' </summary>
    Private Sub LoadWaybillMonth()
        '***********************************************************************
        'Method for retrieving waybill of this month from the database
        '***********************************************************************
        Try

            Dim wb As New waybill(0, Nothing, Nothing, "", "", "", Nothing, "", Nothing, "", New norrarix(0, Nothing, "", Nothing, txtBillofLading.Text, 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing _
            , Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), Nothing, Nothing, Nothing, Nothing, "")
            Dim Waybills As ArrayList = wb.selectwaybillMonth
            lvResults.Items.Clear()
            For Each waybill As waybill In Waybills
                With lvResults
                    Dim lstItem As New ListViewItem(waybill.WaybillNumber)
                    With lstItem.SubItems
                        .Add(waybill.oceanmaster.billoflading)
                        .Add(waybill.norrarix.billoflading & "  ( " & waybill.client.name & " )")
                        .Add(waybill.wblDate)
                        .Add(waybill.drvname)
                        .Add(waybill.vehReg)
                        .Add(waybill.user.name)
                        .Add(waybill.remarks)
                        .Add(waybill.waybillid)
                        .Add(waybill.norrarix.norrarixid)
                        .Add(waybill.oceanmaster.oceanmasterid)
                        .Add(waybill.client.clientid)
                        .Add(waybill.LoadedBy.employeeid)
                        .Add(waybill.Origin.destinationName)
                        .Add(waybill.Destination.destinationName)
                    End With
                    .Items.Add(lstItem)
                End With
            Next


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills cboConsignee with the norrarix records returned for the bill typed in txtBillofLading,
    ''' showing a wait cursor meanwhile.
    ''' </summary>
    Private Sub selectBillLadingMBL()
        '***********************************************************************
        'Method for selecting the consignees of the bill of lading
        '***********************************************************************
        Try
            ' The cursor is reset to Default on the empty, normal and exception paths.
            Me.Cursor = Cursors.WaitCursor
            cboConsignee.Items.Clear()
            Dim consigneeList As ArrayList
            Dim hs As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, _
            1, 0, 0, 0, 0, "", "", "", False, Nothing, _
            Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", _
            "", Nothing)
            ' The bill number is trimmed before the query; the emptiness check in btnRefresh_Click
            ' tests the untrimmed text.
            Dim MBL As String = txtBillofLading.Text.Trim
            consigneeList = hs.selectClientBillMBL(MBL)
            ' With no consignees found, the combo stays empty and myomid keeps its previous value.
            If consigneeList.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Try
            End If
            Dim oh As norrarix
            For Each oh In consigneeList
                ' Overwritten on each pass, so myomid ends as the ocean master id of the last
                ' record; for three records it holds the third one's id.
                myomid = oh.oceanmaster.oceanmasterid
                Me.cboConsignee.Items.Add(oh)
            Next
            ' Display and value members are set after the items are added; the items are
            ' norrarix objects, shown through housecombo.
            cboConsignee.DisplayMember = "housecombo"
            ' housecombo and norrarixid must be properties of norrarix for the binding to show and
            ' value the items.
            cboConsignee.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        '***********************************************************************
        'Button for loading the consignees of the bill of lading
        '***********************************************************************
        If txtBillofLading.Text = "" Then
            Exit Sub
        End If
        ' Reached only when the bill box is non-empty.
        selectBillLadingMBL()

    End Sub
    ''' <summary>
    ''' Runs only on a user pick, not when code sets the selection, then refreshes the waybill list.
    ''' </summary>
    Private Sub cboConsignee_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConsignee.SelectionChangeCommitted
        Try
            'Fill the form with the infomation of the waybill selected from list
            If clID = 0 Then
                ' When clID is already non-zero, the client, house id and house bill keep their
                ' earlier values, and only the list is refreshed.
                clID = CType(cboConsignee.SelectedItem, norrarix).consignee.clientid
                houseid = CType(cboConsignee.SelectedItem, norrarix).norrarixid
                houseBL = CType(cboConsignee.SelectedItem, norrarix).billoflading
            End If
            ListWaybills()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Queries waybills for myomid and clID and lists them. The result sets both the generate
    ''' button's caption and whether it is enabled.
    ''' </summary>
    Private Sub ListWaybills()
        '***********************************************************************
        'Method for listing waybill for consignee clicked
        '***********************************************************************
        Try
            'Create an array and call the select method on waybill class
            Dim wb As New waybill(0, Nothing, Nothing, "", "", "", Nothing, "", Nothing, "", Nothing, _
                                  Nothing, Nothing, Nothing, Nothing, "")
            ' Cleared before the query, so a failure leaves the list empty rather than stale.
            lvResults.Items.Clear()
            wb.oceanmaster = New OceanMaster(myomid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, _
                "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", _
                    "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0 _
                        , 0, Nothing, False, Nothing, "", 7)
            wb.client = New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            ' selectwaybill runs with only the ocean master and client set on the waybill.
            Dim Waybills As ArrayList = wb.selectwaybill
            If Waybills Is Nothing Then
                Exit Try
            Else
                If Waybills.Count > 0 Then
                    'Display records in the ListView control
                    For Each waybill As waybill In Waybills
                        With lvResults

                            Dim lstItem As New ListViewItem(waybill.WaybillNumber)
                            With lstItem.SubItems
                                .Add(waybill.oceanmaster.billoflading)
                                .Add(waybill.norrarix.billoflading & "  ( " & waybill.client.name & " )")
                                .Add(waybill.wblDate)
                                .Add(waybill.drvname)
                                .Add(waybill.vehReg)
                                .Add(waybill.user.name)
                                .Add(waybill.remarks)
                                .Add(waybill.waybillid)
                                .Add(waybill.norrarix.norrarixid)
                                .Add(waybill.oceanmaster.oceanmasterid)
                                .Add(waybill.client.clientid)
                                .Add(waybill.LoadedBy.employeeid)
                                .Add(waybill.Origin.destinationName)
                                .Add(waybill.Destination.destinationName)
                            End With
                            .Items.Add(lstItem)
                        End With
                    Next
                    ' Existing waybills disable generation; the caption is left as it was.
                    btnGenerateWaybill.Enabled = False
                Else
                    ' No waybills found: the caption becomes Generate so the next press calls
                    ' saveInfo.
                    btnGenerateWaybill.Text = "&Generate Waybill"
                    btnGenerateWaybill.Enabled = True
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the clicked row back into the form and switches the button to Update mode, relying on
    ''' the column order written by the list-filling methods.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        '***********************************************************************
        'Click event for list view
        '***********************************************************************
        btnGenerateWaybill.Text = "&Update Waybill"
        btnGenerateWaybill.Enabled = True
        ' SelectedItems(0) assumes a row is selected when the click fires.
        Dim lst As ListViewItem
        'fill the form with the information of the waybill selected from list
        lst = lvResults.SelectedItems(0)
        ' Column 2 holds the house bill with the client name in brackets, so the consignee combo
        ' gets that combined text.
        cboConsignee.Text = lst.SubItems(2).Text
        txtBillofLading.Text = lst.SubItems(1).Text
        ' The numeric columns 8 to 12 are parsed with CInt, so they must hold whole numbers.
        myomid = CInt(lst.SubItems(10).Text)
        houseid = CInt(lst.SubItems(9).Text)
        cboDriver.Text = lst.SubItems(4).Text
        ' Stored for UpdateInfo, which sends it as the waybill id to edit.
        wybillID = CInt(lst.SubItems(8).Text)
        txtRemarks.Text = lst.SubItems(7).Text
        CboCarNumber.Text = lst.SubItems(5).Text
        clID = CInt(lst.SubItems(11).Text)
        EmpID = CInt(lst.SubItems(12).Text)
        ' Only the port names are restored; OriginID and DestID are not changed by this click.
        cboPortOfLoading.Text = lst.SubItems(13).Text
        cboPortOfDischarge.Text = lst.SubItems(14).Text
        lst = Nothing
    End Sub
    Private Sub cboDriver_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDriver.SelectionChangeCommitted
    End Sub
    ''' <summary>
    ''' Refills cboLicenseNo with the licence numbers that loadsticombos returns for the current
    ''' driver text.
    ''' </summary>
    Private Sub loadLicense()
        'Call the Drop down function on loadsticombos class to load cbos
        Dim bl As New loadsticombos
        bl.loadLicenseNo(Me.cboLicenseNo, Me.cboDriver.Text)
    End Sub
    Private Sub txtBillofLading_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBillofLading.TextChanged
        ' Only disables on empty text; typing a bill again does not re-enable the button.
        If txtBillofLading.Text.Length = 0 Then
            btnGenerateWaybill.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Generation is allowed only when a bill is entered and no waybills are listed; otherwise the
    ''' second print button is shown instead.
    ''' </summary>
    Private Sub cboConsignee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConsignee.SelectedIndexChanged
        '***********************************************************************
        'Selectedindexhange event for cboConsignee
        '***********************************************************************
        If txtBillofLading.Text.Length > 0 And lvResults.Items.Count = 0 Then
            btnGenerateWaybill.Enabled = True
            btnPrint2.Visible = False


        Else
            btnGenerateWaybill.Enabled = False
            btnPrint2.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Runs on every text change, including each typed character and text set by lvResults_Click.
    ''' </summary>
    Private Sub cboDriver_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDriver.TextChanged
        loadLicense()
    End Sub
    Private Sub cboEmployees_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEmployees.SelectedIndexChanged
        ' The selected item is cast to employee, so cboEmployees must hold employee objects.
        EmpID = CType(cboEmployees.SelectedItem, employee).employeeid
    End Sub
    ''' <summary>
    ''' Handles both print buttons and opens the report as an MDI child of MainForm1 for the current
    ''' houseid, which is 0 if no house has been set.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint2.Click, btnPrint.Click
        '***********************************************************************
        'Method for printing waybill
        '***********************************************************************
        Dim PrintWaybill As UIWaybillRpt

        PrintWaybill = New UIWaybillRpt(houseid)
        With PrintWaybill
            .MdiParent = My.Forms.MainForm1

            .Show()
        End With

    End Sub
    ''' <summary>
    ''' Checked expands the form to 839 by 311 and hides btnPrint2; unchecked shrinks it to 517 by
    ''' 84 and shows btnPrint2 again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEdit.CheckedChanged


        If chkEdit.Checked = True Then
            Me.Width = 839
            Me.Height = 311
            btnPrint2.Visible = False
        Else
            Me.Width = 517
            Me.Height = 84
            btnPrint2.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Opens UIWarehouseWaybillReport for the current houseid as an MDI child of MainForm1.
    ''' </summary>
    Private Sub btnPrintLX300_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintLX300.Click
        '***********************************************************************
        'Method for printing waybill for LX300
        '***********************************************************************
        Dim PrintWaybill As UIWarehouseWaybillReport

        PrintWaybill = New UIWarehouseWaybillReport(houseid)
        With PrintWaybill
            .MdiParent = My.Forms.MainForm1

            .Show()
        End With

    End Sub
    ''' <summary>
    ''' Opens the same report form, with the same houseid, as btnPrintLX300_Click.
    ''' </summary>
    Private Sub btnPrintLX300Old_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintLX300Old.Click
        '***********************************************************************
        'Method for printing waybill for LX300(old version)
        '***********************************************************************
        Dim PrintWaybill As UIWarehouseWaybillReport

        PrintWaybill = New UIWarehouseWaybillReport(houseid)
        With PrintWaybill
            .MdiParent = My.Forms.MainForm1

            .Show()
        End With

    End Sub
    ''' <summary>
    ''' Mirrors the check box into EditDriver for the next save or edit.
    ''' </summary>
    Private Sub chkbxEditDriver_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxEditDriver.CheckedChanged
        If chkbxEditDriver.Checked = True Then
            EditDriver = True
        Else
            EditDriver = False
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the check box into EditLicense for the next save or edit.
    ''' </summary>
    Private Sub chkbxEditLicense_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxEditLicense.CheckedChanged
        If chkbxEditLicense.Checked = True Then
            EditLicense = True
        Else
            EditLicense = False
        End If
    End Sub
    Private Sub cboDriver_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDriver.SelectedIndexChanged
        ' Copies the address property of the selected driver, cast to employee, into the licence
        ' box.
        cboLicenseNo.Text = CType(cboDriver.SelectedItem, employee).address
    End Sub
    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlConsignee.Paint

    End Sub
    Private Sub cboPortOfLoading_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPortOfLoading.SelectedIndexChanged
        ' CShort narrows the id into Int16, so only ids from -32768 to 32767 fit.
        OriginID = CShort(CType(cboPortOfLoading.SelectedItem, destination).destinationID)
    End Sub

    Private Sub cboPortOfDischarge_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPortOfDischarge.SelectedIndexChanged
        ' Same narrowing as for the loading port: CShort accepts only ids from -32768 to 32767.
        DestID = CShort(CType(cboPortOfDischarge.SelectedItem, destination).destinationID)
    End Sub

    ''' <summary>
    ''' Opens the package dialog modally for a house bill number.
    ''' </summary>
    Private Sub lnkPackages_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPackages.LinkClicked
        '***********************************************************************
        'Method for adding packages
        '***********************************************************************
        Dim addpack As AddPackage
        ' houseBL is set only by a consignee pick; without one, the text box is used, and after a
        ' row click it holds the ocean bill from column 1.
        If houseBL.Length > 0 Then
            addpack = New AddPackage(houseBL, False)
        Else
            addpack = New AddPackage(txtBillofLading.Text, False)
        End If
        addpack.ShowDialog()
    End Sub

    Private Sub lnkLoadWaybill_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadWaybill.LinkClicked
        ' An empty bill box does nothing, leaving the current list in place.
        If txtBillofLading.TextLength > 0 Then
            LoadWaybill()

        End If
    End Sub

    ''' <summary>
    ''' Lists this month's waybills, which LoadWaybillMonth queries through the bill box text.
    ''' </summary>
    Private Sub lnkLoadMonthWaybill_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadMonthWaybill.LinkClicked
        Try
            LoadWaybillMonth()

        Catch ex As Exception

        End Try
    End Sub

End Class
