<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Summary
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
        Me.lblCashInv = New System.Windows.Forms.Label()
        Me.lblChequeInv = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel7 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonPanel10 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblCashDeposit = New System.Windows.Forms.Label()
        Me.lblChequeDeposit = New System.Windows.Forms.Label()
        Me.lblCashExp = New System.Windows.Forms.Label()
        Me.lblChequeExp = New System.Windows.Forms.Label()
        Me.lblOtherExp = New System.Windows.Forms.Label()
        Me.lblClientRefunds = New System.Windows.Forms.Label()
        Me.KryptonPanel6 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel8 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel9 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonPanel11 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblTotalCredits = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblTotalDebits = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblStartAmount = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.lblCurr = New System.Windows.Forms.Label()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDepositPayments = New System.Windows.Forms.Label()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel4 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCashInv
        '
        Me.lblCashInv.AutoSize = True
        Me.lblCashInv.Location = New System.Drawing.Point(147, 384)
        Me.lblCashInv.Name = "lblCashInv"
        Me.lblCashInv.Size = New System.Drawing.Size(13, 13)
        Me.lblCashInv.TabIndex = 1
        Me.lblCashInv.Text = "0"
        '
        'lblChequeInv
        '
        Me.lblChequeInv.AutoSize = True
        Me.lblChequeInv.Location = New System.Drawing.Point(147, 409)
        Me.lblChequeInv.Name = "lblChequeInv"
        Me.lblChequeInv.Size = New System.Drawing.Size(13, 13)
        Me.lblChequeInv.TabIndex = 1
        Me.lblChequeInv.Text = "0"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(617, 35)
        Me.KryptonPanel1.TabIndex = 2
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(7, 4)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(278, 26)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 3
        Me.KryptonLabel1.Text = "Today's transaction summary"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Today's transaction summary"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(104, 380)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(37, 19)
        Me.KryptonLabel3.TabIndex = 5
        Me.KryptonLabel3.Text = "Cash:"
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "Cash:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(90, 405)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(51, 19)
        Me.KryptonLabel4.TabIndex = 5
        Me.KryptonLabel4.Text = "Cheque:"
        Me.KryptonLabel4.Values.ExtraText = ""
        Me.KryptonLabel4.Values.Image = Nothing
        Me.KryptonLabel4.Values.Text = "Cheque:"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Location = New System.Drawing.Point(59, 66)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(488, 2)
        Me.KryptonPanel2.TabIndex = 6
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(100, 464)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(37, 19)
        Me.KryptonLabel7.TabIndex = 5
        Me.KryptonLabel7.Text = "Cash:"
        Me.KryptonLabel7.Values.ExtraText = ""
        Me.KryptonLabel7.Values.Image = Nothing
        Me.KryptonLabel7.Values.Text = "Cash:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(86, 489)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(51, 19)
        Me.KryptonLabel8.TabIndex = 5
        Me.KryptonLabel8.Text = "Cheque:"
        Me.KryptonLabel8.Values.ExtraText = ""
        Me.KryptonLabel8.Values.Image = Nothing
        Me.KryptonLabel8.Values.Text = "Cheque:"
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Location = New System.Drawing.Point(64, 147)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.Size = New System.Drawing.Size(488, 2)
        Me.KryptonPanel3.TabIndex = 6
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(320, 118)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(59, 23)
        Me.KryptonLabel10.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel10.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 7
        Me.KryptonLabel10.Text = "Debits"
        Me.KryptonLabel10.Values.ExtraText = ""
        Me.KryptonLabel10.Values.Image = Nothing
        Me.KryptonLabel10.Values.Text = "Debits"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(494, 122)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(53, 19)
        Me.KryptonLabel11.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel11.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 7
        Me.KryptonLabel11.Text = "Credits"
        Me.KryptonLabel11.Values.ExtraText = ""
        Me.KryptonLabel11.Values.Image = Nothing
        Me.KryptonLabel11.Values.Text = "Credits"
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.Location = New System.Drawing.Point(67, 348)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.Size = New System.Drawing.Size(155, 2)
        Me.KryptonPanel5.TabIndex = 6
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(95, 193)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(37, 19)
        Me.KryptonLabel13.TabIndex = 5
        Me.KryptonLabel13.Text = "Cash:"
        Me.KryptonLabel13.Values.ExtraText = ""
        Me.KryptonLabel13.Values.Image = Nothing
        Me.KryptonLabel13.Values.Text = "Cash:"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(81, 218)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(51, 19)
        Me.KryptonLabel14.TabIndex = 5
        Me.KryptonLabel14.Text = "Cheque:"
        Me.KryptonLabel14.Values.ExtraText = ""
        Me.KryptonLabel14.Values.Image = Nothing
        Me.KryptonLabel14.Values.Text = "Cheque:"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(89, 193)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(37, 19)
        Me.KryptonLabel16.TabIndex = 5
        Me.KryptonLabel16.Text = "Cash:"
        Me.KryptonLabel16.Values.ExtraText = ""
        Me.KryptonLabel16.Values.Image = Nothing
        Me.KryptonLabel16.Values.Text = "Cash:"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(75, 218)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(51, 19)
        Me.KryptonLabel17.TabIndex = 5
        Me.KryptonLabel17.Text = "Cheque:"
        Me.KryptonLabel17.Values.ExtraText = ""
        Me.KryptonLabel17.Values.Image = Nothing
        Me.KryptonLabel17.Values.Text = "Cheque:"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(75, 253)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(90, 19)
        Me.KryptonLabel19.TabIndex = 4
        Me.KryptonLabel19.Text = "Other Expenses:"
        Me.KryptonLabel19.Values.ExtraText = ""
        Me.KryptonLabel19.Values.Image = Nothing
        Me.KryptonLabel19.Values.Text = "Other Expenses:"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(80, 278)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(85, 19)
        Me.KryptonLabel20.TabIndex = 4
        Me.KryptonLabel20.Text = "Client Refunds:"
        Me.KryptonLabel20.Values.ExtraText = ""
        Me.KryptonLabel20.Values.Image = Nothing
        Me.KryptonLabel20.Values.Text = "Client Refunds:"
        '
        'KryptonPanel7
        '
        Me.KryptonPanel7.Location = New System.Drawing.Point(59, 185)
        Me.KryptonPanel7.Name = "KryptonPanel7"
        Me.KryptonPanel7.Size = New System.Drawing.Size(210, 2)
        Me.KryptonPanel7.TabIndex = 6
        '
        'KryptonPanel10
        '
        Me.KryptonPanel10.Location = New System.Drawing.Point(80, 457)
        Me.KryptonPanel10.Name = "KryptonPanel10"
        Me.KryptonPanel10.Size = New System.Drawing.Size(80, 2)
        Me.KryptonPanel10.TabIndex = 10
        '
        'lblCashDeposit
        '
        Me.lblCashDeposit.AutoSize = True
        Me.lblCashDeposit.Location = New System.Drawing.Point(147, 469)
        Me.lblCashDeposit.Name = "lblCashDeposit"
        Me.lblCashDeposit.Size = New System.Drawing.Size(13, 13)
        Me.lblCashDeposit.TabIndex = 1
        Me.lblCashDeposit.Text = "0"
        '
        'lblChequeDeposit
        '
        Me.lblChequeDeposit.AutoSize = True
        Me.lblChequeDeposit.Location = New System.Drawing.Point(147, 494)
        Me.lblChequeDeposit.Name = "lblChequeDeposit"
        Me.lblChequeDeposit.Size = New System.Drawing.Size(13, 13)
        Me.lblChequeDeposit.TabIndex = 1
        Me.lblChequeDeposit.Text = "0"
        '
        'lblCashExp
        '
        Me.lblCashExp.AutoSize = True
        Me.lblCashExp.Location = New System.Drawing.Point(144, 197)
        Me.lblCashExp.Name = "lblCashExp"
        Me.lblCashExp.Size = New System.Drawing.Size(13, 13)
        Me.lblCashExp.TabIndex = 1
        Me.lblCashExp.Text = "0"
        '
        'lblChequeExp
        '
        Me.lblChequeExp.AutoSize = True
        Me.lblChequeExp.Location = New System.Drawing.Point(144, 222)
        Me.lblChequeExp.Name = "lblChequeExp"
        Me.lblChequeExp.Size = New System.Drawing.Size(13, 13)
        Me.lblChequeExp.TabIndex = 1
        Me.lblChequeExp.Text = "0"
        '
        'lblOtherExp
        '
        Me.lblOtherExp.AutoSize = True
        Me.lblOtherExp.Location = New System.Drawing.Point(171, 256)
        Me.lblOtherExp.Name = "lblOtherExp"
        Me.lblOtherExp.Size = New System.Drawing.Size(13, 13)
        Me.lblOtherExp.TabIndex = 1
        Me.lblOtherExp.Text = "0"
        '
        'lblClientRefunds
        '
        Me.lblClientRefunds.AutoSize = True
        Me.lblClientRefunds.Location = New System.Drawing.Point(171, 279)
        Me.lblClientRefunds.Name = "lblClientRefunds"
        Me.lblClientRefunds.Size = New System.Drawing.Size(13, 13)
        Me.lblClientRefunds.TabIndex = 1
        Me.lblClientRefunds.Text = "0"
        '
        'KryptonPanel6
        '
        Me.KryptonPanel6.Location = New System.Drawing.Point(470, 590)
        Me.KryptonPanel6.Name = "KryptonPanel6"
        Me.KryptonPanel6.Size = New System.Drawing.Size(80, 2)
        Me.KryptonPanel6.TabIndex = 10
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(456, 565)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(94, 19)
        Me.KryptonLabel21.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 5
        Me.KryptonLabel21.Text = "Total Credits:"
        Me.KryptonLabel21.Values.ExtraText = ""
        Me.KryptonLabel21.Values.Image = Nothing
        Me.KryptonLabel21.Values.Text = "Total Credits:"
        '
        'KryptonPanel8
        '
        Me.KryptonPanel8.Location = New System.Drawing.Point(470, 616)
        Me.KryptonPanel8.Name = "KryptonPanel8"
        Me.KryptonPanel8.Size = New System.Drawing.Size(80, 2)
        Me.KryptonPanel8.TabIndex = 10
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(261, 561)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(89, 19)
        Me.KryptonLabel22.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 5
        Me.KryptonLabel22.Text = "Total Debits:"
        Me.KryptonLabel22.Values.ExtraText = ""
        Me.KryptonLabel22.Values.Image = Nothing
        Me.KryptonLabel22.Values.Text = "Total Debits:"
        '
        'KryptonPanel9
        '
        Me.KryptonPanel9.Location = New System.Drawing.Point(270, 582)
        Me.KryptonPanel9.Name = "KryptonPanel9"
        Me.KryptonPanel9.Size = New System.Drawing.Size(80, 2)
        Me.KryptonPanel9.TabIndex = 10
        '
        'KryptonPanel11
        '
        Me.KryptonPanel11.Location = New System.Drawing.Point(270, 608)
        Me.KryptonPanel11.Name = "KryptonPanel11"
        Me.KryptonPanel11.Size = New System.Drawing.Size(80, 2)
        Me.KryptonPanel11.TabIndex = 10
        '
        'lblTotalCredits
        '
        Me.lblTotalCredits.Location = New System.Drawing.Point(468, 596)
        Me.lblTotalCredits.Name = "lblTotalCredits"
        Me.lblTotalCredits.Size = New System.Drawing.Size(19, 19)
        Me.lblTotalCredits.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.lblTotalCredits.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCredits.TabIndex = 5
        Me.lblTotalCredits.Text = "0"
        Me.lblTotalCredits.Values.ExtraText = ""
        Me.lblTotalCredits.Values.Image = Nothing
        Me.lblTotalCredits.Values.Text = "0"
        '
        'lblTotalDebits
        '
        Me.lblTotalDebits.Location = New System.Drawing.Point(268, 585)
        Me.lblTotalDebits.Name = "lblTotalDebits"
        Me.lblTotalDebits.Size = New System.Drawing.Size(19, 19)
        Me.lblTotalDebits.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.lblTotalDebits.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDebits.TabIndex = 5
        Me.lblTotalDebits.Text = "0"
        Me.lblTotalDebits.Values.ExtraText = ""
        Me.lblTotalDebits.Values.Image = Nothing
        Me.lblTotalDebits.Values.Text = "0"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(62, 41)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(127, 19)
        Me.KryptonLabel23.TabIndex = 11
        Me.KryptonLabel23.Text = "Day's Opening Balance:"
        Me.KryptonLabel23.Values.ExtraText = ""
        Me.KryptonLabel23.Values.Image = Nothing
        Me.KryptonLabel23.Values.Text = "Day's Opening Balance:"
        '
        'lblStartAmount
        '
        Me.lblStartAmount.Location = New System.Drawing.Point(197, 42)
        Me.lblStartAmount.Name = "lblStartAmount"
        Me.lblStartAmount.Size = New System.Drawing.Size(16, 19)
        Me.lblStartAmount.TabIndex = 11
        Me.lblStartAmount.Text = "0"
        Me.lblStartAmount.Values.ExtraText = ""
        Me.lblStartAmount.Values.Image = Nothing
        Me.lblStartAmount.Values.Text = "0"
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr1.Location = New System.Drawing.Point(356, 596)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(26, 13)
        Me.lblCurr1.TabIndex = 71
        Me.lblCurr1.Text = "Curr"
        '
        'lblCurr
        '
        Me.lblCurr.AutoSize = True
        Me.lblCurr.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr.Location = New System.Drawing.Point(556, 603)
        Me.lblCurr.Name = "lblCurr"
        Me.lblCurr.Size = New System.Drawing.Size(26, 13)
        Me.lblCurr.TabIndex = 71
        Me.lblCurr.Text = "Curr"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(7, 354)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(133, 19)
        Me.KryptonLabel24.TabIndex = 72
        Me.KryptonLabel24.Text = "Payments from deposits:"
        Me.KryptonLabel24.Values.ExtraText = ""
        Me.KryptonLabel24.Values.Image = Nothing
        Me.KryptonLabel24.Values.Text = "Payments from deposits:"
        '
        'lblDepositPayments
        '
        Me.lblDepositPayments.AutoSize = True
        Me.lblDepositPayments.Location = New System.Drawing.Point(146, 358)
        Me.lblDepositPayments.Name = "lblDepositPayments"
        Me.lblDepositPayments.Size = New System.Drawing.Size(13, 13)
        Me.lblDepositPayments.TabIndex = 1
        Me.lblDepositPayments.Text = "0"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(74, 439)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(85, 19)
        Me.KryptonLabel6.TabIndex = 5
        Me.KryptonLabel6.Text = "Client Deposits"
        Me.KryptonLabel6.Values.ExtraText = ""
        Me.KryptonLabel6.Values.Image = Nothing
        Me.KryptonLabel6.Values.Text = "Client Deposits"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(62, 330)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(163, 19)
        Me.KryptonLabel2.TabIndex = 4
        Me.KryptonLabel2.Text = "Payments received on Invoices"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "Payments received on Invoices"
        '
        'KryptonPanel4
        '
        Me.KryptonPanel4.Location = New System.Drawing.Point(59, 327)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.Size = New System.Drawing.Size(488, 2)
        Me.KryptonPanel4.TabIndex = 7
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(59, 164)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(216, 19)
        Me.KryptonLabel12.TabIndex = 4
        Me.KryptonLabel12.Text = "Payments made on Master Consolidation"
        Me.KryptonLabel12.Values.ExtraText = ""
        Me.KryptonLabel12.Values.Image = Nothing
        Me.KryptonLabel12.Values.Text = "Payments made on Master Consolidation"
        '
        'Summary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(617, 653)
        Me.Controls.Add(Me.KryptonLabel24)
        Me.Controls.Add(Me.lblCurr)
        Me.Controls.Add(Me.lblCurr1)
        Me.Controls.Add(Me.lblStartAmount)
        Me.Controls.Add(Me.KryptonLabel23)
        Me.Controls.Add(Me.KryptonPanel11)
        Me.Controls.Add(Me.KryptonPanel8)
        Me.Controls.Add(Me.KryptonPanel9)
        Me.Controls.Add(Me.KryptonPanel6)
        Me.Controls.Add(Me.KryptonPanel10)
        Me.Controls.Add(Me.KryptonPanel4)
        Me.Controls.Add(Me.KryptonLabel11)
        Me.Controls.Add(Me.KryptonLabel10)
        Me.Controls.Add(Me.KryptonPanel7)
        Me.Controls.Add(Me.KryptonPanel5)
        Me.Controls.Add(Me.KryptonPanel3)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.KryptonLabel6)
        Me.Controls.Add(Me.KryptonLabel22)
        Me.Controls.Add(Me.lblTotalDebits)
        Me.Controls.Add(Me.lblTotalCredits)
        Me.Controls.Add(Me.KryptonLabel21)
        Me.Controls.Add(Me.KryptonLabel17)
        Me.Controls.Add(Me.KryptonLabel14)
        Me.Controls.Add(Me.KryptonLabel8)
        Me.Controls.Add(Me.KryptonLabel16)
        Me.Controls.Add(Me.KryptonLabel4)
        Me.Controls.Add(Me.KryptonLabel13)
        Me.Controls.Add(Me.KryptonLabel7)
        Me.Controls.Add(Me.KryptonLabel3)
        Me.Controls.Add(Me.KryptonLabel20)
        Me.Controls.Add(Me.KryptonLabel19)
        Me.Controls.Add(Me.KryptonLabel12)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lblClientRefunds)
        Me.Controls.Add(Me.lblOtherExp)
        Me.Controls.Add(Me.lblChequeExp)
        Me.Controls.Add(Me.lblChequeDeposit)
        Me.Controls.Add(Me.lblChequeInv)
        Me.Controls.Add(Me.lblCashExp)
        Me.Controls.Add(Me.lblCashDeposit)
        Me.Controls.Add(Me.lblDepositPayments)
        Me.Controls.Add(Me.lblCashInv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Summary"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transaction Summary"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCashInv As System.Windows.Forms.Label
    Friend WithEvents lblChequeInv As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel5 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel7 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonPanel10 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblCashDeposit As System.Windows.Forms.Label
    Friend WithEvents lblChequeDeposit As System.Windows.Forms.Label
    Friend WithEvents lblCashExp As System.Windows.Forms.Label
    Friend WithEvents lblChequeExp As System.Windows.Forms.Label
    Friend WithEvents lblOtherExp As System.Windows.Forms.Label
    Friend WithEvents lblClientRefunds As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel6 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel8 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel9 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonPanel11 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblTotalCredits As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblTotalDebits As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblStartAmount As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblCurr1 As System.Windows.Forms.Label
    Friend WithEvents lblCurr As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDepositPayments As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel4 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
