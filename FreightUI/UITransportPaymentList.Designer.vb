<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UITransportPaymentList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UITransportPaymentList))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblPaymentId = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpYear = New System.Windows.Forms.DateTimePicker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsAcceptPayment = New System.Windows.Forms.ToolStripButton()
        Me.tsReceipt = New System.Windows.Forms.ToolStripButton()
        Me.tsReceiptLX300 = New System.Windows.Forms.ToolStripButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsLblNumber = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lvPayList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn127 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn128 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn129 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn130 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn131 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn132 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn135 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn134 = New BrightIdeasSoftware.OLVColumn()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.lvPayList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintReceiptToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(140, 26)
        '
        'PrintReceiptToolStripMenuItem
        '
        Me.PrintReceiptToolStripMenuItem.Name = "PrintReceiptToolStripMenuItem"
        Me.PrintReceiptToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.PrintReceiptToolStripMenuItem.Text = "Print Receipt"
        '
        'lblPaymentId
        '
        Me.lblPaymentId.AutoSize = True
        Me.lblPaymentId.Location = New System.Drawing.Point(689, 6)
        Me.lblPaymentId.Name = "lblPaymentId"
        Me.lblPaymentId.Size = New System.Drawing.Size(82, 16)
        Me.lblPaymentId.TabIndex = 20
        Me.lblPaymentId.Text = "lblPaymentId"
        Me.lblPaymentId.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(377, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 16)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Search List:"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(461, 3)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(201, 22)
        Me.txtSearch.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 16)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Select Month / Year of ETA:"
        '
        'dtpYear
        '
        Me.dtpYear.CustomFormat = "MMMM-yyyy"
        Me.dtpYear.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpYear.Location = New System.Drawing.Point(189, 3)
        Me.dtpYear.Name = "dtpYear"
        Me.dtpYear.Size = New System.Drawing.Size(144, 22)
        Me.dtpYear.TabIndex = 16
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CadetBlue
        Me.Panel1.Controls.Add(Me.txtSearch)
        Me.Panel1.Controls.Add(Me.dtpYear)
        Me.Panel1.Controls.Add(Me.lblPaymentId)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(35, 550)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(847, 25)
        Me.Panel1.TabIndex = 21
        Me.Panel1.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsAcceptPayment, Me.tsReceipt, Me.tsReceiptLX300})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 57)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(944, 25)
        Me.ToolStrip1.TabIndex = 23
        Me.ToolStrip1.Text = "Add Bill"
        '
        'tsAcceptPayment
        '
        Me.tsAcceptPayment.Image = CType(resources.GetObject("tsAcceptPayment.Image"), System.Drawing.Image)
        Me.tsAcceptPayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsAcceptPayment.Name = "tsAcceptPayment"
        Me.tsAcceptPayment.Size = New System.Drawing.Size(114, 22)
        Me.tsAcceptPayment.Text = "Accept Payment"
        '
        'tsReceipt
        '
        Me.tsReceipt.Enabled = False
        Me.tsReceipt.Image = CType(resources.GetObject("tsReceipt.Image"), System.Drawing.Image)
        Me.tsReceipt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReceipt.Name = "tsReceipt"
        Me.tsReceipt.Size = New System.Drawing.Size(94, 22)
        Me.tsReceipt.Text = "Print Receipt"
        '
        'tsReceiptLX300
        '
        Me.tsReceiptLX300.Image = CType(resources.GetObject("tsReceiptLX300.Image"), System.Drawing.Image)
        Me.tsReceiptLX300.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReceiptLX300.Name = "tsReceiptLX300"
        Me.tsReceiptLX300.Size = New System.Drawing.Size(131, 22)
        Me.tsReceiptLX300.Text = "Print Receipt LX 300"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.TextBox1)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpTo)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.Label4)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.Label5)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridHeaderColumnSheet
        Me.KryptonPanel1.Size = New System.Drawing.Size(944, 57)
        Me.KryptonPanel1.TabIndex = 22
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(768, 21)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(168, 20)
        Me.TextBox1.TabIndex = 4
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(580, 19)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(87, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(423, 21)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(134, 20)
        Me.dtpTo.TabIndex = 2
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(240, 21)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(128, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(687, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Search List:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(393, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "To:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(195, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 15)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "From:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 15)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(54, 21)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(119, 21)
        Me.cboDate.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLblNumber})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 593)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(944, 22)
        Me.StatusStrip1.TabIndex = 24
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsLblNumber
        '
        Me.tsLblNumber.Name = "tsLblNumber"
        Me.tsLblNumber.Size = New System.Drawing.Size(13, 17)
        Me.tsLblNumber.Text = "0"
        '
        'lvPayList
        '
        Me.lvPayList.AllColumns.Add(Me.OlvColumn127)
        Me.lvPayList.AllColumns.Add(Me.OlvColumn128)
        Me.lvPayList.AllColumns.Add(Me.OlvColumn129)
        Me.lvPayList.AllColumns.Add(Me.OlvColumn1)
        Me.lvPayList.AllColumns.Add(Me.OlvColumn130)
        Me.lvPayList.AllColumns.Add(Me.OlvColumn131)
        Me.lvPayList.AllColumns.Add(Me.OlvColumn132)
        Me.lvPayList.AllColumns.Add(Me.OlvColumn135)
        Me.lvPayList.AllColumns.Add(Me.OlvColumn134)
        Me.lvPayList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvPayList.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvPayList.CellEditUseWholeCell = False
        Me.lvPayList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn127, Me.OlvColumn128, Me.OlvColumn129, Me.OlvColumn1, Me.OlvColumn130, Me.OlvColumn131, Me.OlvColumn132, Me.OlvColumn135, Me.OlvColumn134})
        Me.lvPayList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPayList.FullRowSelect = True
        Me.lvPayList.GridLines = True
        Me.lvPayList.HideSelection = False
        Me.lvPayList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPayList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPayList.Location = New System.Drawing.Point(0, 85)
        Me.lvPayList.Name = "lvPayList"
        Me.lvPayList.ShowGroups = False
        Me.lvPayList.Size = New System.Drawing.Size(944, 381)
        Me.lvPayList.TabIndex = 131
        Me.lvPayList.UseCompatibleStateImageBehavior = False
        Me.lvPayList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn127
        '
        Me.OlvColumn127.AspectName = "invoice.LogBook.Destinationlocation.destinationName"
        Me.OlvColumn127.Text = "Destination"
        Me.OlvColumn127.Width = 138
        '
        'OlvColumn128
        '
        Me.OlvColumn128.AspectName = "invoice.logbook.Customer.name"
        Me.OlvColumn128.Text = "Client"
        Me.OlvColumn128.Width = 180
        '
        'OlvColumn129
        '
        Me.OlvColumn129.AspectName = "paymentmode"
        Me.OlvColumn129.IsEditable = False
        Me.OlvColumn129.Text = "Paymode"
        Me.OlvColumn129.Width = 130
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "invoice.invoicenumber"
        Me.OlvColumn1.Text = "Invoice #"
        Me.OlvColumn1.Width = 110
        '
        'OlvColumn130
        '
        Me.OlvColumn130.AspectName = "invoice.invoiceamount"
        Me.OlvColumn130.IsEditable = False
        Me.OlvColumn130.Text = "Invoice Amt"
        Me.OlvColumn130.Width = 83
        '
        'OlvColumn131
        '
        Me.OlvColumn131.AspectName = "datepaid"
        Me.OlvColumn131.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn131.IsEditable = False
        Me.OlvColumn131.Text = "Date paid"
        Me.OlvColumn131.Width = 100
        '
        'OlvColumn132
        '
        Me.OlvColumn132.AspectName = "amountpaid"
        Me.OlvColumn132.IsEditable = False
        Me.OlvColumn132.Text = "Amount Paid"
        Me.OlvColumn132.Width = 116
        '
        'OlvColumn135
        '
        Me.OlvColumn135.AspectName = "invoice.amoundue"
        Me.OlvColumn135.AspectToStringFormat = ""
        Me.OlvColumn135.IsEditable = False
        Me.OlvColumn135.Text = "Amount Due"
        Me.OlvColumn135.Width = 94
        '
        'OlvColumn134
        '
        Me.OlvColumn134.AspectName = "invoice.logbook.logactivity.logactivityname"
        Me.OlvColumn134.AspectToStringFormat = ""
        Me.OlvColumn134.Text = "Activity"
        Me.OlvColumn134.Width = 120
        '
        'UITransportPaymentList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 615)
        Me.Controls.Add(Me.lvPayList)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UITransportPaymentList"
        Me.Text = "Payment List"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.lvPayList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPaymentId As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpYear As System.Windows.Forms.DateTimePicker
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PrintReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsAcceptPayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tsLblNumber As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsReceipt As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsReceiptLX300 As System.Windows.Forms.ToolStripButton
    Friend WithEvents lvPayList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn127 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn128 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn129 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn130 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn131 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn132 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn135 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn134 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
End Class
