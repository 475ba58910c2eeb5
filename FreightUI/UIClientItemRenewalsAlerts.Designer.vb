<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIClientItemRenewalsAlerts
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
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkReminders = New System.Windows.Forms.LinkLabel()
        Me.lnkEditAlert = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkNewAlert = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvStickerAlert = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel5.Controls.Add(Me.lnkReminders)
        Me.KryptonPanel5.Controls.Add(Me.lnkEditAlert)
        Me.KryptonPanel5.Controls.Add(Me.lnkNewAlert)
        Me.KryptonPanel5.Controls.Add(Me.lvStickerAlert)
        Me.KryptonPanel5.Location = New System.Drawing.Point(1, 12)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel5.Size = New System.Drawing.Size(696, 427)
        Me.KryptonPanel5.TabIndex = 20
        '
        'lnkReminders
        '
        Me.lnkReminders.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkReminders.AutoSize = True
        Me.lnkReminders.BackColor = System.Drawing.Color.Transparent
        Me.lnkReminders.Location = New System.Drawing.Point(221, 407)
        Me.lnkReminders.Name = "lnkReminders"
        Me.lnkReminders.Size = New System.Drawing.Size(81, 13)
        Me.lnkReminders.TabIndex = 20
        Me.lnkReminders.TabStop = True
        Me.lnkReminders.Text = "Print Reminders"
        Me.lnkReminders.Visible = False
        '
        'lnkEditAlert
        '
        Me.lnkEditAlert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkEditAlert.Location = New System.Drawing.Point(94, 404)
        Me.lnkEditAlert.Name = "lnkEditAlert"
        Me.lnkEditAlert.Size = New System.Drawing.Size(61, 20)
        Me.lnkEditAlert.TabIndex = 18
        Me.lnkEditAlert.Values.Text = "Edit Alert"
        Me.lnkEditAlert.Visible = False
        '
        'lnkNewAlert
        '
        Me.lnkNewAlert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkNewAlert.Location = New System.Drawing.Point(2, 404)
        Me.lnkNewAlert.Name = "lnkNewAlert"
        Me.lnkNewAlert.Size = New System.Drawing.Size(64, 20)
        Me.lnkNewAlert.TabIndex = 18
        Me.lnkNewAlert.Values.Text = "New Alert"
        '
        'lvStickerAlert
        '
        Me.lvStickerAlert.BackColor = System.Drawing.Color.Navy
        Me.lvStickerAlert.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStickerAlert.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.lvStickerAlert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvStickerAlert.ForeColor = System.Drawing.Color.White
        Me.lvStickerAlert.FullRowSelect = True
        Me.lvStickerAlert.Location = New System.Drawing.Point(3, 3)
        Me.lvStickerAlert.Name = "lvStickerAlert"
        Me.lvStickerAlert.Size = New System.Drawing.Size(693, 395)
        Me.lvStickerAlert.TabIndex = 16
        Me.lvStickerAlert.UseCompatibleStateImageBehavior = False
        Me.lvStickerAlert.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Client"
        Me.ColumnHeader10.Width = 334
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Item"
        Me.ColumnHeader11.Width = 151
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Next Date"
        Me.ColumnHeader12.Width = 126
        '
        'UIClientItemRenewalsAlerts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 451)
        Me.Controls.Add(Me.KryptonPanel5)
        Me.Name = "UIClientItemRenewalsAlerts"
        Me.Text = "Client Item Renewals Alerts"
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel5.ResumeLayout(False)
        Me.KryptonPanel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents KryptonPanel5 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lnkReminders As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkEditAlert As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lnkNewAlert As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lvStickerAlert As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
End Class
