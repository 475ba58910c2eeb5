<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddEditTracking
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.cbotrackevents = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpEventDate = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtEventStatus = New System.Windows.Forms.TextBox()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.pnlEntities = New System.Windows.Forms.Panel()
        Me.lnkMasterReset = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblMasterID = New System.Windows.Forms.Label()
        Me.lvMasterTrack = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.label = New System.Windows.Forms.Label()
        Me.lblOHseId = New System.Windows.Forms.Label()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblHseBL = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlEntities.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "House Bill of Lading:"
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Nothing
        Me.btnExit.Location = New System.Drawing.Point(333, 386)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(68, 29)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.GroupBox1)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(7, 302)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(320, 166)
        Me.pnlMain.TabIndex = 75
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDetails)
        Me.GroupBox1.Controls.Add(Me.cbotrackevents)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.dtpEventDate)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtEventStatus)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(308, 161)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tracking Details"
        '
        'txtDetails
        '
        Me.txtDetails.Location = New System.Drawing.Point(102, 81)
        Me.txtDetails.MaxLength = 100
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDetails.Size = New System.Drawing.Size(200, 41)
        Me.txtDetails.TabIndex = 3
        '
        'cbotrackevents
        '
        Me.cbotrackevents.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbotrackevents.FormattingEnabled = True
        Me.cbotrackevents.Location = New System.Drawing.Point(102, 20)
        Me.cbotrackevents.Name = "cbotrackevents"
        Me.cbotrackevents.Size = New System.Drawing.Size(200, 22)
        Me.cbotrackevents.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(3, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Status/Number:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(47, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 15)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Details:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(56, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 15)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "Event:"
        '
        'dtpEventDate
        '
        Me.dtpEventDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpEventDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEventDate.Location = New System.Drawing.Point(102, 131)
        Me.dtpEventDate.Name = "dtpEventDate"
        Me.dtpEventDate.Size = New System.Drawing.Size(200, 21)
        Me.dtpEventDate.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(60, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 15)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Date:"
        '
        'txtEventStatus
        '
        Me.txtEventStatus.Location = New System.Drawing.Point(102, 51)
        Me.txtEventStatus.MaxLength = 70
        Me.txtEventStatus.Name = "txtEventStatus"
        Me.txtEventStatus.Size = New System.Drawing.Size(200, 21)
        Me.txtEventStatus.TabIndex = 1
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(333, 304)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(68, 29)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(333, 345)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(68, 29)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(333, 422)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(77, 41)
        Me.lblSaveResults.TabIndex = 76
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(264, 471)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(30, 15)
        Me.lblId.TabIndex = 77
        Me.lblId.Text = "lblId"
        Me.lblId.Visible = False
        '
        'pnlEntities
        '
        Me.pnlEntities.BackColor = System.Drawing.Color.White
        Me.pnlEntities.Controls.Add(Me.lnkMasterReset)
        Me.pnlEntities.Controls.Add(Me.lblMasterID)
        Me.pnlEntities.Controls.Add(Me.lvMasterTrack)
        Me.pnlEntities.Controls.Add(Me.KryptonLabel2)
        Me.pnlEntities.Controls.Add(Me.KryptonLabel1)
        Me.pnlEntities.Controls.Add(Me.lvResults)
        Me.pnlEntities.Location = New System.Drawing.Point(7, 41)
        Me.pnlEntities.Name = "pnlEntities"
        Me.pnlEntities.Size = New System.Drawing.Size(403, 255)
        Me.pnlEntities.TabIndex = 74
        '
        'lnkMasterReset
        '
        Me.lnkMasterReset.Location = New System.Drawing.Point(352, 4)
        Me.lnkMasterReset.Name = "lnkMasterReset"
        Me.lnkMasterReset.Size = New System.Drawing.Size(38, 19)
        Me.lnkMasterReset.TabIndex = 4
        Me.lnkMasterReset.Values.Text = "Reset"
        '
        'lblMasterID
        '
        Me.lblMasterID.AutoSize = True
        Me.lblMasterID.Location = New System.Drawing.Point(271, 6)
        Me.lblMasterID.Name = "lblMasterID"
        Me.lblMasterID.Size = New System.Drawing.Size(14, 15)
        Me.lblMasterID.TabIndex = 3
        Me.lblMasterID.Text = "0"
        Me.lblMasterID.Visible = False
        '
        'lvMasterTrack
        '
        Me.lvMasterTrack.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvMasterTrack.Location = New System.Drawing.Point(6, 26)
        Me.lvMasterTrack.Name = "lvMasterTrack"
        Me.lvMasterTrack.Size = New System.Drawing.Size(391, 86)
        Me.lvMasterTrack.TabIndex = 2
        Me.lvMasterTrack.UseCompatibleStateImageBehavior = False
        Me.lvMasterTrack.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Status"
        Me.ColumnHeader4.Width = 165
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Date"
        Me.ColumnHeader5.Width = 119
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 120)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(63, 19)
        Me.KryptonLabel2.TabIndex = 1
        Me.KryptonLabel2.Values.Text = "Job Status"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(6, 4)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(155, 19)
        Me.KryptonLabel1.TabIndex = 1
        Me.KryptonLabel1.Values.Text = "Master Consolidation Status"
        '
        'lvResults
        '
        Me.lvResults.BackColor = System.Drawing.Color.White
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(6, 141)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(391, 107)
        Me.lvResults.TabIndex = 0
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Event Name"
        Me.ColumnHeader1.Width = 141
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Status/Number"
        Me.ColumnHeader2.Width = 123
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Date"
        Me.ColumnHeader3.Width = 131
        '
        'label
        '
        Me.label.AutoSize = True
        Me.label.Location = New System.Drawing.Point(11, 475)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(84, 15)
        Me.label.TabIndex = 78
        Me.label.Text = "Ocean Hse ID"
        Me.label.Visible = False
        '
        'lblOHseId
        '
        Me.lblOHseId.AutoSize = True
        Me.lblOHseId.Location = New System.Drawing.Point(104, 475)
        Me.lblOHseId.Name = "lblOHseId"
        Me.lblOHseId.Size = New System.Drawing.Size(14, 15)
        Me.lblOHseId.TabIndex = 79
        Me.lblOHseId.Text = "0"
        Me.lblOHseId.Visible = False
        '
        'Worker
        '
        Me.Worker.Interval = 2500
        '
        'lblHseBL
        '
        Me.lblHseBL.BackColor = System.Drawing.Color.Transparent
        Me.lblHseBL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHseBL.ForeColor = System.Drawing.Color.Navy
        Me.lblHseBL.Location = New System.Drawing.Point(143, 13)
        Me.lblHseBL.Name = "lblHseBL"
        Me.lblHseBL.Size = New System.Drawing.Size(195, 16)
        Me.lblHseBL.TabIndex = 4
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.lblHseBL)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(416, 35)
        Me.KryptonPanel1.TabIndex = 80
        '
        'AddEditTracking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(416, 508)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblOHseId)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.label)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.pnlEntities)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddEditTracking"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tracking Details"
        Me.pnlMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlEntities.ResumeLayout(False)
        Me.pnlEntities.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents cbotrackevents As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtEventStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents pnlEntities As System.Windows.Forms.Panel
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents dtpEventDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents lblOHseId As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDetails As System.Windows.Forms.TextBox
    Friend WithEvents Worker As System.Windows.Forms.Timer
    Friend WithEvents lblHseBL As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvMasterTrack As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblMasterID As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkMasterReset As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
End Class
