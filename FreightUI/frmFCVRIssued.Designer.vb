<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmFCVRIssued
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFCVRIssued))
        Me.lvIDF = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsFCVR = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'lvIDF
        '
        Me.lvIDF.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
            Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvIDF.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader2, Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader4, Me.ColumnHeader6})
        Me.lvIDF.FullRowSelect = true
        Me.lvIDF.GridLines = true
        Me.lvIDF.LabelEdit = true
        Me.lvIDF.Location = New System.Drawing.Point(2, 26)
        Me.lvIDF.Name = "lvIDF"
        Me.lvIDF.Size = New System.Drawing.Size(831, 308)
        Me.lvIDF.TabIndex = 1
        Me.lvIDF.UseCompatibleStateImageBehavior = false
        Me.lvIDF.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Container Number"
        Me.ColumnHeader3.Width = 127
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "CCVR No."
        Me.ColumnHeader2.Width = 101
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date Issued"
        Me.ColumnHeader1.Width = 97
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "House BL"
        Me.ColumnHeader5.Width = 114
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Consignee"
        Me.ColumnHeader4.Width = 301
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "No. of Days"
        Me.ColumnHeader6.Width = 77
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFCVR})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(836, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsFCVR
        '
        Me.tsFCVR.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsFCVR.Enabled = false
        Me.tsFCVR.Image = CType(resources.GetObject("tsFCVR.Image"),System.Drawing.Image)
        Me.tsFCVR.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsFCVR.Name = "tsFCVR"
        Me.tsFCVR.Size = New System.Drawing.Size(329, 22)
        Me.tsFCVR.Text = "Enter Details of Document Submitted for Verification (CCVR)"
        '
        'frmFCVRIssued
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(836, 333)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.lvIDF)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmFCVRIssued"
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CCVR Issued Pending Submission"
        Me.ToolStrip1.ResumeLayout(false)
        Me.ToolStrip1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents lvIDF As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsFCVR As System.Windows.Forms.ToolStripButton
End Class
