<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIMonitoringBLs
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
        Me.lvDeliveryPending = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn59 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn60 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn61 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn63 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn65 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn64 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn66 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lvContainersLeft = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn78 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn79 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn80 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvContainers = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn74 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn75 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.txtRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnUpdate = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        CType(Me.lvDeliveryPending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.lvContainersLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvDeliveryPending
        '
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn59)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn60)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn61)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn63)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn65)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn64)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn66)
        Me.lvDeliveryPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvDeliveryPending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvDeliveryPending.CellEditUseWholeCell = False
        Me.lvDeliveryPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn59, Me.OlvColumn60, Me.OlvColumn61, Me.OlvColumn63, Me.OlvColumn65, Me.OlvColumn64, Me.OlvColumn66})
        Me.lvDeliveryPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvDeliveryPending.FullRowSelect = True
        Me.lvDeliveryPending.GridLines = True
        Me.lvDeliveryPending.HideSelection = False
        Me.lvDeliveryPending.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvDeliveryPending.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvDeliveryPending.Location = New System.Drawing.Point(3, 0)
        Me.lvDeliveryPending.Name = "lvDeliveryPending"
        Me.lvDeliveryPending.ShowGroups = False
        Me.lvDeliveryPending.Size = New System.Drawing.Size(757, 487)
        Me.lvDeliveryPending.TabIndex = 136
        Me.lvDeliveryPending.UseCellFormatEvents = True
        Me.lvDeliveryPending.UseCompatibleStateImageBehavior = False
        Me.lvDeliveryPending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn59
        '
        Me.OlvColumn59.AspectName = "client.name"
        Me.OlvColumn59.IsEditable = False
        Me.OlvColumn59.Text = "Client"
        Me.OlvColumn59.Width = 218
        '
        'OlvColumn60
        '
        Me.OlvColumn60.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn60.Text = "Bill of Lading"
        Me.OlvColumn60.Width = 138
        '
        'OlvColumn61
        '
        Me.OlvColumn61.AspectName = "client.phone"
        Me.OlvColumn61.IsEditable = False
        Me.OlvColumn61.Text = "Contact No."
        Me.OlvColumn61.Width = 83
        '
        'OlvColumn63
        '
        Me.OlvColumn63.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn63.IsEditable = False
        Me.OlvColumn63.Text = "Containers"
        Me.OlvColumn63.Width = 116
        '
        'OlvColumn65
        '
        Me.OlvColumn65.AspectName = "norrarix.oceanmaster.dischargeterminal.name"
        Me.OlvColumn65.IsEditable = False
        Me.OlvColumn65.Text = "Terminal"
        Me.OlvColumn65.Width = 84
        '
        'OlvColumn64
        '
        Me.OlvColumn64.AspectName = "norrarix.rel.Employee.CompleteName"
        Me.OlvColumn64.IsEditable = False
        Me.OlvColumn64.Text = "P. Handling Job"
        Me.OlvColumn64.Width = 110
        '
        'OlvColumn66
        '
        Me.OlvColumn66.AspectName = "norrarix.TrackingStatus"
        Me.OlvColumn66.IsEditable = False
        Me.OlvColumn66.Text = "Status / Remarks"
        Me.OlvColumn66.Width = 150
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.lvContainersLeft)
        Me.Panel4.Controls.Add(Me.lvContainers)
        Me.Panel4.Location = New System.Drawing.Point(768, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(253, 316)
        Me.Panel4.TabIndex = 135
        '
        'lvContainersLeft
        '
        Me.lvContainersLeft.AllColumns.Add(Me.OlvColumn78)
        Me.lvContainersLeft.AllColumns.Add(Me.OlvColumn79)
        Me.lvContainersLeft.AllColumns.Add(Me.OlvColumn80)
        Me.lvContainersLeft.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvContainersLeft.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvContainersLeft.CellEditUseWholeCell = False
        Me.lvContainersLeft.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn78, Me.OlvColumn79, Me.OlvColumn80})
        Me.lvContainersLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvContainersLeft.FullRowSelect = True
        Me.lvContainersLeft.GridLines = True
        Me.lvContainersLeft.HideSelection = False
        Me.lvContainersLeft.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvContainersLeft.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvContainersLeft.Location = New System.Drawing.Point(6, 251)
        Me.lvContainersLeft.Name = "lvContainersLeft"
        Me.lvContainersLeft.ShowGroups = False
        Me.lvContainersLeft.Size = New System.Drawing.Size(247, 62)
        Me.lvContainersLeft.TabIndex = 109
        Me.lvContainersLeft.UseCompatibleStateImageBehavior = False
        Me.lvContainersLeft.View = System.Windows.Forms.View.Details
        '
        'OlvColumn78
        '
        Me.OlvColumn78.AspectName = "noofunits"
        Me.OlvColumn78.IsEditable = False
        Me.OlvColumn78.Text = "Units"
        Me.OlvColumn78.Width = 52
        '
        'OlvColumn79
        '
        Me.OlvColumn79.AspectName = "ContainersDelivered"
        Me.OlvColumn79.Text = "Qty. Delivered"
        Me.OlvColumn79.Width = 100
        '
        'OlvColumn80
        '
        Me.OlvColumn80.AspectName = "ContainersLeft"
        Me.OlvColumn80.Text = "Qty Left"
        Me.OlvColumn80.Width = 79
        '
        'lvContainers
        '
        Me.lvContainers.AllColumns.Add(Me.OlvColumn74)
        Me.lvContainers.AllColumns.Add(Me.OlvColumn75)
        Me.lvContainers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvContainers.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvContainers.CellEditUseWholeCell = False
        Me.lvContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn74, Me.OlvColumn75})
        Me.lvContainers.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvContainers.FullRowSelect = True
        Me.lvContainers.GridLines = True
        Me.lvContainers.HideSelection = False
        Me.lvContainers.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvContainers.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvContainers.Location = New System.Drawing.Point(9, 4)
        Me.lvContainers.Name = "lvContainers"
        Me.lvContainers.ShowGroups = False
        Me.lvContainers.Size = New System.Drawing.Size(229, 241)
        Me.lvContainers.TabIndex = 108
        Me.lvContainers.UseCompatibleStateImageBehavior = False
        Me.lvContainers.View = System.Windows.Forms.View.Details
        '
        'OlvColumn74
        '
        Me.OlvColumn74.AspectName = "containerNumber"
        Me.OlvColumn74.IsEditable = False
        Me.OlvColumn74.Text = "Container Number"
        Me.OlvColumn74.Width = 113
        '
        'OlvColumn75
        '
        Me.OlvColumn75.AspectName = "containerStatus"
        Me.OlvColumn75.Text = "Status"
        Me.OlvColumn75.Width = 113
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.btnUpdate)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.txtRemarks)
        Me.KryptonPanel1.Location = New System.Drawing.Point(770, 322)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(250, 165)
        Me.KryptonPanel1.TabIndex = 137
        '
        'txtRemarks
        '
        Me.txtRemarks.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtRemarks.Location = New System.Drawing.Point(4, 27)
        Me.txtRemarks.Multiline = True
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRemarks.Size = New System.Drawing.Size(243, 85)
        Me.txtRemarks.TabIndex = 0
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(7, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel1.TabIndex = 1
        Me.KryptonLabel1.Values.Text = "Remarks:"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(7, 118)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(240, 43)
        Me.btnUpdate.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Values.Text = "&Update"
        '
        'UIMonitoringBLs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1023, 488)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvDeliveryPending)
        Me.Controls.Add(Me.Panel4)
        Me.Name = "UIMonitoringBLs"
        Me.Text = "Monitoring BLs - Transport"
        CType(Me.lvDeliveryPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.lvContainersLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvContainers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lvDeliveryPending As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn59 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn60 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn61 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn63 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn65 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn64 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn66 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lvContainersLeft As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn78 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn79 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn80 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvContainers As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn74 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn75 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnUpdate As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtRemarks As ComponentFactory.Krypton.Toolkit.KryptonTextBox
End Class
