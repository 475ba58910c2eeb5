<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIPostEntry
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
        Me.dgvOrderDetails = New System.Windows.Forms.DataGridView()
        Me.txtEntryNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dtpPostEntryDate = New UIProjectTask.CalendarColumn()
        Me.txtRemarks = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtReasonCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtPostEntryID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cboStaff = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.lblBillOfLading = New System.Windows.Forms.Label()
        Me.btnSavePostEntry = New System.Windows.Forms.Button()
        CType(Me.dgvOrderDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvOrderDetails
        '
        Me.dgvOrderDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvOrderDetails.BackgroundColor = System.Drawing.Color.White
        Me.dgvOrderDetails.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvOrderDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOrderDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.txtEntryNo, Me.dtpPostEntryDate, Me.txtRemarks, Me.txtReasonCode, Me.txtPostEntryID, Me.cboStaff})
        Me.dgvOrderDetails.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvOrderDetails.GridColor = System.Drawing.SystemColors.Control
        Me.dgvOrderDetails.Location = New System.Drawing.Point(2, 62)
        Me.dgvOrderDetails.MultiSelect = False
        Me.dgvOrderDetails.Name = "dgvOrderDetails"
        Me.dgvOrderDetails.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvOrderDetails.Size = New System.Drawing.Size(879, 266)
        Me.dgvOrderDetails.TabIndex = 212
        '
        'txtEntryNo
        '
        Me.txtEntryNo.HeaderText = "Post Entry No."
        Me.txtEntryNo.Name = "txtEntryNo"
        Me.txtEntryNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtEntryNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.txtEntryNo.Width = 150
        '
        'dtpPostEntryDate
        '
        Me.dtpPostEntryDate.HeaderText = "Post E. Date"
        Me.dtpPostEntryDate.Name = "dtpPostEntryDate"
        Me.dtpPostEntryDate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtpPostEntryDate.Width = 80
        '
        'txtRemarks
        '
        Me.txtRemarks.HeaderText = "Remarks / Reasons"
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Width = 300
        '
        'txtReasonCode
        '
        Me.txtReasonCode.HeaderText = "Reason Code"
        Me.txtReasonCode.Name = "txtReasonCode"
        '
        'txtPostEntryID
        '
        Me.txtPostEntryID.HeaderText = "EntryID"
        Me.txtPostEntryID.Name = "txtPostEntryID"
        Me.txtPostEntryID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtPostEntryID.Visible = False
        '
        'cboStaff
        '
        Me.cboStaff.HeaderText = "Staff"
        Me.cboStaff.Name = "cboStaff"
        Me.cboStaff.Width = 200
        '
        'lblBillOfLading
        '
        Me.lblBillOfLading.AutoSize = True
        Me.lblBillOfLading.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBillOfLading.Location = New System.Drawing.Point(12, 21)
        Me.lblBillOfLading.Name = "lblBillOfLading"
        Me.lblBillOfLading.Size = New System.Drawing.Size(57, 20)
        Me.lblBillOfLading.TabIndex = 213
        Me.lblBillOfLading.Text = "Label1"
        '
        'btnSavePostEntry
        '
        Me.btnSavePostEntry.BackColor = System.Drawing.Color.Gray
        Me.btnSavePostEntry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSavePostEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSavePostEntry.ForeColor = System.Drawing.Color.White
        Me.btnSavePostEntry.Location = New System.Drawing.Point(41, 338)
        Me.btnSavePostEntry.Name = "btnSavePostEntry"
        Me.btnSavePostEntry.Size = New System.Drawing.Size(178, 39)
        Me.btnSavePostEntry.TabIndex = 214
        Me.btnSavePostEntry.Text = "Save Post Entry"
        Me.btnSavePostEntry.UseVisualStyleBackColor = False
        '
        'UIPostEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(881, 391)
        Me.Controls.Add(Me.btnSavePostEntry)
        Me.Controls.Add(Me.lblBillOfLading)
        Me.Controls.Add(Me.dgvOrderDetails)
        Me.Name = "UIPostEntry"
        Me.Text = "Post Entry"
        CType(Me.dgvOrderDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvOrderDetails As System.Windows.Forms.DataGridView
    Friend WithEvents txtEntryNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend dtpPostEntryDate As UIProjectTask.CalendarColumn
    Friend WithEvents txtRemarks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtReasonCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtPostEntryID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cboStaff As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents lblBillOfLading As System.Windows.Forms.Label
    Friend WithEvents btnSavePostEntry As System.Windows.Forms.Button
End Class
