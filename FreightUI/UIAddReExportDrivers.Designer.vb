<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAddReExportDrivers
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTotalQuantity = New System.Windows.Forms.Label()
        Me.lvDrivers = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cboDrivers = New Stimulsoft.Controls.StiComboBox()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlPlus = New System.Windows.Forms.Panel()
        Me.lblPlus = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nudNoDrivers = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxDivideEqually = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblQtyLeft = New System.Windows.Forms.Label()
        Me.txtQuantity = New MaskedTextBox.MaskedTextBox()
        Me.lnkAddNewDriver = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lbldeclareNo = New System.Windows.Forms.Label()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblExpQty = New System.Windows.Forms.Label()
        Me.lnkReport = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvAvailableDrivers = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lblQtySelected = New System.Windows.Forms.Label()
        Me.lnkRefreshList = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlPlus.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvAvailableDrivers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.lblTotalQuantity)
        Me.GroupBox3.Controls.Add(Me.lvDrivers)
        Me.GroupBox3.Location = New System.Drawing.Point(537, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(482, 378)
        Me.GroupBox3.TabIndex = 113
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Drivers && Quantity Exported"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(290, 358)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "Total Quantity:"
        '
        'lblTotalQuantity
        '
        Me.lblTotalQuantity.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalQuantity.AutoSize = True
        Me.lblTotalQuantity.Location = New System.Drawing.Point(383, 358)
        Me.lblTotalQuantity.Name = "lblTotalQuantity"
        Me.lblTotalQuantity.Size = New System.Drawing.Size(13, 13)
        Me.lblTotalQuantity.TabIndex = 112
        Me.lblTotalQuantity.Text = "0"
        '
        'lvDrivers
        '
        Me.lvDrivers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvDrivers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvDrivers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvDrivers.FullRowSelect = True
        Me.lvDrivers.GridLines = True
        Me.lvDrivers.Location = New System.Drawing.Point(7, 23)
        Me.lvDrivers.Name = "lvDrivers"
        Me.lvDrivers.Size = New System.Drawing.Size(469, 322)
        Me.lvDrivers.TabIndex = 111
        Me.lvDrivers.UseCompatibleStateImageBehavior = False
        Me.lvDrivers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Driver Name"
        Me.ColumnHeader1.Width = 180
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Vehicle Number"
        Me.ColumnHeader2.Width = 104
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "License No"
        Me.ColumnHeader3.Width = 84
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Quantity"
        Me.ColumnHeader4.Width = 90
        '
        'cboDrivers
        '
        Me.cboDrivers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrivers.FormattingEnabled = True
        Me.cboDrivers.Location = New System.Drawing.Point(87, 7)
        Me.cboDrivers.Name = "cboDrivers"
        Me.cboDrivers.Size = New System.Drawing.Size(328, 21)
        Me.cboDrivers.Sorted = True
        Me.cboDrivers.TabIndex = 115
        Me.cboDrivers.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(133, 381)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(67, 29)
        Me.btnAdd.TabIndex = 117
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(208, 381)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(63, 29)
        Me.btnDelete.TabIndex = 118
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Nothing
        Me.btnExit.Location = New System.Drawing.Point(282, 381)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(54, 29)
        Me.btnExit.TabIndex = 119
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(45, 296)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(277, 22)
        Me.lblMessage.TabIndex = 121
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(38, 300)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(277, 22)
        Me.lblSaveResults.TabIndex = 120
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlMain.Controls.Add(Me.lnkRefreshList)
        Me.pnlMain.Controls.Add(Me.pnlPlus)
        Me.pnlMain.Controls.Add(Me.nudNoDrivers)
        Me.pnlMain.Controls.Add(Me.KryptonLabel5)
        Me.pnlMain.Controls.Add(Me.KryptonLabel6)
        Me.pnlMain.Controls.Add(Me.KryptonLabel4)
        Me.pnlMain.Controls.Add(Me.KryptonLabel3)
        Me.pnlMain.Controls.Add(Me.chkbxDivideEqually)
        Me.pnlMain.Controls.Add(Me.lblQtyLeft)
        Me.pnlMain.Controls.Add(Me.txtQuantity)
        Me.pnlMain.Controls.Add(Me.cboDrivers)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(9, 259)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(514, 100)
        Me.pnlMain.TabIndex = 122
        '
        'pnlPlus
        '
        Me.pnlPlus.Controls.Add(Me.lblPlus)
        Me.pnlPlus.Controls.Add(Me.Label2)
        Me.pnlPlus.Location = New System.Drawing.Point(308, 66)
        Me.pnlPlus.Name = "pnlPlus"
        Me.pnlPlus.Size = New System.Drawing.Size(100, 24)
        Me.pnlPlus.TabIndex = 126
        Me.pnlPlus.Visible = False
        '
        'lblPlus
        '
        Me.lblPlus.AutoSize = True
        Me.lblPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlus.ForeColor = System.Drawing.Color.Red
        Me.lblPlus.Location = New System.Drawing.Point(28, 4)
        Me.lblPlus.Name = "lblPlus"
        Me.lblPlus.Size = New System.Drawing.Size(16, 16)
        Me.lblPlus.TabIndex = 126
        Me.lblPlus.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(7, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 125
        Me.Label2.Text = "+"
        '
        'nudNoDrivers
        '
        Me.nudNoDrivers.Location = New System.Drawing.Point(95, 34)
        Me.nudNoDrivers.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.nudNoDrivers.Name = "nudNoDrivers"
        Me.nudNoDrivers.Size = New System.Drawing.Size(77, 22)
        Me.nudNoDrivers.TabIndex = 123
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(5, 66)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel5.TabIndex = 122
        Me.KryptonLabel5.Values.Text = "Qty Per Truck:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(193, 68)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(56, 20)
        Me.KryptonLabel6.TabIndex = 122
        Me.KryptonLabel6.Values.Text = "Qty Left:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(4, 7)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel4.TabIndex = 122
        Me.KryptonLabel4.Values.Text = "Select Driver:"
        Me.KryptonLabel4.Visible = False
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(5, 36)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(90, 20)
        Me.KryptonLabel3.TabIndex = 122
        Me.KryptonLabel3.Values.Text = "No. Of Drivers:"
        '
        'chkbxDivideEqually
        '
        Me.chkbxDivideEqually.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxDivideEqually.Location = New System.Drawing.Point(259, 35)
        Me.chkbxDivideEqually.Name = "chkbxDivideEqually"
        Me.chkbxDivideEqually.Size = New System.Drawing.Size(100, 20)
        Me.chkbxDivideEqually.TabIndex = 121
        Me.chkbxDivideEqually.Text = "Divide Equally"
        Me.chkbxDivideEqually.Values.Text = "Divide Equally"
        '
        'lblQtyLeft
        '
        Me.lblQtyLeft.AutoSize = True
        Me.lblQtyLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtyLeft.ForeColor = System.Drawing.Color.Red
        Me.lblQtyLeft.Location = New System.Drawing.Point(255, 68)
        Me.lblQtyLeft.Name = "lblQtyLeft"
        Me.lblQtyLeft.Size = New System.Drawing.Size(16, 16)
        Me.lblQtyLeft.TabIndex = 120
        Me.lblQtyLeft.Text = "0"
        '
        'txtQuantity
        '
        Me.txtQuantity.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantity.ForeColor = System.Drawing.Color.Red
        Me.txtQuantity.Location = New System.Drawing.Point(95, 66)
        Me.txtQuantity.Masked = MaskedTextBox.Mask.Number
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(77, 26)
        Me.txtQuantity.TabIndex = 118
        Me.txtQuantity.Text = "0"
        '
        'lnkAddNewDriver
        '
        Me.lnkAddNewDriver.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkAddNewDriver.Location = New System.Drawing.Point(1, 364)
        Me.lnkAddNewDriver.Name = "lnkAddNewDriver"
        Me.lnkAddNewDriver.Size = New System.Drawing.Size(97, 20)
        Me.lnkAddNewDriver.TabIndex = 119
        Me.lnkAddNewDriver.Values.Text = "Add New Driver"
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lbldeclareNo
        '
        Me.lbldeclareNo.AutoSize = True
        Me.lbldeclareNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldeclareNo.ForeColor = System.Drawing.Color.Red
        Me.lbldeclareNo.Location = New System.Drawing.Point(116, 6)
        Me.lbldeclareNo.Name = "lbldeclareNo"
        Me.lbldeclareNo.Size = New System.Drawing.Size(12, 16)
        Me.lbldeclareNo.TabIndex = 123
        Me.lbldeclareNo.Text = "."
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(7, 6)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel1.TabIndex = 124
        Me.KryptonLabel1.Values.Text = "Declaration No.:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(282, 12)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel2.TabIndex = 124
        Me.KryptonLabel2.Values.Text = "Export Quantity:"
        '
        'lblExpQty
        '
        Me.lblExpQty.AutoSize = True
        Me.lblExpQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpQty.ForeColor = System.Drawing.Color.Red
        Me.lblExpQty.Location = New System.Drawing.Point(389, 12)
        Me.lblExpQty.Name = "lblExpQty"
        Me.lblExpQty.Size = New System.Drawing.Size(16, 16)
        Me.lblExpQty.TabIndex = 123
        Me.lblExpQty.Text = "0"
        '
        'lnkReport
        '
        Me.lnkReport.Location = New System.Drawing.Point(7, 401)
        Me.lnkReport.Name = "lnkReport"
        Me.lnkReport.Size = New System.Drawing.Size(47, 20)
        Me.lnkReport.TabIndex = 125
        Me.lnkReport.Values.Text = "Report"
        '
        'lvAvailableDrivers
        '
        Me.lvAvailableDrivers.AllColumns.Add(Me.OlvColumn4)
        Me.lvAvailableDrivers.AllColumns.Add(Me.OlvColumn1)
        Me.lvAvailableDrivers.AllColumns.Add(Me.OlvColumn3)
        Me.lvAvailableDrivers.AllColumns.Add(Me.OlvColumn2)
        Me.lvAvailableDrivers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvAvailableDrivers.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvAvailableDrivers.CellEditUseWholeCell = False
        Me.lvAvailableDrivers.CheckBoxes = True
        Me.lvAvailableDrivers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn4, Me.OlvColumn1, Me.OlvColumn3, Me.OlvColumn2})
        Me.lvAvailableDrivers.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvAvailableDrivers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvAvailableDrivers.GridLines = True
        Me.lvAvailableDrivers.HideSelection = False
        Me.lvAvailableDrivers.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvAvailableDrivers.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvAvailableDrivers.Location = New System.Drawing.Point(7, 38)
        Me.lvAvailableDrivers.Name = "lvAvailableDrivers"
        Me.lvAvailableDrivers.ShowGroups = False
        Me.lvAvailableDrivers.Size = New System.Drawing.Size(524, 215)
        Me.lvAvailableDrivers.TabIndex = 126
        Me.lvAvailableDrivers.UseCompatibleStateImageBehavior = False
        Me.lvAvailableDrivers.View = System.Windows.Forms.View.Details
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "driverid"
        Me.OlvColumn4.IsEditable = False
        Me.OlvColumn4.IsVisible = False
        Me.OlvColumn4.Text = "ID"
        Me.OlvColumn4.Width = 41
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "drivername"
        Me.OlvColumn1.Text = "Driver"
        Me.OlvColumn1.Width = 242
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "vehiclenumber"
        Me.OlvColumn3.Text = "Vehicle Number"
        Me.OlvColumn3.Width = 134
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "Qty"
        Me.OlvColumn2.Text = "Quantity"
        Me.OlvColumn2.Width = 81
        '
        'lblQtySelected
        '
        Me.lblQtySelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblQtySelected.AutoSize = True
        Me.lblQtySelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtySelected.ForeColor = System.Drawing.Color.Red
        Me.lblQtySelected.Location = New System.Drawing.Point(469, 387)
        Me.lblQtySelected.Name = "lblQtySelected"
        Me.lblQtySelected.Size = New System.Drawing.Size(16, 16)
        Me.lblQtySelected.TabIndex = 127
        Me.lblQtySelected.Text = "0"
        '
        'lnkRefreshList
        '
        Me.lnkRefreshList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkRefreshList.Location = New System.Drawing.Point(428, 7)
        Me.lnkRefreshList.Name = "lnkRefreshList"
        Me.lnkRefreshList.Size = New System.Drawing.Size(73, 20)
        Me.lnkRefreshList.TabIndex = 128
        Me.lnkRefreshList.Values.Text = "Refresh List"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(364, 387)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 16)
        Me.Label3.TabIndex = 127
        Me.Label3.Text = "Total Trucks:"
        '
        'UIAddReExportDrivers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1023, 422)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblQtySelected)
        Me.Controls.Add(Me.lvAvailableDrivers)
        Me.Controls.Add(Me.lnkReport)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.lblExpQty)
        Me.Controls.Add(Me.lbldeclareNo)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lnkAddNewDriver)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.GroupBox3)
        Me.Name = "UIAddReExportDrivers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Re Export Drivers"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlPlus.ResumeLayout(False)
        Me.pnlPlus.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvAvailableDrivers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lvDrivers As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cboDrivers As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lbldeclareNo As System.Windows.Forms.Label
    Friend WithEvents txtQuantity As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblExpQty As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lnkAddNewDriver As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTotalQuantity As System.Windows.Forms.Label
    Friend WithEvents lblQtyLeft As System.Windows.Forms.Label
    Friend WithEvents nudNoDrivers As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chkbxDivideEqually As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlPlus As System.Windows.Forms.Panel
    Friend WithEvents lblPlus As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lnkReport As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lvAvailableDrivers As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lblQtySelected As System.Windows.Forms.Label
    Friend WithEvents lnkRefreshList As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
