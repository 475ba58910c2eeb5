<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddAllowances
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
        Me.lnkLoadAll = New System.Windows.Forms.LinkLabel()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.chkbxTaxable = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonCheckBox1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.txtAllowance = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblCurrent = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnSet = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtUnTaxable = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtTaxPercent = New MaskedTextBox.MaskedTextBox()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lnkLoadAll
        '
        Me.lnkLoadAll.AutoSize = True
        Me.lnkLoadAll.Location = New System.Drawing.Point(185, 232)
        Me.lnkLoadAll.Name = "lnkLoadAll"
        Me.lnkLoadAll.Size = New System.Drawing.Size(45, 13)
        Me.lnkLoadAll.TabIndex = 132
        Me.lnkLoadAll.TabStop = True
        Me.lnkLoadAll.Text = "Load All"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundCustom1
        Me.KryptonPanel1.Size = New System.Drawing.Size(584, 35)
        Me.KryptonPanel1.TabIndex = 131
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Location = New System.Drawing.Point(12, 5)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(237, 25)
        Me.lblResults.TabIndex = 53
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(307, 5)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(253, 25)
        Me.lblSaveResults.TabIndex = 49
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader1})
        Me.lvResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(12, 40)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(218, 184)
        Me.lvResults.TabIndex = 125
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Salary Component"
        Me.ColumnHeader2.Width = 153
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Taxable"
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.KryptonLabel3)
        Me.pnlMain.Controls.Add(Me.txtTaxPercent)
        Me.pnlMain.Controls.Add(Me.chkbxTaxable)
        Me.pnlMain.Controls.Add(Me.KryptonCheckBox1)
        Me.pnlMain.Controls.Add(Me.txtAllowance)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(236, 41)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(340, 165)
        Me.pnlMain.TabIndex = 126
        '
        'chkbxTaxable
        '
        Me.chkbxTaxable.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxTaxable.Location = New System.Drawing.Point(79, 55)
        Me.chkbxTaxable.Name = "chkbxTaxable"
        Me.chkbxTaxable.Size = New System.Drawing.Size(65, 20)
        Me.chkbxTaxable.TabIndex = 3
        Me.chkbxTaxable.Text = "Taxable"
        Me.chkbxTaxable.Values.Text = "Taxable"
        '
        'KryptonCheckBox1
        '
        Me.KryptonCheckBox1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonCheckBox1.Location = New System.Drawing.Point(79, 90)
        Me.KryptonCheckBox1.Name = "KryptonCheckBox1"
        Me.KryptonCheckBox1.Size = New System.Drawing.Size(151, 20)
        Me.KryptonCheckBox1.TabIndex = 2
        Me.KryptonCheckBox1.Text = "Make Active for all staff"
        Me.KryptonCheckBox1.Values.Text = "Make Active for all staff"
        Me.KryptonCheckBox1.Visible = False
        '
        'txtAllowance
        '
        Me.txtAllowance.Location = New System.Drawing.Point(82, 14)
        Me.txtAllowance.Masked = MaskedTextBox.Mask.NONE
        Me.txtAllowance.MaxLength = 100
        Me.txtAllowance.Name = "txtAllowance"
        Me.txtAllowance.Size = New System.Drawing.Size(241, 20)
        Me.txtAllowance.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Allowance:"
        '
        'lblId
        '
        Me.lblId.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId.Location = New System.Drawing.Point(505, 212)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(56, 20)
        Me.lblId.TabIndex = 130
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnExit.Location = New System.Drawing.Point(396, 212)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 30)
        Me.btnExit.TabIndex = 129
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(316, 212)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(74, 30)
        Me.btnDelete.TabIndex = 128
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(236, 212)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(74, 30)
        Me.btnAdd.TabIndex = 127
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
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.lblCurrent)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel2.Controls.Add(Me.btnSet)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel2.Controls.Add(Me.txtUnTaxable)
        Me.KryptonPanel2.Location = New System.Drawing.Point(236, 248)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundCustom1
        Me.KryptonPanel2.Size = New System.Drawing.Size(340, 97)
        Me.KryptonPanel2.TabIndex = 133
        '
        'lblCurrent
        '
        Me.lblCurrent.Location = New System.Drawing.Point(138, 63)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(17, 18)
        Me.lblCurrent.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrent.TabIndex = 7
        Me.lblCurrent.Values.Text = "0"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(30, 63)
        Me.KryptonLabel2.Margin = New System.Windows.Forms.Padding(1)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(101, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 7
        Me.KryptonLabel2.Values.Text = "Current Amount:"
        '
        'btnSet
        '
        Me.btnSet.Enabled = False
        Me.btnSet.Location = New System.Drawing.Point(273, 15)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(48, 25)
        Me.btnSet.TabIndex = 6
        Me.btnSet.Values.Text = "&Set"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(8, 19)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(126, 20)
        Me.KryptonLabel1.TabIndex = 5
        Me.KryptonLabel1.Values.Text = "Amount Not Taxable:"
        '
        'txtUnTaxable
        '
        Me.txtUnTaxable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnTaxable.Location = New System.Drawing.Point(138, 19)
        Me.txtUnTaxable.Masked = MaskedTextBox.Mask.MONEY
        Me.txtUnTaxable.Name = "txtUnTaxable"
        Me.txtUnTaxable.Size = New System.Drawing.Size(122, 21)
        Me.txtUnTaxable.TabIndex = 4
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(29, 129)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(104, 20)
        Me.KryptonLabel3.TabIndex = 7
        Me.KryptonLabel3.Values.Text = "Allowance Tax %:"
        '
        'txtTaxPercent
        '
        Me.txtTaxPercent.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxPercent.Location = New System.Drawing.Point(139, 128)
        Me.txtTaxPercent.Masked = MaskedTextBox.Mask.NUMBER
        Me.txtTaxPercent.Name = "txtTaxPercent"
        Me.txtTaxPercent.Size = New System.Drawing.Size(56, 21)
        Me.txtTaxPercent.TabIndex = 6
        Me.txtTaxPercent.Text = "0"
        '
        'AddAllowances
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(584, 357)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.lnkLoadAll)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AddAllowances"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Allowances"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lnkLoadAll As System.Windows.Forms.LinkLabel
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents txtAllowance As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KryptonCheckBox1 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkbxTaxable As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnSet As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtUnTaxable As MaskedTextBox.MaskedTextBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblCurrent As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtTaxPercent As MaskedTextBox.MaskedTextBox
End Class
