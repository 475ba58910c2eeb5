<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIOfficersOnStandBy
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
        Me.lvEmployees = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        CType(Me.lvEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvEmployees
        '
        Me.lvEmployees.AllColumns.Add(Me.OlvColumn2)
        Me.lvEmployees.AllColumns.Add(Me.OlvColumn1)
        Me.lvEmployees.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvEmployees.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvEmployees.CellEditUseWholeCell = False
        Me.lvEmployees.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn1})
        Me.lvEmployees.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvEmployees.FullRowSelect = True
        Me.lvEmployees.GridLines = True
        Me.lvEmployees.HideSelection = False
        Me.lvEmployees.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvEmployees.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvEmployees.Location = New System.Drawing.Point(4, 3)
        Me.lvEmployees.MultiSelect = False
        Me.lvEmployees.Name = "lvEmployees"
        Me.lvEmployees.ShowGroups = False
        Me.lvEmployees.Size = New System.Drawing.Size(811, 450)
        Me.lvEmployees.TabIndex = 177
        Me.lvEmployees.UseCompatibleStateImageBehavior = False
        Me.lvEmployees.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "CompleteName"
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "Employee"
        Me.OlvColumn2.Width = 500
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "LocationStatus"
        Me.OlvColumn1.Text = "Location Station"
        Me.OlvColumn1.Width = 250
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(4, 467)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(51, 20)
        Me.KryptonLinkLabel1.TabIndex = 178
        Me.KryptonLinkLabel1.Values.Text = "Refresh"
        '
        'UIOfficersOnStandBy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(827, 499)
        Me.Controls.Add(Me.KryptonLinkLabel1)
        Me.Controls.Add(Me.lvEmployees)
        Me.Name = "UIOfficersOnStandBy"
        Me.Text = "Officers Location"
        CType(Me.lvEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvEmployees As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
End Class
