<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UILoadExcelWarePackages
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
        Me.lvShelves = New BrightIdeasSoftware.ObjectListView()
        Me.OlvItemDescription = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dtpDateReceived = New System.Windows.Forms.DateTimePicker()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtFileName = New System.Windows.Forms.TextBox()
        Me.btnSaveInDB = New System.Windows.Forms.Button()
        Me.btnSelectFile = New System.Windows.Forms.Button()
        Me.btnLoadFile = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.lvShelves, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvShelves
        '
        Me.lvShelves.AllColumns.Add(Me.OlvItemDescription)
        Me.lvShelves.AllColumns.Add(Me.OlvColumn1)
        Me.lvShelves.AllColumns.Add(Me.OlvColumn2)
        Me.lvShelves.AllColumns.Add(Me.OlvColumn3)
        Me.lvShelves.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvShelves.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvShelves.CellEditUseWholeCell = False
        Me.lvShelves.CheckBoxes = True
        Me.lvShelves.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvItemDescription, Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn3})
        Me.lvShelves.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvShelves.FullRowSelect = True
        Me.lvShelves.GridLines = True
        Me.lvShelves.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvShelves.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvShelves.Location = New System.Drawing.Point(2, 65)
        Me.lvShelves.Name = "lvShelves"
        Me.lvShelves.ShowGroups = False
        Me.lvShelves.Size = New System.Drawing.Size(350, 389)
        Me.lvShelves.TabIndex = 2
        Me.lvShelves.UseCompatibleStateImageBehavior = False
        Me.lvShelves.View = System.Windows.Forms.View.Details
        '
        'OlvItemDescription
        '
        Me.OlvItemDescription.AspectName = "ShelfCode"
        Me.OlvItemDescription.Text = "Shelf Code"
        Me.OlvItemDescription.Width = 81
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "WarehouseShelfType.ShelfType"
        Me.OlvColumn1.IsEditable = False
        Me.OlvColumn1.Text = "Shelf Type"
        Me.OlvColumn1.Width = 77
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "ShelfUnit"
        Me.OlvColumn2.Text = "Shelf Unit"
        Me.OlvColumn2.Width = 100
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "ShelfStatus"
        Me.OlvColumn3.Text = "Status"
        Me.OlvColumn3.Width = 83
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(360, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 13)
        Me.Label13.TabIndex = 96
        Me.Label13.Text = "Date Received:"
        '
        'dtpDateReceived
        '
        Me.dtpDateReceived.Location = New System.Drawing.Point(448, 29)
        Me.dtpDateReceived.Name = "dtpDateReceived"
        Me.dtpDateReceived.Size = New System.Drawing.Size(203, 20)
        Me.dtpDateReceived.TabIndex = 95
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.txtFileName)
        Me.Panel2.Controls.Add(Me.btnSaveInDB)
        Me.Panel2.Controls.Add(Me.btnSelectFile)
        Me.Panel2.Controls.Add(Me.btnLoadFile)
        Me.Panel2.Location = New System.Drawing.Point(358, 414)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(690, 63)
        Me.Panel2.TabIndex = 6
        '
        'txtFileName
        '
        Me.txtFileName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFileName.Location = New System.Drawing.Point(159, 6)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(303, 20)
        Me.txtFileName.TabIndex = 1
        '
        'btnSaveInDB
        '
        Me.btnSaveInDB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveInDB.Enabled = False
        Me.btnSaveInDB.Location = New System.Drawing.Point(618, 6)
        Me.btnSaveInDB.Name = "btnSaveInDB"
        Me.btnSaveInDB.Size = New System.Drawing.Size(124, 53)
        Me.btnSaveInDB.TabIndex = 3
        Me.btnSaveInDB.Text = "Save In Database"
        Me.btnSaveInDB.UseVisualStyleBackColor = True
        '
        'btnSelectFile
        '
        Me.btnSelectFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelectFile.Location = New System.Drawing.Point(3, 3)
        Me.btnSelectFile.Name = "btnSelectFile"
        Me.btnSelectFile.Size = New System.Drawing.Size(149, 53)
        Me.btnSelectFile.TabIndex = 0
        Me.btnSelectFile.Text = "Select File"
        Me.btnSelectFile.UseVisualStyleBackColor = True
        '
        'btnLoadFile
        '
        Me.btnLoadFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLoadFile.Enabled = False
        Me.btnLoadFile.Location = New System.Drawing.Point(468, 6)
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.Size = New System.Drawing.Size(124, 53)
        Me.btnLoadFile.TabIndex = 3
        Me.btnLoadFile.Text = "Load File"
        Me.btnLoadFile.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(358, 65)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(687, 343)
        Me.DataGridView1.TabIndex = 5
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(-1, 464)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(63, 13)
        Me.LinkLabel1.TabIndex = 7
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Refresh List"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-1, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 17)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Warehouse Shelves / Spaces"
        '
        'UILoadExcelWarePackages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1051, 486)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.dtpDateReceived)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lvShelves)
        Me.Name = "UILoadExcelWarePackages"
        Me.Text = "Load Excel WarePackages"
        CType(Me.lvShelves, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lvShelves As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvItemDescription As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents btnSaveInDB As System.Windows.Forms.Button
    Friend WithEvents btnSelectFile As System.Windows.Forms.Button
    Friend WithEvents btnLoadFile As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents dtpDateReceived As System.Windows.Forms.DateTimePicker
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As Label
End Class
