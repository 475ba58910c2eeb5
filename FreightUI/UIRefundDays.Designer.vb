<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIRefundDays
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnUpDate = New System.Windows.Forms.Button()
        Me.txtDays = New MaskedTextBox.MaskedTextBox()
        Me.lblReport = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Days before refund:"
        '
        'btnUpDate
        '
        Me.btnUpDate.Enabled = False
        Me.btnUpDate.Location = New System.Drawing.Point(124, 53)
        Me.btnUpDate.Name = "btnUpDate"
        Me.btnUpDate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpDate.TabIndex = 1
        Me.btnUpDate.Text = "Update"
        Me.btnUpDate.UseVisualStyleBackColor = True
        '
        'txtDays
        '
        Me.txtDays.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDays.ForeColor = System.Drawing.Color.Red
        Me.txtDays.Location = New System.Drawing.Point(124, 16)
        Me.txtDays.Masked = MaskedTextBox.Mask.Numeric
        Me.txtDays.Name = "txtDays"
        Me.txtDays.Size = New System.Drawing.Size(75, 26)
        Me.txtDays.TabIndex = 39
        '
        'lblReport
        '
        Me.lblReport.AutoSize = True
        Me.lblReport.ForeColor = System.Drawing.Color.Red
        Me.lblReport.Location = New System.Drawing.Point(3, 81)
        Me.lblReport.Name = "lblReport"
        Me.lblReport.Size = New System.Drawing.Size(10, 13)
        Me.lblReport.TabIndex = 40
        Me.lblReport.Text = "."
        '
        'UIRefundDays
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(210, 103)
        Me.Controls.Add(Me.lblReport)
        Me.Controls.Add(Me.txtDays)
        Me.Controls.Add(Me.btnUpDate)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIRefundDays"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Refund Days"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnUpDate As System.Windows.Forms.Button
    Friend WithEvents txtDays As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblReport As System.Windows.Forms.Label
End Class
