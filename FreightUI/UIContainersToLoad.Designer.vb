<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIContainersToLoad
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
        Me.lvTerminalContainers = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn7 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn6 = New BrightIdeasSoftware.OLVColumn()
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lvRelease1 = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn67 = New BrightIdeasSoftware.OLVColumn()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lvContainersLeft = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn78 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn79 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn80 = New BrightIdeasSoftware.OLVColumn()
        Me.lvContainers = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn74 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn75 = New BrightIdeasSoftware.OLVColumn()
        Me.btnReleaseCancel = New Stimulsoft.Controls.StiButton()
        Me.StiButton6 = New Stimulsoft.Controls.StiButton()
        Me.lblReleaseSaveResults = New System.Windows.Forms.Label()
        Me.dtpDateDelivered = New System.Windows.Forms.DateTimePicker()
        Me.pnlReleaseMain = New System.Windows.Forms.Panel()
        Me.chkbxJobDone = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.cboDeliveryEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDeliveryRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.btnReleaseAdd = New Stimulsoft.Controls.StiButton()
        CType(Me.lvTerminalContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel5.SuspendLayout()
        CType(Me.lvRelease1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.lvContainersLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReleaseMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvTerminalContainers
        '
        Me.lvTerminalContainers.AllColumns.Add(Me.OlvColumn1)
        Me.lvTerminalContainers.AllColumns.Add(Me.OlvColumn2)
        Me.lvTerminalContainers.AllColumns.Add(Me.OlvColumn3)
        Me.lvTerminalContainers.AllColumns.Add(Me.OlvColumn4)
        Me.lvTerminalContainers.AllColumns.Add(Me.OlvColumn5)
        Me.lvTerminalContainers.AllColumns.Add(Me.OlvColumn7)
        Me.lvTerminalContainers.AllColumns.Add(Me.OlvColumn6)
        Me.lvTerminalContainers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvTerminalContainers.BackColor = System.Drawing.SystemColors.Window
        Me.lvTerminalContainers.CellEditUseWholeCell = False
        Me.lvTerminalContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn7, Me.OlvColumn6})
        Me.lvTerminalContainers.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvTerminalContainers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvTerminalContainers.FullRowSelect = True
        Me.lvTerminalContainers.GridLines = True
        Me.lvTerminalContainers.HideSelection = False
        Me.lvTerminalContainers.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvTerminalContainers.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvTerminalContainers.Location = New System.Drawing.Point(3, 1)
        Me.lvTerminalContainers.Name = "lvTerminalContainers"
        Me.lvTerminalContainers.ShowGroups = False
        Me.lvTerminalContainers.Size = New System.Drawing.Size(1071, 210)
        Me.lvTerminalContainers.TabIndex = 0
        Me.lvTerminalContainers.UseCompatibleStateImageBehavior = False
        Me.lvTerminalContainers.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.Text = "BILL OF LADING"
        Me.OlvColumn1.Width = 150
        '
        'OlvColumn2
        '
        Me.OlvColumn2.Text = "CONSIGNEE"
        Me.OlvColumn2.Width = 200
        '
        'OlvColumn3
        '
        Me.OlvColumn3.Text = "20FT"
        '
        'OlvColumn4
        '
        Me.OlvColumn4.Text = "40FT"
        '
        'OlvColumn5
        '
        Me.OlvColumn5.HeaderForeColor = System.Drawing.Color.Blue
        Me.OlvColumn5.Text = "CONTAINERS"
        Me.OlvColumn5.Width = 132
        '
        'OlvColumn7
        '
        Me.OlvColumn7.Text = "TERMINAL"
        Me.OlvColumn7.Width = 150
        '
        'OlvColumn6
        '
        Me.OlvColumn6.Text = "STATUS"
        Me.OlvColumn6.Width = 300
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel5.Controls.Add(Me.lvRelease1)
        Me.KryptonPanel5.Controls.Add(Me.Label46)
        Me.KryptonPanel5.Controls.Add(Me.Panel4)
        Me.KryptonPanel5.Controls.Add(Me.lblReleaseSaveResults)
        Me.KryptonPanel5.Controls.Add(Me.dtpDateDelivered)
        Me.KryptonPanel5.Controls.Add(Me.pnlReleaseMain)
        Me.KryptonPanel5.Controls.Add(Me.btnReleaseAdd)
        Me.KryptonPanel5.Location = New System.Drawing.Point(1, 217)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.Size = New System.Drawing.Size(1082, 285)
        Me.KryptonPanel5.TabIndex = 1
        '
        'lvRelease1
        '
        Me.lvRelease1.AllColumns.Add(Me.OlvColumn67)
        Me.lvRelease1.CellEditUseWholeCell = False
        Me.lvRelease1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn67})
        Me.lvRelease1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvRelease1.FullRowSelect = True
        Me.lvRelease1.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvRelease1.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvRelease1.Location = New System.Drawing.Point(719, 188)
        Me.lvRelease1.Name = "lvRelease1"
        Me.lvRelease1.ShowGroups = False
        Me.lvRelease1.Size = New System.Drawing.Size(257, 52)
        Me.lvRelease1.TabIndex = 112
        Me.lvRelease1.UseCompatibleStateImageBehavior = False
        Me.lvRelease1.View = System.Windows.Forms.View.Details
        '
        'OlvColumn67
        '
        Me.OlvColumn67.AspectName = "TransportStatus"
        Me.OlvColumn67.Text = "TransportStatus"
        Me.OlvColumn67.Width = 250
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Red
        Me.Label46.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label46.Location = New System.Drawing.Point(1000, 202)
        Me.Label46.Name = "Label46"
        Me.Label46.Padding = New System.Windows.Forms.Padding(5)
        Me.Label46.Size = New System.Drawing.Size(63, 23)
        Me.Label46.TabIndex = 111
        Me.Label46.Text = "URGENT"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.lvContainersLeft)
        Me.Panel4.Controls.Add(Me.lvContainers)
        Me.Panel4.Controls.Add(Me.btnReleaseCancel)
        Me.Panel4.Controls.Add(Me.StiButton6)
        Me.Panel4.Location = New System.Drawing.Point(3, 7)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(359, 280)
        Me.Panel4.TabIndex = 110
        '
        'lvContainersLeft
        '
        Me.lvContainersLeft.AllColumns.Add(Me.OlvColumn78)
        Me.lvContainersLeft.AllColumns.Add(Me.OlvColumn79)
        Me.lvContainersLeft.AllColumns.Add(Me.OlvColumn80)
        Me.lvContainersLeft.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvContainersLeft.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvContainersLeft.CellEditUseWholeCell = False
        Me.lvContainersLeft.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn78, Me.OlvColumn79, Me.OlvColumn80})
        Me.lvContainersLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvContainersLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvContainersLeft.FullRowSelect = True
        Me.lvContainersLeft.GridLines = True
        Me.lvContainersLeft.HideSelection = False
        Me.lvContainersLeft.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvContainersLeft.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvContainersLeft.Location = New System.Drawing.Point(3, 205)
        Me.lvContainersLeft.Name = "lvContainersLeft"
        Me.lvContainersLeft.ShowGroups = False
        Me.lvContainersLeft.Size = New System.Drawing.Size(347, 72)
        Me.lvContainersLeft.TabIndex = 109
        Me.lvContainersLeft.UseCompatibleStateImageBehavior = False
        Me.lvContainersLeft.View = System.Windows.Forms.View.Details
        '
        'OlvColumn78
        '
        Me.OlvColumn78.AspectName = "noofunits"
        Me.OlvColumn78.IsEditable = False
        Me.OlvColumn78.Text = "NoOfUnits"
        Me.OlvColumn78.Width = 106
        '
        'OlvColumn79
        '
        Me.OlvColumn79.AspectName = "ContainersDelivered"
        Me.OlvColumn79.Text = "Qty. Delivered"
        Me.OlvColumn79.Width = 145
        '
        'OlvColumn80
        '
        Me.OlvColumn80.AspectName = "ContainersLeft"
        Me.OlvColumn80.Text = "Qty Left"
        Me.OlvColumn80.Width = 79
        '
        'lvContainers
        '
        Me.lvContainers.AllColumns.Add(Me.OlvColumn74)
        Me.lvContainers.AllColumns.Add(Me.OlvColumn75)
        Me.lvContainers.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvContainers.CellEditUseWholeCell = False
        Me.lvContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn74, Me.OlvColumn75})
        Me.lvContainers.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvContainers.FullRowSelect = True
        Me.lvContainers.GridLines = True
        Me.lvContainers.HideSelection = False
        Me.lvContainers.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvContainers.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvContainers.Location = New System.Drawing.Point(9, 4)
        Me.lvContainers.Name = "lvContainers"
        Me.lvContainers.ShowGroups = False
        Me.lvContainers.Size = New System.Drawing.Size(252, 195)
        Me.lvContainers.TabIndex = 108
        Me.lvContainers.UseCompatibleStateImageBehavior = False
        Me.lvContainers.View = System.Windows.Forms.View.Details
        '
        'OlvColumn74
        '
        Me.OlvColumn74.AspectName = "containerNumber"
        Me.OlvColumn74.IsEditable = False
        Me.OlvColumn74.Text = "Container Number"
        Me.OlvColumn74.Width = 113
        '
        'OlvColumn75
        '
        Me.OlvColumn75.AspectName = "containerStatus"
        Me.OlvColumn75.Text = "Status"
        Me.OlvColumn75.Width = 113
        '
        'btnReleaseCancel
        '
        Me.btnReleaseCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnReleaseCancel.Image = Nothing
        Me.btnReleaseCancel.Location = New System.Drawing.Point(269, 9)
        Me.btnReleaseCancel.Name = "btnReleaseCancel"
        Me.btnReleaseCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnReleaseCancel.TabIndex = 97
        Me.btnReleaseCancel.Text = "&Cancel"
        Me.btnReleaseCancel.UseVisualStyleBackColor = True
        Me.btnReleaseCancel.Visible = False
        '
        'StiButton6
        '
        Me.StiButton6.BackColor = System.Drawing.Color.Transparent
        Me.StiButton6.Enabled = False
        Me.StiButton6.Image = Nothing
        Me.StiButton6.Location = New System.Drawing.Point(270, 42)
        Me.StiButton6.Name = "StiButton6"
        Me.StiButton6.Size = New System.Drawing.Size(68, 29)
        Me.StiButton6.TabIndex = 96
        Me.StiButton6.Text = "&Delete"
        Me.StiButton6.UseVisualStyleBackColor = True
        Me.StiButton6.Visible = False
        '
        'lblReleaseSaveResults
        '
        Me.lblReleaseSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblReleaseSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReleaseSaveResults.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblReleaseSaveResults.Location = New System.Drawing.Point(789, 212)
        Me.lblReleaseSaveResults.Name = "lblReleaseSaveResults"
        Me.lblReleaseSaveResults.Size = New System.Drawing.Size(129, 28)
        Me.lblReleaseSaveResults.TabIndex = 100
        '
        'dtpDateDelivered
        '
        Me.dtpDateDelivered.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateDelivered.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDelivered.Location = New System.Drawing.Point(185, 224)
        Me.dtpDateDelivered.Name = "dtpDateDelivered"
        Me.dtpDateDelivered.Size = New System.Drawing.Size(132, 20)
        Me.dtpDateDelivered.TabIndex = 3
        Me.dtpDateDelivered.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'pnlReleaseMain
        '
        Me.pnlReleaseMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlReleaseMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlReleaseMain.Controls.Add(Me.chkbxJobDone)
        Me.pnlReleaseMain.Controls.Add(Me.cboDeliveryEmployee)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel46)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel35)
        Me.pnlReleaseMain.Controls.Add(Me.txtDeliveryRemarks)
        Me.pnlReleaseMain.Location = New System.Drawing.Point(368, 3)
        Me.pnlReleaseMain.Name = "pnlReleaseMain"
        Me.pnlReleaseMain.Size = New System.Drawing.Size(712, 175)
        Me.pnlReleaseMain.TabIndex = 99
        '
        'chkbxJobDone
        '
        Me.chkbxJobDone.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkbxJobDone.Location = New System.Drawing.Point(129, 141)
        Me.chkbxJobDone.Name = "chkbxJobDone"
        Me.chkbxJobDone.Size = New System.Drawing.Size(75, 20)
        Me.chkbxJobDone.TabIndex = 129
        Me.chkbxJobDone.Text = "Job Done"
        Me.chkbxJobDone.Values.Text = "Job Done"
        '
        'cboDeliveryEmployee
        '
        Me.cboDeliveryEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeliveryEmployee.FormattingEnabled = True
        Me.cboDeliveryEmployee.Location = New System.Drawing.Point(129, 17)
        Me.cboDeliveryEmployee.Name = "cboDeliveryEmployee"
        Me.cboDeliveryEmployee.Size = New System.Drawing.Size(575, 21)
        Me.cboDeliveryEmployee.TabIndex = 124
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(17, 12)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel46.TabIndex = 123
        Me.KryptonLabel46.Values.Text = "Transport Status:"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(8, 55)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(115, 20)
        Me.KryptonLabel35.TabIndex = 104
        Me.KryptonLabel35.Values.Text = "Transport Remarks:"
        '
        'txtDeliveryRemarks
        '
        Me.txtDeliveryRemarks.Location = New System.Drawing.Point(129, 55)
        Me.txtDeliveryRemarks.Multiline = True
        Me.txtDeliveryRemarks.Name = "txtDeliveryRemarks"
        Me.txtDeliveryRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDeliveryRemarks.Size = New System.Drawing.Size(578, 80)
        Me.txtDeliveryRemarks.TabIndex = 105
        '
        'btnReleaseAdd
        '
        Me.btnReleaseAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnReleaseAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReleaseAdd.Image = Nothing
        Me.btnReleaseAdd.Location = New System.Drawing.Point(368, 184)
        Me.btnReleaseAdd.Name = "btnReleaseAdd"
        Me.btnReleaseAdd.Size = New System.Drawing.Size(259, 56)
        Me.btnReleaseAdd.TabIndex = 95
        Me.btnReleaseAdd.Text = "&Update"
        Me.btnReleaseAdd.UseVisualStyleBackColor = True
        '
        'UIContainersToLoad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1086, 506)
        Me.Controls.Add(Me.KryptonPanel5)
        Me.Controls.Add(Me.lvTerminalContainers)
        Me.Name = "UIContainersToLoad"
        Me.Text = "UIContainersToLoad"
        CType(Me.lvTerminalContainers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel5.ResumeLayout(False)
        Me.KryptonPanel5.PerformLayout()
        CType(Me.lvRelease1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.lvContainersLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvContainers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlReleaseMain.ResumeLayout(False)
        Me.pnlReleaseMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lvTerminalContainers As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPanel5 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label46 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents lvContainersLeft As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn78 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn79 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn80 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvContainers As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn74 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn75 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnReleaseCancel As Stimulsoft.Controls.StiButton
    Friend WithEvents StiButton6 As Stimulsoft.Controls.StiButton
    Friend WithEvents lblReleaseSaveResults As Label
    Friend WithEvents pnlReleaseMain As Panel
    Friend WithEvents cboDeliveryEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDeliveryRemarks As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpDateDelivered As DateTimePicker
    Friend WithEvents btnReleaseAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents chkbxJobDone As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents lvRelease1 As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn67 As BrightIdeasSoftware.OLVColumn
End Class
