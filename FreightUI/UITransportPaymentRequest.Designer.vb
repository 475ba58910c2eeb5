<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UITransportPaymentRequest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UITransportPaymentRequest))
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnSearch = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBL = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtChequeNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lblShipDetails = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDepositDate = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lvInsideTrucks = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblSelected = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lnkOutsideTrucks = New System.Windows.Forms.LinkLabel()
        Me.lvOutsideTrucks = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtThirdPartyChequeNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtThirdPartyAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnSave = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnPRINT = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvContainers = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblContainers = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNoInsideTrucks = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(369, 9)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(90, 31)
        Me.btnSelectBL.TabIndex = 103
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(278, 9)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 31)
        Me.btnSearch.TabIndex = 102
        Me.btnSearch.Values.Text = "OK"
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(89, 9)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(160, 20)
        Me.txtBL.TabIndex = 101
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(9, 9)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(64, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 100
        Me.KryptonLabel3.Values.Text = "Enter BL:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtChequeNo)
        Me.GroupBox1.Controls.Add(Me.lblShipDetails)
        Me.GroupBox1.Controls.Add(Me.dtpDepositDate)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtAmount)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(447, 78)
        Me.GroupBox1.TabIndex = 104
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Payment Details (Consignee)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(243, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Cheque No.:"
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(316, 23)
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(118, 20)
        Me.txtChequeNo.TabIndex = 102
        '
        'lblShipDetails
        '
        Me.lblShipDetails.Location = New System.Drawing.Point(10, 115)
        Me.lblShipDetails.Name = "lblShipDetails"
        Me.lblShipDetails.Size = New System.Drawing.Size(14, 18)
        Me.lblShipDetails.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipDetails.TabIndex = 108
        Me.lblShipDetails.Values.Text = "."
        '
        'dtpDepositDate
        '
        Me.dtpDepositDate.CustomFormat = "dd / MM / yyyy"
        Me.dtpDepositDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepositDate.Location = New System.Drawing.Point(81, 48)
        Me.dtpDepositDate.Name = "dtpDepositDate"
        Me.dtpDepositDate.Size = New System.Drawing.Size(156, 20)
        Me.dtpDepositDate.TabIndex = 88
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 87
        Me.Label8.Text = "Deposit Date:"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(81, 22)
        Me.txtAmount.Masked = MaskedTextBox.Mask.ThousandsSeparateFullDecimal
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(102, 20)
        Me.txtAmount.TabIndex = 36
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(29, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Amount:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lblNoInsideTrucks)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel4)
        Me.GroupBox2.Controls.Add(Me.LinkLabel1)
        Me.GroupBox2.Controls.Add(Me.lvInsideTrucks)
        Me.GroupBox2.Controls.Add(Me.lblSelected)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtRemarks)
        Me.GroupBox2.Controls.Add(Me.lnkOutsideTrucks)
        Me.GroupBox2.Controls.Add(Me.lvOutsideTrucks)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtThirdPartyChequeNo)
        Me.GroupBox2.Controls.Add(Me.dtpDatePaid)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtThirdPartyAmount)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(495, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(492, 541)
        Me.GroupBox2.TabIndex = 105
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Third Party Transport Request"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(269, 121)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(71, 13)
        Me.LinkLabel1.TabIndex = 111
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Inside Trucks"
        '
        'lvInsideTrucks
        '
        Me.lvInsideTrucks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInsideTrucks.CheckBoxes = True
        Me.lvInsideTrucks.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader4})
        Me.lvInsideTrucks.GridLines = True
        Me.lvInsideTrucks.LabelEdit = True
        Me.lvInsideTrucks.Location = New System.Drawing.Point(272, 141)
        Me.lvInsideTrucks.Name = "lvInsideTrucks"
        Me.lvInsideTrucks.Size = New System.Drawing.Size(201, 368)
        Me.lvInsideTrucks.TabIndex = 110
        Me.lvInsideTrucks.UseCompatibleStateImageBehavior = False
        Me.lvInsideTrucks.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Trips"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Truck Reg. No"
        Me.ColumnHeader4.Width = 126
        '
        'lblSelected
        '
        Me.lblSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSelected.Location = New System.Drawing.Point(99, 515)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(17, 20)
        Me.lblSelected.TabIndex = 108
        Me.lblSelected.Values.Text = "0"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel1.Location = New System.Drawing.Point(14, 515)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel1.TabIndex = 109
        Me.KryptonLabel1.Values.Text = "No. Selected"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(229, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "Remarks:"
        '
        'txtRemarks
        '
        Me.txtRemarks.Location = New System.Drawing.Point(287, 69)
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(118, 20)
        Me.txtRemarks.TabIndex = 106
        '
        'lnkOutsideTrucks
        '
        Me.lnkOutsideTrucks.AutoSize = True
        Me.lnkOutsideTrucks.Location = New System.Drawing.Point(11, 118)
        Me.lnkOutsideTrucks.Name = "lnkOutsideTrucks"
        Me.lnkOutsideTrucks.Size = New System.Drawing.Size(79, 13)
        Me.lnkOutsideTrucks.TabIndex = 105
        Me.lnkOutsideTrucks.TabStop = True
        Me.lnkOutsideTrucks.Text = "Outside Trucks"
        '
        'lvOutsideTrucks
        '
        Me.lvOutsideTrucks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvOutsideTrucks.CheckBoxes = True
        Me.lvOutsideTrucks.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader1})
        Me.lvOutsideTrucks.GridLines = True
        Me.lvOutsideTrucks.LabelEdit = True
        Me.lvOutsideTrucks.Location = New System.Drawing.Point(14, 141)
        Me.lvOutsideTrucks.Name = "lvOutsideTrucks"
        Me.lvOutsideTrucks.Size = New System.Drawing.Size(201, 368)
        Me.lvOutsideTrucks.TabIndex = 104
        Me.lvOutsideTrucks.UseCompatibleStateImageBehavior = False
        Me.lvOutsideTrucks.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Trips"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Truck Reg. No"
        Me.ColumnHeader1.Width = 126
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(214, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 103
        Me.Label2.Text = "Cheque No.:"
        '
        'txtThirdPartyChequeNo
        '
        Me.txtThirdPartyChequeNo.Location = New System.Drawing.Point(287, 19)
        Me.txtThirdPartyChequeNo.Name = "txtThirdPartyChequeNo"
        Me.txtThirdPartyChequeNo.Size = New System.Drawing.Size(118, 20)
        Me.txtThirdPartyChequeNo.TabIndex = 102
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "dd / MM / yyyy"
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(81, 71)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(115, 20)
        Me.dtpDatePaid.TabIndex = 88
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(42, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Date:"
        '
        'txtThirdPartyAmount
        '
        Me.txtThirdPartyAmount.Location = New System.Drawing.Point(81, 19)
        Me.txtThirdPartyAmount.Masked = MaskedTextBox.Mask.ThousandsSeparateFullDecimal
        Me.txtThirdPartyAmount.Name = "txtThirdPartyAmount"
        Me.txtThirdPartyAmount.Size = New System.Drawing.Size(115, 20)
        Me.txtThirdPartyAmount.TabIndex = 36
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(29, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Amount:"
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(12, 139)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(94, 40)
        Me.btnSave.TabIndex = 106
        Me.btnSave.Values.Text = "&Save"
        '
        'btnPRINT
        '
        Me.btnPRINT.Enabled = False
        Me.btnPRINT.Location = New System.Drawing.Point(171, 139)
        Me.btnPRINT.Name = "btnPRINT"
        Me.btnPRINT.Size = New System.Drawing.Size(94, 40)
        Me.btnPRINT.TabIndex = 109
        Me.btnPRINT.Values.Text = "PRINT"
        '
        'lvContainers
        '
        Me.lvContainers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5})
        Me.lvContainers.GridLines = True
        Me.lvContainers.Location = New System.Drawing.Point(12, 191)
        Me.lvContainers.Name = "lvContainers"
        Me.lvContainers.Size = New System.Drawing.Size(253, 343)
        Me.lvContainers.TabIndex = 110
        Me.lvContainers.UseCompatibleStateImageBehavior = False
        Me.lvContainers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Container Numbers"
        Me.ColumnHeader5.Width = 242
        '
        'lblContainers
        '
        Me.lblContainers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblContainers.Location = New System.Drawing.Point(12, 541)
        Me.lblContainers.Name = "lblContainers"
        Me.lblContainers.Size = New System.Drawing.Size(17, 20)
        Me.lblContainers.TabIndex = 111
        Me.lblContainers.Values.Text = "0"
        '
        'lblNoInsideTrucks
        '
        Me.lblNoInsideTrucks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNoInsideTrucks.Location = New System.Drawing.Point(357, 515)
        Me.lblNoInsideTrucks.Name = "lblNoInsideTrucks"
        Me.lblNoInsideTrucks.Size = New System.Drawing.Size(17, 20)
        Me.lblNoInsideTrucks.TabIndex = 112
        Me.lblNoInsideTrucks.Values.Text = "0"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel4.Location = New System.Drawing.Point(272, 515)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel4.TabIndex = 113
        Me.KryptonLabel4.Values.Text = "No. Selected"
        '
        'UITransportPaymentRequest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1012, 565)
        Me.Controls.Add(Me.lblContainers)
        Me.Controls.Add(Me.lvContainers)
        Me.Controls.Add(Me.btnPRINT)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnSelectBL)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtBL)
        Me.Controls.Add(Me.KryptonLabel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "UITransportPaymentRequest"
        Me.Text = "Transport Payment Request"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSelectBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnSearch As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtBL As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtChequeNo As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents dtpDepositDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lvOutsideTrucks As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtThirdPartyChequeNo As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox1 As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnSave As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lnkOutsideTrucks As System.Windows.Forms.LinkLabel
    Friend WithEvents lblShipDetails As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtThirdPartyAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtRemarks As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents btnPRINT As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblSelected As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lvInsideTrucks As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvContainers As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblContainers As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblNoInsideTrucks As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
