<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIPayrollOptions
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
        Me.components = New System.ComponentModel.Container
        Me.lblResults = New System.Windows.Forms.Label
        Me.lblSaveResults = New System.Windows.Forms.Label
        Me.lblId = New System.Windows.Forms.Label
        Me.lblDateCaption = New System.Windows.Forms.Label
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.lblPreparedCaption = New System.Windows.Forms.Label
        Me.cboPreparedBy = New Stimulsoft.Controls.StiComboBox
        Me.lblApprovedCaption = New System.Windows.Forms.Label
        Me.cboApprovedBy = New Stimulsoft.Controls.StiComboBox
        Me.btnSaveSignatories = New System.Windows.Forms.Button
        Me.lvResults = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.btnOpen = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblResults
        '
        Me.lblResults.Location = New System.Drawing.Point(12, 496)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(237, 20)
        '
        'lblSaveResults
        '
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(250, 496)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(300, 20)
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(820, 496)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(40, 20)
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'lblDateCaption
        '
        Me.lblDateCaption.Location = New System.Drawing.Point(12, 6)
        Me.lblDateCaption.Name = "lblDateCaption"
        Me.lblDateCaption.Size = New System.Drawing.Size(90, 24)
        Me.lblDateCaption.Text = "Payroll Month:"
        Me.lblDateCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(108, 6)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(110, 24)
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblPreparedCaption
        '
        Me.lblPreparedCaption.Location = New System.Drawing.Point(224, 6)
        Me.lblPreparedCaption.Name = "lblPreparedCaption"
        Me.lblPreparedCaption.Size = New System.Drawing.Size(80, 24)
        Me.lblPreparedCaption.Text = "Prepared By:"
        Me.lblPreparedCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboPreparedBy
        '
        Me.cboPreparedBy.Location = New System.Drawing.Point(310, 6)
        Me.cboPreparedBy.Name = "cboPreparedBy"
        Me.cboPreparedBy.Size = New System.Drawing.Size(170, 24)
        Me.cboPreparedBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblApprovedCaption
        '
        Me.lblApprovedCaption.Location = New System.Drawing.Point(486, 6)
        Me.lblApprovedCaption.Name = "lblApprovedCaption"
        Me.lblApprovedCaption.Size = New System.Drawing.Size(80, 24)
        Me.lblApprovedCaption.Text = "Approved By:"
        Me.lblApprovedCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboApprovedBy
        '
        Me.cboApprovedBy.Location = New System.Drawing.Point(572, 6)
        Me.cboApprovedBy.Name = "cboApprovedBy"
        Me.cboApprovedBy.Size = New System.Drawing.Size(170, 24)
        Me.cboApprovedBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'btnSaveSignatories
        '
        Me.btnSaveSignatories.Location = New System.Drawing.Point(748, 6)
        Me.btnSaveSignatories.Name = "btnSaveSignatories"
        Me.btnSaveSignatories.Size = New System.Drawing.Size(70, 24)
        Me.btnSaveSignatories.Text = "&Save"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Payroll Setup"
        Me.ColumnHeader1.Width = 220
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "What It Holds"
        Me.ColumnHeader2.Width = 600
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 40)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(860, 450)
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(12, 520)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(85, 28)
        Me.btnOpen.Text = "&Open"
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(102, 520)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIPayrollOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 560)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblDateCaption)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.lblPreparedCaption)
        Me.Controls.Add(Me.cboPreparedBy)
        Me.Controls.Add(Me.lblApprovedCaption)
        Me.Controls.Add(Me.cboApprovedBy)
        Me.Controls.Add(Me.btnSaveSignatories)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UIPayrollOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payroll Options"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lblDateCaption As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblPreparedCaption As System.Windows.Forms.Label
    Friend WithEvents cboPreparedBy As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblApprovedCaption As System.Windows.Forms.Label
    Friend WithEvents cboApprovedBy As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnSaveSignatories As System.Windows.Forms.Button
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
