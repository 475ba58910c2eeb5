<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDemmurage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboDeliveryPlace = New Stimulsoft.Controls.StiComboBox()
        Me.btnUpdateCleared = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.dtpDateCleared = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvDemurrageDetails = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDemurrageFreeDays = New MaskedTextBox.MaskedTextBox()
        Me.txtDemurrageCost = New MaskedTextBox.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAmountPaidByCompany = New MaskedTextBox.MaskedTextBox()
        Me.lblAmtPaidByConsignee = New System.Windows.Forms.Label()
        Me.txtAmountPaidByConsignee = New MaskedTextBox.MaskedTextBox()
        Me.cboDelayReason = New Stimulsoft.Controls.StiComboBox()
        Me.dtpContactDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboType = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtRemarks = New System.Windows.Forms.TextBox()
        Me.btnExit = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnDelete = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.lblTrackBL = New System.Windows.Forms.LinkLabel()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.dtpETAMonth = New System.Windows.Forms.DateTimePicker()
        Me.btnETAMonth = New System.Windows.Forms.Button()
        Me.txtBL = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblNoOfCampaigns = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlControls = New System.Windows.Forms.Panel()
        Me.lvExaminationPending = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn52 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn51 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn93 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn54 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn55 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn57 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn58 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn119 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn122 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.lvDemurrageDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        Me.pnlControls.SuspendLayout()
        CType(Me.lvExaminationPending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel1.Controls.Add(Me.cboDeliveryPlace)
        Me.KryptonPanel1.Controls.Add(Me.btnUpdateCleared)
        Me.KryptonPanel1.Controls.Add(Me.dtpDateCleared)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.lvDemurrageDetails)
        Me.KryptonPanel1.Location = New System.Drawing.Point(624, 312)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(412, 257)
        Me.KryptonPanel1.TabIndex = 0
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(61, 216)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel4.TabIndex = 190
        Me.KryptonLabel4.Values.Text = "Destination:"
        '
        'cboDeliveryPlace
        '
        Me.cboDeliveryPlace.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeliveryPlace.FormattingEnabled = True
        Me.cboDeliveryPlace.Items.AddRange(New Object() {"", "DIRECT", "FREEZONE", "WAREHOUSE"})
        Me.cboDeliveryPlace.Location = New System.Drawing.Point(142, 216)
        Me.cboDeliveryPlace.Name = "cboDeliveryPlace"
        Me.cboDeliveryPlace.Size = New System.Drawing.Size(134, 21)
        Me.cboDeliveryPlace.TabIndex = 189
        '
        'btnUpdateCleared
        '
        Me.btnUpdateCleared.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdateCleared.Enabled = False
        Me.btnUpdateCleared.Location = New System.Drawing.Point(288, 198)
        Me.btnUpdateCleared.Name = "btnUpdateCleared"
        Me.btnUpdateCleared.Size = New System.Drawing.Size(121, 39)
        Me.btnUpdateCleared.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateCleared.TabIndex = 188
        Me.btnUpdateCleared.Values.Text = "Update Cleared"
        '
        'dtpDateCleared
        '
        Me.dtpDateCleared.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateCleared.Enabled = False
        Me.dtpDateCleared.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateCleared.Location = New System.Drawing.Point(142, 172)
        Me.dtpDateCleared.Name = "dtpDateCleared"
        Me.dtpDateCleared.Size = New System.Drawing.Size(132, 20)
        Me.dtpDateCleared.TabIndex = 187
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(9, 172)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(127, 20)
        Me.KryptonLabel3.TabIndex = 186
        Me.KryptonLabel3.Values.Text = "Update Date Cleared:"
        '
        'lvDemurrageDetails
        '
        Me.lvDemurrageDetails.AllColumns.Add(Me.OlvColumn12)
        Me.lvDemurrageDetails.AllColumns.Add(Me.OlvColumn11)
        Me.lvDemurrageDetails.AllColumns.Add(Me.OlvColumn13)
        Me.lvDemurrageDetails.AllColumns.Add(Me.OlvColumn5)
        Me.lvDemurrageDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvDemurrageDetails.CellEditUseWholeCell = False
        Me.lvDemurrageDetails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn12, Me.OlvColumn11, Me.OlvColumn13, Me.OlvColumn5})
        Me.lvDemurrageDetails.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvDemurrageDetails.FullRowSelect = True
        Me.lvDemurrageDetails.GridLines = True
        Me.lvDemurrageDetails.HideSelection = False
        Me.lvDemurrageDetails.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvDemurrageDetails.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvDemurrageDetails.Location = New System.Drawing.Point(6, 3)
        Me.lvDemurrageDetails.MultiSelect = False
        Me.lvDemurrageDetails.Name = "lvDemurrageDetails"
        Me.lvDemurrageDetails.ShowGroups = False
        Me.lvDemurrageDetails.ShowItemCountOnGroups = True
        Me.lvDemurrageDetails.Size = New System.Drawing.Size(403, 139)
        Me.lvDemurrageDetails.SpaceBetweenGroups = 2
        Me.lvDemurrageDetails.TabIndex = 1
        Me.lvDemurrageDetails.UseCellFormatEvents = True
        Me.lvDemurrageDetails.UseCompatibleStateImageBehavior = False
        Me.lvDemurrageDetails.View = System.Windows.Forms.View.Details
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "DatePaid"
        Me.OlvColumn12.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn12.Text = "Date"
        Me.OlvColumn12.Width = 110
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "Type"
        Me.OlvColumn11.Text = "Type"
        Me.OlvColumn11.Width = 100
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "AmountPaid"
        Me.OlvColumn13.Text = "Amount"
        Me.OlvColumn13.Width = 150
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "ReasonForDelay"
        Me.OlvColumn5.Text = "Reason For Delay"
        Me.OlvColumn5.Width = 300
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtDemurrageFreeDays)
        Me.pnlMain.Controls.Add(Me.txtDemurrageCost)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtAmountPaidByCompany)
        Me.pnlMain.Controls.Add(Me.lblAmtPaidByConsignee)
        Me.pnlMain.Controls.Add(Me.txtAmountPaidByConsignee)
        Me.pnlMain.Controls.Add(Me.cboDelayReason)
        Me.pnlMain.Controls.Add(Me.dtpContactDate)
        Me.pnlMain.Controls.Add(Me.KryptonLabel6)
        Me.pnlMain.Controls.Add(Me.KryptonLabel5)
        Me.pnlMain.Controls.Add(Me.KryptonLabel1)
        Me.pnlMain.Controls.Add(Me.cboType)
        Me.pnlMain.Controls.Add(Me.KryptonLabel2)
        Me.pnlMain.Controls.Add(Me.txtRemarks)
        Me.pnlMain.Location = New System.Drawing.Point(12, 311)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(613, 197)
        Me.pnlMain.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(178, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 185
        Me.Label2.Text = "Total Amount:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(241, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 13)
        Me.Label1.TabIndex = 184
        Me.Label1.Text = "Demurrage Free Days:"
        '
        'txtDemurrageFreeDays
        '
        Me.txtDemurrageFreeDays.Location = New System.Drawing.Point(360, 2)
        Me.txtDemurrageFreeDays.Masked = MaskedTextBox.Mask.Digit
        Me.txtDemurrageFreeDays.Name = "txtDemurrageFreeDays"
        Me.txtDemurrageFreeDays.Size = New System.Drawing.Size(45, 20)
        Me.txtDemurrageFreeDays.TabIndex = 183
        '
        'txtDemurrageCost
        '
        Me.txtDemurrageCost.Location = New System.Drawing.Point(185, 64)
        Me.txtDemurrageCost.Masked = MaskedTextBox.Mask.Cedis
        Me.txtDemurrageCost.Name = "txtDemurrageCost"
        Me.txtDemurrageCost.Size = New System.Drawing.Size(104, 20)
        Me.txtDemurrageCost.TabIndex = 182
        Me.txtDemurrageCost.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(473, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 13)
        Me.Label4.TabIndex = 181
        Me.Label4.Text = "Amt. Paid By Company:"
        '
        'txtAmountPaidByCompany
        '
        Me.txtAmountPaidByCompany.Location = New System.Drawing.Point(476, 66)
        Me.txtAmountPaidByCompany.Masked = MaskedTextBox.Mask.Cedis
        Me.txtAmountPaidByCompany.Name = "txtAmountPaidByCompany"
        Me.txtAmountPaidByCompany.Size = New System.Drawing.Size(129, 20)
        Me.txtAmountPaidByCompany.TabIndex = 180
        Me.txtAmountPaidByCompany.Text = "0"
        '
        'lblAmtPaidByConsignee
        '
        Me.lblAmtPaidByConsignee.AutoSize = True
        Me.lblAmtPaidByConsignee.BackColor = System.Drawing.Color.Transparent
        Me.lblAmtPaidByConsignee.Location = New System.Drawing.Point(322, 39)
        Me.lblAmtPaidByConsignee.Name = "lblAmtPaidByConsignee"
        Me.lblAmtPaidByConsignee.Size = New System.Drawing.Size(120, 13)
        Me.lblAmtPaidByConsignee.TabIndex = 179
        Me.lblAmtPaidByConsignee.Text = "Amt Paid By Consignee:"
        '
        'txtAmountPaidByConsignee
        '
        Me.txtAmountPaidByConsignee.Location = New System.Drawing.Point(322, 65)
        Me.txtAmountPaidByConsignee.Masked = MaskedTextBox.Mask.Cedis
        Me.txtAmountPaidByConsignee.Name = "txtAmountPaidByConsignee"
        Me.txtAmountPaidByConsignee.Size = New System.Drawing.Size(120, 20)
        Me.txtAmountPaidByConsignee.TabIndex = 178
        Me.txtAmountPaidByConsignee.Text = "0"
        '
        'cboDelayReason
        '
        Me.cboDelayReason.FormattingEnabled = True
        Me.cboDelayReason.Items.AddRange(New Object() {"", "NEW LEAD", "COLD", "WARM", "HOT", "CLOSED", "UNSUCCESSFUL"})
        Me.cboDelayReason.Location = New System.Drawing.Point(112, 99)
        Me.cboDelayReason.Name = "cboDelayReason"
        Me.cboDelayReason.Size = New System.Drawing.Size(493, 21)
        Me.cboDelayReason.TabIndex = 17
        '
        'dtpContactDate
        '
        Me.dtpContactDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpContactDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpContactDate.Location = New System.Drawing.Point(9, 64)
        Me.dtpContactDate.Name = "dtpContactDate"
        Me.dtpContactDate.Size = New System.Drawing.Size(132, 20)
        Me.dtpContactDate.TabIndex = 15
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(9, 39)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel6.TabIndex = 9
        Me.KryptonLabel6.Values.Text = "Date Paid:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(46, 130)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel5.TabIndex = 10
        Me.KryptonLabel5.Values.Text = "Remarks:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 99)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(108, 20)
        Me.KryptonLabel1.TabIndex = 12
        Me.KryptonLabel1.Values.Text = "Reason For Delay:"
        '
        'cboType
        '
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Enabled = False
        Me.cboType.FormattingEnabled = True
        Me.cboType.Items.AddRange(New Object() {"DEMURRAGE"})
        Me.cboType.Location = New System.Drawing.Point(51, 2)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(161, 21)
        Me.cboType.TabIndex = 7
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(6, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel2.TabIndex = 13
        Me.KryptonLabel2.Values.Text = "Type:"
        '
        'txtRemarks
        '
        Me.txtRemarks.Location = New System.Drawing.Point(112, 130)
        Me.txtRemarks.MaxLength = 150
        Me.txtRemarks.Multiline = True
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRemarks.Size = New System.Drawing.Size(493, 62)
        Me.txtRemarks.TabIndex = 14
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(467, 4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(101, 45)
        Me.btnExit.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.TabIndex = 9
        Me.btnExit.Values.Text = "E&xit"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(301, 4)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(135, 45)
        Me.btnDelete.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.TabIndex = 8
        Me.btnDelete.Values.Text = "&Delete Detail"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(7, 5)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(221, 45)
        Me.btnAdd.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.TabIndex = 7
        Me.btnAdd.Values.Text = "&Update Demurrage Details"
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(443, 516)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(104, 45)
        Me.lblSaveResults.TabIndex = 10
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel3.Controls.Add(Me.Label15)
        Me.KryptonPanel3.Controls.Add(Me.cboHseBL)
        Me.KryptonPanel3.Controls.Add(Me.lnkRefresh)
        Me.KryptonPanel3.Controls.Add(Me.lblTrackBL)
        Me.KryptonPanel3.Controls.Add(Me.btnSelectBL)
        Me.KryptonPanel3.Controls.Add(Me.Panel8)
        Me.KryptonPanel3.Controls.Add(Me.txtBL)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel40)
        Me.KryptonPanel3.Location = New System.Drawing.Point(1, 1)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.KryptonPanel3.PanelBackStyle = CType(49, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel3.Size = New System.Drawing.Size(1035, 48)
        Me.KryptonPanel3.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(548, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 13)
        Me.Label15.TabIndex = 124
        Me.Label15.Text = "Consignee:"
        '
        'cboHseBL
        '
        Me.cboHseBL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(614, 14)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(277, 21)
        Me.cboHseBL.Sorted = True
        Me.cboHseBL.TabIndex = 123
        '
        'lnkRefresh
        '
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.BackColor = System.Drawing.Color.Transparent
        Me.lnkRefresh.Location = New System.Drawing.Point(489, 13)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(45, 13)
        Me.lnkRefresh.TabIndex = 122
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "Load All"
        '
        'lblTrackBL
        '
        Me.lblTrackBL.AutoSize = True
        Me.lblTrackBL.BackColor = System.Drawing.Color.Transparent
        Me.lblTrackBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrackBL.LinkColor = System.Drawing.Color.Black
        Me.lblTrackBL.Location = New System.Drawing.Point(917, 20)
        Me.lblTrackBL.Name = "lblTrackBL"
        Me.lblTrackBL.Size = New System.Drawing.Size(110, 13)
        Me.lblTrackBL.TabIndex = 121
        Me.lblTrackBL.TabStop = True
        Me.lblTrackBL.Text = "Track BL Updates"
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(208, 8)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(83, 26)
        Me.btnSelectBL.TabIndex = 119
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.Label66)
        Me.Panel8.Controls.Add(Me.dtpETAMonth)
        Me.Panel8.Controls.Add(Me.btnETAMonth)
        Me.Panel8.Location = New System.Drawing.Point(294, 6)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(189, 31)
        Me.Panel8.TabIndex = 120
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(5, 7)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(64, 13)
        Me.Label66.TabIndex = 13
        Me.Label66.Text = "ETA Month:"
        '
        'dtpETAMonth
        '
        Me.dtpETAMonth.CustomFormat = "MMM"
        Me.dtpETAMonth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETAMonth.Location = New System.Drawing.Point(75, 5)
        Me.dtpETAMonth.Name = "dtpETAMonth"
        Me.dtpETAMonth.Size = New System.Drawing.Size(67, 20)
        Me.dtpETAMonth.TabIndex = 12
        '
        'btnETAMonth
        '
        Me.btnETAMonth.Location = New System.Drawing.Point(147, 4)
        Me.btnETAMonth.Name = "btnETAMonth"
        Me.btnETAMonth.Size = New System.Drawing.Size(35, 23)
        Me.btnETAMonth.TabIndex = 11
        Me.btnETAMonth.Text = "OK"
        Me.btnETAMonth.UseVisualStyleBackColor = True
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(87, 11)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(119, 23)
        Me.txtBL.TabIndex = 118
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(7, 11)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 117
        Me.KryptonLabel40.Values.Text = "Search BL:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel12)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel11)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel10)
        Me.KryptonPanel2.Controls.Add(Me.Panel3)
        Me.KryptonPanel2.Controls.Add(Me.Panel2)
        Me.KryptonPanel2.Controls.Add(Me.Panel1)
        Me.KryptonPanel2.Controls.Add(Me.lblNoOfCampaigns)
        Me.KryptonPanel2.Location = New System.Drawing.Point(1, 277)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(1024, 30)
        Me.KryptonPanel2.TabIndex = 12
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(897, 5)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel12.TabIndex = 2
        Me.KryptonLabel12.Values.Text = "COLD"
        Me.KryptonLabel12.Visible = False
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(784, 5)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel11.TabIndex = 2
        Me.KryptonLabel11.Values.Text = "WARM"
        Me.KryptonLabel11.Visible = False
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(686, 5)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel10.TabIndex = 2
        Me.KryptonLabel10.Values.Text = "HOT"
        Me.KryptonLabel10.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkBlue
        Me.Panel3.Location = New System.Drawing.Point(865, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(26, 19)
        Me.Panel3.TabIndex = 1
        Me.Panel3.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Orange
        Me.Panel2.Location = New System.Drawing.Point(752, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(26, 19)
        Me.Panel2.TabIndex = 1
        Me.Panel2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Red
        Me.Panel1.Location = New System.Drawing.Point(654, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(26, 19)
        Me.Panel1.TabIndex = 1
        Me.Panel1.Visible = False
        '
        'lblNoOfCampaigns
        '
        Me.lblNoOfCampaigns.Location = New System.Drawing.Point(10, 5)
        Me.lblNoOfCampaigns.Name = "lblNoOfCampaigns"
        Me.lblNoOfCampaigns.Size = New System.Drawing.Size(18, 18)
        Me.lblNoOfCampaigns.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblNoOfCampaigns.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoOfCampaigns.TabIndex = 0
        Me.lblNoOfCampaigns.Values.Text = "0"
        '
        'pnlControls
        '
        Me.pnlControls.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlControls.Controls.Add(Me.btnAdd)
        Me.pnlControls.Controls.Add(Me.btnDelete)
        Me.pnlControls.Controls.Add(Me.btnExit)
        Me.pnlControls.Location = New System.Drawing.Point(12, 510)
        Me.pnlControls.Name = "pnlControls"
        Me.pnlControls.Size = New System.Drawing.Size(571, 55)
        Me.pnlControls.TabIndex = 21
        '
        'lvExaminationPending
        '
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn52)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn51)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn93)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn54)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn55)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn1)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn2)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn57)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn58)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn119)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn122)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn3)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn4)
        Me.lvExaminationPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvExaminationPending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvExaminationPending.CellEditUseWholeCell = False
        Me.lvExaminationPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn52, Me.OlvColumn51, Me.OlvColumn93, Me.OlvColumn54, Me.OlvColumn55, Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn57, Me.OlvColumn58, Me.OlvColumn119, Me.OlvColumn122, Me.OlvColumn3, Me.OlvColumn4})
        Me.lvExaminationPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvExaminationPending.FullRowSelect = True
        Me.lvExaminationPending.GridLines = True
        Me.lvExaminationPending.HideSelection = False
        Me.lvExaminationPending.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvExaminationPending.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvExaminationPending.Location = New System.Drawing.Point(1, 51)
        Me.lvExaminationPending.Name = "lvExaminationPending"
        Me.lvExaminationPending.ShowGroups = False
        Me.lvExaminationPending.Size = New System.Drawing.Size(1032, 224)
        Me.lvExaminationPending.TabIndex = 133
        Me.lvExaminationPending.UseCompatibleStateImageBehavior = False
        Me.lvExaminationPending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn52
        '
        Me.OlvColumn52.AspectName = "client.name"
        Me.OlvColumn52.IsEditable = False
        Me.OlvColumn52.Text = "Client"
        Me.OlvColumn52.Width = 218
        '
        'OlvColumn51
        '
        Me.OlvColumn51.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn51.Text = "Bill of Lading"
        Me.OlvColumn51.Width = 100
        '
        'OlvColumn93
        '
        Me.OlvColumn93.AspectName = "norrarix.container_status"
        Me.OlvColumn93.IsEditable = False
        Me.OlvColumn93.Text = "Job"
        Me.OlvColumn93.Width = 123
        '
        'OlvColumn54
        '
        Me.OlvColumn54.AspectName = "ClientPackage"
        Me.OlvColumn54.IsEditable = False
        Me.OlvColumn54.Text = "Package"
        Me.OlvColumn54.Width = 151
        '
        'OlvColumn55
        '
        Me.OlvColumn55.AspectName = "norrarix.oceanmaster.T20FT"
        Me.OlvColumn55.IsEditable = False
        Me.OlvColumn55.Text = "20FT"
        Me.OlvColumn55.Width = 37
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "norrarix.oceanmaster.F40FT"
        Me.OlvColumn1.IsEditable = False
        Me.OlvColumn1.Text = "40FT"
        Me.OlvColumn1.Width = 37
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "Ship. Line"
        Me.OlvColumn2.Width = 100
        '
        'OlvColumn57
        '
        Me.OlvColumn57.AspectName = "norrarix.oceanmaster.dischargeterminal.name"
        Me.OlvColumn57.IsEditable = False
        Me.OlvColumn57.Text = "Terminal"
        Me.OlvColumn57.Width = 70
        '
        'OlvColumn58
        '
        Me.OlvColumn58.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn58.IsEditable = False
        Me.OlvColumn58.Text = "Status / Remarks"
        Me.OlvColumn58.Width = 180
        '
        'OlvColumn119
        '
        Me.OlvColumn119.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn119.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn119.IsEditable = False
        Me.OlvColumn119.Text = "ETA"
        Me.OlvColumn119.Width = 100
        '
        'OlvColumn122
        '
        Me.OlvColumn122.AspectName = "norrarix.DaysInPort"
        Me.OlvColumn122.IsEditable = False
        Me.OlvColumn122.Text = "Days In Port"
        Me.OlvColumn122.Width = 80
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "norrarix.oceanmaster.FreeDemurrageDays"
        Me.OlvColumn3.Text = "FreeDays"
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "norrarix.DaysInDemurrage"
        Me.OlvColumn4.IsEditable = False
        Me.OlvColumn4.Text = "Demrge Days."
        Me.OlvColumn4.Width = 80
        '
        'UIDemmurage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1038, 570)
        Me.Controls.Add(Me.lvExaminationPending)
        Me.Controls.Add(Me.pnlControls)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.KryptonPanel3)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "UIDemmurage"
        Me.Text = "Demurrage / Rent Management"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.lvDemurrageDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        Me.pnlControls.ResumeLayout(False)
        CType(Me.lvExaminationPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents dtpContactDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Friend WithEvents cboDelayReason As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnExit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnDelete As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAdd As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblNoOfCampaigns As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lvDemurrageDetails As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents pnlControls As System.Windows.Forms.Panel
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaidByCompany As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblAmtPaidByConsignee As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaidByConsignee As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtDemurrageCost As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDemurrageFreeDays As MaskedTextBox.MaskedTextBox
    Friend WithEvents lvExaminationPending As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn52 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn51 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn93 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn54 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn55 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn57 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn58 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn119 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn122 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnSelectBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents dtpETAMonth As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnETAMonth As System.Windows.Forms.Button
    Friend WithEvents txtBL As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lblTrackBL As System.Windows.Forms.LinkLabel
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lnkRefresh As System.Windows.Forms.LinkLabel
    Friend WithEvents dtpDateCleared As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnUpdateCleared As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboHseBL As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDeliveryPlace As Stimulsoft.Controls.StiComboBox
End Class
