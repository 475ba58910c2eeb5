<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIMyReminders
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIMyReminders))
        Me.lvReminders = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsmunNewReminder = New System.Windows.Forms.ToolStripButton()
        Me.tsmnuCompleted = New System.Windows.Forms.ToolStripButton()
        Me.tsViewDetails = New System.Windows.Forms.ToolStripButton()
        Me.tsmnuEdit = New System.Windows.Forms.ToolStripButton()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvReminders
        '
        Me.lvReminders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvReminders.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvReminders.FullRowSelect = True
        Me.lvReminders.GridLines = True
        Me.lvReminders.Location = New System.Drawing.Point(0, 56)
        Me.lvReminders.MultiSelect = False
        Me.lvReminders.Name = "lvReminders"
        Me.lvReminders.Size = New System.Drawing.Size(689, 248)
        Me.lvReminders.TabIndex = 0
        Me.lvReminders.UseCompatibleStateImageBehavior = False
        Me.lvReminders.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Reminder Details"
        Me.ColumnHeader1.Width = 219
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Reminder Date"
        Me.ColumnHeader2.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Date Recorded"
        Me.ColumnHeader3.Width = 123
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Reminder By"
        Me.ColumnHeader4.Width = 124
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Status"
        Me.ColumnHeader5.Width = 92
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(689, 30)
        Me.KryptonHeader1.TabIndex = 1
        Me.KryptonHeader1.Values.Description = "A list of pending or overdue reminders"
        Me.KryptonHeader1.Values.Heading = "My Reminders"
        Me.KryptonHeader1.Values.Image = CType(resources.GetObject("KryptonHeader1.Values.Image"), System.Drawing.Image)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmunNewReminder, Me.tsmnuCompleted, Me.tsViewDetails, Me.tsmnuEdit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 30)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(689, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsmunNewReminder
        '
        Me.tsmunNewReminder.Image = CType(resources.GetObject("tsmunNewReminder.Image"), System.Drawing.Image)
        Me.tsmunNewReminder.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmunNewReminder.Name = "tsmunNewReminder"
        Me.tsmunNewReminder.Size = New System.Drawing.Size(105, 22)
        Me.tsmunNewReminder.Text = "New Reminder"
        '
        'tsmnuCompleted
        '
        Me.tsmnuCompleted.Enabled = False
        Me.tsmnuCompleted.Image = CType(resources.GetObject("tsmnuCompleted.Image"), System.Drawing.Image)
        Me.tsmnuCompleted.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmnuCompleted.Name = "tsmnuCompleted"
        Me.tsmnuCompleted.Size = New System.Drawing.Size(130, 22)
        Me.tsmnuCompleted.Text = "Completed / Delete"
        '
        'tsViewDetails
        '
        Me.tsViewDetails.Enabled = False
        Me.tsViewDetails.Image = CType(resources.GetObject("tsViewDetails.Image"), System.Drawing.Image)
        Me.tsViewDetails.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsViewDetails.Name = "tsViewDetails"
        Me.tsViewDetails.Size = New System.Drawing.Size(116, 22)
        Me.tsViewDetails.Text = "Reminder Details"
        '
        'tsmnuEdit
        '
        Me.tsmnuEdit.Enabled = False
        Me.tsmnuEdit.Image = CType(resources.GetObject("tsmnuEdit.Image"), System.Drawing.Image)
        Me.tsmnuEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmnuEdit.Name = "tsmnuEdit"
        Me.tsmnuEdit.Size = New System.Drawing.Size(101, 22)
        Me.tsmnuEdit.Text = "Edit Reminder"
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'UIMyReminders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(689, 305)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.lvReminders)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UIMyReminders"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "My Reminders"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lvReminders As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsmnuCompleted As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmnuEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tsViewDetails As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmunNewReminder As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
End Class
