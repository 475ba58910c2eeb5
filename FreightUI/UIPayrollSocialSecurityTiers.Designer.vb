<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIPayrollSocialSecurityTiers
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
        Me.lvResults = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.lblTierNameCaption = New System.Windows.Forms.Label
        Me.txtTierName = New System.Windows.Forms.TextBox
        Me.lblTierCaption = New System.Windows.Forms.Label
        Me.txtTier = New System.Windows.Forms.TextBox
        Me.lblPercentCaption = New System.Windows.Forms.Label
        Me.txtPercent = New System.Windows.Forms.TextBox
        Me.lblAccountCaption = New System.Windows.Forms.Label
        Me.cboAccount = New Stimulsoft.Controls.StiComboBox
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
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
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Tier Name"
        Me.ColumnHeader1.Width = 160
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Tier"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Percent"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Account"
        Me.ColumnHeader4.Width = 150
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 40)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(500, 450)
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'lblTierNameCaption
        '
        Me.lblTierNameCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblTierNameCaption.Name = "lblTierNameCaption"
        Me.lblTierNameCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblTierNameCaption.Text = "Tier Name:"
        '
        'txtTierName
        '
        Me.txtTierName.Location = New System.Drawing.Point(130, 10)
        Me.txtTierName.Name = "txtTierName"
        Me.txtTierName.Size = New System.Drawing.Size(225, 22)
        Me.txtTierName.TabIndex = 0
        '
        'lblTierCaption
        '
        Me.lblTierCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblTierCaption.Name = "lblTierCaption"
        Me.lblTierCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblTierCaption.Text = "Tier:"
        '
        'txtTier
        '
        Me.txtTier.Location = New System.Drawing.Point(130, 40)
        Me.txtTier.Name = "txtTier"
        Me.txtTier.Size = New System.Drawing.Size(225, 22)
        Me.txtTier.TabIndex = 1
        '
        'lblPercentCaption
        '
        Me.lblPercentCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblPercentCaption.Name = "lblPercentCaption"
        Me.lblPercentCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblPercentCaption.Text = "Percent:"
        '
        'txtPercent
        '
        Me.txtPercent.Location = New System.Drawing.Point(130, 70)
        Me.txtPercent.Name = "txtPercent"
        Me.txtPercent.Size = New System.Drawing.Size(225, 22)
        Me.txtPercent.TabIndex = 2
        '
        'lblAccountCaption
        '
        Me.lblAccountCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblAccountCaption.Name = "lblAccountCaption"
        Me.lblAccountCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblAccountCaption.Text = "Account:"
        '
        'cboAccount
        '
        Me.cboAccount.Location = New System.Drawing.Point(130, 100)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Size = New System.Drawing.Size(225, 22)
        Me.cboAccount.TabIndex = 3
        Me.cboAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblTierNameCaption)
        Me.pnlMain.Controls.Add(Me.txtTierName)
        Me.pnlMain.Controls.Add(Me.lblTierCaption)
        Me.pnlMain.Controls.Add(Me.txtTier)
        Me.pnlMain.Controls.Add(Me.lblPercentCaption)
        Me.pnlMain.Controls.Add(Me.txtPercent)
        Me.pnlMain.Controls.Add(Me.lblAccountCaption)
        Me.pnlMain.Controls.Add(Me.cboAccount)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 134)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 184)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 184)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 184)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 184)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIPayrollSocialSecurityTiers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 525)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UIPayrollSocialSecurityTiers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Social Security Tiers"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblTierNameCaption As System.Windows.Forms.Label
    Friend WithEvents txtTierName As System.Windows.Forms.TextBox
    Friend WithEvents lblTierCaption As System.Windows.Forms.Label
    Friend WithEvents txtTier As System.Windows.Forms.TextBox
    Friend WithEvents lblPercentCaption As System.Windows.Forms.Label
    Friend WithEvents txtPercent As System.Windows.Forms.TextBox
    Friend WithEvents lblAccountCaption As System.Windows.Forms.Label
    Friend WithEvents cboAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
