<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIExportPermitContainers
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
        Me.lvResultsPermit = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.DeclarationNo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmuPrintContainers = New System.Windows.Forms.ToolStripMenuItem()
        Me.lnkRefreshList = New System.Windows.Forms.LinkLabel()
        Me.btnAddPermit = New System.Windows.Forms.Button()
        Me.btnDeletePermit = New System.Windows.Forms.Button()
        Me.btnExitPermit = New System.Windows.Forms.Button()
        Me.pnlmain = New System.Windows.Forms.Panel()
        Me.lblCompanyCode = New System.Windows.Forms.Label()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtContractNo = New System.Windows.Forms.TextBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtNoOfContainers = New System.Windows.Forms.TextBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDeclarationNo = New System.Windows.Forms.TextBox()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboStatus = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtPermitNo = New System.Windows.Forms.TextBox()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDateBooked = New System.Windows.Forms.DateTimePicker()
        Me.lblResultsPermit = New System.Windows.Forms.Label()
        Me.lblSaveResultsPermit = New System.Windows.Forms.Label()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lvBookedContainers = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ctMenuBookedContainers = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmuRemovePermitContainer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShortShippedContainerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lvYardContainers = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lnkRemoveContainerPermit = New System.Windows.Forms.LinkLabel()
        Me.lnkContainerPermitTaken = New System.Windows.Forms.LinkLabel()
        Me.pnlContainers = New System.Windows.Forms.Panel()
        Me.btnRemoveContainer = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAddPermitContainer = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkYardContainers = New System.Windows.Forms.LinkLabel()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnSearchPermit = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.pnlmain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctMenuBookedContainers.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlContainers.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvResultsPermit
        '
        Me.lvResultsPermit.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader8, Me.ColumnHeader3, Me.ColumnHeader9, Me.DeclarationNo})
        Me.lvResultsPermit.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvResultsPermit.FullRowSelect = True
        Me.lvResultsPermit.GridLines = True
        Me.lvResultsPermit.HideSelection = False
        Me.lvResultsPermit.Location = New System.Drawing.Point(3, 41)
        Me.lvResultsPermit.Name = "lvResultsPermit"
        Me.lvResultsPermit.Size = New System.Drawing.Size(368, 92)
        Me.lvResultsPermit.TabIndex = 6
        Me.lvResultsPermit.UseCompatibleStateImageBehavior = False
        Me.lvResultsPermit.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Permit Date"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 115
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Company Code"
        Me.ColumnHeader8.Width = 167
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Permit No."
        Me.ColumnHeader3.Width = 113
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Status"
        Me.ColumnHeader9.Width = 131
        '
        'DeclarationNo
        '
        Me.DeclarationNo.Text = "DeclarationNo"
        Me.DeclarationNo.Width = 109
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmuPrintContainers})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(160, 26)
        '
        'cmuPrintContainers
        '
        Me.cmuPrintContainers.Name = "cmuPrintContainers"
        Me.cmuPrintContainers.Size = New System.Drawing.Size(159, 22)
        Me.cmuPrintContainers.Text = "Print Containers"
        '
        'lnkRefreshList
        '
        Me.lnkRefreshList.AutoSize = True
        Me.lnkRefreshList.Location = New System.Drawing.Point(755, 488)
        Me.lnkRefreshList.Name = "lnkRefreshList"
        Me.lnkRefreshList.Size = New System.Drawing.Size(124, 13)
        Me.lnkRefreshList.TabIndex = 4
        Me.lnkRefreshList.TabStop = True
        Me.lnkRefreshList.Text = "Load All Pending Permits"
        '
        'btnAddPermit
        '
        Me.btnAddPermit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddPermit.Location = New System.Drawing.Point(804, 194)
        Me.btnAddPermit.Name = "btnAddPermit"
        Me.btnAddPermit.Size = New System.Drawing.Size(75, 31)
        Me.btnAddPermit.TabIndex = 1
        Me.btnAddPermit.Text = "&Add"
        Me.btnAddPermit.UseVisualStyleBackColor = True
        '
        'btnDeletePermit
        '
        Me.btnDeletePermit.Enabled = False
        Me.btnDeletePermit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeletePermit.Location = New System.Drawing.Point(886, 194)
        Me.btnDeletePermit.Name = "btnDeletePermit"
        Me.btnDeletePermit.Size = New System.Drawing.Size(77, 31)
        Me.btnDeletePermit.TabIndex = 2
        Me.btnDeletePermit.Text = "&Delete"
        Me.btnDeletePermit.UseVisualStyleBackColor = True
        '
        'btnExitPermit
        '
        Me.btnExitPermit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitPermit.Location = New System.Drawing.Point(969, 194)
        Me.btnExitPermit.Name = "btnExitPermit"
        Me.btnExitPermit.Size = New System.Drawing.Size(75, 31)
        Me.btnExitPermit.TabIndex = 3
        Me.btnExitPermit.Text = "E&xit"
        Me.btnExitPermit.UseVisualStyleBackColor = True
        '
        'pnlmain
        '
        Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlmain.Controls.Add(Me.lblCompanyCode)
        Me.pnlmain.Controls.Add(Me.KryptonLabel7)
        Me.pnlmain.Controls.Add(Me.txtContractNo)
        Me.pnlmain.Controls.Add(Me.KryptonLabel1)
        Me.pnlmain.Controls.Add(Me.txtNoOfContainers)
        Me.pnlmain.Controls.Add(Me.KryptonLabel3)
        Me.pnlmain.Controls.Add(Me.txtDeclarationNo)
        Me.pnlmain.Controls.Add(Me.txtDetails)
        Me.pnlmain.Controls.Add(Me.KryptonLabel6)
        Me.pnlmain.Controls.Add(Me.KryptonLabel5)
        Me.pnlmain.Controls.Add(Me.cboStatus)
        Me.pnlmain.Controls.Add(Me.KryptonLabel4)
        Me.pnlmain.Controls.Add(Me.txtPermitNo)
        Me.pnlmain.Controls.Add(Me.KryptonLabel17)
        Me.pnlmain.Controls.Add(Me.KryptonLabel2)
        Me.pnlmain.Controls.Add(Me.dtpDateBooked)
        Me.pnlmain.Enabled = False
        Me.pnlmain.Location = New System.Drawing.Point(469, 12)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(584, 172)
        Me.pnlmain.TabIndex = 0
        '
        'lblCompanyCode
        '
        Me.lblCompanyCode.AutoSize = True
        Me.lblCompanyCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyCode.ForeColor = System.Drawing.Color.Red
        Me.lblCompanyCode.Location = New System.Drawing.Point(120, 6)
        Me.lblCompanyCode.Name = "lblCompanyCode"
        Me.lblCompanyCode.Size = New System.Drawing.Size(11, 16)
        Me.lblCompanyCode.TabIndex = 178
        Me.lblCompanyCode.Text = "."
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(14, 3)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel7.TabIndex = 177
        Me.KryptonLabel7.Values.Text = "Company Code:"
        '
        'txtContractNo
        '
        Me.txtContractNo.Location = New System.Drawing.Point(132, 130)
        Me.txtContractNo.Name = "txtContractNo"
        Me.txtContractNo.Size = New System.Drawing.Size(151, 20)
        Me.txtContractNo.TabIndex = 175
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(23, 130)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(108, 20)
        Me.KryptonLabel1.TabIndex = 176
        Me.KryptonLabel1.Values.Text = "Contract Number:"
        '
        'txtNoOfContainers
        '
        Me.txtNoOfContainers.Location = New System.Drawing.Point(132, 86)
        Me.txtNoOfContainers.Name = "txtNoOfContainers"
        Me.txtNoOfContainers.Size = New System.Drawing.Size(86, 20)
        Me.txtNoOfContainers.TabIndex = 174
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(20, 87)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(111, 20)
        Me.KryptonLabel3.TabIndex = 173
        Me.KryptonLabel3.Values.Text = "No. Of Containers:"
        '
        'txtDeclarationNo
        '
        Me.txtDeclarationNo.Location = New System.Drawing.Point(388, 45)
        Me.txtDeclarationNo.Name = "txtDeclarationNo"
        Me.txtDeclarationNo.Size = New System.Drawing.Size(151, 20)
        Me.txtDeclarationNo.TabIndex = 172
        '
        'txtDetails
        '
        Me.txtDetails.Location = New System.Drawing.Point(356, 130)
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(218, 29)
        Me.txtDetails.TabIndex = 10
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(301, 130)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel6.TabIndex = 168
        Me.KryptonLabel6.Values.Text = "Details:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(337, 86)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel5.TabIndex = 168
        Me.KryptonLabel5.Values.Text = "Status:"
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {"APPROVED", "PENDING", "RELEASED"})
        Me.cboStatus.Location = New System.Drawing.Point(388, 85)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(152, 21)
        Me.cboStatus.Sorted = True
        Me.cboStatus.TabIndex = 9
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(288, 6)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel4.TabIndex = 158
        Me.KryptonLabel4.Values.Text = "Permit Date:"
        '
        'txtPermitNo
        '
        Me.txtPermitNo.Location = New System.Drawing.Point(156, 46)
        Me.txtPermitNo.Name = "txtPermitNo"
        Me.txtPermitNo.Size = New System.Drawing.Size(116, 20)
        Me.txtPermitNo.TabIndex = 1
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(288, 46)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel17.TabIndex = 158
        Me.KryptonLabel17.Values.Text = "Declaration No.:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(13, 47)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(141, 20)
        Me.KryptonLabel2.TabIndex = 158
        Me.KryptonLabel2.Values.Text = "Agency Permit Number:"
        '
        'dtpDateBooked
        '
        Me.dtpDateBooked.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateBooked.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateBooked.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateBooked.Location = New System.Drawing.Point(378, 5)
        Me.dtpDateBooked.Name = "dtpDateBooked"
        Me.dtpDateBooked.Size = New System.Drawing.Size(151, 20)
        Me.dtpDateBooked.TabIndex = 8
        '
        'lblResultsPermit
        '
        Me.lblResultsPermit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultsPermit.ForeColor = System.Drawing.Color.Green
        Me.lblResultsPermit.Location = New System.Drawing.Point(902, 416)
        Me.lblResultsPermit.Name = "lblResultsPermit"
        Me.lblResultsPermit.Size = New System.Drawing.Size(153, 31)
        Me.lblResultsPermit.TabIndex = 120
        '
        'lblSaveResultsPermit
        '
        Me.lblSaveResultsPermit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSaveResultsPermit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResultsPermit.ForeColor = System.Drawing.Color.Green
        Me.lblSaveResultsPermit.Location = New System.Drawing.Point(747, 416)
        Me.lblSaveResultsPermit.Name = "lblSaveResultsPermit"
        Me.lblSaveResultsPermit.Size = New System.Drawing.Size(149, 31)
        Me.lblSaveResultsPermit.TabIndex = 121
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lvBookedContainers
        '
        Me.lvBookedContainers.CheckBoxes = True
        Me.lvBookedContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader4, Me.ColumnHeader1})
        Me.lvBookedContainers.ContextMenuStrip = Me.ctMenuBookedContainers
        Me.lvBookedContainers.FullRowSelect = True
        Me.lvBookedContainers.GridLines = True
        Me.lvBookedContainers.Location = New System.Drawing.Point(6, 18)
        Me.lvBookedContainers.Name = "lvBookedContainers"
        Me.lvBookedContainers.Size = New System.Drawing.Size(349, 258)
        Me.lvBookedContainers.TabIndex = 0
        Me.lvBookedContainers.UseCompatibleStateImageBehavior = False
        Me.lvBookedContainers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Yard Name"
        Me.ColumnHeader7.Width = 118
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Permit Container Nos:"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 130
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Container Permit"
        Me.ColumnHeader1.Width = 93
        '
        'ctMenuBookedContainers
        '
        Me.ctMenuBookedContainers.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ctMenuBookedContainers.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmuRemovePermitContainer, Me.ShortShippedContainerToolStripMenuItem})
        Me.ctMenuBookedContainers.Name = "ctMenuBookedContainers"
        Me.ctMenuBookedContainers.Size = New System.Drawing.Size(211, 48)
        '
        'cmuRemovePermitContainer
        '
        Me.cmuRemovePermitContainer.Name = "cmuRemovePermitContainer"
        Me.cmuRemovePermitContainer.Size = New System.Drawing.Size(210, 22)
        Me.cmuRemovePermitContainer.Text = "Remove Permit Container"
        '
        'ShortShippedContainerToolStripMenuItem
        '
        Me.ShortShippedContainerToolStripMenuItem.Name = "ShortShippedContainerToolStripMenuItem"
        Me.ShortShippedContainerToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.ShortShippedContainerToolStripMenuItem.Text = "Short Shipped Container"
        Me.ShortShippedContainerToolStripMenuItem.Visible = False
        '
        'lvYardContainers
        '
        Me.lvYardContainers.CheckBoxes = True
        Me.lvYardContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader5})
        Me.lvYardContainers.FullRowSelect = True
        Me.lvYardContainers.GridLines = True
        Me.lvYardContainers.Location = New System.Drawing.Point(10, 17)
        Me.lvYardContainers.Name = "lvYardContainers"
        Me.lvYardContainers.Size = New System.Drawing.Size(301, 259)
        Me.lvYardContainers.TabIndex = 0
        Me.lvYardContainers.UseCompatibleStateImageBehavior = False
        Me.lvYardContainers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Yard Name"
        Me.ColumnHeader6.Width = 154
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Container Numbers"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 138
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lvYardContainers)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(317, 294)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Booked Containers with no permits"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lnkRemoveContainerPermit)
        Me.GroupBox2.Controls.Add(Me.lnkContainerPermitTaken)
        Me.GroupBox2.Controls.Add(Me.lvBookedContainers)
        Me.GroupBox2.Location = New System.Drawing.Point(377, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(361, 303)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Permit Containers"
        '
        'lnkRemoveContainerPermit
        '
        Me.lnkRemoveContainerPermit.AutoSize = True
        Me.lnkRemoveContainerPermit.Location = New System.Drawing.Point(147, 282)
        Me.lnkRemoveContainerPermit.Name = "lnkRemoveContainerPermit"
        Me.lnkRemoveContainerPermit.Size = New System.Drawing.Size(127, 13)
        Me.lnkRemoveContainerPermit.TabIndex = 2
        Me.lnkRemoveContainerPermit.TabStop = True
        Me.lnkRemoveContainerPermit.Text = "Remove Container Permit"
        '
        'lnkContainerPermitTaken
        '
        Me.lnkContainerPermitTaken.AutoSize = True
        Me.lnkContainerPermitTaken.Location = New System.Drawing.Point(9, 282)
        Me.lnkContainerPermitTaken.Name = "lnkContainerPermitTaken"
        Me.lnkContainerPermitTaken.Size = New System.Drawing.Size(118, 13)
        Me.lnkContainerPermitTaken.TabIndex = 1
        Me.lnkContainerPermitTaken.TabStop = True
        Me.lnkContainerPermitTaken.Text = "Container Permit Taken"
        '
        'pnlContainers
        '
        Me.pnlContainers.Controls.Add(Me.btnRemoveContainer)
        Me.pnlContainers.Controls.Add(Me.btnAddPermitContainer)
        Me.pnlContainers.Controls.Add(Me.GroupBox2)
        Me.pnlContainers.Controls.Add(Me.GroupBox1)
        Me.pnlContainers.Location = New System.Drawing.Point(0, 235)
        Me.pnlContainers.Name = "pnlContainers"
        Me.pnlContainers.Size = New System.Drawing.Size(749, 311)
        Me.pnlContainers.TabIndex = 7
        Me.pnlContainers.Visible = False
        '
        'btnRemoveContainer
        '
        Me.btnRemoveContainer.Enabled = False
        Me.btnRemoveContainer.Location = New System.Drawing.Point(329, 161)
        Me.btnRemoveContainer.Name = "btnRemoveContainer"
        Me.btnRemoveContainer.Size = New System.Drawing.Size(44, 25)
        Me.btnRemoveContainer.TabIndex = 3
        Me.btnRemoveContainer.Values.Text = "<<"
        '
        'btnAddPermitContainer
        '
        Me.btnAddPermitContainer.Enabled = False
        Me.btnAddPermitContainer.Location = New System.Drawing.Point(327, 93)
        Me.btnAddPermitContainer.Name = "btnAddPermitContainer"
        Me.btnAddPermitContainer.Size = New System.Drawing.Size(44, 25)
        Me.btnAddPermitContainer.TabIndex = 1
        Me.btnAddPermitContainer.Values.Text = ">>"
        '
        'lnkYardContainers
        '
        Me.lnkYardContainers.AutoSize = True
        Me.lnkYardContainers.Location = New System.Drawing.Point(973, 488)
        Me.lnkYardContainers.Name = "lnkYardContainers"
        Me.lnkYardContainers.Size = New System.Drawing.Size(82, 13)
        Me.lnkYardContainers.TabIndex = 5
        Me.lnkYardContainers.TabStop = True
        Me.lnkYardContainers.Text = "Yard Containers"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(260, 11)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(189, 20)
        Me.txtSearch.TabIndex = 159
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(12, 12)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(256, 20)
        Me.KryptonLabel8.TabIndex = 160
        Me.KryptonLabel8.Values.Text = "Search by Permit Number or Company Code:"
        '
        'btnSearchPermit
        '
        Me.btnSearchPermit.Location = New System.Drawing.Point(377, 37)
        Me.btnSearchPermit.Name = "btnSearchPermit"
        Me.btnSearchPermit.Size = New System.Drawing.Size(86, 23)
        Me.btnSearchPermit.TabIndex = 161
        Me.btnSearchPermit.Text = "Search Permit"
        Me.btnSearchPermit.UseVisualStyleBackColor = True
        '
        'UIExportPermitContainers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1056, 550)
        Me.Controls.Add(Me.btnSearchPermit)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.KryptonLabel8)
        Me.Controls.Add(Me.pnlContainers)
        Me.Controls.Add(Me.lblResultsPermit)
        Me.Controls.Add(Me.lblSaveResultsPermit)
        Me.Controls.Add(Me.lnkYardContainers)
        Me.Controls.Add(Me.btnDeletePermit)
        Me.Controls.Add(Me.pnlmain)
        Me.Controls.Add(Me.btnAddPermit)
        Me.Controls.Add(Me.btnExitPermit)
        Me.Controls.Add(Me.lnkRefreshList)
        Me.Controls.Add(Me.lvResultsPermit)
        Me.Name = "UIExportPermitContainers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export Permit"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.pnlmain.ResumeLayout(False)
        Me.pnlmain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctMenuBookedContainers.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlContainers.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lvResultsPermit As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lnkRefreshList As System.Windows.Forms.LinkLabel
    Friend WithEvents btnAddPermit As System.Windows.Forms.Button
    Friend WithEvents btnDeletePermit As System.Windows.Forms.Button
    Friend WithEvents btnExitPermit As System.Windows.Forms.Button
    Friend WithEvents pnlmain As System.Windows.Forms.Panel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtPermitNo As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpDateBooked As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblResultsPermit As System.Windows.Forms.Label
    Friend WithEvents lblSaveResultsPermit As System.Windows.Forms.Label
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    Friend WithEvents page_reload As System.Windows.Forms.Timer
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtDetails As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvBookedContainers As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlContainers As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lvYardContainers As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAddPermitContainer As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ctMenuBookedContainers As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmuRemovePermitContainer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortShippedContainerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lnkYardContainers As System.Windows.Forms.LinkLabel
    Friend WithEvents txtNoOfContainers As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDeclarationNo As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtContractNo As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblCompanyCode As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnSearchPermit As System.Windows.Forms.Button
    Friend WithEvents DeclarationNo As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnRemoveContainer As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmuPrintContainers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lnkRemoveContainerPermit As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkContainerPermitTaken As System.Windows.Forms.LinkLabel
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
End Class
