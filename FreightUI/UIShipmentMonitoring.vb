' Runs the shipment monitoring form. Each tracking stage has an ObjectListView of packages, and
' picking a row copies that house's IDs, BL and client into page-specific fields, which the save,
' move and link handlers read later. Save routines build a domain object from the page's controls,
' then call its add method when the page's detail list is empty and its edit method otherwise.
' They show the outcome in a label and start worker, whose first Tick blanks every result label
' and stops the timer. Unset dates are written as 01-01-2001, while release and examination dates
' use 01/01/1970.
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
    ''' <summary>
    ''' Set from the permit picked in cboPermitName. btnAddMDA_Click refuses to save while it is
    ''' still 0.
    ''' </summary>
    Private permitNameID As Integer
    Private packageID_MDA As Integer
    ''' <summary>
    ''' The house whose permits, UCR and supplier invoice the M.D.A. page saves. btnAddMDA_Click
    ''' warns and stops while it is 0, and btnMDASaveUCR_Click just exits.
    ''' </summary>
    Private NorrarixID_MDA As Integer
    ''' <summary>
    ''' Each page keeps its own house ID field (_MDA, _IDF, _Common, _CCVR, _BOE and so on). Setting
    ''' the ID for one page does not change the ID that another page's code reads. Visual Basic
    ''' names ignore case, so a new field spelled like one of these in different case would be a
    ''' duplicate declaration.
    ''' </summary>
    Private NorrarixID_IDF As Integer
    ''' <summary>
    ''' Written by both the tracking and CCVR petition selections, so it holds the house picked last
    ''' on either page. lnkInfo_LinkClicked opens the resource center on it.
    ''' </summary>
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
    ''' <summary>
    ''' ShowHouseOnLists sets this to True when it narrows the stage lists to a single house.
    ''' </summary>
    Private FlagSingleHouse As Boolean
    ''' <summary>
    ''' The target stage code for the next move. Each menu handler writes it and the Move functions
    ''' read it, so it must be set before the move is awaited. A menu item whose caption matches no
    ''' branch reuses the code of the previous move.
    ''' </summary>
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
    ''' <summary>
    ''' Set from the row picked on the CCVR petitions list, and read by fillfcvr, fillfcvrPetition
    ''' and both CCVR save buttons, so the CCVR and petition pages share it. The buttons treat 0 as
    ''' no house picked.
    ''' </summary>
    Private norrarixID_CCVR As Integer
    ''' <summary>
    ''' True only while the status last committed in cboCCVRStatus is "ASSESSMENT PETITIONED".
    ''' btnFCVRAdd_Click saves it as the CCVR's Petitioned flag.
    ''' </summary>
    Private CCVR_Petitioned As Boolean
    Private taskID_CCVR As Integer
    ''' <summary>
    ''' The house that BOEupdateinfo, LoadVehicleDetails, LoadPostEntries and SavePostEntry all act
    ''' on.
    ''' </summary>
    Private norrarixID_BOE As Integer
    Private NorrarixID_Compliance As Integer
    ''' <summary>
    ''' True while cboTrackBOEStatus holds text. btnTrackUpdate_Click passes it to EditTrackingBL
    ''' and resets it to False after the call, unless that call throws.
    ''' </summary>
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
    ''' <summary>
    ''' Set by the house constructor. LoadAllListsByHouseID keeps only the packages whose house ID
    ''' equals this value.
    ''' </summary>
    Private UnifiedHouseID As Integer
    ''' <summary>
    ''' Set from the tab argument of the house constructor.
    ''' </summary>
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
    ''' <summary>
    ''' NorrarixID_ShippingLine is the house that cboShippingLineEmployee_SelectionChangeCommitted
    ''' adds the chosen employee to as a team member.
    ''' </summary>
    Private OceanMasterID_Exam As Integer, NorrarixID_ShippingLine As Integer
    ''' <summary>
    ''' Set from the freightcurrencyid of the currency picked in the demurrage and shipping line
    ''' charges combos. Each one keeps its last value when the selection is not a freightcurrency.
    ''' </summary>
    Private DemurrageCurID As Integer, ShipLineCurID As Integer
    ''' <summary>
    ''' Set from the client of the row picked on the tracking or CCVR petition page. Both client
    ''' links do nothing while it is 0, and updateinfo sends it as the consignee's ID.
    ''' </summary>
    Private _clientID As Integer
    ''' <summary>
    ''' The ocean master's bill of lading for the row picked last. lnkBLInfo_LinkClicked opens
    ''' FullLoad on it.
    ''' </summary>
    Private OceaanMasterBL As String
    Private _Direction As String
    ''' <summary>
    ''' jbType, JType and _jobType are three distinct fields. Writing one does not update the other
    ''' two.
    ''' </summary>
    Private jbType As String
    Private ActiveTab As String
    Private norrarixBL As String
    ''' <summary>
    ''' Set from the house constructor's mid argument, and again by each row picked on the tracking
    ''' or petition page. btnTrackUpdate_Click edits the OceanMaster with this ID.
    ''' </summary>
    Private oceanmasterID_All As Integer
    ''' <summary>
    ''' The house that btnTrackUpdate_Click edits. While it is 0, the save stops with "Please select
    ''' BL".
    ''' </summary>
    Private norrarixID_Track As Integer
    ''' <summary>
    ''' Gets its value from ld in the constructor. krtabPgMDA_Enter loads the permit agencies
    ''' through it.
    ''' </summary>
    Private cb As loadsticombos
    Private JType As String
    ''' <summary>
    ''' Set from cboShippingLine's selection. The vessel reloads and the tracking save use it, and
    ''' btnVessel_Click reloads vessels only when it is not 0.
    ''' </summary>
    Private _shipLineID As Integer
    ''' <summary>
    ''' Set only when cboTrackTerminal's selected item is a terminal, so otherwise it keeps its
    ''' earlier value and the tracking save uses that value.
    ''' </summary>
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
    ''' <summary>
    ''' The BL of the row picked on the tracking or petition page. The add-document dialog and the
    ''' tracking success message both use it.
    ''' </summary>
    Private BillOfLadingNo_Common As String
    ''' <summary>
    ''' The house constructor chains to this one, so both constructors build the controls and create
    ''' ld.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' ld is Nothing while InitializeComponent runs. Every combo loader in this class calls
        ' through ld, so none of them may run before this line.
        ld = New loadsticombos
        ' cb takes its value from ld right after ld is created, so both fields are set once the
        ' constructor returns.
        cb = ld
    End Sub

    ''' <summary>
    ''' Opens the monitoring on house hid (bill of lading bol): every stage list shows only the
    ''' rows of that house, and the page of the stage it is at is selected.
    ''' </summary>
    Public Sub New(ByVal bol As String, ByVal hid As Integer, ByVal mid As Integer, ByVal tab As String)
        ' Me.New() must come first because it builds the controls, so txtBL exists before its Text
        ' is set below.
        Me.New()
        ' These values are only stored here. LoadAllListsByHouseID later narrows the lists by
        ' reading UnifiedHouseID.
        UnifiedHouseID = hid
        oceanmasterID_All = mid
        mytab = tab
        ' txtBL carries the BL that LoadAllListsByHouseBL looks up.
        txtBL.Text = bol
    End Sub

    ''' <summary>
    ''' Reloads the CCVR stage list and its count label. Both CCVR move functions call it after
    ''' moving, and the CCVR menu calls it again when a move returns "Error".
    ''' </summary>
    Private Sub loadCCVRPendingShipment()
        Try
            Dim pkg As New package
            Dim pkgArray As ArrayList = pkg.selectClientPackagesCCVR
            ' A Nothing result only shows a warning. SetObjects below still runs with it, and any
            ' exception that raises is shown by the catch.
            If pkgArray Is Nothing Then MsgBox("CCVR BLs could not be loaded")
            lvCCVRPending.SetObjects(pkgArray)
            ' The count comes from the rows the list view now shows, so with 4 rows the label
            ' reads "4 BLs".
            lblCCVRBLs.Text = lvCCVRPending.Items.Count & " BLs"
        Catch ex As Exception
            ' Errors are shown to the user but not raised, so no caller can tell that a load
            ' failed.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as loadCCVRPendingShipment, for the petition list. The CCVR petition menu calls
    ''' it when a move returns "Error", and the petition save calls it afterwards.
    ''' </summary>
    Private Sub loadCCVRPendingShipmentPetition()
        Try
            Dim pkg As New package
            Dim pkgArray As ArrayList = pkg.selectCCVRPetitionItems
            If pkgArray Is Nothing Then MsgBox("CCVR petition BLs could not be loaded")
            lvCCVRPetitionItems.SetObjects(pkgArray)
            lblCCVRPetitionBLs.Text = lvCCVRPetitionItems.Items.Count & " BLs"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the tracking list with every house from selectHouseTrackingETA, which undoes any ETA
    ''' or stage filter set by the tracking links. btnTrackUpdate_Click calls it after a successful
    ''' save.
    ''' </summary>
    Private Sub loadHouseTrackingETA()
        Try
            Dim pkg As New package
            Dim pkgArray As ArrayList = pkg.selectHouseTrackingETA
            If pkgArray Is Nothing Then MsgBox("Tracking BLs could not be loaded")
            lvTrack.SetObjects(pkgArray)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the compliance stage list and writes its row count into lblComplianceBLs, the same way
    ''' the CCVR loader does.
    ''' </summary>
    Private Sub loadShipmentAtComplianc()
        Try
            Dim pkg As New package
            Dim pkgArray As ArrayList = pkg.selectClientPackagesCompliance
            If pkgArray Is Nothing Then MsgBox("Compliance BLs could not be loaded")
            lvCompliancePending.SetObjects(pkgArray)
            lblComplianceBLs.Text = lvCompliancePending.Items.Count & " BLs"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the delivery stage list. Its row count goes into lblBLsReleased.
    ''' </summary>
    Private Sub loadDeliveryPendingShipment()
        Try
            Dim pkg As New package
            Dim pkgArray As ArrayList = pkg.selectClientPackagesDelivery
            If pkgArray Is Nothing Then MsgBox("Delivery BLs could not be loaded")
            lvDeliveryPending.SetObjects(pkgArray)
            lblBLsReleased.Text = lvDeliveryPending.Items.Count & " BLs"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the M.D.A. list. Unlike the other stage loaders, it writes no count label.
    ''' </summary>
    Private Sub loadShipmentNotDeliveredMDA()
        Try
            Dim pkg As New package
            Dim pkgArray As ArrayList = pkg.selectClientPackagesNotDelivered
            If pkgArray Is Nothing Then MsgBox("MDA BLs could not be loaded")
            lvMDA.SetObjects(pkgArray)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>Loads the employee lists of the stages, so a stage's employee name has a list to match.</summary>
    Private Sub LoadDeptEmployees()
        ' Examination and delivery both use loadDeliveryemployees, and compliance and shipping
        ' line both use loademployees, so each pair of combos offers the same names.
        ld.loadGCNETemployees(cboDutyPersonnel)
        ld.loademployees(cboCompliancePersonnel)
        ld.loadDeliveryemployees(cboExaminationEmployee)
        ld.loadDeliveryemployees(cboDeliveryEmployee)
        ld.loademployees(cboShippingLineEmployee)
    End Sub

    Private Sub loadShippingLine()
        ' The shipping lines offered depend on myuserid. GetTrackLVObjects calls this before
        ' setting cboShippingLine.Text, so the line name can match a loaded item.
        ld.myshippinglines(cboShippingLine, myuserid)
    End Sub

    ''' <summary>Working days (Monday to Friday) from startDate to endDate, both counted.</summary>
    Function getWorkingDaysBetween(ByVal startDate As DateTime, ByVal endDate As DateTime) As Integer
        ' Both ends are cut to dates and both are counted. Friday to Monday gives 2, the same
        ' weekday twice gives 1, the same weekend day twice gives 0, and a start after the end
        ' gives 0.
        Dim days As Integer = 0
        Dim d As Date = startDate.Date
        While d <= endDate.Date
            ' A day counts only when it is neither Saturday nor Sunday. And evaluates both tests,
            ' which makes no difference here.
            If d.DayOfWeek <> DayOfWeek.Saturday And d.DayOfWeek <> DayOfWeek.Sunday Then days += 1
            d = d.AddDays(1)
        End While
        Return days
    End Function

    ''' <summary>Marks each stage's update date that is not today, so the user checks it before saving.</summary>
    Private Sub CheckUpDateDates()
        ' Checks the six update pickers in one pass. An empty message clears any earlier mark, so
        ' a picker set back to today loses its error.
        For Each dtp As DateTimePicker In {dtpIDFDateUpdated, dtpCCVRDateUpdated, dtpBOEDateUpdated, dtpComDateUpdated, dtpExamDateUpdated, dtpDeliveryDateUpdated}
            ' Only the date parts are compared, so any time today counts as today.
            If dtp.Value.Date <> Now.Date Then
                ErrorProvider1.SetError(dtp, "Please Check Update Date")
            Else
                ErrorProvider1.SetError(dtp, "")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Resets the IDF entry fields to blanks and today's date, then empties lvIDF. An empty lvIDF
    ''' makes updateinfo take its add path instead of edit.
    ''' </summary>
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
        ' Any exception is swallowed without a message, so lblSaveResults keeps its old text and
        ' worker is not started.
        Try
            Dim ohi As New norrarix(NorrarixID_IDF)
            ' The consignee is rebuilt from _clientID and _clientEmail, which the tracking and
            ' petition selections also write. The house picked last on any of those pages
            ' therefore supplies them.
            ohi.consignee = New client(_clientID) With {.email = _clientEmail}
            Dim idf As New trackingidf(txtIDF.Text.ToUpper, txtInvoiceNo.Text.ToUpper, ohi, dtpIDFReceived.Value.Date)
            With idf
                .myitem = ohi
                If chkbxSubmitted.Checked Then
                    ' An unchecked Submitted box stores the 01-01-2001 marker instead of a date.
                    ' Day and month are both 01, so CDate reads it the same under either date
                    ' order.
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
            ' The add or edit choice rests only on lvIDF. An empty list means the house has no IDF
            ' yet, so calling cleaner, which empties it, forces an add.
            If lvIDF.Items.Count = 0 Then
                saved = idf.addtrackingidf(myuserid)
            Else
                ' Only the edit path sends txtPONumber.
                saved = idf.edittrackingidf(myuserid, txtPONumber.Text)
            End If
            ' The outcome shows until worker's Tick blanks this label, along with the other result
            ' labels.
            lblSaveResults.Text = IIf(saved, "Save successful", "Not saved")
            ' Starting worker schedules one worker_Tick, which clears every result label, not just
            ' this one.
            worker.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears the permit inputs. Setting ImportPermitID to 0 makes the next save in btnAddMDA_Click
    ''' add a new permit instead of editing the one picked last.
    ''' </summary>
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
        ' The permit date goes back to the 01-01-2001 marker rather than today, which is the date
        ' a permit that is not approved is saved with.
        dtpPermitDate.Value = CDate("01-01-2001")
        lblPermitDateSatus.Text = ""
        ImportPermitID = 0
    End Sub

    ''' <summary>
    ''' Clears the CCVR entry fields but leaves lvFCVR alone, so a save after clearing still edits
    ''' when the house already has CCVR rows.
    ''' </summary>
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

    ''' <summary>
    ''' Clears the petition fields. Unchecking the three boxes fires their CheckedChanged handlers
    ''' whenever the state changes, which disables the petition date and number and hides the
    ''' resolved panel.
    ''' </summary>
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
        ' This runs after chkbxCCVRPetitionResolved is unchecked above, so it overrides the
        ' 01-01-2001 value that box's handler wrote. While the box stays unchecked, the save still
        ' stores the marker.
        dtpCCVRPetitionDateResolved.Value = Now.Date
        dtpCCVRPetitionDateUpdated.Value = Now.Date
    End Sub

    ''' <summary>Lists the CCVR records of the house picked on the CCVR page.</summary>
    Private Sub fillfcvr()
        ' Errors are swallowed. If the query throws, SetObjects never runs and lvFCVR keeps the
        ' previous house's rows.
        Try
            Dim fcvr As New trackingfcvr
            ' Reads norrarixID_CCVR, so that field must already hold the picked house.
            lvFCVR.SetObjects(fcvr.selecttrackingfcvr(norrarixID_CCVR))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Lists the CCVR records of the house picked on the petitions page, and shows the only one.</summary>
    Private Sub fillfcvrPetition()
        Try
            Dim fcvr As New trackingfcvr
            ' Uses the same norrarixID_CCVR as the CCVR page. GetCCVRPetitionLVObjects sets it
            ' just before calling this.
            lvCCVRPetition.SetObjects(fcvr.selecttrackingfcvr(norrarixID_CCVR))
            ' The fields are filled only when exactly one CCVR record exists. With none or
            ' several, they keep whatever they showed before.
            If lvCCVRPetition.GetItemCount = 1 Then
                Dim one As trackingfcvr = lvCCVRPetition.GetModelObject(0)
                txtCCVRPetition.Text = one.fcvrnumber
                txtCCVRPetitionNumber.Text = one.PetitionNumber
                txtCCVRPetitionOfficer.Text = one.CustomOfficer
                cboCCVRPetitionStatus.Text = one.CCVRStatus
                chkbxCCVRPetitioned.Checked = one.Petitioned
                ' A date outside the picker's MinDate to MaxDate range throws. The catch then
                ' skips every field still to be set below.
                dtpCCVRPetitionDate.Value = one.DatePetitioned
                dtpCCVRPetitionReceived.Value = one.datereceived
                dtpCCVRPetitionDateResolved.Value = one.DatePetitionResolved
                ' A resolved date equal to the 01-01-2001 marker counts as unresolved.
                chkbxCCVRPetitionResolved.Checked = one.DatePetitionResolved <> CDate("01-01-2001")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Shows the release and examination record of the house picked on the examination page.</summary>
    Private Sub fillRel()
        ' Rebuilds lvRel for NorrarixID_Exam, one row per release record, with each 01/01/1970
        ' date shown as "NS".
        Try
            Dim eRelExam As New trackingRelExam
            ' The list is cleared first, so a house with no records shows an empty list and
            ' Relupdateinfo then adds rather than edits.
            lvRel.Items.Clear()
            Dim eRelExamArray As ArrayList = eRelExam.selectRelExam(NorrarixID_Exam)
            If eRelExamArray IsNot Nothing Then
                For Each Item As trackingRelExam In eRelExamArray
                    ' IIf returns Object, so the first cell goes through ToString to give the
                    ' ListViewItem its text.
                    Dim lvItem As New ListViewItem(IIf(Item.ShipReleaseDate = "01/01/1970", "NS", Item.ShipReleaseDate).ToString)
                    With lvItem.SubItems
                        .Add(IIf(Item.TerminalReleaseDate = "01/01/1970", "NS", Item.TerminalReleaseDate))
                        .Add(IIf(Item.examStartDate = "01/01/1970", "NS", Item.examStartDate))
                        .Add(IIf(Item.examEndDate = "01/01/1970", "NS", Item.examEndDate))
                        .Add(Item.relNotes)
                    End With
                    ' Tag keeps the record object, so lvRel_Click and the single-record case below
                    ' read the dates back without parsing cell text.
                    lvItem.Tag = Item
                    lvRel.Items.Add(lvItem)
                Next
            End If
            ' Only a house with exactly one record fills the pickers and check boxes.
            If lvRel.Items.Count = 1 Then
                Dim one As trackingRelExam = lvRel.Items(0).Tag
                ' The ship release date is copied even when it is the 01/01/1970 value. The three
                ' dates below are copied only when their box ends up checked.
                dtpShipRelDate.Value = one.ShipReleaseDate
                ' When Checked changes, chkbxShipRelease_CheckedChanged runs, which enables the
                ' picker and records shipRelease.
                chkbxShipRelease.Checked = one.ShipReleaseDate <> CDate("01/01/1970")
                chkbxTerminalRelease.Checked = one.TerminalReleaseDate <> CDate("01/01/1970")
                ' The box is checked before its date is set because its handler stamps today's
                ' date, and this line must overwrite that with the stored one.
                ' dtpTerminalRelDate_ValueChanged then raises it to the ship release date if it is
                ' earlier.
                If chkbxTerminalRelease.Checked Then dtpTerminalRelDate.Value = one.TerminalReleaseDate
                chkbxExamStart.Checked = one.examStartDate <> CDate("01/01/1970")
                ' Same order as the terminal date: the start box's handler stamps today, then the
                ' stored start replaces it. If the end box is checked and the end is earlier,
                ' dtpExamStartDate1_ValueChanged moves the end up.
                If chkbxExamStart.Checked Then dtpExamStartDate1.Value = one.examStartDate
                chkbxEndDate.Checked = one.examEndDate <> CDate("01/01/1970")
                ' The end date is set after the start, so dtpExamEndDate1_ValueChanged compares it
                ' with the stored start and raises it to the start when it is earlier.
                If chkbxEndDate.Checked Then dtpExamEndDate1.Value = one.examEndDate
                txtExaminationRemarks.Text = one.relNotes
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Emptying lvRel makes the next Relupdateinfo add a new record.
    ''' </summary>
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
                ' NorrarixID_Exam picks the house, and examEmployeeID comes from the examination
                ' employee combo.
                .myitem = New norrarix(NorrarixID_Exam)
                .ShipReleaseDate = dtpShipRelDate.Value.Date
                .TerminalReleaseDate = dtpTerminalRelDate.Value.Date
                ' Unlike the two release dates, the exam start and end dates keep their time of
                ' day.
                .examStartDate = dtpExamStartDate1.Value
                .examEndDate = dtpExamEndDate1.Value
                ' Status and remarks are joined by a space, trimmed and upper-cased. Status "OPEN"
                ' with remarks "seal ok" gives "OPEN SEAL OK", and no status gives "SEAL OK".
                .relNotes = (cboExamStatus.Text & " " & txtExaminationRemarks.Text).Trim.ToUpper
                .User = New User(myuserid)
                .Employee = New employee(examEmployeeID)
            End With
            Dim saved As Boolean
            ' The four check boxes tell the save which dates are real. Only the edit path also
            ' passes the ready-for-billing box.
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

    ''' <summary>
    ''' Emptying lvBOE routes the next BOEupdateinfo call to BOEsaveinfo.
    ''' </summary>
    Private Sub BOEcleaner()
        txtBOE.Text = ""
        txtBOERemarks.Text = ""
        ' The duty amount resets to "0" rather than blank.
        txtDutyAmount.Text = "0"
        chkbxDutyPaid.Checked = False
        chkbxBOEUnifiedManifest.Checked = False
        dtpEndorsed.Value = Now.Date
        dtpDutyPaid.Value = Now.Date
        dtpBOEDateUpdated.Value = Now.Date
        lvBOE.Items.Clear()
    End Sub

    ''' <summary>Saves the bill of entry of the house picked on the BOE page: added when it has none, else edited.</summary>
    Private Sub BOEupdateinfo()
        ' An empty lvBOE means no bill of entry exists yet. BOEsaveinfo handles that case, so the
        ' rest of this method only edits.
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
                ' Unpaid duty is saved as the 01-01-2001 marker.
                .datedutypaid = IIf(chkbxDutyPaid.Checked, dtpDutyPaid.Value.Date, CDate("01-01-2001"))
                .BOERemarks = txtBOERemarks.Text
                .UnifiedManifest = chkbxBOEUnifiedManifest.Checked
                .DutyAdviceDate = dtpDutyAdviceDate.Value.Date
                .BOEStatus = cboBOEStatus.Text
                .BOEDateUpdated = dtpBOEDateUpdated.Value.Date
                .User = New User(myuserid)
                .DutyPaidBy = New employee(dutyEmployeeID)
            End With
            ' The stage list reloads whether or not the edit succeeded.
            lblBOESaveResults.Text = IIf(boe.edittrackingboe, "Update successful", "Not updated")
            loadShipmentBOE()
            worker.Start()
        Catch ex As Exception
            ' Unlike most savers here, this one shows its failures to the user.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Bill of Entry")
        End Try
    End Sub

    ''' <summary>Lists the vehicles of the house picked on the BOE page.</summary>
    Private Sub LoadVehicleDetails()
        Try
            Dim vehicle As New norrarixvehicle
            vehicle.House = New norrarix(norrarixID_BOE)
            ' The vehicle object only carries the house, and selectnorrarixvehicleByHouseID reads
            ' that house. Errors leave the list as it was.
            lvVehicles.SetObjects(vehicle.selectnorrarixvehicleByHouseID)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Lists the post entries of the house picked on the BOE page in the grid.</summary>
    Private Sub LoadPostEntries()
        Try
            Dim pe As New postentry
            ' The grid is cleared before the query, so a Nothing result or a failure leaves it
            ' empty.
            dgvOrderDetails.Rows.Clear()
            Dim entries As ArrayList = pe.selectNorraRixPostEntries(norrarixID_BOE)
            If entries Is Nothing Then Exit Sub
            For Each item As postentry In entries
                ' Rows.Add returns the new row's index, which is used to fill that row by column
                ' name.
                Dim row As Integer = dgvOrderDetails.Rows.Add()
                With dgvOrderDetails.Rows(row)
                    .Cells("txtEntryNo").Value = item.EntryNumber
                    .Cells("txtRemarks").Value = item.Remarks
                    .Cells("txtReasonCode").Value = item.ReasonCode
                    ' The stored ID lets SavePostEntry decide whether the row is edited or added.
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
                ' Skips the grid's blank new-row placeholder and any row without an entry number.
                If row.IsNewRow OrElse row.Cells("txtEntryNo").Value Is Nothing Then Continue For
                Dim pe As New postentry
                With pe
                    ' Appending "" turns a Nothing cell into text, and Val gives 0 for empty or
                    ' non-numeric text. A row with ID 0, such as one seeded by
                    ' DefaultValuesNeeded, is added.
                    .postentryid = Val(row.Cells("txtPostEntryID").Value & "")
                    .EntryNumber = row.Cells("txtEntryNo").Value.ToString
                    .Remarks = row.Cells("txtRemarks").Value & ""
                    .ReasonCode = row.Cells("txtReasonCode").Value & ""
                    .postentryDate = Now.Date
                    .NorraRix = New norrarix(norrarixID_BOE)
                    .userdetail = New User(myuserid)
                    .Employee = New employee(dutyEmployeeID)
                    ' Rows are saved one at a time. An exception stops the loop and is swallowed,
                    ' so rows saved before it stay saved.
                    If .postentryid = 0 Then .addpostentry() Else .editpostentry()
                End With
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Offers the bill of entry statuses as the compliance statuses.</summary>
    Private Sub FillComplianceStatus()
        ' Cleared first so that repeated calls do not duplicate the statuses.
        cboComplianceStatus.Items.Clear()
        For Each status As Object In cboBOEStatus.Items
            cboComplianceStatus.Items.Add(status)
        Next
    End Sub

    ''' <summary>Shows the house UnifiedHouseID on every stage list, and selects the page of its stage.</summary>
    Private Sub LoadAllListsByHouseID()
        Try
            Dim pkg As New package
            ' Fetches all house items and filters them in memory by UnifiedHouseID.
            Dim all As ArrayList = pkg.selectHouseItems
            ' The query result is copied into an ArrayList because ShowHouseOnLists takes that
            ' type.
            ShowHouseOnLists(New ArrayList((From p As package In all Where p.norrarix.norrarixid = UnifiedHouseID Select p).ToList))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Shows the house of the bill of lading in txtBL on every stage list, and selects the page of its stage.</summary>
    Private Sub LoadAllListsByHouseBL()
        Try
            Dim pkg As New package
            ' The BL lookup is done by selectHouseItemsByBL, and ShowHouseOnLists then splits the
            ' result by stage.
            ShowHouseOnLists(pkg.selectHouseItemsByBL(txtBL.Text))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ShowHouseOnLists(ByVal house As ArrayList)
        FlagSingleHouse = True
        ' The three arrays line up by index: stage i's rows go to lists(i), and pages(i) is the
        ' page shown for them.
        Dim stages() As String = {"PENDING", "CCVR", "CCVR PETITION", "BOE", "COMPLIANCE", "SHIPPING LINE", "EXAMINATION", "DELIVERY"}
        Dim lists() As BrightIdeasSoftware.ObjectListView = {lvPending, lvCCVRPending, lvCCVRPetitionItems, lvBOEStatus, lvCompliancePending, lvShippingLine, lvExaminationPending, lvDeliveryPending}
        Dim pages() As ComponentFactory.Krypton.Navigator.KryptonPage = {krPageNewShipment, krpageCCVR, krPageCCVRPetitions, krPageBOE, krPageCompliance, krPageShippingLine, krPageExamination, krPageDelivery}
        For i As Integer = 0 To stages.Length - 1
            Dim stage As String = stages(i)
            ' trackingstatus must equal a stage name exactly. A house whose status matches none of
            ' the eight names appears on no list.
            Dim rows As New ArrayList((From p As package In house Where p.norrarix.trackingstatus = stage Select p).ToList)
            lists(i).SetObjects(rows)
            ' Every non-empty stage selects its page, so when rows fall in several stages the
            ' later one in the array wins, for example DELIVERY over BOE.
            If rows.Count > 0 Then krNavShipment.SelectedPage = pages(i)
        Next
    End Sub
#Region "Events of the pages"
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        ' All eight labels are cleared, so a message just shown on another page is cleared too.
        For Each lbl As Label In {lblSaveResults, lblfcvrsaveResults, lblBOESaveResults, lblcomplianceSaveResults, lblRelExamSaveInfo, lblReleaseSaveResults, lblShipLineSaveInfo, lblResults}
            lbl.Text = ""
        Next
        ' Stopping after one Tick means each Start clears the labels once, one interval later.
        worker.Stop()
    End Sub

    ''' <summary>Shows or hides the checkboxes of a stage list; hiding them clears the checks.</summary>
    Private Sub ShowListCheckBoxes(ByVal lv As BrightIdeasSoftware.ObjectListView, ByVal show As Boolean)
        ' Checks are cleared before the boxes are hidden, so no hidden checked rows are left for a
        ' move to pick up.
        If Not show Then lv.UncheckAll()
        lv.CheckBoxes = show
    End Sub

    ''' <summary>Each select-all box shows or hides the checkboxes of its stage list.</summary>
    Private Sub chkbxListCheckboxes_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxIDFCheckboxes.CheckedChanged, chkbxCCVRListViewBoxes.CheckedChanged,
            chkbxCCVRPetitionListViewBoxes.CheckedChanged, chkbxBOECheckboxes.CheckedChanged, chkbxComplianceCheckboxes.CheckedChanged,
            chkbxShippinglineCheckboxes.CheckedChanged, chkbxExaminationCheckboxes.CheckedChanged, chkbxDeliveryCheckboxes.CheckedChanged
        ' Maps each select-all box to the list it controls. Every sender named in Handles is a
        ' key, so the lookup below finds a list.
        Dim lists As New Dictionary(Of Object, BrightIdeasSoftware.ObjectListView) From {
            {chkbxIDFCheckboxes, lvPending}, {chkbxCCVRListViewBoxes, lvCCVRPending}, {chkbxCCVRPetitionListViewBoxes, lvCCVRPetitionItems},
            {chkbxBOECheckboxes, lvBOEStatus}, {chkbxComplianceCheckboxes, lvCompliancePending}, {chkbxShippinglineCheckboxes, lvShippingLine},
            {chkbxExaminationCheckboxes, lvExaminationPending}, {chkbxDeliveryCheckboxes, lvDeliveryPending}}
        ' The sender's Checked state decides whether the checkboxes are shown or hidden.
        ShowListCheckBoxes(lists(sender), CType(sender, ComponentFactory.Krypton.Toolkit.KryptonCheckBox).Checked)
    End Sub

    ''' <summary>A move menu opens only when rows of its stage list are checked.</summary>
    Private Sub cmuStage_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cmuBOE.Opening, cmuCCVRPetitions.Opening,
            cmuCompliance.Opening, cmuDelivery.Opening, cmuExamination.Opening, cmuShippingLine.Opening
        ' Maps each menu named in Handles to the list whose checked rows it moves.
        Dim lists As New Dictionary(Of Object, BrightIdeasSoftware.ObjectListView) From {
            {cmuBOE, lvBOEStatus}, {cmuCCVRPetitions, lvCCVRPetitionItems}, {cmuCompliance, lvCompliancePending},
            {cmuDelivery, lvDeliveryPending}, {cmuExamination, lvExaminationPending}, {cmuShippingLine, lvShippingLine}}
        ' With nothing checked, the menu does not open, so its move handlers are not reached from
        ' it.
        e.Cancel = lists(sender).CheckedObjects.Count = 0
    End Sub

    ''' <summary>The Examination items move houses with the examination status code (cmuCompliance_ItemClicked, cmuDelivery_ItemClicked).</summary>
    Private Sub ToolStripMenuItem17_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem17.Click, cmusDeliveryExamination.Click
        ' Only the code is set here. The move itself runs from the menu's ItemClicked handler,
        ' whose Examination branch sets the same code.
        housestatus = "exS"
    End Sub

    Private Sub cmnuShipClientDetails_Click(sender As Object, e As EventArgs) Handles cmnuShipClientDetails.Click
        ' 0 means no client has been picked yet.
        If _clientID = 0 Then Exit Sub
        Dim cl As New AddClients(_clientID)
        cl.ShowDialog()
    End Sub

    Private Sub AddDocumentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddDocumentToolStripMenuItem.Click
        ' BillOfLadingNo_Common must hold the picked house's BL, and it is Nothing until a row is
        ' picked.
        Dim doc As New UIAdddocument(BillOfLadingNo_Common)
        doc.ShowDialog()
        ' HouseDocuments runs after the dialog closes, so a document just added is listed.
        HouseDocuments()
    End Sub

    Private Sub lnkBLInfo_LinkClicked(sender As Object, e As EventArgs) Handles lnkBLInfo.LinkClicked
        Dim BL As New FullLoad(OceaanMasterBL, 0, "")
        ' Shown as a child of MainForm1 rather than as a dialog, so this form stays usable.
        BL.MdiParent = MainForm1
        BL.Show()
    End Sub

    Private Sub lnkConsigneeInfo_LinkClicked(sender As Object, e As EventArgs) Handles lnkConsigneeInfo.LinkClicked
        If _clientID = 0 Then Exit Sub
        Dim cl As New AddClients(_clientID)
        cl.ShowDialog()
    End Sub

    Private Sub lnkDelays_LinkClicked(sender As Object, e As EventArgs) Handles lnkDelays.LinkClicked
        Dim delays As New UIClearingDelays
        ' Also an MDI child, so the user can keep working here while it is open.
        delays.MdiParent = MainForm1
        delays.Show()
    End Sub

    ''' <summary>Opens the resource center on the house picked.</summary>
    Private Sub lnkInfo_LinkClicked(sender As Object, e As EventArgs) Handles lnkInfo.LinkClicked
        ' NorrarixID_Common holds the house picked last on the tracking or petition page.
        Dim rc As New UIResourceCenter(0, NorrarixID_Common)
        rc.MdiParent = MainForm1
        rc.Show()
    End Sub

    Private Sub lnkNewBL_LinkClicked(sender As Object, e As EventArgs) Handles lnkNewBL.LinkClicked
        Dim newentry As New NewEntry
        newentry.ShowDialog()
        ' loadNewBLs runs after the dialog closes, so a new entry appears in the list.
        loadNewBLs()
    End Sub

    ''' <summary>Shows on the tracking page the BLs at the CCVR and BOE stages.</summary>
    Private Sub lnkTrackCCVR_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkTrackCCVR.LinkClicked
        Try
            Dim pkg As New package
            Dim rows As New ArrayList
            For Each p As package In pkg.selectHouseTrackingETA
                ' The filter runs in memory over selectHouseTrackingETA. loadHouseTrackingETA
                ' restores the full list.
                If p.norrarix.trackingstatus = "CCVR" Or p.norrarix.trackingstatus = "BOE" Then rows.Add(p)
            Next
            lvTrack.SetObjects(rows)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Shows on the tracking page the BLs whose ETA is not known (the 01-01-2001 marker or none).</summary>
    Private Sub lnkUnknownETA_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkUnknownETA.LinkClicked
        Try
            Dim pkg As New package
            Dim rows As New ArrayList
            For Each p As package In pkg.selectHouseTrackingETA
                ' Date.MinValue and any date up to 01-01-2001 both count as an unknown ETA.
                If p.norrarix.oceanmaster.eta.Date <= CDate("01-01-2001") Then rows.Add(p)
            Next
            lvTrack.SetObjects(rows)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Shows on the tracking page the BLs due in the month of dtpETAMonth.</summary>
    Private Sub btnETAMonth_Click(sender As Object, e As EventArgs) Handles btnETAMonth.Click
        Try
            Dim pkg As New package
            Dim rows As New ArrayList
            For Each p As package In pkg.selectHouseTrackingETA
                ' Year and month must both match, so March of one year is kept apart from March of
                ' another.
                If p.norrarix.oceanmaster.eta.Year = dtpETAMonth.Value.Year And p.norrarix.oceanmaster.eta.Month = dtpETAMonth.Value.Month Then rows.Add(p)
            Next
            lvTrack.SetObjects(rows)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Reloads the list of the page shown and keeps the rows updated between dtpUFrom and dtpUTo.</summary>
    Private Sub dtpUFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpUFrom.CloseUp, dtpUTo.CloseUp
        Try
            ' The page-change handler runs first, so the date filter below works on whatever it
            ' leaves in the lists.
            KryptonDockableNavigator1_SelectedPageChanged(sender, e)
            ' Each stage list is filtered on the update date of its own stage.
            Dim lists() As BrightIdeasSoftware.ObjectListView = {lvPending, lvCCVRPending, lvCCVRPetitionItems, lvBOEStatus, lvCompliancePending, lvShippingLine, lvExaminationPending, lvDeliveryPending}
            For i As Integer = 0 To lists.Length - 1
                Dim rows As New ArrayList
                ' Objects holds the rows currently in the list, so a second CloseUp narrows rows
                ' that were already narrowed unless the page handler reloaded them.
                For Each p As package In lists(i).Objects
                    Dim updated As Date
                    Try
                        ' The case numbers follow the array order above: 0 is pending, 1 and 2 are
                        ' the two CCVR lists, 3 is BOE, 4 is compliance, 5 is shipping line, 6 is
                        ' examination and 7 is delivery.
                        Select Case i
                            Case 0 : updated = p.norrarix.idf.DateUpdated
                            Case 1, 2 : updated = p.norrarix.fcvr.DateUpdated
                            Case 3 : updated = p.norrarix.boe.BOEDateUpdated
                            Case 4 : updated = p.norrarix.com.DateUpdated
                            Case 5 : updated = p.norrarix.ShipLine.DateUpdated
                            Case 6 : updated = p.norrarix.Exm.DateUpdated
                            Case 7 : updated = p.norrarix.rel.DateUpdated
                        End Select
                    Catch ex As Exception
                        ' A row whose stage record cannot be read is dropped from the list.
                        Continue For
                    End Try
                    ' Both ends are inclusive and compare dates only, so a range ending on the 3rd
                    ' keeps a row updated at any time that day.
                    If updated.Date >= dtpUFrom.Value.Date And updated.Date <= dtpUTo.Value.Date Then rows.Add(p)
                Next
                lists(i).SetObjects(rows)
            Next
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "IDF"
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        cleaner()
        ' cleaner empties lvIDF and fillidf refills it, which restores the add-or-edit choice that
        ' updateinfo makes.
        fillidf()
    End Sub

    Private Sub lvIDF_Click(sender As Object, e As EventArgs) Handles lvIDF.Click
        Try
            ' SelectedItems(0) throws when nothing is selected. The catch ignores that, so a click
            ' on empty space changes nothing.
            Dim itm As ListViewItem = lvIDF.SelectedItems(0)
            txtIDF.Text = itm.SubItems(1).Text
            ' The cell text is converted to a Date. Text that does not parse throws and ends the
            ' method, leaving the later fields unchanged.
            dtpIDFReceived.Value = itm.SubItems(2).Text
            ' Only the exact text "Not Submitted" is read as not submitted. Cell 5 is never read.
            chkbxSubmitted.Checked = itm.SubItems(3).Text <> "Not Submitted"
            If chkbxSubmitted.Checked Then dtpIDFSubmitted.Value = itm.SubItems(3).Text
            txtInvoiceNo.Text = itm.SubItems(4).Text
            txtIDFRemarks.Text = itm.SubItems(6).Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvPending_KeyUp(sender As Object, e As KeyEventArgs) Handles lvPending.KeyUp
        If e.KeyData = Keys.F5 Then loadPendingShipment()
        ' F5 reloads the list, and Up or Down reruns the click handler so a keyboard move loads
        ' the row like a click. KeyData includes modifiers, so Shift+Down does not match.
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then lvPending_Click(sender, e)
    End Sub

    Private Sub txtIDF_TextChanged(sender As Object, e As EventArgs) Handles txtIDF.TextChanged
        ' An empty number gets an error mark, and any text clears it.
        ErrorProvider1.SetError(txtIDF, IIf(txtIDF.Text = "", "Enter the IDF number", ""))
    End Sub

    Private Sub chkbxInvoiceSubmitted_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxInvoiceSubmitted.CheckedChanged
        ' An invoice not submitted keeps the 01-01-2001 "no date" marker.
        dtpDateInvoiceNumberSubmitted.Enabled = chkbxInvoiceSubmitted.Checked
        ' Checking stamps today's date, and unchecking puts the marker back.
        dtpDateInvoiceNumberSubmitted.Value = IIf(chkbxInvoiceSubmitted.Checked, Now.Date, CDate("01-01-2001"))
    End Sub
#End Region

#Region "CCVR"
    ''' <summary>Saves the CCVR of the house picked on the CCVR page: added when it has none, else edited.</summary>
    Private Sub btnFCVRAdd_Click(sender As Object, e As EventArgs) Handles btnFCVRAdd.Click
        ' 0 means no CCVR house has been picked.
        If norrarixID_CCVR = 0 Then
            MsgBox("Please select BL")
            Exit Sub
        End If
        ' CheckUpDateDates only marks the pickers, and the save continues either way.
        CheckUpDateDates()
        Try
            ' ClientBLReference travels on the house object carried inside the CCVR.
            Dim house As New norrarix(norrarixID_CCVR)
            house.ClientBLReference = txtClientBLReference.Text
            Dim fcvr As New trackingfcvr
            With fcvr
                .fcvritem = house
                .fcvrnumber = txtCCVR.Text.ToUpper
                .dateissued = dtpCCVRDateIssued.Value.Date
                ' A CCVR not yet received stores the 01-01-2001 marker.
                .datereceived = IIf(chkbxCCVRReceived.Checked, dtpCCVRReceived.Value.Date, CDate("01-01-2001"))
                .CCVRRemarks = txtCCVRRemarks.Text
                .CustomOfficer = txtCCVROfficer.Text
                .CCVRStatus = cboCCVRStatus.Text
                .Petitioned = CCVR_Petitioned
                .PetitionEvidence = txtCCVRPetitionEvidence.Text
                ' DatePetitioned is taken from the picker whether or not the CCVR was petitioned.
                ' cboCCVRStatus_SelectionChangeCommitted stamps it with today when it was.
                .DatePetitioned = dtpCCVRDatePetitioned.Value.Date
                .DatePetitionResolved = IIf(chkbxPetitionResolved.Checked, dtpCCVRDateResolved.Value.Date, CDate("01-01-2001"))
                .DateUpdated = dtpCCVRDateUpdated.Value.Date
                .User = New User(myuserid)
            End With
            Dim saved As Boolean
            ' An empty lvFCVR means no CCVR yet, so the save adds. fillfcvr afterwards refills the
            ' list, so a second save edits.
            If lvFCVR.GetItemCount = 0 Then
                saved = fcvr.addtrackingfcvr
            Else
                saved = fcvr.edittrackingfcvr
            End If
            lblfcvrsaveResults.Text = IIf(saved, "Save successful", "Not saved")
            worker.Start()
            fillfcvr()
            ' The stage list reloads to show the saved values.
            loadCCVRPendingShipment()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnFCVRCancel_Click(sender As Object, e As EventArgs) Handles btnFCVRCancel.Click
        fcvrcleaner()
        ' The fields are cleared, and lvFCVR is refilled for the same house.
        fillfcvr()
    End Sub

    ''' <summary>Deletes nothing by itself: the CCVR fields of the house are cleared for a new entry.</summary>
    Private Sub StiButton3_Click(sender As Object, e As EventArgs) Handles StiButton3.Click
        ' Only the fields are cleared, and only after a Yes answer.
        If MsgBox("Clear the CCVR details shown?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "CCVR") = MsgBoxResult.Yes Then fcvrcleaner()
    End Sub

    Private Sub cboCCVRStatus_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCCVRStatus.SelectionChangeCommitted
        ' A petitioned assessment records the date of the petition.
        CCVR_Petitioned = cboCCVRStatus.Text = "ASSESSMENT PETITIONED"
        If CCVR_Petitioned Then dtpCCVRDatePetitioned.Value = Now.Date
    End Sub

    Private Sub txtCCVR_TextChanged(sender As Object, e As EventArgs) Handles txtCCVR.TextChanged
        ErrorProvider1.SetError(txtCCVR, IIf(txtCCVR.Text = "", "Enter the CCVR number", ""))
    End Sub

    Private Sub txtCCVR_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCCVR.KeyUp
        ' Enter in the CCVR number box saves through the button, so the same checks run.
        If e.KeyCode = Keys.Enter Then btnFCVRAdd.PerformClick()
    End Sub
#End Region

#Region "CCVR petitions"
    ''' <summary>Saves the petition of the CCVR of the house picked on the petitions page.</summary>
    Private Sub btnCCVRPetitionUpdate_Click(sender As Object, e As EventArgs) Handles btnCCVRPetitionUpdate.Click
        If norrarixID_CCVR = 0 Then
            MsgBox("Please select BL")
            Exit Sub
        End If
        Try
            Dim fcvr As New trackingfcvr
            With fcvr
                .fcvritem = New norrarix(norrarixID_CCVR)
                .fcvrnumber = txtCCVRPetition.Text.ToUpper
                .dateissued = dtpCCVRPetitionDate.Value.Date
                ' The received date is always taken from the picker here, while the CCVR page
                ' stores the marker when the CCVR was not received.
                .datereceived = dtpCCVRPetitionReceived.Value.Date
                .CCVRRemarks = txtCCVRPetitionRemarks.Text
                .CustomOfficer = txtCCVRPetitionOfficer.Text
                .CCVRStatus = cboCCVRPetitionStatus.Text
                .Petitioned = chkbxCCVRPetitioned.Checked
                .PetitionNumber = txtCCVRPetitionNumber.Text
                .DatePetitioned = dtpCCVRPetitionDate.Value.Date
                .DatePetitionResolved = IIf(chkbxCCVRPetitionResolved.Checked, dtpCCVRPetitionDateResolved.Value.Date, CDate("01-01-2001"))
                .DateUpdated = dtpCCVRPetitionDateUpdated.Value.Date
                .User = New User(myuserid)
            End With
            ' Only success is reported. A False result shows nothing.
            If fcvr.edittrackingfcvrPetition Then
                MsgBox("Petition updated", MsgBoxStyle.Information, "CCVR Petition")
            End If
            ' Both refreshes run whether or not the edit succeeded.
            fillfcvrPetition()
            loadCCVRPendingShipmentPetition()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboCCVRPetitionStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCCVRPetitionStatus.SelectedIndexChanged
        ' Accepted follows the status exactly. Picking "ASSESSMENT ACCEPTED" checks Accepted,
        ' whose handler checks Resolved, whose handler shows the resolved panel and stamps today's
        ' date.
        chkbxCCVRPetitionAccepted.Checked = cboCCVRPetitionStatus.Text = "ASSESSMENT ACCEPTED"
        ' Petitioned is ORed with its current state, so picking another status never unchecks it.
        chkbxCCVRPetitioned.Checked = cboCCVRPetitionStatus.Text = "ASSESSMENT PETITIONED" Or chkbxCCVRPetitioned.Checked
    End Sub

    Private Sub chkbxCCVRPetitioned_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCCVRPetitioned.CheckedChanged
        ' The petition date and number can be edited only while the CCVR is marked petitioned.
        dtpCCVRPetitionDate.Enabled = chkbxCCVRPetitioned.Checked
        txtCCVRPetitionNumber.Enabled = chkbxCCVRPetitioned.Checked
    End Sub

    Private Sub chkbxCCVRPetitionAccepted_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCCVRPetitionAccepted.CheckedChanged
        ' An accepted petition is resolved.
        If chkbxCCVRPetitionAccepted.Checked Then chkbxCCVRPetitionResolved.Checked = True
    End Sub

    Private Sub chkbxCCVRPetitionResolved_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCCVRPetitionResolved.CheckedChanged
        pnlCCVRPetitionResolved.Visible = chkbxCCVRPetitionResolved.Checked
        ' Unchecking writes the 01-01-2001 marker, the same value the save uses for an unresolved
        ' petition.
        dtpCCVRPetitionDateResolved.Value = IIf(chkbxCCVRPetitionResolved.Checked, Now.Date, CDate("01-01-2001"))
    End Sub

    Private Sub lvCCVRPetitionItems_KeyUp(sender As Object, e As KeyEventArgs) Handles lvCCVRPetitionItems.KeyUp
        If e.KeyData = Keys.F5 Then loadCCVRPendingShipmentPetition()
        ' Up and Down reload the picked petition through lvCCVRPetitions_Click.
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then lvCCVRPetitions_Click(sender, e)
    End Sub

    Private Sub lvCCVRPetitionItems_FormatCell(sender As Object, e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvCCVRPetitionItems.FormatCell
        ' A petition open 3 days or more is marked red.
        Try
            ' Val reads the cell text, so 3 or more days turns red and 2 does not. Text that is
            ' not a number gives 0.
            If e.Column.AspectName = "CCVRPetitionDays" AndAlso Val(e.CellValue & "") > 2 Then e.SubItem.BackColor = Color.Red
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "BOE"
    Private Sub btnBOECancel_Click(sender As Object, e As EventArgs) Handles btnBOECancel.Click
        BOEcleaner()
        ' BOEcleaner empties lvBOE, and fillBOE then refills it for the same house.
        fillBOE()
    End Sub

    Private Sub lvBOE_Click(sender As Object, e As EventArgs) Handles lvBOE.Click
        Try
            ' SelectedItems(0) throws when nothing is selected, and the catch ignores it.
            Dim itm As ListViewItem = lvBOE.SelectedItems(0)
            txtBOE.Text = itm.Text
            dtpEndorsed.Value = CDate(itm.SubItems(1).Text)
            ' "Duty Not Paid" in cell 2 means unpaid. Any other text must parse as the paid date.
            If itm.SubItems(2).Text = "Duty Not Paid" Then
                chkbxDutyPaid.Checked = False
            Else
                chkbxDutyPaid.Checked = True
                ' Checking the box first fires its handler, which stamps today's date and sets the
                ' status, and the stored date then replaces today.
                dtpDutyPaid.Value = CDate(itm.SubItems(2).Text)
            End If
            txtDutyAmount.Text = itm.SubItems(4).Text
            ' Cell 3 is not read here.
            txtBOERemarks.Text = itm.SubItems(5).Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvBOEStatus_KeyUp(sender As Object, e As KeyEventArgs) Handles lvBOEStatus.KeyUp
        If e.KeyData = Keys.F5 Then loadShipmentBOE()
        ' Up and Down rerun lvBOEStatus_Click, so the keyboard selection loads like a click.
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then lvBOEStatus_Click(sender, e)
    End Sub

    Private Sub lvBOEStatus_FormatRow(sender As Object, e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvBOEStatus.FormatRow
        Try
            Dim pkg As package = e.Model
            ' Critical rows are drawn in red text. A failure here leaves the row's default look.
            If pkg.norrarix.Critical Then e.Item.ForeColor = Color.Red
        Catch ex As Exception
        End Try
    End Sub

    Private Sub chkbxDutyPaid_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxDutyPaid.CheckedChanged
        pnlDutyPaid.Visible = chkbxDutyPaid.Checked
        dtpDutyPaid.Value = IIf(chkbxDutyPaid.Checked, Now.Date, CDate("01-01-2001"))
        ' Checking shows the panel, stamps today and sets the status text to "DUTY PAID".
        ' Unchecking hides the panel and writes the marker but leaves the status text as it is.
        If chkbxDutyPaid.Checked Then cboBOEStatus.Text = "DUTY PAID"
    End Sub

    Private Sub dtpDutyPaid_CloseUp(sender As Object, e As EventArgs) Handles dtpDutyPaid.CloseUp
        ' Runs only on CloseUp, so a date typed into the picker is not checked here.
        If dtpDutyPaid.Value.Date < dtpEndorsed.Value.Date Then
            MsgBox("Duty cannot be paid before the BOE is endorsed", MsgBoxStyle.Information, "Dates")
            dtpDutyPaid.Value = dtpEndorsed.Value
        End If
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        ' The duty currency rate defaults to the rate of the currency chosen.
        Dim cur As freightcurrency = TryCast(cboCurrency.SelectedItem, freightcurrency)
        ' A selection that is not a freightcurrency leaves the rate text unchanged.
        If cur IsNot Nothing Then txtDutyCurrencyRate.Text = cur.exchangerate
    End Sub

    Private Sub dgvOrderDetails_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles dgvOrderDetails.DefaultValuesNeeded
        ' New post entries start with an ID of 0.
        e.Row.Cells("txtPostEntryID").Value = 0
    End Sub
#End Region

#Region "Compliance"
    Private Sub cboComplianceStatus_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboComplianceStatus.SelectionChangeCommitted
        ' Committing a status clears any error mark on the combo.
        ErrorProvider1.SetError(cboComplianceStatus, "")
    End Sub

    Private Sub rbHighRiskBOE_CheckedChanged(sender As Object, e As EventArgs) Handles rbHighRiskBOE.CheckedChanged, rbLowRiskBOE.CheckedChanged
        ' A high risk BOE goes to scanning or examination.
        pnlScanOrExamination.Visible = rbHighRiskBOE.Checked
    End Sub
#End Region

#Region "Shipping line"
    Private Sub cboShippingLineEmployee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShippingLineEmployee.SelectedIndexChanged
        Dim emp As employee = TryCast(cboShippingLineEmployee.SelectedItem, employee)
        ' Records the pick in shipLineEmployeeID for later saves.
        If emp IsNot Nothing Then shipLineEmployeeID = emp.employeeid
    End Sub

    Private Sub cboShippingLineEmployee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboShippingLineEmployee.SelectionChangeCommitted
        Try
            ' An empty or non-employee selection throws here, and the catch skips the team-member
            ' add.
            shipLineEmployeeID = CType(cboShippingLineEmployee.SelectedItem, employee).employeeid
            Dim newteamMember As New teammember(0, New employee(shipLineEmployeeID), Nothing, New norrarix(NorrarixID_ShippingLine), New User(ModMain.myuserid))
            ' A user's commit also adds the employee as a team member at the "Shipping Line" task
            ' of NorrarixID_ShippingLine.
            newteamMember.addteammemberAtTask("Shipping Line")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboShippingLineChargesCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShippingLineChargesCurrency.SelectedIndexChanged
        Dim cur As freightcurrency = TryCast(cboShippingLineChargesCurrency.SelectedItem, freightcurrency)
        If cur IsNot Nothing Then ShipLineCurID = cur.freightcurrencyid
    End Sub

    Private Sub cboDemurrageCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDemurrageCurrency.SelectedIndexChanged
        Dim cur As freightcurrency = TryCast(cboDemurrageCurrency.SelectedItem, freightcurrency)
        If cur IsNot Nothing Then DemurrageCurID = cur.freightcurrencyid
    End Sub

    Private Sub lvShippingLine_FormatRow(sender As Object, e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvShippingLine.FormatRow
        Try
            Dim pkg As package = e.Model
            ' Critical shipping line rows are drawn in red text.
            If pkg.norrarix.Critical Then e.Item.ForeColor = Color.Red
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Examination"
    Private Sub btnRelCancel_Click(sender As Object, e As EventArgs) Handles btnRelCancel.Click
        Relcleaner()
        ' Relcleaner empties lvRel, and fillRel then reloads it for NorrarixID_Exam.
        fillRel()
    End Sub

    Private Sub lvRel_Click(sender As Object, e As EventArgs) Handles lvRel.Click
        Try
            ' Reads the record from Tag, where fillRel put it.
            Dim one As trackingRelExam = lvRel.SelectedItems(0).Tag
            ' The ship release date is always copied, while the other three are copied only when
            ' they differ from 01/01/1970.
            dtpShipRelDate.Value = one.ShipReleaseDate
            If one.TerminalReleaseDate <> CDate("01/01/1970") Then dtpTerminalRelDate.Value = one.TerminalReleaseDate
            If one.examStartDate <> CDate("01/01/1970") Then dtpExamStartDate1.Value = one.examStartDate
            If one.examEndDate <> CDate("01/01/1970") Then dtpExamEndDate1.Value = one.examEndDate
            txtExaminationRemarks.Text = one.relNotes
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvExaminationPending_KeyUp(sender As Object, e As KeyEventArgs) Handles lvExaminationPending.KeyUp
        If e.KeyData = Keys.F5 Then loadShipmentExamination()
        ' Up and Down rerun lvExaminationPending_Click, so the keyboard selection loads like a
        ' click.
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then lvExaminationPending_Click(sender, e)
    End Sub

    Private Sub chkbxShipRelease_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxShipRelease.CheckedChanged
        ' The field mirrors the box, and the picker can be used only while the box is checked.
        shipRelease = chkbxShipRelease.Checked
        dtpShipRelDate.Enabled = chkbxShipRelease.Checked
    End Sub

    Private Sub chkbxTerminalRelease_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxTerminalRelease.CheckedChanged
        termRelease = chkbxTerminalRelease.Checked
        dtpTerminalRelDate.Enabled = chkbxTerminalRelease.Checked
        ' Checking stamps today, and dtpTerminalRelDate_ValueChanged then raises that to the ship
        ' release date if today is earlier.
        If chkbxTerminalRelease.Checked Then dtpTerminalRelDate.Value = Now.Date
    End Sub

    Private Sub dtpTerminalRelDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpTerminalRelDate.ValueChanged
        ' The terminal cannot release before the shipping line does.
        If chkbxTerminalRelease.Checked And dtpTerminalRelDate.Value.Date < dtpShipRelDate.Value.Date Then dtpTerminalRelDate.Value = dtpShipRelDate.Value
    End Sub

    Private Sub chkbxExamStart_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxExamStart.CheckedChanged
        examStartDate = chkbxExamStart.Checked
        dtpExamStartDate1.Enabled = chkbxExamStart.Checked
        ' Checking stamps today as the start, and the two ValueChanged handlers below keep the end
        ' on or after the start.
        If chkbxExamStart.Checked Then dtpExamStartDate1.Value = Now.Date
    End Sub

    Private Sub chkbxEndDate_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxEndDate.CheckedChanged
        examEndDate = chkbxEndDate.Checked
        dtpExamEndDate1.Enabled = chkbxEndDate.Checked
        ' Checking stamps today as the end, and dtpExamEndDate1_ValueChanged raises it to the
        ' start if it is earlier.
        If chkbxEndDate.Checked Then dtpExamEndDate1.Value = Now.Date
    End Sub

    Private Sub dtpExamStartDate1_ValueChanged(sender As Object, e As EventArgs) Handles dtpExamStartDate1.ValueChanged
        ' Acts only while the end box is checked: a start moved past the end carries the end with
        ' it, so a start set to the 10th with the end on the 8th moves the end to the 10th.
        If dtpExamStartDate1.Value.Date > dtpExamEndDate1.Value.Date And chkbxEndDate.Checked Then dtpExamEndDate1.Value = dtpExamStartDate1.Value
    End Sub

    ''' <summary>
    ''' Unlike the start handler, this runs whether or not chkbxEndDate is checked.
    ''' </summary>
    Private Sub dtpExamEndDate1_ValueChanged(sender As Object, e As EventArgs) Handles dtpExamEndDate1.ValueChanged
        ' An examination cannot end before it starts.
        If dtpExamEndDate1.Value.Date < dtpExamStartDate1.Value.Date Then dtpExamEndDate1.Value = dtpExamStartDate1.Value
    End Sub

    Private Sub chkbxExamMDAInspection_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxExamMDAInspection.CheckedChanged
        dtpExaminationDateMDAInspection.Enabled = chkbxExamMDAInspection.Checked
        ' Unchecking writes the 01-01-2001 marker into the inspection date.
        dtpExaminationDateMDAInspection.Value = IIf(chkbxExamMDAInspection.Checked, Now.Date, CDate("01-01-2001"))
    End Sub

    Private Sub cboExaminationEmployee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboExaminationEmployee.SelectedIndexChanged
        Dim emp As employee = TryCast(cboExaminationEmployee.SelectedItem, employee)
        If emp IsNot Nothing Then examEmployeeID = emp.employeeid
    End Sub

    Private Sub cboExamDestination_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboExamDestination.SelectedIndexChanged
        ErrorProvider1.SetError(cboExamDestination, "")
    End Sub
#End Region

#Region "Delivery"
    Private Sub cboDeliveryEmployee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDeliveryEmployee.SelectedIndexChanged
        Dim emp As employee = TryCast(cboDeliveryEmployee.SelectedItem, employee)
        ' Records the pick in delEmployeeID.
        If emp IsNot Nothing Then delEmployeeID = emp.employeeid
    End Sub

    ''' <summary>
    ''' The comparison is assigned both ways, so any place other than "WAREHOUSE" unchecks the
    ''' warehouse box.
    ''' </summary>
    Private Sub cboDeliveryPlace_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDeliveryPlace.SelectedIndexChanged
        ' Cargo delivered to a warehouse is marked as such.
        chkbxWarehouse.Checked = cboDeliveryPlace.Text = "WAREHOUSE"
    End Sub

    Private Sub dtpDateDelivered_ValueChanged(sender As Object, e As EventArgs) Handles dtpDateDelivered.ValueChanged
        ' Delivery dates in the future are pulled back to today. Setting Value fires this handler
        ' once more, and that pass changes nothing.
        If dtpDateDelivered.Value.Date > Now.Date Then dtpDateDelivered.Value = Now.Date
    End Sub
#End Region

#Region "Tracking"
    Private Sub cboShippingLine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShippingLine.SelectedIndexChanged
        Dim line As shippingline = TryCast(cboShippingLine.SelectedItem, shippingline)
        ' An item that is not a shippingline leaves _shipLineID and the vessel list as they were.
        If line Is Nothing Then Exit Sub
        _shipLineID = line.shippinglineid
        ' The vessels offered are those of the line chosen, or all with chkbxAllVessels.
        If chkbxAllVessels.Checked Then
            ld.loadAllvessels(cboVessel)
        Else
            ld.loadvessels(cboVessel, _shipLineID)
        End If
    End Sub

    Private Sub cboVessel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVessel.SelectedIndexChanged
        ErrorProvider1.SetError(cboVessel, "")
    End Sub

    Private Sub cboTrackTerminal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTrackTerminal.SelectedIndexChanged
        Dim term As terminal = TryCast(cboTrackTerminal.SelectedItem, terminal)
        ' Records the terminal for the tracking save.
        If term IsNot Nothing Then TerminalID = term.terminalid
    End Sub

    Private Sub cboTrackBOEStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTrackBOEStatus.SelectedIndexChanged
        ' A status picked here is written with the next tracking update.
        UpdateStatus = cboTrackBOEStatus.Text <> ""
    End Sub

    Private Sub btnTrackTerminal_Click(sender As Object, e As EventArgs) Handles btnTrackTerminal.Click
        Dim frm As New AddTerminal(dischargePortName_Exam)
        frm.ShowDialog()
        frm.Dispose()
        ' The terminal list reloads for dischargePortID_Exam after the dialog closes, so a
        ' terminal just added can be picked.
        ld.loadterminal(cboTrackTerminal, dischargePortID_Exam)
    End Sub

    Private Sub btnVessel_Click(sender As Object, e As EventArgs) Handles btnVessel.Click
        ' The dialog is seeded with the vessel and line text shown.
        Dim frm As New AddVessel("Sea", cboVessel.Text, cboShippingLine.Text)
        frm.ShowDialog()
        frm.Dispose()
        ' The reload keeps to the line's vessels even when chkbxAllVessels is checked.
        If _shipLineID <> 0 Then ld.loadvessels(cboVessel, _shipLineID)
    End Sub

    ''' <summary>Saves the ETA, terminal, line, vessel, remarks and BOE status of the house picked on the tracking page.</summary>
    Private Sub btnTrackUpdate_Click(sender As Object, e As EventArgs) Handles btnTrackUpdate.Click
        If norrarixID_Track = 0 Then
            MsgBox("Please select BL")
            Exit Sub
        End If
        Try
            ' The OceanMaster is built from oceanmasterID_All and only the fields set below.
            ' Terminal, line and vessel come from the IDs that the combo handlers recorded.
            Dim om As New OceanMaster(oceanmasterID_All)
            om.eta = dtpTrackETA.Value.Date
            om.dischargeterminal = New terminal(TerminalID)
            om.shippingline = New shippingline(_shipLineID)
            Dim vsl As vessel = TryCast(cboVessel.SelectedItem, vessel)
            ' A vessel text that matches no loaded item is sent as vessel 0.
            om.mastervessel = IIf(vsl Is Nothing, New vessel(0), vsl)
            ' Appending "" turns a Nothing remark into empty text. The date sent for duty goes
            ' with every update, not only when the status changed.
            If om.EditTrackingBL(norrarixID_Track, myuserid, txtTrackRemarks.Text & "", UpdateStatus, cboTrackBOEStatus.Text, dtpDateSentForDuty.Value.Date) Then
                MsgBox("Tracking updated for BL: " & BillOfLadingNo_Common, MsgBoxStyle.Information, "Tracking")
                ' The full list reload drops any tracking filter that was in effect.
                loadHouseTrackingETA()
            End If
            ' The next save sends the status only if one is picked again.
            UpdateStatus = False
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "M.D.A. permits"
    Private Sub krtabPgMDA_Enter(sender As Object, e As EventArgs) Handles krtabPgMDA.Enter
        ' Reloads the agencies each time the page is entered.
        cb.loadVendorsAgencyPermit(cboPermitMDA)
    End Sub

    ''' <summary>The permit names of the M.D.A. chosen (mdaID).</summary>
    Private Sub loadPermitNames()
        Try
            Dim p As New permit
            cboPermitName.Items.Clear()
            For Each pn As permit In p.selectpermit(mdaID)
                cboPermitName.Items.Add(pn)
            Next
            ' DisplayMember and ValueMember are set after the items are added, so names show
            ' through PermitName.
            cboPermitName.DisplayMember = "PermitName"
            cboPermitName.ValueMember = "permitid"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboPermitMDA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPermitMDA.SelectedIndexChanged
        Dim mda As shippingagent = TryCast(cboPermitMDA.SelectedItem, shippingagent)
        If mda Is Nothing Then Exit Sub
        ' mdaID is set before loadPermitNames, which reads it.
        mdaID = mda.shippingagentid
        loadPermitNames()
    End Sub

    Private Sub cboPermitName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPermitName.SelectedIndexChanged, cboPermitName.SelectionChangeCommitted
        Dim pn As permit = TryCast(cboPermitName.SelectedItem, permit)
        If pn Is Nothing Then Exit Sub
        ' Both events are handled, so a commit and the index change may each run this, with the
        ' same result.
        permitNameID = pn.permitid
        txtPermitDetails.Text = pn.PermitDetails
    End Sub

    ''' <summary>
    ''' Only the exact text "APPROVED" enables the panel. btnAddMDA_Click uses the same test to
    ''' decide whether the permit date is stored.
    ''' </summary>
    Private Sub cboPermitStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPermitStatus.SelectedIndexChanged, cboPermitStatus.SelectionChangeCommitted
        ' Only an approved permit has a date and number.
        pnlPermit.Enabled = cboPermitStatus.Text = "APPROVED"
    End Sub

    Private Sub dtpDateApplied_CloseUp(sender As Object, e As EventArgs) Handles dtpDateApplied.CloseUp
        ' Applied dates later than today are pulled back to today.
        If dtpDateApplied.Value.Date > Now.Date Then dtpDateApplied.Value = Now.Date
    End Sub

    ''' <summary>
    ''' The full Value is compared here, including time of day.
    ''' </summary>
    Private Sub dtpPermitDate_CloseUp(sender As Object, e As EventArgs) Handles dtpPermitDate.CloseUp
        ' A permit is granted on or after the day it is applied for.
        If dtpPermitDate.Value < dtpDateApplied.Value Then dtpPermitDate.Value = dtpDateApplied.Value
    End Sub

    Private Sub btnAddMDAPermit_Click(sender As Object, e As EventArgs) Handles btnAddMDAPermit.Click
        ' The dialog is shown through its default instance, and the permit names reload for the
        ' current mdaID after it closes.
        UIAddMDAPermitName.ShowDialog()
        loadPermitNames()
    End Sub

    ''' <summary>The caption is the mode: Add leads to Save (a new permit), a picked permit is updated.</summary>
    Private Sub btnAddMDA_Click(sender As Object, e As EventArgs) Handles btnAddMDA.Click
        ' 0 means no shipment has been picked on the M.D.A. page.
        If NorrarixID_MDA = 0 Then
            MsgBox("Please select a shipment", vbInformation, "Permits")
            Exit Sub
        End If
        ' The first click, with the caption "&Add", only unlocks the panel and relabels the
        ' buttons. The save happens on the next click, when the caption is "&Save".
        If btnAddMDA.Text = "&Add" Then
            pnlMDA.Enabled = True
            btnAddMDA.Text = "&Save"
            btnExitMDA.Text = "&Cancel"
            Exit Sub
        End If
        ' Either a missing permit name (0) or an empty status stops the save.
        If permitNameID = 0 Or cboPermitStatus.Text = "" Then
            MsgBox("Please select the permit and its status", vbInformation, "Permits")
            Exit Sub
        End If
        Try
            Dim objPermit As New exportpermit
            objPermit.Permit = New permit(permitNameID)
            ' DateApplied keeps its time of day, while permitDate is cut to the date.
            objPermit.DateApplied = dtpDateApplied.Value
            objPermit.permitDescription = txtPermitDetails.Text
            objPermit.PermitStatus = cboPermitStatus.Text
            objPermit.permitDate = IIf(cboPermitStatus.Text = "APPROVED", dtpPermitDate.Value.Date, CDate("01-01-2001"))
            objPermit.permitNumber = txtPermitNo.Text
            objPermit.ImportShipment = New norrarix(NorrarixID_MDA)
            objPermit.Remarks = txtPermitRemarks.Text
            objPermit.Agency = New shippingagent
            objPermit.user = New User(ModMain.myuserid)
            objPermit.DeclarationNumber = txtDeclarationNo.Text
            objPermit.exportPermitID = ImportPermitID
            Dim saved As Boolean
            ' ImportPermitID 0 adds a new permit, and any other value edits the permit picked.
            ' cleanerMDA resets it to 0.
            If ImportPermitID = 0 Then
                saved = objPermit.addImportPermit()
            Else
                saved = objPermit.EditImportPermit()
            End If
            lblResults.Text = IIf(saved, "Save Successful", "Save Unsuccessful")
            worker.Start()
            ' lvMDA_Click reloads the house's permits, with sender and e passed through unchanged.
            lvMDA_Click(sender, e)
            ' The panel locks and the captions go back to Add and Exit, ready for the next permit.
            pnlMDA.Enabled = False
            btnAddMDA.Text = "&Add"
            btnExitMDA.Text = "E&xit"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDeleteMDA_Click(sender As Object, e As EventArgs) Handles btnDeleteMDA.Click
        ' Nothing happens until a permit has been picked.
        If ImportPermitID = 0 Then Exit Sub
        If MsgBox("Delete the permit selected?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Permits") = MsgBoxResult.No Then Exit Sub
        Dim objPermit As New exportpermit
        objPermit.exportPermitID = ImportPermitID
        ' deleteImportPermit returning 0 counts as failure, and any other number counts as
        ' success.
        lblResults.Text = IIf(objPermit.deleteImportPermit() = 0, "Delete Unsuccessful", "Delete Successful")
        worker.Start()
        lvMDA_Click(sender, e)
        btnDeleteMDA.Enabled = False
    End Sub

    Private Sub btnExitMDA_Click(sender As Object, e As EventArgs) Handles btnExitMDA.Click
        ' The Exit caption closes the form. In Save mode, the same button cancels: it clears the
        ' fields, locks the panel and resets the captions.
        If btnExitMDA.Text = "E&xit" Then
            Me.Close()
        Else
            cleanerMDA()
            pnlMDA.Enabled = False
            btnAddMDA.Text = "&Add"
            btnExitMDA.Text = "E&xit"
            btnDeleteMDA.Enabled = False
        End If
    End Sub

    ''' <summary>Records the UCR and supplier invoice of the house picked on the M.D.A. page.</summary>
    Private Sub btnMDASaveUCR_Click(sender As Object, e As EventArgs) Handles btnMDASaveUCR.Click
        If NorrarixID_MDA = 0 Then Exit Sub
        ' The UCR and supplier invoice are sent on a house built from NorrarixID_MDA alone.
        Dim house As New norrarix(NorrarixID_MDA)
        house.UCR = txtMDAUCR.Text
        house.SupplierInvoice = txtMDASupplierInvoice.Text
        lblResults.Text = IIf(house.AddHouseSupplierInvoiceUCR(), "Save Successful", "Save Unsuccessful")
        worker.Start()
    End Sub

    Private Sub lvMDA_KeyUp(sender As Object, e As KeyEventArgs) Handles lvMDA.KeyUp
        If e.KeyData = Keys.F5 Then loadShipmentNotDeliveredMDA()
        ' Up and Down rerun lvMDA_Click, so the keyboard selection loads like a click.
        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then lvMDA_Click(sender, e)
    End Sub

    Private Sub lvMDA_FormatRow(sender As Object, e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvMDA.FormatRow
        Try
            Dim pkg As package = e.Model
            ' Critical M.D.A. rows are drawn in red text.
            If pkg.norrarix.Critical Then e.Item.ForeColor = Color.Red
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvMDA_FormatCell(sender As Object, e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvMDA.FormatCell
        ' A house in port more than 7 days is marked red.
        Try
            ' Val reads the cell, so 8 days or more turns red and 7 does not.
            If e.Column.AspectName = "norrarix.DaysInPort" AndAlso Val(e.CellValue & "") > 7 Then e.SubItem.BackColor = Color.Red
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvPermits_FormatRow(sender As Object, e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvPermits.FormatRow
        Try
            Dim p As exportpermit = e.Model
            ' Statuses other than QUERIED and APPROVED keep the default color.
            If p.PermitStatus = "QUERIED" Then e.Item.ForeColor = Color.Red
            If p.PermitStatus = "APPROVED" Then e.Item.ForeColor = Color.Green
        Catch ex As Exception
        End Try
    End Sub
#End Region
End Class
