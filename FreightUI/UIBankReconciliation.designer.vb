<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBankReconciliation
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.dtpTransactionDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtTransactionAmt = New MaskedTextBox.MaskedTextBox()
        Me.btnLedgerTransaction = New System.Windows.Forms.Button()
        Me.CboCrTransaction = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtTransactionDetails = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.CboDrTransaction = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkReconciliationStatement = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnSaveReconciliationStatement = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblReconStatus = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblBalancePerBankStatement = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dgvReconciliationStatement = New System.Windows.Forms.DataGridView()
        Me.cboAdjust = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.cboTimingDetails = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.txtAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtReconId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBillCurRate = New MaskedTextBox.MaskedTextBox()
        Me.btnAdjustCashBook = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.dgvOrderDetails = New System.Windows.Forms.DataGridView()
        Me.dtpTransDate = New UIProjectTask.CalendarColumn()
        Me.cboAccountItem = New ItemComboBoxColumn()
        Me.txtRef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtDrItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCrItem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lvReconcileList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.cboTransactionCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.lblCurrency = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBankBalance = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDifference = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblReconcileAmount = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblBankBalance = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnReport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblCRSum = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDRSum = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboReconcileBanks = New Stimulsoft.Controls.StiComboBox()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.dgvReconciliationStatement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvOrderDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvReconcileList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSaveResults
        '
        Me.lblSaveResults.AutoSize = True
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(17, 139)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(0, 15)
        Me.lblSaveResults.TabIndex = 45
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'dtpTransactionDate
        '
        Me.dtpTransactionDate.CustomFormat = "dd, MMM yyyy"
        Me.dtpTransactionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransactionDate.Location = New System.Drawing.Point(94, 65)
        Me.dtpTransactionDate.Name = "dtpTransactionDate"
        Me.dtpTransactionDate.Size = New System.Drawing.Size(159, 20)
        Me.dtpTransactionDate.TabIndex = 0
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(55, 65)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel20.TabIndex = 120
        Me.KryptonLabel20.Values.Text = "Date:"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(39, 171)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel19.TabIndex = 119
        Me.KryptonLabel19.Values.Text = "Amount:"
        '
        'txtTransactionAmt
        '
        Me.txtTransactionAmt.Enabled = False
        Me.txtTransactionAmt.Location = New System.Drawing.Point(95, 173)
        Me.txtTransactionAmt.Masked = MaskedTextBox.Mask.Number
        Me.txtTransactionAmt.MaxLength = 10
        Me.txtTransactionAmt.Name = "txtTransactionAmt"
        Me.txtTransactionAmt.Size = New System.Drawing.Size(126, 20)
        Me.txtTransactionAmt.TabIndex = 4
        '
        'btnLedgerTransaction
        '
        Me.btnLedgerTransaction.Enabled = False
        Me.btnLedgerTransaction.Location = New System.Drawing.Point(241, 171)
        Me.btnLedgerTransaction.Name = "btnLedgerTransaction"
        Me.btnLedgerTransaction.Size = New System.Drawing.Size(127, 25)
        Me.btnLedgerTransaction.TabIndex = 5
        Me.btnLedgerTransaction.Text = "Record &Trans"
        Me.btnLedgerTransaction.UseVisualStyleBackColor = True
        '
        'CboCrTransaction
        '
        Me.CboCrTransaction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCrTransaction.FormattingEnabled = True
        Me.CboCrTransaction.Location = New System.Drawing.Point(95, 119)
        Me.CboCrTransaction.Name = "CboCrTransaction"
        Me.CboCrTransaction.Size = New System.Drawing.Size(273, 21)
        Me.CboCrTransaction.Sorted = True
        Me.CboCrTransaction.TabIndex = 2
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(28, 119)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(69, 20)
        Me.KryptonLabel18.TabIndex = 113
        Me.KryptonLabel18.Values.Text = "Credit (Cr):"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(44, 146)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel16.TabIndex = 112
        Me.KryptonLabel16.Values.Text = "Details:"
        '
        'txtTransactionDetails
        '
        Me.txtTransactionDetails.Location = New System.Drawing.Point(94, 146)
        Me.txtTransactionDetails.MaxLength = 60
        Me.txtTransactionDetails.Multiline = True
        Me.txtTransactionDetails.Name = "txtTransactionDetails"
        Me.txtTransactionDetails.Size = New System.Drawing.Size(238, 21)
        Me.txtTransactionDetails.TabIndex = 3
        '
        'CboDrTransaction
        '
        Me.CboDrTransaction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDrTransaction.FormattingEnabled = True
        Me.CboDrTransaction.Location = New System.Drawing.Point(95, 91)
        Me.CboDrTransaction.Name = "CboDrTransaction"
        Me.CboDrTransaction.Size = New System.Drawing.Size(273, 21)
        Me.CboDrTransaction.Sorted = True
        Me.CboDrTransaction.TabIndex = 1
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(30, 91)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(67, 20)
        Me.KryptonLabel15.TabIndex = 14
        Me.KryptonLabel15.Values.Text = "Debit (Dr):"
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.ContainerControl = Me
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1161, 540)
        Me.TabControl1.TabIndex = 46
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.KryptonLabel8)
        Me.TabPage2.Controls.Add(Me.lnkReconciliationStatement)
        Me.TabPage2.Controls.Add(Me.KryptonLabel5)
        Me.TabPage2.Controls.Add(Me.KryptonLabel2)
        Me.TabPage2.Controls.Add(Me.btnSaveReconciliationStatement)
        Me.TabPage2.Controls.Add(Me.lblReconStatus)
        Me.TabPage2.Controls.Add(Me.lblBalancePerBankStatement)
        Me.TabPage2.Controls.Add(Me.KryptonLabel1)
        Me.TabPage2.Controls.Add(Me.dgvReconciliationStatement)
        Me.TabPage2.Controls.Add(Me.KryptonLabel3)
        Me.TabPage2.Controls.Add(Me.txtBillCurRate)
        Me.TabPage2.Controls.Add(Me.btnAdjustCashBook)
        Me.TabPage2.Controls.Add(Me.dgvOrderDetails)
        Me.TabPage2.Controls.Add(Me.lvReconcileList)
        Me.TabPage2.Controls.Add(Me.cboTransactionCurrency)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.chkSelectAll)
        Me.TabPage2.Controls.Add(Me.lblCurrency)
        Me.TabPage2.Controls.Add(Me.KryptonLabel22)
        Me.TabPage2.Controls.Add(Me.txtBankBalance)
        Me.TabPage2.Controls.Add(Me.KryptonLabel4)
        Me.TabPage2.Controls.Add(Me.lblDifference)
        Me.TabPage2.Controls.Add(Me.KryptonLabel21)
        Me.TabPage2.Controls.Add(Me.lblReconcileAmount)
        Me.TabPage2.Controls.Add(Me.KryptonLabel14)
        Me.TabPage2.Controls.Add(Me.lblBankBalance)
        Me.TabPage2.Controls.Add(Me.btnReport)
        Me.TabPage2.Controls.Add(Me.lblCRSum)
        Me.TabPage2.Controls.Add(Me.lblDRSum)
        Me.TabPage2.Controls.Add(Me.KryptonLabel11)
        Me.TabPage2.Controls.Add(Me.KryptonLabel9)
        Me.TabPage2.Controls.Add(Me.cboReconcileBanks)
        Me.TabPage2.Controls.Add(Me.dtpto)
        Me.TabPage2.Controls.Add(Me.cboDate)
        Me.TabPage2.Controls.Add(Me.KryptonLabel6)
        Me.TabPage2.Controls.Add(Me.KryptonLabel7)
        Me.TabPage2.Controls.Add(Me.dtpfrom)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1153, 514)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Bank Reconciliation"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel8.Location = New System.Drawing.Point(787, 279)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(401, 20)
        Me.KryptonLabel8.TabIndex = 196
        Me.KryptonLabel8.Values.Text = "Add Unpresented Cheques and Less Outstanding / Uncredited Cheques"
        '
        'lnkReconciliationStatement
        '
        Me.lnkReconciliationStatement.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkReconciliationStatement.Location = New System.Drawing.Point(497, 488)
        Me.lnkReconciliationStatement.Name = "lnkReconciliationStatement"
        Me.lnkReconciliationStatement.Size = New System.Drawing.Size(146, 20)
        Me.lnkReconciliationStatement.TabIndex = 195
        Me.lnkReconciliationStatement.Values.Text = "Reconciliation Statement"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel5.Location = New System.Drawing.Point(3, 340)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(194, 23)
        Me.KryptonLabel5.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonLabel5.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 194
        Me.KryptonLabel5.Values.Text = "Cash Book Adjustments"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(792, 252)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(207, 23)
        Me.KryptonLabel2.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonLabel2.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 193
        Me.KryptonLabel2.Values.Text = "Reconciliation Statement:"
        '
        'btnSaveReconciliationStatement
        '
        Me.btnSaveReconciliationStatement.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveReconciliationStatement.Location = New System.Drawing.Point(975, 478)
        Me.btnSaveReconciliationStatement.Name = "btnSaveReconciliationStatement"
        Me.btnSaveReconciliationStatement.Size = New System.Drawing.Size(172, 30)
        Me.btnSaveReconciliationStatement.TabIndex = 192
        Me.btnSaveReconciliationStatement.Values.Text = "&Save Statement"
        '
        'lblReconStatus
        '
        Me.lblReconStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblReconStatus.Location = New System.Drawing.Point(794, 480)
        Me.lblReconStatus.Name = "lblReconStatus"
        Me.lblReconStatus.Size = New System.Drawing.Size(17, 16)
        Me.lblReconStatus.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblReconStatus.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReconStatus.TabIndex = 191
        Me.lblReconStatus.Values.Text = "0"
        '
        'lblBalancePerBankStatement
        '
        Me.lblBalancePerBankStatement.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBalancePerBankStatement.Location = New System.Drawing.Point(961, 452)
        Me.lblBalancePerBankStatement.Name = "lblBalancePerBankStatement"
        Me.lblBalancePerBankStatement.Size = New System.Drawing.Size(17, 20)
        Me.lblBalancePerBankStatement.TabIndex = 189
        Me.lblBalancePerBankStatement.Values.Text = "0"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel1.Location = New System.Drawing.Point(792, 452)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(165, 20)
        Me.KryptonLabel1.TabIndex = 190
        Me.KryptonLabel1.Values.Text = "Balance Per Bank Statement:"
        '
        'dgvReconciliationStatement
        '
        Me.dgvReconciliationStatement.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvReconciliationStatement.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvReconciliationStatement.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvReconciliationStatement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cboAdjust, Me.cboTimingDetails, Me.txtAmount, Me.txtReconId})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvReconciliationStatement.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvReconciliationStatement.Location = New System.Drawing.Point(792, 307)
        Me.dgvReconciliationStatement.Name = "dgvReconciliationStatement"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvReconciliationStatement.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvReconciliationStatement.Size = New System.Drawing.Size(355, 139)
        Me.dgvReconciliationStatement.TabIndex = 188
        '
        'cboAdjust
        '
        Me.cboAdjust.HeaderText = "Adjust"
        Me.cboAdjust.Items.AddRange(New Object() {"Add", "Less"})
        Me.cboAdjust.Name = "cboAdjust"
        Me.cboAdjust.Width = 50
        '
        'cboTimingDetails
        '
        Me.cboTimingDetails.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.cboTimingDetails.HeaderText = "Details"
        Me.cboTimingDetails.Name = "cboTimingDetails"
        Me.cboTimingDetails.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cboTimingDetails.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cboTimingDetails.Width = 300
        '
        'txtAmount
        '
        Me.txtAmount.HeaderText = "Amount"
        Me.txtAmount.Name = "txtAmount"
        '
        'txtReconId
        '
        Me.txtReconId.HeaderText = "ReconId"
        Me.txtReconId.Name = "txtReconId"
        Me.txtReconId.ReadOnly = True
        Me.txtReconId.Visible = False
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(169, 6)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel3.TabIndex = 187
        Me.KryptonLabel3.Values.Text = "FxRate:"
        '
        'txtBillCurRate
        '
        Me.txtBillCurRate.Location = New System.Drawing.Point(222, 6)
        Me.txtBillCurRate.Masked = MaskedTextBox.Mask.Number
        Me.txtBillCurRate.MaxLength = 10
        Me.txtBillCurRate.Name = "txtBillCurRate"
        Me.txtBillCurRate.Size = New System.Drawing.Size(56, 20)
        Me.txtBillCurRate.TabIndex = 186
        '
        'btnAdjustCashBook
        '
        Me.btnAdjustCashBook.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdjustCashBook.Location = New System.Drawing.Point(4, 482)
        Me.btnAdjustCashBook.Name = "btnAdjustCashBook"
        Me.btnAdjustCashBook.Size = New System.Drawing.Size(127, 29)
        Me.btnAdjustCashBook.TabIndex = 185
        Me.btnAdjustCashBook.Values.Text = "&Adjust Cash Book"
        '
        'dgvOrderDetails
        '
        Me.dgvOrderDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvOrderDetails.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvOrderDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOrderDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dtpTransDate, Me.cboAccountItem, Me.txtRef, Me.txtDrItem, Me.txtCrItem})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvOrderDetails.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvOrderDetails.Location = New System.Drawing.Point(3, 368)
        Me.dgvOrderDetails.Name = "dgvOrderDetails"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvOrderDetails.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvOrderDetails.Size = New System.Drawing.Size(783, 104)
        Me.dgvOrderDetails.TabIndex = 184
        '
        'dtpTransDate
        '
        Me.dtpTransDate.HeaderText = "TransDate"
        Me.dtpTransDate.Name = "dtpTransDate"
        '
        'cboAccountItem
        '
        Me.cboAccountItem.HeaderText = "Item"
        Me.cboAccountItem.Name = "cboAccountItem"
        Me.cboAccountItem.Width = 400
        '
        'txtRef
        '
        Me.txtRef.HeaderText = "Ref."
        Me.txtRef.Name = "txtRef"
        '
        'txtDrItem
        '
        Me.txtDrItem.HeaderText = "Dr Item"
        Me.txtDrItem.Name = "txtDrItem"
        '
        'txtCrItem
        '
        Me.txtCrItem.HeaderText = "Cr Item"
        Me.txtCrItem.Name = "txtCrItem"
        '
        'lvReconcileList
        '
        Me.lvReconcileList.AllColumns.Add(Me.OlvColumn2)
        Me.lvReconcileList.AllColumns.Add(Me.OlvColumn3)
        Me.lvReconcileList.AllColumns.Add(Me.OlvColumn1)
        Me.lvReconcileList.AllColumns.Add(Me.OlvColumn4)
        Me.lvReconcileList.AllColumns.Add(Me.OlvColumn5)
        Me.lvReconcileList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvReconcileList.CellEditUseWholeCell = False
        Me.lvReconcileList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn4, Me.OlvColumn5})
        Me.lvReconcileList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvReconcileList.FullRowSelect = True
        Me.lvReconcileList.GridLines = True
        Me.lvReconcileList.HideSelection = False
        Me.lvReconcileList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvReconcileList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvReconcileList.Location = New System.Drawing.Point(3, 57)
        Me.lvReconcileList.Name = "lvReconcileList"
        Me.lvReconcileList.ShowGroups = False
        Me.lvReconcileList.Size = New System.Drawing.Size(783, 278)
        Me.lvReconcileList.SortGroupItemsByPrimaryColumn = False
        Me.lvReconcileList.TabIndex = 181
        Me.lvReconcileList.UseCompatibleStateImageBehavior = False
        Me.lvReconcileList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "transDate"
        Me.OlvColumn2.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn2.Text = "DATE"
        Me.OlvColumn2.Width = 110
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "receiptNumber"
        Me.OlvColumn3.Text = "CHQ"
        Me.OlvColumn3.Width = 100
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "transDescription"
        Me.OlvColumn1.AspectToStringFormat = "{0:N}"
        Me.OlvColumn1.Text = "DETAILS"
        Me.OlvColumn1.Width = 370
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "DrAccountItem.AccountItemBalance"
        Me.OlvColumn4.AspectToStringFormat = "{0:N}"
        Me.OlvColumn4.Text = "DR"
        Me.OlvColumn4.Width = 100
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "CrAccountItem.AccountItemBalance"
        Me.OlvColumn5.AspectToStringFormat = "{0:N}"
        Me.OlvColumn5.Text = "CR"
        Me.OlvColumn5.Width = 100
        '
        'cboTransactionCurrency
        '
        Me.cboTransactionCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTransactionCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboTransactionCurrency.FormattingEnabled = True
        Me.cboTransactionCurrency.Location = New System.Drawing.Point(75, 4)
        Me.cboTransactionCurrency.Name = "cboTransactionCurrency"
        Me.cboTransactionCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboTransactionCurrency.TabIndex = 179
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(4, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 180
        Me.Label4.Text = "Currency:"
        '
        'chkSelectAll
        '
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.Location = New System.Drawing.Point(6, 31)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(15, 14)
        Me.chkSelectAll.TabIndex = 167
        Me.chkSelectAll.UseVisualStyleBackColor = True
        '
        'lblCurrency
        '
        Me.lblCurrency.Location = New System.Drawing.Point(910, 54)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(14, 18)
        Me.lblCurrency.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblCurrency.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency.TabIndex = 166
        Me.lblCurrency.Values.Text = "."
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(787, 108)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(144, 20)
        Me.KryptonLabel22.TabIndex = 161
        Me.KryptonLabel22.Values.Text = "Bank Statement Balance:"
        '
        'txtBankBalance
        '
        Me.txtBankBalance.Location = New System.Drawing.Point(794, 133)
        Me.txtBankBalance.Masked = MaskedTextBox.Mask.Number
        Me.txtBankBalance.MaxLength = 10
        Me.txtBankBalance.Name = "txtBankBalance"
        Me.txtBankBalance.Size = New System.Drawing.Size(125, 20)
        Me.txtBankBalance.TabIndex = 160
        Me.txtBankBalance.Text = "0"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(794, 209)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(69, 20)
        Me.KryptonLabel4.TabIndex = 157
        Me.KryptonLabel4.Values.Text = "Difference:"
        '
        'lblDifference
        '
        Me.lblDifference.Location = New System.Drawing.Point(794, 228)
        Me.lblDifference.Name = "lblDifference"
        Me.lblDifference.Size = New System.Drawing.Size(17, 20)
        Me.lblDifference.TabIndex = 156
        Me.lblDifference.Values.Text = "0"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(794, 159)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(142, 20)
        Me.KryptonLabel21.TabIndex = 157
        Me.KryptonLabel21.Values.Text = "Corrected Bank Balance:"
        '
        'lblReconcileAmount
        '
        Me.lblReconcileAmount.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReconcileAmount.Location = New System.Drawing.Point(794, 184)
        Me.lblReconcileAmount.Name = "lblReconcileAmount"
        Me.lblReconcileAmount.Size = New System.Drawing.Size(17, 20)
        Me.lblReconcileAmount.TabIndex = 156
        Me.lblReconcileAmount.Values.Text = "0"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(784, 54)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(120, 18)
        Me.KryptonLabel14.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KryptonLabel14.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 159
        Me.KryptonLabel14.Values.Text = "Balance for Period:"
        '
        'lblBankBalance
        '
        Me.lblBankBalance.Location = New System.Drawing.Point(788, 82)
        Me.lblBankBalance.Name = "lblBankBalance"
        Me.lblBankBalance.Size = New System.Drawing.Size(17, 16)
        Me.lblBankBalance.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblBankBalance.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBankBalance.TabIndex = 158
        Me.lblBankBalance.Values.Text = "0"
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(827, 0)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(57, 24)
        Me.btnReport.TabIndex = 155
        Me.btnReport.Values.Text = "&Refresh"
        '
        'lblCRSum
        '
        Me.lblCRSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCRSum.Location = New System.Drawing.Point(680, 365)
        Me.lblCRSum.Name = "lblCRSum"
        Me.lblCRSum.Size = New System.Drawing.Size(17, 20)
        Me.lblCRSum.TabIndex = 154
        Me.lblCRSum.Values.Text = "0"
        '
        'lblDRSum
        '
        Me.lblDRSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDRSum.Location = New System.Drawing.Point(591, 366)
        Me.lblDRSum.Name = "lblDRSum"
        Me.lblDRSum.Size = New System.Drawing.Size(17, 20)
        Me.lblDRSum.TabIndex = 153
        Me.lblDRSum.Values.Text = "0"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(33, 30)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel11.TabIndex = 149
        Me.KryptonLabel11.Values.Text = "Period"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(586, 28)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel9.TabIndex = 148
        Me.KryptonLabel9.Values.Text = "Bank:"
        '
        'cboReconcileBanks
        '
        Me.cboReconcileBanks.DisplayMember = "Cash"
        Me.cboReconcileBanks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReconcileBanks.FormattingEnabled = True
        Me.cboReconcileBanks.Location = New System.Drawing.Point(631, 27)
        Me.cboReconcileBanks.Name = "cboReconcileBanks"
        Me.cboReconcileBanks.Size = New System.Drawing.Size(251, 21)
        Me.cboReconcileBanks.TabIndex = 147
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(441, 27)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(133, 20)
        Me.dtpto.TabIndex = 146
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.cboDate.Location = New System.Drawing.Point(83, 30)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(195, 21)
        Me.cboDate.TabIndex = 144
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(441, 5)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel6.TabIndex = 143
        Me.KryptonLabel6.Values.Text = "End Date"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(289, 5)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel7.TabIndex = 142
        Me.KryptonLabel7.Values.Text = "Start Date"
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(290, 28)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(128, 20)
        Me.dtpfrom.TabIndex = 141
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1098, 514)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = ".."
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.dtpTransactionDate)
        Me.Panel1.Controls.Add(Me.KryptonLabel20)
        Me.Panel1.Controls.Add(Me.KryptonLabel15)
        Me.Panel1.Controls.Add(Me.KryptonLabel19)
        Me.Panel1.Controls.Add(Me.CboDrTransaction)
        Me.Panel1.Controls.Add(Me.txtTransactionAmt)
        Me.Panel1.Controls.Add(Me.txtTransactionDetails)
        Me.Panel1.Controls.Add(Me.btnLedgerTransaction)
        Me.Panel1.Controls.Add(Me.KryptonLabel16)
        Me.Panel1.Controls.Add(Me.CboCrTransaction)
        Me.Panel1.Controls.Add(Me.KryptonLabel18)
        Me.Panel1.Location = New System.Drawing.Point(406, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(426, 310)
        Me.Panel1.TabIndex = 121
        Me.Panel1.Visible = False
        '
        'UIBankReconciliation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1161, 540)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lblSaveResults)
        Me.MinimizeBox = False
        Me.Name = "UIBankReconciliation"
        Me.ShowInTaskbar = False
        Me.Text = "Bank Reconciliation and Journal Entries"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.dgvReconciliationStatement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvOrderDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvReconcileList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents dtpTransactionDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtTransactionAmt As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnLedgerTransaction As System.Windows.Forms.Button
    Friend WithEvents CboCrTransaction As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtTransactionDetails As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents CboDrTransaction As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents KryptonLabel22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtBankBalance As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblReconcileAmount As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblBankBalance As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnReport As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblCRSum As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDRSum As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboReconcileBanks As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblCurrency As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDifference As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents cboTransactionCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lvReconcileList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents dgvOrderDetails As System.Windows.Forms.DataGridView
    Friend WithEvents btnAdjustCashBook As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtBillCurRate As MaskedTextBox.MaskedTextBox
    Friend dtpTransDate As UIProjectTask.CalendarColumn
    Friend WithEvents cboAccountItem As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtRef As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtDrItem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCrItem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvReconciliationStatement As System.Windows.Forms.DataGridView
    Friend WithEvents lblBalancePerBankStatement As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnSaveReconciliationStatement As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblReconStatus As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboAdjust As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents cboTimingDetails As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtReconId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lnkReconciliationStatement As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
