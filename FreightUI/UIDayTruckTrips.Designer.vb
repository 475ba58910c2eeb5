<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIDayTruckTrips
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Dtlogdate = New System.Windows.Forms.DateTimePicker()
        Me.lvList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn59 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn60 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn61 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn63 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CancelTripToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.lvList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(9, 11)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel2.TabIndex = 143
        Me.KryptonLabel2.Values.Text = "Log Date :"
        '
        'Dtlogdate
        '
        Me.Dtlogdate.CustomFormat = "ddd, dd MMM yyyy"
        Me.Dtlogdate.Format = System.Windows.Forms.DateTimePickerFormat.[Custom]
        Me.Dtlogdate.Location = New System.Drawing.Point(76, 12)
        Me.Dtlogdate.Name = "Dtlogdate"
        Me.Dtlogdate.Size = New System.Drawing.Size(161, 20)
        Me.Dtlogdate.TabIndex = 142
        '
        'lvList
        '
        Me.lvList.AllColumns.Add(Me.OlvColumn59)
        Me.lvList.AllColumns.Add(Me.OlvColumn60)
        Me.lvList.AllColumns.Add(Me.OlvColumn61)
        Me.lvList.AllColumns.Add(Me.OlvColumn63)
        Me.lvList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvList.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvList.CellEditUseWholeCell = False
        Me.lvList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn59, Me.OlvColumn60, Me.OlvColumn61, Me.OlvColumn63})
        Me.lvList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvList.FullRowSelect = True
        Me.lvList.GridLines = True
        Me.lvList.HideSelection = False
        Me.lvList.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvList.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvList.Location = New System.Drawing.Point(2, 42)
        Me.lvList.Name = "lvList"
        Me.lvList.ShowGroups = False
        Me.lvList.Size = New System.Drawing.Size(712, 389)
        Me.lvList.TabIndex = 144
        Me.lvList.UseCellFormatEvents = True
        Me.lvList.UseCompatibleStateImageBehavior = False
        Me.lvList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn59
        '
        Me.OlvColumn59.AspectName = "Vehicle.VehicleReg"
        Me.OlvColumn59.IsEditable = False
        Me.OlvColumn59.Text = "Truck"
        Me.OlvColumn59.Width = 100
        '
        'OlvColumn60
        '
        Me.OlvColumn60.AspectName = "Trips"
        Me.OlvColumn60.Text = "Trips"
        Me.OlvColumn60.Width = 138
        '
        'OlvColumn61
        '
        Me.OlvColumn61.AspectName = "TruckStatus"
        Me.OlvColumn61.Text = "Truck Status"
        Me.OlvColumn61.Width = 150
        '
        'OlvColumn63
        '
        Me.OlvColumn63.AspectName = "Location"
        Me.OlvColumn63.Text = "Location"
        Me.OlvColumn63.Width = 177
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelTripToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(134, 26)
        '
        'CancelTripToolStripMenuItem
        '
        Me.CancelTripToolStripMenuItem.Name = "CancelTripToolStripMenuItem"
        Me.CancelTripToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CancelTripToolStripMenuItem.Text = "Cancel Trip"
        '
        'UITruckTrips
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(719, 431)
        Me.Controls.Add(Me.lvList)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.Dtlogdate)
        Me.Name = "UITruckTrips"
        Me.Text = "Truck Trips"
        CType(Me.lvList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Dtlogdate As DateTimePicker
    Friend WithEvents lvList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn59 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn60 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn61 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn63 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents CancelTripToolStripMenuItem As ToolStripMenuItem
End Class
