Partial Class UIExportContainerDetails
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIExportContainerDetails))
        Me.lvBookedContainers = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn38 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn39 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn40 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn41 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn42 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuBookings = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditShipmentDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.krNavContainer = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.krpageBookings = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnBookings = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnNewBooking = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnContainers = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.krPageOutSideContainers = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.pnlExaminationRelease = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkClient = New System.Windows.Forms.LinkLabel()
        Me.lvFHS = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.btnFHSCancel = New Stimulsoft.Controls.StiButton()
        Me.btnFHSAdd = New Stimulsoft.Controls.StiButton()
        Me.btnFHSDelete = New Stimulsoft.Controls.StiButton()
        Me.pnlRelMain = New System.Windows.Forms.Panel()
        Me.chkbxTransportToTerminal = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnVehicles = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.chkbxQuotationSent = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboPendingStatus = New Stimulsoft.Controls.StiComboBox()
        Me.txtPendingRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblRelExamSaveInfo = New System.Windows.Forms.Label()
        Me.lvPending = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuDeleteLog = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteContainerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteShipmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.krPageTerminalContainers = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonNavigator2 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage8 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvPermits = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn21 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn22 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn23 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn24 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn25 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lblResults = New System.Windows.Forms.Label()
        Me.btnDeleteMDA = New System.Windows.Forms.Button()
        Me.btnAddMDA = New System.Windows.Forms.Button()
        Me.btnExitMDA = New System.Windows.Forms.Button()
        Me.pnlMDA = New System.Windows.Forms.Panel()
        Me.lblPermitDateSatus = New System.Windows.Forms.Label()
        Me.btnAddMDAPermit = New System.Windows.Forms.Button()
        Me.pnlPermit = New System.Windows.Forms.Panel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpPermitDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtPermitNo = New System.Windows.Forms.TextBox()
        Me.cboPermitName = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDateApplied = New System.Windows.Forms.DateTimePicker()
        Me.txtPermitRemarks = New System.Windows.Forms.TextBox()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboPermitMDA = New Stimulsoft.Controls.StiComboBox()
        Me.lblCompanyCode = New System.Windows.Forms.Label()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDeclarationNo = New System.Windows.Forms.TextBox()
        Me.txtPermitDetails = New System.Windows.Forms.TextBox()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboPermitStatus = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPage4 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblBookingSaveResults = New System.Windows.Forms.Label()
        Me.lvBookingResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnDeleteBooking = New System.Windows.Forms.Button()
        Me.lblCompanyCodeBooking = New System.Windows.Forms.Label()
        Me.btnAddShiplineBooking = New System.Windows.Forms.Button()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnExitShiplineBooking = New System.Windows.Forms.Button()
        Me.pnlBookingmain = New System.Windows.Forms.Panel()
        Me.grpYardDates = New System.Windows.Forms.Panel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpGateOpen = New System.Windows.Forms.DateTimePicker()
        Me.dtpETD = New System.Windows.Forms.DateTimePicker()
        Me.dtpBookingCutOff = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpGateClose = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboMainClient = New Stimulsoft.Controls.StiComboBox()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboStatus = New Stimulsoft.Controls.StiComboBox()
        Me.btnDestination = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnNewCustomer = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnNewVessel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboDestination = New Stimulsoft.Controls.StiComboBox()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.btnNewShippingLine = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBookingNo = New System.Windows.Forms.TextBox()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboShippingline = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDateBooked = New System.Windows.Forms.DateTimePicker()
        Me.cboVessel = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.chkbxCheckAllAtTerminal = New System.Windows.Forms.CheckBox()
        Me.lblTerminalSaveResults = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblCur = New System.Windows.Forms.Label()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTerminal = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpEvacDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboPayments = New Stimulsoft.Controls.StiComboBox()
        Me.lvPaymentsMade = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn36 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn37 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuDeletePayment = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeletePaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.chkbxTerminalChargesPaid = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxEvacuatedToShipside = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxGateOpened = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTerminalContainerStatus = New Stimulsoft.Controls.StiComboBox()
        Me.txtTerminalContainerRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvTerminalStatus = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn20 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.btnTerminalUpdate = New Stimulsoft.Controls.StiButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lvTerminal = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn51 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn48 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn18 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn19 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.krPageShipside = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lvShipside = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn26 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn52 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn27 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn28 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn29 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn30 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn31 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn32 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn33 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn34 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn53 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxCheckAllAtShipside = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lvShipsideStatus = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn35 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.StiButton1 = New Stimulsoft.Controls.StiButton()
        Me.btnShpsideUpdate = New Stimulsoft.Controls.StiButton()
        Me.StiButton4 = New Stimulsoft.Controls.StiButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkbxReadyForBilling = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpShipsideETD = New System.Windows.Forms.DateTimePicker()
        Me.chkbxOBLGenerated = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxShippingLineChargesPaid = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxVesselDeparture = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxLoaded = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxClientInvoiceRaised = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboShipSideStatus = New Stimulsoft.Controls.StiComboBox()
        Me.txtShipSideRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblShipsideSaveResults = New System.Windows.Forms.Label()
        Me.krbtnShipped = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lvShipped = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn43 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn44 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn45 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn46 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn47 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn49 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn50 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lnkShipmentContDetails = New System.Windows.Forms.LinkLabel()
        Me.lnkBLInfo = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkConsigneeInfo = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkInfo = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.chkbxShowAll = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnCritical = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBL = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        CType(Me.lvBookedContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuBookings.SuspendLayout()
        CType(Me.krNavContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krNavContainer.SuspendLayout()
        CType(Me.krpageBookings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpageBookings.SuspendLayout()
        CType(Me.krPageOutSideContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageOutSideContainers.SuspendLayout()
        CType(Me.pnlExaminationRelease, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlExaminationRelease.SuspendLayout()
        CType(Me.lvFHS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRelMain.SuspendLayout()
        CType(Me.lvPending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuDeleteLog.SuspendLayout()
        CType(Me.krPageTerminalContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageTerminalContainers.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator2.SuspendLayout()
        CType(Me.KryptonPage8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage8.SuspendLayout()
        CType(Me.lvPermits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMDA.SuspendLayout()
        Me.pnlPermit.SuspendLayout()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage4.SuspendLayout()
        Me.pnlBookingmain.SuspendLayout()
        Me.grpYardDates.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.lvPaymentsMade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuDeletePayment.SuspendLayout()
        CType(Me.lvTerminalStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvTerminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krPageShipside, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageShipside.SuspendLayout()
        CType(Me.lvShipside, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.lvShipsideStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.krbtnShipped, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krbtnShipped.SuspendLayout()
        CType(Me.lvShipped, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvBookedContainers
        '
        Me.lvBookedContainers.AllColumns.Add(Me.OlvColumn38)
        Me.lvBookedContainers.AllColumns.Add(Me.OlvColumn39)
        Me.lvBookedContainers.AllColumns.Add(Me.OlvColumn40)
        Me.lvBookedContainers.AllColumns.Add(Me.OlvColumn41)
        Me.lvBookedContainers.AllColumns.Add(Me.OlvColumn42)
        Me.lvBookedContainers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvBookedContainers.CellEditUseWholeCell = False
        Me.lvBookedContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn38, Me.OlvColumn39, Me.OlvColumn40, Me.OlvColumn41, Me.OlvColumn42})
        Me.lvBookedContainers.ContextMenuStrip = Me.cmuBookings
        Me.lvBookedContainers.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBookedContainers.FullRowSelect = True
        Me.lvBookedContainers.GridLines = True
        Me.lvBookedContainers.HideSelection = False
        Me.lvBookedContainers.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvBookedContainers.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvBookedContainers.Location = New System.Drawing.Point(3, 3)
        Me.lvBookedContainers.MultiSelect = False
        Me.lvBookedContainers.Name = "lvBookedContainers"
        Me.lvBookedContainers.Size = New System.Drawing.Size(1035, 465)
        Me.lvBookedContainers.TabIndex = 0
        Me.lvBookedContainers.UseCompatibleStateImageBehavior = False
        Me.lvBookedContainers.View = System.Windows.Forms.View.Details
        '
        'OlvColumn38
        '
        Me.OlvColumn38.AspectName = "Customer.name"
        Me.OlvColumn38.Text = "EXPORTER"
        Me.OlvColumn38.Width = 250
        '
        'OlvColumn39
        '
        Me.OlvColumn39.AspectName = "Billoflading"
        Me.OlvColumn39.Text = "REFERENCE"
        Me.OlvColumn39.Width = 120
        '
        'OlvColumn40
        '
        Me.OlvColumn40.AspectName = "LogDate"
        Me.OlvColumn40.Text = "DATE"
        Me.OlvColumn40.Width = 100
        '
        'OlvColumn41
        '
        Me.OlvColumn41.AspectName = "Destinationlocation.destinationName"
        Me.OlvColumn41.Text = "DESTINATION"
        Me.OlvColumn41.Width = 120
        '
        'OlvColumn42
        '
        Me.OlvColumn42.AspectName = "PackageDescription"
        Me.OlvColumn42.Text = "PACKAGE DESCRIPTION"
        Me.OlvColumn42.Width = 300
        '
        'cmuBookings
        '
        Me.cmuBookings.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuBookings.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditShipmentDetailsToolStripMenuItem})
        Me.cmuBookings.Name = "cmuBookings"
        Me.cmuBookings.Size = New System.Drawing.Size(187, 26)
        '
        'EditShipmentDetailsToolStripMenuItem
        '
        Me.EditShipmentDetailsToolStripMenuItem.Name = "EditShipmentDetailsToolStripMenuItem"
        Me.EditShipmentDetailsToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.EditShipmentDetailsToolStripMenuItem.Text = "Edit Shipment Details"
        '
        'krNavContainer
        '
        Me.krNavContainer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.krNavContainer.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.krNavContainer.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.krNavContainer.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.krNavContainer.Location = New System.Drawing.Point(1, 36)
        Me.krNavContainer.Name = "krNavContainer"
        Me.krNavContainer.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.krNavContainer.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.krNavContainer.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonCustom1
        Me.krNavContainer.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krpageBookings, Me.krPageOutSideContainers, Me.krPageTerminalContainers, Me.krPageShipside, Me.krbtnShipped})
        Me.krNavContainer.SelectedIndex = 4
        Me.krNavContainer.Size = New System.Drawing.Size(1046, 600)
        Me.krNavContainer.TabIndex = 1
        Me.krNavContainer.Text = "KryptonNavigator1"
        '
        'krpageBookings
        '
        Me.krpageBookings.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageBookings.Controls.Add(Me.btnBookings)
        Me.krpageBookings.Controls.Add(Me.btnNewBooking)
        Me.krpageBookings.Controls.Add(Me.btnContainers)
        Me.krpageBookings.Controls.Add(Me.lvBookedContainers)
        Me.krpageBookings.Flags = 65534
        Me.krpageBookings.LastVisibleSet = True
        Me.krpageBookings.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageBookings.Name = "krpageBookings"
        Me.krpageBookings.Size = New System.Drawing.Size(1044, 571)
        Me.krpageBookings.Text = "BOOKINGS NOT IN ANY YARD"
        Me.krpageBookings.ToolTipTitle = "Page ToolTip"
        Me.krpageBookings.UniqueName = "45CC5AE1A597472887BC631500C1069F"
        '
        'btnBookings
        '
        Me.btnBookings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBookings.Location = New System.Drawing.Point(451, 492)
        Me.btnBookings.Name = "btnBookings"
        Me.btnBookings.Size = New System.Drawing.Size(258, 49)
        Me.btnBookings.TabIndex = 158
        Me.btnBookings.Values.Text = "Container Booking List (Assign Yard)..."
        '
        'btnNewBooking
        '
        Me.btnNewBooking.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNewBooking.Location = New System.Drawing.Point(5, 491)
        Me.btnNewBooking.Name = "btnNewBooking"
        Me.btnNewBooking.Size = New System.Drawing.Size(116, 52)
        Me.btnNewBooking.TabIndex = 106
        Me.btnNewBooking.Values.Text = "New Booking"
        '
        'btnContainers
        '
        Me.btnContainers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnContainers.Location = New System.Drawing.Point(146, 492)
        Me.btnContainers.Name = "btnContainers"
        Me.btnContainers.Size = New System.Drawing.Size(211, 51)
        Me.btnContainers.TabIndex = 105
        Me.btnContainers.Values.Text = "Add Containers to Booking"
        '
        'krPageOutSideContainers
        '
        Me.krPageOutSideContainers.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageOutSideContainers.Controls.Add(Me.pnlExaminationRelease)
        Me.krPageOutSideContainers.Controls.Add(Me.lvPending)
        Me.krPageOutSideContainers.Flags = 65534
        Me.krPageOutSideContainers.LastVisibleSet = True
        Me.krPageOutSideContainers.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageOutSideContainers.Name = "krPageOutSideContainers"
        Me.krPageOutSideContainers.Size = New System.Drawing.Size(1044, 571)
        Me.krPageOutSideContainers.Text = "OUTSIDE TERMINAL CARGO"
        Me.krPageOutSideContainers.ToolTipTitle = "Page ToolTip"
        Me.krPageOutSideContainers.UniqueName = "03520E7BAE344A7CD19777ADB1661C4E"
        '
        'pnlExaminationRelease
        '
        Me.pnlExaminationRelease.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlExaminationRelease.Controls.Add(Me.lnkClient)
        Me.pnlExaminationRelease.Controls.Add(Me.lvFHS)
        Me.pnlExaminationRelease.Controls.Add(Me.btnFHSCancel)
        Me.pnlExaminationRelease.Controls.Add(Me.btnFHSAdd)
        Me.pnlExaminationRelease.Controls.Add(Me.btnFHSDelete)
        Me.pnlExaminationRelease.Controls.Add(Me.pnlRelMain)
        Me.pnlExaminationRelease.Controls.Add(Me.lblRelExamSaveInfo)
        Me.pnlExaminationRelease.Location = New System.Drawing.Point(2, 391)
        Me.pnlExaminationRelease.Name = "pnlExaminationRelease"
        Me.pnlExaminationRelease.Size = New System.Drawing.Size(1038, 177)
        Me.pnlExaminationRelease.TabIndex = 130
        '
        'lnkClient
        '
        Me.lnkClient.AutoSize = True
        Me.lnkClient.BackColor = System.Drawing.Color.Transparent
        Me.lnkClient.Location = New System.Drawing.Point(991, 77)
        Me.lnkClient.Name = "lnkClient"
        Me.lnkClient.Size = New System.Drawing.Size(33, 13)
        Me.lnkClient.TabIndex = 181
        Me.lnkClient.TabStop = True
        Me.lnkClient.Text = "Client"
        '
        'lvFHS
        '
        Me.lvFHS.AllColumns.Add(Me.OlvColumn8)
        Me.lvFHS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvFHS.CellEditUseWholeCell = False
        Me.lvFHS.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn8})
        Me.lvFHS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvFHS.FullRowSelect = True
        Me.lvFHS.GridLines = True
        Me.lvFHS.HideSelection = False
        Me.lvFHS.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvFHS.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvFHS.Location = New System.Drawing.Point(755, 4)
        Me.lvFHS.Name = "lvFHS"
        Me.lvFHS.ShowGroups = False
        Me.lvFHS.Size = New System.Drawing.Size(280, 57)
        Me.lvFHS.TabIndex = 106
        Me.lvFHS.UseCompatibleStateImageBehavior = False
        Me.lvFHS.View = System.Windows.Forms.View.Details
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "DateUpdated"
        Me.OlvColumn8.AspectToStringFormat = "{0:D}"
        Me.OlvColumn8.Text = "Date Updated"
        Me.OlvColumn8.Width = 191
        '
        'btnFHSCancel
        '
        Me.btnFHSCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnFHSCancel.Image = Nothing
        Me.btnFHSCancel.Location = New System.Drawing.Point(961, 104)
        Me.btnFHSCancel.Name = "btnFHSCancel"
        Me.btnFHSCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnFHSCancel.TabIndex = 105
        Me.btnFHSCancel.Text = "&Cancel"
        Me.btnFHSCancel.UseVisualStyleBackColor = True
        Me.btnFHSCancel.Visible = False
        '
        'btnFHSAdd
        '
        Me.btnFHSAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnFHSAdd.Enabled = False
        Me.btnFHSAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFHSAdd.Image = Nothing
        Me.btnFHSAdd.Location = New System.Drawing.Point(755, 89)
        Me.btnFHSAdd.Name = "btnFHSAdd"
        Me.btnFHSAdd.Size = New System.Drawing.Size(108, 67)
        Me.btnFHSAdd.TabIndex = 103
        Me.btnFHSAdd.Text = "&Update"
        Me.btnFHSAdd.UseVisualStyleBackColor = True
        '
        'btnFHSDelete
        '
        Me.btnFHSDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnFHSDelete.Enabled = False
        Me.btnFHSDelete.Image = Nothing
        Me.btnFHSDelete.Location = New System.Drawing.Point(878, 104)
        Me.btnFHSDelete.Name = "btnFHSDelete"
        Me.btnFHSDelete.Size = New System.Drawing.Size(68, 29)
        Me.btnFHSDelete.TabIndex = 104
        Me.btnFHSDelete.Text = "&Delete"
        Me.btnFHSDelete.UseVisualStyleBackColor = True
        Me.btnFHSDelete.Visible = False
        '
        'pnlRelMain
        '
        Me.pnlRelMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlRelMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRelMain.Controls.Add(Me.chkbxTransportToTerminal)
        Me.pnlRelMain.Controls.Add(Me.btnVehicles)
        Me.pnlRelMain.Controls.Add(Me.chkbxQuotationSent)
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel1)
        Me.pnlRelMain.Controls.Add(Me.cboPendingStatus)
        Me.pnlRelMain.Controls.Add(Me.txtPendingRemarks)
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel34)
        Me.pnlRelMain.Location = New System.Drawing.Point(3, 3)
        Me.pnlRelMain.Name = "pnlRelMain"
        Me.pnlRelMain.Size = New System.Drawing.Size(741, 170)
        Me.pnlRelMain.TabIndex = 102
        '
        'chkbxTransportToTerminal
        '
        Me.chkbxTransportToTerminal.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxTransportToTerminal.Location = New System.Drawing.Point(524, 25)
        Me.chkbxTransportToTerminal.Name = "chkbxTransportToTerminal"
        Me.chkbxTransportToTerminal.Size = New System.Drawing.Size(141, 20)
        Me.chkbxTransportToTerminal.TabIndex = 196
        Me.chkbxTransportToTerminal.Text = "Transport to Terminal"
        Me.chkbxTransportToTerminal.Values.Text = "Transport to Terminal"
        '
        'btnVehicles
        '
        Me.btnVehicles.Enabled = False
        Me.btnVehicles.Location = New System.Drawing.Point(471, 79)
        Me.btnVehicles.Name = "btnVehicles"
        Me.btnVehicles.Size = New System.Drawing.Size(245, 54)
        Me.btnVehicles.TabIndex = 195
        Me.btnVehicles.Values.Text = "Select Vehicle && Terminal && Date"
        '
        'chkbxQuotationSent
        '
        Me.chkbxQuotationSent.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxQuotationSent.Location = New System.Drawing.Point(113, 56)
        Me.chkbxQuotationSent.Name = "chkbxQuotationSent"
        Me.chkbxQuotationSent.Size = New System.Drawing.Size(107, 20)
        Me.chkbxQuotationSent.TabIndex = 187
        Me.chkbxQuotationSent.Text = "Quotation Sent"
        Me.chkbxQuotationSent.Values.Text = "Quotation Sent"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(4, 24)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(103, 20)
        Me.KryptonLabel1.TabIndex = 179
        Me.KryptonLabel1.Values.Text = "Container Status:"
        '
        'cboPendingStatus
        '
        Me.cboPendingStatus.FormattingEnabled = True
        Me.cboPendingStatus.Items.AddRange(New Object() {"AWAITING VESSEL", "CLEARED BY COMPANY", "PENDING RELEASE"})
        Me.cboPendingStatus.Location = New System.Drawing.Point(113, 24)
        Me.cboPendingStatus.Name = "cboPendingStatus"
        Me.cboPendingStatus.Size = New System.Drawing.Size(289, 21)
        Me.cboPendingStatus.Sorted = True
        Me.cboPendingStatus.TabIndex = 178
        '
        'txtPendingRemarks
        '
        Me.txtPendingRemarks.Location = New System.Drawing.Point(113, 85)
        Me.txtPendingRemarks.Multiline = True
        Me.txtPendingRemarks.Name = "txtPendingRemarks"
        Me.txtPendingRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPendingRemarks.Size = New System.Drawing.Size(289, 44)
        Me.txtPendingRemarks.TabIndex = 16
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Location = New System.Drawing.Point(47, 86)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel34.TabIndex = 13
        Me.KryptonLabel34.Values.Text = "Remarks:"
        '
        'lblRelExamSaveInfo
        '
        Me.lblRelExamSaveInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblRelExamSaveInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelExamSaveInfo.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblRelExamSaveInfo.Location = New System.Drawing.Point(750, 148)
        Me.lblRelExamSaveInfo.Name = "lblRelExamSaveInfo"
        Me.lblRelExamSaveInfo.Size = New System.Drawing.Size(232, 26)
        Me.lblRelExamSaveInfo.TabIndex = 96
        '
        'lvPending
        '
        Me.lvPending.AllColumns.Add(Me.OlvColumn2)
        Me.lvPending.AllColumns.Add(Me.OlvColumn9)
        Me.lvPending.AllColumns.Add(Me.OlvColumn5)
        Me.lvPending.AllColumns.Add(Me.OlvColumn1)
        Me.lvPending.AllColumns.Add(Me.OlvColumn3)
        Me.lvPending.AllColumns.Add(Me.OlvColumn4)
        Me.lvPending.AllColumns.Add(Me.OlvColumn6)
        Me.lvPending.AllColumns.Add(Me.OlvColumn7)
        Me.lvPending.AllColumns.Add(Me.OlvColumn10)
        Me.lvPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvPending.CellEditUseWholeCell = False
        Me.lvPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn9, Me.OlvColumn5, Me.OlvColumn1, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn10})
        Me.lvPending.ContextMenuStrip = Me.cmuDeleteLog
        Me.lvPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPending.FullRowSelect = True
        Me.lvPending.GridLines = True
        Me.lvPending.HideSelection = False
        Me.lvPending.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPending.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPending.Location = New System.Drawing.Point(3, 3)
        Me.lvPending.Name = "lvPending"
        Me.lvPending.ShowGroups = False
        Me.lvPending.Size = New System.Drawing.Size(1039, 382)
        Me.lvPending.TabIndex = 129
        Me.lvPending.UseCompatibleStateImageBehavior = False
        Me.lvPending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "norrarix.consignee.name"
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "SHIPPER"
        Me.OlvColumn2.Width = 218
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "norrarix.oceanmaster.bookingnumber"
        Me.OlvColumn9.Text = "BOOKING #"
        Me.OlvColumn9.Width = 99
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn5.IsEditable = False
        Me.OlvColumn5.Text = "CONTAINERS"
        Me.OlvColumn5.Width = 116
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "norrarix.oceanmaster.ShipmentContainer.containerNumber"
        Me.OlvColumn1.Text = "CONTNER #"
        Me.OlvColumn1.Width = 138
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "norrarix.oceanmaster.ShipmentContainer.containerType"
        Me.OlvColumn3.IsEditable = False
        Me.OlvColumn3.Text = "CNT SIZE"
        Me.OlvColumn3.Width = 83
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "norrarix.oceanmaster.ShipmentContainer.containerStatus"
        Me.OlvColumn4.IsEditable = False
        Me.OlvColumn4.Text = "CNT. STATUS"
        Me.OlvColumn4.Width = 151
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "norrarix.oceanmaster.sailingdate"
        Me.OlvColumn6.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn6.IsEditable = False
        Me.OlvColumn6.Text = "ETD"
        Me.OlvColumn6.Width = 140
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "norrarix.oceanmaster.mastervessel.name"
        Me.OlvColumn7.IsEditable = False
        Me.OlvColumn7.Text = "VESSEL"
        Me.OlvColumn7.Width = 84
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "norrarix.oceanmaster.ShipmentContainer.YardContainer.Yard.name"
        Me.OlvColumn10.Text = "LOCATION"
        Me.OlvColumn10.Width = 150
        '
        'cmuDeleteLog
        '
        Me.cmuDeleteLog.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuDeleteLog.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteContainerToolStripMenuItem, Me.DeleteShipmentToolStripMenuItem})
        Me.cmuDeleteLog.Name = "cmuDeleteLog"
        Me.cmuDeleteLog.Size = New System.Drawing.Size(163, 48)
        '
        'DeleteContainerToolStripMenuItem
        '
        Me.DeleteContainerToolStripMenuItem.Name = "DeleteContainerToolStripMenuItem"
        Me.DeleteContainerToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.DeleteContainerToolStripMenuItem.Text = "Delete Container"
        '
        'DeleteShipmentToolStripMenuItem
        '
        Me.DeleteShipmentToolStripMenuItem.Name = "DeleteShipmentToolStripMenuItem"
        Me.DeleteShipmentToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.DeleteShipmentToolStripMenuItem.Text = "Delete Shipment"
        '
        'krPageTerminalContainers
        '
        Me.krPageTerminalContainers.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageTerminalContainers.Controls.Add(Me.KryptonPanel1)
        Me.krPageTerminalContainers.Controls.Add(Me.lvTerminal)
        Me.krPageTerminalContainers.Flags = 65534
        Me.krPageTerminalContainers.LastVisibleSet = True
        Me.krPageTerminalContainers.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageTerminalContainers.Name = "krPageTerminalContainers"
        Me.krPageTerminalContainers.Size = New System.Drawing.Size(1044, 571)
        Me.krPageTerminalContainers.Text = "TERMINAL SHIPMENT / BOOKINGS"
        Me.krPageTerminalContainers.ToolTipTitle = "Transport Booking and Termnal Containers"
        Me.krPageTerminalContainers.UniqueName = "60F6D0D747CB4719748A471DE1FD1C00"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.KryptonNavigator2)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Location = New System.Drawing.Point(3, 311)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(1038, 255)
        Me.KryptonPanel1.TabIndex = 131
        '
        'KryptonNavigator2
        '
        Me.KryptonNavigator2.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator2.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonNavigator2.Name = "KryptonNavigator2"
        Me.KryptonNavigator2.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.HeaderBarCheckButtonGroup
        Me.KryptonNavigator2.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundCustom1
        Me.KryptonNavigator2.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage8, Me.KryptonPage4, Me.KryptonPage2})
        Me.KryptonNavigator2.SelectedIndex = 1
        Me.KryptonNavigator2.Size = New System.Drawing.Size(1038, 255)
        Me.KryptonNavigator2.TabIndex = 182
        Me.KryptonNavigator2.Text = "KryptonNavigator2"
        '
        'KryptonPage8
        '
        Me.KryptonPage8.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage8.Controls.Add(Me.KryptonLabel23)
        Me.KryptonPage8.Controls.Add(Me.KryptonLabel26)
        Me.KryptonPage8.Controls.Add(Me.KryptonLabel25)
        Me.KryptonPage8.Controls.Add(Me.lvPermits)
        Me.KryptonPage8.Controls.Add(Me.lblResults)
        Me.KryptonPage8.Controls.Add(Me.btnDeleteMDA)
        Me.KryptonPage8.Controls.Add(Me.btnAddMDA)
        Me.KryptonPage8.Controls.Add(Me.btnExitMDA)
        Me.KryptonPage8.Controls.Add(Me.pnlMDA)
        Me.KryptonPage8.Flags = 65534
        Me.KryptonPage8.LastVisibleSet = True
        Me.KryptonPage8.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage8.Name = "KryptonPage8"
        Me.KryptonPage8.Size = New System.Drawing.Size(1036, 222)
        Me.KryptonPage8.Text = "MDAs DOCS / PERMITS"
        Me.KryptonPage8.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage8.UniqueName = "6812E6B8B6D248425894461B0B0D5DCE"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel23.Location = New System.Drawing.Point(765, 198)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(89, 16)
        Me.KryptonLabel23.StateCommon.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonLabel23.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel23.TabIndex = 191
        Me.KryptonLabel23.Values.Text = "Permit Queried"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel26.Location = New System.Drawing.Point(673, 199)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(60, 16)
        Me.KryptonLabel26.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel26.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.StateNormal.ShortText.Color1 = System.Drawing.Color.Green
        Me.KryptonLabel26.TabIndex = 189
        Me.KryptonLabel26.Values.Text = "Approved"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel25.Location = New System.Drawing.Point(588, 199)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(53, 16)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 190
        Me.KryptonLabel25.Values.Text = "Pending"
        '
        'lvPermits
        '
        Me.lvPermits.AllColumns.Add(Me.OlvColumn21)
        Me.lvPermits.AllColumns.Add(Me.OlvColumn22)
        Me.lvPermits.AllColumns.Add(Me.OlvColumn23)
        Me.lvPermits.AllColumns.Add(Me.OlvColumn24)
        Me.lvPermits.AllColumns.Add(Me.OlvColumn25)
        Me.lvPermits.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPermits.CellEditUseWholeCell = False
        Me.lvPermits.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn21, Me.OlvColumn22, Me.OlvColumn23, Me.OlvColumn24, Me.OlvColumn25})
        Me.lvPermits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPermits.FullRowSelect = True
        Me.lvPermits.GridLines = True
        Me.lvPermits.HideSelection = False
        Me.lvPermits.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPermits.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPermits.Location = New System.Drawing.Point(592, 15)
        Me.lvPermits.MultiSelect = False
        Me.lvPermits.Name = "lvPermits"
        Me.lvPermits.Size = New System.Drawing.Size(439, 126)
        Me.lvPermits.TabIndex = 188
        Me.lvPermits.UseCompatibleStateImageBehavior = False
        Me.lvPermits.View = System.Windows.Forms.View.Details
        '
        'OlvColumn21
        '
        Me.OlvColumn21.AspectName = "PermitStatus"
        Me.OlvColumn21.IsVisible = False
        Me.OlvColumn21.Text = ""
        Me.OlvColumn21.Width = 0
        '
        'OlvColumn22
        '
        Me.OlvColumn22.AspectName = "Permit.PermitName"
        Me.OlvColumn22.Text = "Permit"
        Me.OlvColumn22.Width = 122
        '
        'OlvColumn23
        '
        Me.OlvColumn23.AspectName = "DateApplied"
        Me.OlvColumn23.AspectToStringFormat = "{0:ddd, MMM d, yyyy}"
        Me.OlvColumn23.Text = "Date Applied"
        Me.OlvColumn23.Width = 113
        '
        'OlvColumn24
        '
        Me.OlvColumn24.AspectName = "permitDate"
        Me.OlvColumn24.AspectToStringFormat = "{0:ddd, MMM d, yyyy}"
        Me.OlvColumn24.Text = "Permit Date"
        Me.OlvColumn24.Width = 100
        '
        'OlvColumn25
        '
        Me.OlvColumn25.AspectName = "permitNumber"
        Me.OlvColumn25.Text = "Number"
        '
        'lblResults
        '
        Me.lblResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblResults.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResults.Location = New System.Drawing.Point(924, 135)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(96, 58)
        Me.lblResults.TabIndex = 187
        '
        'btnDeleteMDA
        '
        Me.btnDeleteMDA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteMDA.Enabled = False
        Me.btnDeleteMDA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteMDA.Location = New System.Drawing.Point(684, 154)
        Me.btnDeleteMDA.Name = "btnDeleteMDA"
        Me.btnDeleteMDA.Size = New System.Drawing.Size(77, 31)
        Me.btnDeleteMDA.TabIndex = 185
        Me.btnDeleteMDA.Text = "&Delete"
        Me.btnDeleteMDA.UseVisualStyleBackColor = True
        '
        'btnAddMDA
        '
        Me.btnAddMDA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddMDA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddMDA.Location = New System.Drawing.Point(592, 153)
        Me.btnAddMDA.Name = "btnAddMDA"
        Me.btnAddMDA.Size = New System.Drawing.Size(75, 31)
        Me.btnAddMDA.TabIndex = 184
        Me.btnAddMDA.Text = "&Add"
        Me.btnAddMDA.UseVisualStyleBackColor = True
        '
        'btnExitMDA
        '
        Me.btnExitMDA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExitMDA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitMDA.Location = New System.Drawing.Point(787, 153)
        Me.btnExitMDA.Name = "btnExitMDA"
        Me.btnExitMDA.Size = New System.Drawing.Size(75, 31)
        Me.btnExitMDA.TabIndex = 186
        Me.btnExitMDA.Text = "E&xit"
        Me.btnExitMDA.UseVisualStyleBackColor = True
        '
        'pnlMDA
        '
        Me.pnlMDA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMDA.BackColor = System.Drawing.Color.White
        Me.pnlMDA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMDA.Controls.Add(Me.lblPermitDateSatus)
        Me.pnlMDA.Controls.Add(Me.btnAddMDAPermit)
        Me.pnlMDA.Controls.Add(Me.pnlPermit)
        Me.pnlMDA.Controls.Add(Me.cboPermitName)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel13)
        Me.pnlMDA.Controls.Add(Me.dtpDateApplied)
        Me.pnlMDA.Controls.Add(Me.txtPermitRemarks)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel20)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel6)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel12)
        Me.pnlMDA.Controls.Add(Me.cboPermitMDA)
        Me.pnlMDA.Controls.Add(Me.lblCompanyCode)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel7)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel5)
        Me.pnlMDA.Controls.Add(Me.txtDeclarationNo)
        Me.pnlMDA.Controls.Add(Me.txtPermitDetails)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel8)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel9)
        Me.pnlMDA.Controls.Add(Me.cboPermitStatus)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel17)
        Me.pnlMDA.Enabled = False
        Me.pnlMDA.Location = New System.Drawing.Point(8, 8)
        Me.pnlMDA.Name = "pnlMDA"
        Me.pnlMDA.Size = New System.Drawing.Size(540, 211)
        Me.pnlMDA.TabIndex = 2
        '
        'lblPermitDateSatus
        '
        Me.lblPermitDateSatus.AutoSize = True
        Me.lblPermitDateSatus.ForeColor = System.Drawing.Color.Red
        Me.lblPermitDateSatus.Location = New System.Drawing.Point(384, 63)
        Me.lblPermitDateSatus.Name = "lblPermitDateSatus"
        Me.lblPermitDateSatus.Size = New System.Drawing.Size(13, 13)
        Me.lblPermitDateSatus.TabIndex = 188
        Me.lblPermitDateSatus.Text = ".."
        '
        'btnAddMDAPermit
        '
        Me.btnAddMDAPermit.Location = New System.Drawing.Point(252, 102)
        Me.btnAddMDAPermit.Name = "btnAddMDAPermit"
        Me.btnAddMDAPermit.Size = New System.Drawing.Size(20, 23)
        Me.btnAddMDAPermit.TabIndex = 187
        Me.btnAddMDAPermit.Text = "+"
        Me.btnAddMDAPermit.UseVisualStyleBackColor = True
        '
        'pnlPermit
        '
        Me.pnlPermit.Controls.Add(Me.KryptonLabel10)
        Me.pnlPermit.Controls.Add(Me.dtpPermitDate)
        Me.pnlPermit.Controls.Add(Me.KryptonLabel11)
        Me.pnlPermit.Controls.Add(Me.txtPermitNo)
        Me.pnlPermit.Location = New System.Drawing.Point(276, 141)
        Me.pnlPermit.Name = "pnlPermit"
        Me.pnlPermit.Size = New System.Drawing.Size(259, 60)
        Me.pnlPermit.TabIndex = 186
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(20, 5)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel10.TabIndex = 158
        Me.KryptonLabel10.Values.Text = "Permit Date:"
        '
        'dtpPermitDate
        '
        Me.dtpPermitDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPermitDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPermitDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPermitDate.Location = New System.Drawing.Point(104, 5)
        Me.dtpPermitDate.Name = "dtpPermitDate"
        Me.dtpPermitDate.Size = New System.Drawing.Size(151, 20)
        Me.dtpPermitDate.TabIndex = 8
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(4, 35)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel11.TabIndex = 158
        Me.KryptonLabel11.Values.Text = "Permit Number:"
        '
        'txtPermitNo
        '
        Me.txtPermitNo.Location = New System.Drawing.Point(103, 35)
        Me.txtPermitNo.Name = "txtPermitNo"
        Me.txtPermitNo.Size = New System.Drawing.Size(150, 20)
        Me.txtPermitNo.TabIndex = 1
        '
        'cboPermitName
        '
        Me.cboPermitName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPermitName.FormattingEnabled = True
        Me.cboPermitName.Location = New System.Drawing.Point(93, 102)
        Me.cboPermitName.Name = "cboPermitName"
        Me.cboPermitName.Size = New System.Drawing.Size(152, 21)
        Me.cboPermitName.Sorted = True
        Me.cboPermitName.TabIndex = 185
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(4, 40)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel13.TabIndex = 184
        Me.KryptonLabel13.Values.Text = "Date Applied:"
        '
        'dtpDateApplied
        '
        Me.dtpDateApplied.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateApplied.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateApplied.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateApplied.Location = New System.Drawing.Point(94, 40)
        Me.dtpDateApplied.Name = "dtpDateApplied"
        Me.dtpDateApplied.Size = New System.Drawing.Size(151, 20)
        Me.dtpDateApplied.TabIndex = 183
        '
        'txtPermitRemarks
        '
        Me.txtPermitRemarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPermitRemarks.Location = New System.Drawing.Point(376, 80)
        Me.txtPermitRemarks.Multiline = True
        Me.txtPermitRemarks.Name = "txtPermitRemarks"
        Me.txtPermitRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPermitRemarks.Size = New System.Drawing.Size(151, 53)
        Me.txtPermitRemarks.TabIndex = 181
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(321, 110)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel20.TabIndex = 182
        Me.KryptonLabel20.Values.Text = " Issues:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(305, 81)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel6.TabIndex = 182
        Me.KryptonLabel6.Values.Text = "Remarks /"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(41, 74)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel12.TabIndex = 180
        Me.KryptonLabel12.Values.Text = "M.D.A:"
        '
        'cboPermitMDA
        '
        Me.cboPermitMDA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPermitMDA.FormattingEnabled = True
        Me.cboPermitMDA.Location = New System.Drawing.Point(92, 73)
        Me.cboPermitMDA.Name = "cboPermitMDA"
        Me.cboPermitMDA.Size = New System.Drawing.Size(152, 21)
        Me.cboPermitMDA.Sorted = True
        Me.cboPermitMDA.TabIndex = 179
        '
        'lblCompanyCode
        '
        Me.lblCompanyCode.AutoSize = True
        Me.lblCompanyCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyCode.ForeColor = System.Drawing.Color.Red
        Me.lblCompanyCode.Location = New System.Drawing.Point(109, 6)
        Me.lblCompanyCode.Name = "lblCompanyCode"
        Me.lblCompanyCode.Size = New System.Drawing.Size(10, 16)
        Me.lblCompanyCode.TabIndex = 178
        Me.lblCompanyCode.Text = "."
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel7.TabIndex = 177
        Me.KryptonLabel7.Values.Text = "Company Code:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(4, 98)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(85, 20)
        Me.KryptonLabel5.TabIndex = 176
        Me.KryptonLabel5.Values.Text = "Permit Name:"
        '
        'txtDeclarationNo
        '
        Me.txtDeclarationNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDeclarationNo.Location = New System.Drawing.Point(380, 4)
        Me.txtDeclarationNo.Name = "txtDeclarationNo"
        Me.txtDeclarationNo.Size = New System.Drawing.Size(151, 20)
        Me.txtDeclarationNo.TabIndex = 172
        '
        'txtPermitDetails
        '
        Me.txtPermitDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPermitDetails.Location = New System.Drawing.Point(93, 131)
        Me.txtPermitDetails.Multiline = True
        Me.txtPermitDetails.Name = "txtPermitDetails"
        Me.txtPermitDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPermitDetails.Size = New System.Drawing.Size(151, 66)
        Me.txtPermitDetails.TabIndex = 10
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(38, 131)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel8.TabIndex = 168
        Me.KryptonLabel8.Values.Text = "Details:"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(328, 37)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel9.TabIndex = 168
        Me.KryptonLabel9.Values.Text = "Status:"
        '
        'cboPermitStatus
        '
        Me.cboPermitStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPermitStatus.FormattingEnabled = True
        Me.cboPermitStatus.Items.AddRange(New Object() {"APPROVED", "PENDING", "QUERIED"})
        Me.cboPermitStatus.Location = New System.Drawing.Point(379, 36)
        Me.cboPermitStatus.Name = "cboPermitStatus"
        Me.cboPermitStatus.Size = New System.Drawing.Size(152, 21)
        Me.cboPermitStatus.Sorted = True
        Me.cboPermitStatus.TabIndex = 9
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(280, 5)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel17.TabIndex = 158
        Me.KryptonLabel17.Values.Text = "Declaration No.:"
        '
        'KryptonPage4
        '
        Me.KryptonPage4.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage4.Controls.Add(Me.Label2)
        Me.KryptonPage4.Controls.Add(Me.lblBookingSaveResults)
        Me.KryptonPage4.Controls.Add(Me.lvBookingResults)
        Me.KryptonPage4.Controls.Add(Me.btnDeleteBooking)
        Me.KryptonPage4.Controls.Add(Me.lblCompanyCodeBooking)
        Me.KryptonPage4.Controls.Add(Me.btnAddShiplineBooking)
        Me.KryptonPage4.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPage4.Controls.Add(Me.btnExitShiplineBooking)
        Me.KryptonPage4.Controls.Add(Me.pnlBookingmain)
        Me.KryptonPage4.Flags = 65534
        Me.KryptonPage4.LastVisibleSet = True
        Me.KryptonPage4.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage4.Name = "KryptonPage4"
        Me.KryptonPage4.Size = New System.Drawing.Size(1036, 222)
        Me.KryptonPage4.Text = "LINE / TRUCK BOOKING"
        Me.KryptonPage4.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage4.UniqueName = "55905B27C1AF4B2A96836E907ED3256D"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(600, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(205, 13)
        Me.Label2.TabIndex = 182
        Me.Label2.Text = "Click one entry to add the Booking Details"
        '
        'lblBookingSaveResults
        '
        Me.lblBookingSaveResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBookingSaveResults.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBookingSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBookingSaveResults.ForeColor = System.Drawing.Color.Green
        Me.lblBookingSaveResults.Location = New System.Drawing.Point(759, 6)
        Me.lblBookingSaveResults.Name = "lblBookingSaveResults"
        Me.lblBookingSaveResults.Size = New System.Drawing.Size(271, 31)
        Me.lblBookingSaveResults.TabIndex = 181
        '
        'lvBookingResults
        '
        Me.lvBookingResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.lvBookingResults.FullRowSelect = True
        Me.lvBookingResults.GridLines = True
        Me.lvBookingResults.HideSelection = False
        Me.lvBookingResults.Location = New System.Drawing.Point(4, 4)
        Me.lvBookingResults.Name = "lvBookingResults"
        Me.lvBookingResults.Size = New System.Drawing.Size(648, 62)
        Me.lvBookingResults.TabIndex = 7
        Me.lvBookingResults.UseCompatibleStateImageBehavior = False
        Me.lvBookingResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Book Date"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 115
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Booking No."
        Me.ColumnHeader3.Width = 113
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Shipping Line"
        Me.ColumnHeader1.Width = 116
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Client"
        Me.ColumnHeader8.Width = 167
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Status"
        Me.ColumnHeader9.Width = 131
        '
        'btnDeleteBooking
        '
        Me.btnDeleteBooking.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteBooking.Enabled = False
        Me.btnDeleteBooking.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteBooking.Location = New System.Drawing.Point(899, 51)
        Me.btnDeleteBooking.Name = "btnDeleteBooking"
        Me.btnDeleteBooking.Size = New System.Drawing.Size(64, 31)
        Me.btnDeleteBooking.TabIndex = 5
        Me.btnDeleteBooking.Text = "&Delete"
        Me.btnDeleteBooking.UseVisualStyleBackColor = True
        '
        'lblCompanyCodeBooking
        '
        Me.lblCompanyCodeBooking.AutoSize = True
        Me.lblCompanyCodeBooking.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyCodeBooking.ForeColor = System.Drawing.Color.Red
        Me.lblCompanyCodeBooking.Location = New System.Drawing.Point(658, 28)
        Me.lblCompanyCodeBooking.Name = "lblCompanyCodeBooking"
        Me.lblCompanyCodeBooking.Size = New System.Drawing.Size(10, 16)
        Me.lblCompanyCodeBooking.TabIndex = 180
        Me.lblCompanyCodeBooking.Text = "."
        '
        'btnAddShiplineBooking
        '
        Me.btnAddShiplineBooking.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddShiplineBooking.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddShiplineBooking.Location = New System.Drawing.Point(818, 51)
        Me.btnAddShiplineBooking.Name = "btnAddShiplineBooking"
        Me.btnAddShiplineBooking.Size = New System.Drawing.Size(75, 31)
        Me.btnAddShiplineBooking.TabIndex = 4
        Me.btnAddShiplineBooking.Text = "&Add"
        Me.btnAddShiplineBooking.UseVisualStyleBackColor = True
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(658, 7)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel4.TabIndex = 179
        Me.KryptonLabel4.Values.Text = "Company Code:"
        '
        'btnExitShiplineBooking
        '
        Me.btnExitShiplineBooking.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExitShiplineBooking.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitShiplineBooking.Location = New System.Drawing.Point(969, 51)
        Me.btnExitShiplineBooking.Name = "btnExitShiplineBooking"
        Me.btnExitShiplineBooking.Size = New System.Drawing.Size(54, 31)
        Me.btnExitShiplineBooking.TabIndex = 6
        Me.btnExitShiplineBooking.Text = "E&xit"
        Me.btnExitShiplineBooking.UseVisualStyleBackColor = True
        '
        'pnlBookingmain
        '
        Me.pnlBookingmain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBookingmain.BackColor = System.Drawing.Color.White
        Me.pnlBookingmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBookingmain.Controls.Add(Me.grpYardDates)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel19)
        Me.pnlBookingmain.Controls.Add(Me.cboMainClient)
        Me.pnlBookingmain.Controls.Add(Me.txtDetails)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel21)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel22)
        Me.pnlBookingmain.Controls.Add(Me.cboStatus)
        Me.pnlBookingmain.Controls.Add(Me.btnDestination)
        Me.pnlBookingmain.Controls.Add(Me.btnNewCustomer)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel24)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel27)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel28)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel29)
        Me.pnlBookingmain.Controls.Add(Me.btnNewVessel)
        Me.pnlBookingmain.Controls.Add(Me.cboDestination)
        Me.pnlBookingmain.Controls.Add(Me.cboClient)
        Me.pnlBookingmain.Controls.Add(Me.btnNewShippingLine)
        Me.pnlBookingmain.Controls.Add(Me.txtBookingNo)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel30)
        Me.pnlBookingmain.Controls.Add(Me.cboShippingline)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel31)
        Me.pnlBookingmain.Controls.Add(Me.dtpDateBooked)
        Me.pnlBookingmain.Controls.Add(Me.cboVessel)
        Me.pnlBookingmain.Enabled = False
        Me.pnlBookingmain.Location = New System.Drawing.Point(3, 82)
        Me.pnlBookingmain.Name = "pnlBookingmain"
        Me.pnlBookingmain.Size = New System.Drawing.Size(1030, 137)
        Me.pnlBookingmain.TabIndex = 1
        '
        'grpYardDates
        '
        Me.grpYardDates.Controls.Add(Me.KryptonLabel18)
        Me.grpYardDates.Controls.Add(Me.KryptonLabel14)
        Me.grpYardDates.Controls.Add(Me.dtpGateOpen)
        Me.grpYardDates.Controls.Add(Me.dtpETD)
        Me.grpYardDates.Controls.Add(Me.dtpBookingCutOff)
        Me.grpYardDates.Controls.Add(Me.KryptonLabel16)
        Me.grpYardDates.Controls.Add(Me.dtpGateClose)
        Me.grpYardDates.Controls.Add(Me.KryptonLabel15)
        Me.grpYardDates.Location = New System.Drawing.Point(797, 8)
        Me.grpYardDates.Name = "grpYardDates"
        Me.grpYardDates.Size = New System.Drawing.Size(223, 120)
        Me.grpYardDates.TabIndex = 172
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(35, 8)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel18.TabIndex = 160
        Me.KryptonLabel18.Values.Text = "Gate Open:"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(67, 93)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel14.TabIndex = 166
        Me.KryptonLabel14.Values.Text = "E.T.D:"
        '
        'dtpGateOpen
        '
        Me.dtpGateOpen.CustomFormat = "dd MMM yyyy"
        Me.dtpGateOpen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpGateOpen.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpGateOpen.Location = New System.Drawing.Point(113, 8)
        Me.dtpGateOpen.Name = "dtpGateOpen"
        Me.dtpGateOpen.Size = New System.Drawing.Size(99, 20)
        Me.dtpGateOpen.TabIndex = 159
        '
        'dtpETD
        '
        Me.dtpETD.CustomFormat = "dd MMM yyyy"
        Me.dtpETD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpETD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETD.Location = New System.Drawing.Point(113, 93)
        Me.dtpETD.Name = "dtpETD"
        Me.dtpETD.Size = New System.Drawing.Size(99, 20)
        Me.dtpETD.TabIndex = 165
        '
        'dtpBookingCutOff
        '
        Me.dtpBookingCutOff.CustomFormat = "dd MMM yyyy"
        Me.dtpBookingCutOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpBookingCutOff.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBookingCutOff.Location = New System.Drawing.Point(113, 32)
        Me.dtpBookingCutOff.Name = "dtpBookingCutOff"
        Me.dtpBookingCutOff.Size = New System.Drawing.Size(99, 20)
        Me.dtpBookingCutOff.TabIndex = 163
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(35, 62)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel16.TabIndex = 162
        Me.KryptonLabel16.Values.Text = "Gate Close:"
        '
        'dtpGateClose
        '
        Me.dtpGateClose.CustomFormat = "dd MMM yyyy"
        Me.dtpGateClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpGateClose.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpGateClose.Location = New System.Drawing.Point(113, 62)
        Me.dtpGateClose.Name = "dtpGateClose"
        Me.dtpGateClose.Size = New System.Drawing.Size(99, 20)
        Me.dtpGateClose.TabIndex = 161
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(8, 32)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel15.TabIndex = 164
        Me.KryptonLabel15.Values.Text = "Booking Cut off:"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(3, 9)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel19.TabIndex = 171
        Me.KryptonLabel19.Values.Text = "Client:"
        '
        'cboMainClient
        '
        Me.cboMainClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMainClient.FormattingEnabled = True
        Me.cboMainClient.Location = New System.Drawing.Point(51, 9)
        Me.cboMainClient.Name = "cboMainClient"
        Me.cboMainClient.Size = New System.Drawing.Size(280, 21)
        Me.cboMainClient.Sorted = True
        Me.cboMainClient.TabIndex = 0
        '
        'txtDetails
        '
        Me.txtDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDetails.Location = New System.Drawing.Point(469, 96)
        Me.txtDetails.MaxLength = 200
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDetails.Size = New System.Drawing.Size(243, 36)
        Me.txtDetails.TabIndex = 10
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(415, 97)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel21.TabIndex = 168
        Me.KryptonLabel21.Values.Text = "Details:"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(419, 66)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel22.TabIndex = 168
        Me.KryptonLabel22.Values.Text = "Status:"
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {"BILL OF LADING", "BOOKING NOT OK", "BOOKING PENDING"})
        Me.cboStatus.Location = New System.Drawing.Point(469, 65)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(243, 21)
        Me.cboStatus.Sorted = True
        Me.cboStatus.TabIndex = 9
        '
        'btnDestination
        '
        Me.btnDestination.Location = New System.Drawing.Point(725, 37)
        Me.btnDestination.Name = "btnDestination"
        Me.btnDestination.Size = New System.Drawing.Size(25, 25)
        Me.btnDestination.TabIndex = 7
        Me.btnDestination.Values.Text = "+"
        '
        'btnNewCustomer
        '
        Me.btnNewCustomer.Location = New System.Drawing.Point(355, 105)
        Me.btnNewCustomer.Name = "btnNewCustomer"
        Me.btnNewCustomer.Size = New System.Drawing.Size(25, 25)
        Me.btnNewCustomer.TabIndex = 7
        Me.btnNewCustomer.Values.Text = "+"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(48, 76)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel24.TabIndex = 166
        Me.KryptonLabel24.Values.Text = "Vessel:"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(548, 9)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel27.TabIndex = 158
        Me.KryptonLabel27.Values.Text = "Booking Date:"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(391, 40)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel28.TabIndex = 158
        Me.KryptonLabel28.Values.Text = "Destination:"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(30, 108)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel29.TabIndex = 158
        Me.KryptonLabel29.Values.Text = "B.L. Client:"
        '
        'btnNewVessel
        '
        Me.btnNewVessel.Location = New System.Drawing.Point(355, 73)
        Me.btnNewVessel.Name = "btnNewVessel"
        Me.btnNewVessel.Size = New System.Drawing.Size(25, 25)
        Me.btnNewVessel.TabIndex = 5
        Me.btnNewVessel.Values.Text = "+"
        '
        'cboDestination
        '
        Me.cboDestination.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestination.FormattingEnabled = True
        Me.cboDestination.Location = New System.Drawing.Point(469, 40)
        Me.cboDestination.Name = "cboDestination"
        Me.cboDestination.Size = New System.Drawing.Size(243, 21)
        Me.cboDestination.Sorted = True
        Me.cboDestination.TabIndex = 6
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(99, 108)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(243, 21)
        Me.cboClient.Sorted = True
        Me.cboClient.TabIndex = 6
        '
        'btnNewShippingLine
        '
        Me.btnNewShippingLine.Location = New System.Drawing.Point(355, 38)
        Me.btnNewShippingLine.Name = "btnNewShippingLine"
        Me.btnNewShippingLine.Size = New System.Drawing.Size(25, 25)
        Me.btnNewShippingLine.TabIndex = 3
        Me.btnNewShippingLine.Values.Text = "+"
        '
        'txtBookingNo
        '
        Me.txtBookingNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBookingNo.Location = New System.Drawing.Point(419, 9)
        Me.txtBookingNo.Name = "txtBookingNo"
        Me.txtBookingNo.Size = New System.Drawing.Size(117, 20)
        Me.txtBookingNo.TabIndex = 1
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Location = New System.Drawing.Point(10, 42)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(80, 20)
        Me.KryptonLabel30.TabIndex = 158
        Me.KryptonLabel30.Values.Text = "Ship/ Airline:"
        '
        'cboShippingline
        '
        Me.cboShippingline.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShippingline.FormattingEnabled = True
        Me.cboShippingline.Location = New System.Drawing.Point(99, 42)
        Me.cboShippingline.Name = "cboShippingline"
        Me.cboShippingline.Size = New System.Drawing.Size(243, 21)
        Me.cboShippingline.Sorted = True
        Me.cboShippingline.TabIndex = 2
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(335, 9)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel31.TabIndex = 158
        Me.KryptonLabel31.Values.Text = "Booking No:"
        '
        'dtpDateBooked
        '
        Me.dtpDateBooked.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateBooked.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateBooked.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateBooked.Location = New System.Drawing.Point(637, 9)
        Me.dtpDateBooked.Name = "dtpDateBooked"
        Me.dtpDateBooked.Size = New System.Drawing.Size(128, 20)
        Me.dtpDateBooked.TabIndex = 8
        '
        'cboVessel
        '
        Me.cboVessel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVessel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVessel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVessel.FormattingEnabled = True
        Me.cboVessel.Location = New System.Drawing.Point(99, 76)
        Me.cboVessel.Name = "cboVessel"
        Me.cboVessel.Size = New System.Drawing.Size(243, 21)
        Me.cboVessel.Sorted = True
        Me.cboVessel.TabIndex = 4
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.chkbxCheckAllAtTerminal)
        Me.KryptonPage2.Controls.Add(Me.lblTerminalSaveResults)
        Me.KryptonPage2.Controls.Add(Me.Panel1)
        Me.KryptonPage2.Controls.Add(Me.lvTerminalStatus)
        Me.KryptonPage2.Controls.Add(Me.btnTerminalUpdate)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(1036, 222)
        Me.KryptonPage2.Text = "CONTAINER STATUS"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "23277656A045456AABAC3A0A7953122B"
        '
        'chkbxCheckAllAtTerminal
        '
        Me.chkbxCheckAllAtTerminal.AutoSize = True
        Me.chkbxCheckAllAtTerminal.BackColor = System.Drawing.Color.Transparent
        Me.chkbxCheckAllAtTerminal.Location = New System.Drawing.Point(816, 82)
        Me.chkbxCheckAllAtTerminal.Name = "chkbxCheckAllAtTerminal"
        Me.chkbxCheckAllAtTerminal.Size = New System.Drawing.Size(71, 17)
        Me.chkbxCheckAllAtTerminal.TabIndex = 108
        Me.chkbxCheckAllAtTerminal.Text = "Check All"
        Me.chkbxCheckAllAtTerminal.UseVisualStyleBackColor = False
        '
        'lblTerminalSaveResults
        '
        Me.lblTerminalSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblTerminalSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerminalSaveResults.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblTerminalSaveResults.Location = New System.Drawing.Point(815, 165)
        Me.lblTerminalSaveResults.Name = "lblTerminalSaveResults"
        Me.lblTerminalSaveResults.Size = New System.Drawing.Size(205, 52)
        Me.lblTerminalSaveResults.TabIndex = 107
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblCur)
        Me.Panel1.Controls.Add(Me.txtAmount)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.KryptonLabel38)
        Me.Panel1.Controls.Add(Me.cboTerminal)
        Me.Panel1.Controls.Add(Me.KryptonLabel37)
        Me.Panel1.Controls.Add(Me.dtpEvacDate)
        Me.Panel1.Controls.Add(Me.KryptonLabel35)
        Me.Panel1.Controls.Add(Me.cboPayments)
        Me.Panel1.Controls.Add(Me.lvPaymentsMade)
        Me.Panel1.Controls.Add(Me.chkbxTerminalChargesPaid)
        Me.Panel1.Controls.Add(Me.chkbxEvacuatedToShipside)
        Me.Panel1.Controls.Add(Me.chkbxGateOpened)
        Me.Panel1.Controls.Add(Me.KryptonButton1)
        Me.Panel1.Controls.Add(Me.KryptonLabel2)
        Me.Panel1.Controls.Add(Me.cboTerminalContainerStatus)
        Me.Panel1.Controls.Add(Me.txtTerminalContainerRemarks)
        Me.Panel1.Controls.Add(Me.KryptonLabel3)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(806, 212)
        Me.Panel1.TabIndex = 102
        '
        'lblCur
        '
        Me.lblCur.AutoSize = True
        Me.lblCur.Location = New System.Drawing.Point(771, 33)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(46, 13)
        Me.lblCur.TabIndex = 206
        Me.lblCur.Text = "Amount:"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(654, 30)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Decimal
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(111, 20)
        Me.txtAmount.TabIndex = 204
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(605, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 205
        Me.Label7.Text = "Amount:"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(348, 174)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(38, 20)
        Me.KryptonLabel38.TabIndex = 203
        Me.KryptonLabel38.Values.Text = "Yard:"
        '
        'cboTerminal
        '
        Me.cboTerminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTerminal.FormattingEnabled = True
        Me.cboTerminal.Location = New System.Drawing.Point(392, 174)
        Me.cboTerminal.Name = "cboTerminal"
        Me.cboTerminal.Size = New System.Drawing.Size(148, 21)
        Me.cboTerminal.TabIndex = 67
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(347, 144)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(69, 20)
        Me.KryptonLabel37.TabIndex = 202
        Me.KryptonLabel37.Values.Text = "Evac. Date:"
        '
        'dtpEvacDate
        '
        Me.dtpEvacDate.CustomFormat = "dd / MM / yyyy"
        Me.dtpEvacDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEvacDate.Location = New System.Drawing.Point(423, 144)
        Me.dtpEvacDate.Name = "dtpEvacDate"
        Me.dtpEvacDate.Size = New System.Drawing.Size(118, 20)
        Me.dtpEvacDate.TabIndex = 201
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(536, 4)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(61, 20)
        Me.KryptonLabel35.TabIndex = 200
        Me.KryptonLabel35.Values.Text = "Payment:"
        '
        'cboPayments
        '
        Me.cboPayments.FormattingEnabled = True
        Me.cboPayments.Location = New System.Drawing.Point(597, 2)
        Me.cboPayments.Name = "cboPayments"
        Me.cboPayments.Size = New System.Drawing.Size(204, 21)
        Me.cboPayments.Sorted = True
        Me.cboPayments.TabIndex = 198
        '
        'lvPaymentsMade
        '
        Me.lvPaymentsMade.AllColumns.Add(Me.OlvColumn36)
        Me.lvPaymentsMade.AllColumns.Add(Me.OlvColumn37)
        Me.lvPaymentsMade.CellEditUseWholeCell = False
        Me.lvPaymentsMade.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn36, Me.OlvColumn37})
        Me.lvPaymentsMade.ContextMenuStrip = Me.cmuDeletePayment
        Me.lvPaymentsMade.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPaymentsMade.FullRowSelect = True
        Me.lvPaymentsMade.GridLines = True
        Me.lvPaymentsMade.HideSelection = False
        Me.lvPaymentsMade.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPaymentsMade.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPaymentsMade.Location = New System.Drawing.Point(597, 56)
        Me.lvPaymentsMade.Name = "lvPaymentsMade"
        Me.lvPaymentsMade.ShowGroups = False
        Me.lvPaymentsMade.Size = New System.Drawing.Size(204, 133)
        Me.lvPaymentsMade.TabIndex = 197
        Me.lvPaymentsMade.UseCompatibleStateImageBehavior = False
        Me.lvPaymentsMade.View = System.Windows.Forms.View.Details
        '
        'OlvColumn36
        '
        Me.OlvColumn36.AspectName = "payment"
        Me.OlvColumn36.Text = "PAYMENTS"
        Me.OlvColumn36.Width = 100
        '
        'OlvColumn37
        '
        Me.OlvColumn37.AspectName = "Amount"
        Me.OlvColumn37.Text = "Amount"
        Me.OlvColumn37.Width = 100
        '
        'cmuDeletePayment
        '
        Me.cmuDeletePayment.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuDeletePayment.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeletePaymentToolStripMenuItem})
        Me.cmuDeletePayment.Name = "cmuDeletePayment"
        Me.cmuDeletePayment.Size = New System.Drawing.Size(158, 26)
        '
        'DeletePaymentToolStripMenuItem
        '
        Me.DeletePaymentToolStripMenuItem.Name = "DeletePaymentToolStripMenuItem"
        Me.DeletePaymentToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DeletePaymentToolStripMenuItem.Text = "Delete Payment"
        '
        'chkbxTerminalChargesPaid
        '
        Me.chkbxTerminalChargesPaid.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxTerminalChargesPaid.Location = New System.Drawing.Point(354, 68)
        Me.chkbxTerminalChargesPaid.Name = "chkbxTerminalChargesPaid"
        Me.chkbxTerminalChargesPaid.Size = New System.Drawing.Size(186, 20)
        Me.chkbxTerminalChargesPaid.TabIndex = 196
        Me.chkbxTerminalChargesPaid.Text = "Terminal / Truck Charges Paid"
        Me.chkbxTerminalChargesPaid.Values.Text = "Terminal / Truck Charges Paid"
        '
        'chkbxEvacuatedToShipside
        '
        Me.chkbxEvacuatedToShipside.Enabled = False
        Me.chkbxEvacuatedToShipside.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxEvacuatedToShipside.Location = New System.Drawing.Point(354, 110)
        Me.chkbxEvacuatedToShipside.Name = "chkbxEvacuatedToShipside"
        Me.chkbxEvacuatedToShipside.Size = New System.Drawing.Size(241, 20)
        Me.chkbxEvacuatedToShipside.TabIndex = 196
        Me.chkbxEvacuatedToShipside.Text = "Evacuated to Shipside / Departure Point"
        Me.chkbxEvacuatedToShipside.Values.Text = "Evacuated to Shipside / Departure Point"
        '
        'chkbxGateOpened
        '
        Me.chkbxGateOpened.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxGateOpened.Location = New System.Drawing.Point(354, 25)
        Me.chkbxGateOpened.Name = "chkbxGateOpened"
        Me.chkbxGateOpened.Size = New System.Drawing.Size(96, 20)
        Me.chkbxGateOpened.TabIndex = 196
        Me.chkbxGateOpened.Text = "Gate Opened"
        Me.chkbxGateOpened.Values.Text = "Gate Opened"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Enabled = False
        Me.KryptonButton1.Location = New System.Drawing.Point(73, 153)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(237, 41)
        Me.KryptonButton1.TabIndex = 195
        Me.KryptonButton1.Values.Text = "Select Vehicle( Gate In)"
        Me.KryptonButton1.Visible = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(5, 4)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(103, 20)
        Me.KryptonLabel2.TabIndex = 179
        Me.KryptonLabel2.Values.Text = "Container Status:"
        '
        'cboTerminalContainerStatus
        '
        Me.cboTerminalContainerStatus.FormattingEnabled = True
        Me.cboTerminalContainerStatus.Location = New System.Drawing.Point(5, 28)
        Me.cboTerminalContainerStatus.Name = "cboTerminalContainerStatus"
        Me.cboTerminalContainerStatus.Size = New System.Drawing.Size(305, 21)
        Me.cboTerminalContainerStatus.Sorted = True
        Me.cboTerminalContainerStatus.TabIndex = 178
        '
        'txtTerminalContainerRemarks
        '
        Me.txtTerminalContainerRemarks.Location = New System.Drawing.Point(5, 84)
        Me.txtTerminalContainerRemarks.Multiline = True
        Me.txtTerminalContainerRemarks.Name = "txtTerminalContainerRemarks"
        Me.txtTerminalContainerRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTerminalContainerRemarks.Size = New System.Drawing.Size(305, 44)
        Me.txtTerminalContainerRemarks.TabIndex = 16
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(5, 62)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 13
        Me.KryptonLabel3.Values.Text = "Remarks:"
        '
        'lvTerminalStatus
        '
        Me.lvTerminalStatus.AllColumns.Add(Me.OlvColumn20)
        Me.lvTerminalStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTerminalStatus.CellEditUseWholeCell = False
        Me.lvTerminalStatus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn20})
        Me.lvTerminalStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvTerminalStatus.FullRowSelect = True
        Me.lvTerminalStatus.GridLines = True
        Me.lvTerminalStatus.HideSelection = False
        Me.lvTerminalStatus.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvTerminalStatus.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvTerminalStatus.Location = New System.Drawing.Point(815, 13)
        Me.lvTerminalStatus.Name = "lvTerminalStatus"
        Me.lvTerminalStatus.ShowGroups = False
        Me.lvTerminalStatus.Size = New System.Drawing.Size(210, 57)
        Me.lvTerminalStatus.TabIndex = 106
        Me.lvTerminalStatus.UseCompatibleStateImageBehavior = False
        Me.lvTerminalStatus.View = System.Windows.Forms.View.Details
        '
        'OlvColumn20
        '
        Me.OlvColumn20.AspectName = "DateUpdated"
        Me.OlvColumn20.AspectToStringFormat = "{0:D}"
        Me.OlvColumn20.Text = "Date Updated"
        Me.OlvColumn20.Width = 191
        '
        'btnTerminalUpdate
        '
        Me.btnTerminalUpdate.BackColor = System.Drawing.Color.Transparent
        Me.btnTerminalUpdate.Enabled = False
        Me.btnTerminalUpdate.Image = Nothing
        Me.btnTerminalUpdate.Location = New System.Drawing.Point(818, 112)
        Me.btnTerminalUpdate.Name = "btnTerminalUpdate"
        Me.btnTerminalUpdate.Size = New System.Drawing.Size(129, 44)
        Me.btnTerminalUpdate.TabIndex = 103
        Me.btnTerminalUpdate.Text = "&Update"
        Me.btnTerminalUpdate.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(750, 148)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 26)
        Me.Label1.TabIndex = 96
        '
        'lvTerminal
        '
        Me.lvTerminal.AllColumns.Add(Me.OlvColumn51)
        Me.lvTerminal.AllColumns.Add(Me.OlvColumn11)
        Me.lvTerminal.AllColumns.Add(Me.OlvColumn48)
        Me.lvTerminal.AllColumns.Add(Me.OlvColumn12)
        Me.lvTerminal.AllColumns.Add(Me.OlvColumn13)
        Me.lvTerminal.AllColumns.Add(Me.OlvColumn14)
        Me.lvTerminal.AllColumns.Add(Me.OlvColumn15)
        Me.lvTerminal.AllColumns.Add(Me.OlvColumn16)
        Me.lvTerminal.AllColumns.Add(Me.OlvColumn17)
        Me.lvTerminal.AllColumns.Add(Me.OlvColumn18)
        Me.lvTerminal.AllColumns.Add(Me.OlvColumn19)
        Me.lvTerminal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTerminal.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvTerminal.CellEditUseWholeCell = False
        Me.lvTerminal.CheckBoxes = True
        Me.lvTerminal.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn51, Me.OlvColumn11, Me.OlvColumn48, Me.OlvColumn12, Me.OlvColumn13, Me.OlvColumn14, Me.OlvColumn15, Me.OlvColumn16, Me.OlvColumn17, Me.OlvColumn18, Me.OlvColumn19})
        Me.lvTerminal.ContextMenuStrip = Me.cmuDeleteLog
        Me.lvTerminal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvTerminal.FullRowSelect = True
        Me.lvTerminal.GridLines = True
        Me.lvTerminal.HideSelection = False
        Me.lvTerminal.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvTerminal.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvTerminal.Location = New System.Drawing.Point(3, 4)
        Me.lvTerminal.Name = "lvTerminal"
        Me.lvTerminal.ShowGroups = False
        Me.lvTerminal.Size = New System.Drawing.Size(1039, 301)
        Me.lvTerminal.TabIndex = 130
        Me.lvTerminal.UseCompatibleStateImageBehavior = False
        Me.lvTerminal.View = System.Windows.Forms.View.Details
        '
        'OlvColumn51
        '
        Me.OlvColumn51.AspectName = "norrarix.DateDocReceived"
        Me.OlvColumn51.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn51.Text = "DATE R'CVD"
        Me.OlvColumn51.Width = 80
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "norrarix.consignee.name"
        Me.OlvColumn11.IsEditable = False
        Me.OlvColumn11.Text = "SHIPPER"
        Me.OlvColumn11.Width = 218
        '
        'OlvColumn48
        '
        Me.OlvColumn48.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn48.Text = "BL/REF"
        Me.OlvColumn48.Width = 100
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "norrarix.oceanmaster.bookingnumber"
        Me.OlvColumn12.Text = "BOOKING #"
        Me.OlvColumn12.Width = 99
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn13.IsEditable = False
        Me.OlvColumn13.Text = "CONTAINERS"
        Me.OlvColumn13.Width = 116
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "norrarix.oceanmaster.ShipmentContainer.containerNumber"
        Me.OlvColumn14.Text = "CONTNER #"
        Me.OlvColumn14.Width = 138
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "norrarix.oceanmaster.ShipmentContainer.containerType"
        Me.OlvColumn15.IsEditable = False
        Me.OlvColumn15.Text = "CNT SIZE"
        Me.OlvColumn15.Width = 83
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "norrarix.oceanmaster.ShipmentContainer.containerStatus"
        Me.OlvColumn16.IsEditable = False
        Me.OlvColumn16.Text = "CNT. STATUS"
        Me.OlvColumn16.Width = 151
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "norrarix.oceanmaster.sailingdate"
        Me.OlvColumn17.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn17.IsEditable = False
        Me.OlvColumn17.Text = "ETD"
        Me.OlvColumn17.Width = 140
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "norrarix.oceanmaster.mastervessel.name"
        Me.OlvColumn18.IsEditable = False
        Me.OlvColumn18.Text = "VESSEL"
        Me.OlvColumn18.Width = 84
        '
        'OlvColumn19
        '
        Me.OlvColumn19.AspectName = "norrarix.oceanmaster.ShipmentContainer.YardContainer.Yard.name"
        Me.OlvColumn19.Text = "LOCATION"
        Me.OlvColumn19.Width = 150
        '
        'krPageShipside
        '
        Me.krPageShipside.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageShipside.Controls.Add(Me.lvShipside)
        Me.krPageShipside.Controls.Add(Me.KryptonPanel2)
        Me.krPageShipside.Flags = 65534
        Me.krPageShipside.LastVisibleSet = True
        Me.krPageShipside.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageShipside.Name = "krPageShipside"
        Me.krPageShipside.Size = New System.Drawing.Size(1044, 571)
        Me.krPageShipside.Text = "SHIPMENT DEPARTURE"
        Me.krPageShipside.ToolTipTitle = "Page ToolTip"
        Me.krPageShipside.UniqueName = "64253179A0E6453157B6F3D0E43C303F"
        '
        'lvShipside
        '
        Me.lvShipside.AllColumns.Add(Me.OlvColumn26)
        Me.lvShipside.AllColumns.Add(Me.OlvColumn52)
        Me.lvShipside.AllColumns.Add(Me.OlvColumn27)
        Me.lvShipside.AllColumns.Add(Me.OlvColumn28)
        Me.lvShipside.AllColumns.Add(Me.OlvColumn29)
        Me.lvShipside.AllColumns.Add(Me.OlvColumn30)
        Me.lvShipside.AllColumns.Add(Me.OlvColumn31)
        Me.lvShipside.AllColumns.Add(Me.OlvColumn32)
        Me.lvShipside.AllColumns.Add(Me.OlvColumn33)
        Me.lvShipside.AllColumns.Add(Me.OlvColumn34)
        Me.lvShipside.AllColumns.Add(Me.OlvColumn53)
        Me.lvShipside.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvShipside.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvShipside.CellEditUseWholeCell = False
        Me.lvShipside.CheckBoxes = True
        Me.lvShipside.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn26, Me.OlvColumn52, Me.OlvColumn27, Me.OlvColumn28, Me.OlvColumn29, Me.OlvColumn30, Me.OlvColumn31, Me.OlvColumn32, Me.OlvColumn33, Me.OlvColumn34, Me.OlvColumn53})
        Me.lvShipside.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvShipside.FullRowSelect = True
        Me.lvShipside.GridLines = True
        Me.lvShipside.HideSelection = False
        Me.lvShipside.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvShipside.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvShipside.Location = New System.Drawing.Point(3, 3)
        Me.lvShipside.Name = "lvShipside"
        Me.lvShipside.ShowGroups = False
        Me.lvShipside.Size = New System.Drawing.Size(1039, 382)
        Me.lvShipside.TabIndex = 131
        Me.lvShipside.UseCompatibleStateImageBehavior = False
        Me.lvShipside.View = System.Windows.Forms.View.Details
        '
        'OlvColumn26
        '
        Me.OlvColumn26.AspectName = "norrarix.consignee.name"
        Me.OlvColumn26.IsEditable = False
        Me.OlvColumn26.Text = "SHIPPER"
        Me.OlvColumn26.Width = 218
        '
        'OlvColumn52
        '
        Me.OlvColumn52.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn52.Text = "BOL"
        Me.OlvColumn52.Width = 100
        '
        'OlvColumn27
        '
        Me.OlvColumn27.AspectName = "norrarix.oceanmaster.bookingnumber"
        Me.OlvColumn27.Text = "BOOKING #"
        Me.OlvColumn27.Width = 99
        '
        'OlvColumn28
        '
        Me.OlvColumn28.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn28.IsEditable = False
        Me.OlvColumn28.Text = "CONTAINERS"
        Me.OlvColumn28.Width = 116
        '
        'OlvColumn29
        '
        Me.OlvColumn29.AspectName = "norrarix.oceanmaster.ShipmentContainer.containerNumber"
        Me.OlvColumn29.Text = "CONTNER #"
        Me.OlvColumn29.Width = 138
        '
        'OlvColumn30
        '
        Me.OlvColumn30.AspectName = "norrarix.oceanmaster.ShipmentContainer.containerType"
        Me.OlvColumn30.IsEditable = False
        Me.OlvColumn30.Text = "CNT SIZE"
        Me.OlvColumn30.Width = 83
        '
        'OlvColumn31
        '
        Me.OlvColumn31.AspectName = "norrarix.oceanmaster.ShipmentContainer.containerStatus"
        Me.OlvColumn31.IsEditable = False
        Me.OlvColumn31.Text = "CNT. STATUS"
        Me.OlvColumn31.Width = 151
        '
        'OlvColumn32
        '
        Me.OlvColumn32.AspectName = "norrarix.oceanmaster.sailingdate"
        Me.OlvColumn32.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn32.IsEditable = False
        Me.OlvColumn32.Text = "ETD"
        Me.OlvColumn32.Width = 140
        '
        'OlvColumn33
        '
        Me.OlvColumn33.AspectName = "norrarix.oceanmaster.mastervessel.name"
        Me.OlvColumn33.IsEditable = False
        Me.OlvColumn33.Text = "VESSEL"
        Me.OlvColumn33.Width = 84
        '
        'OlvColumn34
        '
        Me.OlvColumn34.AspectName = "norrarix.oceanmaster.ShipmentContainer.YardContainer.Yard.name"
        Me.OlvColumn34.Text = "LOCATION"
        Me.OlvColumn34.Width = 150
        '
        'OlvColumn53
        '
        Me.OlvColumn53.AspectName = "norrarix.DateDocReceived"
        Me.OlvColumn53.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn53.Text = "DOC RECEIVED"
        Me.OlvColumn53.Width = 100
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Controls.Add(Me.chkbxCheckAllAtShipside)
        Me.KryptonPanel2.Controls.Add(Me.LinkLabel1)
        Me.KryptonPanel2.Controls.Add(Me.lvShipsideStatus)
        Me.KryptonPanel2.Controls.Add(Me.StiButton1)
        Me.KryptonPanel2.Controls.Add(Me.btnShpsideUpdate)
        Me.KryptonPanel2.Controls.Add(Me.StiButton4)
        Me.KryptonPanel2.Controls.Add(Me.Panel2)
        Me.KryptonPanel2.Controls.Add(Me.lblShipsideSaveResults)
        Me.KryptonPanel2.Location = New System.Drawing.Point(2, 391)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(1038, 177)
        Me.KryptonPanel2.TabIndex = 132
        '
        'chkbxCheckAllAtShipside
        '
        Me.chkbxCheckAllAtShipside.AutoSize = True
        Me.chkbxCheckAllAtShipside.BackColor = System.Drawing.Color.Transparent
        Me.chkbxCheckAllAtShipside.Location = New System.Drawing.Point(761, 71)
        Me.chkbxCheckAllAtShipside.Name = "chkbxCheckAllAtShipside"
        Me.chkbxCheckAllAtShipside.Size = New System.Drawing.Size(71, 17)
        Me.chkbxCheckAllAtShipside.TabIndex = 182
        Me.chkbxCheckAllAtShipside.Text = "Check All"
        Me.chkbxCheckAllAtShipside.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(991, 77)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(33, 13)
        Me.LinkLabel1.TabIndex = 181
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Client"
        '
        'lvShipsideStatus
        '
        Me.lvShipsideStatus.AllColumns.Add(Me.OlvColumn35)
        Me.lvShipsideStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvShipsideStatus.CellEditUseWholeCell = False
        Me.lvShipsideStatus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn35})
        Me.lvShipsideStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvShipsideStatus.FullRowSelect = True
        Me.lvShipsideStatus.GridLines = True
        Me.lvShipsideStatus.HideSelection = False
        Me.lvShipsideStatus.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvShipsideStatus.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvShipsideStatus.Location = New System.Drawing.Point(755, 4)
        Me.lvShipsideStatus.Name = "lvShipsideStatus"
        Me.lvShipsideStatus.ShowGroups = False
        Me.lvShipsideStatus.Size = New System.Drawing.Size(280, 57)
        Me.lvShipsideStatus.TabIndex = 106
        Me.lvShipsideStatus.UseCompatibleStateImageBehavior = False
        Me.lvShipsideStatus.View = System.Windows.Forms.View.Details
        '
        'OlvColumn35
        '
        Me.OlvColumn35.AspectName = "DateUpdated"
        Me.OlvColumn35.AspectToStringFormat = "{0:D}"
        Me.OlvColumn35.Text = "Date Updated"
        Me.OlvColumn35.Width = 191
        '
        'StiButton1
        '
        Me.StiButton1.BackColor = System.Drawing.Color.Transparent
        Me.StiButton1.Image = Nothing
        Me.StiButton1.Location = New System.Drawing.Point(961, 104)
        Me.StiButton1.Name = "StiButton1"
        Me.StiButton1.Size = New System.Drawing.Size(68, 29)
        Me.StiButton1.TabIndex = 105
        Me.StiButton1.Text = "&Cancel"
        Me.StiButton1.UseVisualStyleBackColor = True
        Me.StiButton1.Visible = False
        '
        'btnShpsideUpdate
        '
        Me.btnShpsideUpdate.BackColor = System.Drawing.Color.Transparent
        Me.btnShpsideUpdate.Enabled = False
        Me.btnShpsideUpdate.Image = Nothing
        Me.btnShpsideUpdate.Location = New System.Drawing.Point(755, 94)
        Me.btnShpsideUpdate.Name = "btnShpsideUpdate"
        Me.btnShpsideUpdate.Size = New System.Drawing.Size(108, 44)
        Me.btnShpsideUpdate.TabIndex = 103
        Me.btnShpsideUpdate.Text = "&Update"
        Me.btnShpsideUpdate.UseVisualStyleBackColor = True
        '
        'StiButton4
        '
        Me.StiButton4.BackColor = System.Drawing.Color.Transparent
        Me.StiButton4.Enabled = False
        Me.StiButton4.Image = Nothing
        Me.StiButton4.Location = New System.Drawing.Point(878, 104)
        Me.StiButton4.Name = "StiButton4"
        Me.StiButton4.Size = New System.Drawing.Size(68, 29)
        Me.StiButton4.TabIndex = 104
        Me.StiButton4.Text = "&Delete"
        Me.StiButton4.UseVisualStyleBackColor = True
        Me.StiButton4.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.chkbxReadyForBilling)
        Me.Panel2.Controls.Add(Me.KryptonLabel36)
        Me.Panel2.Controls.Add(Me.dtpShipsideETD)
        Me.Panel2.Controls.Add(Me.chkbxOBLGenerated)
        Me.Panel2.Controls.Add(Me.chkbxShippingLineChargesPaid)
        Me.Panel2.Controls.Add(Me.chkbxVesselDeparture)
        Me.Panel2.Controls.Add(Me.chkbxLoaded)
        Me.Panel2.Controls.Add(Me.chkbxClientInvoiceRaised)
        Me.Panel2.Controls.Add(Me.KryptonLabel32)
        Me.Panel2.Controls.Add(Me.cboShipSideStatus)
        Me.Panel2.Controls.Add(Me.txtShipSideRemarks)
        Me.Panel2.Controls.Add(Me.KryptonLabel33)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(741, 170)
        Me.Panel2.TabIndex = 102
        '
        'chkbxReadyForBilling
        '
        Me.chkbxReadyForBilling.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxReadyForBilling.Location = New System.Drawing.Point(427, 138)
        Me.chkbxReadyForBilling.Name = "chkbxReadyForBilling"
        Me.chkbxReadyForBilling.Size = New System.Drawing.Size(115, 20)
        Me.chkbxReadyForBilling.TabIndex = 199
        Me.chkbxReadyForBilling.Text = "Ready For Billing"
        Me.chkbxReadyForBilling.Values.Text = "Ready For Billing"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(585, 64)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel36.TabIndex = 198
        Me.KryptonLabel36.Values.Text = "ETD:"
        '
        'dtpShipsideETD
        '
        Me.dtpShipsideETD.CustomFormat = "dd / MM / yyyy"
        Me.dtpShipsideETD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpShipsideETD.Location = New System.Drawing.Point(623, 64)
        Me.dtpShipsideETD.Name = "dtpShipsideETD"
        Me.dtpShipsideETD.Size = New System.Drawing.Size(113, 20)
        Me.dtpShipsideETD.TabIndex = 197
        '
        'chkbxOBLGenerated
        '
        Me.chkbxOBLGenerated.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxOBLGenerated.Location = New System.Drawing.Point(427, 102)
        Me.chkbxOBLGenerated.Name = "chkbxOBLGenerated"
        Me.chkbxOBLGenerated.Size = New System.Drawing.Size(106, 20)
        Me.chkbxOBLGenerated.TabIndex = 196
        Me.chkbxOBLGenerated.Text = "OBL Generated"
        Me.chkbxOBLGenerated.Values.Text = "OBL Generated"
        '
        'chkbxShippingLineChargesPaid
        '
        Me.chkbxShippingLineChargesPaid.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxShippingLineChargesPaid.Location = New System.Drawing.Point(427, 31)
        Me.chkbxShippingLineChargesPaid.Name = "chkbxShippingLineChargesPaid"
        Me.chkbxShippingLineChargesPaid.Size = New System.Drawing.Size(120, 20)
        Me.chkbxShippingLineChargesPaid.TabIndex = 187
        Me.chkbxShippingLineChargesPaid.Text = "Line Charges Paid"
        Me.chkbxShippingLineChargesPaid.Values.Text = "Line Charges Paid"
        '
        'chkbxVesselDeparture
        '
        Me.chkbxVesselDeparture.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxVesselDeparture.Location = New System.Drawing.Point(374, 64)
        Me.chkbxVesselDeparture.Name = "chkbxVesselDeparture"
        Me.chkbxVesselDeparture.Size = New System.Drawing.Size(205, 20)
        Me.chkbxVesselDeparture.TabIndex = 196
        Me.chkbxVesselDeparture.Text = "Vessel / Truck / Carrier Departure"
        Me.chkbxVesselDeparture.Values.Text = "Vessel / Truck / Carrier Departure"
        '
        'chkbxLoaded
        '
        Me.chkbxLoaded.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxLoaded.Location = New System.Drawing.Point(427, 0)
        Me.chkbxLoaded.Name = "chkbxLoaded"
        Me.chkbxLoaded.Size = New System.Drawing.Size(64, 20)
        Me.chkbxLoaded.TabIndex = 196
        Me.chkbxLoaded.Text = "Loaded"
        Me.chkbxLoaded.Values.Text = "Loaded"
        '
        'chkbxClientInvoiceRaised
        '
        Me.chkbxClientInvoiceRaised.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxClientInvoiceRaised.Location = New System.Drawing.Point(590, 139)
        Me.chkbxClientInvoiceRaised.Name = "chkbxClientInvoiceRaised"
        Me.chkbxClientInvoiceRaised.Size = New System.Drawing.Size(136, 20)
        Me.chkbxClientInvoiceRaised.TabIndex = 187
        Me.chkbxClientInvoiceRaised.Text = "Client Invoice Raised"
        Me.chkbxClientInvoiceRaised.Values.Text = "Client Invoice Raised"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(4, 8)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(144, 20)
        Me.KryptonLabel32.TabIndex = 179
        Me.KryptonLabel32.Values.Text = "Container / Truck Status:"
        '
        'cboShipSideStatus
        '
        Me.cboShipSideStatus.FormattingEnabled = True
        Me.cboShipSideStatus.Items.AddRange(New Object() {"AWAITING VESSEL", "CLEARED BY COMPANY", "PENDING RELEASE"})
        Me.cboShipSideStatus.Location = New System.Drawing.Point(10, 30)
        Me.cboShipSideStatus.Name = "cboShipSideStatus"
        Me.cboShipSideStatus.Size = New System.Drawing.Size(289, 21)
        Me.cboShipSideStatus.Sorted = True
        Me.cboShipSideStatus.TabIndex = 178
        '
        'txtShipSideRemarks
        '
        Me.txtShipSideRemarks.Location = New System.Drawing.Point(75, 81)
        Me.txtShipSideRemarks.Multiline = True
        Me.txtShipSideRemarks.Name = "txtShipSideRemarks"
        Me.txtShipSideRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtShipSideRemarks.Size = New System.Drawing.Size(237, 77)
        Me.txtShipSideRemarks.TabIndex = 16
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(12, 81)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel33.TabIndex = 13
        Me.KryptonLabel33.Values.Text = "Remarks:"
        '
        'lblShipsideSaveResults
        '
        Me.lblShipsideSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblShipsideSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipsideSaveResults.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.lblShipsideSaveResults.Location = New System.Drawing.Point(750, 148)
        Me.lblShipsideSaveResults.Name = "lblShipsideSaveResults"
        Me.lblShipsideSaveResults.Size = New System.Drawing.Size(279, 26)
        Me.lblShipsideSaveResults.TabIndex = 96
        '
        'krbtnShipped
        '
        Me.krbtnShipped.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krbtnShipped.Controls.Add(Me.lvShipped)
        Me.krbtnShipped.Flags = 65534
        Me.krbtnShipped.LastVisibleSet = True
        Me.krbtnShipped.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krbtnShipped.Name = "krbtnShipped"
        Me.krbtnShipped.Size = New System.Drawing.Size(1044, 571)
        Me.krbtnShipped.Text = "SHIPPED THIS MONTH"
        Me.krbtnShipped.ToolTipTitle = "Page ToolTip"
        Me.krbtnShipped.UniqueName = "D4E27F4D861244A6768A3586177428E8"
        '
        'lvShipped
        '
        Me.lvShipped.AllColumns.Add(Me.OlvColumn43)
        Me.lvShipped.AllColumns.Add(Me.OlvColumn44)
        Me.lvShipped.AllColumns.Add(Me.OlvColumn45)
        Me.lvShipped.AllColumns.Add(Me.OlvColumn46)
        Me.lvShipped.AllColumns.Add(Me.OlvColumn47)
        Me.lvShipped.AllColumns.Add(Me.OlvColumn49)
        Me.lvShipped.AllColumns.Add(Me.OlvColumn50)
        Me.lvShipped.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvShipped.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvShipped.CellEditUseWholeCell = False
        Me.lvShipped.CheckBoxes = True
        Me.lvShipped.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn43, Me.OlvColumn44, Me.OlvColumn45, Me.OlvColumn46, Me.OlvColumn47, Me.OlvColumn49, Me.OlvColumn50})
        Me.lvShipped.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvShipped.FullRowSelect = True
        Me.lvShipped.GridLines = True
        Me.lvShipped.HideSelection = False
        Me.lvShipped.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvShipped.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvShipped.Location = New System.Drawing.Point(3, 4)
        Me.lvShipped.Name = "lvShipped"
        Me.lvShipped.ShowGroups = False
        Me.lvShipped.Size = New System.Drawing.Size(1039, 564)
        Me.lvShipped.TabIndex = 132
        Me.lvShipped.UseCompatibleStateImageBehavior = False
        Me.lvShipped.View = System.Windows.Forms.View.Details
        '
        'OlvColumn43
        '
        Me.OlvColumn43.AspectName = "norrarix.consignee.name"
        Me.OlvColumn43.IsEditable = False
        Me.OlvColumn43.Text = "SHIPPER"
        Me.OlvColumn43.Width = 218
        '
        'OlvColumn44
        '
        Me.OlvColumn44.AspectName = "norrarix.oceanmaster.bookingnumber"
        Me.OlvColumn44.Text = "BOOKING #"
        Me.OlvColumn44.Width = 99
        '
        'OlvColumn45
        '
        Me.OlvColumn45.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn45.IsEditable = False
        Me.OlvColumn45.Text = "CONTAINERS"
        Me.OlvColumn45.Width = 116
        '
        'OlvColumn46
        '
        Me.OlvColumn46.AspectName = "norrarix.oceanmaster.ShipmentContainer.containerNumber"
        Me.OlvColumn46.Text = "CONTNER #"
        Me.OlvColumn46.Width = 138
        '
        'OlvColumn47
        '
        Me.OlvColumn47.AspectName = "norrarix.oceanmaster.ShipmentContainer.containerType"
        Me.OlvColumn47.IsEditable = False
        Me.OlvColumn47.Text = "CNT SIZE"
        Me.OlvColumn47.Width = 83
        '
        'OlvColumn49
        '
        Me.OlvColumn49.AspectName = "norrarix.oceanmaster.sailingdate"
        Me.OlvColumn49.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn49.IsEditable = False
        Me.OlvColumn49.Text = "ETD"
        Me.OlvColumn49.Width = 140
        '
        'OlvColumn50
        '
        Me.OlvColumn50.AspectName = "norrarix.oceanmaster.mastervessel.name"
        Me.OlvColumn50.IsEditable = False
        Me.OlvColumn50.Text = "VESSEL"
        Me.OlvColumn50.Width = 84
        '
        'lnkShipmentContDetails
        '
        Me.lnkShipmentContDetails.AutoSize = True
        Me.lnkShipmentContDetails.BackColor = System.Drawing.Color.Transparent
        Me.lnkShipmentContDetails.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkShipmentContDetails.Location = New System.Drawing.Point(518, 10)
        Me.lnkShipmentContDetails.Name = "lnkShipmentContDetails"
        Me.lnkShipmentContDetails.Size = New System.Drawing.Size(100, 13)
        Me.lnkShipmentContDetails.TabIndex = 182
        Me.lnkShipmentContDetails.TabStop = True
        Me.lnkShipmentContDetails.Text = "Containers in Group"
        '
        'lnkBLInfo
        '
        Me.lnkBLInfo.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkBLInfo.Location = New System.Drawing.Point(466, 10)
        Me.lnkBLInfo.Name = "lnkBLInfo"
        Me.lnkBLInfo.Size = New System.Drawing.Size(48, 20)
        Me.lnkBLInfo.TabIndex = 123
        Me.lnkBLInfo.Values.Text = "BL Info"
        '
        'lnkConsigneeInfo
        '
        Me.lnkConsigneeInfo.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkConsigneeInfo.Location = New System.Drawing.Point(357, 10)
        Me.lnkConsigneeInfo.Name = "lnkConsigneeInfo"
        Me.lnkConsigneeInfo.Size = New System.Drawing.Size(93, 20)
        Me.lnkConsigneeInfo.TabIndex = 122
        Me.lnkConsigneeInfo.Values.Text = "Consignee Info"
        '
        'lnkInfo
        '
        Me.lnkInfo.Location = New System.Drawing.Point(998, 1)
        Me.lnkInfo.Name = "lnkInfo"
        Me.lnkInfo.Size = New System.Drawing.Size(32, 20)
        Me.lnkInfo.TabIndex = 121
        Me.lnkInfo.Values.Text = "Info"
        '
        'chkbxShowAll
        '
        Me.chkbxShowAll.Checked = True
        Me.chkbxShowAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxShowAll.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxShowAll.Location = New System.Drawing.Point(732, 10)
        Me.chkbxShowAll.Name = "chkbxShowAll"
        Me.chkbxShowAll.Size = New System.Drawing.Size(95, 14)
        Me.chkbxShowAll.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxShowAll.TabIndex = 120
        Me.chkbxShowAll.Text = "Show All Pending"
        Me.chkbxShowAll.Values.Text = "Show All Pending"
        '
        'btnCritical
        '
        Me.btnCritical.Location = New System.Drawing.Point(843, -1)
        Me.btnCritical.Name = "btnCritical"
        Me.btnCritical.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.btnCritical.Size = New System.Drawing.Size(150, 24)
        Me.btnCritical.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnCritical.TabIndex = 119
        Me.btnCritical.Values.Image = CType(resources.GetObject("btnCritical.Values.Image"), System.Drawing.Image)
        Me.btnCritical.Values.Text = "Urgent / Critical Job"
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(204, 6)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(147, 23)
        Me.txtBL.TabIndex = 116
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(4, 5)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(190, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 115
        Me.KryptonLabel40.Values.Text = "Search Container / Booking No:"
        '
        'lnkRefresh
        '
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.Location = New System.Drawing.Point(643, 10)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(68, 13)
        Me.lnkRefresh.TabIndex = 125
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "Refresh Lists"
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'UIExportContainerDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1047, 637)
        Me.Controls.Add(Me.lnkShipmentContDetails)
        Me.Controls.Add(Me.lnkRefresh)
        Me.Controls.Add(Me.lnkBLInfo)
        Me.Controls.Add(Me.lnkConsigneeInfo)
        Me.Controls.Add(Me.lnkInfo)
        Me.Controls.Add(Me.chkbxShowAll)
        Me.Controls.Add(Me.btnCritical)
        Me.Controls.Add(Me.txtBL)
        Me.Controls.Add(Me.KryptonLabel40)
        Me.Controls.Add(Me.krNavContainer)
        Me.Name = "UIExportContainerDetails"
        Me.Text = "Export Container Details"
        CType(Me.lvBookedContainers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuBookings.ResumeLayout(False)
        CType(Me.krNavContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krNavContainer.ResumeLayout(False)
        CType(Me.krpageBookings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageBookings.ResumeLayout(False)
        CType(Me.krPageOutSideContainers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageOutSideContainers.ResumeLayout(False)
        CType(Me.pnlExaminationRelease, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlExaminationRelease.ResumeLayout(False)
        Me.pnlExaminationRelease.PerformLayout()
        CType(Me.lvFHS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRelMain.ResumeLayout(False)
        Me.pnlRelMain.PerformLayout()
        CType(Me.lvPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuDeleteLog.ResumeLayout(False)
        CType(Me.krPageTerminalContainers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageTerminalContainers.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.KryptonNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator2.ResumeLayout(False)
        CType(Me.KryptonPage8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage8.ResumeLayout(False)
        Me.KryptonPage8.PerformLayout()
        CType(Me.lvPermits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMDA.ResumeLayout(False)
        Me.pnlMDA.PerformLayout()
        Me.pnlPermit.ResumeLayout(False)
        Me.pnlPermit.PerformLayout()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage4.ResumeLayout(False)
        Me.KryptonPage4.PerformLayout()
        Me.pnlBookingmain.ResumeLayout(False)
        Me.pnlBookingmain.PerformLayout()
        Me.grpYardDates.ResumeLayout(False)
        Me.grpYardDates.PerformLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        Me.KryptonPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.lvPaymentsMade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuDeletePayment.ResumeLayout(False)
        CType(Me.lvTerminalStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvTerminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krPageShipside, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageShipside.ResumeLayout(False)
        CType(Me.lvShipside, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.lvShipsideStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.krbtnShipped, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krbtnShipped.ResumeLayout(False)
        CType(Me.lvShipped, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
