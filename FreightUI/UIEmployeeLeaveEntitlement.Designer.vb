<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIEmployeeLeaveEntitlement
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
        Me.lblPositionCaption = New System.Windows.Forms.Label
        Me.cboPosition = New Stimulsoft.Controls.StiComboBox
        Me.lblLeaveTypeCaption = New System.Windows.Forms.Label
        Me.cboLeaveType = New Stimulsoft.Controls.StiComboBox
        Me.lblStartDurationCaption = New System.Windows.Forms.Label
        Me.txtStartDuration = New System.Windows.Forms.TextBox
        Me.lblEndDurationCaption = New System.Windows.Forms.Label
        Me.txtEndDuration = New System.Windows.Forms.TextBox
        Me.lblNoOfDaysCaption = New System.Windows.Forms.Label
        Me.txtNoOfDays = New System.Windows.Forms.TextBox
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
        Me.ColumnHeader1.Text = "Position"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Leave Type"
        Me.ColumnHeader2.Width = 110
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "From (Yrs)"
        Me.ColumnHeader3.Width = 75
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "To (Yrs)"
        Me.ColumnHeader4.Width = 75
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Days"
        Me.ColumnHeader5.Width = 60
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
        'lblPositionCaption
        '
        Me.lblPositionCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblPositionCaption.Name = "lblPositionCaption"
        Me.lblPositionCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblPositionCaption.Text = "Position Classification:"
        '
        'cboPosition
        '
        Me.cboPosition.Location = New System.Drawing.Point(130, 10)
        Me.cboPosition.Name = "cboPosition"
        Me.cboPosition.Size = New System.Drawing.Size(225, 22)
        Me.cboPosition.TabIndex = 0
        Me.cboPosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblLeaveTypeCaption
        '
        Me.lblLeaveTypeCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblLeaveTypeCaption.Name = "lblLeaveTypeCaption"
        Me.lblLeaveTypeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblLeaveTypeCaption.Text = "Leave Type:"
        '
        'cboLeaveType
        '
        Me.cboLeaveType.Location = New System.Drawing.Point(130, 40)
        Me.cboLeaveType.Name = "cboLeaveType"
        Me.cboLeaveType.Size = New System.Drawing.Size(225, 22)
        Me.cboLeaveType.TabIndex = 1
        Me.cboLeaveType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblStartDurationCaption
        '
        Me.lblStartDurationCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblStartDurationCaption.Name = "lblStartDurationCaption"
        Me.lblStartDurationCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblStartDurationCaption.Text = "From (Years):"
        '
        'txtStartDuration
        '
        Me.txtStartDuration.Location = New System.Drawing.Point(130, 70)
        Me.txtStartDuration.Name = "txtStartDuration"
        Me.txtStartDuration.Size = New System.Drawing.Size(225, 22)
        Me.txtStartDuration.TabIndex = 2
        '
        'lblEndDurationCaption
        '
        Me.lblEndDurationCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblEndDurationCaption.Name = "lblEndDurationCaption"
        Me.lblEndDurationCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblEndDurationCaption.Text = "To (Years):"
        '
        'txtEndDuration
        '
        Me.txtEndDuration.Location = New System.Drawing.Point(130, 100)
        Me.txtEndDuration.Name = "txtEndDuration"
        Me.txtEndDuration.Size = New System.Drawing.Size(225, 22)
        Me.txtEndDuration.TabIndex = 3
        '
        'lblNoOfDaysCaption
        '
        Me.lblNoOfDaysCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblNoOfDaysCaption.Name = "lblNoOfDaysCaption"
        Me.lblNoOfDaysCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblNoOfDaysCaption.Text = "No. Of Days:"
        '
        'txtNoOfDays
        '
        Me.txtNoOfDays.Location = New System.Drawing.Point(130, 130)
        Me.txtNoOfDays.Name = "txtNoOfDays"
        Me.txtNoOfDays.Size = New System.Drawing.Size(225, 22)
        Me.txtNoOfDays.TabIndex = 4
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblPositionCaption)
        Me.pnlMain.Controls.Add(Me.cboPosition)
        Me.pnlMain.Controls.Add(Me.lblLeaveTypeCaption)
        Me.pnlMain.Controls.Add(Me.cboLeaveType)
        Me.pnlMain.Controls.Add(Me.lblStartDurationCaption)
        Me.pnlMain.Controls.Add(Me.txtStartDuration)
        Me.pnlMain.Controls.Add(Me.lblEndDurationCaption)
        Me.pnlMain.Controls.Add(Me.txtEndDuration)
        Me.pnlMain.Controls.Add(Me.lblNoOfDaysCaption)
        Me.pnlMain.Controls.Add(Me.txtNoOfDays)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 164)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 214)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 214)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 214)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 214)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIEmployeeLeaveEntitlement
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
        Me.Name = "UIEmployeeLeaveEntitlement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Leave Entitlement"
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
    Friend WithEvents lblPositionCaption As System.Windows.Forms.Label
    Friend WithEvents cboPosition As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblLeaveTypeCaption As System.Windows.Forms.Label
    Friend WithEvents cboLeaveType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblStartDurationCaption As System.Windows.Forms.Label
    Friend WithEvents txtStartDuration As System.Windows.Forms.TextBox
    Friend WithEvents lblEndDurationCaption As System.Windows.Forms.Label
    Friend WithEvents txtEndDuration As System.Windows.Forms.TextBox
    Friend WithEvents lblNoOfDaysCaption As System.Windows.Forms.Label
    Friend WithEvents txtNoOfDays As System.Windows.Forms.TextBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
