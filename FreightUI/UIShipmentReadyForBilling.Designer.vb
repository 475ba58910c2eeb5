Partial Class UIShipmentReadyForBilling
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlReleaseMain = New System.Windows.Forms.Panel()
        Me.lblPendingBLs = New System.Windows.Forms.Label()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxFilesReceived = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.cboBillStatus = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBillingRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpFilesReceived = New System.Windows.Forms.DateTimePicker()
        Me.dtpBillDate = New System.Windows.Forms.DateTimePicker()
        Me.txtBillNumber = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtOtherInvAmount = New MaskedTextBox.MaskedTextBox()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.lvClearingBilling = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn59 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn60 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn64 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn35 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn33 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn62 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.btnBillCancel = New Stimulsoft.Controls.StiButton()
        Me.btnBillAdd = New Stimulsoft.Controls.StiButton()
        Me.StiButton4 = New Stimulsoft.Controls.StiButton()
        Me.lvRelease1 = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn67 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn68 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn69 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnSearch = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBL = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnRefreshList = New System.Windows.Forms.LinkLabel()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.krPageClearingJobs = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.chkbxClearingCheckboxes = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.krPageFilesReceived = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.chkbxClearingCheckboxesFilesReceived = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lvBillFilesReceived = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn92 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn93 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn94 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvClearingBillingFilesReceived = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn95 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn96 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn97 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn42 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn38 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn45 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn72 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn101 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn107 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn102 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn103 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn104 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn63 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuClearingBill = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmusReadyForBilling = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmusNewInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.StiButton10 = New Stimulsoft.Controls.StiButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtInvoiceAmount = New System.Windows.Forms.TextBox()
        Me.btnAddTaxTable = New Stimulsoft.Controls.StiButton()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTaxTable = New Stimulsoft.Controls.StiComboBox()
        Me.txtLevy = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtTaxableAmount = New System.Windows.Forms.TextBox()
        Me.txtTotalInvoiceAmount = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblReceivedBLs = New System.Windows.Forms.Label()
        Me.cboFileReceivedStatus = New Stimulsoft.Controls.StiComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBillingRemarksFilesReceived = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtTax = New MaskedTextBox.MaskedTextBox()
        Me.btnBillAddFilesReceived = New Stimulsoft.Controls.StiButton()
        Me.lblSaveResultsFilesReceived = New System.Windows.Forms.Label()
        Me.StiButton12 = New Stimulsoft.Controls.StiButton()
        Me.krPageBilled = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.chkbxClearingCheckboxesBilled = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lvBillBilled = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn50 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn51 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn52 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvClearingBillingBilled = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn53 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn54 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn55 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn43 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn56 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn71 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn74 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn57 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn58 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn109 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn65 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn66 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn70 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn73 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.StiButton2 = New Stimulsoft.Controls.StiButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblBillsBLs = New System.Windows.Forms.Label()
        Me.cboBillsStatus = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBillingRemarksBilled = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDateDispatched = New System.Windows.Forms.DateTimePicker()
        Me.btnBillAddBilled = New Stimulsoft.Controls.StiButton()
        Me.lblSaveResultsBilled = New System.Windows.Forms.Label()
        Me.StiButton6 = New Stimulsoft.Controls.StiButton()
        Me.krPageDispatched = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.chkbxClearingCheckboxesDispatched = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lvBillDispatched = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn75 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn76 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn77 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvClearingBillingDispatched = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn78 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn79 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn80 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn88 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn81 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn89 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn82 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn83 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn84 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn85 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn86 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn87 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn90 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.StiButton7 = New Stimulsoft.Controls.StiButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lnkDispDeliveredByRefresh = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.cboBillDeliveredBY = New Stimulsoft.Controls.StiComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbldispatchedBLs = New System.Windows.Forms.Label()
        Me.cboDispatchedStatus = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblDeliveryStatus = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDateDelivered = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDeliveryReceivedBy = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBillingRemarksDispatched = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnBillAddDispatched = New Stimulsoft.Controls.StiButton()
        Me.lblSaveResultsDispatched = New System.Windows.Forms.Label()
        Me.StiButton9 = New Stimulsoft.Controls.StiButton()
        Me.krPagePayments = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnPaymentDetails = New Stimulsoft.Controls.StiButton()
        Me.lblPaymentsBLs = New System.Windows.Forms.Label()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lblSaveResults1 = New System.Windows.Forms.Label()
        Me.chkbxPayment = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lvPayment = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn46 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn47 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn48 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.StiButton1 = New Stimulsoft.Controls.StiButton()
        Me.btnUpdatePayment = New Stimulsoft.Controls.StiButton()
        Me.StiButton3 = New Stimulsoft.Controls.StiButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtPaidRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDue = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPaid = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpFullPayment = New System.Windows.Forms.DateTimePicker()
        Me.chkbxFullPayment = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.dtpPartialPayment = New System.Windows.Forms.DateTimePicker()
        Me.chkbxPartialPayment = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lvPaymentShipmentList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn32 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn34 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn36 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn37 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn49 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn61 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn91 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn31 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn98 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn39 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn40 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn41 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn44 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.krPagePartPayments = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.krPageFreehand = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.chkbxFreehandList = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnFreehandFreightPaid = New System.Windows.Forms.Button()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.chkbxFreehandChargesPaid = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lvFreehandList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn18 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn19 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn20 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn21 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.krpagePickup = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lnkPickItems = New System.Windows.Forms.LinkLabel()
        Me.chkbxPickUpList = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnPickUpChargesPaid = New System.Windows.Forms.Button()
        Me.dtpPickupDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.chkbxPickupChargesPaid = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lvPickUpFreight = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn22 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn23 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn24 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn25 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn26 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn27 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn28 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn29 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn30 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lnkBLInfo = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.QtyInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlReleaseMain.SuspendLayout()
        CType(Me.lvClearingBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvRelease1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.krPageClearingJobs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageClearingJobs.SuspendLayout()
        CType(Me.krPageFilesReceived, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageFilesReceived.SuspendLayout()
        CType(Me.lvBillFilesReceived, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvClearingBillingFilesReceived, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuClearingBill.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.krPageBilled, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageBilled.SuspendLayout()
        CType(Me.lvBillBilled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvClearingBillingBilled, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.krPageDispatched, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageDispatched.SuspendLayout()
        CType(Me.lvBillDispatched, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvClearingBillingDispatched, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.krPagePayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPagePayments.SuspendLayout()
        CType(Me.lvPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lvPaymentShipmentList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krPagePartPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krPageFreehand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageFreehand.SuspendLayout()
        CType(Me.lvFreehandList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krpagePickup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpagePickup.SuspendLayout()
        CType(Me.lvPickUpFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlReleaseMain
        '
        Me.pnlReleaseMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlReleaseMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlReleaseMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlReleaseMain.Controls.Add(Me.lblPendingBLs)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel6)
        Me.pnlReleaseMain.Controls.Add(Me.chkbxFilesReceived)
        Me.pnlReleaseMain.Controls.Add(Me.cboBillStatus)
        Me.pnlReleaseMain.Controls.Add(Me.Label1)
        Me.pnlReleaseMain.Controls.Add(Me.txtBillingRemarks)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel38)
        Me.pnlReleaseMain.Controls.Add(Me.dtpFilesReceived)
        Me.pnlReleaseMain.Location = New System.Drawing.Point(3, 345)
        Me.pnlReleaseMain.Name = "pnlReleaseMain"
        Me.pnlReleaseMain.Size = New System.Drawing.Size(671, 139)
        Me.pnlReleaseMain.TabIndex = 100
        '
        'lblPendingBLs
        '
        Me.lblPendingBLs.AutoSize = True
        Me.lblPendingBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPendingBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblPendingBLs.Location = New System.Drawing.Point(410, 75)
        Me.lblPendingBLs.Name = "lblPendingBLs"
        Me.lblPendingBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblPendingBLs.TabIndex = 207
        Me.lblPendingBLs.Text = "."
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(402, 15)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(113, 20)
        Me.KryptonLabel6.TabIndex = 187
        Me.KryptonLabel6.Values.Text = "Date File Received:"
        '
        'chkbxFilesReceived
        '
        Me.chkbxFilesReceived.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxFilesReceived.Location = New System.Drawing.Point(219, 15)
        Me.chkbxFilesReceived.Name = "chkbxFilesReceived"
        Me.chkbxFilesReceived.Size = New System.Drawing.Size(99, 20)
        Me.chkbxFilesReceived.TabIndex = 110
        Me.chkbxFilesReceived.Text = "Files Received"
        Me.chkbxFilesReceived.Values.Text = "Files Received"
        '
        'cboBillStatus
        '
        Me.cboBillStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillStatus.FormattingEnabled = True
        Me.cboBillStatus.Items.AddRange(New Object() {"AWAITING FILE", "FILE RECEIVED", "ON HOLD", "PENDING"})
        Me.cboBillStatus.Location = New System.Drawing.Point(58, 15)
        Me.cboBillStatus.Name = "cboBillStatus"
        Me.cboBillStatus.Size = New System.Drawing.Size(135, 21)
        Me.cboBillStatus.Sorted = True
        Me.cboBillStatus.TabIndex = 186
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "Bill Status:"
        '
        'txtBillingRemarks
        '
        Me.txtBillingRemarks.Location = New System.Drawing.Point(145, 64)
        Me.txtBillingRemarks.MaxLength = 250
        Me.txtBillingRemarks.Multiline = True
        Me.txtBillingRemarks.Name = "txtBillingRemarks"
        Me.txtBillingRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBillingRemarks.Size = New System.Drawing.Size(218, 63)
        Me.txtBillingRemarks.TabIndex = 106
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(12, 64)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel38.TabIndex = 108
        Me.KryptonLabel38.Values.Text = "Remarks / Comments:"
        '
        'dtpFilesReceived
        '
        Me.dtpFilesReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFilesReceived.Enabled = False
        Me.dtpFilesReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFilesReceived.Location = New System.Drawing.Point(521, 18)
        Me.dtpFilesReceived.Name = "dtpFilesReceived"
        Me.dtpFilesReceived.Size = New System.Drawing.Size(134, 20)
        Me.dtpFilesReceived.TabIndex = 111
        Me.dtpFilesReceived.Value = New Date(2017, 8, 3, 0, 0, 0, 0)
        '
        'dtpBillDate
        '
        Me.dtpBillDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpBillDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBillDate.Location = New System.Drawing.Point(91, 71)
        Me.dtpBillDate.Name = "dtpBillDate"
        Me.dtpBillDate.Size = New System.Drawing.Size(132, 20)
        Me.dtpBillDate.TabIndex = 189
        Me.dtpBillDate.Value = New Date(2018, 1, 31, 0, 0, 0, 0)
        '
        'txtBillNumber
        '
        Me.txtBillNumber.Location = New System.Drawing.Point(254, 70)
        Me.txtBillNumber.MaxLength = 20
        Me.txtBillNumber.Name = "txtBillNumber"
        Me.txtBillNumber.Size = New System.Drawing.Size(76, 23)
        Me.txtBillNumber.TabIndex = 188
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(248, 44)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel2.TabIndex = 187
        Me.KryptonLabel2.Values.Text = "Invoice No."
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Location = New System.Drawing.Point(466, 4)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(63, 21)
        Me.cboCurrency.Sorted = True
        Me.cboCurrency.TabIndex = 184
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(310, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(153, 13)
        Me.Label25.TabIndex = 183
        Me.Label25.Text = "Invoice Amount(Tax Inclusive):"
        '
        'txtOtherInvAmount
        '
        Me.txtOtherInvAmount.Location = New System.Drawing.Point(466, 128)
        Me.txtOtherInvAmount.Masked = MaskedTextBox.Mask.AmountOnly
        Me.txtOtherInvAmount.Name = "txtOtherInvAmount"
        Me.txtOtherInvAmount.Size = New System.Drawing.Size(121, 20)
        Me.txtOtherInvAmount.TabIndex = 182
        Me.txtOtherInvAmount.Text = "0"
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Green
        Me.lblSaveResults.Location = New System.Drawing.Point(692, 522)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(227, 29)
        Me.lblSaveResults.TabIndex = 111
        '
        'lvClearingBilling
        '
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn59)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn60)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn64)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn35)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn33)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn2)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn62)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn4)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn5)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn6)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn11)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn3)
        Me.lvClearingBilling.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvClearingBilling.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvClearingBilling.CellEditUseWholeCell = False
        Me.lvClearingBilling.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn59, Me.OlvColumn60, Me.OlvColumn64, Me.OlvColumn35, Me.OlvColumn33, Me.OlvColumn2, Me.OlvColumn62, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn11, Me.OlvColumn3})
        Me.lvClearingBilling.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClearingBilling.FullRowSelect = True
        Me.lvClearingBilling.GridLines = True
        Me.lvClearingBilling.HideSelection = False
        Me.lvClearingBilling.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClearingBilling.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClearingBilling.Location = New System.Drawing.Point(2, 3)
        Me.lvClearingBilling.Name = "lvClearingBilling"
        Me.lvClearingBilling.ShowGroups = False
        Me.lvClearingBilling.Size = New System.Drawing.Size(1023, 336)
        Me.lvClearingBilling.TabIndex = 134
        Me.lvClearingBilling.UseCompatibleStateImageBehavior = False
        Me.lvClearingBilling.View = System.Windows.Forms.View.Details
        '
        'OlvColumn59
        '
        Me.OlvColumn59.AspectName = "client.name"
        Me.OlvColumn59.IsEditable = False
        Me.OlvColumn59.Text = "CONSIGNEE"
        Me.OlvColumn59.Width = 218
        '
        'OlvColumn60
        '
        Me.OlvColumn60.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn60.Text = "B/L NO."
        Me.OlvColumn60.Width = 120
        '
        'OlvColumn64
        '
        Me.OlvColumn64.AspectName = "norrarix.oceanmaster.JobType"
        Me.OlvColumn64.IsEditable = False
        Me.OlvColumn64.Text = "JOB TYPE"
        Me.OlvColumn64.Width = 120
        '
        'OlvColumn35
        '
        Me.OlvColumn35.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn35.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn35.Text = "ETA"
        Me.OlvColumn35.Width = 120
        '
        'OlvColumn33
        '
        Me.OlvColumn33.AspectName = "norrarix.rel.dateClosed"
        Me.OlvColumn33.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn33.Text = "FILE CLOSED"
        Me.OlvColumn33.Width = 102
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "norrarix.rel.datedelivered"
        Me.OlvColumn2.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "DATE DELIVERED"
        Me.OlvColumn2.Width = 120
        '
        'OlvColumn62
        '
        Me.OlvColumn62.AspectName = "ClientPackage"
        Me.OlvColumn62.IsEditable = False
        Me.OlvColumn62.Text = "PRODUCTS"
        Me.OlvColumn62.Width = 151
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "norrarix.oceanmaster.T20FT"
        Me.OlvColumn4.IsEditable = False
        Me.OlvColumn4.Text = "20FT"
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "norrarix.oceanmaster.F40FT"
        Me.OlvColumn5.IsEditable = False
        Me.OlvColumn5.Text = "40FT"
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "norrarix.oceanmaster.TUEs"
        Me.OlvColumn6.IsEditable = False
        Me.OlvColumn6.Text = "TUEs"
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "norrarix.oceanmaster.ExWH"
        Me.OlvColumn11.IsEditable = False
        Me.OlvColumn11.Text = "EX W/H"
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn3.IsEditable = False
        Me.OlvColumn3.Text = "STATUS"
        Me.OlvColumn3.Width = 200
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'btnBillCancel
        '
        Me.btnBillCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBillCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnBillCancel.Image = Nothing
        Me.btnBillCancel.Location = New System.Drawing.Point(879, 451)
        Me.btnBillCancel.Name = "btnBillCancel"
        Me.btnBillCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnBillCancel.TabIndex = 181
        Me.btnBillCancel.Text = "&Cancel"
        Me.btnBillCancel.UseVisualStyleBackColor = True
        '
        'btnBillAdd
        '
        Me.btnBillAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBillAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnBillAdd.Image = Nothing
        Me.btnBillAdd.Location = New System.Drawing.Point(687, 441)
        Me.btnBillAdd.Name = "btnBillAdd"
        Me.btnBillAdd.Size = New System.Drawing.Size(110, 52)
        Me.btnBillAdd.TabIndex = 179
        Me.btnBillAdd.Text = "&Update"
        Me.btnBillAdd.UseVisualStyleBackColor = True
        '
        'StiButton4
        '
        Me.StiButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StiButton4.BackColor = System.Drawing.Color.Transparent
        Me.StiButton4.Enabled = False
        Me.StiButton4.Image = Nothing
        Me.StiButton4.Location = New System.Drawing.Point(805, 451)
        Me.StiButton4.Name = "StiButton4"
        Me.StiButton4.Size = New System.Drawing.Size(68, 29)
        Me.StiButton4.TabIndex = 180
        Me.StiButton4.Text = "&Delete"
        Me.StiButton4.UseVisualStyleBackColor = True
        Me.StiButton4.Visible = False
        '
        'lvRelease1
        '
        Me.lvRelease1.AllColumns.Add(Me.OlvColumn67)
        Me.lvRelease1.AllColumns.Add(Me.OlvColumn68)
        Me.lvRelease1.AllColumns.Add(Me.OlvColumn69)
        Me.lvRelease1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvRelease1.CellEditUseWholeCell = False
        Me.lvRelease1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn67, Me.OlvColumn68, Me.OlvColumn69})
        Me.lvRelease1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvRelease1.FullRowSelect = True
        Me.lvRelease1.HideSelection = False
        Me.lvRelease1.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvRelease1.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvRelease1.Location = New System.Drawing.Point(685, 372)
        Me.lvRelease1.Name = "lvRelease1"
        Me.lvRelease1.ShowGroups = False
        Me.lvRelease1.Size = New System.Drawing.Size(320, 65)
        Me.lvRelease1.TabIndex = 186
        Me.lvRelease1.UseCompatibleStateImageBehavior = False
        Me.lvRelease1.View = System.Windows.Forms.View.Details
        '
        'OlvColumn67
        '
        Me.OlvColumn67.AspectName = "AccountsFileReceived"
        Me.OlvColumn67.Text = "File Received"
        Me.OlvColumn67.Width = 104
        '
        'OlvColumn68
        '
        Me.OlvColumn68.AspectName = "Billed"
        Me.OlvColumn68.Text = "Billed"
        Me.OlvColumn68.Width = 89
        '
        'OlvColumn69
        '
        Me.OlvColumn69.AspectName = "Dispatched"
        Me.OlvColumn69.Text = "Dispatched"
        Me.OlvColumn69.Width = 119
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(930, 7)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(92, 24)
        Me.btnSelectBL.TabIndex = 190
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(849, 7)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 24)
        Me.btnSearch.TabIndex = 189
        Me.btnSearch.Values.Text = "Search BL"
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(695, 9)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(147, 23)
        Me.txtBL.TabIndex = 188
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(615, 9)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 187
        Me.KryptonLabel40.Values.Text = "Search BL:"
        '
        'lnRefreshList
        '
        Me.lnRefreshList.AutoSize = True
        Me.lnRefreshList.Location = New System.Drawing.Point(3, 9)
        Me.lnRefreshList.Name = "lnRefreshList"
        Me.lnRefreshList.Size = New System.Drawing.Size(63, 13)
        Me.lnRefreshList.TabIndex = 191
        Me.lnRefreshList.TabStop = True
        Me.lnRefreshList.Text = "Refresh List"
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 37)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krPageClearingJobs, Me.krPageFilesReceived, Me.krPageBilled, Me.krPageDispatched, Me.krPagePayments, Me.krPagePartPayments, Me.krPageFreehand, Me.krpagePickup})
        Me.KryptonNavigator1.SelectedIndex = 1
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1028, 587)
        Me.KryptonNavigator1.TabIndex = 192
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'krPageClearingJobs
        '
        Me.krPageClearingJobs.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageClearingJobs.Controls.Add(Me.chkbxClearingCheckboxes)
        Me.krPageClearingJobs.Controls.Add(Me.lvRelease1)
        Me.krPageClearingJobs.Controls.Add(Me.lvClearingBilling)
        Me.krPageClearingJobs.Controls.Add(Me.btnBillCancel)
        Me.krPageClearingJobs.Controls.Add(Me.pnlReleaseMain)
        Me.krPageClearingJobs.Controls.Add(Me.btnBillAdd)
        Me.krPageClearingJobs.Controls.Add(Me.lblSaveResults)
        Me.krPageClearingJobs.Controls.Add(Me.StiButton4)
        Me.krPageClearingJobs.Flags = 65534
        Me.krPageClearingJobs.LastVisibleSet = True
        Me.krPageClearingJobs.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageClearingJobs.Name = "krPageClearingJobs"
        Me.krPageClearingJobs.Size = New System.Drawing.Size(1026, 558)
        Me.krPageClearingJobs.Text = "OPERATIONS CLOSED FILES"
        Me.krPageClearingJobs.ToolTipTitle = "Page ToolTip"
        Me.krPageClearingJobs.UniqueName = "8E8747FEDD9941117C8EFDCB20978036"
        '
        'chkbxClearingCheckboxes
        '
        Me.chkbxClearingCheckboxes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkbxClearingCheckboxes.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxClearingCheckboxes.Location = New System.Drawing.Point(687, 345)
        Me.chkbxClearingCheckboxes.Name = "chkbxClearingCheckboxes"
        Me.chkbxClearingCheckboxes.Size = New System.Drawing.Size(110, 20)
        Me.chkbxClearingCheckboxes.TabIndex = 205
        Me.chkbxClearingCheckboxes.Text = "List Checkboxes"
        Me.chkbxClearingCheckboxes.Values.Text = "List Checkboxes"
        '
        'krPageFilesReceived
        '
        Me.krPageFilesReceived.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageFilesReceived.Controls.Add(Me.KryptonLabel7)
        Me.krPageFilesReceived.Controls.Add(Me.Panel4)
        Me.krPageFilesReceived.Controls.Add(Me.chkbxClearingCheckboxesFilesReceived)
        Me.krPageFilesReceived.Controls.Add(Me.lvBillFilesReceived)
        Me.krPageFilesReceived.Controls.Add(Me.lvClearingBillingFilesReceived)
        Me.krPageFilesReceived.Controls.Add(Me.StiButton10)
        Me.krPageFilesReceived.Controls.Add(Me.Panel3)
        Me.krPageFilesReceived.Controls.Add(Me.btnBillAddFilesReceived)
        Me.krPageFilesReceived.Controls.Add(Me.lblSaveResultsFilesReceived)
        Me.krPageFilesReceived.Controls.Add(Me.StiButton12)
        Me.krPageFilesReceived.Flags = 65534
        Me.krPageFilesReceived.LastVisibleSet = True
        Me.krPageFilesReceived.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageFilesReceived.Name = "krPageFilesReceived"
        Me.krPageFilesReceived.Size = New System.Drawing.Size(1026, 558)
        Me.krPageFilesReceived.Text = "FILES RECEIVED BY A/C"
        Me.krPageFilesReceived.ToolTipTitle = "Page ToolTip"
        Me.krPageFilesReceived.UniqueName = "C816536E871248E872BF5DE5C7BB6A47"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel7.Location = New System.Drawing.Point(857, 346)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(158, 20)
        Me.KryptonLabel7.TabIndex = 224
        Me.KryptonLabel7.Values.Text = "Days Received Over 3 Days"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Red
        Me.Panel4.Location = New System.Drawing.Point(828, 348)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(30, 17)
        Me.Panel4.TabIndex = 223
        '
        'chkbxClearingCheckboxesFilesReceived
        '
        Me.chkbxClearingCheckboxesFilesReceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkbxClearingCheckboxesFilesReceived.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxClearingCheckboxesFilesReceived.Location = New System.Drawing.Point(686, 346)
        Me.chkbxClearingCheckboxesFilesReceived.Name = "chkbxClearingCheckboxesFilesReceived"
        Me.chkbxClearingCheckboxesFilesReceived.Size = New System.Drawing.Size(110, 20)
        Me.chkbxClearingCheckboxesFilesReceived.TabIndex = 222
        Me.chkbxClearingCheckboxesFilesReceived.Text = "List Checkboxes"
        Me.chkbxClearingCheckboxesFilesReceived.Values.Text = "List Checkboxes"
        '
        'lvBillFilesReceived
        '
        Me.lvBillFilesReceived.AllColumns.Add(Me.OlvColumn92)
        Me.lvBillFilesReceived.AllColumns.Add(Me.OlvColumn93)
        Me.lvBillFilesReceived.AllColumns.Add(Me.OlvColumn94)
        Me.lvBillFilesReceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvBillFilesReceived.CellEditUseWholeCell = False
        Me.lvBillFilesReceived.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn92, Me.OlvColumn93, Me.OlvColumn94})
        Me.lvBillFilesReceived.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBillFilesReceived.FullRowSelect = True
        Me.lvBillFilesReceived.HideSelection = False
        Me.lvBillFilesReceived.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvBillFilesReceived.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvBillFilesReceived.Location = New System.Drawing.Point(684, 378)
        Me.lvBillFilesReceived.Name = "lvBillFilesReceived"
        Me.lvBillFilesReceived.ShowGroups = False
        Me.lvBillFilesReceived.Size = New System.Drawing.Size(320, 65)
        Me.lvBillFilesReceived.TabIndex = 216
        Me.lvBillFilesReceived.UseCompatibleStateImageBehavior = False
        Me.lvBillFilesReceived.View = System.Windows.Forms.View.Details
        '
        'OlvColumn92
        '
        Me.OlvColumn92.AspectName = "AccountsFileReceived"
        Me.OlvColumn92.Text = "File Received"
        Me.OlvColumn92.Width = 104
        '
        'OlvColumn93
        '
        Me.OlvColumn93.AspectName = "Billed"
        Me.OlvColumn93.Text = "Billed"
        Me.OlvColumn93.Width = 89
        '
        'OlvColumn94
        '
        Me.OlvColumn94.AspectName = "Dispatched"
        Me.OlvColumn94.Text = "Dispatched"
        Me.OlvColumn94.Width = 119
        '
        'lvClearingBillingFilesReceived
        '
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn95)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn96)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn97)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn42)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn38)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn45)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn72)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn101)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn107)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn102)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn103)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn104)
        Me.lvClearingBillingFilesReceived.AllColumns.Add(Me.OlvColumn63)
        Me.lvClearingBillingFilesReceived.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvClearingBillingFilesReceived.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvClearingBillingFilesReceived.CellEditEnterChangesRows = True
        Me.lvClearingBillingFilesReceived.CellEditTabChangesRows = True
        Me.lvClearingBillingFilesReceived.CellEditUseWholeCell = False
        Me.lvClearingBillingFilesReceived.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn95, Me.OlvColumn96, Me.OlvColumn97, Me.OlvColumn42, Me.OlvColumn38, Me.OlvColumn45, Me.OlvColumn72, Me.OlvColumn101, Me.OlvColumn107, Me.OlvColumn102, Me.OlvColumn103, Me.OlvColumn104, Me.OlvColumn63})
        Me.lvClearingBillingFilesReceived.ContextMenuStrip = Me.cmuClearingBill
        Me.lvClearingBillingFilesReceived.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClearingBillingFilesReceived.FullRowSelect = True
        Me.lvClearingBillingFilesReceived.GridLines = True
        Me.lvClearingBillingFilesReceived.HideSelection = False
        Me.lvClearingBillingFilesReceived.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClearingBillingFilesReceived.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClearingBillingFilesReceived.Location = New System.Drawing.Point(1, 3)
        Me.lvClearingBillingFilesReceived.Name = "lvClearingBillingFilesReceived"
        Me.lvClearingBillingFilesReceived.ShowGroups = False
        Me.lvClearingBillingFilesReceived.Size = New System.Drawing.Size(1023, 337)
        Me.lvClearingBillingFilesReceived.TabIndex = 208
        Me.lvClearingBillingFilesReceived.UseCellFormatEvents = True
        Me.lvClearingBillingFilesReceived.UseCompatibleStateImageBehavior = False
        Me.lvClearingBillingFilesReceived.View = System.Windows.Forms.View.Details
        '
        'OlvColumn95
        '
        Me.OlvColumn95.AspectName = "client.name"
        Me.OlvColumn95.IsEditable = False
        Me.OlvColumn95.Text = "CONSIGNEE"
        Me.OlvColumn95.Width = 218
        '
        'OlvColumn96
        '
        Me.OlvColumn96.AspectName = "client.phone"
        Me.OlvColumn96.IsEditable = False
        Me.OlvColumn96.Text = "CONTACT NO"
        Me.OlvColumn96.Width = 83
        '
        'OlvColumn97
        '
        Me.OlvColumn97.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn97.Text = "BL"
        Me.OlvColumn97.Width = 138
        '
        'OlvColumn42
        '
        Me.OlvColumn42.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn42.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn42.Text = "ETA"
        Me.OlvColumn42.Width = 120
        '
        'OlvColumn38
        '
        Me.OlvColumn38.AspectName = "norrarix.rel.dateClosed"
        Me.OlvColumn38.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn38.Text = "FILE CLOSED"
        Me.OlvColumn38.Width = 120
        '
        'OlvColumn45
        '
        Me.OlvColumn45.AspectName = "norrarix.Bil.AccountsDateFileReceived"
        Me.OlvColumn45.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn45.Text = "DATE RECEIVED"
        Me.OlvColumn45.Width = 120
        '
        'OlvColumn72
        '
        Me.OlvColumn72.AspectName = "DateClosedReceivedPeriod"
        Me.OlvColumn72.Text = "DAYS"
        '
        'OlvColumn101
        '
        Me.OlvColumn101.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn101.IsEditable = False
        Me.OlvColumn101.Text = "SHIPPING LINE"
        Me.OlvColumn101.Width = 140
        '
        'OlvColumn107
        '
        Me.OlvColumn107.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn107.IsEditable = False
        Me.OlvColumn107.Text = "STATUS"
        Me.OlvColumn107.Width = 200
        '
        'OlvColumn102
        '
        Me.OlvColumn102.AspectName = "ClientPackage"
        Me.OlvColumn102.IsEditable = False
        Me.OlvColumn102.Text = "PRODUCTS"
        Me.OlvColumn102.Width = 151
        '
        'OlvColumn103
        '
        Me.OlvColumn103.AspectName = "norrarix.oceanmaster.T20FT"
        Me.OlvColumn103.IsEditable = False
        Me.OlvColumn103.Text = "20FT"
        '
        'OlvColumn104
        '
        Me.OlvColumn104.AspectName = "norrarix.oceanmaster.F40FT"
        Me.OlvColumn104.IsEditable = False
        Me.OlvColumn104.Text = "40FT"
        '
        'OlvColumn63
        '
        Me.OlvColumn63.AspectName = "FileReceivedDays"
        Me.OlvColumn63.Text = "DAYS PASSED"
        Me.OlvColumn63.Width = 100
        '
        'cmuClearingBill
        '
        Me.cmuClearingBill.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuClearingBill.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem23, Me.cmusReadyForBilling, Me.cmusNewInvoice, Me.QtyInvoiceToolStripMenuItem})
        Me.cmuClearingBill.Name = "cmuCCVR"
        Me.cmuClearingBill.Size = New System.Drawing.Size(181, 114)
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem23.Text = "Delivery"
        Me.ToolStripMenuItem23.Visible = False
        '
        'cmusReadyForBilling
        '
        Me.cmusReadyForBilling.Name = "cmusReadyForBilling"
        Me.cmusReadyForBilling.Size = New System.Drawing.Size(180, 22)
        Me.cmusReadyForBilling.Text = "Ready For Billing"
        '
        'cmusNewInvoice
        '
        Me.cmusNewInvoice.Name = "cmusNewInvoice"
        Me.cmusNewInvoice.Size = New System.Drawing.Size(180, 22)
        Me.cmusNewInvoice.Text = "New Invoice"
        '
        'StiButton10
        '
        Me.StiButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StiButton10.BackColor = System.Drawing.Color.Transparent
        Me.StiButton10.Image = Nothing
        Me.StiButton10.Location = New System.Drawing.Point(878, 452)
        Me.StiButton10.Name = "StiButton10"
        Me.StiButton10.Size = New System.Drawing.Size(68, 29)
        Me.StiButton10.TabIndex = 211
        Me.StiButton10.Text = "&Cancel"
        Me.StiButton10.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.txtInvoiceAmount)
        Me.Panel3.Controls.Add(Me.btnAddTaxTable)
        Me.Panel3.Controls.Add(Me.KryptonLabel4)
        Me.Panel3.Controls.Add(Me.cboTaxTable)
        Me.Panel3.Controls.Add(Me.txtLevy)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.txtTaxableAmount)
        Me.Panel3.Controls.Add(Me.txtTotalInvoiceAmount)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.lblReceivedBLs)
        Me.Panel3.Controls.Add(Me.cboFileReceivedStatus)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.KryptonLabel5)
        Me.Panel3.Controls.Add(Me.dtpBillDate)
        Me.Panel3.Controls.Add(Me.txtBillNumber)
        Me.Panel3.Controls.Add(Me.KryptonLabel2)
        Me.Panel3.Controls.Add(Me.txtBillingRemarksFilesReceived)
        Me.Panel3.Controls.Add(Me.KryptonLabel25)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.cboCurrency)
        Me.Panel3.Controls.Add(Me.txtTax)
        Me.Panel3.Controls.Add(Me.txtOtherInvAmount)
        Me.Panel3.Location = New System.Drawing.Point(2, 346)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(671, 206)
        Me.Panel3.TabIndex = 206
        '
        'txtInvoiceAmount
        '
        Me.txtInvoiceAmount.BackColor = System.Drawing.Color.White
        Me.txtInvoiceAmount.Location = New System.Drawing.Point(535, 4)
        Me.txtInvoiceAmount.Name = "txtInvoiceAmount"
        Me.txtInvoiceAmount.ReadOnly = True
        Me.txtInvoiceAmount.Size = New System.Drawing.Size(130, 20)
        Me.txtInvoiceAmount.TabIndex = 219
        Me.txtInvoiceAmount.Text = "0"
        Me.txtInvoiceAmount.Visible = False
        '
        'btnAddTaxTable
        '
        Me.btnAddTaxTable.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddTaxTable.BackColor = System.Drawing.Color.Transparent
        Me.btnAddTaxTable.Enabled = False
        Me.btnAddTaxTable.Image = Nothing
        Me.btnAddTaxTable.Location = New System.Drawing.Point(635, 29)
        Me.btnAddTaxTable.Name = "btnAddTaxTable"
        Me.btnAddTaxTable.Size = New System.Drawing.Size(30, 29)
        Me.btnAddTaxTable.TabIndex = 218
        Me.btnAddTaxTable.Text = "+"
        Me.btnAddTaxTable.UseVisualStyleBackColor = True
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(399, 33)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(64, 20)
        Me.KryptonLabel4.TabIndex = 217
        Me.KryptonLabel4.Values.Text = "Tax Table:"
        '
        'cboTaxTable
        '
        Me.cboTaxTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxTable.FormattingEnabled = True
        Me.cboTaxTable.Location = New System.Drawing.Point(466, 34)
        Me.cboTaxTable.Name = "cboTaxTable"
        Me.cboTaxTable.Size = New System.Drawing.Size(163, 21)
        Me.cboTaxTable.TabIndex = 216
        '
        'txtLevy
        '
        Me.txtLevy.BackColor = System.Drawing.Color.White
        Me.txtLevy.Location = New System.Drawing.Point(466, 159)
        Me.txtLevy.Name = "txtLevy"
        Me.txtLevy.ReadOnly = True
        Me.txtLevy.Size = New System.Drawing.Size(83, 20)
        Me.txtLevy.TabIndex = 215
        Me.txtLevy.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(385, 131)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 214
        Me.Label7.Text = "Other Charges:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(430, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 214
        Me.Label9.Text = "Levy:"
        '
        'txtTaxableAmount
        '
        Me.txtTaxableAmount.BackColor = System.Drawing.Color.White
        Me.txtTaxableAmount.Location = New System.Drawing.Point(466, 99)
        Me.txtTaxableAmount.Name = "txtTaxableAmount"
        Me.txtTaxableAmount.Size = New System.Drawing.Size(121, 20)
        Me.txtTaxableAmount.TabIndex = 208
        '
        'txtTotalInvoiceAmount
        '
        Me.txtTotalInvoiceAmount.BackColor = System.Drawing.Color.White
        Me.txtTotalInvoiceAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalInvoiceAmount.Location = New System.Drawing.Point(466, 71)
        Me.txtTotalInvoiceAmount.Name = "txtTotalInvoiceAmount"
        Me.txtTotalInvoiceAmount.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalInvoiceAmount.TabIndex = 212
        Me.txtTotalInvoiceAmount.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(380, 102)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 13)
        Me.Label12.TabIndex = 210
        Me.Label12.Text = "Service Charge:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(358, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 13)
        Me.Label10.TabIndex = 211
        Me.Label10.Text = "Tot. Invoice Amt:"
        '
        'lblReceivedBLs
        '
        Me.lblReceivedBLs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblReceivedBLs.AutoSize = True
        Me.lblReceivedBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceivedBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblReceivedBLs.Location = New System.Drawing.Point(236, 15)
        Me.lblReceivedBLs.Name = "lblReceivedBLs"
        Me.lblReceivedBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblReceivedBLs.TabIndex = 207
        Me.lblReceivedBLs.Text = "."
        '
        'cboFileReceivedStatus
        '
        Me.cboFileReceivedStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFileReceivedStatus.FormattingEnabled = True
        Me.cboFileReceivedStatus.Items.AddRange(New Object() {"BILL COMPLETED", "FILE RECEIVED"})
        Me.cboFileReceivedStatus.Location = New System.Drawing.Point(68, 16)
        Me.cboFileReceivedStatus.Name = "cboFileReceivedStatus"
        Me.cboFileReceivedStatus.Size = New System.Drawing.Size(135, 21)
        Me.cboFileReceivedStatus.Sorted = True
        Me.cboFileReceivedStatus.TabIndex = 193
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 192
        Me.Label3.Text = "Bill Status:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(4, 70)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel5.TabIndex = 191
        Me.KryptonLabel5.Values.Text = "Invoice Date:"
        '
        'txtBillingRemarksFilesReceived
        '
        Me.txtBillingRemarksFilesReceived.Location = New System.Drawing.Point(140, 138)
        Me.txtBillingRemarksFilesReceived.MaxLength = 250
        Me.txtBillingRemarksFilesReceived.Multiline = True
        Me.txtBillingRemarksFilesReceived.Name = "txtBillingRemarksFilesReceived"
        Me.txtBillingRemarksFilesReceived.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBillingRemarksFilesReceived.Size = New System.Drawing.Size(218, 41)
        Me.txtBillingRemarksFilesReceived.TabIndex = 106
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(7, 138)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel25.TabIndex = 108
        Me.KryptonLabel25.Values.Text = "Remarks / Comments:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(559, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 183
        Me.Label6.Text = "Tax:"
        '
        'txtTax
        '
        Me.txtTax.Location = New System.Drawing.Point(593, 159)
        Me.txtTax.Masked = MaskedTextBox.Mask.AmountOnly
        Me.txtTax.Name = "txtTax"
        Me.txtTax.Size = New System.Drawing.Size(76, 20)
        Me.txtTax.TabIndex = 182
        Me.txtTax.Text = "0"
        '
        'btnBillAddFilesReceived
        '
        Me.btnBillAddFilesReceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBillAddFilesReceived.BackColor = System.Drawing.Color.Transparent
        Me.btnBillAddFilesReceived.Image = Nothing
        Me.btnBillAddFilesReceived.Location = New System.Drawing.Point(686, 449)
        Me.btnBillAddFilesReceived.Name = "btnBillAddFilesReceived"
        Me.btnBillAddFilesReceived.Size = New System.Drawing.Size(110, 52)
        Me.btnBillAddFilesReceived.TabIndex = 209
        Me.btnBillAddFilesReceived.Text = "&Update"
        Me.btnBillAddFilesReceived.UseVisualStyleBackColor = True
        '
        'lblSaveResultsFilesReceived
        '
        Me.lblSaveResultsFilesReceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSaveResultsFilesReceived.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResultsFilesReceived.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResultsFilesReceived.ForeColor = System.Drawing.Color.Green
        Me.lblSaveResultsFilesReceived.Location = New System.Drawing.Point(691, 521)
        Me.lblSaveResultsFilesReceived.Name = "lblSaveResultsFilesReceived"
        Me.lblSaveResultsFilesReceived.Size = New System.Drawing.Size(227, 29)
        Me.lblSaveResultsFilesReceived.TabIndex = 207
        '
        'StiButton12
        '
        Me.StiButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StiButton12.BackColor = System.Drawing.Color.Transparent
        Me.StiButton12.Enabled = False
        Me.StiButton12.Image = Nothing
        Me.StiButton12.Location = New System.Drawing.Point(804, 452)
        Me.StiButton12.Name = "StiButton12"
        Me.StiButton12.Size = New System.Drawing.Size(68, 29)
        Me.StiButton12.TabIndex = 210
        Me.StiButton12.Text = "&Delete"
        Me.StiButton12.UseVisualStyleBackColor = True
        Me.StiButton12.Visible = False
        '
        'krPageBilled
        '
        Me.krPageBilled.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageBilled.Controls.Add(Me.KryptonLabel8)
        Me.krPageBilled.Controls.Add(Me.Panel5)
        Me.krPageBilled.Controls.Add(Me.chkbxClearingCheckboxesBilled)
        Me.krPageBilled.Controls.Add(Me.lvBillBilled)
        Me.krPageBilled.Controls.Add(Me.lvClearingBillingBilled)
        Me.krPageBilled.Controls.Add(Me.StiButton2)
        Me.krPageBilled.Controls.Add(Me.Panel1)
        Me.krPageBilled.Controls.Add(Me.btnBillAddBilled)
        Me.krPageBilled.Controls.Add(Me.lblSaveResultsBilled)
        Me.krPageBilled.Controls.Add(Me.StiButton6)
        Me.krPageBilled.Flags = 65534
        Me.krPageBilled.LastVisibleSet = True
        Me.krPageBilled.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageBilled.Name = "krPageBilled"
        Me.krPageBilled.Size = New System.Drawing.Size(1026, 558)
        Me.krPageBilled.Text = "BILLS READY FOR DISPATCH"
        Me.krPageBilled.ToolTipTitle = "Page ToolTip"
        Me.krPageBilled.UniqueName = "F824AF9D5DFE489F17873E57C25075EB"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel8.Location = New System.Drawing.Point(831, 352)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(171, 20)
        Me.KryptonLabel8.TabIndex = 226
        Me.KryptonLabel8.Values.Text = "Days Bill Created Over 3 Days"
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.Red
        Me.Panel5.Location = New System.Drawing.Point(802, 354)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(30, 17)
        Me.Panel5.TabIndex = 225
        '
        'chkbxClearingCheckboxesBilled
        '
        Me.chkbxClearingCheckboxesBilled.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkbxClearingCheckboxesBilled.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxClearingCheckboxesBilled.Location = New System.Drawing.Point(686, 349)
        Me.chkbxClearingCheckboxesBilled.Name = "chkbxClearingCheckboxesBilled"
        Me.chkbxClearingCheckboxesBilled.Size = New System.Drawing.Size(110, 20)
        Me.chkbxClearingCheckboxesBilled.TabIndex = 217
        Me.chkbxClearingCheckboxesBilled.Text = "List Checkboxes"
        Me.chkbxClearingCheckboxesBilled.Values.Text = "List Checkboxes"
        '
        'lvBillBilled
        '
        Me.lvBillBilled.AllColumns.Add(Me.OlvColumn50)
        Me.lvBillBilled.AllColumns.Add(Me.OlvColumn51)
        Me.lvBillBilled.AllColumns.Add(Me.OlvColumn52)
        Me.lvBillBilled.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvBillBilled.CellEditUseWholeCell = False
        Me.lvBillBilled.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn50, Me.OlvColumn51, Me.OlvColumn52})
        Me.lvBillBilled.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBillBilled.FullRowSelect = True
        Me.lvBillBilled.HideSelection = False
        Me.lvBillBilled.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvBillBilled.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvBillBilled.Location = New System.Drawing.Point(684, 384)
        Me.lvBillBilled.Name = "lvBillBilled"
        Me.lvBillBilled.ShowGroups = False
        Me.lvBillBilled.Size = New System.Drawing.Size(320, 65)
        Me.lvBillBilled.TabIndex = 216
        Me.lvBillBilled.UseCompatibleStateImageBehavior = False
        Me.lvBillBilled.View = System.Windows.Forms.View.Details
        '
        'OlvColumn50
        '
        Me.OlvColumn50.AspectName = "AccountsFileReceived"
        Me.OlvColumn50.Text = "File Received"
        Me.OlvColumn50.Width = 104
        '
        'OlvColumn51
        '
        Me.OlvColumn51.AspectName = "Billed"
        Me.OlvColumn51.Text = "Billed"
        Me.OlvColumn51.Width = 89
        '
        'OlvColumn52
        '
        Me.OlvColumn52.AspectName = "Dispatched"
        Me.OlvColumn52.Text = "Dispatched"
        Me.OlvColumn52.Width = 119
        '
        'lvClearingBillingBilled
        '
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn53)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn54)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn55)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn43)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn56)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn71)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn74)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn57)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn58)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn109)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn65)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn66)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn70)
        Me.lvClearingBillingBilled.AllColumns.Add(Me.OlvColumn73)
        Me.lvClearingBillingBilled.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvClearingBillingBilled.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvClearingBillingBilled.CellEditEnterChangesRows = True
        Me.lvClearingBillingBilled.CellEditTabChangesRows = True
        Me.lvClearingBillingBilled.CellEditUseWholeCell = False
        Me.lvClearingBillingBilled.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn53, Me.OlvColumn54, Me.OlvColumn55, Me.OlvColumn43, Me.OlvColumn56, Me.OlvColumn71, Me.OlvColumn74, Me.OlvColumn57, Me.OlvColumn58, Me.OlvColumn109, Me.OlvColumn65, Me.OlvColumn66, Me.OlvColumn70, Me.OlvColumn73})
        Me.lvClearingBillingBilled.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClearingBillingBilled.FullRowSelect = True
        Me.lvClearingBillingBilled.GridLines = True
        Me.lvClearingBillingBilled.HideSelection = False
        Me.lvClearingBillingBilled.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClearingBillingBilled.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClearingBillingBilled.Location = New System.Drawing.Point(1, 3)
        Me.lvClearingBillingBilled.Name = "lvClearingBillingBilled"
        Me.lvClearingBillingBilled.ShowGroups = False
        Me.lvClearingBillingBilled.Size = New System.Drawing.Size(1023, 343)
        Me.lvClearingBillingBilled.TabIndex = 208
        Me.lvClearingBillingBilled.UseCellFormatEvents = True
        Me.lvClearingBillingBilled.UseCompatibleStateImageBehavior = False
        Me.lvClearingBillingBilled.View = System.Windows.Forms.View.Details
        '
        'OlvColumn53
        '
        Me.OlvColumn53.AspectName = "client.name"
        Me.OlvColumn53.IsEditable = False
        Me.OlvColumn53.Text = "CONSIGNEE"
        Me.OlvColumn53.Width = 218
        '
        'OlvColumn54
        '
        Me.OlvColumn54.AspectName = "client.phone"
        Me.OlvColumn54.IsEditable = False
        Me.OlvColumn54.Text = "CONTACT NO"
        Me.OlvColumn54.Width = 83
        '
        'OlvColumn55
        '
        Me.OlvColumn55.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn55.Text = "BL"
        Me.OlvColumn55.Width = 138
        '
        'OlvColumn43
        '
        Me.OlvColumn43.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn43.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn43.Text = "ETA"
        Me.OlvColumn43.Width = 120
        '
        'OlvColumn56
        '
        Me.OlvColumn56.AspectName = "norrarix.Bil.AccountsDateFileReceived"
        Me.OlvColumn56.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn56.IsEditable = False
        Me.OlvColumn56.Text = "DATE FILE RECVD"
        Me.OlvColumn56.Width = 120
        '
        'OlvColumn71
        '
        Me.OlvColumn71.AspectName = "norrarix.Bil.BillDate"
        Me.OlvColumn71.AspectToStringFormat = "{0:dd .MMM . yyyy}"
        Me.OlvColumn71.Text = "BILL DATE"
        Me.OlvColumn71.Width = 100
        '
        'OlvColumn74
        '
        Me.OlvColumn74.AspectName = "DateReceivedBilledPeriod"
        Me.OlvColumn74.Text = "DAYS"
        '
        'OlvColumn57
        '
        Me.OlvColumn57.AspectName = "norrarix.Bil.BillNumber"
        Me.OlvColumn57.Text = "BILL NO."
        '
        'OlvColumn58
        '
        Me.OlvColumn58.AspectName = "norrarix.Bil.BillAmount"
        Me.OlvColumn58.Text = "BILL AMT"
        '
        'OlvColumn109
        '
        Me.OlvColumn109.AspectName = "BilledDays"
        Me.OlvColumn109.Text = "BILL DAYS"
        Me.OlvColumn109.Width = 100
        '
        'OlvColumn65
        '
        Me.OlvColumn65.AspectName = "ClientPackage"
        Me.OlvColumn65.IsEditable = False
        Me.OlvColumn65.Text = "PRODUCTS"
        Me.OlvColumn65.Width = 151
        '
        'OlvColumn66
        '
        Me.OlvColumn66.AspectName = "norrarix.oceanmaster.T20FT"
        Me.OlvColumn66.IsEditable = False
        Me.OlvColumn66.Text = "20FT"
        '
        'OlvColumn70
        '
        Me.OlvColumn70.AspectName = "norrarix.oceanmaster.F40FT"
        Me.OlvColumn70.IsEditable = False
        Me.OlvColumn70.Text = "40FT"
        '
        'OlvColumn73
        '
        Me.OlvColumn73.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn73.IsEditable = False
        Me.OlvColumn73.Text = "STATUS"
        Me.OlvColumn73.Width = 200
        '
        'StiButton2
        '
        Me.StiButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StiButton2.BackColor = System.Drawing.Color.Transparent
        Me.StiButton2.Image = Nothing
        Me.StiButton2.Location = New System.Drawing.Point(878, 461)
        Me.StiButton2.Name = "StiButton2"
        Me.StiButton2.Size = New System.Drawing.Size(68, 29)
        Me.StiButton2.TabIndex = 211
        Me.StiButton2.Text = "&Cancel"
        Me.StiButton2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblBillsBLs)
        Me.Panel1.Controls.Add(Me.cboBillsStatus)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.KryptonLabel3)
        Me.Panel1.Controls.Add(Me.txtBillingRemarksBilled)
        Me.Panel1.Controls.Add(Me.KryptonLabel10)
        Me.Panel1.Controls.Add(Me.dtpDateDispatched)
        Me.Panel1.Location = New System.Drawing.Point(2, 349)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(671, 206)
        Me.Panel1.TabIndex = 206
        '
        'lblBillsBLs
        '
        Me.lblBillsBLs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBillsBLs.AutoSize = True
        Me.lblBillsBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBillsBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblBillsBLs.Location = New System.Drawing.Point(400, 10)
        Me.lblBillsBLs.Name = "lblBillsBLs"
        Me.lblBillsBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblBillsBLs.TabIndex = 207
        Me.lblBillsBLs.Text = "."
        '
        'cboBillsStatus
        '
        Me.cboBillsStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillsStatus.FormattingEnabled = True
        Me.cboBillsStatus.Items.AddRange(New Object() {"BILL COMPLETED", "DISPATCHED"})
        Me.cboBillsStatus.Location = New System.Drawing.Point(139, 11)
        Me.cboBillsStatus.Name = "cboBillsStatus"
        Me.cboBillsStatus.Size = New System.Drawing.Size(221, 21)
        Me.cboBillsStatus.Sorted = True
        Me.cboBillsStatus.TabIndex = 195
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(76, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 194
        Me.Label4.Text = "Bill Status:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(38, 55)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(103, 20)
        Me.KryptonLabel3.TabIndex = 113
        Me.KryptonLabel3.Values.Text = "Date Dispatched:"
        '
        'txtBillingRemarksBilled
        '
        Me.txtBillingRemarksBilled.Location = New System.Drawing.Point(142, 113)
        Me.txtBillingRemarksBilled.MaxLength = 250
        Me.txtBillingRemarksBilled.Multiline = True
        Me.txtBillingRemarksBilled.Name = "txtBillingRemarksBilled"
        Me.txtBillingRemarksBilled.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBillingRemarksBilled.Size = New System.Drawing.Size(218, 63)
        Me.txtBillingRemarksBilled.TabIndex = 106
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(9, 113)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel10.TabIndex = 108
        Me.KryptonLabel10.Values.Text = "Remarks / Comments:"
        '
        'dtpDateDispatched
        '
        Me.dtpDateDispatched.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateDispatched.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDispatched.Location = New System.Drawing.Point(142, 56)
        Me.dtpDateDispatched.Name = "dtpDateDispatched"
        Me.dtpDateDispatched.Size = New System.Drawing.Size(143, 20)
        Me.dtpDateDispatched.TabIndex = 112
        Me.dtpDateDispatched.Value = New Date(2018, 1, 31, 0, 0, 0, 0)
        '
        'btnBillAddBilled
        '
        Me.btnBillAddBilled.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBillAddBilled.BackColor = System.Drawing.Color.Transparent
        Me.btnBillAddBilled.Image = Nothing
        Me.btnBillAddBilled.Location = New System.Drawing.Point(686, 458)
        Me.btnBillAddBilled.Name = "btnBillAddBilled"
        Me.btnBillAddBilled.Size = New System.Drawing.Size(110, 52)
        Me.btnBillAddBilled.TabIndex = 209
        Me.btnBillAddBilled.Text = "&Update"
        Me.btnBillAddBilled.UseVisualStyleBackColor = True
        '
        'lblSaveResultsBilled
        '
        Me.lblSaveResultsBilled.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSaveResultsBilled.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResultsBilled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResultsBilled.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResultsBilled.Location = New System.Drawing.Point(691, 525)
        Me.lblSaveResultsBilled.Name = "lblSaveResultsBilled"
        Me.lblSaveResultsBilled.Size = New System.Drawing.Size(227, 29)
        Me.lblSaveResultsBilled.TabIndex = 207
        '
        'StiButton6
        '
        Me.StiButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StiButton6.BackColor = System.Drawing.Color.Transparent
        Me.StiButton6.Enabled = False
        Me.StiButton6.Image = Nothing
        Me.StiButton6.Location = New System.Drawing.Point(804, 461)
        Me.StiButton6.Name = "StiButton6"
        Me.StiButton6.Size = New System.Drawing.Size(68, 29)
        Me.StiButton6.TabIndex = 210
        Me.StiButton6.Text = "&Delete"
        Me.StiButton6.UseVisualStyleBackColor = True
        Me.StiButton6.Visible = False
        '
        'krPageDispatched
        '
        Me.krPageDispatched.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageDispatched.Controls.Add(Me.KryptonLabel9)
        Me.krPageDispatched.Controls.Add(Me.Panel6)
        Me.krPageDispatched.Controls.Add(Me.chkbxClearingCheckboxesDispatched)
        Me.krPageDispatched.Controls.Add(Me.lvBillDispatched)
        Me.krPageDispatched.Controls.Add(Me.lvClearingBillingDispatched)
        Me.krPageDispatched.Controls.Add(Me.StiButton7)
        Me.krPageDispatched.Controls.Add(Me.Panel2)
        Me.krPageDispatched.Controls.Add(Me.btnBillAddDispatched)
        Me.krPageDispatched.Controls.Add(Me.lblSaveResultsDispatched)
        Me.krPageDispatched.Controls.Add(Me.StiButton9)
        Me.krPageDispatched.Flags = 65534
        Me.krPageDispatched.LastVisibleSet = True
        Me.krPageDispatched.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageDispatched.Name = "krPageDispatched"
        Me.krPageDispatched.Size = New System.Drawing.Size(1026, 558)
        Me.krPageDispatched.Text = "DISPATCHED BILLS NOT DEL'VRD"
        Me.krPageDispatched.ToolTipTitle = "Page ToolTip"
        Me.krPageDispatched.UniqueName = "0ED129A554AA41F2D796E272F95B2C18"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel9.Location = New System.Drawing.Point(836, 349)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(190, 20)
        Me.KryptonLabel9.TabIndex = 228
        Me.KryptonLabel9.Values.Text = "Days Bill Dispatched Over 3 Days"
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.Red
        Me.Panel6.Location = New System.Drawing.Point(804, 351)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(30, 17)
        Me.Panel6.TabIndex = 227
        '
        'chkbxClearingCheckboxesDispatched
        '
        Me.chkbxClearingCheckboxesDispatched.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkbxClearingCheckboxesDispatched.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxClearingCheckboxesDispatched.Location = New System.Drawing.Point(686, 346)
        Me.chkbxClearingCheckboxesDispatched.Name = "chkbxClearingCheckboxesDispatched"
        Me.chkbxClearingCheckboxesDispatched.Size = New System.Drawing.Size(110, 20)
        Me.chkbxClearingCheckboxesDispatched.TabIndex = 222
        Me.chkbxClearingCheckboxesDispatched.Text = "List Checkboxes"
        Me.chkbxClearingCheckboxesDispatched.Values.Text = "List Checkboxes"
        '
        'lvBillDispatched
        '
        Me.lvBillDispatched.AllColumns.Add(Me.OlvColumn75)
        Me.lvBillDispatched.AllColumns.Add(Me.OlvColumn76)
        Me.lvBillDispatched.AllColumns.Add(Me.OlvColumn77)
        Me.lvBillDispatched.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvBillDispatched.CellEditUseWholeCell = False
        Me.lvBillDispatched.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn75, Me.OlvColumn76, Me.OlvColumn77})
        Me.lvBillDispatched.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBillDispatched.FullRowSelect = True
        Me.lvBillDispatched.HideSelection = False
        Me.lvBillDispatched.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvBillDispatched.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvBillDispatched.Location = New System.Drawing.Point(684, 384)
        Me.lvBillDispatched.Name = "lvBillDispatched"
        Me.lvBillDispatched.ShowGroups = False
        Me.lvBillDispatched.Size = New System.Drawing.Size(320, 65)
        Me.lvBillDispatched.TabIndex = 216
        Me.lvBillDispatched.UseCompatibleStateImageBehavior = False
        Me.lvBillDispatched.View = System.Windows.Forms.View.Details
        '
        'OlvColumn75
        '
        Me.OlvColumn75.AspectName = "AccountsFileReceived"
        Me.OlvColumn75.Text = "File Received"
        Me.OlvColumn75.Width = 104
        '
        'OlvColumn76
        '
        Me.OlvColumn76.AspectName = "Billed"
        Me.OlvColumn76.Text = "Billed"
        Me.OlvColumn76.Width = 89
        '
        'OlvColumn77
        '
        Me.OlvColumn77.AspectName = "Dispatched"
        Me.OlvColumn77.Text = "Dispatched"
        Me.OlvColumn77.Width = 119
        '
        'lvClearingBillingDispatched
        '
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn78)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn79)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn80)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn88)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn81)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn89)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn82)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn83)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn13)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn84)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn85)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn86)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn87)
        Me.lvClearingBillingDispatched.AllColumns.Add(Me.OlvColumn90)
        Me.lvClearingBillingDispatched.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvClearingBillingDispatched.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvClearingBillingDispatched.CellEditUseWholeCell = False
        Me.lvClearingBillingDispatched.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn78, Me.OlvColumn79, Me.OlvColumn80, Me.OlvColumn88, Me.OlvColumn81, Me.OlvColumn89, Me.OlvColumn82, Me.OlvColumn83, Me.OlvColumn13, Me.OlvColumn84, Me.OlvColumn85, Me.OlvColumn86, Me.OlvColumn87, Me.OlvColumn90})
        Me.lvClearingBillingDispatched.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClearingBillingDispatched.FullRowSelect = True
        Me.lvClearingBillingDispatched.GridLines = True
        Me.lvClearingBillingDispatched.HideSelection = False
        Me.lvClearingBillingDispatched.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClearingBillingDispatched.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClearingBillingDispatched.Location = New System.Drawing.Point(1, 3)
        Me.lvClearingBillingDispatched.Name = "lvClearingBillingDispatched"
        Me.lvClearingBillingDispatched.ShowGroups = False
        Me.lvClearingBillingDispatched.Size = New System.Drawing.Size(1023, 337)
        Me.lvClearingBillingDispatched.TabIndex = 208
        Me.lvClearingBillingDispatched.UseCompatibleStateImageBehavior = False
        Me.lvClearingBillingDispatched.View = System.Windows.Forms.View.Details
        '
        'OlvColumn78
        '
        Me.OlvColumn78.AspectName = "client.name"
        Me.OlvColumn78.IsEditable = False
        Me.OlvColumn78.Text = "CONSIGNEE"
        Me.OlvColumn78.Width = 218
        '
        'OlvColumn79
        '
        Me.OlvColumn79.AspectName = "client.phone"
        Me.OlvColumn79.IsEditable = False
        Me.OlvColumn79.Text = "CONTACT NO"
        Me.OlvColumn79.Width = 83
        '
        'OlvColumn80
        '
        Me.OlvColumn80.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn80.Text = "BL"
        Me.OlvColumn80.Width = 138
        '
        'OlvColumn88
        '
        Me.OlvColumn88.AspectName = "norrarix.Bil.BillDate"
        Me.OlvColumn88.AspectToStringFormat = "{0:dd .MMM . yyyy}"
        Me.OlvColumn88.Text = "BILL DATE"
        Me.OlvColumn88.Width = 75
        '
        'OlvColumn81
        '
        Me.OlvColumn81.AspectName = "norrarix.Bil.DateDispatched"
        Me.OlvColumn81.AspectToStringFormat = "{0:dd . MMM . yyyy}"
        Me.OlvColumn81.IsEditable = False
        Me.OlvColumn81.Text = "DATE DISPATCHED"
        Me.OlvColumn81.Width = 120
        '
        'OlvColumn89
        '
        Me.OlvColumn89.AspectName = "DateBilledDispatchedPeriod"
        Me.OlvColumn89.Text = "DAYS"
        '
        'OlvColumn82
        '
        Me.OlvColumn82.AspectName = "norrarix.Bil.BillNumber"
        Me.OlvColumn82.Text = "BILL NO."
        '
        'OlvColumn83
        '
        Me.OlvColumn83.AspectName = "norrarix.Bil.BillAmount"
        Me.OlvColumn83.Text = "BILL AMT."
        Me.OlvColumn83.Width = 100
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "DispatchDays"
        Me.OlvColumn13.Text = "DAYS DISPATCHED"
        Me.OlvColumn13.Width = 88
        '
        'OlvColumn84
        '
        Me.OlvColumn84.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn84.IsEditable = False
        Me.OlvColumn84.Text = "SHIPPING LINE"
        Me.OlvColumn84.Width = 140
        '
        'OlvColumn85
        '
        Me.OlvColumn85.AspectName = "ClientPackage"
        Me.OlvColumn85.IsEditable = False
        Me.OlvColumn85.Text = "PRODUCTS"
        Me.OlvColumn85.Width = 151
        '
        'OlvColumn86
        '
        Me.OlvColumn86.AspectName = "norrarix.oceanmaster.T20FT"
        Me.OlvColumn86.IsEditable = False
        Me.OlvColumn86.Text = "20FT"
        '
        'OlvColumn87
        '
        Me.OlvColumn87.AspectName = "norrarix.oceanmaster.F40FT"
        Me.OlvColumn87.IsEditable = False
        Me.OlvColumn87.Text = "40FT"
        '
        'OlvColumn90
        '
        Me.OlvColumn90.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn90.IsEditable = False
        Me.OlvColumn90.Text = "STATUS"
        Me.OlvColumn90.Width = 200
        '
        'StiButton7
        '
        Me.StiButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StiButton7.BackColor = System.Drawing.Color.Transparent
        Me.StiButton7.Image = Nothing
        Me.StiButton7.Location = New System.Drawing.Point(878, 479)
        Me.StiButton7.Name = "StiButton7"
        Me.StiButton7.Size = New System.Drawing.Size(68, 29)
        Me.StiButton7.TabIndex = 211
        Me.StiButton7.Text = "&Cancel"
        Me.StiButton7.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lnkDispDeliveredByRefresh)
        Me.Panel2.Controls.Add(Me.cboBillDeliveredBY)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.lbldispatchedBLs)
        Me.Panel2.Controls.Add(Me.cboDispatchedStatus)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.lblDeliveryStatus)
        Me.Panel2.Controls.Add(Me.KryptonLabel1)
        Me.Panel2.Controls.Add(Me.dtpDateDelivered)
        Me.Panel2.Controls.Add(Me.KryptonLabel33)
        Me.Panel2.Controls.Add(Me.txtDeliveryReceivedBy)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtBillingRemarksDispatched)
        Me.Panel2.Controls.Add(Me.KryptonLabel16)
        Me.Panel2.Location = New System.Drawing.Point(2, 346)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(671, 206)
        Me.Panel2.TabIndex = 206
        '
        'lnkDispDeliveredByRefresh
        '
        Me.lnkDispDeliveredByRefresh.Location = New System.Drawing.Point(486, 101)
        Me.lnkDispDeliveredByRefresh.Name = "lnkDispDeliveredByRefresh"
        Me.lnkDispDeliveredByRefresh.Size = New System.Drawing.Size(18, 20)
        Me.lnkDispDeliveredByRefresh.TabIndex = 210
        Me.lnkDispDeliveredByRefresh.Values.Text = "R"
        '
        'cboBillDeliveredBY
        '
        Me.cboBillDeliveredBY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillDeliveredBY.FormattingEnabled = True
        Me.cboBillDeliveredBY.Location = New System.Drawing.Point(120, 101)
        Me.cboBillDeliveredBY.Name = "cboBillDeliveredBY"
        Me.cboBillDeliveredBY.Size = New System.Drawing.Size(360, 21)
        Me.cboBillDeliveredBY.Sorted = True
        Me.cboBillDeliveredBY.TabIndex = 209
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(44, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 13)
        Me.Label8.TabIndex = 208
        Me.Label8.Text = "Delivered By:"
        '
        'lbldispatchedBLs
        '
        Me.lbldispatchedBLs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbldispatchedBLs.AutoSize = True
        Me.lbldispatchedBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldispatchedBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lbldispatchedBLs.Location = New System.Drawing.Point(382, 13)
        Me.lbldispatchedBLs.Name = "lbldispatchedBLs"
        Me.lbldispatchedBLs.Size = New System.Drawing.Size(12, 17)
        Me.lbldispatchedBLs.TabIndex = 207
        Me.lbldispatchedBLs.Text = "."
        '
        'cboDispatchedStatus
        '
        Me.cboDispatchedStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDispatchedStatus.FormattingEnabled = True
        Me.cboDispatchedStatus.Items.AddRange(New Object() {"DELIVERED", "DISPATCHED"})
        Me.cboDispatchedStatus.Location = New System.Drawing.Point(122, 13)
        Me.cboDispatchedStatus.Name = "cboDispatchedStatus"
        Me.cboDispatchedStatus.Size = New System.Drawing.Size(221, 21)
        Me.cboDispatchedStatus.Sorted = True
        Me.cboDispatchedStatus.TabIndex = 199
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(59, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 198
        Me.Label5.Text = "Bill Status:"
        '
        'lblDeliveryStatus
        '
        Me.lblDeliveryStatus.Location = New System.Drawing.Point(394, 97)
        Me.lblDeliveryStatus.Name = "lblDeliveryStatus"
        Me.lblDeliveryStatus.Size = New System.Drawing.Size(13, 20)
        Me.lblDeliveryStatus.TabIndex = 197
        Me.lblDeliveryStatus.Values.Text = "."
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(5, 63)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(113, 20)
        Me.KryptonLabel1.TabIndex = 197
        Me.KryptonLabel1.Values.Text = "Date Bill Delivered:"
        '
        'dtpDateDelivered
        '
        Me.dtpDateDelivered.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateDelivered.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDelivered.Location = New System.Drawing.Point(122, 63)
        Me.dtpDateDelivered.Name = "dtpDateDelivered"
        Me.dtpDateDelivered.Size = New System.Drawing.Size(132, 20)
        Me.dtpDateDelivered.TabIndex = 196
        Me.dtpDateDelivered.Value = New Date(2018, 1, 30, 0, 0, 0, 0)
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(263, 61)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel33.TabIndex = 194
        Me.KryptonLabel33.Values.Text = "Received By:"
        '
        'txtDeliveryReceivedBy
        '
        Me.txtDeliveryReceivedBy.Location = New System.Drawing.Point(344, 61)
        Me.txtDeliveryReceivedBy.MaxLength = 50
        Me.txtDeliveryReceivedBy.Name = "txtDeliveryReceivedBy"
        Me.txtDeliveryReceivedBy.Size = New System.Drawing.Size(234, 23)
        Me.txtDeliveryReceivedBy.TabIndex = 195
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(53, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 13)
        Me.Label2.TabIndex = 190
        Me.Label2.Text = "."
        Me.Label2.Visible = False
        '
        'txtBillingRemarksDispatched
        '
        Me.txtBillingRemarksDispatched.Location = New System.Drawing.Point(139, 138)
        Me.txtBillingRemarksDispatched.MaxLength = 250
        Me.txtBillingRemarksDispatched.Multiline = True
        Me.txtBillingRemarksDispatched.Name = "txtBillingRemarksDispatched"
        Me.txtBillingRemarksDispatched.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBillingRemarksDispatched.Size = New System.Drawing.Size(218, 63)
        Me.txtBillingRemarksDispatched.TabIndex = 106
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(6, 138)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel16.TabIndex = 108
        Me.KryptonLabel16.Values.Text = "Remarks / Comments:"
        '
        'btnBillAddDispatched
        '
        Me.btnBillAddDispatched.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBillAddDispatched.BackColor = System.Drawing.Color.Transparent
        Me.btnBillAddDispatched.Image = Nothing
        Me.btnBillAddDispatched.Location = New System.Drawing.Point(686, 459)
        Me.btnBillAddDispatched.Name = "btnBillAddDispatched"
        Me.btnBillAddDispatched.Size = New System.Drawing.Size(110, 52)
        Me.btnBillAddDispatched.TabIndex = 209
        Me.btnBillAddDispatched.Text = "&Update"
        Me.btnBillAddDispatched.UseVisualStyleBackColor = True
        '
        'lblSaveResultsDispatched
        '
        Me.lblSaveResultsDispatched.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSaveResultsDispatched.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResultsDispatched.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResultsDispatched.ForeColor = System.Drawing.Color.Green
        Me.lblSaveResultsDispatched.Location = New System.Drawing.Point(691, 518)
        Me.lblSaveResultsDispatched.Name = "lblSaveResultsDispatched"
        Me.lblSaveResultsDispatched.Size = New System.Drawing.Size(313, 29)
        Me.lblSaveResultsDispatched.TabIndex = 207
        '
        'StiButton9
        '
        Me.StiButton9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StiButton9.BackColor = System.Drawing.Color.Transparent
        Me.StiButton9.Enabled = False
        Me.StiButton9.Image = Nothing
        Me.StiButton9.Location = New System.Drawing.Point(804, 479)
        Me.StiButton9.Name = "StiButton9"
        Me.StiButton9.Size = New System.Drawing.Size(68, 29)
        Me.StiButton9.TabIndex = 210
        Me.StiButton9.Text = "&Delete"
        Me.StiButton9.UseVisualStyleBackColor = True
        Me.StiButton9.Visible = False
        '
        'krPagePayments
        '
        Me.krPagePayments.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPagePayments.Controls.Add(Me.btnPaymentDetails)
        Me.krPagePayments.Controls.Add(Me.lblPaymentsBLs)
        Me.krPagePayments.Controls.Add(Me.KryptonLabel11)
        Me.krPagePayments.Controls.Add(Me.Panel7)
        Me.krPagePayments.Controls.Add(Me.lblSaveResults1)
        Me.krPagePayments.Controls.Add(Me.chkbxPayment)
        Me.krPagePayments.Controls.Add(Me.lvPayment)
        Me.krPagePayments.Controls.Add(Me.StiButton1)
        Me.krPagePayments.Controls.Add(Me.btnUpdatePayment)
        Me.krPagePayments.Controls.Add(Me.StiButton3)
        Me.krPagePayments.Controls.Add(Me.GroupBox1)
        Me.krPagePayments.Controls.Add(Me.lvPaymentShipmentList)
        Me.krPagePayments.Flags = 65534
        Me.krPagePayments.LastVisibleSet = True
        Me.krPagePayments.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPagePayments.Name = "krPagePayments"
        Me.krPagePayments.Size = New System.Drawing.Size(1026, 558)
        Me.krPagePayments.Text = "BILLS DEL - AWAITING PAYMENTS"
        Me.krPagePayments.ToolTipTitle = "Page ToolTip"
        Me.krPagePayments.UniqueName = "1AB4ECA044E94BDEC3B68945DE440F8E"
        '
        'btnPaymentDetails
        '
        Me.btnPaymentDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPaymentDetails.BackColor = System.Drawing.Color.Transparent
        Me.btnPaymentDetails.Image = Nothing
        Me.btnPaymentDetails.Location = New System.Drawing.Point(609, 427)
        Me.btnPaymentDetails.Name = "btnPaymentDetails"
        Me.btnPaymentDetails.Size = New System.Drawing.Size(187, 52)
        Me.btnPaymentDetails.TabIndex = 232
        Me.btnPaymentDetails.Text = "&Payment Details"
        Me.btnPaymentDetails.UseVisualStyleBackColor = True
        '
        'lblPaymentsBLs
        '
        Me.lblPaymentsBLs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPaymentsBLs.AutoSize = True
        Me.lblPaymentsBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentsBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblPaymentsBLs.Location = New System.Drawing.Point(139, 340)
        Me.lblPaymentsBLs.Name = "lblPaymentsBLs"
        Me.lblPaymentsBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblPaymentsBLs.TabIndex = 231
        Me.lblPaymentsBLs.Text = "."
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel11.Location = New System.Drawing.Point(833, 356)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(180, 20)
        Me.KryptonLabel11.TabIndex = 230
        Me.KryptonLabel11.Values.Text = "Days Bill Delivered Over 7 Days"
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.Red
        Me.Panel7.Location = New System.Drawing.Point(801, 358)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(30, 17)
        Me.Panel7.TabIndex = 229
        '
        'lblSaveResults1
        '
        Me.lblSaveResults1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults1.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblSaveResults1.Location = New System.Drawing.Point(788, 428)
        Me.lblSaveResults1.Name = "lblSaveResults1"
        Me.lblSaveResults1.Size = New System.Drawing.Size(232, 53)
        Me.lblSaveResults1.TabIndex = 215
        Me.lblSaveResults1.Text = "."
        '
        'chkbxPayment
        '
        Me.chkbxPayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkbxPayment.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxPayment.Location = New System.Drawing.Point(13, 356)
        Me.chkbxPayment.Name = "chkbxPayment"
        Me.chkbxPayment.Size = New System.Drawing.Size(110, 20)
        Me.chkbxPayment.TabIndex = 214
        Me.chkbxPayment.Text = "List Checkboxes"
        Me.chkbxPayment.Values.Text = "List Checkboxes"
        '
        'lvPayment
        '
        Me.lvPayment.AllColumns.Add(Me.OlvColumn46)
        Me.lvPayment.AllColumns.Add(Me.OlvColumn47)
        Me.lvPayment.AllColumns.Add(Me.OlvColumn48)
        Me.lvPayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvPayment.CellEditUseWholeCell = False
        Me.lvPayment.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn46, Me.OlvColumn47, Me.OlvColumn48})
        Me.lvPayment.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPayment.FullRowSelect = True
        Me.lvPayment.HideSelection = False
        Me.lvPayment.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPayment.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPayment.Location = New System.Drawing.Point(476, 356)
        Me.lvPayment.Name = "lvPayment"
        Me.lvPayment.ShowGroups = False
        Me.lvPayment.Size = New System.Drawing.Size(320, 65)
        Me.lvPayment.TabIndex = 213
        Me.lvPayment.UseCompatibleStateImageBehavior = False
        Me.lvPayment.View = System.Windows.Forms.View.Details
        '
        'OlvColumn46
        '
        Me.OlvColumn46.AspectName = "AccountsFileReceived"
        Me.OlvColumn46.Text = "File Received"
        Me.OlvColumn46.Width = 104
        '
        'OlvColumn47
        '
        Me.OlvColumn47.AspectName = "PartialPaid"
        Me.OlvColumn47.Text = "Partial Payment"
        Me.OlvColumn47.Width = 89
        '
        'OlvColumn48
        '
        Me.OlvColumn48.AspectName = "FullPaid"
        Me.OlvColumn48.Text = "Full Payment"
        Me.OlvColumn48.Width = 119
        '
        'StiButton1
        '
        Me.StiButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StiButton1.BackColor = System.Drawing.Color.Transparent
        Me.StiButton1.Image = Nothing
        Me.StiButton1.Location = New System.Drawing.Point(879, 386)
        Me.StiButton1.Name = "StiButton1"
        Me.StiButton1.Size = New System.Drawing.Size(68, 29)
        Me.StiButton1.TabIndex = 208
        Me.StiButton1.Text = "&Cancel"
        Me.StiButton1.UseVisualStyleBackColor = True
        '
        'btnUpdatePayment
        '
        Me.btnUpdatePayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdatePayment.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdatePayment.Image = Nothing
        Me.btnUpdatePayment.Location = New System.Drawing.Point(478, 427)
        Me.btnUpdatePayment.Name = "btnUpdatePayment"
        Me.btnUpdatePayment.Size = New System.Drawing.Size(110, 52)
        Me.btnUpdatePayment.TabIndex = 206
        Me.btnUpdatePayment.Text = "&Update"
        Me.btnUpdatePayment.UseVisualStyleBackColor = True
        '
        'StiButton3
        '
        Me.StiButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StiButton3.BackColor = System.Drawing.Color.Transparent
        Me.StiButton3.Enabled = False
        Me.StiButton3.Image = Nothing
        Me.StiButton3.Location = New System.Drawing.Point(805, 386)
        Me.StiButton3.Name = "StiButton3"
        Me.StiButton3.Size = New System.Drawing.Size(68, 29)
        Me.StiButton3.TabIndex = 207
        Me.StiButton3.Text = "&Delete"
        Me.StiButton3.UseVisualStyleBackColor = True
        Me.StiButton3.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtPaidRemarks)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel14)
        Me.GroupBox1.Controls.Add(Me.lblDue)
        Me.GroupBox1.Controls.Add(Me.lblPaid)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel13)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel12)
        Me.GroupBox1.Controls.Add(Me.dtpFullPayment)
        Me.GroupBox1.Controls.Add(Me.chkbxFullPayment)
        Me.GroupBox1.Controls.Add(Me.dtpPartialPayment)
        Me.GroupBox1.Controls.Add(Me.chkbxPartialPayment)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 382)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(454, 166)
        Me.GroupBox1.TabIndex = 198
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Payments"
        '
        'txtPaidRemarks
        '
        Me.txtPaidRemarks.Location = New System.Drawing.Point(139, 97)
        Me.txtPaidRemarks.MaxLength = 200
        Me.txtPaidRemarks.Multiline = True
        Me.txtPaidRemarks.Name = "txtPaidRemarks"
        Me.txtPaidRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPaidRemarks.Size = New System.Drawing.Size(218, 63)
        Me.txtPaidRemarks.TabIndex = 123
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(6, 97)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel14.TabIndex = 124
        Me.KryptonLabel14.Values.Text = "Remarks / Comments:"
        '
        'lblDue
        '
        Me.lblDue.Location = New System.Drawing.Point(317, 53)
        Me.lblDue.Name = "lblDue"
        Me.lblDue.Size = New System.Drawing.Size(17, 20)
        Me.lblDue.TabIndex = 122
        Me.lblDue.Values.Text = "0"
        '
        'lblPaid
        '
        Me.lblPaid.Location = New System.Drawing.Point(322, 16)
        Me.lblPaid.Name = "lblPaid"
        Me.lblPaid.Size = New System.Drawing.Size(17, 20)
        Me.lblPaid.TabIndex = 121
        Me.lblPaid.Values.Text = "0"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(279, 53)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(37, 20)
        Me.KryptonLabel13.TabIndex = 120
        Me.KryptonLabel13.Values.Text = "DUE:"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(276, 15)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel12.TabIndex = 119
        Me.KryptonLabel12.Values.Text = "PAID:"
        '
        'dtpFullPayment
        '
        Me.dtpFullPayment.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFullPayment.Enabled = False
        Me.dtpFullPayment.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFullPayment.Location = New System.Drawing.Point(108, 49)
        Me.dtpFullPayment.Name = "dtpFullPayment"
        Me.dtpFullPayment.Size = New System.Drawing.Size(143, 20)
        Me.dtpFullPayment.TabIndex = 117
        Me.dtpFullPayment.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'chkbxFullPayment
        '
        Me.chkbxFullPayment.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxFullPayment.Location = New System.Drawing.Point(17, 47)
        Me.chkbxFullPayment.Name = "chkbxFullPayment"
        Me.chkbxFullPayment.Size = New System.Drawing.Size(75, 20)
        Me.chkbxFullPayment.TabIndex = 118
        Me.chkbxFullPayment.Text = "Fully Paid"
        Me.chkbxFullPayment.Values.Text = "Fully Paid"
        '
        'dtpPartialPayment
        '
        Me.dtpPartialPayment.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPartialPayment.Enabled = False
        Me.dtpPartialPayment.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPartialPayment.Location = New System.Drawing.Point(108, 17)
        Me.dtpPartialPayment.Name = "dtpPartialPayment"
        Me.dtpPartialPayment.Size = New System.Drawing.Size(143, 20)
        Me.dtpPartialPayment.TabIndex = 115
        Me.dtpPartialPayment.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        Me.dtpPartialPayment.Visible = False
        '
        'chkbxPartialPayment
        '
        Me.chkbxPartialPayment.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxPartialPayment.Location = New System.Drawing.Point(17, 15)
        Me.chkbxPartialPayment.Name = "chkbxPartialPayment"
        Me.chkbxPartialPayment.Size = New System.Drawing.Size(93, 20)
        Me.chkbxPartialPayment.TabIndex = 116
        Me.chkbxPartialPayment.Text = "Partially Paid"
        Me.chkbxPartialPayment.Values.Text = "Partially Paid"
        '
        'lvPaymentShipmentList
        '
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn32)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn34)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn36)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn37)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn49)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn61)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn91)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn31)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn98)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn14)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn39)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn40)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn41)
        Me.lvPaymentShipmentList.AllColumns.Add(Me.OlvColumn44)
        Me.lvPaymentShipmentList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvPaymentShipmentList.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvPaymentShipmentList.CellEditEnterChangesRows = True
        Me.lvPaymentShipmentList.CellEditTabChangesRows = True
        Me.lvPaymentShipmentList.CellEditUseWholeCell = False
        Me.lvPaymentShipmentList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn32, Me.OlvColumn34, Me.OlvColumn36, Me.OlvColumn37, Me.OlvColumn49, Me.OlvColumn61, Me.OlvColumn91, Me.OlvColumn31, Me.OlvColumn98, Me.OlvColumn14, Me.OlvColumn39, Me.OlvColumn40, Me.OlvColumn41, Me.OlvColumn44})
        Me.lvPaymentShipmentList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPaymentShipmentList.FullRowSelect = True
        Me.lvPaymentShipmentList.GridLines = True
        Me.lvPaymentShipmentList.HideSelection = False
        Me.lvPaymentShipmentList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPaymentShipmentList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPaymentShipmentList.Location = New System.Drawing.Point(2, 3)
        Me.lvPaymentShipmentList.Name = "lvPaymentShipmentList"
        Me.lvPaymentShipmentList.ShowGroups = False
        Me.lvPaymentShipmentList.Size = New System.Drawing.Size(1023, 336)
        Me.lvPaymentShipmentList.TabIndex = 192
        Me.lvPaymentShipmentList.UseCellFormatEvents = True
        Me.lvPaymentShipmentList.UseCompatibleStateImageBehavior = False
        Me.lvPaymentShipmentList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn32
        '
        Me.OlvColumn32.AspectName = "client.name"
        Me.OlvColumn32.IsEditable = False
        Me.OlvColumn32.Text = "CONSIGNEE"
        Me.OlvColumn32.Width = 218
        '
        'OlvColumn34
        '
        Me.OlvColumn34.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn34.Text = "BL"
        Me.OlvColumn34.Width = 138
        '
        'OlvColumn36
        '
        Me.OlvColumn36.AspectName = "norrarix.Bil.BillNumber"
        Me.OlvColumn36.Text = "BILL NO."
        '
        'OlvColumn37
        '
        Me.OlvColumn37.AspectName = "norrarix.Bil.BillAmount"
        Me.OlvColumn37.Text = "BILL AMT."
        Me.OlvColumn37.Width = 100
        '
        'OlvColumn49
        '
        Me.OlvColumn49.AspectName = "norrarix.Bil.BillAmountPaid"
        Me.OlvColumn49.Text = "AMOUNT PAID"
        Me.OlvColumn49.Width = 100
        '
        'OlvColumn61
        '
        Me.OlvColumn61.AspectName = "norrarix.Bil.BillAmountDue"
        Me.OlvColumn61.AspectToStringFormat = ""
        Me.OlvColumn61.Text = "AMOUNT DUE"
        Me.OlvColumn61.Width = 100
        '
        'OlvColumn91
        '
        Me.OlvColumn91.AspectName = "norrarix.Bil.DateDispatched"
        Me.OlvColumn91.AspectToStringFormat = "{0:dd . MMM . yyyy}"
        Me.OlvColumn91.Text = "DISPATCHED"
        Me.OlvColumn91.Width = 109
        '
        'OlvColumn31
        '
        Me.OlvColumn31.AspectName = "norrarix.Bil.DateBillDelivered"
        Me.OlvColumn31.AspectToStringFormat = "{0:dd . MMM . yyyy}"
        Me.OlvColumn31.Text = "DATE DELIVERED"
        Me.OlvColumn31.Width = 109
        '
        'OlvColumn98
        '
        Me.OlvColumn98.AspectName = "DateDispatchedDeliveredPeriod"
        Me.OlvColumn98.Text = "DAYS"
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "DeliveredDays"
        Me.OlvColumn14.Text = "DAYS DELIVERED"
        Me.OlvColumn14.Width = 100
        '
        'OlvColumn39
        '
        Me.OlvColumn39.AspectName = "ClientPackage"
        Me.OlvColumn39.IsEditable = False
        Me.OlvColumn39.Text = "PRODUCTS"
        Me.OlvColumn39.Width = 151
        '
        'OlvColumn40
        '
        Me.OlvColumn40.AspectName = "norrarix.oceanmaster.T20FT"
        Me.OlvColumn40.IsEditable = False
        Me.OlvColumn40.Text = "20FT"
        '
        'OlvColumn41
        '
        Me.OlvColumn41.AspectName = "norrarix.oceanmaster.F40FT"
        Me.OlvColumn41.IsEditable = False
        Me.OlvColumn41.Text = "40FT"
        '
        'OlvColumn44
        '
        Me.OlvColumn44.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn44.IsEditable = False
        Me.OlvColumn44.Text = "STATUS"
        Me.OlvColumn44.Width = 200
        '
        'krPagePartPayments
        '
        Me.krPagePartPayments.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPagePartPayments.Flags = 65534
        Me.krPagePartPayments.LastVisibleSet = True
        Me.krPagePartPayments.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPagePartPayments.Name = "krPagePartPayments"
        Me.krPagePartPayments.Size = New System.Drawing.Size(1026, 558)
        Me.krPagePartPayments.Text = "PART PAYMENTS"
        Me.krPagePartPayments.ToolTipTitle = "Page ToolTip"
        Me.krPagePartPayments.UniqueName = "FADC44015A824F87F78A2A3DED255048"
        Me.krPagePartPayments.Visible = False
        '
        'krPageFreehand
        '
        Me.krPageFreehand.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageFreehand.Controls.Add(Me.chkbxFreehandList)
        Me.krPageFreehand.Controls.Add(Me.btnFreehandFreightPaid)
        Me.krPageFreehand.Controls.Add(Me.dtpDatePaid)
        Me.krPageFreehand.Controls.Add(Me.chkbxFreehandChargesPaid)
        Me.krPageFreehand.Controls.Add(Me.lvFreehandList)
        Me.krPageFreehand.Flags = 65534
        Me.krPageFreehand.LastVisibleSet = True
        Me.krPageFreehand.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageFreehand.Name = "krPageFreehand"
        Me.krPageFreehand.Size = New System.Drawing.Size(1026, 558)
        Me.krPageFreehand.Text = "CONSOL FREEHAND  CHARGES"
        Me.krPageFreehand.ToolTipTitle = "Page ToolTip"
        Me.krPageFreehand.UniqueName = "F55B16B888694C316DA68FBBDCAAD543"
        '
        'chkbxFreehandList
        '
        Me.chkbxFreehandList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkbxFreehandList.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxFreehandList.Location = New System.Drawing.Point(879, 510)
        Me.chkbxFreehandList.Name = "chkbxFreehandList"
        Me.chkbxFreehandList.Size = New System.Drawing.Size(110, 20)
        Me.chkbxFreehandList.TabIndex = 206
        Me.chkbxFreehandList.Text = "List Checkboxes"
        Me.chkbxFreehandList.Values.Text = "List Checkboxes"
        '
        'btnFreehandFreightPaid
        '
        Me.btnFreehandFreightPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFreehandFreightPaid.Enabled = False
        Me.btnFreehandFreightPaid.Location = New System.Drawing.Point(286, 511)
        Me.btnFreehandFreightPaid.Name = "btnFreehandFreightPaid"
        Me.btnFreehandFreightPaid.Size = New System.Drawing.Size(75, 23)
        Me.btnFreehandFreightPaid.TabIndex = 194
        Me.btnFreehandFreightPaid.Text = "OK"
        Me.btnFreehandFreightPaid.UseVisualStyleBackColor = True
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Enabled = False
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(108, 514)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(143, 20)
        Me.dtpDatePaid.TabIndex = 193
        Me.dtpDatePaid.Value = New Date(2017, 10, 13, 0, 0, 0, 0)
        '
        'chkbxFreehandChargesPaid
        '
        Me.chkbxFreehandChargesPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkbxFreehandChargesPaid.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxFreehandChargesPaid.Location = New System.Drawing.Point(7, 511)
        Me.chkbxFreehandChargesPaid.Name = "chkbxFreehandChargesPaid"
        Me.chkbxFreehandChargesPaid.Size = New System.Drawing.Size(95, 20)
        Me.chkbxFreehandChargesPaid.TabIndex = 136
        Me.chkbxFreehandChargesPaid.Text = "Charges Paid"
        Me.chkbxFreehandChargesPaid.Values.Text = "Charges Paid"
        '
        'lvFreehandList
        '
        Me.lvFreehandList.AllColumns.Add(Me.OlvColumn1)
        Me.lvFreehandList.AllColumns.Add(Me.OlvColumn7)
        Me.lvFreehandList.AllColumns.Add(Me.OlvColumn8)
        Me.lvFreehandList.AllColumns.Add(Me.OlvColumn12)
        Me.lvFreehandList.AllColumns.Add(Me.OlvColumn10)
        Me.lvFreehandList.AllColumns.Add(Me.OlvColumn18)
        Me.lvFreehandList.AllColumns.Add(Me.OlvColumn9)
        Me.lvFreehandList.AllColumns.Add(Me.OlvColumn19)
        Me.lvFreehandList.AllColumns.Add(Me.OlvColumn20)
        Me.lvFreehandList.AllColumns.Add(Me.OlvColumn21)
        Me.lvFreehandList.AllColumns.Add(Me.OlvColumn17)
        Me.lvFreehandList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvFreehandList.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvFreehandList.CellEditUseWholeCell = False
        Me.lvFreehandList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn7, Me.OlvColumn8, Me.OlvColumn12, Me.OlvColumn10, Me.OlvColumn18, Me.OlvColumn9, Me.OlvColumn19, Me.OlvColumn20, Me.OlvColumn21, Me.OlvColumn17})
        Me.lvFreehandList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvFreehandList.FullRowSelect = True
        Me.lvFreehandList.GridLines = True
        Me.lvFreehandList.HideSelection = False
        Me.lvFreehandList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvFreehandList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvFreehandList.Location = New System.Drawing.Point(3, 3)
        Me.lvFreehandList.Name = "lvFreehandList"
        Me.lvFreehandList.ShowGroups = False
        Me.lvFreehandList.Size = New System.Drawing.Size(1028, 495)
        Me.lvFreehandList.TabIndex = 135
        Me.lvFreehandList.UseCompatibleStateImageBehavior = False
        Me.lvFreehandList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "client.name"
        Me.OlvColumn1.IsEditable = False
        Me.OlvColumn1.Text = "CONSIGNEE"
        Me.OlvColumn1.Width = 192
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "client.phone"
        Me.OlvColumn7.IsEditable = False
        Me.OlvColumn7.Text = "CONTACT NO"
        Me.OlvColumn7.Width = 83
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn8.Text = "MBL NO."
        Me.OlvColumn8.Width = 110
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "norrarix.billoflading"
        Me.OlvColumn12.Text = "HBL NO."
        Me.OlvColumn12.Width = 100
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn10.IsEditable = False
        Me.OlvColumn10.Text = "SHIPPING LINE"
        Me.OlvColumn10.Width = 119
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "norrarix.oceanmaster.portofloading.name"
        Me.OlvColumn18.Text = "COUNTRY"
        Me.OlvColumn18.Width = 93
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "norrarix.TrackingConso.FreightCurrency.currencysymbol"
        Me.OlvColumn9.Text = "C"
        Me.OlvColumn9.Width = 40
        '
        'OlvColumn19
        '
        Me.OlvColumn19.AspectName = "norrarix.TrackingConso.Freight"
        Me.OlvColumn19.Text = "FREIGHT AMT"
        Me.OlvColumn19.Width = 102
        '
        'OlvColumn20
        '
        Me.OlvColumn20.AspectName = "norrarix.TrackingConso.HandlingCharges"
        Me.OlvColumn20.Text = "HANDLING CHRG."
        Me.OlvColumn20.Width = 111
        '
        'OlvColumn21
        '
        Me.OlvColumn21.AspectName = "norrarix.TrackingConso.TotalCharges"
        Me.OlvColumn21.Text = "TOTAL CHARGES"
        Me.OlvColumn21.Width = 106
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn17.IsEditable = False
        Me.OlvColumn17.Text = "STATUS"
        Me.OlvColumn17.Width = 200
        '
        'krpagePickup
        '
        Me.krpagePickup.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpagePickup.Controls.Add(Me.lnkPickItems)
        Me.krpagePickup.Controls.Add(Me.chkbxPickUpList)
        Me.krpagePickup.Controls.Add(Me.btnPickUpChargesPaid)
        Me.krpagePickup.Controls.Add(Me.dtpPickupDatePaid)
        Me.krpagePickup.Controls.Add(Me.chkbxPickupChargesPaid)
        Me.krpagePickup.Controls.Add(Me.lvPickUpFreight)
        Me.krpagePickup.Flags = 65534
        Me.krpagePickup.LastVisibleSet = True
        Me.krpagePickup.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpagePickup.Name = "krpagePickup"
        Me.krpagePickup.Size = New System.Drawing.Size(1026, 558)
        Me.krpagePickup.Text = "CONSOL. PICKUP CHARGES"
        Me.krpagePickup.ToolTipTitle = "Page ToolTip"
        Me.krpagePickup.UniqueName = "4E6D75BA627B4349A5ABC6CE0D21C42B"
        '
        'lnkPickItems
        '
        Me.lnkPickItems.AutoSize = True
        Me.lnkPickItems.Location = New System.Drawing.Point(7, 9)
        Me.lnkPickItems.Name = "lnkPickItems"
        Me.lnkPickItems.Size = New System.Drawing.Size(63, 13)
        Me.lnkPickItems.TabIndex = 212
        Me.lnkPickItems.TabStop = True
        Me.lnkPickItems.Text = "Refresh List"
        '
        'chkbxPickUpList
        '
        Me.chkbxPickUpList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkbxPickUpList.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxPickUpList.Location = New System.Drawing.Point(875, 507)
        Me.chkbxPickUpList.Name = "chkbxPickUpList"
        Me.chkbxPickUpList.Size = New System.Drawing.Size(110, 20)
        Me.chkbxPickUpList.TabIndex = 211
        Me.chkbxPickUpList.Text = "List Checkboxes"
        Me.chkbxPickUpList.Values.Text = "List Checkboxes"
        '
        'btnPickUpChargesPaid
        '
        Me.btnPickUpChargesPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPickUpChargesPaid.Enabled = False
        Me.btnPickUpChargesPaid.Location = New System.Drawing.Point(292, 508)
        Me.btnPickUpChargesPaid.Name = "btnPickUpChargesPaid"
        Me.btnPickUpChargesPaid.Size = New System.Drawing.Size(75, 23)
        Me.btnPickUpChargesPaid.TabIndex = 210
        Me.btnPickUpChargesPaid.Text = "OK"
        Me.btnPickUpChargesPaid.UseVisualStyleBackColor = True
        '
        'dtpPickupDatePaid
        '
        Me.dtpPickupDatePaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpPickupDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPickupDatePaid.Enabled = False
        Me.dtpPickupDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPickupDatePaid.Location = New System.Drawing.Point(114, 511)
        Me.dtpPickupDatePaid.Name = "dtpPickupDatePaid"
        Me.dtpPickupDatePaid.Size = New System.Drawing.Size(143, 20)
        Me.dtpPickupDatePaid.TabIndex = 209
        Me.dtpPickupDatePaid.Value = New Date(2017, 10, 13, 0, 0, 0, 0)
        '
        'chkbxPickupChargesPaid
        '
        Me.chkbxPickupChargesPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkbxPickupChargesPaid.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxPickupChargesPaid.Location = New System.Drawing.Point(13, 508)
        Me.chkbxPickupChargesPaid.Name = "chkbxPickupChargesPaid"
        Me.chkbxPickupChargesPaid.Size = New System.Drawing.Size(95, 20)
        Me.chkbxPickupChargesPaid.TabIndex = 208
        Me.chkbxPickupChargesPaid.Text = "Charges Paid"
        Me.chkbxPickupChargesPaid.Values.Text = "Charges Paid"
        '
        'lvPickUpFreight
        '
        Me.lvPickUpFreight.AllColumns.Add(Me.OlvColumn15)
        Me.lvPickUpFreight.AllColumns.Add(Me.OlvColumn16)
        Me.lvPickUpFreight.AllColumns.Add(Me.OlvColumn22)
        Me.lvPickUpFreight.AllColumns.Add(Me.OlvColumn23)
        Me.lvPickUpFreight.AllColumns.Add(Me.OlvColumn24)
        Me.lvPickUpFreight.AllColumns.Add(Me.OlvColumn25)
        Me.lvPickUpFreight.AllColumns.Add(Me.OlvColumn26)
        Me.lvPickUpFreight.AllColumns.Add(Me.OlvColumn27)
        Me.lvPickUpFreight.AllColumns.Add(Me.OlvColumn28)
        Me.lvPickUpFreight.AllColumns.Add(Me.OlvColumn29)
        Me.lvPickUpFreight.AllColumns.Add(Me.OlvColumn30)
        Me.lvPickUpFreight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvPickUpFreight.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvPickUpFreight.CellEditUseWholeCell = False
        Me.lvPickUpFreight.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn15, Me.OlvColumn16, Me.OlvColumn22, Me.OlvColumn23, Me.OlvColumn24, Me.OlvColumn25, Me.OlvColumn26, Me.OlvColumn27, Me.OlvColumn28, Me.OlvColumn29, Me.OlvColumn30})
        Me.lvPickUpFreight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPickUpFreight.FullRowSelect = True
        Me.lvPickUpFreight.GridLines = True
        Me.lvPickUpFreight.HideSelection = False
        Me.lvPickUpFreight.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPickUpFreight.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPickUpFreight.Location = New System.Drawing.Point(-1, 30)
        Me.lvPickUpFreight.Name = "lvPickUpFreight"
        Me.lvPickUpFreight.ShowGroups = False
        Me.lvPickUpFreight.Size = New System.Drawing.Size(1028, 465)
        Me.lvPickUpFreight.TabIndex = 207
        Me.lvPickUpFreight.UseCompatibleStateImageBehavior = False
        Me.lvPickUpFreight.View = System.Windows.Forms.View.Details
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "client.name"
        Me.OlvColumn15.IsEditable = False
        Me.OlvColumn15.Text = "CONSIGNEE"
        Me.OlvColumn15.Width = 192
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "client.phone"
        Me.OlvColumn16.IsEditable = False
        Me.OlvColumn16.Text = "CONTACT NO"
        Me.OlvColumn16.Width = 83
        '
        'OlvColumn22
        '
        Me.OlvColumn22.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn22.Text = "MBL NO."
        Me.OlvColumn22.Width = 110
        '
        'OlvColumn23
        '
        Me.OlvColumn23.AspectName = "norrarix.billoflading"
        Me.OlvColumn23.Text = "HBL NO."
        Me.OlvColumn23.Width = 100
        '
        'OlvColumn24
        '
        Me.OlvColumn24.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn24.IsEditable = False
        Me.OlvColumn24.Text = "SHIPPING LINE"
        Me.OlvColumn24.Width = 119
        '
        'OlvColumn25
        '
        Me.OlvColumn25.AspectName = "norrarix.oceanmaster.portofloading.name"
        Me.OlvColumn25.Text = "COUNTRY"
        Me.OlvColumn25.Width = 93
        '
        'OlvColumn26
        '
        Me.OlvColumn26.AspectName = "norrarix.TrackingConso.FreightCurrency.currencysymbol"
        Me.OlvColumn26.Text = "C"
        Me.OlvColumn26.Width = 40
        '
        'OlvColumn27
        '
        Me.OlvColumn27.AspectName = "norrarix.TrackingConso.Freight"
        Me.OlvColumn27.Text = "FREIGHT AMT"
        Me.OlvColumn27.Width = 102
        '
        'OlvColumn28
        '
        Me.OlvColumn28.AspectName = "norrarix.TrackingConso.HandlingCharges"
        Me.OlvColumn28.Text = "HANDLING CHRG."
        Me.OlvColumn28.Width = 111
        '
        'OlvColumn29
        '
        Me.OlvColumn29.AspectName = "norrarix.TrackingConso.TotalCharges"
        Me.OlvColumn29.Text = "TOTAL CHARGES"
        Me.OlvColumn29.Width = 106
        '
        'OlvColumn30
        '
        Me.OlvColumn30.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn30.IsEditable = False
        Me.OlvColumn30.Text = "STATUS"
        Me.OlvColumn30.Width = 200
        '
        'lnkBLInfo
        '
        Me.lnkBLInfo.Location = New System.Drawing.Point(313, 7)
        Me.lnkBLInfo.Name = "lnkBLInfo"
        Me.lnkBLInfo.Size = New System.Drawing.Size(48, 20)
        Me.lnkBLInfo.TabIndex = 193
        Me.lnkBLInfo.Values.Text = "BL Info"
        '
        'QtyInvoiceToolStripMenuItem
        '
        Me.QtyInvoiceToolStripMenuItem.Name = "QtyInvoiceToolStripMenuItem"
        Me.QtyInvoiceToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.QtyInvoiceToolStripMenuItem.Text = "Qty Invoice"
        '
        'UIShipmentReadyForBilling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1028, 624)
        Me.Controls.Add(Me.lnkBLInfo)
        Me.Controls.Add(Me.lnRefreshList)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.txtBL)
        Me.Controls.Add(Me.btnSelectBL)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.KryptonLabel40)
        Me.Name = "UIShipmentReadyForBilling"
        Me.Text = "Shipment Ready For Billing"
        Me.pnlReleaseMain.ResumeLayout(False)
        Me.pnlReleaseMain.PerformLayout()
        CType(Me.lvClearingBilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvRelease1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.krPageClearingJobs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageClearingJobs.ResumeLayout(False)
        Me.krPageClearingJobs.PerformLayout()
        CType(Me.krPageFilesReceived, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageFilesReceived.ResumeLayout(False)
        Me.krPageFilesReceived.PerformLayout()
        CType(Me.lvBillFilesReceived, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvClearingBillingFilesReceived, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuClearingBill.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.krPageBilled, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageBilled.ResumeLayout(False)
        Me.krPageBilled.PerformLayout()
        CType(Me.lvBillBilled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvClearingBillingBilled, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.krPageDispatched, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageDispatched.ResumeLayout(False)
        Me.krPageDispatched.PerformLayout()
        CType(Me.lvBillDispatched, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvClearingBillingDispatched, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.krPagePayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPagePayments.ResumeLayout(False)
        Me.krPagePayments.PerformLayout()
        CType(Me.lvPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lvPaymentShipmentList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krPagePartPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krPageFreehand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageFreehand.ResumeLayout(False)
        Me.krPageFreehand.PerformLayout()
        CType(Me.lvFreehandList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krpagePickup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpagePickup.ResumeLayout(False)
        Me.krpagePickup.PerformLayout()
        CType(Me.lvPickUpFreight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
