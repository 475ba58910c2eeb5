<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AddExpensesDescription
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.rbOfficeExpenses = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.chkbxCustommerAccount = New System.Windows.Forms.CheckBox()
        Me.rbTransport = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.txtExpensesDescription = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblResults = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lnkLoadAll = New System.Windows.Forms.LinkLabel()
        Me.rbEmployeeAcc = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.pnlMain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.lvResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(12, 47)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(287, 184)
        Me.lvResults.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvResults.TabIndex = 57
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Expenses Descriptions"
        Me.ColumnHeader2.Width = 272
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.rbEmployeeAcc)
        Me.pnlMain.Controls.Add(Me.rbOfficeExpenses)
        Me.pnlMain.Controls.Add(Me.chkbxCustommerAccount)
        Me.pnlMain.Controls.Add(Me.rbTransport)
        Me.pnlMain.Controls.Add(Me.txtExpensesDescription)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(308, 47)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(433, 122)
        Me.pnlMain.TabIndex = 58
        '
        'rbOfficeExpenses
        '
        Me.rbOfficeExpenses.Checked = True
        Me.rbOfficeExpenses.Location = New System.Drawing.Point(12, 71)
        Me.rbOfficeExpenses.Name = "rbOfficeExpenses"
        Me.rbOfficeExpenses.Size = New System.Drawing.Size(100, 19)
        Me.rbOfficeExpenses.TabIndex = 78
        Me.rbOfficeExpenses.Text = "Office Expenses"
        Me.rbOfficeExpenses.Values.ExtraText = ""
        Me.rbOfficeExpenses.Values.Image = Nothing
        Me.rbOfficeExpenses.Values.Text = "Office Expenses"
        '
        'chkbxCustommerAccount
        '
        Me.chkbxCustommerAccount.AutoSize = True
        Me.chkbxCustommerAccount.Enabled = False
        Me.chkbxCustommerAccount.Location = New System.Drawing.Point(12, 35)
        Me.chkbxCustommerAccount.Name = "chkbxCustommerAccount"
        Me.chkbxCustommerAccount.Size = New System.Drawing.Size(121, 17)
        Me.chkbxCustommerAccount.TabIndex = 2
        Me.chkbxCustommerAccount.Text = "Custommer Account"
        Me.chkbxCustommerAccount.UseVisualStyleBackColor = True
        '
        'rbTransport
        '
        Me.rbTransport.Location = New System.Drawing.Point(150, 71)
        Me.rbTransport.Name = "rbTransport"
        Me.rbTransport.Size = New System.Drawing.Size(110, 19)
        Me.rbTransport.TabIndex = 78
        Me.rbTransport.Text = "Transport Section"
        Me.rbTransport.Values.ExtraText = ""
        Me.rbTransport.Values.Image = Nothing
        Me.rbTransport.Values.Text = "Transport Section"
        '
        'txtExpensesDescription
        '
        Me.txtExpensesDescription.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtExpensesDescription.Location = New System.Drawing.Point(154, 10)
        Me.txtExpensesDescription.Masked = CType(0, MaskedTextBox.Mask)
        Me.txtExpensesDescription.MaxLength = 50
        Me.txtExpensesDescription.Multiline = True
        Me.txtExpensesDescription.Name = "txtExpensesDescription"
        Me.txtExpensesDescription.Size = New System.Drawing.Size(272, 42)
        Me.txtExpensesDescription.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Expenses Description:"
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId.Location = New System.Drawing.Point(715, 175)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(20, 18)
        Me.lblId.TabIndex = 62
        Me.lblId.Text = "id"
        Me.lblId.Visible = False
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnExit.Location = New System.Drawing.Point(468, 175)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 30)
        Me.btnExit.TabIndex = 61
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(388, 175)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(74, 30)
        Me.btnDelete.TabIndex = 60
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(308, 175)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(74, 30)
        Me.btnAdd.TabIndex = 59
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(388, 4)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(295, 30)
        Me.lblResults.TabIndex = 53
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(399, 211)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(298, 25)
        Me.lblSaveResults.TabIndex = 49
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(747, 35)
        Me.KryptonPanel1.TabIndex = 75
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 18)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Office Expenses"
        '
        'lnkLoadAll
        '
        Me.lnkLoadAll.AutoSize = True
        Me.lnkLoadAll.Location = New System.Drawing.Point(305, 218)
        Me.lnkLoadAll.Name = "lnkLoadAll"
        Me.lnkLoadAll.Size = New System.Drawing.Size(45, 13)
        Me.lnkLoadAll.TabIndex = 77
        Me.lnkLoadAll.TabStop = True
        Me.lnkLoadAll.Text = "Load All"
        '
        'rbEmployeeAcc
        '
        Me.rbEmployeeAcc.Location = New System.Drawing.Point(311, 71)
        Me.rbEmployeeAcc.Name = "rbEmployeeAcc"
        Me.rbEmployeeAcc.Size = New System.Drawing.Size(115, 19)
        Me.rbEmployeeAcc.TabIndex = 79
        Me.rbEmployeeAcc.Text = "Employee Account"
        Me.rbEmployeeAcc.Values.ExtraText = ""
        Me.rbEmployeeAcc.Values.Image = Nothing
        Me.rbEmployeeAcc.Values.Text = "Employee Account"
        '
        'AddExpensesDescription
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(747, 242)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lnkLoadAll)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AddExpensesDescription"
        Me.ShowInTaskbar = False
        Me.Text = "Expense or Bill Descriptions"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lvResults As ListView
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents pnlMain As Panel
    Friend WithEvents txtExpensesDescription As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents lblId As Label
    Friend WithEvents btnExit As Button
    Friend WithEvents btnDelete As Button
    Friend WithEvents btnAdd As Button
    Friend WithEvents worker As Timer
    Friend WithEvents tmrSearcher As Timer
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents lblResults As Label
    Friend WithEvents lblSaveResults As Label
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lnkLoadAll As LinkLabel
    Friend WithEvents chkbxCustommerAccount As CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents rbTransport As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbOfficeExpenses As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbEmployeeAcc As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
End Class
