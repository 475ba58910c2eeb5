Partial Class StartPage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.KryptonGroupBox2.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox2.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox2.Location = New System.Drawing.Point(245, 12)
        Me.KryptonGroupBox2.Name = "KryptonGroupBox2"
        Me.KryptonGroupBox2.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonGroupBox2.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonGroupBox2.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonGroupBox2.Panel.Controls.Add(Me.lblNewCCVR)
        Me.KryptonGroupBox2.Size = New System.Drawing.Size(217, 94)
        Me.KryptonGroupBox2.TabIndex = 3
        Me.KryptonGroupBox2.Values.Heading = ""
        Me.KryptonGroupBox2.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(156, 3)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(54, 16)
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel19.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 3
        Me.KryptonLabel19.Values.Text = "IMPORT"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel12.Location = New System.Drawing.Point(6, 46)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(176, 20)
        Me.KryptonLabel12.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel12.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel12.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 1
        Me.KryptonLabel12.Values.Text = "MANIFEST MATCHING"
        '
        'lblNewCCVR
        '
        Me.lblNewCCVR.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblNewCCVR.Location = New System.Drawing.Point(3, 3)
        Me.lblNewCCVR.Name = "lblNewCCVR"
        Me.lblNewCCVR.Size = New System.Drawing.Size(121, 31)
        Me.lblNewCCVR.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewCCVR.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewCCVR.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewCCVR.TabIndex = 1
        Me.lblNewCCVR.Values.Text = "0000000"
        '
        'KryptonGroupBox1
        '
        Me.KryptonGroupBox1.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox1.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.KryptonGroupBox1.Name = "KryptonGroupBox1"
        Me.KryptonGroupBox1.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.KryptonLabel18)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.lblNewIDF)
        Me.KryptonGroupBox1.Size = New System.Drawing.Size(217, 94)
        Me.KryptonGroupBox1.TabIndex = 2
        Me.KryptonGroupBox1.Values.Heading = ""
        Me.KryptonGroupBox1.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(161, 3)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(54, 16)
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel18.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 2
        Me.KryptonLabel18.Values.Text = "IMPORT"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel11.Location = New System.Drawing.Point(5, 40)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(168, 20)
        Me.KryptonLabel11.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel11.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel11.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 1
        Me.KryptonLabel11.Values.Text = "New Shipment && IDF"
        '
        'lblNewIDF
        '
        Me.lblNewIDF.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblNewIDF.Location = New System.Drawing.Point(4, 3)
        Me.lblNewIDF.Name = "lblNewIDF"
        Me.lblNewIDF.Size = New System.Drawing.Size(121, 31)
        Me.lblNewIDF.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewIDF.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewIDF.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewIDF.TabIndex = 1
        Me.lblNewIDF.Values.Text = "0000000"
        '
        'krpageAccounting
        '
        Me.krpageAccounting.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageAccounting.Controls.Add(Me.mnubtnPayLiabilities)
        Me.krpageAccounting.Controls.Add(Me.pnlAccountsReceivable1)
        Me.krpageAccounting.Controls.Add(Me.Panel3)
        Me.krpageAccounting.Controls.Add(Me.pnlAccountsPayable)
        Me.krpageAccounting.Controls.Add(Me.pnlAccountsReceivable)
        Me.krpageAccounting.Flags = 65534
        Me.krpageAccounting.LastVisibleSet = True
        Me.krpageAccounting.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageAccounting.Name = "krpageAccounting"
        Me.krpageAccounting.Size = New System.Drawing.Size(988, 256)
        Me.krpageAccounting.StateNormal.Page.Color1 = System.Drawing.Color.White
        Me.krpageAccounting.StateNormal.Panel.Color1 = System.Drawing.Color.LightSteelBlue
        Me.krpageAccounting.Text = "ACCOUNTING"
        Me.krpageAccounting.ToolTipTitle = "Page ToolTip"
        Me.krpageAccounting.UniqueName = "34FE2901622344D2609C91DEA2814038"
        Me.krpageAccounting.Visible = False
        '
        'mnubtnPayLiabilities
        '
        Me.mnubtnPayLiabilities.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnPayLiabilities.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnPayLiabilities.FlatAppearance.BorderSize = 0
        Me.mnubtnPayLiabilities.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnPayLiabilities.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnPayLiabilities.ForeColor = System.Drawing.Color.Black
        Me.mnubtnPayLiabilities.IconChar = FontAwesome.Sharp.IconChar.Fax
        Me.mnubtnPayLiabilities.IconColor = System.Drawing.Color.Teal
        Me.mnubtnPayLiabilities.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnPayLiabilities.IconSize = 24
        Me.mnubtnPayLiabilities.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mnubtnPayLiabilities.Location = New System.Drawing.Point(727, 187)
        Me.mnubtnPayLiabilities.Name = "mnubtnPayLiabilities"
        Me.mnubtnPayLiabilities.Size = New System.Drawing.Size(254, 54)
        Me.mnubtnPayLiabilities.TabIndex = 5
        Me.mnubtnPayLiabilities.Text = "Pay Liabilities / Ledger Transactions"
        Me.mnubtnPayLiabilities.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.mnubtnPayLiabilities.UseVisualStyleBackColor = False
        '
        'pnlAccountsReceivable1
        '
        Me.pnlAccountsReceivable1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAccountsReceivable1.Controls.Add(Me.mnubtnPaymentReceipts)
        Me.pnlAccountsReceivable1.Controls.Add(Me.mnubtnReceivePayment)
        Me.pnlAccountsReceivable1.Location = New System.Drawing.Point(527, 7)
        Me.pnlAccountsReceivable1.Name = "pnlAccountsReceivable1"
        Me.pnlAccountsReceivable1.Size = New System.Drawing.Size(194, 234)
        Me.pnlAccountsReceivable1.TabIndex = 8
        Me.pnlAccountsReceivable1.Visible = False
        '
        'mnubtnPaymentReceipts
        '
        Me.mnubtnPaymentReceipts.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnPaymentReceipts.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnPaymentReceipts.FlatAppearance.BorderSize = 0
        Me.mnubtnPaymentReceipts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnPaymentReceipts.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnPaymentReceipts.ForeColor = System.Drawing.Color.Black
        Me.mnubtnPaymentReceipts.IconChar = CType(57843, FontAwesome.Sharp.IconChar)
        Me.mnubtnPaymentReceipts.IconColor = System.Drawing.Color.Teal
        Me.mnubtnPaymentReceipts.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnPaymentReceipts.IconSize = 24
        Me.mnubtnPaymentReceipts.Location = New System.Drawing.Point(4, 40)
        Me.mnubtnPaymentReceipts.Name = "mnubtnPaymentReceipts"
        Me.mnubtnPaymentReceipts.Size = New System.Drawing.Size(185, 31)
        Me.mnubtnPaymentReceipts.TabIndex = 5
        Me.mnubtnPaymentReceipts.Text = "Payment Receipts"
        Me.mnubtnPaymentReceipts.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.mnubtnPaymentReceipts.UseVisualStyleBackColor = False
        '
        'mnubtnReceivePayment
        '
        Me.mnubtnReceivePayment.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnReceivePayment.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnReceivePayment.FlatAppearance.BorderSize = 0
        Me.mnubtnReceivePayment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnReceivePayment.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnReceivePayment.ForeColor = System.Drawing.Color.Black
        Me.mnubtnReceivePayment.IconChar = FontAwesome.Sharp.IconChar.MoneyBill
        Me.mnubtnReceivePayment.IconColor = System.Drawing.Color.Teal
        Me.mnubtnReceivePayment.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnReceivePayment.IconSize = 24
        Me.mnubtnReceivePayment.Location = New System.Drawing.Point(5, 6)
        Me.mnubtnReceivePayment.Name = "mnubtnReceivePayment"
        Me.mnubtnReceivePayment.Size = New System.Drawing.Size(184, 29)
        Me.mnubtnReceivePayment.TabIndex = 1
        Me.mnubtnReceivePayment.Text = "Receive Payment"
        Me.mnubtnReceivePayment.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.mnubtnReceivePayment.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.mnubtnJobProfitabilityAnalysis)
        Me.Panel3.Controls.Add(Me.mnubtnClientPendingInvoices)
        Me.Panel3.Controls.Add(Me.mnubtnDebtors)
        Me.Panel3.Controls.Add(Me.mnubtnTrialBalance)
        Me.Panel3.Location = New System.Drawing.Point(10, 15)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(260, 179)
        Me.Panel3.TabIndex = 7
        '
        'mnubtnJobProfitabilityAnalysis
        '
        Me.mnubtnJobProfitabilityAnalysis.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnJobProfitabilityAnalysis.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnJobProfitabilityAnalysis.FlatAppearance.BorderSize = 0
        Me.mnubtnJobProfitabilityAnalysis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnJobProfitabilityAnalysis.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnJobProfitabilityAnalysis.ForeColor = System.Drawing.Color.Black
        Me.mnubtnJobProfitabilityAnalysis.IconChar = CType(62836, FontAwesome.Sharp.IconChar)
        Me.mnubtnJobProfitabilityAnalysis.IconColor = System.Drawing.Color.Teal
        Me.mnubtnJobProfitabilityAnalysis.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnJobProfitabilityAnalysis.IconSize = 24
        Me.mnubtnJobProfitabilityAnalysis.Location = New System.Drawing.Point(9, 135)
        Me.mnubtnJobProfitabilityAnalysis.Name = "mnubtnJobProfitabilityAnalysis"
        Me.mnubtnJobProfitabilityAnalysis.Size = New System.Drawing.Size(234, 38)
        Me.mnubtnJobProfitabilityAnalysis.TabIndex = 6
        Me.mnubtnJobProfitabilityAnalysis.Text = "Job Profitability Analysis"
        Me.mnubtnJobProfitabilityAnalysis.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.mnubtnJobProfitabilityAnalysis, "Job Profitability Analysis")
        Me.mnubtnJobProfitabilityAnalysis.UseVisualStyleBackColor = False
        '
        'mnubtnClientPendingInvoices
        '
        Me.mnubtnClientPendingInvoices.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnClientPendingInvoices.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnClientPendingInvoices.FlatAppearance.BorderSize = 0
        Me.mnubtnClientPendingInvoices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnClientPendingInvoices.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnClientPendingInvoices.ForeColor = System.Drawing.Color.Black
        Me.mnubtnClientPendingInvoices.IconChar = CType(62836, FontAwesome.Sharp.IconChar)
        Me.mnubtnClientPendingInvoices.IconColor = System.Drawing.Color.Teal
        Me.mnubtnClientPendingInvoices.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnClientPendingInvoices.IconSize = 24
        Me.mnubtnClientPendingInvoices.Location = New System.Drawing.Point(6, 91)
        Me.mnubtnClientPendingInvoices.Name = "mnubtnClientPendingInvoices"
        Me.mnubtnClientPendingInvoices.Size = New System.Drawing.Size(234, 38)
        Me.mnubtnClientPendingInvoices.TabIndex = 5
        Me.mnubtnClientPendingInvoices.Text = "Client Pending Invoices"
        Me.mnubtnClientPendingInvoices.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.mnubtnClientPendingInvoices, "Client Pending Invoices")
        Me.mnubtnClientPendingInvoices.UseVisualStyleBackColor = False
        '
        'mnubtnDebtors
        '
        Me.mnubtnDebtors.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnDebtors.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnDebtors.FlatAppearance.BorderSize = 0
        Me.mnubtnDebtors.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnDebtors.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnDebtors.ForeColor = System.Drawing.Color.Black
        Me.mnubtnDebtors.IconChar = CType(62836, FontAwesome.Sharp.IconChar)
        Me.mnubtnDebtors.IconColor = System.Drawing.Color.Teal
        Me.mnubtnDebtors.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnDebtors.IconSize = 24
        Me.mnubtnDebtors.Location = New System.Drawing.Point(7, 48)
        Me.mnubtnDebtors.Name = "mnubtnDebtors"
        Me.mnubtnDebtors.Size = New System.Drawing.Size(107, 38)
        Me.mnubtnDebtors.TabIndex = 4
        Me.mnubtnDebtors.Text = "Debtors"
        Me.mnubtnDebtors.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.mnubtnDebtors, "Debtors")
        Me.mnubtnDebtors.UseVisualStyleBackColor = False
        '
        'mnubtnTrialBalance
        '
        Me.mnubtnTrialBalance.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnTrialBalance.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnTrialBalance.FlatAppearance.BorderSize = 0
        Me.mnubtnTrialBalance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnTrialBalance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnTrialBalance.ForeColor = System.Drawing.Color.Black
        Me.mnubtnTrialBalance.IconChar = CType(62836, FontAwesome.Sharp.IconChar)
        Me.mnubtnTrialBalance.IconColor = System.Drawing.Color.Teal
        Me.mnubtnTrialBalance.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnTrialBalance.IconSize = 24
        Me.mnubtnTrialBalance.Location = New System.Drawing.Point(9, 10)
        Me.mnubtnTrialBalance.Name = "mnubtnTrialBalance"
        Me.mnubtnTrialBalance.Size = New System.Drawing.Size(145, 33)
        Me.mnubtnTrialBalance.TabIndex = 4
        Me.mnubtnTrialBalance.Text = "Trial Balance"
        Me.mnubtnTrialBalance.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.mnubtnTrialBalance, "Trial Balance")
        Me.mnubtnTrialBalance.UseVisualStyleBackColor = False
        '
        'pnlAccountsPayable
        '
        Me.pnlAccountsPayable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAccountsPayable.Controls.Add(Me.mnubtnPayBills)
        Me.pnlAccountsPayable.Controls.Add(Me.mnubtnExpenses)
        Me.pnlAccountsPayable.Controls.Add(Me.mnubtnVendorCenter)
        Me.pnlAccountsPayable.Controls.Add(Me.mnubtnBills)
        Me.pnlAccountsPayable.Location = New System.Drawing.Point(727, 8)
        Me.pnlAccountsPayable.Name = "pnlAccountsPayable"
        Me.pnlAccountsPayable.Size = New System.Drawing.Size(251, 167)
        Me.pnlAccountsPayable.TabIndex = 6
        Me.pnlAccountsPayable.Visible = False
        '
        'mnubtnPayBills
        '
        Me.mnubtnPayBills.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnPayBills.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnPayBills.FlatAppearance.BorderSize = 0
        Me.mnubtnPayBills.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnPayBills.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnPayBills.ForeColor = System.Drawing.Color.Black
        Me.mnubtnPayBills.IconChar = CType(62417, FontAwesome.Sharp.IconChar)
        Me.mnubtnPayBills.IconColor = System.Drawing.Color.Teal
        Me.mnubtnPayBills.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnPayBills.IconSize = 24
        Me.mnubtnPayBills.Location = New System.Drawing.Point(4, 40)
        Me.mnubtnPayBills.Name = "mnubtnPayBills"
        Me.mnubtnPayBills.Size = New System.Drawing.Size(195, 31)
        Me.mnubtnPayBills.TabIndex = 5
        Me.mnubtnPayBills.Text = "Pay Bills"
        Me.mnubtnPayBills.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.mnubtnPayBills.UseVisualStyleBackColor = False
        '
        'mnubtnExpenses
        '
        Me.mnubtnExpenses.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnExpenses.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnExpenses.FlatAppearance.BorderSize = 0
        Me.mnubtnExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnExpenses.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnExpenses.ForeColor = System.Drawing.Color.Black
        Me.mnubtnExpenses.IconChar = CType(62781, FontAwesome.Sharp.IconChar)
        Me.mnubtnExpenses.IconColor = System.Drawing.Color.Teal
        Me.mnubtnExpenses.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnExpenses.IconSize = 24
        Me.mnubtnExpenses.Location = New System.Drawing.Point(4, 100)
        Me.mnubtnExpenses.Name = "mnubtnExpenses"
        Me.mnubtnExpenses.Size = New System.Drawing.Size(195, 32)
        Me.mnubtnExpenses.TabIndex = 1
        Me.mnubtnExpenses.Text = "Expenses"
        Me.mnubtnExpenses.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.mnubtnExpenses.UseVisualStyleBackColor = False
        '
        'mnubtnVendorCenter
        '
        Me.mnubtnVendorCenter.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnVendorCenter.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnVendorCenter.FlatAppearance.BorderSize = 0
        Me.mnubtnVendorCenter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnVendorCenter.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnVendorCenter.ForeColor = System.Drawing.Color.Black
        Me.mnubtnVendorCenter.IconChar = CType(58793, FontAwesome.Sharp.IconChar)
        Me.mnubtnVendorCenter.IconColor = System.Drawing.Color.Teal
        Me.mnubtnVendorCenter.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnVendorCenter.IconSize = 24
        Me.mnubtnVendorCenter.Location = New System.Drawing.Point(26, 134)
        Me.mnubtnVendorCenter.Name = "mnubtnVendorCenter"
        Me.mnubtnVendorCenter.Size = New System.Drawing.Size(151, 27)
        Me.mnubtnVendorCenter.TabIndex = 4
        Me.mnubtnVendorCenter.Text = "Vendor Center"
        Me.mnubtnVendorCenter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.mnubtnVendorCenter, "Vendor Transactions")
        Me.mnubtnVendorCenter.UseVisualStyleBackColor = False
        '
        'mnubtnBills
        '
        Me.mnubtnBills.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnBills.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnBills.FlatAppearance.BorderSize = 0
        Me.mnubtnBills.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnBills.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnBills.ForeColor = System.Drawing.Color.Black
        Me.mnubtnBills.IconChar = CType(62781, FontAwesome.Sharp.IconChar)
        Me.mnubtnBills.IconColor = System.Drawing.Color.Teal
        Me.mnubtnBills.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnBills.IconSize = 24
        Me.mnubtnBills.Location = New System.Drawing.Point(5, 6)
        Me.mnubtnBills.Name = "mnubtnBills"
        Me.mnubtnBills.Size = New System.Drawing.Size(195, 29)
        Me.mnubtnBills.TabIndex = 1
        Me.mnubtnBills.Text = "New Bills"
        Me.mnubtnBills.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.mnubtnBills.UseVisualStyleBackColor = False
        '
        'pnlAccountsReceivable
        '
        Me.pnlAccountsReceivable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAccountsReceivable.Controls.Add(Me.lnkMnuQtyInvoice)
        Me.pnlAccountsReceivable.Controls.Add(Me.lnkMnuQtyEstimate)
        Me.pnlAccountsReceivable.Controls.Add(Me.mnubtnNewEstimate)
        Me.pnlAccountsReceivable.Controls.Add(Me.mnubtnEstimateList)
        Me.pnlAccountsReceivable.Controls.Add(Me.mnubtnNewInvoice)
        Me.pnlAccountsReceivable.Controls.Add(Me.mnubtnInvoiceList)
        Me.pnlAccountsReceivable.Controls.Add(Me.mnubtnCustomerCenter)
        Me.pnlAccountsReceivable.Location = New System.Drawing.Point(299, 8)
        Me.pnlAccountsReceivable.Name = "pnlAccountsReceivable"
        Me.pnlAccountsReceivable.Size = New System.Drawing.Size(222, 234)
        Me.pnlAccountsReceivable.TabIndex = 5
        Me.pnlAccountsReceivable.Visible = False
        '
        'lnkMnuQtyInvoice
        '
        Me.lnkMnuQtyInvoice.AutoSize = True
        Me.lnkMnuQtyInvoice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkMnuQtyInvoice.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lnkMnuQtyInvoice.Location = New System.Drawing.Point(165, 111)
        Me.lnkMnuQtyInvoice.Name = "lnkMnuQtyInvoice"
        Me.lnkMnuQtyInvoice.Size = New System.Drawing.Size(26, 16)
        Me.lnkMnuQtyInvoice.TabIndex = 7
        Me.lnkMnuQtyInvoice.TabStop = True
        Me.lnkMnuQtyInvoice.Text = "Qty"
        '
        'lnkMnuQtyEstimate
        '
        Me.lnkMnuQtyEstimate.AutoSize = True
        Me.lnkMnuQtyEstimate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkMnuQtyEstimate.LinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lnkMnuQtyEstimate.Location = New System.Drawing.Point(178, 9)
        Me.lnkMnuQtyEstimate.Name = "lnkMnuQtyEstimate"
        Me.lnkMnuQtyEstimate.Size = New System.Drawing.Size(26, 16)
        Me.lnkMnuQtyEstimate.TabIndex = 6
        Me.lnkMnuQtyEstimate.TabStop = True
        Me.lnkMnuQtyEstimate.Text = "Qty"
        '
        'mnubtnNewEstimate
        '
        Me.mnubtnNewEstimate.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnNewEstimate.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnNewEstimate.FlatAppearance.BorderSize = 0
        Me.mnubtnNewEstimate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnNewEstimate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnNewEstimate.ForeColor = System.Drawing.Color.Black
        Me.mnubtnNewEstimate.IconChar = CType(58329, FontAwesome.Sharp.IconChar)
        Me.mnubtnNewEstimate.IconColor = System.Drawing.Color.Teal
        Me.mnubtnNewEstimate.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnNewEstimate.IconSize = 24
        Me.mnubtnNewEstimate.Location = New System.Drawing.Point(12, 2)
        Me.mnubtnNewEstimate.Name = "mnubtnNewEstimate"
        Me.mnubtnNewEstimate.Size = New System.Drawing.Size(143, 28)
        Me.mnubtnNewEstimate.TabIndex = 4
        Me.mnubtnNewEstimate.Text = "New Estimate"
        Me.mnubtnNewEstimate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.mnubtnNewEstimate.UseVisualStyleBackColor = False
        '
        'mnubtnEstimateList
        '
        Me.mnubtnEstimateList.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnEstimateList.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnEstimateList.FlatAppearance.BorderSize = 0
        Me.mnubtnEstimateList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnEstimateList.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnEstimateList.ForeColor = System.Drawing.Color.Black
        Me.mnubtnEstimateList.IconChar = CType(61643, FontAwesome.Sharp.IconChar)
        Me.mnubtnEstimateList.IconColor = System.Drawing.Color.Teal
        Me.mnubtnEstimateList.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnEstimateList.IconSize = 24
        Me.mnubtnEstimateList.Location = New System.Drawing.Point(12, 34)
        Me.mnubtnEstimateList.Name = "mnubtnEstimateList"
        Me.mnubtnEstimateList.Size = New System.Drawing.Size(143, 28)
        Me.mnubtnEstimateList.TabIndex = 5
        Me.mnubtnEstimateList.Text = "Estimate List"
        Me.mnubtnEstimateList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.mnubtnEstimateList.UseVisualStyleBackColor = False
        '
        'mnubtnNewInvoice
        '
        Me.mnubtnNewInvoice.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnNewInvoice.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnNewInvoice.FlatAppearance.BorderSize = 0
        Me.mnubtnNewInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnNewInvoice.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnNewInvoice.ForeColor = System.Drawing.Color.Black
        Me.mnubtnNewInvoice.IconChar = FontAwesome.Sharp.IconChar.FileInvoice
        Me.mnubtnNewInvoice.IconColor = System.Drawing.Color.Teal
        Me.mnubtnNewInvoice.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnNewInvoice.IconSize = 24
        Me.mnubtnNewInvoice.Location = New System.Drawing.Point(12, 102)
        Me.mnubtnNewInvoice.Name = "mnubtnNewInvoice"
        Me.mnubtnNewInvoice.Size = New System.Drawing.Size(136, 28)
        Me.mnubtnNewInvoice.TabIndex = 0
        Me.mnubtnNewInvoice.Text = "New Invoice"
        Me.mnubtnNewInvoice.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.mnubtnNewInvoice.UseVisualStyleBackColor = False
        '
        'mnubtnInvoiceList
        '
        Me.mnubtnInvoiceList.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnInvoiceList.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnInvoiceList.FlatAppearance.BorderSize = 0
        Me.mnubtnInvoiceList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnInvoiceList.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnInvoiceList.ForeColor = System.Drawing.Color.Black
        Me.mnubtnInvoiceList.IconChar = FontAwesome.Sharp.IconChar.List
        Me.mnubtnInvoiceList.IconColor = System.Drawing.Color.Teal
        Me.mnubtnInvoiceList.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnInvoiceList.IconSize = 24
        Me.mnubtnInvoiceList.Location = New System.Drawing.Point(12, 138)
        Me.mnubtnInvoiceList.Name = "mnubtnInvoiceList"
        Me.mnubtnInvoiceList.Size = New System.Drawing.Size(136, 28)
        Me.mnubtnInvoiceList.TabIndex = 2
        Me.mnubtnInvoiceList.Text = "Invoice List"
        Me.mnubtnInvoiceList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.mnubtnInvoiceList.UseVisualStyleBackColor = False
        '
        'mnubtnCustomerCenter
        '
        Me.mnubtnCustomerCenter.BackColor = System.Drawing.Color.Transparent
        Me.mnubtnCustomerCenter.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mnubtnCustomerCenter.FlatAppearance.BorderSize = 0
        Me.mnubtnCustomerCenter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnubtnCustomerCenter.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubtnCustomerCenter.ForeColor = System.Drawing.Color.Black
        Me.mnubtnCustomerCenter.IconChar = CType(58701, FontAwesome.Sharp.IconChar)
        Me.mnubtnCustomerCenter.IconColor = System.Drawing.Color.Teal
        Me.mnubtnCustomerCenter.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.mnubtnCustomerCenter.IconSize = 24
        Me.mnubtnCustomerCenter.Location = New System.Drawing.Point(12, 183)
        Me.mnubtnCustomerCenter.Name = "mnubtnCustomerCenter"
        Me.mnubtnCustomerCenter.Size = New System.Drawing.Size(166, 39)
        Me.mnubtnCustomerCenter.TabIndex = 3
        Me.mnubtnCustomerCenter.Text = "Customer Center"
        Me.mnubtnCustomerCenter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.mnubtnCustomerCenter, "Custormer Transactions")
        Me.mnubtnCustomerCenter.UseVisualStyleBackColor = False
        '
        'krPageExportSummary
        '
        Me.krPageExportSummary.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox7)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox8)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox9)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox10)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox11)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox12)
        Me.krPageExportSummary.Flags = 65534
        Me.krPageExportSummary.LastVisibleSet = True
        Me.krPageExportSummary.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageExportSummary.Name = "krPageExportSummary"
        Me.krPageExportSummary.Size = New System.Drawing.Size(988, 256)
        Me.krPageExportSummary.Text = "EXPORT SUMMARY"
        Me.krPageExportSummary.ToolTipTitle = "Page ToolTip"
        Me.krPageExportSummary.UniqueName = "C92CAC3E0DEF4AE3AF86706180B86DE2"
        Me.krPageExportSummary.Visible = False
        '
        'KryptonGroupBox7
        '
        Me.KryptonGroupBox7.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox7.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox7.Location = New System.Drawing.Point(470, 135)
        Me.KryptonGroupBox7.Name = "KryptonGroupBox7"
        Me.KryptonGroupBox7.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonGroupBox7.Panel.Controls.Add(Me.lnkRefreshExport)
        Me.KryptonGroupBox7.Panel.Controls.Add(Me.lblExportShipped)
        Me.KryptonGroupBox7.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonGroupBox7.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonGroupBox7.Size = New System.Drawing.Size(507, 94)
        Me.KryptonGroupBox7.TabIndex = 13
        Me.KryptonGroupBox7.Values.Heading = ""
        Me.KryptonGroupBox7.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'lnkRefreshExport
        '
        Me.lnkRefreshExport.Location = New System.Drawing.Point(445, 60)
        Me.lnkRefreshExport.Name = "lnkRefreshExport"
        Me.lnkRefreshExport.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkRefreshExport.Size = New System.Drawing.Size(51, 20)
        Me.lnkRefreshExport.StateCommon.ShortText.Color1 = System.Drawing.Color.White
        Me.lnkRefreshExport.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lnkRefreshExport.TabIndex = 6
        Me.lnkRefreshExport.Values.Text = "Refresh"
        '
        'lblExportShipped
        '
        Me.lblExportShipped.Location = New System.Drawing.Point(170, 40)
        Me.lblExportShipped.Name = "lblExportShipped"
        Me.lblExportShipped.Size = New System.Drawing.Size(17, 17)
        Me.lblExportShipped.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportShipped.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblExportShipped.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportShipped.TabIndex = 5
        Me.lblExportShipped.Values.Text = "0"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(6, 40)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(139, 17)
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel5.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 4
        Me.KryptonLabel5.Values.Text = "SHIPPED THIS MONTH"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(371, 1)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(121, 17)
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel6.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 3
        Me.KryptonLabel6.Values.Text = "EXPORT (SHIPPED)"
        '
        'KryptonGroupBox8
        '
        Me.KryptonGroupBox8.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox8.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox8.Location = New System.Drawing.Point(9, 135)
        Me.KryptonGroupBox8.Name = "KryptonGroupBox8"
        Me.KryptonGroupBox8.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonGroupBox8.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonGroupBox8.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonGroupBox8.Panel.Controls.Add(Me.lblExportShipside)
        Me.KryptonGroupBox8.Size = New System.Drawing.Size(450, 94)
        Me.KryptonGroupBox8.TabIndex = 12
        Me.KryptonGroupBox8.Values.Heading = ""
        Me.KryptonGroupBox8.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(315, 3)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(126, 17)
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel9.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 2
        Me.KryptonLabel9.Values.Text = "EXPORT (SHIPSIDE)"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel13.Location = New System.Drawing.Point(5, 40)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(180, 20)
        Me.KryptonLabel13.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel13.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel13.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 1
        Me.KryptonLabel13.Values.Text = "Containers at Shipside"
        '
        'lblExportShipside
        '
        Me.lblExportShipside.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblExportShipside.Location = New System.Drawing.Point(4, 1)
        Me.lblExportShipside.Name = "lblExportShipside"
        Me.lblExportShipside.Size = New System.Drawing.Size(121, 31)
        Me.lblExportShipside.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblExportShipside.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblExportShipside.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportShipside.TabIndex = 1
        Me.lblExportShipside.Values.Text = "0000000"
        '
        'KryptonGroupBox9
        '
        Me.KryptonGroupBox9.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox9.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox9.Location = New System.Drawing.Point(703, 28)
        Me.KryptonGroupBox9.Name = "KryptonGroupBox9"
        Me.KryptonGroupBox9.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonGroupBox9.Panel.Controls.Add(Me.KryptonLabel17)
        Me.KryptonGroupBox9.Panel.Controls.Add(Me.KryptonLabel24)
        Me.KryptonGroupBox9.Panel.Controls.Add(Me.lblExportAwaitingShipment)
        Me.KryptonGroupBox9.Size = New System.Drawing.Size(277, 94)
        Me.KryptonGroupBox9.TabIndex = 11
        Me.KryptonGroupBox9.Values.Heading = ""
        Me.KryptonGroupBox9.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(143, 3)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(125, 16)
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel17.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 4
        Me.KryptonLabel17.Values.Text = "EXPORT (TERMINAL)"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel24.Location = New System.Drawing.Point(3, 46)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(154, 20)
        Me.KryptonLabel24.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel24.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel24.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.TabIndex = 1
        Me.KryptonLabel24.Values.Text = "Awaiting Shipment"
        '
        'lblExportAwaitingShipment
        '
        Me.lblExportAwaitingShipment.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblExportAwaitingShipment.Location = New System.Drawing.Point(3, 3)
        Me.lblExportAwaitingShipment.Name = "lblExportAwaitingShipment"
        Me.lblExportAwaitingShipment.Size = New System.Drawing.Size(121, 31)
        Me.lblExportAwaitingShipment.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblExportAwaitingShipment.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblExportAwaitingShipment.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportAwaitingShipment.TabIndex = 1
        Me.lblExportAwaitingShipment.Values.Text = "0000000"
        '
    End Sub

End Class
