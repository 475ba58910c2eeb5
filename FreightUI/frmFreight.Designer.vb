<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFreight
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
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.cboHouse = New Stimulsoft.Controls.StiComboBox()
        Me.lbl_cboHouse = New System.Windows.Forms.Label()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.lbl_cboCurrency = New System.Windows.Forms.Label()
        Me.txtFreight = New System.Windows.Forms.TextBox()
        Me.lbl_txtFreight = New System.Windows.Forms.Label()
        Me.txtLineFreight = New System.Windows.Forms.TextBox()
        Me.lbl_txtLineFreight = New System.Windows.Forms.Label()
        Me.txtFreightCommission = New System.Windows.Forms.TextBox()
        Me.lbl_txtFreightCommission = New System.Windows.Forms.Label()
        Me.txtDocCommission = New System.Windows.Forms.TextBox()
        Me.lbl_txtDocCommission = New System.Windows.Forms.Label()
        Me.cboFreightPayment = New System.Windows.Forms.ComboBox()
        Me.lbl_cboFreightPayment = New System.Windows.Forms.Label()
        Me.dtpFreightDate = New System.Windows.Forms.DateTimePicker()
        Me.lbl_dtpFreightDate = New System.Windows.Forms.Label()
        Me.txtInstructions = New System.Windows.Forms.TextBox()
        Me.lbl_txtInstructions = New System.Windows.Forms.Label()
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
        Me.lblSaveResults.Size = New System.Drawing.Size(518, 19)
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(798, 35)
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
        Me.txtSearcher.Size = New System.Drawing.Size(310, 20)
        Me.txtSearcher.TabIndex = 1
        '
        'btnLoadAll
        '
        Me.btnLoadAll.ForeColor = System.Drawing.Color.Blue
        Me.btnLoadAll.Location = New System.Drawing.Point(385, 44)
        Me.btnLoadAll.Name = "btnLoadAll"
        Me.btnLoadAll.Size = New System.Drawing.Size(87, 22)
        Me.btnLoadAll.TabIndex = 2
        Me.btnLoadAll.Text = "Search"
        Me.btnLoadAll.UseVisualStyleBackColor = True
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Bill of Lading"
        Me.ColumnHeader1.Width = 110
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Consignee"
        Me.ColumnHeader2.Width = 130
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Freight"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Currency"
        Me.ColumnHeader4.Width = 60
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Payment"
        Me.ColumnHeader5.Width = 70
        '
        'lvResults
        '
        Me.lvResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvResults.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 75)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(460, 265)
        Me.lvResults.TabIndex = 3
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'lbl_cboHouse
        '
        Me.lbl_cboHouse.Location = New System.Drawing.Point(3, 11)
        Me.lbl_cboHouse.Name = "lbl_cboHouse"
        Me.lbl_cboHouse.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboHouse.Text = "House BL:"
        Me.lbl_cboHouse.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboHouse
        '
        Me.cboHouse.Location = New System.Drawing.Point(120, 8)
        Me.cboHouse.Name = "cboHouse"
        Me.cboHouse.Size = New System.Drawing.Size(170, 20)
        Me.cboHouse.TabIndex = 0
        Me.cboHouse.FormattingEnabled = True
        Me.cboHouse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lbl_cboCurrency
        '
        Me.lbl_cboCurrency.Location = New System.Drawing.Point(3, 38)
        Me.lbl_cboCurrency.Name = "lbl_cboCurrency"
        Me.lbl_cboCurrency.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboCurrency.Text = "Currency:"
        Me.lbl_cboCurrency.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboCurrency
        '
        Me.cboCurrency.Location = New System.Drawing.Point(120, 35)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(170, 20)
        Me.cboCurrency.TabIndex = 1
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lbl_txtFreight
        '
        Me.lbl_txtFreight.Location = New System.Drawing.Point(3, 65)
        Me.lbl_txtFreight.Name = "lbl_txtFreight"
        Me.lbl_txtFreight.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtFreight.Text = "Freight:"
        Me.lbl_txtFreight.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFreight
        '
        Me.txtFreight.Location = New System.Drawing.Point(120, 62)
        Me.txtFreight.Name = "txtFreight"
        Me.txtFreight.Size = New System.Drawing.Size(170, 20)
        Me.txtFreight.TabIndex = 2
        '
        'lbl_txtLineFreight
        '
        Me.lbl_txtLineFreight.Location = New System.Drawing.Point(3, 92)
        Me.lbl_txtLineFreight.Name = "lbl_txtLineFreight"
        Me.lbl_txtLineFreight.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtLineFreight.Text = "Line Freight:"
        Me.lbl_txtLineFreight.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtLineFreight
        '
        Me.txtLineFreight.Location = New System.Drawing.Point(120, 89)
        Me.txtLineFreight.Name = "txtLineFreight"
        Me.txtLineFreight.Size = New System.Drawing.Size(170, 20)
        Me.txtLineFreight.TabIndex = 3
        '
        'lbl_txtFreightCommission
        '
        Me.lbl_txtFreightCommission.Location = New System.Drawing.Point(3, 119)
        Me.lbl_txtFreightCommission.Name = "lbl_txtFreightCommission"
        Me.lbl_txtFreightCommission.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtFreightCommission.Text = "Freight Commission:"
        Me.lbl_txtFreightCommission.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFreightCommission
        '
        Me.txtFreightCommission.Location = New System.Drawing.Point(120, 116)
        Me.txtFreightCommission.Name = "txtFreightCommission"
        Me.txtFreightCommission.Size = New System.Drawing.Size(170, 20)
        Me.txtFreightCommission.TabIndex = 4
        '
        'lbl_txtDocCommission
        '
        Me.lbl_txtDocCommission.Location = New System.Drawing.Point(3, 146)
        Me.lbl_txtDocCommission.Name = "lbl_txtDocCommission"
        Me.lbl_txtDocCommission.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtDocCommission.Text = "Doc. Commission:"
        Me.lbl_txtDocCommission.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDocCommission
        '
        Me.txtDocCommission.Location = New System.Drawing.Point(120, 143)
        Me.txtDocCommission.Name = "txtDocCommission"
        Me.txtDocCommission.Size = New System.Drawing.Size(170, 20)
        Me.txtDocCommission.TabIndex = 5
        '
        'lbl_cboFreightPayment
        '
        Me.lbl_cboFreightPayment.Location = New System.Drawing.Point(3, 173)
        Me.lbl_cboFreightPayment.Name = "lbl_cboFreightPayment"
        Me.lbl_cboFreightPayment.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboFreightPayment.Text = "Freight Payment:"
        Me.lbl_cboFreightPayment.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboFreightPayment
        '
        Me.cboFreightPayment.Location = New System.Drawing.Point(120, 170)
        Me.cboFreightPayment.Name = "cboFreightPayment"
        Me.cboFreightPayment.Size = New System.Drawing.Size(170, 20)
        Me.cboFreightPayment.TabIndex = 6
        Me.cboFreightPayment.FormattingEnabled = True
        Me.cboFreightPayment.Items.AddRange(New Object() {"PREPAID", "COLLECT"})
        '
        'lbl_dtpFreightDate
        '
        Me.lbl_dtpFreightDate.Location = New System.Drawing.Point(3, 200)
        Me.lbl_dtpFreightDate.Name = "lbl_dtpFreightDate"
        Me.lbl_dtpFreightDate.Size = New System.Drawing.Size(114, 15)
        Me.lbl_dtpFreightDate.Text = "Freight Date:"
        Me.lbl_dtpFreightDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dtpFreightDate
        '
        Me.dtpFreightDate.Location = New System.Drawing.Point(120, 197)
        Me.dtpFreightDate.Name = "dtpFreightDate"
        Me.dtpFreightDate.Size = New System.Drawing.Size(170, 20)
        Me.dtpFreightDate.TabIndex = 7
        Me.dtpFreightDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lbl_txtInstructions
        '
        Me.lbl_txtInstructions.Location = New System.Drawing.Point(3, 227)
        Me.lbl_txtInstructions.Name = "lbl_txtInstructions"
        Me.lbl_txtInstructions.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtInstructions.Text = "Instructions:"
        Me.lbl_txtInstructions.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInstructions
        '
        Me.txtInstructions.Location = New System.Drawing.Point(120, 224)
        Me.txtInstructions.Name = "txtInstructions"
        Me.txtInstructions.Size = New System.Drawing.Size(170, 20)
        Me.txtInstructions.TabIndex = 8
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
        Me.pnlMain.Controls.Add(Me.lbl_cboHouse)
        Me.pnlMain.Controls.Add(Me.cboHouse)
        Me.pnlMain.Controls.Add(Me.lbl_cboCurrency)
        Me.pnlMain.Controls.Add(Me.cboCurrency)
        Me.pnlMain.Controls.Add(Me.lbl_txtFreight)
        Me.pnlMain.Controls.Add(Me.txtFreight)
        Me.pnlMain.Controls.Add(Me.lbl_txtLineFreight)
        Me.pnlMain.Controls.Add(Me.txtLineFreight)
        Me.pnlMain.Controls.Add(Me.lbl_txtFreightCommission)
        Me.pnlMain.Controls.Add(Me.txtFreightCommission)
        Me.pnlMain.Controls.Add(Me.lbl_txtDocCommission)
        Me.pnlMain.Controls.Add(Me.txtDocCommission)
        Me.pnlMain.Controls.Add(Me.lbl_cboFreightPayment)
        Me.pnlMain.Controls.Add(Me.cboFreightPayment)
        Me.pnlMain.Controls.Add(Me.lbl_dtpFreightDate)
        Me.pnlMain.Controls.Add(Me.dtpFreightDate)
        Me.pnlMain.Controls.Add(Me.lbl_txtInstructions)
        Me.pnlMain.Controls.Add(Me.txtInstructions)
        Me.pnlMain.Controls.Add(Me.lblId)
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(484, 45)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(300, 255)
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
        Me.pnlCommands.Location = New System.Drawing.Point(484, 308)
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
        'frmFreight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(798, 382)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnLoadAll)
        Me.Controls.Add(Me.txtSearcher)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmFreight"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Record Freight"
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
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents cboHouse As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbl_cboHouse As System.Windows.Forms.Label
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbl_cboCurrency As System.Windows.Forms.Label
    Friend WithEvents txtFreight As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtFreight As System.Windows.Forms.Label
    Friend WithEvents txtLineFreight As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtLineFreight As System.Windows.Forms.Label
    Friend WithEvents txtFreightCommission As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtFreightCommission As System.Windows.Forms.Label
    Friend WithEvents txtDocCommission As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtDocCommission As System.Windows.Forms.Label
    Friend WithEvents cboFreightPayment As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_cboFreightPayment As System.Windows.Forms.Label
    Friend WithEvents dtpFreightDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_dtpFreightDate As System.Windows.Forms.Label
    Friend WithEvents txtInstructions As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtInstructions As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
