<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddItems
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
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.btnAddCategory = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnVehicleDetails = New Stimulsoft.Controls.StiButton()
        Me.cboItems = New Stimulsoft.Controls.StiComboBox()
        Me.cboCategories = New Stimulsoft.Controls.StiComboBox()
        Me.pnlCategory = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.nudQuantity = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.lblPackageId = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblItemID = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.lvItems = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnLoadExcel = New System.Windows.Forms.Button()
        Me.pnlMain.SuspendLayout()
        Me.pnlCategory.SuspendLayout()
        CType(Me.nudQuantity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.txtDescription)
        Me.pnlMain.Controls.Add(Me.btnAddCategory)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.btnVehicleDetails)
        Me.pnlMain.Controls.Add(Me.cboItems)
        Me.pnlMain.Controls.Add(Me.cboCategories)
        Me.pnlMain.Controls.Add(Me.pnlCategory)
        Me.pnlMain.Controls.Add(Me.nudQuantity)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(3, 220)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(583, 204)
        Me.pnlMain.TabIndex = 0
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(151, 42)
        Me.txtDescription.MaxLength = 500
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(416, 121)
        Me.txtDescription.TabIndex = 2
        '
        'btnAddCategory
        '
        Me.btnAddCategory.Location = New System.Drawing.Point(366, 11)
        Me.btnAddCategory.Name = "btnAddCategory"
        Me.btnAddCategory.Size = New System.Drawing.Size(28, 23)
        Me.btnAddCategory.TabIndex = 92
        Me.btnAddCategory.Text = "+"
        Me.btnAddCategory.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(2, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(143, 14)
        Me.Label11.TabIndex = 85
        Me.Label11.Text = "Item Category / Composition:"
        '
        'btnVehicleDetails
        '
        Me.btnVehicleDetails.BackColor = System.Drawing.Color.Transparent
        Me.btnVehicleDetails.Enabled = False
        Me.btnVehicleDetails.Image = Nothing
        Me.btnVehicleDetails.Location = New System.Drawing.Point(465, 9)
        Me.btnVehicleDetails.Name = "btnVehicleDetails"
        Me.btnVehicleDetails.Size = New System.Drawing.Size(93, 29)
        Me.btnVehicleDetails.TabIndex = 91
        Me.btnVehicleDetails.Text = "&Vehicle Details"
        Me.btnVehicleDetails.UseVisualStyleBackColor = True
        '
        'cboItems
        '
        Me.cboItems.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboItems.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboItems.FormattingEnabled = True
        Me.cboItems.Location = New System.Drawing.Point(447, 58)
        Me.cboItems.Name = "cboItems"
        Me.cboItems.Size = New System.Drawing.Size(120, 21)
        Me.cboItems.Sorted = True
        Me.cboItems.TabIndex = 1
        Me.cboItems.Visible = False
        '
        'cboCategories
        '
        Me.cboCategories.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategories.FormattingEnabled = True
        Me.cboCategories.Location = New System.Drawing.Point(151, 13)
        Me.cboCategories.Name = "cboCategories"
        Me.cboCategories.Size = New System.Drawing.Size(204, 21)
        Me.cboCategories.TabIndex = 1
        '
        'pnlCategory
        '
        Me.pnlCategory.Controls.Add(Me.Label23)
        Me.pnlCategory.Controls.Add(Me.lblCategory)
        Me.pnlCategory.Location = New System.Drawing.Point(323, 178)
        Me.pnlCategory.Name = "pnlCategory"
        Me.pnlCategory.Size = New System.Drawing.Size(254, 22)
        Me.pnlCategory.TabIndex = 65
        Me.pnlCategory.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(4, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(102, 14)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "Curr. Item Category:"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.ForeColor = System.Drawing.Color.Red
        Me.lblCategory.Location = New System.Drawing.Point(117, 3)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(39, 14)
        Me.lblCategory.TabIndex = 0
        Me.lblCategory.Text = "Label1"
        '
        'nudQuantity
        '
        Me.nudQuantity.Location = New System.Drawing.Point(151, 181)
        Me.nudQuantity.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudQuantity.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudQuantity.Name = "nudQuantity"
        Me.nudQuantity.Size = New System.Drawing.Size(86, 20)
        Me.nudQuantity.TabIndex = 3
        Me.nudQuantity.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(404, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 14)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Name:"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(18, 181)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 14)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Item Quantity in Package:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(59, 42)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 14)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "Item Description:"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(7, 431)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(89, 31)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Nothing
        Me.btnExit.Location = New System.Drawing.Point(203, 430)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 31)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblPackageId
        '
        Me.lblPackageId.AutoSize = True
        Me.lblPackageId.Location = New System.Drawing.Point(80, 10)
        Me.lblPackageId.Name = "lblPackageId"
        Me.lblPackageId.Size = New System.Drawing.Size(32, 14)
        Me.lblPackageId.TabIndex = 83
        Me.lblPackageId.Text = "pkgid"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "Package ID:"
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(28, 10)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(261, 14)
        Me.lblSaveResults.TabIndex = 84
        '
        'worker
        '
        '
        'lblItemID
        '
        Me.lblItemID.AutoSize = True
        Me.lblItemID.Location = New System.Drawing.Point(192, 10)
        Me.lblItemID.Name = "lblItemID"
        Me.lblItemID.Size = New System.Drawing.Size(39, 14)
        Me.lblItemID.TabIndex = 85
        Me.lblItemID.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(142, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 14)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Item ID:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblPackageId)
        Me.Panel1.Controls.Add(Me.lblItemID)
        Me.Panel1.Location = New System.Drawing.Point(305, 431)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(105, 32)
        Me.Panel1.TabIndex = 87
        Me.Panel1.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(593, 38)
        Me.KryptonPanel1.TabIndex = 88
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(109, 430)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 31)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'lvItems
        '
        Me.lvItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lvItems.FullRowSelect = True
        Me.lvItems.GridLines = True
        Me.lvItems.Location = New System.Drawing.Point(3, 44)
        Me.lvItems.MultiSelect = False
        Me.lvItems.Name = "lvItems"
        Me.lvItems.Size = New System.Drawing.Size(578, 170)
        Me.lvItems.TabIndex = 4
        Me.lvItems.UseCompatibleStateImageBehavior = False
        Me.lvItems.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Category"
        Me.ColumnHeader8.Width = 141
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Description"
        Me.ColumnHeader6.Width = 345
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Qty"
        Me.ColumnHeader7.Width = 75
        '
        'btnLoadExcel
        '
        Me.btnLoadExcel.Location = New System.Drawing.Point(423, 430)
        Me.btnLoadExcel.Name = "btnLoadExcel"
        Me.btnLoadExcel.Size = New System.Drawing.Size(145, 35)
        Me.btnLoadExcel.TabIndex = 92
        Me.btnLoadExcel.Text = "Load From MsExcel"
        Me.btnLoadExcel.UseVisualStyleBackColor = True
        '
        'AddItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(593, 476)
        Me.Controls.Add(Me.btnLoadExcel)
        Me.Controls.Add(Me.lvItems)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddItems"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Package Items"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlCategory.ResumeLayout(False)
        Me.pnlCategory.PerformLayout()
        CType(Me.nudQuantity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents nudQuantity As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPackageId As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblItemID As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlCategory As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboCategories As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents lvItems As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnVehicleDetails As Stimulsoft.Controls.StiButton
    Friend WithEvents cboItems As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnLoadExcel As System.Windows.Forms.Button
    Friend WithEvents btnAddCategory As System.Windows.Forms.Button
End Class
