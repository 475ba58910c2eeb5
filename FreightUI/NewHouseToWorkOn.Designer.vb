<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewHouseToWorkOn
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
        Me.lvIDF = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsEnterIDF = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsEnterBOE = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvIDF
        '
        Me.lvIDF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvIDF.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader4, Me.ColumnHeader6})
        Me.lvIDF.FullRowSelect = True
        Me.lvIDF.GridLines = True
        Me.lvIDF.LabelEdit = True
        Me.lvIDF.Location = New System.Drawing.Point(1, 28)
        Me.lvIDF.Name = "lvIDF"
        Me.lvIDF.Size = New System.Drawing.Size(775, 386)
        Me.lvIDF.TabIndex = 1
        Me.lvIDF.UseCompatibleStateImageBehavior = False
        Me.lvIDF.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Container Number"
        Me.ColumnHeader3.Width = 103
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Consignee"
        Me.ColumnHeader1.Width = 200
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "House BL"
        Me.ColumnHeader5.Width = 114
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ETA"
        Me.ColumnHeader4.Width = 209
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Date & Time Entered"
        Me.ColumnHeader6.Width = 143
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.tsEnterIDF, Me.ToolStripSeparator2, Me.tsEnterBOE})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(776, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsEnterIDF
        '
        Me.tsEnterIDF.Enabled = False
        Me.tsEnterIDF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsEnterIDF.Name = "tsEnterIDF"
        Me.tsEnterIDF.Size = New System.Drawing.Size(58, 22)
        Me.tsEnterIDF.Text = "Enter IDF"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsEnterBOE
        '
        Me.tsEnterBOE.Enabled = False
        Me.tsEnterBOE.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsEnterBOE.Name = "tsEnterBOE"
        Me.tsEnterBOE.Size = New System.Drawing.Size(172, 22)
        Me.tsEnterBOE.Text = "Enter Bill of Entry (Declaration)"
        '
        'NewHouseToWorkOn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(776, 415)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.lvIDF)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "NewHouseToWorkOn"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Houses Entered"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvIDF As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsEnterIDF As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsEnterBOE As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
End Class
