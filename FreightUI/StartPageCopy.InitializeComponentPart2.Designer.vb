Partial Public Class StartPageCopy
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartPage))
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(281, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Future Activity"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(29, 203)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Date passed"
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.BackColor = System.Drawing.Color.DarkBlue
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Location = New System.Drawing.Point(126, 202)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(18, 14)
        Me.TextBox11.TabIndex = 36
        '
        'TextBox16
        '
        Me.TextBox16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox16.BackColor = System.Drawing.Color.Black
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Location = New System.Drawing.Point(258, 202)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(18, 14)
        Me.TextBox16.TabIndex = 35
        '
        'TextBox17
        '
        Me.TextBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox17.BackColor = System.Drawing.Color.Red
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Location = New System.Drawing.Point(7, 202)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(18, 14)
        Me.TextBox17.TabIndex = 34
        '
        'lnkHRReminderRefresh
        '
        Me.lnkHRReminderRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkHRReminderRefresh.AutoSize = True
        Me.lnkHRReminderRefresh.BackColor = System.Drawing.Color.Transparent
        Me.lnkHRReminderRefresh.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkHRReminderRefresh.Location = New System.Drawing.Point(3, 171)
        Me.lnkHRReminderRefresh.Name = "lnkHRReminderRefresh"
        Me.lnkHRReminderRefresh.Size = New System.Drawing.Size(61, 16)
        Me.lnkHRReminderRefresh.TabIndex = 33
        Me.lnkHRReminderRefresh.TabStop = True
        Me.lnkHRReminderRefresh.Text = "REFRESH"
        '
        'lnkEditAlert
        '
        Me.lnkEditAlert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkEditAlert.Enabled = False
        Me.lnkEditAlert.Location = New System.Drawing.Point(215, 170)
        Me.lnkEditAlert.Name = "lnkEditAlert"
        Me.lnkEditAlert.Size = New System.Drawing.Size(92, 20)
        Me.lnkEditAlert.TabIndex = 31
        Me.lnkEditAlert.Values.Text = "VIEW ACTIVITY"
        '
        'lnkNewAlert
        '
        Me.lnkNewAlert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkNewAlert.Location = New System.Drawing.Point(104, 170)
        Me.lnkNewAlert.Name = "lnkNewAlert"
        Me.lnkNewAlert.Size = New System.Drawing.Size(91, 20)
        Me.lnkNewAlert.TabIndex = 32
        Me.lnkNewAlert.Values.Text = "NEW ACTIVITY"
        '
        'lvStickerAlert
        '
        Me.lvStickerAlert.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvStickerAlert.BackColor = System.Drawing.Color.White
        Me.lvStickerAlert.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStickerAlert.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader35})
        Me.lvStickerAlert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvStickerAlert.ForeColor = System.Drawing.Color.Black
        Me.lvStickerAlert.FullRowSelect = True
        Me.lvStickerAlert.HideSelection = False
        Me.lvStickerAlert.Location = New System.Drawing.Point(8, 3)
        Me.lvStickerAlert.Name = "lvStickerAlert"
        Me.lvStickerAlert.Size = New System.Drawing.Size(544, 124)
        Me.lvStickerAlert.TabIndex = 17
        Me.lvStickerAlert.UseCompatibleStateImageBehavior = False
        Me.lvStickerAlert.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Date"
        Me.ColumnHeader9.Width = 119
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Activity"
        Me.ColumnHeader10.Width = 256
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "Venue"
        Me.ColumnHeader35.Width = 164
        '
        'krPageHRLeave
        '
        Me.krPageHRLeave.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageHRLeave.Controls.Add(Me.lnkRefreshEmployeeLeave)
        Me.krPageHRLeave.Controls.Add(Me.Label8)
        Me.krPageHRLeave.Controls.Add(Me.TextBox18)
        Me.krPageHRLeave.Controls.Add(Me.TextBox19)
        Me.krPageHRLeave.Controls.Add(Me.Label9)
        Me.krPageHRLeave.Controls.Add(Me.TextBox20)
        Me.krPageHRLeave.Controls.Add(Me.Label17)
        Me.krPageHRLeave.Controls.Add(Me.TextBox21)
        Me.krPageHRLeave.Controls.Add(Me.Label25)
        Me.krPageHRLeave.Controls.Add(Me.lvEmployeesResuming)
        Me.krPageHRLeave.Flags = 65534
        Me.krPageHRLeave.LastVisibleSet = True
        Me.krPageHRLeave.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageHRLeave.Name = "krPageHRLeave"
        Me.krPageHRLeave.Size = New System.Drawing.Size(560, 223)
        Me.krPageHRLeave.Text = "EMPLOYEE LEAVE"
        Me.krPageHRLeave.ToolTipTitle = "Page ToolTip"
        Me.krPageHRLeave.UniqueName = "7667DD3812FC4352C8B935009EE147EB"
        Me.krPageHRLeave.Visible = False
        '
        'lnkRefreshEmployeeLeave
        '
        Me.lnkRefreshEmployeeLeave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkRefreshEmployeeLeave.AutoSize = True
        Me.lnkRefreshEmployeeLeave.BackColor = System.Drawing.Color.Transparent
        Me.lnkRefreshEmployeeLeave.Location = New System.Drawing.Point(509, 200)
        Me.lnkRefreshEmployeeLeave.Name = "lnkRefreshEmployeeLeave"
        Me.lnkRefreshEmployeeLeave.Size = New System.Drawing.Size(45, 13)
        Me.lnkRefreshEmployeeLeave.TabIndex = 26
        Me.lnkRefreshEmployeeLeave.TabStop = True
        Me.lnkRefreshEmployeeLeave.Text = "Refresh"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(418, 201)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Resume Today"
        '
        'TextBox18
        '
        Me.TextBox18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox18.BackColor = System.Drawing.Color.DarkGreen
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.ForeColor = System.Drawing.Color.Blue
        Me.TextBox18.Location = New System.Drawing.Point(395, 201)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(18, 14)
        Me.TextBox18.TabIndex = 24
        '
        'TextBox19
        '
        Me.TextBox19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox19.BackColor = System.Drawing.Color.Red
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Location = New System.Drawing.Point(9, 201)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(18, 14)
        Me.TextBox19.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(163, 201)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "End date <= 5 days"
        '
        'TextBox20
        '
        Me.TextBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox20.BackColor = System.Drawing.Color.Black
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Location = New System.Drawing.Point(296, 202)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(18, 14)
        Me.TextBox20.TabIndex = 19
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(319, 202)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "< 30 Days"
        '
        'TextBox21
        '
        Me.TextBox21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox21.BackColor = System.Drawing.Color.DarkBlue
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Location = New System.Drawing.Point(141, 201)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(18, 14)
        Me.TextBox21.TabIndex = 20
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(31, 202)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 13)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "End date passed"
        '
        'lvEmployeesResuming
        '
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn15)
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn12)
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn13)
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn14)
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn17)
        Me.lvEmployeesResuming.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvEmployeesResuming.CellEditUseWholeCell = False
        Me.lvEmployeesResuming.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn15, Me.OlvColumn12, Me.OlvColumn13, Me.OlvColumn14, Me.OlvColumn17})
        Me.lvEmployeesResuming.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvEmployeesResuming.FullRowSelect = True
        Me.lvEmployeesResuming.GridLines = True
        Me.lvEmployeesResuming.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvEmployeesResuming.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvEmployeesResuming.Location = New System.Drawing.Point(2, 5)
        Me.lvEmployeesResuming.Name = "lvEmployeesResuming"
        Me.lvEmployeesResuming.ShowGroups = False
        Me.lvEmployeesResuming.Size = New System.Drawing.Size(552, 185)
        Me.lvEmployeesResuming.TabIndex = 0
        Me.lvEmployeesResuming.UseCompatibleStateImageBehavior = False
        Me.lvEmployeesResuming.View = System.Windows.Forms.View.Details
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "employee.Dept.name"
        Me.OlvColumn15.Text = "Dept"
        Me.OlvColumn15.Width = 101
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "employee.CompleteName"
        Me.OlvColumn12.Text = "Employee Name"
        Me.OlvColumn12.Width = 171
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "LeaveEnd"
        Me.OlvColumn13.AspectToStringFormat = "{0:D}"
        Me.OlvColumn13.Text = "Leave End"
        Me.OlvColumn13.Width = 180
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "DaysLeft1"
        Me.OlvColumn14.Text = "Days Left"
        Me.OlvColumn14.Width = 95
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "ContactNumber"
        Me.OlvColumn17.Text = "Contact Number"
        Me.OlvColumn17.Width = 80
        '
        'KryptonPanel7
        '
        Me.KryptonPanel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel7.Controls.Add(Me.lnkDutyDelays)
        Me.KryptonPanel7.Controls.Add(Me.lnkNewMemo)
        Me.KryptonPanel7.Controls.Add(Me.KryptonPanel5)
        Me.KryptonPanel7.Controls.Add(Me.KryptonPanel4)
        Me.KryptonPanel7.Controls.Add(Me.Label15)
        Me.KryptonPanel7.Controls.Add(Me.TextBox7)
        Me.KryptonPanel7.Controls.Add(Me.Label16)
        Me.KryptonPanel7.Controls.Add(Me.KryptonPanel3)
        Me.KryptonPanel7.Controls.Add(Me.TextBox8)
        Me.KryptonPanel7.Controls.Add(Me.Label24)
        Me.KryptonPanel7.Controls.Add(Me.TextBox9)
        Me.KryptonPanel7.Controls.Add(Me.KryptonHeader3)
        Me.KryptonPanel7.Controls.Add(Me.lnkLoadMemos)
        Me.KryptonPanel7.Controls.Add(Me.lvMemos)
        Me.KryptonPanel7.Location = New System.Drawing.Point(1, 14)
        Me.KryptonPanel7.Name = "KryptonPanel7"
        Me.KryptonPanel7.Size = New System.Drawing.Size(412, 250)
        Me.KryptonPanel7.TabIndex = 22
        '
        'lnkDutyDelays
        '
        Me.lnkDutyDelays.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkDutyDelays.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.lnkDutyDelays.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkDutyDelays.Location = New System.Drawing.Point(3, 161)
        Me.lnkDutyDelays.Name = "lnkDutyDelays"
        Me.lnkDutyDelays.OverrideNotVisited.LongText.Color1 = System.Drawing.Color.Black
        Me.lnkDutyDelays.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.OverrideNotVisited.ShortText.Color2 = System.Drawing.Color.Black
        Me.lnkDutyDelays.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.lnkDutyDelays.Size = New System.Drawing.Size(170, 19)
        Me.lnkDutyDelays.StateCommon.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateCommon.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDutyDelays.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateDisabled.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnkDutyDelays.StateDisabled.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateDisabled.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateDisabled.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateNormal.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateNormal.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateNormal.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDutyDelays.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateNormal.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDutyDelays.TabIndex = 20
        Me.lnkDutyDelays.Values.ExtraText = "Delayed Duty BLs"
        Me.lnkDutyDelays.Values.Text = "Delayed"
        '
        'lnkNewMemo
        '
        Me.lnkNewMemo.AutoSize = True
        Me.lnkNewMemo.BackColor = System.Drawing.Color.Transparent
        Me.lnkNewMemo.Location = New System.Drawing.Point(269, 16)
        Me.lnkNewMemo.Name = "lnkNewMemo"
        Me.lnkNewMemo.Size = New System.Drawing.Size(59, 13)
        Me.lnkNewMemo.TabIndex = 10
        Me.lnkNewMemo.TabStop = True
        Me.lnkNewMemo.Text = "New Memo"
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel5.Controls.Add(Me.lnkViewReport)
        Me.KryptonPanel5.Controls.Add(Me.lnkNewReport)
        Me.KryptonPanel5.Location = New System.Drawing.Point(0, 221)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel5.Size = New System.Drawing.Size(175, 26)
        Me.KryptonPanel5.TabIndex = 19
        '
        'lnkViewReport
        '
        Me.lnkViewReport.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.lnkViewReport.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkViewReport.Location = New System.Drawing.Point(5, 5)
        Me.lnkViewReport.Name = "lnkViewReport"
        Me.lnkViewReport.Size = New System.Drawing.Size(77, 16)
        Me.lnkViewReport.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkViewReport.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkViewReport.StateNormal.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkViewReport.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkViewReport.TabIndex = 16
        Me.lnkViewReport.Values.Text = "View Reports"
        '
        'lnkNewReport
        '
        Me.lnkNewReport.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.lnkNewReport.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkNewReport.Location = New System.Drawing.Point(96, 6)
        Me.lnkNewReport.Name = "lnkNewReport"
        Me.lnkNewReport.Size = New System.Drawing.Size(70, 16)
        Me.lnkNewReport.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewReport.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewReport.StateNormal.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewReport.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewReport.TabIndex = 16
        Me.lnkNewReport.Values.Text = "New Report"
        '
        'KryptonPanel4
        '
        Me.KryptonPanel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel4.Controls.Add(Me.lnkMsgRefresh)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel4.Controls.Add(Me.lnkNewReminder)
        Me.KryptonPanel4.Controls.Add(Me.lnkNewReminders)
        Me.KryptonPanel4.Controls.Add(Me.lnkReminders)
        Me.KryptonPanel4.Location = New System.Drawing.Point(4, 196)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel4.Size = New System.Drawing.Size(166, 24)
        Me.KryptonPanel4.TabIndex = 18
        '
        'lnkMsgRefresh
        '
        Me.lnkMsgRefresh.Location = New System.Drawing.Point(120, 45)
        Me.lnkMsgRefresh.Name = "lnkMsgRefresh"
        Me.lnkMsgRefresh.Size = New System.Drawing.Size(50, 16)
        Me.lnkMsgRefresh.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkMsgRefresh.TabIndex = 19
        Me.lnkMsgRefresh.Values.Text = "Refresh"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(8, 24)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel3.TabIndex = 18
        Me.KryptonLabel3.Values.Text = "New Reminders:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(8, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel2.TabIndex = 18
        Me.KryptonLabel2.Values.Text = "Reminders:"
        '
        'lnkNewReminder
        '
        Me.lnkNewReminder.Location = New System.Drawing.Point(8, 45)
        Me.lnkNewReminder.Name = "lnkNewReminder"
        Me.lnkNewReminder.Size = New System.Drawing.Size(85, 16)
        Me.lnkNewReminder.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewReminder.TabIndex = 17
        Me.lnkNewReminder.Values.Text = "New Reminder"
        '
        'lnkNewReminders
        '
        Me.lnkNewReminders.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.Custom1
        Me.lnkNewReminders.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.NeverUnderline
        Me.lnkNewReminders.Location = New System.Drawing.Point(113, 27)
        Me.lnkNewReminders.Name = "lnkNewReminders"
        Me.lnkNewReminders.Size = New System.Drawing.Size(16, 16)
        Me.lnkNewReminders.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewReminders.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkNewReminders.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewReminders.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewReminders.TabIndex = 16
        Me.lnkNewReminders.Values.Text = "0"
        '
        'lnkReminders
        '
        Me.lnkReminders.Location = New System.Drawing.Point(85, 3)
        Me.lnkReminders.Name = "lnkReminders"
        Me.lnkReminders.Size = New System.Drawing.Size(20, 21)
        Me.lnkReminders.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkReminders.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkReminders.TabIndex = 16
        Me.lnkReminders.Values.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(294, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 12)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Self or Dept. Memo"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Green
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Location = New System.Drawing.Point(272, 0)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(18, 14)
        Me.TextBox7.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(206, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 12)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Memo Seen"
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel3.Controls.Add(Me.lnkClientRenewals)
        Me.KryptonPanel3.Controls.Add(Me.pnlClearingCommands)
        Me.KryptonPanel3.Controls.Add(Me.lnkPendingIssues)
        Me.KryptonPanel3.Controls.Add(Me.lnkRefresh)
        Me.KryptonPanel3.Location = New System.Drawing.Point(173, 156)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel3.Size = New System.Drawing.Size(234, 91)
        Me.KryptonPanel3.StateCommon.Color1 = System.Drawing.Color.White
        Me.KryptonPanel3.StateCommon.Color2 = System.Drawing.Color.White
        Me.KryptonPanel3.TabIndex = 17
        '
        'lnkClientRenewals
        '
        Me.lnkClientRenewals.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkClientRenewals.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.lnkClientRenewals.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkClientRenewals.Location = New System.Drawing.Point(4, 32)
        Me.lnkClientRenewals.Name = "lnkClientRenewals"
        Me.lnkClientRenewals.OverrideNotVisited.LongText.Color1 = System.Drawing.Color.Magenta
        Me.lnkClientRenewals.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Purple
        Me.lnkClientRenewals.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.lnkClientRenewals.Size = New System.Drawing.Size(186, 19)
        Me.lnkClientRenewals.StateCommon.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateCommon.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkClientRenewals.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateDisabled.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnkClientRenewals.StateDisabled.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateDisabled.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateDisabled.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateNormal.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateNormal.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateNormal.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkClientRenewals.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateNormal.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkClientRenewals.TabIndex = 21
        Me.lnkClientRenewals.Values.ExtraText = "Client Items Expiring"
        Me.lnkClientRenewals.Values.Text = "Pending"
        '
        'pnlClearingCommands
        '
        Me.pnlClearingCommands.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlClearingCommands.Controls.Add(Me.lblpending)
        Me.pnlClearingCommands.Location = New System.Drawing.Point(2, 60)
        Me.pnlClearingCommands.Name = "pnlClearingCommands"
        Me.pnlClearingCommands.Size = New System.Drawing.Size(229, 26)
        Me.pnlClearingCommands.TabIndex = 20
        '
        'lblpending
        '
        Me.lblpending.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.lblpending.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lblpending.Location = New System.Drawing.Point(4, 3)
        Me.lblpending.Name = "lblpending"
        Me.lblpending.OverrideNotVisited.LongText.Color1 = System.Drawing.Color.Magenta
        Me.lblpending.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Purple
        Me.lblpending.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.lblpending.Size = New System.Drawing.Size(117, 19)
        Me.lblpending.StateCommon.LongText.Color1 = System.Drawing.Color.Red
        Me.lblpending.StateCommon.LongText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpending.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblpending.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateDisabled.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblpending.StateDisabled.LongText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateDisabled.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblpending.StateDisabled.ShortText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateNormal.LongText.Color1 = System.Drawing.Color.Red
        Me.lblpending.StateNormal.LongText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblpending.StateNormal.ShortText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpending.TabIndex = 16
        Me.lblpending.Values.ExtraText = "New BLs"
        Me.lblpending.Values.Text = "Pending"
        '
        'lnkPendingIssues
        '
        Me.lnkPendingIssues.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkPendingIssues.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.lnkPendingIssues.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkPendingIssues.Location = New System.Drawing.Point(2, 5)
        Me.lnkPendingIssues.Name = "lnkPendingIssues"
        Me.lnkPendingIssues.OverrideNotVisited.LongText.Color1 = System.Drawing.Color.Magenta
        Me.lnkPendingIssues.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Purple
        Me.lnkPendingIssues.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.lnkPendingIssues.Size = New System.Drawing.Size(164, 19)
        Me.lnkPendingIssues.StateCommon.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateCommon.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPendingIssues.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateDisabled.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnkPendingIssues.StateDisabled.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateDisabled.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateDisabled.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateNormal.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateNormal.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateNormal.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPendingIssues.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateNormal.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPendingIssues.TabIndex = 19
        Me.lnkPendingIssues.Values.ExtraText = "Pending Issue(s)"
        Me.lnkPendingIssues.Values.Text = "Pending"
        '
        'lnkRefresh
        '
        Me.lnkRefresh.ActiveLinkColor = System.Drawing.Color.Magenta
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.BackColor = System.Drawing.Color.Transparent
        Me.lnkRefresh.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkRefresh.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkRefresh.LinkColor = System.Drawing.Color.Black
        Me.lnkRefresh.Location = New System.Drawing.Point(186, 6)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(45, 13)
        Me.lnkRefresh.TabIndex = 1
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "Refresh"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Gray
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Location = New System.Drawing.Point(184, 16)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(18, 14)
        Me.TextBox8.TabIndex = 8
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(206, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 12)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "New Memo"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.RoyalBlue
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Location = New System.Drawing.Point(184, 2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(18, 14)
        Me.TextBox9.TabIndex = 6
        '
        'KryptonHeader3
        '
        Me.KryptonHeader3.Location = New System.Drawing.Point(4, -2)
        Me.KryptonHeader3.Name = "KryptonHeader3"
        Me.KryptonHeader3.Size = New System.Drawing.Size(183, 28)
        Me.KryptonHeader3.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonHeader3.TabIndex = 2
        Me.KryptonHeader3.Values.Description = "within a month"
        Me.KryptonHeader3.Values.Heading = "Memos"
        Me.KryptonHeader3.Values.Image = CType(resources.GetObject("KryptonHeader3.Values.Image"), System.Drawing.Image)
        '
        'lnkLoadMemos
        '
        Me.lnkLoadMemos.AutoSize = True
        Me.lnkLoadMemos.BackColor = System.Drawing.Color.Transparent
        Me.lnkLoadMemos.Location = New System.Drawing.Point(341, 16)
        Me.lnkLoadMemos.Name = "lnkLoadMemos"
        Me.lnkLoadMemos.Size = New System.Drawing.Size(66, 13)
        Me.lnkLoadMemos.TabIndex = 1
        Me.lnkLoadMemos.TabStop = True
        Me.lnkLoadMemos.Text = "Load Memos"
        '
        'lvMemos
        '
        Me.lvMemos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvMemos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvMemos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader30, Me.ColumnHeader32, Me.ColumnHeader31})
        Me.lvMemos.ContextMenuStrip = Me.cmuMemo
        Me.lvMemos.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvMemos.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lvMemos.FullRowSelect = True
        Me.lvMemos.HideSelection = False
        Me.lvMemos.Location = New System.Drawing.Point(5, 32)
        Me.lvMemos.MultiSelect = False
        Me.lvMemos.Name = "lvMemos"
        Me.lvMemos.Size = New System.Drawing.Size(402, 121)
        Me.lvMemos.TabIndex = 0
        Me.lvMemos.UseCompatibleStateImageBehavior = False
        Me.lvMemos.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "Date"
        Me.ColumnHeader30.Width = 85
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "From"
        Me.ColumnHeader32.Width = 140
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "Subject"
        Me.ColumnHeader31.Width = 175
        '
        'cmuMemo
        '
        Me.cmuMemo.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuMemo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditMemoToolStripMenuItem})
        Me.cmuMemo.Name = "cmuMemo"
        Me.cmuMemo.Size = New System.Drawing.Size(133, 26)
        '
        'EditMemoToolStripMenuItem
        '
        Me.EditMemoToolStripMenuItem.Name = "EditMemoToolStripMenuItem"
        Me.EditMemoToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.EditMemoToolStripMenuItem.Text = "Edit Memo"
        '
        'lblNewReminder
        '
        Me.lblNewReminder.AutoSize = True
        Me.lblNewReminder.Location = New System.Drawing.Point(137, 215)
        Me.lblNewReminder.Name = "lblNewReminder"
        Me.lblNewReminder.Size = New System.Drawing.Size(13, 13)
        Me.lblNewReminder.TabIndex = 20
        Me.lblNewReminder.Text = "0"
        Me.lblNewReminder.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.krNavNotifier)
        Me.Panel1.Controls.Add(Me.KryptonPanel2)
        Me.Panel1.Controls.Add(Me.pageHeader)
        Me.Panel1.Controls.Add(Me.picDBase)
        Me.Panel1.Controls.Add(Me.dtState)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(999, 326)
        Me.Panel1.TabIndex = 1
        '
        'krNavNotifier
        '
        Me.krNavNotifier.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.krNavNotifier.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.krNavNotifier.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.krNavNotifier.Location = New System.Drawing.Point(6, 35)
        Me.krNavNotifier.Name = "krNavNotifier"
        Me.krNavNotifier.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.krNavNotifier.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krpageShipment, Me.krPagePortProcesses, Me.krpageWarehouse, Me.krPageExportSummary, Me.krPageMD})
        Me.krNavNotifier.SelectedIndex = 0
        Me.krNavNotifier.Size = New System.Drawing.Size(990, 285)
        Me.krNavNotifier.StateCommon.RibbonGeneral.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krNavNotifier.StateCommon.Separator.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krNavNotifier.StateCommon.Tab.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krNavNotifier.StateCommon.Tab.Back.Color2 = System.Drawing.Color.Magenta
        Me.krNavNotifier.StateCommon.Tab.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krNavNotifier.TabIndex = 17
        Me.krNavNotifier.Text = "KryptonNavigator1"
        '
        'krpageShipment
        '
        Me.krpageShipment.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageShipment.Controls.Add(Me.KryptonPanel1)
        Me.krpageShipment.Flags = 65534
        Me.krpageShipment.LastVisibleSet = True
        Me.krpageShipment.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageShipment.Name = "krpageShipment"
        Me.krpageShipment.Size = New System.Drawing.Size(988, 256)
        Me.krpageShipment.Text = "EXPECTED SHIPMENT"
        Me.krpageShipment.ToolTipTitle = "Page ToolTip"
        Me.krpageShipment.UniqueName = "1A5D47A4B71A486F18B6FEDB7E8DC066"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblServerError)
        Me.KryptonPanel1.Controls.Add(Me.lnkCurrentUpdates)
        Me.KryptonPanel1.Controls.Add(Me.btnPortActivities)
        Me.KryptonPanel1.Controls.Add(Me.Label21)
        Me.KryptonPanel1.Controls.Add(Me.lblDatabase)
        Me.KryptonPanel1.Controls.Add(Me.TextBox6)
        Me.KryptonPanel1.Controls.Add(Me.lvConsolidations)
        Me.KryptonPanel1.Controls.Add(Me.Label22)
        Me.KryptonPanel1.Controls.Add(Me.Label12)
        Me.KryptonPanel1.Controls.Add(Me.Label20)
        Me.KryptonPanel1.Controls.Add(Me.TextBox5)
        Me.KryptonPanel1.Controls.Add(Me.lblNo)
        Me.KryptonPanel1.Controls.Add(Me.btnExpected)
        Me.KryptonPanel1.Controls.Add(Me.btnTrackOnline)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.btnDischarge)
        Me.KryptonPanel1.Controls.Add(Me.btnTransferred)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(988, 256)
        Me.KryptonPanel1.TabIndex = 8
        '
        'lblServerError
        '
        Me.lblServerError.AutoSize = True
        Me.lblServerError.Font = New System.Drawing.Font("Tahoma", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServerError.ForeColor = System.Drawing.Color.Red
        Me.lblServerError.Location = New System.Drawing.Point(6, 229)
        Me.lblServerError.Name = "lblServerError"
        Me.lblServerError.Size = New System.Drawing.Size(15, 21)
        Me.lblServerError.TabIndex = 25
        Me.lblServerError.Text = "."
        '
        'lnkCurrentUpdates
        '
        Me.lnkCurrentUpdates.AutoSize = True
        Me.lnkCurrentUpdates.BackColor = System.Drawing.Color.Transparent
        Me.lnkCurrentUpdates.LinkColor = System.Drawing.Color.Red
        Me.lnkCurrentUpdates.Location = New System.Drawing.Point(16, 205)
        Me.lnkCurrentUpdates.Name = "lnkCurrentUpdates"
        Me.lnkCurrentUpdates.Size = New System.Drawing.Size(87, 13)
        Me.lnkCurrentUpdates.TabIndex = 24
        Me.lnkCurrentUpdates.TabStop = True
        Me.lnkCurrentUpdates.Text = "Current Updates"
        '
        'btnPortActivities
        '
        Me.btnPortActivities.Location = New System.Drawing.Point(5, 163)
        Me.btnPortActivities.Name = "btnPortActivities"
        Me.btnPortActivities.Size = New System.Drawing.Size(131, 37)
        Me.btnPortActivities.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPortActivities.TabIndex = 23
        Me.btnPortActivities.Values.Text = "PORT ACTIVITIES"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(36, 144)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "ETA Due / Overdue"
        '
        'lblDatabase
        '
        Me.lblDatabase.AutoSize = True
        Me.lblDatabase.BackColor = System.Drawing.Color.Transparent
        Me.lblDatabase.Location = New System.Drawing.Point(124, 132)
        Me.lblDatabase.Name = "lblDatabase"
        Me.lblDatabase.Size = New System.Drawing.Size(11, 13)
        Me.lblDatabase.TabIndex = 17
        Me.lblDatabase.Text = "."
        Me.lblDatabase.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.BackColor = System.Drawing.Color.Red
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Location = New System.Drawing.Point(14, 144)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(18, 14)
        Me.TextBox6.TabIndex = 21
        '
        'lvConsolidations
        '
        Me.lvConsolidations.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvConsolidations.BackColor = System.Drawing.Color.White
    End Sub

End Class
