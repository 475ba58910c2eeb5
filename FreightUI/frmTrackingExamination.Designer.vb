<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrackingExamination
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTrackingExamination))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsReleaseExam = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsDelivery = New System.Windows.Forms.ToolStripButton()
        Me.lvExam = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsReleaseExam, Me.ToolStripSeparator1, Me.tsDelivery})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(938, 25)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsReleaseExam
        '
        Me.tsReleaseExam.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsReleaseExam.Enabled = False
        Me.tsReleaseExam.Image = CType(resources.GetObject("tsReleaseExam.Image"), System.Drawing.Image)
        Me.tsReleaseExam.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReleaseExam.Name = "tsReleaseExam"
        Me.tsReleaseExam.Size = New System.Drawing.Size(210, 22)
        Me.tsReleaseExam.Text = "Ship / Terminal Release / Examination"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsDelivery
        '
        Me.tsDelivery.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsDelivery.Enabled = False
        Me.tsDelivery.Image = CType(resources.GetObject("tsDelivery.Image"), System.Drawing.Image)
        Me.tsDelivery.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsDelivery.Name = "tsDelivery"
        Me.tsDelivery.Size = New System.Drawing.Size(81, 22)
        Me.tsDelivery.Text = "Final Delivery"
        '
        'lvExam
        '
        Me.lvExam.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvExam.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader5, Me.ColumnHeader9, Me.ColumnHeader4, Me.ColumnHeader2})
        Me.lvExam.FullRowSelect = True
        Me.lvExam.GridLines = True
        Me.lvExam.LabelEdit = True
        Me.lvExam.Location = New System.Drawing.Point(1, 26)
        Me.lvExam.Name = "lvExam"
        Me.lvExam.Size = New System.Drawing.Size(937, 283)
        Me.lvExam.TabIndex = 7
        Me.lvExam.UseCompatibleStateImageBehavior = False
        Me.lvExam.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Bill of Lading"
        Me.ColumnHeader3.Width = 85
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Container #"
        Me.ColumnHeader1.Width = 73
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Customer"
        Me.ColumnHeader7.Width = 171
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Ship Line Rel. Date"
        Me.ColumnHeader8.Width = 158
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Term. Rel. Date"
        Me.ColumnHeader5.Width = 126
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Scan or Exam"
        Me.ColumnHeader9.Width = 98
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Start Date"
        Me.ColumnHeader4.Width = 123
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "End Date"
        Me.ColumnHeader2.Width = 88
        '
        'frmTrackingExamination
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(938, 306)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.lvExam)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmTrackingExamination"
        Me.Text = "frmTrackingExamination"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsReleaseExam As System.Windows.Forms.ToolStripButton
    Friend WithEvents lvExam As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsDelivery As System.Windows.Forms.ToolStripButton
End Class
