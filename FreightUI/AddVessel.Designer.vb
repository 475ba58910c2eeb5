<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddVessel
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
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSearcher = New System.Windows.Forms.TextBox()
        Me.btnLoadAll = New Stimulsoft.Controls.StiToolButton()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl_txtname = New System.Windows.Forms.Label()
        Me.cboShippingLine = New Stimulsoft.Controls.StiComboBox()
        Me.lbl_cboShippingLine = New System.Windows.Forms.Label()
        Me.txtCallSign = New System.Windows.Forms.TextBox()
        Me.lbl_txtCallSign = New System.Windows.Forms.Label()
        Me.txtHomePort = New System.Windows.Forms.TextBox()
        Me.lbl_txtHomePort = New System.Windows.Forms.Label()
        Me.txtVesselType = New System.Windows.Forms.TextBox()
        Me.lbl_txtVesselType = New System.Windows.Forms.Label()
        Me.txtOwner = New System.Windows.Forms.TextBox()
        Me.lbl_txtOwner = New System.Windows.Forms.Label()
        Me.txtISPSLevel = New System.Windows.Forms.TextBox()
        Me.lbl_txtISPSLevel = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.pnlCommands = New System.Windows.Forms.Panel()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlCommands.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Location = New System.Drawing.Point(12, 9)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(250, 19)
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(270, 9)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(478, 19)
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(758, 35)
        Me.KryptonPanel1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Search"
        '
        'txtSearcher
        '
        Me.txtSearcher.Location = New System.Drawing.Point(60, 45)
        Me.txtSearcher.Name = "txtSearcher"
        Me.txtSearcher.Size = New System.Drawing.Size(270, 20)
        Me.txtSearcher.TabIndex = 1
        '
        'btnLoadAll
        '
        Me.btnLoadAll.ForeColor = System.Drawing.Color.Blue
        Me.btnLoadAll.Location = New System.Drawing.Point(345, 44)
        Me.btnLoadAll.Name = "btnLoadAll"
        Me.btnLoadAll.Size = New System.Drawing.Size(87, 22)
        Me.btnLoadAll.TabIndex = 2
        Me.btnLoadAll.Text = "Search"
        Me.btnLoadAll.UseVisualStyleBackColor = True
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Vessel"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Shipping Line"
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Call Sign"
        Me.ColumnHeader3.Width = 80
        '
        'lvResults
        '
        Me.lvResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvResults.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 75)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(420, 260)
        Me.lvResults.TabIndex = 3
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'lbl_txtname
        '
        Me.lbl_txtname.Location = New System.Drawing.Point(3, 11)
        Me.lbl_txtname.Name = "lbl_txtname"
        Me.lbl_txtname.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtname.Text = "Vessel Name:"
        Me.lbl_txtname.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(120, 8)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(170, 20)
        Me.txtname.TabIndex = 0
        '
        'lbl_cboShippingLine
        '
        Me.lbl_cboShippingLine.Location = New System.Drawing.Point(3, 38)
        Me.lbl_cboShippingLine.Name = "lbl_cboShippingLine"
        Me.lbl_cboShippingLine.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboShippingLine.Text = "Shipping Line:"
        Me.lbl_cboShippingLine.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboShippingLine
        '
        Me.cboShippingLine.Location = New System.Drawing.Point(120, 35)
        Me.cboShippingLine.Name = "cboShippingLine"
        Me.cboShippingLine.Size = New System.Drawing.Size(170, 20)
        Me.cboShippingLine.TabIndex = 1
        Me.cboShippingLine.FormattingEnabled = True
        Me.cboShippingLine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lbl_txtCallSign
        '
        Me.lbl_txtCallSign.Location = New System.Drawing.Point(3, 65)
        Me.lbl_txtCallSign.Name = "lbl_txtCallSign"
        Me.lbl_txtCallSign.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtCallSign.Text = "Call Sign:"
        Me.lbl_txtCallSign.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCallSign
        '
        Me.txtCallSign.Location = New System.Drawing.Point(120, 62)
        Me.txtCallSign.Name = "txtCallSign"
        Me.txtCallSign.Size = New System.Drawing.Size(170, 20)
        Me.txtCallSign.TabIndex = 2
        '
        'lbl_txtHomePort
        '
        Me.lbl_txtHomePort.Location = New System.Drawing.Point(3, 92)
        Me.lbl_txtHomePort.Name = "lbl_txtHomePort"
        Me.lbl_txtHomePort.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtHomePort.Text = "Home Port:"
        Me.lbl_txtHomePort.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtHomePort
        '
        Me.txtHomePort.Location = New System.Drawing.Point(120, 89)
        Me.txtHomePort.Name = "txtHomePort"
        Me.txtHomePort.Size = New System.Drawing.Size(170, 20)
        Me.txtHomePort.TabIndex = 3
        '
        'lbl_txtVesselType
        '
        Me.lbl_txtVesselType.Location = New System.Drawing.Point(3, 119)
        Me.lbl_txtVesselType.Name = "lbl_txtVesselType"
        Me.lbl_txtVesselType.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtVesselType.Text = "Vessel Type:"
        Me.lbl_txtVesselType.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVesselType
        '
        Me.txtVesselType.Location = New System.Drawing.Point(120, 116)
        Me.txtVesselType.Name = "txtVesselType"
        Me.txtVesselType.Size = New System.Drawing.Size(170, 20)
        Me.txtVesselType.TabIndex = 4
        '
        'lbl_txtOwner
        '
        Me.lbl_txtOwner.Location = New System.Drawing.Point(3, 146)
        Me.lbl_txtOwner.Name = "lbl_txtOwner"
        Me.lbl_txtOwner.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtOwner.Text = "Owner:"
        Me.lbl_txtOwner.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOwner
        '
        Me.txtOwner.Location = New System.Drawing.Point(120, 143)
        Me.txtOwner.Name = "txtOwner"
        Me.txtOwner.Size = New System.Drawing.Size(170, 20)
        Me.txtOwner.TabIndex = 5
        '
        'lbl_txtISPSLevel
        '
        Me.lbl_txtISPSLevel.Location = New System.Drawing.Point(3, 173)
        Me.lbl_txtISPSLevel.Name = "lbl_txtISPSLevel"
        Me.lbl_txtISPSLevel.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtISPSLevel.Text = "ISPS Level:"
        Me.lbl_txtISPSLevel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtISPSLevel
        '
        Me.txtISPSLevel.Location = New System.Drawing.Point(120, 170)
        Me.txtISPSLevel.Name = "txtISPSLevel"
        Me.txtISPSLevel.Size = New System.Drawing.Size(170, 20)
        Me.txtISPSLevel.TabIndex = 6
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(3, 181)
        Me.lblId.Name = "lblId"
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lbl_txtname)
        Me.pnlMain.Controls.Add(Me.txtname)
        Me.pnlMain.Controls.Add(Me.lbl_cboShippingLine)
        Me.pnlMain.Controls.Add(Me.cboShippingLine)
        Me.pnlMain.Controls.Add(Me.lbl_txtCallSign)
        Me.pnlMain.Controls.Add(Me.txtCallSign)
        Me.pnlMain.Controls.Add(Me.lbl_txtHomePort)
        Me.pnlMain.Controls.Add(Me.txtHomePort)
        Me.pnlMain.Controls.Add(Me.lbl_txtVesselType)
        Me.pnlMain.Controls.Add(Me.txtVesselType)
        Me.pnlMain.Controls.Add(Me.lbl_txtOwner)
        Me.pnlMain.Controls.Add(Me.txtOwner)
        Me.pnlMain.Controls.Add(Me.lbl_txtISPSLevel)
        Me.pnlMain.Controls.Add(Me.txtISPSLevel)
        Me.pnlMain.Controls.Add(Me.lblId)
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(444, 45)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(300, 201)
        Me.pnlMain.TabIndex = 10
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(45, 4)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 28)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(130, 4)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 28)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Enabled = False
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(215, 4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 28)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlCommands
        '
        Me.pnlCommands.Controls.Add(Me.btnAdd)
        Me.pnlCommands.Controls.Add(Me.btnDelete)
        Me.pnlCommands.Controls.Add(Me.btnExit)
        Me.pnlCommands.Location = New System.Drawing.Point(444, 254)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(300, 36)
        Me.pnlCommands.TabIndex = 11
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'AddVessel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(758, 377)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnLoadAll)
        Me.Controls.Add(Me.txtSearcher)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AddVessel"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vessels / Flights / Trucks"
        Me.KryptonPanel1.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlCommands.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSearcher As System.Windows.Forms.TextBox
    Friend WithEvents btnLoadAll As Stimulsoft.Controls.StiToolButton
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtname As System.Windows.Forms.Label
    Friend WithEvents cboShippingLine As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbl_cboShippingLine As System.Windows.Forms.Label
    Friend WithEvents txtCallSign As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtCallSign As System.Windows.Forms.Label
    Friend WithEvents txtHomePort As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtHomePort As System.Windows.Forms.Label
    Friend WithEvents txtVesselType As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtVesselType As System.Windows.Forms.Label
    Friend WithEvents txtOwner As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtOwner As System.Windows.Forms.Label
    Friend WithEvents txtISPSLevel As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtISPSLevel As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
