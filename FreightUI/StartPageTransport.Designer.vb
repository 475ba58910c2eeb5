<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartPageTransport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.lbllvVehicles = New System.Windows.Forms.Label()
        Me.lvVehicles = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.lbllvRenewals = New System.Windows.Forms.Label()
        Me.lvRenewals = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.lblIssues = New System.Windows.Forms.Label()
        Me.lnkPendingIssues = New System.Windows.Forms.LinkLabel()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Location = New System.Drawing.Point(12, 9)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(250, 19)
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(270, 9)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(504, 19)
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(784, 35)
        Me.KryptonPanel1.TabIndex = 0
        '
        'lbllvVehicles
        '
        Me.lbllvVehicles.AutoSize = True
        Me.lbllvVehicles.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbllvVehicles.Location = New System.Drawing.Point(12, 45)
        Me.lbllvVehicles.Name = "lbllvVehicles"
        Me.lbllvVehicles.Text = "Vehicle Locations"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Vehicle"
        Me.ColumnHeader1.Width = 110
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Description"
        Me.ColumnHeader2.Width = 180
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Location"
        Me.ColumnHeader3.Width = 150
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Assigned To"
        Me.ColumnHeader4.Width = 170
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Phone"
        Me.ColumnHeader5.Width = 110
        '
        'lvVehicles
        '
        Me.lvVehicles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvVehicles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvVehicles.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvVehicles.FullRowSelect = True
        Me.lvVehicles.GridLines = True
        Me.lvVehicles.HideSelection = False
        Me.lvVehicles.Location = New System.Drawing.Point(12, 63)
        Me.lvVehicles.MultiSelect = False
        Me.lvVehicles.Name = "lvVehicles"
        Me.lvVehicles.Size = New System.Drawing.Size(760, 192)
        Me.lvVehicles.TabIndex = 3
        Me.lvVehicles.UseCompatibleStateImageBehavior = False
        Me.lvVehicles.View = System.Windows.Forms.View.Details
        '
        'lbllvRenewals
        '
        Me.lbllvRenewals.AutoSize = True
        Me.lbllvRenewals.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbllvRenewals.Location = New System.Drawing.Point(12, 267)
        Me.lbllvRenewals.Name = "lbllvRenewals"
        Me.lbllvRenewals.Text = "Renewals (stickers, insurance, roadworthiness)"
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Vehicle"
        Me.ColumnHeader6.Width = 110
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Item"
        Me.ColumnHeader7.Width = 160
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Expiry Date"
        Me.ColumnHeader8.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Last Renewed"
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Details"
        Me.ColumnHeader10.Width = 250
        '
        'lvRenewals
        '
        Me.lvRenewals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvRenewals.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.lvRenewals.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvRenewals.FullRowSelect = True
        Me.lvRenewals.GridLines = True
        Me.lvRenewals.HideSelection = False
        Me.lvRenewals.Location = New System.Drawing.Point(12, 285)
        Me.lvRenewals.MultiSelect = False
        Me.lvRenewals.Name = "lvRenewals"
        Me.lvRenewals.Size = New System.Drawing.Size(760, 192)
        Me.lvRenewals.TabIndex = 4
        Me.lvRenewals.UseCompatibleStateImageBehavior = False
        Me.lvRenewals.View = System.Windows.Forms.View.Details
        '
        'lblIssues
        '
        Me.lblIssues.AutoSize = True
        Me.lblIssues.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIssues.Location = New System.Drawing.Point(12, 500)
        Me.lblIssues.Name = "lblIssues"
        Me.lblIssues.Text = "Pending Issues:"
        '
        'lnkPendingIssues
        '
        Me.lnkPendingIssues.AutoSize = True
        Me.lnkPendingIssues.Location = New System.Drawing.Point(130, 500)
        Me.lnkPendingIssues.Name = "lnkPendingIssues"
        Me.lnkPendingIssues.TabIndex = 5
        Me.lnkPendingIssues.TabStop = True
        Me.lnkPendingIssues.Text = "0"
        '
        'btnRefresh
        '
        Me.btnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.Location = New System.Drawing.Point(672, 494)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(100, 28)
        Me.btnRefresh.TabIndex = 6
        Me.btnRefresh.Text = "&Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'StartPageTransport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 537)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.lnkPendingIssues)
        Me.Controls.Add(Me.lblIssues)
        Me.Controls.Add(Me.lvRenewals)
        Me.Controls.Add(Me.lbllvRenewals)
        Me.Controls.Add(Me.lvVehicles)
        Me.Controls.Add(Me.lbllvVehicles)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Name = "StartPageTransport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transport Page"
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lbllvVehicles As System.Windows.Forms.Label
    Friend WithEvents lvVehicles As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lbllvRenewals As System.Windows.Forms.Label
    Friend WithEvents lvRenewals As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblIssues As System.Windows.Forms.Label
    Friend WithEvents lnkPendingIssues As System.Windows.Forms.LinkLabel
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
