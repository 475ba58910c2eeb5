<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddAgent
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSearcher = New System.Windows.Forms.TextBox()
        Me.btnLoadAll = New Stimulsoft.Controls.StiToolButton()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.pnAgents = New System.Windows.Forms.Panel()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.lbl_txtname = New System.Windows.Forms.Label()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.lbl_txtAddress = New System.Windows.Forms.Label()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.lbl_txtCity = New System.Windows.Forms.Label()
        Me.cboCountry = New Stimulsoft.Controls.StiComboBox()
        Me.lbl_cboCountry = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.lbl_txtPhone = New System.Windows.Forms.Label()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.lbl_txtFax = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.lbl_txtEmail = New System.Windows.Forms.Label()
        Me.txtIataCode = New System.Windows.Forms.TextBox()
        Me.lbl_txtIataCode = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.pnlCommands = New System.Windows.Forms.Panel()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1.SuspendLayout()
        Me.pnAgents.SuspendLayout()
        Me.pnlCommands.SuspendLayout()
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
        Me.lblSaveResults.Size = New System.Drawing.Size(478, 19)
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(758, 35)
        Me.KryptonPanel1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Search"
        '
        'txtSearcher
        '
        Me.txtSearcher.Location = New System.Drawing.Point(60, 45)
        Me.txtSearcher.Name = "txtSearcher"
        Me.txtSearcher.Size = New System.Drawing.Size(270, 20)
        Me.txtSearcher.TabIndex = 1
        '
        'btnLoadAll
        '
        Me.btnLoadAll.ForeColor = System.Drawing.Color.Blue
        Me.btnLoadAll.Location = New System.Drawing.Point(345, 44)
        Me.btnLoadAll.Name = "btnLoadAll"
        Me.btnLoadAll.Size = New System.Drawing.Size(87, 22)
        Me.btnLoadAll.TabIndex = 2
        Me.btnLoadAll.Text = "Search"
        Me.btnLoadAll.UseVisualStyleBackColor = True
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Name"
        Me.ColumnHeader1.Width = 170
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "IATA Code"
        Me.ColumnHeader2.Width = 70
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "City"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Country"
        Me.ColumnHeader4.Width = 90
        '
        'lvResults
        '
        Me.lvResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 75)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(420, 260)
        Me.lvResults.TabIndex = 3
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'lbl_txtname
        '
        Me.lbl_txtname.Location = New System.Drawing.Point(3, 11)
        Me.lbl_txtname.Name = "lbl_txtname"
        Me.lbl_txtname.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtname.Text = "Name:"
        Me.lbl_txtname.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(120, 8)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(170, 20)
        Me.txtname.TabIndex = 0
        '
        'lbl_txtAddress
        '
        Me.lbl_txtAddress.Location = New System.Drawing.Point(3, 38)
        Me.lbl_txtAddress.Name = "lbl_txtAddress"
        Me.lbl_txtAddress.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtAddress.Text = "Address:"
        Me.lbl_txtAddress.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(120, 35)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(170, 20)
        Me.txtAddress.TabIndex = 1
        '
        'lbl_txtCity
        '
        Me.lbl_txtCity.Location = New System.Drawing.Point(3, 65)
        Me.lbl_txtCity.Name = "lbl_txtCity"
        Me.lbl_txtCity.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtCity.Text = "City:"
        Me.lbl_txtCity.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(120, 62)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(170, 20)
        Me.txtCity.TabIndex = 2
        '
        'lbl_cboCountry
        '
        Me.lbl_cboCountry.Location = New System.Drawing.Point(3, 92)
        Me.lbl_cboCountry.Name = "lbl_cboCountry"
        Me.lbl_cboCountry.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboCountry.Text = "Country:"
        Me.lbl_cboCountry.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboCountry
        '
        Me.cboCountry.Location = New System.Drawing.Point(120, 89)
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.Size = New System.Drawing.Size(170, 20)
        Me.cboCountry.TabIndex = 3
        Me.cboCountry.FormattingEnabled = True
        '
        'lbl_txtPhone
        '
        Me.lbl_txtPhone.Location = New System.Drawing.Point(3, 119)
        Me.lbl_txtPhone.Name = "lbl_txtPhone"
        Me.lbl_txtPhone.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtPhone.Text = "Phone:"
        Me.lbl_txtPhone.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(120, 116)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(170, 20)
        Me.txtPhone.TabIndex = 4
        '
        'lbl_txtFax
        '
        Me.lbl_txtFax.Location = New System.Drawing.Point(3, 146)
        Me.lbl_txtFax.Name = "lbl_txtFax"
        Me.lbl_txtFax.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtFax.Text = "Fax:"
        Me.lbl_txtFax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(120, 143)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(170, 20)
        Me.txtFax.TabIndex = 5
        '
        'lbl_txtEmail
        '
        Me.lbl_txtEmail.Location = New System.Drawing.Point(3, 173)
        Me.lbl_txtEmail.Name = "lbl_txtEmail"
        Me.lbl_txtEmail.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtEmail.Text = "Email:"
        Me.lbl_txtEmail.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(120, 170)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(170, 20)
        Me.txtEmail.TabIndex = 6
        '
        'lbl_txtIataCode
        '
        Me.lbl_txtIataCode.Location = New System.Drawing.Point(3, 200)
        Me.lbl_txtIataCode.Name = "lbl_txtIataCode"
        Me.lbl_txtIataCode.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtIataCode.Text = "IATA Code:"
        Me.lbl_txtIataCode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtIataCode
        '
        Me.txtIataCode.Location = New System.Drawing.Point(120, 197)
        Me.txtIataCode.Name = "txtIataCode"
        Me.txtIataCode.Size = New System.Drawing.Size(170, 20)
        Me.txtIataCode.TabIndex = 7
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(3, 208)
        Me.lblId.Name = "lblId"
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'pnAgents
        '
        Me.pnAgents.Controls.Add(Me.lbl_txtname)
        Me.pnAgents.Controls.Add(Me.txtname)
        Me.pnAgents.Controls.Add(Me.lbl_txtAddress)
        Me.pnAgents.Controls.Add(Me.txtAddress)
        Me.pnAgents.Controls.Add(Me.lbl_txtCity)
        Me.pnAgents.Controls.Add(Me.txtCity)
        Me.pnAgents.Controls.Add(Me.lbl_cboCountry)
        Me.pnAgents.Controls.Add(Me.cboCountry)
        Me.pnAgents.Controls.Add(Me.lbl_txtPhone)
        Me.pnAgents.Controls.Add(Me.txtPhone)
        Me.pnAgents.Controls.Add(Me.lbl_txtFax)
        Me.pnAgents.Controls.Add(Me.txtFax)
        Me.pnAgents.Controls.Add(Me.lbl_txtEmail)
        Me.pnAgents.Controls.Add(Me.txtEmail)
        Me.pnAgents.Controls.Add(Me.lbl_txtIataCode)
        Me.pnAgents.Controls.Add(Me.txtIataCode)
        Me.pnAgents.Controls.Add(Me.lblId)
        Me.pnAgents.BackColor = System.Drawing.Color.Transparent
        Me.pnAgents.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnAgents.Enabled = False
        Me.pnAgents.Location = New System.Drawing.Point(444, 45)
        Me.pnAgents.Name = "pnAgents"
        Me.pnAgents.Size = New System.Drawing.Size(300, 228)
        Me.pnAgents.TabIndex = 10
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(45, 4)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 28)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(130, 4)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 28)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Enabled = False
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(215, 4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 28)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlCommands
        '
        Me.pnlCommands.Controls.Add(Me.btnAdd)
        Me.pnlCommands.Controls.Add(Me.btnDelete)
        Me.pnlCommands.Controls.Add(Me.btnExit)
        Me.pnlCommands.Location = New System.Drawing.Point(444, 281)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(300, 36)
        Me.pnlCommands.TabIndex = 11
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'AddAgent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(758, 377)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.pnAgents)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnLoadAll)
        Me.Controls.Add(Me.txtSearcher)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AddAgent"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agents"
        Me.KryptonPanel1.ResumeLayout(False)
        Me.pnAgents.ResumeLayout(False)
        Me.pnlCommands.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSearcher As System.Windows.Forms.TextBox
    Friend WithEvents btnLoadAll As Stimulsoft.Controls.StiToolButton
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnAgents As System.Windows.Forms.Panel
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtname As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtAddress As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtCity As System.Windows.Forms.Label
    Friend WithEvents cboCountry As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbl_cboCountry As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtPhone As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtFax As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtEmail As System.Windows.Forms.Label
    Friend WithEvents txtIataCode As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtIataCode As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
