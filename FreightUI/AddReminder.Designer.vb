<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddReminder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddReminder))
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtRemDetails = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lvUsers = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.dtpRemDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.btnCancel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblFrom = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblRemBy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkReply = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.pnlMain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 25)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(100, 19)
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "Reminder Details:"
        '
        'txtRemDetails
        '
        Me.txtRemDetails.Location = New System.Drawing.Point(108, 24)
        Me.txtRemDetails.MaxLength = 200
        Me.txtRemDetails.Multiline = True
        Me.txtRemDetails.Name = "txtRemDetails"
        Me.txtRemDetails.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.txtRemDetails.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtRemDetails.Size = New System.Drawing.Size(253, 67)
        Me.txtRemDetails.TabIndex = 1
        '
        'lvUsers
        '
        Me.lvUsers.CheckBoxes = True
        Me.lvUsers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvUsers.FullRowSelect = True
        Me.lvUsers.Location = New System.Drawing.Point(117, 209)
        Me.lvUsers.Name = "lvUsers"
        Me.lvUsers.Size = New System.Drawing.Size(220, 123)
        Me.lvUsers.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvUsers.TabIndex = 2
        Me.lvUsers.UseCompatibleStateImageBehavior = False
        Me.lvUsers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "User"
        Me.ColumnHeader1.Width = 209
        '
        'dtpRemDate
        '
        Me.dtpRemDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpRemDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRemDate.Location = New System.Drawing.Point(108, 105)
        Me.dtpRemDate.Name = "dtpRemDate"
        Me.dtpRemDate.Size = New System.Drawing.Size(253, 20)
        Me.dtpRemDate.TabIndex = 3
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(14, 105)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(90, 19)
        Me.KryptonLabel3.TabIndex = 4
        Me.KryptonLabel3.Values.Text = "Reminder Date:"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(394, 30)
        Me.KryptonHeader1.TabIndex = 5
        Me.KryptonHeader1.Values.Description = "New Reminder or Reminder Details"
        Me.KryptonHeader1.Values.Heading = "Add Reminder"
        Me.KryptonHeader1.Values.Image = CType(resources.GetObject("KryptonHeader1.Values.Image"), System.Drawing.Image)
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(245, 339)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(92, 35)
        Me.btnCancel.StateCommon.Content.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Values.Text = "&Cancel"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(117, 338)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(100, 36)
        Me.btnAdd.StateCommon.Content.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Values.Text = "&Save"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(37, 209)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(75, 19)
        Me.KryptonLabel1.TabIndex = 4
        Me.KryptonLabel1.Values.Text = "Select Users:"
        '
        'Worker
        '
        Me.Worker.Interval = 2500
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.Controls.Add(Me.lblFrom)
        Me.pnlMain.Controls.Add(Me.lblRemBy)
        Me.pnlMain.Controls.Add(Me.lnkReply)
        Me.pnlMain.Controls.Add(Me.txtRemDetails)
        Me.pnlMain.Controls.Add(Me.KryptonLabel2)
        Me.pnlMain.Controls.Add(Me.dtpRemDate)
        Me.pnlMain.Controls.Add(Me.KryptonLabel3)
        Me.pnlMain.Location = New System.Drawing.Point(12, 35)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(375, 145)
        Me.pnlMain.TabIndex = 7
        '
        'lblFrom
        '
        Me.lblFrom.Location = New System.Drawing.Point(64, 3)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(39, 19)
        Me.lblFrom.TabIndex = 73
        Me.lblFrom.Values.Text = "From:"
        Me.lblFrom.Visible = False
        '
        'lblRemBy
        '
        Me.lblRemBy.Location = New System.Drawing.Point(109, 3)
        Me.lblRemBy.Name = "lblRemBy"
        Me.lblRemBy.Size = New System.Drawing.Size(43, 19)
        Me.lblRemBy.TabIndex = 73
        Me.lblRemBy.Values.Text = "remBy"
        Me.lblRemBy.Visible = False
        '
        'lnkReply
        '
        Me.lnkReply.Location = New System.Drawing.Point(323, 3)
        Me.lnkReply.Name = "lnkReply"
        Me.lnkReply.Size = New System.Drawing.Size(39, 19)
        Me.lnkReply.TabIndex = 5
        Me.lnkReply.Values.Text = "Reply"
        Me.lnkReply.Visible = False
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(10, 231)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(98, 137)
        Me.lblSaveResults.TabIndex = 71
        '
        'chkSelectAll
        '
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.Location = New System.Drawing.Point(117, 186)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(70, 17)
        Me.chkSelectAll.TabIndex = 72
        Me.chkSelectAll.Text = "Select All"
        Me.chkSelectAll.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'AddReminder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(394, 384)
        Me.Controls.Add(Me.chkSelectAll)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.lvUsers)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddReminder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Reminder"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtRemDetails As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents lvUsers As System.Windows.Forms.ListView
    Friend WithEvents dtpRemDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents btnCancel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAdd As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Worker As System.Windows.Forms.Timer
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents chkSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lnkReply As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lblFrom As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblRemBy As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
