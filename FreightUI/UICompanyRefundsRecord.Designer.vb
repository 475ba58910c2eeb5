<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UICompanyRefundsRecord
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UICompanyRefundsRecord))
        Me.tsRefPayment = New System.Windows.Forms.ToolStripButton()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.tsEditRefund = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsEnterRefund = New System.Windows.Forms.ToolStripButton()
        Me.tsRefRequested = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsApprove = New System.Windows.Forms.ToolStripButton()
        Me.tsRefunds = New System.Windows.Forms.ToolStripButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnList = New System.Windows.Forms.Button()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.cmsDeleteInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.lvDeposits = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsPrintDetailedInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsInvoicePayments = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtTotDepositPending = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1.SuspendLayout
        CType(Me.KryptonPanel1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel1.SuspendLayout
        CType(Me.KryptonPanel2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel2.SuspendLayout
        Me.ContextMenuStrip1.SuspendLayout
        Me.StatusStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'tsRefPayment
        '
        Me.tsRefPayment.Enabled = false
        Me.tsRefPayment.Image = CType(resources.GetObject("tsRefPayment.Image"),System.Drawing.Image)
        Me.tsRefPayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsRefPayment.Name = "tsRefPayment"
        Me.tsRefPayment.Size = New System.Drawing.Size(153, 22)
        Me.tsRefPayment.Text = "Refund Payment Details"
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'tsEditRefund
        '
        Me.tsEditRefund.Enabled = false
        Me.tsEditRefund.Image = CType(resources.GetObject("tsEditRefund.Image"),System.Drawing.Image)
        Me.tsEditRefund.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsEditRefund.Name = "tsEditRefund"
        Me.tsEditRefund.Size = New System.Drawing.Size(128, 22)
        Me.tsEditRefund.Text = "Edit Deposit Details"
        Me.tsEditRefund.Visible = false
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEnterRefund, Me.tsEditRefund, Me.tsRefRequested, Me.tsRefPayment, Me.ToolStripSeparator1, Me.tsApprove, Me.tsRefunds})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 57)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(979, 25)
        Me.ToolStrip1.TabIndex = 19
        Me.ToolStrip1.Text = "Add Bill"
        '
        'tsEnterRefund
        '
        Me.tsEnterRefund.Image = CType(resources.GetObject("tsEnterRefund.Image"),System.Drawing.Image)
        Me.tsEnterRefund.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsEnterRefund.Name = "tsEnterRefund"
        Me.tsEnterRefund.Size = New System.Drawing.Size(134, 22)
        Me.tsEnterRefund.Text = "Record New Deposit"
        '
        'tsRefRequested
        '
        Me.tsRefRequested.Enabled = false
        Me.tsRefRequested.Image = CType(resources.GetObject("tsRefRequested.Image"),System.Drawing.Image)
        Me.tsRefRequested.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsRefRequested.Name = "tsRefRequested"
        Me.tsRefRequested.Size = New System.Drawing.Size(123, 22)
        Me.tsRefRequested.Text = "Refund Requested"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsApprove
        '
        Me.tsApprove.Image = CType(resources.GetObject("tsApprove.Image"),System.Drawing.Image)
        Me.tsApprove.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsApprove.Name = "tsApprove"
        Me.tsApprove.Size = New System.Drawing.Size(163, 22)
        Me.tsApprove.Text = "Approve Refund Payment"
        Me.tsApprove.Visible = false
        '
        'tsRefunds
        '
        Me.tsRefunds.Image = CType(resources.GetObject("tsRefunds.Image"),System.Drawing.Image)
        Me.tsRefunds.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsRefunds.Name = "tsRefunds"
        Me.tsRefunds.Size = New System.Drawing.Size(70, 22)
        Me.tsRefunds.Text = "Refunds"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.btnList)
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel2)
        Me.KryptonPanel1.Controls.Add(Me.TextBox1)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpTo)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.Label4)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.Label7)
        Me.KryptonPanel1.Controls.Add(Me.Label8)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(979, 57)
        Me.KryptonPanel1.TabIndex = 18
        '
        'btnList
        '
        Me.btnList.Location = New System.Drawing.Point(547, 3)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(75, 23)
        Me.btnList.TabIndex = 6
        Me.btnList.Text = "&List"
        Me.btnList.UseVisualStyleBackColor = true
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.Label2)
        Me.KryptonPanel2.Controls.Add(Me.Panel2)
        Me.KryptonPanel2.Controls.Add(Me.Label1)
        Me.KryptonPanel2.Controls.Add(Me.Panel1)
        Me.KryptonPanel2.Location = New System.Drawing.Point(761, 10)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(206, 37)
        Me.KryptonPanel2.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(27, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Refund Not Approved"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Blue
        Me.Panel2.Location = New System.Drawing.Point(9, 21)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(12, 12)
        Me.Panel2.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Refund date due"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Red
        Me.Panel1.Location = New System.Drawing.Point(9, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(12, 12)
        Me.Panel1.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(165, 30)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(149, 20)
        Me.TextBox1.TabIndex = 4
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(11, 28)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = true
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(409, 4)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpTo.TabIndex = 2
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(240, 4)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Search List:"
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.Location = New System.Drawing.Point(379, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 15)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "To:"
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.Location = New System.Drawing.Point(195, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "From:"
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = true
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(48, 4)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(141, 21)
        Me.cboDate.TabIndex = 0
        '
        'cmsDeleteInvoice
        '
        Me.cmsDeleteInvoice.Name = "cmsDeleteInvoice"
        Me.cmsDeleteInvoice.Size = New System.Drawing.Size(190, 22)
        Me.cmsDeleteInvoice.Text = "De&lete"
        '
        'lvDeposits
        '
        Me.lvDeposits.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.lvDeposits.CheckBoxes = true
        Me.lvDeposits.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader5, Me.ColumnHeader11, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader8, Me.ColumnHeader10, Me.ColumnHeader9, Me.ColumnHeader12})
        Me.lvDeposits.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvDeposits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lvDeposits.FullRowSelect = true
        Me.lvDeposits.GridLines = true
        Me.lvDeposits.HideSelection = false
        Me.lvDeposits.Location = New System.Drawing.Point(0, 85)
        Me.lvDeposits.MultiSelect = false
        Me.lvDeposits.Name = "lvDeposits"
        Me.lvDeposits.Size = New System.Drawing.Size(979, 371)
        Me.lvDeposits.TabIndex = 9
        Me.lvDeposits.UseCompatibleStateImageBehavior = false
        Me.lvDeposits.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Bill of Lading #"
        Me.ColumnHeader7.Width = 84
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Company"
        Me.ColumnHeader1.Width = 101
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Consignee"
        Me.ColumnHeader2.Width = 135
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Deposit Date"
        Me.ColumnHeader5.Width = 92
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Cheque #"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Deposit Amt"
        Me.ColumnHeader3.Width = 85
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Refund Req"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Refunded"
        Me.ColumnHeader6.Width = 68
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Due Date"
        Me.ColumnHeader8.Width = 58
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Apprv"
        Me.ColumnHeader10.Width = 56
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Refund Amt"
        Me.ColumnHeader9.Width = 77
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Refund Cheque No."
        Me.ColumnHeader12.Width = 88
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditToolStripMenuItem, Me.cmsPrintDetailedInvoice, Me.cmsInvoicePayments, Me.cmsDeleteInvoice})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(191, 114)
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.EditToolStripMenuItem.Text = "Edit Deposit Details"
        Me.EditToolStripMenuItem.Visible = false
        '
        'cmsPrintDetailedInvoice
        '
        Me.cmsPrintDetailedInvoice.Name = "cmsPrintDetailedInvoice"
        Me.cmsPrintDetailedInvoice.Size = New System.Drawing.Size(190, 22)
        Me.cmsPrintDetailedInvoice.Text = "Refund Requested"
        '
        'cmsInvoicePayments
        '
        Me.cmsInvoicePayments.Name = "cmsInvoicePayments"
        Me.cmsInvoicePayments.Size = New System.Drawing.Size(190, 22)
        Me.cmsInvoicePayments.Text = "Record Refund Details"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.txtTotDepositPending})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 459)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(979, 22)
        Me.StatusStrip1.TabIndex = 20
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(184, 17)
        Me.ToolStripStatusLabel1.Text = "Total non refunded deposit: "
        '
        'txtTotDepositPending
        '
        Me.txtTotDepositPending.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtTotDepositPending.ForeColor = System.Drawing.Color.Red
        Me.txtTotDepositPending.Name = "txtTotDepositPending"
        Me.txtTotDepositPending.Size = New System.Drawing.Size(15, 17)
        Me.txtTotDepositPending.Text = "0"
        '
        'UICompanyRefundsRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(979, 481)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lvDeposits)
        Me.Name = "UICompanyRefundsRecord"
        Me.Text = "Company Deposit Record"
        Me.ToolStrip1.ResumeLayout(false)
        Me.ToolStrip1.PerformLayout
        CType(Me.KryptonPanel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel1.ResumeLayout(false)
        Me.KryptonPanel1.PerformLayout
        CType(Me.KryptonPanel2,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel2.ResumeLayout(false)
        Me.KryptonPanel2.PerformLayout
        Me.ContextMenuStrip1.ResumeLayout(false)
        Me.StatusStrip1.ResumeLayout(false)
        Me.StatusStrip1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents tsRefPayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents tsEditRefund As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsEnterRefund As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cmsDeleteInvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lvDeposits As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsPrintDetailedInvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInvoicePayments As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tsApprove As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsRefRequested As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnList As System.Windows.Forms.Button
    Friend WithEvents tsRefunds As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtTotDepositPending As System.Windows.Forms.ToolStripStatusLabel
End Class
