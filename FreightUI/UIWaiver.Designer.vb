<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIWaiver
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
        Me.lblBLCaption = New System.Windows.Forms.Label
        Me.txtBillofLading = New System.Windows.Forms.TextBox
        Me.lblShipLineCaption = New System.Windows.Forms.Label
        Me.cboShipLine = New Stimulsoft.Controls.StiComboBox
        Me.btnAddLine = New System.Windows.Forms.Button
        Me.lblDaysCaption = New System.Windows.Forms.Label
        Me.txtDays = New System.Windows.Forms.TextBox
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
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
        'lblBLCaption
        '
        Me.lblBLCaption.Location = New System.Drawing.Point(12, 6)
        Me.lblBLCaption.Name = "lblBLCaption"
        Me.lblBLCaption.Size = New System.Drawing.Size(90, 24)
        Me.lblBLCaption.Text = "Bill Of Lading:"
        Me.lblBLCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBillofLading
        '
        Me.txtBillofLading.Location = New System.Drawing.Point(108, 6)
        Me.txtBillofLading.Name = "txtBillofLading"
        Me.txtBillofLading.Size = New System.Drawing.Size(150, 24)
        '
        'lblShipLineCaption
        '
        Me.lblShipLineCaption.Location = New System.Drawing.Point(264, 6)
        Me.lblShipLineCaption.Name = "lblShipLineCaption"
        Me.lblShipLineCaption.Size = New System.Drawing.Size(90, 24)
        Me.lblShipLineCaption.Text = "Shipping Line:"
        Me.lblShipLineCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboShipLine
        '
        Me.cboShipLine.Location = New System.Drawing.Point(360, 6)
        Me.cboShipLine.Name = "cboShipLine"
        Me.cboShipLine.Size = New System.Drawing.Size(180, 24)
        Me.cboShipLine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'btnAddLine
        '
        Me.btnAddLine.Location = New System.Drawing.Point(546, 6)
        Me.btnAddLine.Name = "btnAddLine"
        Me.btnAddLine.Size = New System.Drawing.Size(75, 24)
        Me.btnAddLine.Text = "&Add Line"
        '
        'lblDaysCaption
        '
        Me.lblDaysCaption.Location = New System.Drawing.Point(627, 6)
        Me.lblDaysCaption.Name = "lblDaysCaption"
        Me.lblDaysCaption.Size = New System.Drawing.Size(40, 24)
        Me.lblDaysCaption.Text = "Days:"
        Me.lblDaysCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDays
        '
        Me.txtDays.Location = New System.Drawing.Point(673, 6)
        Me.txtDays.Name = "txtDays"
        Me.txtDays.Size = New System.Drawing.Size(50, 24)
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(729, 6)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 24)
        Me.btnRefresh.Text = "&Preview"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 40)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(860, 450)
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(12, 520)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIWaiver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 560)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblBLCaption)
        Me.Controls.Add(Me.txtBillofLading)
        Me.Controls.Add(Me.lblShipLineCaption)
        Me.Controls.Add(Me.cboShipLine)
        Me.Controls.Add(Me.btnAddLine)
        Me.Controls.Add(Me.lblDaysCaption)
        Me.Controls.Add(Me.txtDays)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UIWaiver"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Demurrage Waiver Letter"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lblBLCaption As System.Windows.Forms.Label
    Friend WithEvents txtBillofLading As System.Windows.Forms.TextBox
    Friend WithEvents lblShipLineCaption As System.Windows.Forms.Label
    Friend WithEvents cboShipLine As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnAddLine As System.Windows.Forms.Button
    Friend WithEvents lblDaysCaption As System.Windows.Forms.Label
    Friend WithEvents txtDays As System.Windows.Forms.TextBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
