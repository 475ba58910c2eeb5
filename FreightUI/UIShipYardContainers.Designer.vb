<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIShipYardContainers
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
        Me.txtBLNo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtNumber = New System.Windows.Forms.TextBox()
        Me.dtpDateReceived = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboCustomers = New Stimulsoft.Controls.StiComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnVehicles = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnUpdateDetails = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboContainerStatus = New Stimulsoft.Controls.StiComboBox()
        Me.btnExit = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkTerminalContainers = New System.Windows.Forms.LinkLabel()
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.lnkBL = New System.Windows.Forms.LinkLabel()
        Me.btnSaveBLContainers = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnl1 = New System.Windows.Forms.Panel()
        Me.pnl2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlmain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.pnl1.SuspendLayout()
        Me.pnl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlmain
        '
        Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlmain.Controls.Add(Me.txtBLNo)
        Me.pnlmain.Controls.Add(Me.Label4)
        Me.pnlmain.Controls.Add(Me.txtNumber)
        Me.pnlmain.Controls.Add(Me.dtpDateReceived)
        Me.pnlmain.Controls.Add(Me.Label7)
        Me.pnlmain.Controls.Add(Me.Panel1)
        Me.pnlmain.Controls.Add(Me.Label3)
        Me.pnlmain.Location = New System.Drawing.Point(12, 12)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(1152, 54)
        Me.pnlmain.TabIndex = 111
        '
        'txtBLNo
        '
        Me.txtBLNo.Location = New System.Drawing.Point(829, 26)
        Me.txtBLNo.Name = "txtBLNo"
        Me.txtBLNo.Size = New System.Drawing.Size(145, 20)
        Me.txtBLNo.TabIndex = 162
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(824, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 161
        Me.Label4.Text = "BL No:"
        '
        'txtNumber
        '
        Me.txtNumber.Location = New System.Drawing.Point(385, 26)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(145, 20)
        Me.txtNumber.TabIndex = 160
        '
        'dtpDateReceived
        '
        Me.dtpDateReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateReceived.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReceived.Location = New System.Drawing.Point(998, 25)
        Me.dtpDateReceived.Name = "dtpDateReceived"
        Me.dtpDateReceived.Size = New System.Drawing.Size(135, 20)
        Me.dtpDateReceived.TabIndex = 159
        Me.dtpDateReceived.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(995, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 15)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "Date Received:"
        Me.Label7.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.KryptonLabel17)
        Me.Panel1.Controls.Add(Me.cboCustomers)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(364, 36)
        Me.Panel1.TabIndex = 144
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(1, 4)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel17.TabIndex = 158
        Me.KryptonLabel17.Values.Text = "Customer:"
        '
        'cboCustomers
        '
        Me.cboCustomers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustomers.FormattingEnabled = True
        Me.cboCustomers.Location = New System.Drawing.Point(70, 4)
        Me.cboCustomers.Name = "cboCustomers"
        Me.cboCustomers.Size = New System.Drawing.Size(284, 21)
        Me.cboCustomers.Sorted = True
        Me.cboCustomers.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(382, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 154
        Me.Label3.Text = "Booking No:"
        '
        'btnVehicles
        '
        Me.btnVehicles.Enabled = False
        Me.btnVehicles.Location = New System.Drawing.Point(12, 460)
        Me.btnVehicles.Name = "btnVehicles"
        Me.btnVehicles.Size = New System.Drawing.Size(135, 41)
        Me.btnVehicles.TabIndex = 157
        Me.btnVehicles.Values.Text = "Transport to Terminal"
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.lvResults.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 72)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(1152, 369)
        Me.lvResults.TabIndex = 112
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Yard"
        Me.ColumnHeader1.Width = 137
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Container"
        Me.ColumnHeader2.Width = 118
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Container Status"
        Me.ColumnHeader3.Width = 154
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Date In"
        Me.ColumnHeader4.Width = 112
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Expected Date Out"
        Me.ColumnHeader5.Width = 109
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Days Defaulting"
        Me.ColumnHeader6.Width = 93
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Client Name"
        Me.ColumnHeader7.Width = 198
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Booking Number"
        Me.ColumnHeader8.Width = 109
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Declaration No."
        Me.ColumnHeader9.Width = 108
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
        Me.txtDetails.Location = New System.Drawing.Point(7, 22)
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDetails.Size = New System.Drawing.Size(215, 54)
        Me.txtDetails.TabIndex = 113
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 155
        Me.Label1.Text = "Yard Details:"
        '
        'btnUpdateDetails
        '
        Me.btnUpdateDetails.Enabled = False
        Me.btnUpdateDetails.Location = New System.Drawing.Point(985, 455)
        Me.btnUpdateDetails.Name = "btnUpdateDetails"
        Me.btnUpdateDetails.Size = New System.Drawing.Size(86, 63)
        Me.btnUpdateDetails.TabIndex = 158
        Me.btnUpdateDetails.Values.Text = "Update"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 13)
        Me.Label2.TabIndex = 160
        Me.Label2.Text = "Container Status:"
        '
        'cboContainerStatus
        '
        Me.cboContainerStatus.DisplayMember = "id"
        Me.cboContainerStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContainerStatus.Enabled = False
        Me.cboContainerStatus.FormattingEnabled = True
        Me.cboContainerStatus.Items.AddRange(New Object() {"ADDED TO BL", "SHORT SHIPPED"})
        Me.cboContainerStatus.Location = New System.Drawing.Point(25, 24)
        Me.cboContainerStatus.Name = "cboContainerStatus"
        Me.cboContainerStatus.Size = New System.Drawing.Size(240, 21)
        Me.cboContainerStatus.TabIndex = 159
        Me.cboContainerStatus.ValueMember = "id"
        '
        'btnExit
        '
        Me.btnExit.Enabled = False
        Me.btnExit.Location = New System.Drawing.Point(1077, 457)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(87, 63)
        Me.btnExit.TabIndex = 158
        Me.btnExit.Values.Text = "&Exit"
        '
        'lnkTerminalContainers
        '
        Me.lnkTerminalContainers.AutoSize = True
        Me.lnkTerminalContainers.Location = New System.Drawing.Point(17, 516)
        Me.lnkTerminalContainers.Name = "lnkTerminalContainers"
        Me.lnkTerminalContainers.Size = New System.Drawing.Size(100, 13)
        Me.lnkTerminalContainers.TabIndex = 160
        Me.lnkTerminalContainers.TabStop = True
        Me.lnkTerminalContainers.Text = "Terminal Containers"
        Me.lnkTerminalContainers.Visible = False
        '
        'lnkRefresh
        '
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.Location = New System.Drawing.Point(22, 53)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(141, 13)
        Me.lnkRefresh.TabIndex = 161
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "Refresh Shipyard Containers"
        '
        'lnkBL
        '
        Me.lnkBL.AutoSize = True
        Me.lnkBL.Location = New System.Drawing.Point(519, 455)
        Me.lnkBL.Name = "lnkBL"
        Me.lnkBL.Size = New System.Drawing.Size(54, 13)
        Me.lnkBL.TabIndex = 168
        Me.lnkBL.TabStop = True
        Me.lnkBL.Text = "Add to BL"
        Me.lnkBL.Visible = False
        '
        'btnSaveBLContainers
        '
        Me.btnSaveBLContainers.Enabled = False
        Me.btnSaveBLContainers.Location = New System.Drawing.Point(253, 556)
        Me.btnSaveBLContainers.Name = "btnSaveBLContainers"
        Me.btnSaveBLContainers.Size = New System.Drawing.Size(110, 23)
        Me.btnSaveBLContainers.TabIndex = 169
        Me.btnSaveBLContainers.Values.Text = "Save BL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Containers"
        Me.btnSaveBLContainers.Visible = False
        '
        'pnl1
        '
        Me.pnl1.Controls.Add(Me.Label1)
        Me.pnl1.Controls.Add(Me.txtDetails)
        Me.pnl1.Location = New System.Drawing.Point(742, 452)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(227, 80)
        Me.pnl1.TabIndex = 170
        '
        'pnl2
        '
        Me.pnl2.Controls.Add(Me.Label2)
        Me.pnl2.Controls.Add(Me.cboContainerStatus)
        Me.pnl2.Controls.Add(Me.lnkRefresh)
        Me.pnl2.Location = New System.Drawing.Point(153, 456)
        Me.pnl2.Name = "pnl2"
        Me.pnl2.Size = New System.Drawing.Size(277, 72)
        Me.pnl2.TabIndex = 171
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(436, 477)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(287, 55)
        Me.Label5.TabIndex = 172
        Me.Label5.Text = "(Select one container belonging to a group of booked containers . After clicking " &
    """Add to BL""  all the other booked containers are added to it.)"
        '
        'UIShipYardContainers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1176, 548)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.pnl2)
        Me.Controls.Add(Me.pnl1)
        Me.Controls.Add(Me.btnVehicles)
        Me.Controls.Add(Me.lnkTerminalContainers)
        Me.Controls.Add(Me.btnSaveBLContainers)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lnkBL)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnUpdateDetails)
        Me.Controls.Add(Me.pnlmain)
        Me.Name = "UIShipYardContainers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ship Yard Containers"
        Me.pnlmain.ResumeLayout(False)
        Me.pnlmain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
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
    Friend WithEvents btnVehicles As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboCustomers As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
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
    Friend WithEvents lnkTerminalContainers As System.Windows.Forms.LinkLabel
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lnkRefresh As System.Windows.Forms.LinkLabel
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents lnkBL As System.Windows.Forms.LinkLabel
    Friend WithEvents btnSaveBLContainers As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pnl1 As System.Windows.Forms.Panel
    Friend WithEvents pnl2 As System.Windows.Forms.Panel
    Friend WithEvents txtBLNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
