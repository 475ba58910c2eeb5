<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewEntry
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
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.txtBillLading = New System.Windows.Forms.TextBox()
        Me.lbl_txtBillLading = New System.Windows.Forms.Label()
        Me.cboDirection = New System.Windows.Forms.ComboBox()
        Me.lbl_cboDirection = New System.Windows.Forms.Label()
        Me.cboJobType = New System.Windows.Forms.ComboBox()
        Me.lbl_cboJobType = New System.Windows.Forms.Label()
        Me.cboConsignee = New Stimulsoft.Controls.StiComboBox()
        Me.lbl_cboConsignee = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.lbl_txtDescription = New System.Windows.Forms.Label()
        Me.cboPackageType = New Stimulsoft.Controls.StiComboBox()
        Me.lbl_cboPackageType = New System.Windows.Forms.Label()
        Me.nudNoOfPkgs = New System.Windows.Forms.NumericUpDown()
        Me.lbl_nudNoOfPkgs = New System.Windows.Forms.Label()
        Me.txtClientBLReference = New System.Windows.Forms.TextBox()
        Me.lbl_txtClientBLReference = New System.Windows.Forms.Label()
        Me.txtJobNumber = New System.Windows.Forms.TextBox()
        Me.lbl_txtJobNumber = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.pnlCommands = New System.Windows.Forms.Panel()
        Me.btnSave = New System.Windows.Forms.Button()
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
        Me.lblSaveResults.Size = New System.Drawing.Size(508, 19)
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(788, 35)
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
        Me.txtSearcher.Size = New System.Drawing.Size(300, 20)
        Me.txtSearcher.TabIndex = 1
        '
        'btnLoadAll
        '
        Me.btnLoadAll.ForeColor = System.Drawing.Color.Blue
        Me.btnLoadAll.Location = New System.Drawing.Point(375, 44)
        Me.btnLoadAll.Name = "btnLoadAll"
        Me.btnLoadAll.Size = New System.Drawing.Size(87, 22)
        Me.btnLoadAll.TabIndex = 2
        Me.btnLoadAll.Text = "Search"
        Me.btnLoadAll.UseVisualStyleBackColor = True
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Bill of Lading"
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Job Number"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Direction"
        Me.ColumnHeader3.Width = 70
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Consignee"
        Me.ColumnHeader4.Width = 150
        '
        'lvResults
        '
        Me.lvResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 75)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(450, 265)
        Me.lvResults.TabIndex = 3
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'lbl_txtBillLading
        '
        Me.lbl_txtBillLading.Location = New System.Drawing.Point(3, 11)
        Me.lbl_txtBillLading.Name = "lbl_txtBillLading"
        Me.lbl_txtBillLading.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtBillLading.Text = "Bill of Lading:"
        Me.lbl_txtBillLading.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBillLading
        '
        Me.txtBillLading.Location = New System.Drawing.Point(120, 8)
        Me.txtBillLading.Name = "txtBillLading"
        Me.txtBillLading.Size = New System.Drawing.Size(170, 20)
        Me.txtBillLading.TabIndex = 0
        '
        'lbl_cboDirection
        '
        Me.lbl_cboDirection.Location = New System.Drawing.Point(3, 38)
        Me.lbl_cboDirection.Name = "lbl_cboDirection"
        Me.lbl_cboDirection.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboDirection.Text = "Direction:"
        Me.lbl_cboDirection.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboDirection
        '
        Me.cboDirection.Location = New System.Drawing.Point(120, 35)
        Me.cboDirection.Name = "cboDirection"
        Me.cboDirection.Size = New System.Drawing.Size(170, 20)
        Me.cboDirection.TabIndex = 1
        Me.cboDirection.FormattingEnabled = True
        Me.cboDirection.Items.AddRange(New Object() {"Import", "Export"})
        '
        'lbl_cboJobType
        '
        Me.lbl_cboJobType.Location = New System.Drawing.Point(3, 65)
        Me.lbl_cboJobType.Name = "lbl_cboJobType"
        Me.lbl_cboJobType.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboJobType.Text = "Job Type:"
        Me.lbl_cboJobType.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboJobType
        '
        Me.cboJobType.Location = New System.Drawing.Point(120, 62)
        Me.cboJobType.Name = "cboJobType"
        Me.cboJobType.Size = New System.Drawing.Size(170, 20)
        Me.cboJobType.TabIndex = 2
        Me.cboJobType.FormattingEnabled = True
        Me.cboJobType.Items.AddRange(New Object() {"CONSOLIDATION", "FULL CONTAINER", "FREE HAND SHIPMENT", "AIR WAYBILL", "WAYBILL", "WAREHOUSE", "PICKUP", "FREIGHT"})
        '
        'lbl_cboConsignee
        '
        Me.lbl_cboConsignee.Location = New System.Drawing.Point(3, 92)
        Me.lbl_cboConsignee.Name = "lbl_cboConsignee"
        Me.lbl_cboConsignee.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboConsignee.Text = "Consignee:"
        Me.lbl_cboConsignee.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboConsignee
        '
        Me.cboConsignee.Location = New System.Drawing.Point(120, 89)
        Me.cboConsignee.Name = "cboConsignee"
        Me.cboConsignee.Size = New System.Drawing.Size(170, 20)
        Me.cboConsignee.TabIndex = 3
        Me.cboConsignee.FormattingEnabled = True
        Me.cboConsignee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lbl_txtDescription
        '
        Me.lbl_txtDescription.Location = New System.Drawing.Point(3, 119)
        Me.lbl_txtDescription.Name = "lbl_txtDescription"
        Me.lbl_txtDescription.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtDescription.Text = "Description:"
        Me.lbl_txtDescription.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(120, 116)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(170, 20)
        Me.txtDescription.TabIndex = 4
        '
        'lbl_cboPackageType
        '
        Me.lbl_cboPackageType.Location = New System.Drawing.Point(3, 146)
        Me.lbl_cboPackageType.Name = "lbl_cboPackageType"
        Me.lbl_cboPackageType.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboPackageType.Text = "Package Type:"
        Me.lbl_cboPackageType.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboPackageType
        '
        Me.cboPackageType.Location = New System.Drawing.Point(120, 143)
        Me.cboPackageType.Name = "cboPackageType"
        Me.cboPackageType.Size = New System.Drawing.Size(170, 20)
        Me.cboPackageType.TabIndex = 5
        Me.cboPackageType.FormattingEnabled = True
        '
        'lbl_nudNoOfPkgs
        '
        Me.lbl_nudNoOfPkgs.Location = New System.Drawing.Point(3, 173)
        Me.lbl_nudNoOfPkgs.Name = "lbl_nudNoOfPkgs"
        Me.lbl_nudNoOfPkgs.Size = New System.Drawing.Size(114, 15)
        Me.lbl_nudNoOfPkgs.Text = "No. of Packages:"
        Me.lbl_nudNoOfPkgs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nudNoOfPkgs
        '
        Me.nudNoOfPkgs.Location = New System.Drawing.Point(120, 170)
        Me.nudNoOfPkgs.Name = "nudNoOfPkgs"
        Me.nudNoOfPkgs.Size = New System.Drawing.Size(170, 20)
        Me.nudNoOfPkgs.TabIndex = 6
        Me.nudNoOfPkgs.DecimalPlaces = 2
        Me.nudNoOfPkgs.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        '
        'lbl_txtClientBLReference
        '
        Me.lbl_txtClientBLReference.Location = New System.Drawing.Point(3, 200)
        Me.lbl_txtClientBLReference.Name = "lbl_txtClientBLReference"
        Me.lbl_txtClientBLReference.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtClientBLReference.Text = "Client Reference:"
        Me.lbl_txtClientBLReference.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtClientBLReference
        '
        Me.txtClientBLReference.Location = New System.Drawing.Point(120, 197)
        Me.txtClientBLReference.Name = "txtClientBLReference"
        Me.txtClientBLReference.Size = New System.Drawing.Size(170, 20)
        Me.txtClientBLReference.TabIndex = 7
        '
        'lbl_txtJobNumber
        '
        Me.lbl_txtJobNumber.Location = New System.Drawing.Point(3, 227)
        Me.lbl_txtJobNumber.Name = "lbl_txtJobNumber"
        Me.lbl_txtJobNumber.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtJobNumber.Text = "Job Number:"
        Me.lbl_txtJobNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtJobNumber
        '
        Me.txtJobNumber.Location = New System.Drawing.Point(120, 224)
        Me.txtJobNumber.Name = "txtJobNumber"
        Me.txtJobNumber.Size = New System.Drawing.Size(170, 20)
        Me.txtJobNumber.TabIndex = 8
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(3, 235)
        Me.lblId.Name = "lblId"
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lbl_txtBillLading)
        Me.pnlMain.Controls.Add(Me.txtBillLading)
        Me.pnlMain.Controls.Add(Me.lbl_cboDirection)
        Me.pnlMain.Controls.Add(Me.cboDirection)
        Me.pnlMain.Controls.Add(Me.lbl_cboJobType)
        Me.pnlMain.Controls.Add(Me.cboJobType)
        Me.pnlMain.Controls.Add(Me.lbl_cboConsignee)
        Me.pnlMain.Controls.Add(Me.cboConsignee)
        Me.pnlMain.Controls.Add(Me.lbl_txtDescription)
        Me.pnlMain.Controls.Add(Me.txtDescription)
        Me.pnlMain.Controls.Add(Me.lbl_cboPackageType)
        Me.pnlMain.Controls.Add(Me.cboPackageType)
        Me.pnlMain.Controls.Add(Me.lbl_nudNoOfPkgs)
        Me.pnlMain.Controls.Add(Me.nudNoOfPkgs)
        Me.pnlMain.Controls.Add(Me.lbl_txtClientBLReference)
        Me.pnlMain.Controls.Add(Me.txtClientBLReference)
        Me.pnlMain.Controls.Add(Me.lbl_txtJobNumber)
        Me.pnlMain.Controls.Add(Me.txtJobNumber)
        Me.pnlMain.Controls.Add(Me.lblId)
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Enabled = True
        Me.pnlMain.Location = New System.Drawing.Point(474, 45)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(300, 255)
        Me.pnlMain.TabIndex = 10
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(130, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 28)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(215, 4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 28)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlCommands
        '
        Me.pnlCommands.Controls.Add(Me.btnSave)
        Me.pnlCommands.Controls.Add(Me.btnExit)
        Me.pnlCommands.Location = New System.Drawing.Point(474, 308)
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
        'NewEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(788, 382)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnLoadAll)
        Me.Controls.Add(Me.txtSearcher)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "NewEntry"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quick Entry - New BL / Job"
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
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents txtBillLading As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtBillLading As System.Windows.Forms.Label
    Friend WithEvents cboDirection As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_cboDirection As System.Windows.Forms.Label
    Friend WithEvents cboJobType As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_cboJobType As System.Windows.Forms.Label
    Friend WithEvents cboConsignee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbl_cboConsignee As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtDescription As System.Windows.Forms.Label
    Friend WithEvents cboPackageType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbl_cboPackageType As System.Windows.Forms.Label
    Friend WithEvents nudNoOfPkgs As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_nudNoOfPkgs As System.Windows.Forms.Label
    Friend WithEvents txtClientBLReference As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtClientBLReference As System.Windows.Forms.Label
    Friend WithEvents txtJobNumber As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtJobNumber As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
