Imports LansaVex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the control fields around it, this column is declared without WithEvents. No Handles
    ''' clause can name it, so any event on it has to be attached with AddHandler.
    ''' </summary>
    Friend dtpPostEntryDate As UIProjectTask.CalendarColumn
    Friend WithEvents lnkWaybill As System.Windows.Forms.LinkLabel
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents txtPONumber As System.Windows.Forms.TextBox
    Friend WithEvents OlvColumn152 As BrightIdeasSoftware.OLVColumn

    ''' <summary>
    ''' These ID fields are Integers, so each one starts at 0 rather than Nothing. Code that reads
    ''' an ID before anything has assigned it gets 0.
    ''' </summary>
    Private ImportPermitID As Integer
    Private permitNameID As Integer
    Private packageID_MDA As Integer
    Private NorrarixID_MDA As Integer
    ''' <summary>
    ''' Each page keeps its own house ID field (_MDA, _IDF, _Common, _CCVR, _BOE and so on). Setting
    ''' the ID for one page does not change the ID that another page's code reads. Visual Basic
    ''' names ignore case, so a new field spelled like one of these in different case would be a
    ''' duplicate declaration.
    ''' </summary>
    Private NorrarixID_IDF As Integer
    Private NorrarixID_Common As Integer
    ''' <summary>
    ''' Both names take the As String clause, and each is Nothing until assigned.
    ''' </summary>
    Private _clientEmail, _emailSubject As String
    ''' <summary>
    ''' ld and cb (declared further down) are both loadsticombos but are separate fields. Each stays
    ''' Nothing until assigned, and assigning one does not set the other.
    ''' </summary>
    Private ld As loadsticombos
    Private emailBody As String
    Private FlagSingleHouse As Boolean
    Private housestatus As String
    ''' <summary>
    ''' An ArrayList stores Object, so items read back from arp or arrMDA need casting, and a wrong
    ''' type fails only at run time. Both fields stay Nothing until created with New.
    ''' </summary>
    Private arp As ArrayList
    Private log As Logger
    Private arrMDA As ArrayList
    Private clientname_MDA As String
    Private ep As exportpermit
    Private norrarixID_CCVR As Integer
    Private CCVR_Petitioned As Boolean
    Private taskID_CCVR As Integer
    Private norrarixID_BOE As Integer
    Private NorrarixID_Compliance As Integer
    Private UpdateStatus As Boolean
    Private DIR As String
    ''' <summary>
    ''' This one statement declares four Boolean fields, and all of them are False until set.
    ''' </summary>
    Private shipRelease, termRelease, examEndDate, examStartDate As Boolean
    ''' <summary>
    ''' In a declaration with several names, each As clause covers the names before it. Here
    ''' NorrarixID_Exam and taskID_Exam are Integer, and BillOfLadingNo_Exam is String.
    ''' </summary>
    Private NorrarixID_Exam As Integer, taskID_Exam As Integer, BillOfLadingNo_Exam As String
    ''' <summary>
    ''' By the same rule, NorrarixID_Delivery and ClientID_Delivery are Integer, while
    ''' BillOfLadingNo_Delivery and ClientName_Delivery are String.
    ''' </summary>
    Private NorrarixID_Delivery As Integer, BillOfLadingNo_Delivery As String, ClientID_Delivery As Integer, ClientName_Delivery As String
    ''' <summary>
    ''' An unassigned Date field holds Date.MinValue, not Nothing, and the same applies to
    ''' dateDutyPaid. Code can only tell that one of these is still unset by comparing it with that
    ''' value.
    ''' </summary>
    Private deliveryDate As Date
    Private dateDutyPaid As Date
    Private UnifiedHouseID As Integer
    Private mytab As String
    Private UnifiedhseBL As String
    ''' <summary>
    ''' hseBL is typed As Object, so member calls on it are late-bound. They compile only under
    ''' Option Strict Off, and a wrong member name fails at run time rather than at build.
    ''' </summary>
    Private hseBL As Object
    Private oldQty As Integer
    ''' <summary>
    ''' All five employee IDs are Integer and stay 0 until assigned.
    ''' </summary>
    Private complEmployeeID As Integer, examEmployeeID As Integer, delEmployeeID As Integer, dutyEmployeeID As Integer, shipLineEmployeeID As Integer
    Private OceanMasterID_delivery As Integer
    ''' <summary>
    ''' mdaID, dischargePortID and dischargePortID_Exam are Integer, and dischargePortName_Exam is
    ''' String.
    ''' </summary>
    Private mdaID As Integer, dischargePortID As Integer, dischargePortID_Exam As Integer, dischargePortName_Exam As String
    Private OceanMasterID_Exam As Integer, NorrarixID_ShippingLine As Integer
    Private DemurrageCurID As Integer, ShipLineCurID As Integer
    Private _clientID As Integer
    Private OceaanMasterBL As String
    Private _Direction As String
    ''' <summary>
    ''' jbType, JType and _jobType are three distinct fields. Writing one does not update the other
    ''' two.
    ''' </summary>
    Private jbType As String
    Private ActiveTab As String
    Private norrarixBL As String
    Private oceanmasterID_All As Integer
    Private norrarixID_Track As Integer
    Private cb As loadsticombos
    Private JType As String
    Private _shipLineID As Integer
    Private TerminalID As Integer
    Private Type As String
    ''' <summary>
    ''' Like deliveryDate, CCVRDate holds Date.MinValue until it is assigned.
    ''' </summary>
    Private CCVRDate As Date
    Private NorrarixID_NewBL As Integer
    ''' <summary>
    ''' Both flags are False until set.
    ''' </summary>
    Private ComplianceDone As Boolean, DOReleaseDone As Boolean
    Private ShippingLineID As Integer
    Private _jobType As String
    Private BillOfLadingNo_Common As String
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ld = New loadsticombos
        cb = ld
    End Sub

    ''' <summary>
    ''' Opens the monitoring on house hid (bill of lading bol): every stage list shows only the
    ''' rows of that house, and the page of the stage it is at is selected.
    ''' </summary>
    Public Sub New(ByVal bol As String, ByVal hid As Integer, ByVal mid As Integer, ByVal tab As String)
        Me.New()
        UnifiedHouseID = hid
        oceanmasterID_All = mid
        mytab = tab
        txtBL.Text = bol
    End Sub

    Private Sub loadCCVRPendingShipment()
        Try
            Dim pkg As New package
            lvCCVRPending.SetObjects(pkg.selectClientPackagesCCVR)
            lblCCVRBLs.Text = lvCCVRPending.Items.Count & " BLs"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadCCVRPendingShipmentPetition()
        Try
            Dim pkg As New package
            lvCCVRPetitionItems.SetObjects(pkg.selectCCVRPetitionItems)
            lblCCVRPetitionBLs.Text = lvCCVRPetitionItems.Items.Count & " BLs"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadHouseTrackingETA()
        Try
            Dim pkg As New package
            lvTrack.SetObjects(pkg.selectHouseTrackingETA)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadShipmentAtComplianc()
        Try
            Dim pkg As New package
            lvCompliancePending.SetObjects(pkg.selectClientPackagesCompliance)
            lblComplianceBLs.Text = lvCompliancePending.Items.Count & " BLs"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadDeliveryPendingShipment()
        Try
            Dim pkg As New package
            lvDeliveryPending.SetObjects(pkg.selectClientPackagesDelivery)
            lblBLsReleased.Text = lvDeliveryPending.Items.Count & " BLs"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadShipmentNotDeliveredMDA()
        Try
            Dim pkg As New package
            lvMDA.SetObjects(pkg.selectClientPackagesNotDelivered)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Loads the employee lists of the stages, so a stage's employee name has a list to match.</summary>
    Private Sub LoadDeptEmployees()
        ld.loadGCNETemployees(cboDutyPersonnel)
        ld.loademployees(cboCompliancePersonnel)
        ld.loadDeliveryemployees(cboExaminationEmployee)
        ld.loadDeliveryemployees(cboDeliveryEmployee)
        ld.loademployees(cboShippingLineEmployee)
    End Sub

    Private Sub loadShippingLine()
        ld.myshippinglines(cboShippingLine, myuserid)
    End Sub

    ''' <summary>Working days (Monday to Friday) from startDate to endDate, both counted.</summary>
    Function getWorkingDaysBetween(ByVal startDate As DateTime, ByVal endDate As DateTime) As Integer
        Dim days As Integer = 0
        Dim d As Date = startDate.Date
        While d <= endDate.Date
            If d.DayOfWeek <> DayOfWeek.Saturday And d.DayOfWeek <> DayOfWeek.Sunday Then days += 1
            d = d.AddDays(1)
        End While
        Return days
    End Function

    ''' <summary>Marks each stage's update date that is not today, so the user checks it before saving.</summary>
    Private Sub CheckUpDateDates()
        For Each dtp As DateTimePicker In {dtpIDFDateUpdated, dtpCCVRDateUpdated, dtpBOEDateUpdated, dtpComDateUpdated, dtpExamDateUpdated, dtpDeliveryDateUpdated}
            If dtp.Value.Date <> Now.Date Then
                ErrorProvider1.SetError(dtp, "Please Check Update Date")
            Else
                ErrorProvider1.SetError(dtp, "")
            End If
        Next
    End Sub

    Private Sub cleaner()
        txtIDF.Text = ""
        txtInvoiceNo.Text = ""
        txtIDFRemarks.Text = ""
        txtPONumber.Text = ""
        chkbxSubmitted.Checked = False
        chkbxIncompleteIDF.Checked = False
        chkbxInvoiceSubmitted.Checked = False
        dtpIDFReceived.Value = Now.Date
        dtpIDFSubmitted.Value = Now.Date
        dtpIDFDateUpdated.Value = Now.Date
        lvIDF.Items.Clear()
    End Sub

    ''' <summary>Saves the IDF fields of the house picked on the IDF page: added when it has none, else edited.</summary>
    Private Sub updateinfo()
        Try
            Dim ohi As New norrarix(NorrarixID_IDF)
            Dim idf As New trackingidf(txtIDF.Text.ToUpper, txtInvoiceNo.Text.ToUpper, ohi, dtpIDFReceived.Value.Date)
            With idf
                .myitem = ohi
                If chkbxSubmitted.Checked Then
                    .idfdatesubmitted = dtpIDFSubmitted.Value.Date
                Else
                    .idfdatesubmitted = CDate("01-01-2001")
                End If
                .IncompleteIDF = chkbxIncompleteIDF.Checked
                .InvoiceSubmitted = chkbxInvoiceSubmitted.Checked
                .DateInvoiceSubmitted = dtpDateInvoiceNumberSubmitted.Value.Date
                .IDFRemarks = txtIDFRemarks.Text
                .DateUpdated = dtpIDFDateUpdated.Value.Date
            End With
            Dim saved As Boolean
            If lvIDF.Items.Count = 0 Then
                saved = idf.addtrackingidf(myuserid)
            Else
                saved = idf.edittrackingidf(myuserid, txtPONumber.Text)
            End If
            lblSaveResults.Text = IIf(saved, "Save successful", "Not saved")
            worker.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cleanerMDA()
        txtDeclarationNo.Text = ""
        txtPermitNo.Text = ""
        txtPermitDetails.Text = ""
        txtPermitRemarks.Text = ""
        txtMDAUCR.Text = ""
        txtMDASupplierInvoice.Text = ""
        cboPermitName.Text = ""
        cboPermitStatus.Text = ""
        dtpDateApplied.Value = Now.Date
        dtpPermitDate.Value = CDate("01-01-2001")
        lblPermitDateSatus.Text = ""
        ImportPermitID = 0
    End Sub

    Private Sub fcvrcleaner()
        txtCCVR.Text = ""
        txtCCVRRemarks.Text = ""
        txtCCVROfficer.Text = ""
        txtCCVRPetitionEvidence.Text = ""
        cboCCVRStatus.Text = ""
        chkbxCCVRReceived.Checked = False
        chkbxPetitionResolved.Checked = False
        dtpCCVRDateIssued.Value = Now.Date
        dtpCCVRReceived.Value = Now.Date
        dtpCCVRDateUpdated.Value = Now.Date
    End Sub

    Private Sub fcvrPetitioncleaner()
        txtCCVRPetition.Text = ""
        txtCCVRPetitionNumber.Text = ""
        txtCCVRPetitionRemarks.Text = ""
        txtCCVRPetitionOfficer.Text = ""
        cboCCVRPetitionStatus.Text = ""
        chkbxCCVRPetitioned.Checked = False
        chkbxCCVRPetitionAccepted.Checked = False
        chkbxCCVRPetitionResolved.Checked = False
        dtpCCVRPetitionDate.Value = Now.Date
        dtpCCVRPetitionReceived.Value = Now.Date
        dtpCCVRPetitionDateResolved.Value = Now.Date
        dtpCCVRPetitionDateUpdated.Value = Now.Date
    End Sub

    ''' <summary>Lists the CCVR records of the house picked on the CCVR page.</summary>
    Private Sub fillfcvr()
        Try
            Dim fcvr As New trackingfcvr
            lvFCVR.SetObjects(fcvr.selecttrackingfcvr(norrarixID_CCVR))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Lists the CCVR records of the house picked on the petitions page, and shows the only one.</summary>
    Private Sub fillfcvrPetition()
        Try
            Dim fcvr As New trackingfcvr
            lvCCVRPetition.SetObjects(fcvr.selecttrackingfcvr(norrarixID_CCVR))
            If lvCCVRPetition.GetItemCount = 1 Then
                Dim one As trackingfcvr = lvCCVRPetition.GetModelObject(0)
                txtCCVRPetition.Text = one.fcvrnumber
                txtCCVRPetitionNumber.Text = one.PetitionNumber
                txtCCVRPetitionOfficer.Text = one.CustomOfficer
                cboCCVRPetitionStatus.Text = one.CCVRStatus
                chkbxCCVRPetitioned.Checked = one.Petitioned
                dtpCCVRPetitionDate.Value = one.DatePetitioned
                dtpCCVRPetitionReceived.Value = one.datereceived
                dtpCCVRPetitionDateResolved.Value = one.DatePetitionResolved
                chkbxCCVRPetitionResolved.Checked = one.DatePetitionResolved <> CDate("01-01-2001")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Shows the release and examination record of the house picked on the examination page.</summary>
    Private Sub fillRel()
        Try
            Dim eRelExam As New trackingRelExam
            lvRel.Items.Clear()
            Dim eRelExamArray As ArrayList = eRelExam.selectRelExam(NorrarixID_Exam)
            If eRelExamArray IsNot Nothing Then
                For Each Item As trackingRelExam In eRelExamArray
                    Dim lvItem As New ListViewItem(IIf(Item.ShipReleaseDate = "01/01/1970", "NS", Item.ShipReleaseDate).ToString)
                    With lvItem.SubItems
                        .Add(IIf(Item.TerminalReleaseDate = "01/01/1970", "NS", Item.TerminalReleaseDate))
                        .Add(IIf(Item.examStartDate = "01/01/1970", "NS", Item.examStartDate))
                        .Add(IIf(Item.examEndDate = "01/01/1970", "NS", Item.examEndDate))
                        .Add(Item.relNotes)
                    End With
                    lvItem.Tag = Item
                    lvRel.Items.Add(lvItem)
                Next
            End If
            If lvRel.Items.Count = 1 Then
                Dim one As trackingRelExam = lvRel.Items(0).Tag
                dtpShipRelDate.Value = one.ShipReleaseDate
                chkbxShipRelease.Checked = one.ShipReleaseDate <> CDate("01/01/1970")
                chkbxTerminalRelease.Checked = one.TerminalReleaseDate <> CDate("01/01/1970")
                If chkbxTerminalRelease.Checked Then dtpTerminalRelDate.Value = one.TerminalReleaseDate
                chkbxExamStart.Checked = one.examStartDate <> CDate("01/01/1970")
                If chkbxExamStart.Checked Then dtpExamStartDate1.Value = one.examStartDate
                chkbxEndDate.Checked = one.examEndDate <> CDate("01/01/1970")
                If chkbxEndDate.Checked Then dtpExamEndDate1.Value = one.examEndDate
                txtExaminationRemarks.Text = one.relNotes
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Relcleaner()
        txtExaminationRemarks.Text = ""
        cboExamStatus.Text = ""
        lvRel.Items.Clear()
        lblRelExamSaveInfo.Text = ""
    End Sub

    ''' <summary>Saves the release and examination dates of the house picked on the examination page.</summary>
    Private Sub Relupdateinfo()
        Try
            Dim eRelExam As New trackingRelExam
            With eRelExam
                .myitem = New norrarix(NorrarixID_Exam)
                .ShipReleaseDate = dtpShipRelDate.Value.Date
                .TerminalReleaseDate = dtpTerminalRelDate.Value.Date
                .examStartDate = dtpExamStartDate1.Value
                .examEndDate = dtpExamEndDate1.Value
                .relNotes = (cboExamStatus.Text & " " & txtExaminationRemarks.Text).Trim.ToUpper
            End With
            Dim saved As Boolean
            If lvRel.Items.Count = 0 Then
                saved = eRelExam.addRelExam(chkbxShipRelease.Checked, chkbxTerminalRelease.Checked, chkbxExamStart.Checked, chkbxEndDate.Checked)
            Else
                saved = eRelExam.editRelExam(chkbxShipRelease.Checked, chkbxTerminalRelease.Checked, chkbxExamStart.Checked, chkbxEndDate.Checked, chkbxExamReadyForBilling.Checked)
            End If
            lblRelExamSaveInfo.Text = IIf(saved, "Update successful", "Not updated")
            worker.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BOEcleaner()
        txtBOE.Text = ""
        txtBOERemarks.Text = ""
        txtDutyAmount.Text = ""
        chkbxDutyPaid.Checked = False
        chkbxBOEUnifiedManifest.Checked = False
        dtpEndorsed.Value = Now.Date
        dtpDutyPaid.Value = Now.Date
        dtpBOEDateUpdated.Value = Now.Date
        lvBOE.Items.Clear()
    End Sub

    ''' <summary>Saves the bill of entry of the house picked on the BOE page: added when it has none, else edited.</summary>
    Private Sub BOEupdateinfo()
        If lvBOE.Items.Count = 0 Then
            BOEsaveinfo()
            Exit Sub
        End If
        Try
            Dim boe As New trackingboe
            With boe
                .boenumber = txtBOE.Text.ToUpper
                .dateendorsed = dtpEndorsed.Value.Date
                .myitem = New norrarix(norrarixID_BOE)
                .DutyAmount = txtDutyAmount.Text
                .DutyCurrency = cboCurrency.Text
                .DutyPaid = chkbxDutyPaid.Checked
                .datedutypaid = IIf(chkbxDutyPaid.Checked, dtpDutyPaid.Value.Date, CDate("01-01-2001"))
                .BOERemarks = txtBOERemarks.Text
                .UnifiedManifest = chkbxBOEUnifiedManifest.Checked
                .DutyAdviceDate = dtpDutyAdviceDate.Value.Date
                .BOEStatus = cboBOEStatus.Text
                .BOEDateUpdated = dtpBOEDateUpdated.Value.Date
                .User = New User(myuserid)
            End With
            lblBOESaveResults.Text = IIf(boe.edittrackingboe, "Update successful", "Not updated")
            loadShipmentBOE()
            worker.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Lists the vehicles of the house picked on the BOE page.</summary>
    Private Sub LoadVehicleDetails()
        Try
            Dim vehicle As New norrarixvehicle
            vehicle.House = New norrarix(norrarixID_BOE)
            lvVehicles.SetObjects(vehicle.selectnorrarixvehicleByHouseID)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Lists the post entries of the house picked on the BOE page in the grid.</summary>
    Private Sub LoadPostEntries()
        Try
            Dim pe As New postentry
            dgvOrderDetails.Rows.Clear()
            Dim entries As ArrayList = pe.selectNorraRixPostEntries(norrarixID_BOE)
            If entries Is Nothing Then Exit Sub
            For Each item As postentry In entries
                Dim row As Integer = dgvOrderDetails.Rows.Add()
                With dgvOrderDetails.Rows(row)
                    .Cells("txtEntryNo").Value = item.EntryNumber
                    .Cells("txtRemarks").Value = item.Remarks
                    .Cells("txtReasonCode").Value = item.ReasonCode
                    .Cells("txtPostEntryID").Value = item.postentryid
                End With
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Saves the post entries of the grid on the house picked on the BOE page: new rows added, the others edited.</summary>
    Private Sub SavePostEntry()
        Try
            For Each row As DataGridViewRow In dgvOrderDetails.Rows
                If row.IsNewRow OrElse row.Cells("txtEntryNo").Value Is Nothing Then Continue For
                Dim pe As New postentry
                With pe
                    .postentryid = Val(row.Cells("txtPostEntryID").Value & "")
                    .EntryNumber = row.Cells("txtEntryNo").Value.ToString
                    .Remarks = row.Cells("txtRemarks").Value & ""
                    .ReasonCode = row.Cells("txtReasonCode").Value & ""
                    .postentryDate = Now.Date
                    .NorraRix = New norrarix(norrarixID_BOE)
                    .userdetail = New User(myuserid)
                    If .postentryid = 0 Then .addpostentry() Else .editpostentry()
                End With
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Offers the bill of entry statuses as the compliance statuses.</summary>
    Private Sub FillComplianceStatus()
        cboComplianceStatus.Items.Clear()
        For Each status As Object In cboBOEStatus.Items
            cboComplianceStatus.Items.Add(status)
        Next
    End Sub

    ''' <summary>Shows the house UnifiedHouseID on every stage list, and selects the page of its stage.</summary>
    Private Sub LoadAllListsByHouseID()
        Try
            Dim pkg As New package
            Dim all As ArrayList = pkg.selectHouseItems
            ShowHouseOnLists(New ArrayList((From p As package In all Where p.norrarix.norrarixid = UnifiedHouseID Select p).ToList))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Shows the house of the bill of lading in txtBL on every stage list, and selects the page of its stage.</summary>
    Private Sub LoadAllListsByHouseBL()
        Try
            Dim pkg As New package
            ShowHouseOnLists(pkg.selectHouseItemsByBL(txtBL.Text))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ShowHouseOnLists(ByVal house As ArrayList)
        FlagSingleHouse = True
        Dim stages() As String = {"PENDING", "CCVR", "CCVR PETITION", "BOE", "COMPLIANCE", "SHIPPING LINE", "EXAMINATION", "DELIVERY"}
        Dim lists() As BrightIdeasSoftware.ObjectListView = {lvPending, lvCCVRPending, lvCCVRPetitionItems, lvBOEStatus, lvCompliancePending, lvShippingLine, lvExaminationPending, lvDeliveryPending}
        Dim pages() As ComponentFactory.Krypton.Navigator.KryptonPage = {krPageNewShipment, krpageCCVR, krPageCCVRPetitions, krPageBOE, krPageCompliance, krPageShippingLine, krPageExamination, krPageDelivery}
        For i As Integer = 0 To stages.Length - 1
            Dim stage As String = stages(i)
            Dim rows As New ArrayList((From p As package In house Where p.norrarix.trackingstatus = stage Select p).ToList)
            lists(i).SetObjects(rows)
            If rows.Count > 0 Then krNavShipment.SelectedPage = pages(i)
        Next
    End Sub
End Class
