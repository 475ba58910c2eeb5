<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddChargeSubCategory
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
        Me.lblresults = New System.Windows.Forms.Label()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.trmsearcher = New System.Windows.Forms.Timer(Me.components)
        Me.lblsaveresults = New System.Windows.Forms.Label()
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.txtsearch = New System.Windows.Forms.TextBox()
        Me.pnlmain = New System.Windows.Forms.Panel()
        Me.cboChargeCategory = New Stimulsoft.Controls.StiComboBox()
        Me.txtChargeSubCategory = New System.Windows.Forms.TextBox()
        Me.lbladdress = New System.Windows.Forms.Label()
        Me.lblchargeDescription = New System.Windows.Forms.Label()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblId = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlmain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblresults
        '
        Me.lblresults.BackColor = System.Drawing.Color.Transparent
        Me.lblresults.Location = New System.Drawing.Point(74, 5)
        Me.lblresults.Name = "lblresults"
        Me.lblresults.Size = New System.Drawing.Size(184, 22)
        Me.lblresults.TabIndex = 89
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Charge Sub Category"
        Me.ColumnHeader1.Width = 201
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader1})
        Me.lvResults.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(13, 70)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(488, 194)
        Me.lvResults.TabIndex = 1
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Charge Category"
        Me.ColumnHeader2.Width = 259
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(224, 387)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 37)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(138, 387)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 37)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(52, 387)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 37)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'trmsearcher
        '
        Me.trmsearcher.Interval = 120000
        '
        'lblsaveresults
        '
        Me.lblsaveresults.BackColor = System.Drawing.Color.Transparent
        Me.lblsaveresults.Location = New System.Drawing.Point(359, 5)
        Me.lblsaveresults.Name = "lblsaveresults"
        Me.lblsaveresults.Size = New System.Drawing.Size(208, 26)
        Me.lblsaveresults.TabIndex = 88
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'lblSearch
        '
        Me.lblSearch.AutoSize = True
        Me.lblSearch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearch.Location = New System.Drawing.Point(12, 45)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(98, 13)
        Me.lblSearch.TabIndex = 87
        Me.lblSearch.Text = "Search Charge:"
        Me.lblSearch.Visible = False
        '
        'txtsearch
        '
        Me.txtsearch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsearch.Location = New System.Drawing.Point(107, 43)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(135, 21)
        Me.txtsearch.TabIndex = 0
        Me.txtsearch.Visible = False
        '
        'pnlmain
        '
        Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlmain.Controls.Add(Me.cboChargeCategory)
        Me.pnlmain.Controls.Add(Me.txtChargeSubCategory)
        Me.pnlmain.Controls.Add(Me.lbladdress)
        Me.pnlmain.Controls.Add(Me.lblchargeDescription)
        Me.pnlmain.Enabled = False
        Me.pnlmain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlmain.Location = New System.Drawing.Point(15, 270)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(486, 104)
        Me.pnlmain.TabIndex = 2
        '
        'cboChargeCategory
        '
        Me.cboChargeCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChargeCategory.FormattingEnabled = True
        Me.cboChargeCategory.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboChargeCategory.Location = New System.Drawing.Point(121, 15)
        Me.cboChargeCategory.Name = "cboChargeCategory"
        Me.cboChargeCategory.Size = New System.Drawing.Size(352, 22)
        Me.cboChargeCategory.TabIndex = 0
        '
        'txtChargeSubCategory
        '
        Me.txtChargeSubCategory.Location = New System.Drawing.Point(147, 54)
        Me.txtChargeSubCategory.MaxLength = 50
        Me.txtChargeSubCategory.Name = "txtChargeSubCategory"
        Me.txtChargeSubCategory.Size = New System.Drawing.Size(326, 21)
        Me.txtChargeSubCategory.TabIndex = 1
        '
        'lbladdress
        '
        Me.lbladdress.AutoSize = True
        Me.lbladdress.Location = New System.Drawing.Point(4, 15)
        Me.lbladdress.Name = "lbladdress"
        Me.lbladdress.Size = New System.Drawing.Size(111, 13)
        Me.lbladdress.TabIndex = 1
        Me.lbladdress.Text = "Charge Category:"
        '
        'lblchargeDescription
        '
        Me.lblchargeDescription.AutoSize = True
        Me.lblchargeDescription.Location = New System.Drawing.Point(4, 57)
        Me.lblchargeDescription.Name = "lblchargeDescription"
        Me.lblchargeDescription.Size = New System.Drawing.Size(137, 13)
        Me.lblchargeDescription.TabIndex = 0
        Me.lblchargeDescription.Text = "Charge Sub Category:"
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(403, 46)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(13, 13)
        Me.lblId.TabIndex = 90
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(248, 41)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(68, 23)
        Me.btnSearch.TabIndex = 91
        Me.btnSearch.Text = "&Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        Me.btnSearch.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblresults)
        Me.KryptonPanel1.Controls.Add(Me.lblsaveresults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(550, 35)
        Me.KryptonPanel1.TabIndex = 92
        '
        'AddChargeSubCategory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(550, 444)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblSearch)
        Me.Controls.Add(Me.txtsearch)
        Me.Controls.Add(Me.pnlmain)
        Me.Controls.Add(Me.lblId)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddChargeSubCategory"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Charge Sub Category"
        Me.pnlmain.ResumeLayout(False)
        Me.pnlmain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblresults As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents trmsearcher As System.Windows.Forms.Timer
    Friend WithEvents lblsaveresults As System.Windows.Forms.Label
    Friend WithEvents page_reload As System.Windows.Forms.Timer
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents txtsearch As System.Windows.Forms.TextBox
    Friend WithEvents pnlmain As System.Windows.Forms.Panel
    Friend WithEvents cboChargeCategory As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtChargeSubCategory As System.Windows.Forms.TextBox
    Friend WithEvents lbladdress As System.Windows.Forms.Label
    Friend WithEvents lblchargeDescription As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
End Class
