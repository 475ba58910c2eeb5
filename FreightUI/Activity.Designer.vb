<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Activity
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
        Me.txtActivity = New System.Windows.Forms.TextBox()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lbladdress = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblresults = New System.Windows.Forms.Label()
        Me.lblsaveresults = New System.Windows.Forms.Label()
        Me.lblchargeDescription = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cboActivityType = New Stimulsoft.Controls.StiComboBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.trmsearcher = New System.Windows.Forms.Timer(Me.components)
        Me.pnlmain = New System.Windows.Forms.Panel()
        Me.lblId = New System.Windows.Forms.Label()
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.txtsearch = New System.Windows.Forms.TextBox()
        Me.lblLoadall = New System.Windows.Forms.LinkLabel()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlmain.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtActivity
        '
        Me.txtActivity.Location = New System.Drawing.Point(96, 54)
        Me.txtActivity.MaxLength = 50
        Me.txtActivity.Name = "txtActivity"
        Me.txtActivity.Size = New System.Drawing.Size(178, 21)
        Me.txtActivity.TabIndex = 1
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lbladdress
        '
        Me.lbladdress.AutoSize = True
        Me.lbladdress.Location = New System.Drawing.Point(4, 12)
        Me.lbladdress.Name = "lbladdress"
        Me.lbladdress.Size = New System.Drawing.Size(86, 13)
        Me.lbladdress.TabIndex = 1
        Me.lbladdress.Text = "Activity Type:"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblresults)
        Me.KryptonPanel1.Controls.Add(Me.lblsaveresults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(643, 35)
        Me.KryptonPanel1.TabIndex = 102
        '
        'lblresults
        '
        Me.lblresults.BackColor = System.Drawing.Color.Transparent
        Me.lblresults.Location = New System.Drawing.Point(74, 5)
        Me.lblresults.Name = "lblresults"
        Me.lblresults.Size = New System.Drawing.Size(184, 22)
        Me.lblresults.TabIndex = 89
        '
        'lblsaveresults
        '
        Me.lblsaveresults.BackColor = System.Drawing.Color.Transparent
        Me.lblsaveresults.Location = New System.Drawing.Point(359, 5)
        Me.lblsaveresults.Name = "lblsaveresults"
        Me.lblsaveresults.Size = New System.Drawing.Size(208, 26)
        Me.lblsaveresults.TabIndex = 88
        '
        'lblchargeDescription
        '
        Me.lblchargeDescription.AutoSize = True
        Me.lblchargeDescription.Location = New System.Drawing.Point(32, 54)
        Me.lblchargeDescription.Name = "lblchargeDescription"
        Me.lblchargeDescription.Size = New System.Drawing.Size(58, 13)
        Me.lblchargeDescription.TabIndex = 0
        Me.lblchargeDescription.Text = "Activity :"
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(448, 194)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 37)
        Me.btnDelete.TabIndex = 97
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader1})
        Me.lvResults.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(12, 77)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(303, 194)
        Me.lvResults.TabIndex = 94
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Description"
        Me.ColumnHeader2.Width = 158
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Activity Type"
        Me.ColumnHeader1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader1.Width = 131
        '
        'cboActivityType
        '
        Me.cboActivityType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboActivityType.FormattingEnabled = True
        Me.cboActivityType.Location = New System.Drawing.Point(96, 12)
        Me.cboActivityType.Name = "cboActivityType"
        Me.cboActivityType.Size = New System.Drawing.Size(178, 22)
        Me.cboActivityType.TabIndex = 0
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(247, 48)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(68, 23)
        Me.btnSearch.TabIndex = 101
        Me.btnSearch.Text = "&Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(534, 194)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 37)
        Me.btnExit.TabIndex = 98
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(362, 194)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 37)
        Me.btnAdd.TabIndex = 96
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'trmsearcher
        '
        Me.trmsearcher.Interval = 120000
        '
        'pnlmain
        '
        Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlmain.Controls.Add(Me.cboActivityType)
        Me.pnlmain.Controls.Add(Me.txtActivity)
        Me.pnlmain.Controls.Add(Me.lbladdress)
        Me.pnlmain.Controls.Add(Me.lblchargeDescription)
        Me.pnlmain.Enabled = False
        Me.pnlmain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlmain.Location = New System.Drawing.Point(325, 77)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(306, 104)
        Me.pnlmain.TabIndex = 95
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(322, 234)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(13, 13)
        Me.lblId.TabIndex = 100
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'lblSearch
        '
        Me.lblSearch.AutoSize = True
        Me.lblSearch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearch.Location = New System.Drawing.Point(2, 48)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(98, 13)
        Me.lblSearch.TabIndex = 99
        Me.lblSearch.Text = "Search Activity:"
        '
        'txtsearch
        '
        Me.txtsearch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsearch.Location = New System.Drawing.Point(106, 48)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(135, 21)
        Me.txtsearch.TabIndex = 93
        '
        'lblLoadall
        '
        Me.lblLoadall.AutoSize = True
        Me.lblLoadall.Location = New System.Drawing.Point(12, 274)
        Me.lblLoadall.Name = "lblLoadall"
        Me.lblLoadall.Size = New System.Drawing.Size(45, 13)
        Me.lblLoadall.TabIndex = 103
        Me.lblLoadall.TabStop = True
        Me.lblLoadall.Text = "Load All"
        '
        'Activity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(643, 294)
        Me.Controls.Add(Me.lblLoadall)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.pnlmain)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblSearch)
        Me.Controls.Add(Me.txtsearch)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Activity"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Activity Entry"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlmain.ResumeLayout(False)
        Me.pnlmain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtActivity As TextBox
    Friend WithEvents worker As Timer
    Friend WithEvents lbladdress As Label
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblresults As Label
    Friend WithEvents lblsaveresults As Label
    Friend WithEvents lblchargeDescription As Label
    Friend WithEvents btnDelete As Button
    Friend WithEvents lvResults As ListView
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents cboActivityType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnSearch As Button
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents btnExit As Button
    Friend WithEvents btnAdd As Button
    Friend WithEvents pnlmain As Panel
    Friend WithEvents lblId As Label
    Friend WithEvents lblSearch As Label
    Friend WithEvents txtsearch As TextBox
    Friend WithEvents trmsearcher As Timer
    Friend WithEvents page_reload As Timer
    Friend WithEvents lblLoadall As LinkLabel
End Class
