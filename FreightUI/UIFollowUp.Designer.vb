<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIFollowUp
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
        Me.lblResults = New System.Windows.Forms.Label()
        Me.pnlChange = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Parties = New System.Windows.Forms.GroupBox()
        Me.txtPurpose = New System.Windows.Forms.TextBox()
        Me.dtpTime = New System.Windows.Forms.DateTimePicker()
        Me.chkbxCompleted = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtResponse = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpAppointmentDate = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnAddContactPerson = New System.Windows.Forms.Button()
        Me.btnAddEmployee = New System.Windows.Forms.Button()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboContactPerson = New Stimulsoft.Controls.StiComboBox()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboNorrarix = New Stimulsoft.Controls.StiComboBox()
        CType(Me.pnlChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChange.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.Parties.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(8, 444)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(470, 29)
        Me.lblResults.TabIndex = 78
        Me.lblResults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlChange
        '
        Me.pnlChange.Controls.Add(Me.btnAdd)
        Me.pnlChange.Location = New System.Drawing.Point(8, 401)
        Me.pnlChange.Name = "pnlChange"
        Me.pnlChange.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.pnlChange.Size = New System.Drawing.Size(470, 40)
        Me.pnlChange.TabIndex = 79
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(141, 6)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(193, 29)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&New Schedule"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.Parties)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(13, 83)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(539, 312)
        Me.pnlMain.TabIndex = 77
        '
        'Parties
        '
        Me.Parties.Controls.Add(Me.txtPurpose)
        Me.Parties.Controls.Add(Me.dtpTime)
        Me.Parties.Controls.Add(Me.chkbxCompleted)
        Me.Parties.Controls.Add(Me.Label7)
        Me.Parties.Controls.Add(Me.Label1)
        Me.Parties.Controls.Add(Me.txtResponse)
        Me.Parties.Controls.Add(Me.Label3)
        Me.Parties.Controls.Add(Me.dtpStartDate)
        Me.Parties.Controls.Add(Me.dtpAppointmentDate)
        Me.Parties.Controls.Add(Me.Label14)
        Me.Parties.Controls.Add(Me.btnAddContactPerson)
        Me.Parties.Controls.Add(Me.btnAddEmployee)
        Me.Parties.Controls.Add(Me.cboEmployee)
        Me.Parties.Controls.Add(Me.Label4)
        Me.Parties.Controls.Add(Me.Label5)
        Me.Parties.Controls.Add(Me.cboContactPerson)
        Me.Parties.Location = New System.Drawing.Point(4, 3)
        Me.Parties.Name = "Parties"
        Me.Parties.Size = New System.Drawing.Size(530, 304)
        Me.Parties.TabIndex = 4
        Me.Parties.TabStop = False
        Me.Parties.Text = "Details"
        '
        'txtPurpose
        '
        Me.txtPurpose.Location = New System.Drawing.Point(106, 164)
        Me.txtPurpose.MaxLength = 249
        Me.txtPurpose.Multiline = True
        Me.txtPurpose.Name = "txtPurpose"
        Me.txtPurpose.Size = New System.Drawing.Size(308, 42)
        Me.txtPurpose.TabIndex = 74
        '
        'dtpTime
        '
        Me.dtpTime.CustomFormat = "h:mm tt"
        Me.dtpTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTime.Location = New System.Drawing.Point(320, 128)
        Me.dtpTime.Name = "dtpTime"
        Me.dtpTime.ShowUpDown = True
        Me.dtpTime.Size = New System.Drawing.Size(122, 20)
        Me.dtpTime.TabIndex = 73
        '
        'chkbxCompleted
        '
        Me.chkbxCompleted.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCompleted.Location = New System.Drawing.Point(105, 279)
        Me.chkbxCompleted.Name = "chkbxCompleted"
        Me.chkbxCompleted.Size = New System.Drawing.Size(211, 20)
        Me.chkbxCompleted.TabIndex = 72
        Me.chkbxCompleted.Text = "Completed (No further follow ups)"
        Me.chkbxCompleted.Values.Text = "Completed (No further follow ups)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(50, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 14)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Purpose:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 212)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 14)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Response/Notes:"
        '
        'txtResponse
        '
        Me.txtResponse.Location = New System.Drawing.Point(105, 212)
        Me.txtResponse.MaxLength = 600
        Me.txtResponse.Multiline = True
        Me.txtResponse.Name = "txtResponse"
        Me.txtResponse.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResponse.Size = New System.Drawing.Size(308, 50)
        Me.txtResponse.TabIndex = 70
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(2, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 14)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Appointment / Followup Date:"
        '
        'dtpStartDate
        '
        Me.dtpStartDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStartDate.Location = New System.Drawing.Point(105, 19)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(175, 20)
        Me.dtpStartDate.TabIndex = 66
        '
        'dtpAppointmentDate
        '
        Me.dtpAppointmentDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpAppointmentDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAppointmentDate.Location = New System.Drawing.Point(176, 128)
        Me.dtpAppointmentDate.Name = "dtpAppointmentDate"
        Me.dtpAppointmentDate.Size = New System.Drawing.Size(138, 20)
        Me.dtpAppointmentDate.TabIndex = 67
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(27, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 14)
        Me.Label14.TabIndex = 69
        Me.Label14.Text = "Contact Date:"
        '
        'btnAddContactPerson
        '
        Me.btnAddContactPerson.Location = New System.Drawing.Point(419, 90)
        Me.btnAddContactPerson.Name = "btnAddContactPerson"
        Me.btnAddContactPerson.Size = New System.Drawing.Size(22, 23)
        Me.btnAddContactPerson.TabIndex = 65
        Me.btnAddContactPerson.Text = "+"
        Me.btnAddContactPerson.UseVisualStyleBackColor = True
        '
        'btnAddEmployee
        '
        Me.btnAddEmployee.Location = New System.Drawing.Point(400, 30)
        Me.btnAddEmployee.Name = "btnAddEmployee"
        Me.btnAddEmployee.Size = New System.Drawing.Size(123, 23)
        Me.btnAddEmployee.TabIndex = 65
        Me.btnAddEmployee.Text = "Load all Employees"
        Me.btnAddEmployee.UseVisualStyleBackColor = True
        Me.btnAddEmployee.Visible = False
        '
        'cboEmployee
        '
        Me.cboEmployee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.Location = New System.Drawing.Point(105, 59)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(418, 21)
        Me.cboEmployee.Sorted = True
        Me.cboEmployee.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(43, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 14)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Employee:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(15, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 14)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Contact Person:"
        '
        'cboContactPerson
        '
        Me.cboContactPerson.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboContactPerson.FormattingEnabled = True
        Me.cboContactPerson.Location = New System.Drawing.Point(105, 91)
        Me.cboContactPerson.Name = "cboContactPerson"
        Me.cboContactPerson.Size = New System.Drawing.Size(308, 21)
        Me.cboContactPerson.Sorted = True
        Me.cboContactPerson.TabIndex = 1
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(564, 31)
        Me.KryptonHeader1.TabIndex = 80
        Me.KryptonHeader1.Values.Description = "Create followups or appointments"
        Me.KryptonHeader1.Values.Heading = "."
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(1, 38)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel1.TabIndex = 82
        Me.KryptonLabel1.Values.Text = "Client:"
        '
        'cboNorrarix
        '
        Me.cboNorrarix.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboNorrarix.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboNorrarix.FormattingEnabled = True
        Me.cboNorrarix.Location = New System.Drawing.Point(52, 36)
        Me.cboNorrarix.Name = "cboNorrarix"
        Me.cboNorrarix.Size = New System.Drawing.Size(512, 21)
        Me.cboNorrarix.Sorted = True
        Me.cboNorrarix.TabIndex = 81
        '
        'UIFollowUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(564, 475)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.cboNorrarix)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.pnlChange)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIFollowUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Appointment / Follow-up"
        CType(Me.pnlChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChange.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.Parties.ResumeLayout(False)
        Me.Parties.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents pnlChange As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents Parties As System.Windows.Forms.GroupBox
    Friend WithEvents btnAddContactPerson As System.Windows.Forms.Button
    Friend WithEvents btnAddEmployee As System.Windows.Forms.Button
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboContactPerson As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpAppointmentDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtResponse As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents chkbxCompleted As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents dtpTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtPurpose As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboNorrarix As Stimulsoft.Controls.StiComboBox
End Class
