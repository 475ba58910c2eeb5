<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UITerminalContainers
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
        Me.components = New System.ComponentModel.Container()
        Me.pnlmain = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboCustomers = New Stimulsoft.Controls.StiComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboDestterminal = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDateReceived = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnUpdateDetails = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboContainerStatus = New Stimulsoft.Controls.StiComboBox()
        Me.btnExit = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.dtpLoadingDate = New System.Windows.Forms.DateTimePicker()
        Me.lblsaveresults = New System.Windows.Forms.Label()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.trmsearcher = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.lnkTerminalContainers = New System.Windows.Forms.LinkLabel()
        Me.pnl1 = New System.Windows.Forms.Panel()
        Me.btnVehicles = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnl2 = New System.Windows.Forms.Panel()
        Me.lnkBL = New System.Windows.Forms.LinkLabel()
        Me.txtBLNo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlmain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl1.SuspendLayout()
        Me.pnl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlmain
        '
        Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlmain.Controls.Add(Me.txtBLNo)
        Me.pnlmain.Controls.Add(Me.Label4)
        Me.pnlmain.Controls.Add(Me.Panel1)
        Me.pnlmain.Controls.Add(Me.Label3)
        Me.pnlmain.Controls.Add(Me.cboDestterminal)
        Me.pnlmain.Location = New System.Drawing.Point(12, 3)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(1166, 42)
        Me.pnlmain.TabIndex = 111
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.KryptonLabel17)
        Me.Panel1.Controls.Add(Me.cboCustomers)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(463, 29)
        Me.Panel1.TabIndex = 144
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(1, 4)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(63, 19)
        Me.KryptonLabel17.TabIndex = 158
        Me.KryptonLabel17.Values.Text = "Customer:"
        '
        'cboCustomers
        '
        Me.cboCustomers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustomers.FormattingEnabled = True
        Me.cboCustomers.Location = New System.Drawing.Point(70, 4)
        Me.cboCustomers.Name = "cboCustomers"
        Me.cboCustomers.Size = New System.Drawing.Size(359, 21)
        Me.cboCustomers.Sorted = True
        Me.cboCustomers.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(515, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 154
        Me.Label3.Text = "Terminal:"
        '
        'cboDestterminal
        '
        Me.cboDestterminal.DisplayMember = "id"
        Me.cboDestterminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestterminal.FormattingEnabled = True
        Me.cboDestterminal.Location = New System.Drawing.Point(583, 8)
        Me.cboDestterminal.Name = "cboDestterminal"
        Me.cboDestterminal.Size = New System.Drawing.Size(160, 21)
        Me.cboDestterminal.Sorted = True
        Me.cboDestterminal.TabIndex = 153
        Me.cboDestterminal.ValueMember = "id"
        '
        'dtpDateReceived
        '
        Me.dtpDateReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateReceived.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReceived.Location = New System.Drawing.Point(332, 71)
        Me.dtpDateReceived.Name = "dtpDateReceived"
        Me.dtpDateReceived.Size = New System.Drawing.Size(151, 20)
        Me.dtpDateReceived.TabIndex = 159
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(235, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 15)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "Date Received:"
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvResults.CheckBoxes = True
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvResults.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 48)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(1166, 437)
        Me.lvResults.TabIndex = 112
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Terminal"
        Me.ColumnHeader1.Width = 149
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Container"
        Me.ColumnHeader2.Width = 112
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Container Status"
        Me.ColumnHeader3.Width = 107
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Date In"
        Me.ColumnHeader4.Width = 125
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Loading Date"
        Me.ColumnHeader5.Width = 136
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Days Defaulting"
        Me.ColumnHeader6.Width = 122
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Client Name"
        Me.ColumnHeader7.Width = 261
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Booking Number"
        Me.ColumnHeader8.Width = 134
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuDelete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(108, 26)
        '
        'cmnuDelete
        '
        Me.cmnuDelete.Name = "cmnuDelete"
        Me.cmnuDelete.Size = New System.Drawing.Size(107, 22)
        Me.cmnuDelete.Text = "&Delete"
        '
        'txtDetails
        '
        Me.txtDetails.Location = New System.Drawing.Point(98, 7)
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDetails.Size = New System.Drawing.Size(254, 63)
        Me.txtDetails.TabIndex = 113
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 155
        Me.Label1.Text = "Term. Details:"
        '
        'btnUpdateDetails
        '
        Me.btnUpdateDetails.Enabled = False
        Me.btnUpdateDetails.Location = New System.Drawing.Point(358, 3)
        Me.btnUpdateDetails.Name = "btnUpdateDetails"
        Me.btnUpdateDetails.Size = New System.Drawing.Size(60, 63)
        Me.btnUpdateDetails.TabIndex = 158
        Me.btnUpdateDetails.Values.Text = "Update"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(198, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 13)
        Me.Label2.TabIndex = 160
        Me.Label2.Text = "Container Status:"
        '
        'cboContainerStatus
        '
        Me.cboContainerStatus.DisplayMember = "id"
        Me.cboContainerStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContainerStatus.FormattingEnabled = True
        Me.cboContainerStatus.Items.AddRange(New Object() {"BOOKED FOR SHIPMENT", "TERMINAL"})
        Me.cboContainerStatus.Location = New System.Drawing.Point(312, 7)
        Me.cboContainerStatus.Name = "cboContainerStatus"
        Me.cboContainerStatus.Size = New System.Drawing.Size(171, 21)
        Me.cboContainerStatus.Sorted = True
        Me.cboContainerStatus.TabIndex = 159
        Me.cboContainerStatus.ValueMember = "id"
        '
        'btnExit
        '
        Me.btnExit.Enabled = False
        Me.btnExit.Location = New System.Drawing.Point(434, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(60, 63)
        Me.btnExit.TabIndex = 158
        Me.btnExit.Values.Text = "&Exit"
        '
        'dtpLoadingDate
        '
        Me.dtpLoadingDate.Location = New System.Drawing.Point(332, 39)
        Me.dtpLoadingDate.Name = "dtpLoadingDate"
        Me.dtpLoadingDate.Size = New System.Drawing.Size(151, 20)
        Me.dtpLoadingDate.TabIndex = 161
        Me.dtpLoadingDate.Visible = False
        '
        'lblsaveresults
        '
        Me.lblsaveresults.BackColor = System.Drawing.Color.Transparent
        Me.lblsaveresults.Location = New System.Drawing.Point(12, 542)
        Me.lblsaveresults.Name = "lblsaveresults"
        Me.lblsaveresults.Size = New System.Drawing.Size(171, 39)
        Me.lblsaveresults.TabIndex = 162
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'trmsearcher
        '
        Me.trmsearcher.Interval = 120000
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'lnkTerminalContainers
        '
        Me.lnkTerminalContainers.AutoSize = True
        Me.lnkTerminalContainers.Location = New System.Drawing.Point(3, 7)
        Me.lnkTerminalContainers.Name = "lnkTerminalContainers"
        Me.lnkTerminalContainers.Size = New System.Drawing.Size(140, 13)
        Me.lnkTerminalContainers.TabIndex = 163
        Me.lnkTerminalContainers.TabStop = True
        Me.lnkTerminalContainers.Text = "Refresh Terminal Containers"
        '
        'pnl1
        '
        Me.pnl1.Controls.Add(Me.btnVehicles)
        Me.pnl1.Controls.Add(Me.lnkTerminalContainers)
        Me.pnl1.Controls.Add(Me.Label2)
        Me.pnl1.Controls.Add(Me.cboContainerStatus)
        Me.pnl1.Controls.Add(Me.dtpDateReceived)
        Me.pnl1.Controls.Add(Me.dtpLoadingDate)
        Me.pnl1.Controls.Add(Me.Label7)
        Me.pnl1.Location = New System.Drawing.Point(15, 491)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(491, 99)
        Me.pnl1.TabIndex = 165
        '
        'btnVehicles
        '
        Me.btnVehicles.Enabled = False
        Me.btnVehicles.Location = New System.Drawing.Point(3, 29)
        Me.btnVehicles.Name = "btnVehicles"
        Me.btnVehicles.Size = New System.Drawing.Size(140, 41)
        Me.btnVehicles.TabIndex = 164
        Me.btnVehicles.Values.Text = "gate in"
        Me.btnVehicles.Visible = False
        '
        'pnl2
        '
        Me.pnl2.Controls.Add(Me.btnUpdateDetails)
        Me.pnl2.Controls.Add(Me.btnExit)
        Me.pnl2.Controls.Add(Me.txtDetails)
        Me.pnl2.Controls.Add(Me.Label1)
        Me.pnl2.Location = New System.Drawing.Point(614, 491)
        Me.pnl2.Name = "pnl2"
        Me.pnl2.Size = New System.Drawing.Size(499, 78)
        Me.pnl2.TabIndex = 166
        '
        'lnkBL
        '
        Me.lnkBL.AutoSize = True
        Me.lnkBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkBL.Location = New System.Drawing.Point(524, 498)
        Me.lnkBL.Name = "lnkBL"
        Me.lnkBL.Size = New System.Drawing.Size(72, 18)
        Me.lnkBL.TabIndex = 167
        Me.lnkBL.TabStop = True
        Me.lnkBL.Text = "Add to BL"
        Me.lnkBL.Visible = False
        '
        'txtBLNo
        '
        Me.txtBLNo.Location = New System.Drawing.Point(874, 10)
        Me.txtBLNo.Name = "txtBLNo"
        Me.txtBLNo.Size = New System.Drawing.Size(145, 20)
        Me.txtBLNo.TabIndex = 164
        Me.txtBLNo.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(823, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 163
        Me.Label4.Text = "BL No:"
        Me.Label4.Visible = False
        '
        'UITerminalContainers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1190, 590)
        Me.Controls.Add(Me.pnl1)
        Me.Controls.Add(Me.lnkBL)
        Me.Controls.Add(Me.pnl2)
        Me.Controls.Add(Me.lblsaveresults)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlmain)
        Me.Name = "UITerminalContainers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Terminal Containers"
        Me.pnlmain.ResumeLayout(False)
        Me.pnlmain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl1.ResumeLayout(False)
        Me.pnl1.PerformLayout()
        Me.pnl2.ResumeLayout(False)
        Me.pnl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlmain As System.Windows.Forms.Panel
    Friend WithEvents dtpDateReceived As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboCustomers As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboDestterminal As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtDetails As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnUpdateDetails As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboContainerStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnExit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmnuDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dtpLoadingDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblsaveresults As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents trmsearcher As System.Windows.Forms.Timer
    Friend WithEvents page_reload As System.Windows.Forms.Timer
    Friend WithEvents lnkTerminalContainers As System.Windows.Forms.LinkLabel
    Friend WithEvents pnl2 As System.Windows.Forms.Panel
    Friend WithEvents pnl1 As System.Windows.Forms.Panel
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lnkBL As System.Windows.Forms.LinkLabel
    Friend WithEvents btnVehicles As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtBLNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
