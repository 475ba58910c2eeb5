<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIFreightAdminPaymentList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIFreightAdminPaymentList))
        Me.tsLblNumber = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkLblOrigin = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.tsReceiptLX300 = New System.Windows.Forms.ToolStripButton()
        Me.tsReceipt = New System.Windows.Forms.ToolStripButton()
        Me.tsAcceptPayment = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuDeletePayment = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.lvFreight = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lnkOriginInvoice = New System.Windows.Forms.LinkLabel()
        Me.tsStatuslblDestinationLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsStatuslblDestinationAmt = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsStatuslblOrigin = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsLblNumber
        '
        Me.tsLblNumber.Name = "tsLblNumber"
        Me.tsLblNumber.Size = New System.Drawing.Size(13, 17)
        Me.tsLblNumber.Text = "0"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(538, 10)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(410, 12)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(122, 20)
        Me.dtpTo.TabIndex = 2
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(241, 12)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(122, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(380, 15)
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
        Me.Label5.Location = New System.Drawing.Point(196, 14)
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
        Me.Label6.Location = New System.Drawing.Point(6, 12)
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
        Me.cboDate.Location = New System.Drawing.Point(55, 12)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(119, 21)
        Me.cboDate.TabIndex = 0
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lnkOriginInvoice)
        Me.KryptonPanel1.Controls.Add(Me.lnkLblOrigin)
        Me.KryptonPanel1.Controls.Add(Me.LinkLabel1)
        Me.KryptonPanel1.Controls.Add(Me.Button1)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.txtSearch)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpTo)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.Label5)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 25)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel1.Size = New System.Drawing.Size(983, 65)
        Me.KryptonPanel1.TabIndex = 27
        '
        'lnkLblOrigin
        '
        Me.lnkLblOrigin.AutoSize = True
        Me.lnkLblOrigin.BackColor = System.Drawing.Color.Transparent
        Me.lnkLblOrigin.Location = New System.Drawing.Point(743, 16)
        Me.lnkLblOrigin.Name = "lnkLblOrigin"
        Me.lnkLblOrigin.Size = New System.Drawing.Size(69, 13)
        Me.lnkLblOrigin.TabIndex = 12
        Me.lnkLblOrigin.TabStop = True
        Me.lnkLblOrigin.Text = "Origin Report"
        Me.lnkLblOrigin.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(667, 16)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(39, 13)
        Me.LinkLabel1.TabIndex = 12
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Report"
        Me.LinkLabel1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(436, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(242, 15)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Search BL , Container No or Document No"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(253, 40)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(170, 20)
        Me.txtSearch.TabIndex = 9
        '
        'tsReceiptLX300
        '
        Me.tsReceiptLX300.Image = CType(resources.GetObject("tsReceiptLX300.Image"), System.Drawing.Image)
        Me.tsReceiptLX300.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReceiptLX300.Name = "tsReceiptLX300"
        Me.tsReceiptLX300.Size = New System.Drawing.Size(131, 22)
        Me.tsReceiptLX300.Text = "Print Receipt LX 300"
        Me.tsReceiptLX300.Visible = False
        '
        'tsReceipt
        '
        Me.tsReceipt.Enabled = False
        Me.tsReceipt.Image = CType(resources.GetObject("tsReceipt.Image"), System.Drawing.Image)
        Me.tsReceipt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReceipt.Name = "tsReceipt"
        Me.tsReceipt.Size = New System.Drawing.Size(94, 22)
        Me.tsReceipt.Text = "Print Receipt"
        Me.tsReceipt.Visible = False
        '
        'tsAcceptPayment
        '
        Me.tsAcceptPayment.Image = CType(resources.GetObject("tsAcceptPayment.Image"), System.Drawing.Image)
        Me.tsAcceptPayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsAcceptPayment.Name = "tsAcceptPayment"
        Me.tsAcceptPayment.Size = New System.Drawing.Size(124, 22)
        Me.tsAcceptPayment.Text = "Accept Admin Fee"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLblNumber, Me.tsStatuslblDestinationLabel, Me.tsStatuslblDestinationAmt, Me.ToolStripStatusLabel1, Me.tsStatuslblOrigin})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 450)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(983, 22)
        Me.StatusStrip1.TabIndex = 29
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsAcceptPayment, Me.tsReceipt, Me.tsReceiptLX300})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(983, 25)
        Me.ToolStrip1.TabIndex = 28
        Me.ToolStrip1.Text = "Add Bill"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintReceiptToolStripMenuItem, Me.cmnuDeletePayment})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(158, 48)
        '
        'PrintReceiptToolStripMenuItem
        '
        Me.PrintReceiptToolStripMenuItem.Name = "PrintReceiptToolStripMenuItem"
        Me.PrintReceiptToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.PrintReceiptToolStripMenuItem.Text = "Print Receipt"
        Me.PrintReceiptToolStripMenuItem.Visible = False
        '
        'cmnuDeletePayment
        '
        Me.cmnuDeletePayment.Name = "cmnuDeletePayment"
        Me.cmnuDeletePayment.Size = New System.Drawing.Size(157, 22)
        Me.cmnuDeletePayment.Text = "&Delete Payment"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(61, 4)
        '
        'lvFreight
        '
        Me.lvFreight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvFreight.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.lvFreight.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvFreight.FullRowSelect = True
        Me.lvFreight.GridLines = True
        Me.lvFreight.HideSelection = False
        Me.lvFreight.Location = New System.Drawing.Point(0, 96)
        Me.lvFreight.Name = "lvFreight"
        Me.lvFreight.Size = New System.Drawing.Size(971, 351)
        Me.lvFreight.TabIndex = 30
        Me.lvFreight.UseCompatibleStateImageBehavior = False
        Me.lvFreight.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Document No."
        Me.ColumnHeader8.Width = 99
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Bill Of Lading"
        Me.ColumnHeader11.Width = 100
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Client Name"
        Me.ColumnHeader12.Width = 353
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Admin Fee"
        Me.ColumnHeader13.Width = 85
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Date Paid"
        Me.ColumnHeader14.Width = 112
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Place Paid"
        Me.ColumnHeader15.Width = 98
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Pay Mode"
        Me.ColumnHeader16.Width = 105
        '
        'lnkOriginInvoice
        '
        Me.lnkOriginInvoice.AutoSize = True
        Me.lnkOriginInvoice.BackColor = System.Drawing.Color.Transparent
        Me.lnkOriginInvoice.Location = New System.Drawing.Point(838, 17)
        Me.lnkOriginInvoice.Name = "lnkOriginInvoice"
        Me.lnkOriginInvoice.Size = New System.Drawing.Size(72, 13)
        Me.lnkOriginInvoice.TabIndex = 13
        Me.lnkOriginInvoice.TabStop = True
        Me.lnkOriginInvoice.Text = "Origin Invoice"
        Me.lnkOriginInvoice.Visible = False
        '
        'tsStatuslblDestinationLabel
        '
        Me.tsStatuslblDestinationLabel.Name = "tsStatuslblDestinationLabel"
        Me.tsStatuslblDestinationLabel.Size = New System.Drawing.Size(100, 17)
        Me.tsStatuslblDestinationLabel.Text = "Destination Total:"
        '
        'tsStatuslblDestinationAmt
        '
        Me.tsStatuslblDestinationAmt.Name = "tsStatuslblDestinationAmt"
        Me.tsStatuslblDestinationAmt.Size = New System.Drawing.Size(13, 17)
        Me.tsStatuslblDestinationAmt.Text = "0"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(76, 17)
        Me.ToolStripStatusLabel1.Text = "Origin Total: "
        '
        'tsStatuslblOrigin
        '
        Me.tsStatuslblOrigin.Name = "tsStatuslblOrigin"
        Me.tsStatuslblOrigin.Size = New System.Drawing.Size(13, 17)
        Me.tsStatuslblOrigin.Text = "0"
        '
        'UIFreightAdminPaymentList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(983, 472)
        Me.Controls.Add(Me.lvFreight)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "UIFreightAdminPaymentList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Administration Fee Payment List"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsLblNumber As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents tsReceiptLX300 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsReceipt As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsAcceptPayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PrintReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuDeletePayment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents lvFreight As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkLblOrigin As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkOriginInvoice As System.Windows.Forms.LinkLabel
    Friend WithEvents tsStatuslblDestinationLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsStatuslblDestinationAmt As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsStatuslblOrigin As System.Windows.Forms.ToolStripStatusLabel
End Class
