<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UITransportPaymentRequestContainers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UITransportPaymentRequestContainers))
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtThirdPartyChequeNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtThirdPartyAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lnkOutsideTrucks = New System.Windows.Forms.LinkLabel()
        Me.btnSave = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnPRINT = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblContainers = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvInsideTruckContainers = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn59 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvOutsideTruckContainers = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.colOutsideTruck = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lnkOldForm = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.lvInsideTruckContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvOutsideTruckContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(399, 10)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(90, 31)
        Me.btnSelectBL.TabIndex = 103
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(258, 9)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(135, 31)
        Me.btnSearch.TabIndex = 102
        Me.btnSearch.Values.Text = "LOAD BL DETAILS"
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(84, 9)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(160, 23)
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
        Me.txtChequeNo.Size = New System.Drawing.Size(118, 23)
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
        Me.txtAmount.Masked = MaskedTextBox.Mask.Double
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
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtRemarks)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtThirdPartyChequeNo)
        Me.GroupBox2.Controls.Add(Me.dtpDatePaid)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.txtThirdPartyAmount)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(495, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(492, 118)
        Me.GroupBox2.TabIndex = 105
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Third Party Transport Request"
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
        Me.txtRemarks.Size = New System.Drawing.Size(118, 23)
        Me.txtRemarks.TabIndex = 106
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
        Me.txtThirdPartyChequeNo.Size = New System.Drawing.Size(118, 23)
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
        Me.txtThirdPartyAmount.Masked = MaskedTextBox.Mask.Double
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
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 540)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(71, 13)
        Me.LinkLabel1.TabIndex = 111
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Inside Trucks"
        '
        'lnkOutsideTrucks
        '
        Me.lnkOutsideTrucks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkOutsideTrucks.AutoSize = True
        Me.lnkOutsideTrucks.Location = New System.Drawing.Point(863, 540)
        Me.lnkOutsideTrucks.Name = "lnkOutsideTrucks"
        Me.lnkOutsideTrucks.Size = New System.Drawing.Size(79, 13)
        Me.lnkOutsideTrucks.TabIndex = 105
        Me.lnkOutsideTrucks.TabStop = True
        Me.lnkOutsideTrucks.Text = "Outside Trucks"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(283, 510)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(163, 40)
        Me.btnSave.TabIndex = 106
        Me.btnSave.Values.Text = "&Save"
        '
        'btnPRINT
        '
        Me.btnPRINT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPRINT.Enabled = False
        Me.btnPRINT.Location = New System.Drawing.Point(495, 510)
        Me.btnPRINT.Name = "btnPRINT"
        Me.btnPRINT.Size = New System.Drawing.Size(164, 40)
        Me.btnPRINT.TabIndex = 109
        Me.btnPRINT.Values.Text = "PRINT"
        '
        'lblContainers
        '
        Me.lblContainers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblContainers.Location = New System.Drawing.Point(9, 503)
        Me.lblContainers.Name = "lblContainers"
        Me.lblContainers.Size = New System.Drawing.Size(17, 20)
        Me.lblContainers.TabIndex = 111
        Me.lblContainers.Values.Text = "0"
        '
        'lvInsideTruckContainers
        '
        Me.lvInsideTruckContainers.AllColumns.Add(Me.OlvColumn59)
        Me.lvInsideTruckContainers.AllColumns.Add(Me.OlvColumn2)
        Me.lvInsideTruckContainers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvInsideTruckContainers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvInsideTruckContainers.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvInsideTruckContainers.CellEditUseWholeCell = False
        Me.lvInsideTruckContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn59, Me.OlvColumn2})
        Me.lvInsideTruckContainers.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInsideTruckContainers.FullRowSelect = True
        Me.lvInsideTruckContainers.GridLines = True
        Me.lvInsideTruckContainers.HideSelection = False
        Me.lvInsideTruckContainers.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvInsideTruckContainers.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvInsideTruckContainers.Location = New System.Drawing.Point(9, 132)
        Me.lvInsideTruckContainers.Name = "lvInsideTruckContainers"
        Me.lvInsideTruckContainers.ShowGroups = False
        Me.lvInsideTruckContainers.Size = New System.Drawing.Size(447, 362)
        Me.lvInsideTruckContainers.TabIndex = 134
        Me.lvInsideTruckContainers.UseCellFormatEvents = True
        Me.lvInsideTruckContainers.UseCompatibleStateImageBehavior = False
        Me.lvInsideTruckContainers.View = System.Windows.Forms.View.Details
        '
        'OlvColumn59
        '
        Me.OlvColumn59.AspectName = "Container.containerNumber"
        Me.OlvColumn59.HeaderForeColor = System.Drawing.Color.Black
        Me.OlvColumn59.IsEditable = False
        Me.OlvColumn59.Text = "CONTAINER NUMBERS"
        Me.OlvColumn59.Width = 226
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "InsideTruck.VehicleReg"
        Me.OlvColumn2.Text = "COMPANY TRUCK NO."
        Me.OlvColumn2.Width = 203
        '
        'lvOutsideTruckContainers
        '
        Me.lvOutsideTruckContainers.AllColumns.Add(Me.OlvColumn1)
        Me.lvOutsideTruckContainers.AllColumns.Add(Me.colOutsideTruck)
        Me.lvOutsideTruckContainers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvOutsideTruckContainers.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvOutsideTruckContainers.CellEditUseWholeCell = False
        Me.lvOutsideTruckContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.colOutsideTruck})
        Me.lvOutsideTruckContainers.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvOutsideTruckContainers.FullRowSelect = True
        Me.lvOutsideTruckContainers.GridLines = True
        Me.lvOutsideTruckContainers.HideSelection = False
        Me.lvOutsideTruckContainers.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvOutsideTruckContainers.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvOutsideTruckContainers.Location = New System.Drawing.Point(495, 132)
        Me.lvOutsideTruckContainers.Name = "lvOutsideTruckContainers"
        Me.lvOutsideTruckContainers.ShowGroups = False
        Me.lvOutsideTruckContainers.Size = New System.Drawing.Size(447, 362)
        Me.lvOutsideTruckContainers.TabIndex = 135
        Me.lvOutsideTruckContainers.UseCellFormatEvents = True
        Me.lvOutsideTruckContainers.UseCompatibleStateImageBehavior = False
        Me.lvOutsideTruckContainers.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Container.containerNumber"
        Me.OlvColumn1.IsEditable = False
        Me.OlvColumn1.Text = "CONTAINER NUMBERS"
        Me.OlvColumn1.Width = 245
        '
        'colOutsideTruck
        '
        Me.colOutsideTruck.AspectName = "OutsideTruck.registrationNo"
        Me.colOutsideTruck.Text = "THIRD PARTY TRUCKS"
        Me.colOutsideTruck.Width = 184
        '
        'lnkOldForm
        '
        Me.lnkOldForm.AutoSize = True
        Me.lnkOldForm.Location = New System.Drawing.Point(814, 640)
        Me.lnkOldForm.Name = "lnkOldForm"
        Me.lnkOldForm.Size = New System.Drawing.Size(128, 13)
        Me.lnkOldForm.TabIndex = 136
        Me.lnkOldForm.TabStop = True
        Me.lnkOldForm.Text = "Trucks && Containers Form"
        '
        'UITransportPaymentRequestContainers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1012, 562)
        Me.Controls.Add(Me.lnkOldForm)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lvOutsideTruckContainers)
        Me.Controls.Add(Me.lvInsideTruckContainers)
        Me.Controls.Add(Me.lblContainers)
        Me.Controls.Add(Me.lnkOutsideTrucks)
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
        Me.Name = "UITransportPaymentRequestContainers"
        Me.Text = "Transport Payment Request"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.lvInsideTruckContainers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvOutsideTruckContainers, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblContainers As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvInsideTruckContainers As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn59 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvOutsideTruckContainers As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents colOutsideTruck As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lnkOldForm As System.Windows.Forms.LinkLabel

End Class
