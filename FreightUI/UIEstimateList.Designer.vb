Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIEstimateList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIEstimateList))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsPrintEstimate = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.tsEstimateDebitNote = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsProforma = New System.Windows.Forms.ToolStripButton()
        Me.tsPrintEstimate = New System.Windows.Forms.ToolStripButton()
        Me.tsEditEstimate = New System.Windows.Forms.ToolStripButton()
        Me.tsNewEstimate = New System.Windows.Forms.ToolStripButton()
        Me.tsDeleteEstimate = New System.Windows.Forms.ToolStripButton()
        Me.tsNewEstimateQty = New System.Windows.Forms.ToolStripButton()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.tsBulkProforma = New System.Windows.Forms.ToolStripButton()
        Me.tsMnuQuotationCurrency = New System.Windows.Forms.ToolStripButton()
        Me.lvInvoiceList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn6 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn7 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn9 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn10 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn8 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn11 = New BrightIdeasSoftware.OLVColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpDateQouteRequested = New System.Windows.Forms.DateTimePicker()
        Me.cboEstimateRemarks = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpDateSentToRequester = New System.Windows.Forms.DateTimePicker()
        Me.cboReasonsForNonApproval = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkbxApproval = New System.Windows.Forms.CheckBox()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditToolStripMenuItem, Me.cmsPrintEstimate, Me.DeleteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 92)
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.EditToolStripMenuItem.Text = "Estimate Details"
        '
        'cmsPrintEstimate
        '
        Me.cmsPrintEstimate.Name = "cmsPrintEstimate"
        Me.cmsPrintEstimate.Size = New System.Drawing.Size(175, 22)
        Me.cmsPrintEstimate.Text = "Print  Estimate"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.DeleteToolStripMenuItem.Text = "De&lete"
        '
        'KryptonPanel1
        '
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
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 25)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(1184, 57)
        Me.KryptonPanel1.TabIndex = 12
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(701, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(174, 20)
        Me.TextBox1.TabIndex = 4
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(548, 20)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(409, 21)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpTo.TabIndex = 2
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(240, 21)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(622, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Search List:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(379, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 15)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "To:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(195, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "From:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(48, 21)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(141, 21)
        Me.cboDate.TabIndex = 0
        '
        'tsEstimateDebitNote
        '
        Me.tsEstimateDebitNote.Enabled = False
        Me.tsEstimateDebitNote.Image = CType(resources.GetObject("tsEstimateDebitNote.Image"), System.Drawing.Image)
        Me.tsEstimateDebitNote.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsEstimateDebitNote.Name = "tsEstimateDebitNote"
        Me.tsEstimateDebitNote.Size = New System.Drawing.Size(132, 22)
        Me.tsEstimateDebitNote.Text = "Estimate Debit Note"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 555)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1184, 22)
        Me.StatusStrip1.TabIndex = 15
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsProforma
        '
        Me.tsProforma.Image = CType(resources.GetObject("tsProforma.Image"), System.Drawing.Image)
        Me.tsProforma.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsProforma.Name = "tsProforma"
        Me.tsProforma.Size = New System.Drawing.Size(118, 22)
        Me.tsProforma.Text = "Proforma Invoice"
        '
        'tsPrintEstimate
        '
        Me.tsPrintEstimate.Enabled = False
        Me.tsPrintEstimate.Image = CType(resources.GetObject("tsPrintEstimate.Image"), System.Drawing.Image)
        Me.tsPrintEstimate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrintEstimate.Name = "tsPrintEstimate"
        Me.tsPrintEstimate.Size = New System.Drawing.Size(165, 22)
        Me.tsPrintEstimate.Text = "Print Estimate / Quotation"
        '
        'tsEditEstimate
        '
        Me.tsEditEstimate.Enabled = False
        Me.tsEditEstimate.Image = CType(resources.GetObject("tsEditEstimate.Image"), System.Drawing.Image)
        Me.tsEditEstimate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsEditEstimate.Name = "tsEditEstimate"
        Me.tsEditEstimate.Size = New System.Drawing.Size(95, 22)
        Me.tsEditEstimate.Text = "Edit Estimate"
        '
        'tsNewEstimate
        '
        Me.tsNewEstimate.Image = CType(resources.GetObject("tsNewEstimate.Image"), System.Drawing.Image)
        Me.tsNewEstimate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsNewEstimate.Name = "tsNewEstimate"
        Me.tsNewEstimate.Size = New System.Drawing.Size(99, 22)
        Me.tsNewEstimate.Text = "New Estimate"
        '
        'tsDeleteEstimate
        '
        Me.tsDeleteEstimate.Enabled = False
        Me.tsDeleteEstimate.Image = CType(resources.GetObject("tsDeleteEstimate.Image"), System.Drawing.Image)
        Me.tsDeleteEstimate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsDeleteEstimate.Name = "tsDeleteEstimate"
        Me.tsDeleteEstimate.Size = New System.Drawing.Size(108, 22)
        Me.tsDeleteEstimate.Text = "Delete Estimate"
        '
        'tsNewEstimateQty
        '
        Me.tsNewEstimateQty.Image = CType(resources.GetObject("tsNewEstimateQty.Image"), System.Drawing.Image)
        Me.tsNewEstimateQty.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsNewEstimateQty.Name = "tsNewEstimateQty"
        Me.tsNewEstimateQty.Size = New System.Drawing.Size(108, 22)
        Me.tsNewEstimateQty.Text = "New Quotation"
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsNewEstimateQty, Me.tsNewEstimate, Me.tsEditEstimate, Me.tsDeleteEstimate, Me.tsPrintEstimate, Me.tsProforma, Me.tsEstimateDebitNote, Me.ToolStripButton1, Me.tsBulkProforma, Me.tsMnuQuotationCurrency})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1184, 25)
        Me.ToolStrip1.TabIndex = 13
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripButton1.Text = "ProForma Qty 2"
        '
        'tsBulkProforma
        '
        Me.tsBulkProforma.Image = CType(resources.GetObject("tsBulkProforma.Image"), System.Drawing.Image)
        Me.tsBulkProforma.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBulkProforma.Name = "tsBulkProforma"
        Me.tsBulkProforma.Size = New System.Drawing.Size(103, 22)
        Me.tsBulkProforma.Text = "Bulk Proforma"
        '
        'tsMnuQuotationCurrency
        '
        Me.tsMnuQuotationCurrency.Image = CType(resources.GetObject("tsMnuQuotationCurrency.Image"), System.Drawing.Image)
        Me.tsMnuQuotationCurrency.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsMnuQuotationCurrency.Name = "tsMnuQuotationCurrency"
        Me.tsMnuQuotationCurrency.Size = New System.Drawing.Size(132, 22)
        Me.tsMnuQuotationCurrency.Text = "Quotation Currency"
        '
        'lvInvoiceList
        '
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn2)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn3)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn1)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn4)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn5)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn6)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn7)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn9)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn10)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn8)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn11)
        Me.lvInvoiceList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvoiceList.CellEditUseWholeCell = False
        Me.lvInvoiceList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn9, Me.OlvColumn10, Me.OlvColumn8, Me.OlvColumn11})
        Me.lvInvoiceList.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvInvoiceList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvoiceList.FullRowSelect = True
        Me.lvInvoiceList.GridLines = True
        Me.lvInvoiceList.HideSelection = False
        Me.lvInvoiceList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.Location = New System.Drawing.Point(4, 88)
        Me.lvInvoiceList.Name = "lvInvoiceList"
        Me.lvInvoiceList.Size = New System.Drawing.Size(1180, 373)
        Me.lvInvoiceList.SortGroupItemsByPrimaryColumn = False
        Me.lvInvoiceList.TabIndex = 127
        Me.lvInvoiceList.UseCompatibleStateImageBehavior = False
        Me.lvInvoiceList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "Currency.currencysymbol"
        Me.OlvColumn2.Text = "Currency"
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "estimatedate"
        Me.OlvColumn3.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn3.Text = "Date"
        Me.OlvColumn3.Width = 100
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "EstimateNumber"
        Me.OlvColumn1.Text = "Q. Number"
        Me.OlvColumn1.Width = 100
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "client.name"
        Me.OlvColumn4.Text = "Client Name"
        Me.OlvColumn4.Width = 189
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "norrarix.billoflading"
        Me.OlvColumn5.Text = "BL/AWB #"
        Me.OlvColumn5.Width = 100
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "estimateamount"
        Me.OlvColumn6.AspectToStringFormat = "{0:N}"
        Me.OlvColumn6.Text = " Invoice Amount"
        Me.OlvColumn6.Width = 100
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "norrarix.oceanmaster.JobType"
        Me.OlvColumn7.AspectToStringFormat = ""
        Me.OlvColumn7.Text = "Job Type"
        Me.OlvColumn7.Width = 100
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "norrarix.JobDescription"
        Me.OlvColumn9.AspectToStringFormat = ""
        Me.OlvColumn9.Text = "Job Descr"
        Me.OlvColumn9.Width = 100
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "ValidityDate"
        Me.OlvColumn10.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn10.Text = "Validity Date"
        Me.OlvColumn10.Width = 80
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "Approved"
        Me.OlvColumn8.Text = "Approved"
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "DateSent"
        Me.OlvColumn11.Text = "Date Sent"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.dtpDateQouteRequested)
        Me.GroupBox1.Controls.Add(Me.cboEstimateRemarks)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dtpDateSentToRequester)
        Me.GroupBox1.Controls.Add(Me.cboReasonsForNonApproval)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.chkbxApproval)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 474)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(920, 81)
        Me.GroupBox1.TabIndex = 128
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Estimate Details"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Date Qoute Requested"
        '
        'dtpDateQouteRequested
        '
        Me.dtpDateQouteRequested.CustomFormat = "dd MMM yyyy"
        Me.dtpDateQouteRequested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateQouteRequested.Location = New System.Drawing.Point(136, 51)
        Me.dtpDateQouteRequested.Name = "dtpDateQouteRequested"
        Me.dtpDateQouteRequested.Size = New System.Drawing.Size(111, 20)
        Me.dtpDateQouteRequested.TabIndex = 8
        '
        'cboEstimateRemarks
        '
        Me.cboEstimateRemarks.FormattingEnabled = True
        Me.cboEstimateRemarks.Location = New System.Drawing.Point(599, 16)
        Me.cboEstimateRemarks.Name = "cboEstimateRemarks"
        Me.cboEstimateRemarks.Size = New System.Drawing.Size(315, 21)
        Me.cboEstimateRemarks.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(541, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Remarks:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(266, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Date Sent to Requester:"
        '
        'dtpDateSentToRequester
        '
        Me.dtpDateSentToRequester.CustomFormat = "dd MMM yyyy"
        Me.dtpDateSentToRequester.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateSentToRequester.Location = New System.Drawing.Point(394, 51)
        Me.dtpDateSentToRequester.Name = "dtpDateSentToRequester"
        Me.dtpDateSentToRequester.Size = New System.Drawing.Size(111, 20)
        Me.dtpDateSentToRequester.TabIndex = 4
        '
        'cboReasonsForNonApproval
        '
        Me.cboReasonsForNonApproval.FormattingEnabled = True
        Me.cboReasonsForNonApproval.Location = New System.Drawing.Point(227, 18)
        Me.cboReasonsForNonApproval.Name = "cboReasonsForNonApproval"
        Me.cboReasonsForNonApproval.Size = New System.Drawing.Size(278, 21)
        Me.cboReasonsForNonApproval.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(86, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Reasons for Non Approval:"
        '
        'chkbxApproval
        '
        Me.chkbxApproval.AutoSize = True
        Me.chkbxApproval.Location = New System.Drawing.Point(8, 18)
        Me.chkbxApproval.Name = "chkbxApproval"
        Me.chkbxApproval.Size = New System.Drawing.Size(72, 17)
        Me.chkbxApproval.TabIndex = 0
        Me.chkbxApproval.Text = "Approved"
        Me.chkbxApproval.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.BackColor = System.Drawing.Color.Fuchsia
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.Location = New System.Drawing.Point(953, 498)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(219, 53)
        Me.btnUpdate.TabIndex = 129
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'UIEstimateList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1184, 577)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lvInvoiceList)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "UIEstimateList"
        Me.Text = "Estimate List"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents EditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cmsPrintEstimate As ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents btnRefresh As Button
    Friend WithEvents dtpTo As DateTimePicker
    Friend WithEvents dtpFrom As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents tsEstimateDebitNote As ToolStripButton
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents tsProforma As ToolStripButton
    Friend WithEvents tsPrintEstimate As ToolStripButton
    Friend WithEvents tsEditEstimate As ToolStripButton
    Friend WithEvents tsNewEstimate As ToolStripButton
    Friend WithEvents tsDeleteEstimate As ToolStripButton
    Friend WithEvents tsNewEstimateQty As ToolStripButton
    Friend WithEvents worker As Timer
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents tsBulkProforma As ToolStripButton
    Friend WithEvents tsMnuQuotationCurrency As ToolStripButton
    Friend WithEvents lvInvoiceList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents chkbxApproval As CheckBox
    Friend WithEvents btnUpdate As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents dtpDateSentToRequester As DateTimePicker
    Friend WithEvents cboReasonsForNonApproval As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents cboEstimateRemarks As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents dtpDateQouteRequested As DateTimePicker
End Class
