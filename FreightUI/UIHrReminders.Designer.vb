<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIHrReminders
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
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.lblReminderTypeCaption = New System.Windows.Forms.Label
        Me.cboReminderType = New Stimulsoft.Controls.StiComboBox
        Me.lblVenueCaption = New System.Windows.Forms.Label
        Me.txtVenue = New System.Windows.Forms.TextBox
        Me.lblNextReminderCaption = New System.Windows.Forms.Label
        Me.dtpNextReminder = New System.Windows.Forms.DateTimePicker
        Me.lblLastRenewedCaption = New System.Windows.Forms.Label
        Me.dtpLastRenewed = New System.Windows.Forms.DateTimePicker
        Me.lblAssetCaption = New System.Windows.Forms.Label
        Me.cboAsset = New Stimulsoft.Controls.StiComboBox
        Me.lblDetailsCaption = New System.Windows.Forms.Label
        Me.txtDetails = New System.Windows.Forms.TextBox
        Me.chkItemFinished = New System.Windows.Forms.CheckBox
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
        Me.ColumnHeader1.Text = "Activity"
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Venue"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Next Reminder"
        Me.ColumnHeader3.Width = 85
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Last Done"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Details"
        Me.ColumnHeader5.Width = 110
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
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
        'lblReminderTypeCaption
        '
        Me.lblReminderTypeCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblReminderTypeCaption.Name = "lblReminderTypeCaption"
        Me.lblReminderTypeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblReminderTypeCaption.Text = "Activity Type:"
        '
        'cboReminderType
        '
        Me.cboReminderType.Location = New System.Drawing.Point(130, 10)
        Me.cboReminderType.Name = "cboReminderType"
        Me.cboReminderType.Size = New System.Drawing.Size(225, 22)
        Me.cboReminderType.TabIndex = 0
        Me.cboReminderType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblVenueCaption
        '
        Me.lblVenueCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblVenueCaption.Name = "lblVenueCaption"
        Me.lblVenueCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblVenueCaption.Text = "Venue:"
        '
        'txtVenue
        '
        Me.txtVenue.Location = New System.Drawing.Point(130, 40)
        Me.txtVenue.Name = "txtVenue"
        Me.txtVenue.Size = New System.Drawing.Size(225, 22)
        Me.txtVenue.TabIndex = 1
        '
        'lblNextReminderCaption
        '
        Me.lblNextReminderCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblNextReminderCaption.Name = "lblNextReminderCaption"
        Me.lblNextReminderCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblNextReminderCaption.Text = "Next Reminder:"
        '
        'dtpNextReminder
        '
        Me.dtpNextReminder.Location = New System.Drawing.Point(130, 70)
        Me.dtpNextReminder.Name = "dtpNextReminder"
        Me.dtpNextReminder.Size = New System.Drawing.Size(225, 22)
        Me.dtpNextReminder.TabIndex = 2
        Me.dtpNextReminder.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblLastRenewedCaption
        '
        Me.lblLastRenewedCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblLastRenewedCaption.Name = "lblLastRenewedCaption"
        Me.lblLastRenewedCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblLastRenewedCaption.Text = "Last Done:"
        '
        'dtpLastRenewed
        '
        Me.dtpLastRenewed.Location = New System.Drawing.Point(130, 100)
        Me.dtpLastRenewed.Name = "dtpLastRenewed"
        Me.dtpLastRenewed.Size = New System.Drawing.Size(225, 22)
        Me.dtpLastRenewed.TabIndex = 3
        Me.dtpLastRenewed.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblAssetCaption
        '
        Me.lblAssetCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblAssetCaption.Name = "lblAssetCaption"
        Me.lblAssetCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblAssetCaption.Text = "Asset:"
        '
        'cboAsset
        '
        Me.cboAsset.Location = New System.Drawing.Point(130, 130)
        Me.cboAsset.Name = "cboAsset"
        Me.cboAsset.Size = New System.Drawing.Size(225, 22)
        Me.cboAsset.TabIndex = 4
        Me.cboAsset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblDetailsCaption
        '
        Me.lblDetailsCaption.Location = New System.Drawing.Point(6, 163)
        Me.lblDetailsCaption.Name = "lblDetailsCaption"
        Me.lblDetailsCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDetailsCaption.Text = "Details:"
        '
        'txtDetails
        '
        Me.txtDetails.Location = New System.Drawing.Point(130, 160)
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(225, 60)
        Me.txtDetails.TabIndex = 5
        Me.txtDetails.Multiline = True
        '
        'chkItemFinished
        '
        Me.chkItemFinished.Location = New System.Drawing.Point(130, 228)
        Me.chkItemFinished.Name = "chkItemFinished"
        Me.chkItemFinished.Size = New System.Drawing.Size(225, 22)
        Me.chkItemFinished.TabIndex = 6
        Me.chkItemFinished.Text = "Finished"
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblReminderTypeCaption)
        Me.pnlMain.Controls.Add(Me.cboReminderType)
        Me.pnlMain.Controls.Add(Me.lblVenueCaption)
        Me.pnlMain.Controls.Add(Me.txtVenue)
        Me.pnlMain.Controls.Add(Me.lblNextReminderCaption)
        Me.pnlMain.Controls.Add(Me.dtpNextReminder)
        Me.pnlMain.Controls.Add(Me.lblLastRenewedCaption)
        Me.pnlMain.Controls.Add(Me.dtpLastRenewed)
        Me.pnlMain.Controls.Add(Me.lblAssetCaption)
        Me.pnlMain.Controls.Add(Me.cboAsset)
        Me.pnlMain.Controls.Add(Me.lblDetailsCaption)
        Me.pnlMain.Controls.Add(Me.txtDetails)
        Me.pnlMain.Controls.Add(Me.chkItemFinished)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 262)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 312)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 312)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 312)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 312)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIHrReminders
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
        Me.Name = "UIHrReminders"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HR Reminders"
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
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblReminderTypeCaption As System.Windows.Forms.Label
    Friend WithEvents cboReminderType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblVenueCaption As System.Windows.Forms.Label
    Friend WithEvents txtVenue As System.Windows.Forms.TextBox
    Friend WithEvents lblNextReminderCaption As System.Windows.Forms.Label
    Friend WithEvents dtpNextReminder As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblLastRenewedCaption As System.Windows.Forms.Label
    Friend WithEvents dtpLastRenewed As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAssetCaption As System.Windows.Forms.Label
    Friend WithEvents cboAsset As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblDetailsCaption As System.Windows.Forms.Label
    Friend WithEvents txtDetails As System.Windows.Forms.TextBox
    Friend WithEvents chkItemFinished As System.Windows.Forms.CheckBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
