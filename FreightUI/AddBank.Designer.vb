<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddBank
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
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl_txtname = New System.Windows.Forms.Label()
        Me.txtAccountNo = New System.Windows.Forms.TextBox()
        Me.lbl_txtAccountNo = New System.Windows.Forms.Label()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.lbl_cboCurrency = New System.Windows.Forms.Label()
        Me.cboAccount = New Stimulsoft.Controls.StiComboBox()
        Me.lbl_cboAccount = New System.Windows.Forms.Label()
        Me.cboAccountType = New System.Windows.Forms.ComboBox()
        Me.lbl_cboAccountType = New System.Windows.Forms.Label()
        Me.txtBranch = New System.Windows.Forms.TextBox()
        Me.lbl_txtBranch = New System.Windows.Forms.Label()
        Me.txtSwiftCode = New System.Windows.Forms.TextBox()
        Me.lbl_txtSwiftCode = New System.Windows.Forms.Label()
        Me.txtBusinessName = New System.Windows.Forms.TextBox()
        Me.lbl_txtBusinessName = New System.Windows.Forms.Label()
        Me.txtBankCountry = New System.Windows.Forms.TextBox()
        Me.lbl_txtBankCountry = New System.Windows.Forms.Label()
        Me.chkShowOnInvoice = New System.Windows.Forms.CheckBox()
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
        Me.ColumnHeader1.Text = "Bank"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Account No"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Currency"
        Me.ColumnHeader3.Width = 60
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Account"
        Me.ColumnHeader4.Width = 110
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
        Me.lvResults.Size = New System.Drawing.Size(420, 292)
        Me.lvResults.TabIndex = 3
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'lbl_txtname
        '
        Me.lbl_txtname.Location = New System.Drawing.Point(3, 11)
        Me.lbl_txtname.Name = "lbl_txtname"
        Me.lbl_txtname.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtname.Text = "Bank Name:"
        Me.lbl_txtname.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(120, 8)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(170, 20)
        Me.txtname.TabIndex = 0
        '
        'lbl_txtAccountNo
        '
        Me.lbl_txtAccountNo.Location = New System.Drawing.Point(3, 38)
        Me.lbl_txtAccountNo.Name = "lbl_txtAccountNo"
        Me.lbl_txtAccountNo.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtAccountNo.Text = "Account No:"
        Me.lbl_txtAccountNo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAccountNo
        '
        Me.txtAccountNo.Location = New System.Drawing.Point(120, 35)
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.Size = New System.Drawing.Size(170, 20)
        Me.txtAccountNo.TabIndex = 1
        '
        'lbl_cboCurrency
        '
        Me.lbl_cboCurrency.Location = New System.Drawing.Point(3, 65)
        Me.lbl_cboCurrency.Name = "lbl_cboCurrency"
        Me.lbl_cboCurrency.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboCurrency.Text = "Currency:"
        Me.lbl_cboCurrency.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboCurrency
        '
        Me.cboCurrency.Location = New System.Drawing.Point(120, 62)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(170, 20)
        Me.cboCurrency.TabIndex = 2
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lbl_cboAccount
        '
        Me.lbl_cboAccount.Location = New System.Drawing.Point(3, 92)
        Me.lbl_cboAccount.Name = "lbl_cboAccount"
        Me.lbl_cboAccount.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboAccount.Text = "Ledger Account:"
        Me.lbl_cboAccount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboAccount
        '
        Me.cboAccount.Location = New System.Drawing.Point(120, 89)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Size = New System.Drawing.Size(170, 20)
        Me.cboAccount.TabIndex = 3
        Me.cboAccount.FormattingEnabled = True
        Me.cboAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lbl_cboAccountType
        '
        Me.lbl_cboAccountType.Location = New System.Drawing.Point(3, 119)
        Me.lbl_cboAccountType.Name = "lbl_cboAccountType"
        Me.lbl_cboAccountType.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboAccountType.Text = "Account Type:"
        Me.lbl_cboAccountType.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboAccountType
        '
        Me.cboAccountType.Location = New System.Drawing.Point(120, 116)
        Me.cboAccountType.Name = "cboAccountType"
        Me.cboAccountType.Size = New System.Drawing.Size(170, 20)
        Me.cboAccountType.TabIndex = 4
        Me.cboAccountType.FormattingEnabled = True
        Me.cboAccountType.Items.AddRange(New Object() {"General", "Freight"})
        '
        'lbl_txtBranch
        '
        Me.lbl_txtBranch.Location = New System.Drawing.Point(3, 146)
        Me.lbl_txtBranch.Name = "lbl_txtBranch"
        Me.lbl_txtBranch.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtBranch.Text = "Branch:"
        Me.lbl_txtBranch.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBranch
        '
        Me.txtBranch.Location = New System.Drawing.Point(120, 143)
        Me.txtBranch.Name = "txtBranch"
        Me.txtBranch.Size = New System.Drawing.Size(170, 20)
        Me.txtBranch.TabIndex = 5
        '
        'lbl_txtSwiftCode
        '
        Me.lbl_txtSwiftCode.Location = New System.Drawing.Point(3, 173)
        Me.lbl_txtSwiftCode.Name = "lbl_txtSwiftCode"
        Me.lbl_txtSwiftCode.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtSwiftCode.Text = "Swift Code:"
        Me.lbl_txtSwiftCode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSwiftCode
        '
        Me.txtSwiftCode.Location = New System.Drawing.Point(120, 170)
        Me.txtSwiftCode.Name = "txtSwiftCode"
        Me.txtSwiftCode.Size = New System.Drawing.Size(170, 20)
        Me.txtSwiftCode.TabIndex = 6
        '
        'lbl_txtBusinessName
        '
        Me.lbl_txtBusinessName.Location = New System.Drawing.Point(3, 200)
        Me.lbl_txtBusinessName.Name = "lbl_txtBusinessName"
        Me.lbl_txtBusinessName.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtBusinessName.Text = "Business Name:"
        Me.lbl_txtBusinessName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBusinessName
        '
        Me.txtBusinessName.Location = New System.Drawing.Point(120, 197)
        Me.txtBusinessName.Name = "txtBusinessName"
        Me.txtBusinessName.Size = New System.Drawing.Size(170, 20)
        Me.txtBusinessName.TabIndex = 7
        '
        'lbl_txtBankCountry
        '
        Me.lbl_txtBankCountry.Location = New System.Drawing.Point(3, 227)
        Me.lbl_txtBankCountry.Name = "lbl_txtBankCountry"
        Me.lbl_txtBankCountry.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtBankCountry.Text = "Bank Country:"
        Me.lbl_txtBankCountry.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtBankCountry
        '
        Me.txtBankCountry.Location = New System.Drawing.Point(120, 224)
        Me.txtBankCountry.Name = "txtBankCountry"
        Me.txtBankCountry.Size = New System.Drawing.Size(170, 20)
        Me.txtBankCountry.TabIndex = 8
        '
        'chkShowOnInvoice
        '
        Me.chkShowOnInvoice.AutoSize = True
        Me.chkShowOnInvoice.Location = New System.Drawing.Point(120, 251)
        Me.chkShowOnInvoice.Name = "chkShowOnInvoice"
        Me.chkShowOnInvoice.TabIndex = 9
        Me.chkShowOnInvoice.Text = "Show on invoice"
        Me.chkShowOnInvoice.UseVisualStyleBackColor = True
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(3, 262)
        Me.lblId.Name = "lblId"
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lbl_txtname)
        Me.pnlMain.Controls.Add(Me.txtname)
        Me.pnlMain.Controls.Add(Me.lbl_txtAccountNo)
        Me.pnlMain.Controls.Add(Me.txtAccountNo)
        Me.pnlMain.Controls.Add(Me.lbl_cboCurrency)
        Me.pnlMain.Controls.Add(Me.cboCurrency)
        Me.pnlMain.Controls.Add(Me.lbl_cboAccount)
        Me.pnlMain.Controls.Add(Me.cboAccount)
        Me.pnlMain.Controls.Add(Me.lbl_cboAccountType)
        Me.pnlMain.Controls.Add(Me.cboAccountType)
        Me.pnlMain.Controls.Add(Me.lbl_txtBranch)
        Me.pnlMain.Controls.Add(Me.txtBranch)
        Me.pnlMain.Controls.Add(Me.lbl_txtSwiftCode)
        Me.pnlMain.Controls.Add(Me.txtSwiftCode)
        Me.pnlMain.Controls.Add(Me.lbl_txtBusinessName)
        Me.pnlMain.Controls.Add(Me.txtBusinessName)
        Me.pnlMain.Controls.Add(Me.lbl_txtBankCountry)
        Me.pnlMain.Controls.Add(Me.txtBankCountry)
        Me.pnlMain.Controls.Add(Me.chkShowOnInvoice)
        Me.pnlMain.Controls.Add(Me.lblId)
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(444, 45)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(300, 282)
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
        Me.pnlCommands.Location = New System.Drawing.Point(444, 335)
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
        'AddBank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(758, 409)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnLoadAll)
        Me.Controls.Add(Me.txtSearcher)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AddBank"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Banks"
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
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtname As System.Windows.Forms.Label
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtAccountNo As System.Windows.Forms.Label
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbl_cboCurrency As System.Windows.Forms.Label
    Friend WithEvents cboAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbl_cboAccount As System.Windows.Forms.Label
    Friend WithEvents cboAccountType As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_cboAccountType As System.Windows.Forms.Label
    Friend WithEvents txtBranch As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtBranch As System.Windows.Forms.Label
    Friend WithEvents txtSwiftCode As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtSwiftCode As System.Windows.Forms.Label
    Friend WithEvents txtBusinessName As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtBusinessName As System.Windows.Forms.Label
    Friend WithEvents txtBankCountry As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtBankCountry As System.Windows.Forms.Label
    Friend WithEvents chkShowOnInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
