<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBillofLadingLogo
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIBillofLadingLogo))
        Me.dthouseBOLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtBillofLadingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtFreightPayableAtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtPlaceofIssueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.MySqlDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pnlBillOfLading = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnContainerNo = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtContainerNumber = New System.Windows.Forms.TextBox()
        Me.txtMasterBillofLading = New System.Windows.Forms.TextBox()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.nudOriginals = New System.Windows.Forms.NumericUpDown()
        Me.cboFreightAt = New Stimulsoft.Controls.StiComboBox()
        Me.cboPlaceofIssue = New Stimulsoft.Controls.StiComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.dthouseBOLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBillofLadingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFreightPayableAtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPlaceofIssueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBillOfLading.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.nudOriginals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dthouseBOLBindingSource
        '
        Me.dthouseBOLBindingSource.DataMember = "dthouseBOL"
        Me.dthouseBOLBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtBillofLadingBindingSource
        '
        Me.dtBillofLadingBindingSource.DataMember = "dtBillofLading"
        Me.dtBillofLadingBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtFreightPayableAtBindingSource
        '
        Me.dtFreightPayableAtBindingSource.DataMember = "dtFreightPayableAt"
        Me.dtFreightPayableAtBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dtClientBindingSource
        '
        Me.dtClientBindingSource.DataMember = "dtClient"
        Me.dtClientBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtPlaceofIssueBindingSource
        '
        Me.dtPlaceofIssueBindingSource.DataMember = "dtPlaceofIssue"
        Me.dtPlaceofIssueBindingSource.DataSource = Me.dsOtherExpenses
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsOtherExpenses_dthouseBOL"
        ReportDataSource1.Value = Me.dthouseBOLBindingSource
        ReportDataSource2.Name = "dsOtherExpenses_dtBillofLading"
        ReportDataSource2.Value = Me.dtBillofLadingBindingSource
        ReportDataSource3.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource3.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource4.Name = "dsOtherExpenses_dtFreightPayableAt"
        ReportDataSource4.Value = Me.dtFreightPayableAtBindingSource
        ReportDataSource5.Name = "dsInvoice_dtClient"
        ReportDataSource5.Value = Me.dtClientBindingSource
        ReportDataSource6.Name = "dsOtherExpenses_dtPlaceofIssue"
        ReportDataSource6.Value = Me.dtPlaceofIssueBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptBillOfLadingLogo.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 66)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(902, 524)
        Me.ReportViewer1.TabIndex = 1
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'MySqlDataAdapter2
        '
        Me.MySqlDataAdapter2.DeleteCommand = Nothing
        Me.MySqlDataAdapter2.InsertCommand = Nothing
        Me.MySqlDataAdapter2.SelectCommand = Nothing
        Me.MySqlDataAdapter2.UpdateCommand = Nothing
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(712, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 78
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'pnlBillOfLading
        '
        Me.pnlBillOfLading.BackColor = System.Drawing.Color.Transparent
        Me.pnlBillOfLading.Controls.Add(Me.Label4)
        Me.pnlBillOfLading.Controls.Add(Me.Label13)
        Me.pnlBillOfLading.Controls.Add(Me.btnContainerNo)
        Me.pnlBillOfLading.Controls.Add(Me.btnOK)
        Me.pnlBillOfLading.Controls.Add(Me.txtContainerNumber)
        Me.pnlBillOfLading.Controls.Add(Me.txtMasterBillofLading)
        Me.pnlBillOfLading.Location = New System.Drawing.Point(3, 12)
        Me.pnlBillOfLading.Name = "pnlBillOfLading"
        Me.pnlBillOfLading.Size = New System.Drawing.Size(306, 52)
        Me.pnlBillOfLading.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(38, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "Container No:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "Ocean Bill of Lading:"
        '
        'btnContainerNo
        '
        Me.btnContainerNo.Location = New System.Drawing.Point(274, 27)
        Me.btnContainerNo.Name = "btnContainerNo"
        Me.btnContainerNo.Size = New System.Drawing.Size(32, 25)
        Me.btnContainerNo.TabIndex = 3
        Me.btnContainerNo.Text = "O&K"
        Me.btnContainerNo.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(274, 1)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(32, 25)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtContainerNumber
        '
        Me.txtContainerNumber.Location = New System.Drawing.Point(115, 28)
        Me.txtContainerNumber.Name = "txtContainerNumber"
        Me.txtContainerNumber.Size = New System.Drawing.Size(156, 20)
        Me.txtContainerNumber.TabIndex = 2
        '
        'txtMasterBillofLading
        '
        Me.txtMasterBillofLading.Location = New System.Drawing.Point(115, 2)
        Me.txtMasterBillofLading.Name = "txtMasterBillofLading"
        Me.txtMasterBillofLading.Size = New System.Drawing.Size(156, 20)
        Me.txtMasterBillofLading.TabIndex = 0
        '
        'cboHseBL
        '
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(426, 37)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(280, 21)
        Me.cboHseBL.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(353, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 14)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "House B L:"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.nudOriginals)
        Me.KryptonPanel1.Controls.Add(Me.cboFreightAt)
        Me.KryptonPanel1.Controls.Add(Me.cboPlaceofIssue)
        Me.KryptonPanel1.Controls.Add(Me.pnlBillOfLading)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.PictureBox1)
        Me.KryptonPanel1.Controls.Add(Me.Label5)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.cboHseBL)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(902, 67)
        Me.KryptonPanel1.TabIndex = 0
        '
        'nudOriginals
        '
        Me.nudOriginals.Location = New System.Drawing.Point(844, 39)
        Me.nudOriginals.Name = "nudOriginals"
        Me.nudOriginals.Size = New System.Drawing.Size(41, 20)
        Me.nudOriginals.TabIndex = 80
        Me.nudOriginals.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cboFreightAt
        '
        Me.cboFreightAt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFreightAt.FormattingEnabled = True
        Me.cboFreightAt.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboFreightAt.Location = New System.Drawing.Point(709, 10)
        Me.cboFreightAt.Name = "cboFreightAt"
        Me.cboFreightAt.Size = New System.Drawing.Size(176, 21)
        Me.cboFreightAt.TabIndex = 79
        '
        'cboPlaceofIssue
        '
        Me.cboPlaceofIssue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPlaceofIssue.FormattingEnabled = True
        Me.cboPlaceofIssue.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboPlaceofIssue.Location = New System.Drawing.Point(423, 10)
        Me.cboPlaceofIssue.Name = "cboPlaceofIssue"
        Me.cboPlaceofIssue.Size = New System.Drawing.Size(150, 21)
        Me.cboPlaceofIssue.TabIndex = 79
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(581, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 14)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "FREIGHT PAYABLE AT:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(770, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 14)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "ORIGINALS:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(324, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 14)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "PLACE OF ISSUE:"
        '
        'UIBillofLadingLogo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(902, 590)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIBillofLadingLogo"
        Me.Text = "Bill of Lading"
        CType(Me.dthouseBOLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBillofLadingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFreightPayableAtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPlaceofIssueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBillOfLading.ResumeLayout(False)
        Me.pnlBillOfLading.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.nudOriginals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dthouseBOLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Friend WithEvents dtBillofLadingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Private WithEvents MySqlDataAdapter2 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlBillOfLading As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnContainerNo As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtContainerNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtMasterBillofLading As System.Windows.Forms.TextBox
    Friend WithEvents cboHseBL As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents dtFreightPayableAtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboFreightAt As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboPlaceofIssue As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtPlaceofIssueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents nudOriginals As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
