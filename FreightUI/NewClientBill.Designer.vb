<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewClientBill
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewClientBill))
        Me.lblTotalChargeNTax = New System.Windows.Forms.Label()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbETA = New System.Windows.Forms.RadioButton()
        Me.rbBL = New System.Windows.Forms.RadioButton()
        Me.pnlBillOfLading = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtMasterBillofLading = New System.Windows.Forms.TextBox()
        Me.pnlETA = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpETA = New System.Windows.Forms.DateTimePicker()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblContainerNo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.cboChargeDescription = New Stimulsoft.Controls.StiComboBox()
        Me.lvTax = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.StiGroupBox1 = New Stimulsoft.Controls.StiGroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.StiGroupLine1 = New Stimulsoft.Controls.StiGroupLine()
        Me.pnlFreight = New System.Windows.Forms.Panel()
        Me.lblFreight = New System.Windows.Forms.Label()
        Me.lblCurr3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblCurr2 = New System.Windows.Forms.Label()
        Me.lblLoss = New System.Windows.Forms.Label()
        Me.lblProfit = New System.Windows.Forms.Label()
        Me.lblDisbursementTax = New System.Windows.Forms.Label()
        Me.lblTotalDisbursements = New System.Windows.Forms.Label()
        Me.lblChargeTax = New System.Windows.Forms.Label()
        Me.lblTotalCharges = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblChargeId = New System.Windows.Forms.Label()
        Me.lblTaxable = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblOceanhseId = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblId = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.StiButton1 = New Stimulsoft.Controls.StiButton()
        Me.GroupBox1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.pnlBillOfLading.SuspendLayout()
        Me.pnlETA.SuspendLayout()
        Me.StiGroupBox1.SuspendLayout()
        Me.pnlFreight.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTotalChargeNTax
        '
        Me.lblTotalChargeNTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalChargeNTax.ForeColor = System.Drawing.Color.Red
        Me.lblTotalChargeNTax.Location = New System.Drawing.Point(796, 268)
        Me.lblTotalChargeNTax.Name = "lblTotalChargeNTax"
        Me.lblTotalChargeNTax.Size = New System.Drawing.Size(68, 13)
        Me.lblTotalChargeNTax.TabIndex = 76
        Me.lblTotalChargeNTax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Tax Amount"
        Me.ColumnHeader7.Width = 85
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Controls.Add(Me.btnAdd)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(876, 165)
        Me.GroupBox1.TabIndex = 75
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Client Billing Details"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.PictureBox1)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.lblCurr1)
        Me.pnlMain.Controls.Add(Me.txtAmount)
        Me.pnlMain.Controls.Add(Me.cboHseBL)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.lblContainerNo)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.cboClient)
        Me.pnlMain.Controls.Add(Me.cboChargeDescription)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(6, 18)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(673, 134)
        Me.pnlMain.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(311, 92)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbETA)
        Me.GroupBox2.Controls.Add(Me.rbBL)
        Me.GroupBox2.Controls.Add(Me.pnlBillOfLading)
        Me.GroupBox2.Controls.Add(Me.pnlETA)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(341, 78)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ocean Master Details"
        '
        'rbETA
        '
        Me.rbETA.AutoSize = True
        Me.rbETA.Location = New System.Drawing.Point(157, 11)
        Me.rbETA.Name = "rbETA"
        Me.rbETA.Size = New System.Drawing.Size(46, 17)
        Me.rbETA.TabIndex = 77
        Me.rbETA.TabStop = True
        Me.rbETA.Text = "ETA"
        Me.rbETA.UseVisualStyleBackColor = True
        '
        'rbBL
        '
        Me.rbBL.AutoSize = True
        Me.rbBL.Checked = True
        Me.rbBL.Location = New System.Drawing.Point(23, 12)
        Me.rbBL.Name = "rbBL"
        Me.rbBL.Size = New System.Drawing.Size(120, 17)
        Me.rbBL.TabIndex = 76
        Me.rbBL.TabStop = True
        Me.rbBL.Text = "Ocean Bill of Lading"
        Me.rbBL.UseVisualStyleBackColor = True
        '
        'pnlBillOfLading
        '
        Me.pnlBillOfLading.Controls.Add(Me.Label13)
        Me.pnlBillOfLading.Controls.Add(Me.btnOK)
        Me.pnlBillOfLading.Controls.Add(Me.txtMasterBillofLading)
        Me.pnlBillOfLading.Location = New System.Drawing.Point(22, 42)
        Me.pnlBillOfLading.Name = "pnlBillOfLading"
        Me.pnlBillOfLading.Size = New System.Drawing.Size(306, 24)
        Me.pnlBillOfLading.TabIndex = 73
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "Ocean Bill of Lading:"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(274, 1)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(32, 23)
        Me.btnOK.TabIndex = 76
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtMasterBillofLading
        '
        Me.txtMasterBillofLading.Location = New System.Drawing.Point(115, 2)
        Me.txtMasterBillofLading.Name = "txtMasterBillofLading"
        Me.txtMasterBillofLading.Size = New System.Drawing.Size(156, 20)
        Me.txtMasterBillofLading.TabIndex = 71
        '
        'pnlETA
        '
        Me.pnlETA.Controls.Add(Me.Label8)
        Me.pnlETA.Controls.Add(Me.dtpETA)
        Me.pnlETA.Location = New System.Drawing.Point(22, 41)
        Me.pnlETA.Name = "pnlETA"
        Me.pnlETA.Size = New System.Drawing.Size(314, 23)
        Me.pnlETA.TabIndex = 75
        Me.pnlETA.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 13)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "Choose Consolidation ETA:"
        '
        'dtpETA
        '
        Me.dtpETA.Location = New System.Drawing.Point(160, 1)
        Me.dtpETA.Name = "dtpETA"
        Me.dtpETA.Size = New System.Drawing.Size(129, 20)
        Me.dtpETA.TabIndex = 0
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.Location = New System.Drawing.Point(554, 106)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(45, 13)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Label13"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(476, 103)
        Me.txtAmount.Masked = MaskedTextBox.Mask.NumericNegative
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(72, 20)
        Me.txtAmount.TabIndex = 4
        '
        'cboHseBL
        '
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(145, 91)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(159, 21)
        Me.cboHseBL.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(378, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Container Number:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Select House Bill of Lading:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(427, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Amount:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(374, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Charge Description:"
        '
        'lblContainerNo
        '
        Me.lblContainerNo.AutoSize = True
        Me.lblContainerNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContainerNo.ForeColor = System.Drawing.Color.Blue
        Me.lblContainerNo.Location = New System.Drawing.Point(476, 7)
        Me.lblContainerNo.Name = "lblContainerNo"
        Me.lblContainerNo.Size = New System.Drawing.Size(80, 15)
        Me.lblContainerNo.TabIndex = 8
        Me.lblContainerNo.Text = "Container No"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(437, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Client:"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(476, 27)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(190, 21)
        Me.cboClient.TabIndex = 2
        '
        'cboChargeDescription
        '
        Me.cboChargeDescription.DisplayMember = "ChargeId"
        Me.cboChargeDescription.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChargeDescription.FormattingEnabled = True
        Me.cboChargeDescription.Items.AddRange(New Object() {"Custom Duty", "Terminal Charges", "Storage", "Agency Fee", "Facilitation Fee", "Commission"})
        Me.cboChargeDescription.Location = New System.Drawing.Point(476, 67)
        Me.cboChargeDescription.Name = "cboChargeDescription"
        Me.cboChargeDescription.Size = New System.Drawing.Size(190, 21)
        Me.cboChargeDescription.TabIndex = 3
        Me.cboChargeDescription.ValueMember = "ChargeId"
        '
        'lvTax
        '
        Me.lvTax.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lvTax.GridLines = True
        Me.lvTax.Location = New System.Drawing.Point(25, 524)
        Me.lvTax.Name = "lvTax"
        Me.lvTax.Size = New System.Drawing.Size(210, 78)
        Me.lvTax.TabIndex = 75
        Me.lvTax.UseCompatibleStateImageBehavior = False
        Me.lvTax.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Tax"
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Rate(%)"
        '
        'StiGroupBox1
        '
        Me.StiGroupBox1.Controls.Add(Me.lvResults)
        Me.StiGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.StiGroupBox1.Location = New System.Drawing.Point(12, 186)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 16, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(554, 203)
        Me.StiGroupBox1.TabIndex = 79
        Me.StiGroupBox1.Text = "Client Charges:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(689, 268)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(106, 13)
        Me.Label15.TabIndex = 75
        Me.Label15.Text = "Total Charges + Tax:"
        '
        'StiGroupLine1
        '
        Me.StiGroupLine1.Location = New System.Drawing.Point(672, 255)
        Me.StiGroupLine1.Name = "StiGroupLine1"
        Me.StiGroupLine1.Size = New System.Drawing.Size(176, 10)
        Me.StiGroupLine1.TabIndex = 74
        '
        'pnlFreight
        '
        Me.pnlFreight.Controls.Add(Me.lblFreight)
        Me.pnlFreight.Controls.Add(Me.lblCurr3)
        Me.pnlFreight.Controls.Add(Me.Label12)
        Me.pnlFreight.Location = New System.Drawing.Point(608, 625)
        Me.pnlFreight.Name = "pnlFreight"
        Me.pnlFreight.Size = New System.Drawing.Size(249, 24)
        Me.pnlFreight.TabIndex = 73
        Me.pnlFreight.Visible = False
        '
        'lblFreight
        '
        Me.lblFreight.Location = New System.Drawing.Point(136, 6)
        Me.lblFreight.Name = "lblFreight"
        Me.lblFreight.Size = New System.Drawing.Size(106, 15)
        Me.lblFreight.TabIndex = 13
        '
        'lblCurr3
        '
        Me.lblCurr3.AutoSize = True
        Me.lblCurr3.ForeColor = System.Drawing.Color.Red
        Me.lblCurr3.Location = New System.Drawing.Point(100, 5)
        Me.lblCurr3.Name = "lblCurr3"
        Me.lblCurr3.Size = New System.Drawing.Size(30, 13)
        Me.lblCurr3.TabIndex = 72
        Me.lblCurr3.Text = "GHC"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 15)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Master Freight:"
        '
        'lblCurr2
        '
        Me.lblCurr2.AutoSize = True
        Me.lblCurr2.ForeColor = System.Drawing.Color.Red
        Me.lblCurr2.Location = New System.Drawing.Point(868, 213)
        Me.lblCurr2.Name = "lblCurr2"
        Me.lblCurr2.Size = New System.Drawing.Size(30, 13)
        Me.lblCurr2.TabIndex = 71
        Me.lblCurr2.Text = "GHC"
        '
        'lblLoss
        '
        Me.lblLoss.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoss.ForeColor = System.Drawing.Color.Red
        Me.lblLoss.Location = New System.Drawing.Point(868, 318)
        Me.lblLoss.Name = "lblLoss"
        Me.lblLoss.Size = New System.Drawing.Size(52, 15)
        Me.lblLoss.TabIndex = 11
        Me.lblLoss.Visible = False
        '
        'lblProfit
        '
        Me.lblProfit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfit.Location = New System.Drawing.Point(796, 342)
        Me.lblProfit.Name = "lblProfit"
        Me.lblProfit.Size = New System.Drawing.Size(52, 15)
        Me.lblProfit.TabIndex = 9
        Me.lblProfit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDisbursementTax
        '
        Me.lblDisbursementTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDisbursementTax.Location = New System.Drawing.Point(796, 323)
        Me.lblDisbursementTax.Name = "lblDisbursementTax"
        Me.lblDisbursementTax.Size = New System.Drawing.Size(52, 15)
        Me.lblDisbursementTax.TabIndex = 8
        Me.lblDisbursementTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalDisbursements
        '
        Me.lblTotalDisbursements.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDisbursements.Location = New System.Drawing.Point(796, 297)
        Me.lblTotalDisbursements.Name = "lblTotalDisbursements"
        Me.lblTotalDisbursements.Size = New System.Drawing.Size(52, 15)
        Me.lblTotalDisbursements.TabIndex = 8
        Me.lblTotalDisbursements.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChargeTax
        '
        Me.lblChargeTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargeTax.ForeColor = System.Drawing.Color.Red
        Me.lblChargeTax.Location = New System.Drawing.Point(796, 237)
        Me.lblChargeTax.Name = "lblChargeTax"
        Me.lblChargeTax.Size = New System.Drawing.Size(52, 15)
        Me.lblChargeTax.TabIndex = 8
        Me.lblChargeTax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalCharges
        '
        Me.lblTotalCharges.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCharges.Location = New System.Drawing.Point(796, 213)
        Me.lblTotalCharges.Name = "lblTotalCharges"
        Me.lblTotalCharges.Size = New System.Drawing.Size(52, 15)
        Me.lblTotalCharges.TabIndex = 8
        Me.lblTotalCharges.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(604, 323)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(191, 14)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Total Tax Paid on Disbursements:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(719, 343)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 14)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Agent Profit:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(669, 298)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(126, 14)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Total Disbursements:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(686, 238)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 14)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Total Tax Charged:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(708, 214)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 14)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Total Charges:"
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader8})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(9, 19)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(536, 167)
        Me.lvResults.TabIndex = 4
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Charge Description"
        Me.ColumnHeader1.Width = 193
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Charge Amount"
        Me.ColumnHeader2.Width = 102
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Tax"
        Me.ColumnHeader3.Width = 63
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Total Amount"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Charge Type"
        Me.ColumnHeader8.Width = 64
        '
        'lblChargeId
        '
        Me.lblChargeId.AutoSize = True
        Me.lblChargeId.Location = New System.Drawing.Point(432, 0)
        Me.lblChargeId.Name = "lblChargeId"
        Me.lblChargeId.Size = New System.Drawing.Size(13, 13)
        Me.lblChargeId.TabIndex = 75
        Me.lblChargeId.Text = "0"
        '
        'lblTaxable
        '
        Me.lblTaxable.AutoSize = True
        Me.lblTaxable.Location = New System.Drawing.Point(432, 20)
        Me.lblTaxable.Name = "lblTaxable"
        Me.lblTaxable.Size = New System.Drawing.Size(13, 13)
        Me.lblTaxable.TabIndex = 75
        Me.lblTaxable.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(191, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "ClientId"
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(396, 317)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(185, 23)
        Me.lblMessage.TabIndex = 80
        '
        'lblOceanhseId
        '
        Me.lblOceanhseId.AutoSize = True
        Me.lblOceanhseId.Location = New System.Drawing.Point(94, 10)
        Me.lblOceanhseId.Name = "lblOceanhseId"
        Me.lblOceanhseId.Size = New System.Drawing.Size(74, 13)
        Me.lblOceanhseId.TabIndex = 70
        Me.lblOceanhseId.Text = "norrarixid"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "norrarixid"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(378, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 75
        Me.Label18.Text = "Taxable"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblTaxable)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblChargeId)
        Me.Panel1.Controls.Add(Me.lblId)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.lblOceanhseId)
        Me.Panel1.Controls.Add(Me.lblClientId)
        Me.Panel1.Location = New System.Drawing.Point(286, 535)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(463, 38)
        Me.Panel1.TabIndex = 82
        Me.Panel1.Visible = False
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(307, 10)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(65, 13)
        Me.lblId.TabIndex = 73
        Me.lblId.Text = "lblClientBillId"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(378, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "chargeID"
        '
        'lblClientId
        '
        Me.lblClientId.AutoSize = True
        Me.lblClientId.Location = New System.Drawing.Point(239, 10)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(42, 13)
        Me.lblClientId.TabIndex = 71
        Me.lblClientId.Text = "ClientId"
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(553, 183)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(185, 23)
        Me.lblSaveResults.TabIndex = 81
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Nothing
        Me.btnExit.Location = New System.Drawing.Point(457, 393)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(74, 47)
        Me.btnExit.TabIndex = 78
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(229, 393)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(89, 47)
        Me.btnDelete.TabIndex = 77
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(685, 121)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(101, 29)
        Me.btnAdd.TabIndex = 76
        Me.btnAdd.Text = "&New Item"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'StiButton1
        '
        Me.StiButton1.BackColor = System.Drawing.Color.Transparent
        Me.StiButton1.Image = Nothing
        Me.StiButton1.Location = New System.Drawing.Point(338, 393)
        Me.StiButton1.Name = "StiButton1"
        Me.StiButton1.Size = New System.Drawing.Size(101, 47)
        Me.StiButton1.TabIndex = 78
        Me.StiButton1.Text = "&Save Invoice"
        Me.StiButton1.UseVisualStyleBackColor = True
        '
        'NewClientBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(924, 709)
        Me.Controls.Add(Me.StiButton1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblTotalChargeNTax)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lvTax)
        Me.Controls.Add(Me.StiGroupLine1)
        Me.Controls.Add(Me.StiGroupBox1)
        Me.Controls.Add(Me.pnlFreight)
        Me.Controls.Add(Me.lblCurr2)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblLoss)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lblProfit)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblDisbursementTax)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblTotalDisbursements)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lblChargeTax)
        Me.Controls.Add(Me.lblTotalCharges)
        Me.Name = "NewClientBill"
        Me.Text = "NewClientBill"
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlBillOfLading.ResumeLayout(False)
        Me.pnlBillOfLading.PerformLayout()
        Me.pnlETA.ResumeLayout(False)
        Me.pnlETA.PerformLayout()
        Me.StiGroupBox1.ResumeLayout(False)
        Me.pnlFreight.ResumeLayout(False)
        Me.pnlFreight.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTotalChargeNTax As Label
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents pnlMain As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents rbETA As RadioButton
    Friend WithEvents rbBL As RadioButton
    Friend WithEvents pnlBillOfLading As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents btnOK As Button
    Friend WithEvents txtMasterBillofLading As TextBox
    Friend WithEvents pnlETA As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents dtpETA As DateTimePicker
    Friend WithEvents lblCurr1 As Label
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboHseBL As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblContainerNo As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboChargeDescription As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lvTax As ListView
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents StiGroupBox1 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents Label15 As Label
    Friend WithEvents StiGroupLine1 As Stimulsoft.Controls.StiGroupLine
    Friend WithEvents pnlFreight As Panel
    Friend WithEvents lblFreight As Label
    Friend WithEvents lblCurr3 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents lblCurr2 As Label
    Friend WithEvents lblLoss As Label
    Friend WithEvents lblProfit As Label
    Friend WithEvents lblDisbursementTax As Label
    Friend WithEvents lblTotalDisbursements As Label
    Friend WithEvents lblChargeTax As Label
    Friend WithEvents lblTotalCharges As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lvResults As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents lblChargeId As Label
    Friend WithEvents lblTaxable As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblMessage As Label
    Friend WithEvents lblOceanhseId As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lblId As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents lblClientId As Label
    Friend WithEvents worker As Timer
    Friend WithEvents lblSaveResults As Label
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents StiButton1 As Stimulsoft.Controls.StiButton
End Class
