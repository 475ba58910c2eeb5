<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBookingList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIBookingList))
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlmain = New System.Windows.Forms.Panel()
        Me.nudNoOfDays = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnYard = New System.Windows.Forms.Button()
        Me.dtpDateReceived = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnNewCustomer = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboCustomers = New Stimulsoft.Controls.StiComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboDestYard = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.trmsearcher = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.lnkRefreshList = New System.Windows.Forms.LinkLabel()
        Me.lblsaveresults = New System.Windows.Forms.Label()
        Me.btnYardContainers = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnlmain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvResults
        '
        Me.lvResults.CheckBoxes = True
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader1, Me.ColumnHeader10, Me.ColumnHeader3})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(0, 1)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(566, 510)
        Me.lvResults.TabIndex = 109
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Book Date"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 134
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Container Company "
        Me.ColumnHeader1.Width = 121
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Container #"
        Me.ColumnHeader10.Width = 164
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Reference"
        Me.ColumnHeader3.Width = 130
        '
        'pnlmain
        '
        Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlmain.Controls.Add(Me.nudNoOfDays)
        Me.pnlmain.Controls.Add(Me.Label1)
        Me.pnlmain.Controls.Add(Me.btnYard)
        Me.pnlmain.Controls.Add(Me.dtpDateReceived)
        Me.pnlmain.Controls.Add(Me.Label7)
        Me.pnlmain.Controls.Add(Me.Panel1)
        Me.pnlmain.Controls.Add(Me.Label3)
        Me.pnlmain.Controls.Add(Me.cboDestYard)
        Me.pnlmain.Enabled = False
        Me.pnlmain.Location = New System.Drawing.Point(572, 12)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(456, 255)
        Me.pnlmain.TabIndex = 110
        '
        'nudNoOfDays
        '
        Me.nudNoOfDays.Location = New System.Drawing.Point(101, 103)
        Me.nudNoOfDays.Name = "nudNoOfDays"
        Me.nudNoOfDays.Size = New System.Drawing.Size(51, 22)
        Me.nudNoOfDays.TabIndex = 161
        Me.nudNoOfDays.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 162
        Me.Label1.Text = "No. of Days:"
        '
        'btnYard
        '
        Me.btnYard.Location = New System.Drawing.Point(269, 150)
        Me.btnYard.Name = "btnYard"
        Me.btnYard.Size = New System.Drawing.Size(25, 21)
        Me.btnYard.TabIndex = 160
        Me.btnYard.Text = "+"
        Me.btnYard.UseVisualStyleBackColor = True
        '
        'dtpDateReceived
        '
        Me.dtpDateReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateReceived.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReceived.Location = New System.Drawing.Point(102, 58)
        Me.dtpDateReceived.Name = "dtpDateReceived"
        Me.dtpDateReceived.Size = New System.Drawing.Size(151, 20)
        Me.dtpDateReceived.TabIndex = 159
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 15)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "Date Received:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnNewCustomer)
        Me.Panel1.Controls.Add(Me.KryptonLabel17)
        Me.Panel1.Controls.Add(Me.cboCustomers)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(439, 36)
        Me.Panel1.TabIndex = 144
        '
        'btnNewCustomer
        '
        Me.btnNewCustomer.Location = New System.Drawing.Point(403, 2)
        Me.btnNewCustomer.Name = "btnNewCustomer"
        Me.btnNewCustomer.Size = New System.Drawing.Size(25, 25)
        Me.btnNewCustomer.TabIndex = 159
        Me.btnNewCustomer.Values.Text = "+"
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
        Me.cboCustomers.Size = New System.Drawing.Size(327, 21)
        Me.cboCustomers.Sorted = True
        Me.cboCustomers.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 154
        Me.Label3.Text = "Dest. Yard:"
        '
        'cboDestYard
        '
        Me.cboDestYard.DisplayMember = "id"
        Me.cboDestYard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestYard.FormattingEnabled = True
        Me.cboDestYard.Location = New System.Drawing.Point(101, 151)
        Me.cboDestYard.Name = "cboDestYard"
        Me.cboDestYard.Size = New System.Drawing.Size(151, 21)
        Me.cboDestYard.Sorted = True
        Me.cboDestYard.TabIndex = 153
        Me.cboDestYard.ValueMember = "id"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Enabled = False
        Me.KryptonButton1.Location = New System.Drawing.Point(750, 432)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(151, 39)
        Me.KryptonButton1.TabIndex = 157
        Me.KryptonButton1.Values.Text = "Log. Trucks"
        Me.KryptonButton1.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(572, 311)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 31)
        Me.btnAdd.TabIndex = 111
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(790, 307)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(77, 31)
        Me.btnDelete.TabIndex = 112
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(674, 307)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 31)
        Me.btnExit.TabIndex = 113
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        Me.btnExit.Visible = False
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
        'lnkRefreshList
        '
        Me.lnkRefreshList.AutoSize = True
        Me.lnkRefreshList.Location = New System.Drawing.Point(577, 371)
        Me.lnkRefreshList.Name = "lnkRefreshList"
        Me.lnkRefreshList.Size = New System.Drawing.Size(63, 13)
        Me.lnkRefreshList.TabIndex = 114
        Me.lnkRefreshList.TabStop = True
        Me.lnkRefreshList.Text = "Refresh List"
        '
        'lblsaveresults
        '
        Me.lblsaveresults.BackColor = System.Drawing.Color.Transparent
        Me.lblsaveresults.Location = New System.Drawing.Point(596, 487)
        Me.lblsaveresults.Name = "lblsaveresults"
        Me.lblsaveresults.Size = New System.Drawing.Size(366, 24)
        Me.lblsaveresults.TabIndex = 115
        '
        'btnYardContainers
        '
        Me.btnYardContainers.Location = New System.Drawing.Point(574, 432)
        Me.btnYardContainers.Name = "btnYardContainers"
        Me.btnYardContainers.Size = New System.Drawing.Size(151, 39)
        Me.btnYardContainers.TabIndex = 158
        Me.btnYardContainers.Values.Text = "Yard Containers"
        '
        'UIBookingList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1040, 523)
        Me.Controls.Add(Me.btnYardContainers)
        Me.Controls.Add(Me.lblsaveresults)
        Me.Controls.Add(Me.lnkRefreshList)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.KryptonButton1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.pnlmain)
        Me.Controls.Add(Me.lvResults)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UIBookingList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Empty Container Booking List"
        Me.pnlmain.ResumeLayout(False)
        Me.pnlmain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lvResults As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents pnlmain As Panel
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnNewCustomer As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboCustomers As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents cboDestYard As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnAdd As Button
    Friend WithEvents btnDelete As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents worker As Timer
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents trmsearcher As Timer
    Friend WithEvents page_reload As Timer
    Friend WithEvents dtpDateReceived As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents lnkRefreshList As LinkLabel
    Friend WithEvents btnYard As Button
    Friend WithEvents lblsaveresults As Label
    Friend WithEvents nudNoOfDays As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents btnYardContainers As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
