<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIArrivalNotice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIArrivalNotice))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtLetterUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.DtDeliveryNoteBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSolutionReport = New FreightUI.dsSolutionReport()
        Me.DthouseBOLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.DtLetterUserBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dthouseBOLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lblClientEmail = New System.Windows.Forms.Label()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnNote = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboEmployees = New Stimulsoft.Controls.StiComboBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtMasterBillofLading = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtChasisNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboVehicle = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxVehicle = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.DsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.DsPayRollStuffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDeliveryNoteBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDeliveryNoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLetterUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeliveryNoteBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSolutionReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DthouseBOLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtLetterUserBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dthouseBOLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPayRollStuffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeliveryNoteBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDeliveryNoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtLetterUserBindingSource
        '
        Me.dtLetterUserBindingSource.DataMember = "dtLetterUser"
        Me.dtLetterUserBindingSource.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtDeliveryNoteBindingSource2
        '
        Me.DtDeliveryNoteBindingSource2.DataMember = "dtDeliveryNote"
        Me.DtDeliveryNoteBindingSource2.DataSource = Me.DsSolutionReport
        '
        'DsSolutionReport
        '
        Me.DsSolutionReport.DataSetName = "dsSolutionReport"
        Me.DsSolutionReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DthouseBOLBindingSource1
        '
        Me.DthouseBOLBindingSource1.DataMember = "dthouseBOL"
        Me.DthouseBOLBindingSource1.DataSource = Me.dsOtherExpenses
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtLetterUserBindingSource1
        '
        Me.DtLetterUserBindingSource1.DataMember = "dtLetterUser"
        Me.DtLetterUserBindingSource1.DataSource = Me.dsReports
        '
        'dthouseBOLBindingSource
        '
        Me.dthouseBOLBindingSource.DataMember = "dthouseBOL"
        Me.dthouseBOLBindingSource.DataSource = Me.dsOtherExpenses
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.LinkLabel1)
        Me.KryptonPanel1.Controls.Add(Me.lblClientEmail)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton1)
        Me.KryptonPanel1.Controls.Add(Me.btnNote)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.cboEmployees)
        Me.KryptonPanel1.Controls.Add(Me.btnOK)
        Me.KryptonPanel1.Controls.Add(Me.PictureBox1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.txtMasterBillofLading)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.cboHseBL)
        Me.KryptonPanel1.Controls.Add(Me.Panel1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel1.Size = New System.Drawing.Size(948, 71)
        Me.KryptonPanel1.TabIndex = 80
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(877, 21)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(33, 13)
        Me.LinkLabel1.TabIndex = 92
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Client"
        '
        'lblClientEmail
        '
        Me.lblClientEmail.AutoSize = True
        Me.lblClientEmail.Location = New System.Drawing.Point(685, 2)
        Me.lblClientEmail.Name = "lblClientEmail"
        Me.lblClientEmail.Size = New System.Drawing.Size(12, 13)
        Me.lblClientEmail.TabIndex = 91
        Me.lblClientEmail.Text = "x"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(889, 41)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(54, 25)
        Me.KryptonButton1.TabIndex = 90
        Me.KryptonButton1.Values.Text = "&Email"
        '
        'btnNote
        '
        Me.btnNote.Location = New System.Drawing.Point(713, 44)
        Me.btnNote.Name = "btnNote"
        Me.btnNote.Size = New System.Drawing.Size(90, 25)
        Me.btnNote.TabIndex = 89
        Me.btnNote.Values.Text = "&Notice"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(346, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Signed By:"
        '
        'cboEmployees
        '
        Me.cboEmployees.DisplayMember = "Cash"
        Me.cboEmployees.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployees.FormattingEnabled = True
        Me.cboEmployees.Location = New System.Drawing.Point(410, 44)
        Me.cboEmployees.Name = "cboEmployees"
        Me.cboEmployees.Size = New System.Drawing.Size(287, 21)
        Me.cboEmployees.TabIndex = 87
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(272, 14)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(32, 25)
        Me.btnOK.TabIndex = 76
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(846, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 78
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(4, 14)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel3.TabIndex = 81
        Me.KryptonLabel3.Values.Text = "Bill of Lading"
        '
        'txtMasterBillofLading
        '
        Me.txtMasterBillofLading.Location = New System.Drawing.Point(84, 14)
        Me.txtMasterBillofLading.Name = "txtMasterBillofLading"
        Me.txtMasterBillofLading.Size = New System.Drawing.Size(183, 20)
        Me.txtMasterBillofLading.TabIndex = 71
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(337, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 15)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Consignee (House B/L):"
        '
        'cboHseBL
        '
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(476, 18)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(366, 21)
        Me.cboHseBL.TabIndex = 75
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.KryptonLabel2)
        Me.Panel1.Controls.Add(Me.txtChasisNo)
        Me.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.Panel1.Controls.Add(Me.cboVehicle)
        Me.Panel1.Controls.Add(Me.chkbxVehicle)
        Me.Panel1.Location = New System.Drawing.Point(39, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(60, 23)
        Me.Panel1.TabIndex = 81
        Me.Panel1.Visible = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(388, 7)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(67, 20)
        Me.KryptonLabel2.TabIndex = 81
        Me.KryptonLabel2.Values.Text = "Chasis No:"
        '
        'txtChasisNo
        '
        Me.txtChasisNo.Location = New System.Drawing.Point(452, 5)
        Me.txtChasisNo.MaxLength = 18
        Me.txtChasisNo.Name = "txtChasisNo"
        Me.txtChasisNo.Size = New System.Drawing.Size(174, 23)
        Me.txtChasisNo.TabIndex = 80
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(9, 7)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(106, 20)
        Me.KryptonLabel1.TabIndex = 81
        Me.KryptonLabel1.Values.Text = "Make and Model:"
        '
        'cboVehicle
        '
        Me.cboVehicle.FormattingEnabled = True
        Me.cboVehicle.Location = New System.Drawing.Point(112, 7)
        Me.cboVehicle.Name = "cboVehicle"
        Me.cboVehicle.Size = New System.Drawing.Size(267, 21)
        Me.cboVehicle.TabIndex = 75
        '
        'chkbxVehicle
        '
        Me.chkbxVehicle.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxVehicle.Location = New System.Drawing.Point(632, 7)
        Me.chkbxVehicle.Name = "chkbxVehicle"
        Me.chkbxVehicle.Size = New System.Drawing.Size(63, 20)
        Me.chkbxVehicle.TabIndex = 79
        Me.chkbxVehicle.Text = "Vehicle"
        Me.chkbxVehicle.Values.Text = "Vehicle"
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'DsPayRollStuff
        '
        Me.DsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.DsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPayRollStuffBindingSource
        '
        Me.DsPayRollStuffBindingSource.DataSource = Me.DsPayRollStuff
        Me.DsPayRollStuffBindingSource.Position = 0
        '
        'DtDeliveryNoteBindingSource1
        '
        Me.DtDeliveryNoteBindingSource1.DataMember = "dtDeliveryNote"
        Me.DtDeliveryNoteBindingSource1.DataSource = Me.dsFreight
        '
        'dtDeliveryNoteBindingSource
        '
        Me.dtDeliveryNoteBindingSource.DataMember = "dtDeliveryNote"
        Me.dtDeliveryNoteBindingSource.DataSource = Me.dsFreight
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource1.Value = Me.DtCompanyDetailsBindingSource1
        ReportDataSource2.Name = "dsReports_dtLetterUser"
        ReportDataSource2.Value = Me.dtLetterUserBindingSource
        ReportDataSource3.Name = "dsSolutionReport_dtDeliveryNote"
        ReportDataSource3.Value = Me.DtDeliveryNoteBindingSource2
        ReportDataSource4.Name = "dsOtherExpenes_dthouseBOL"
        ReportDataSource4.Value = Me.DthouseBOLBindingSource1
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptArriveNoteClient.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 90)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.ServerReport.BearerToken = Nothing
        Me.ReportViewer2.Size = New System.Drawing.Size(943, 407)
        Me.ReportViewer2.TabIndex = 82
        '
        'UIArrivalNotice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(948, 494)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIArrivalNotice"
        Me.Text = "Arrival Notice"
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLetterUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeliveryNoteBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSolutionReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DthouseBOLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtLetterUserBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dthouseBOLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPayRollStuffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeliveryNoteBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDeliveryNoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnOK As Button
    Friend WithEvents txtMasterBillofLading As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents cboHseBL As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkbxVehicle As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents cboVehicle As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtChasisNo As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents cboEmployees As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dthouseBOLBindingSource As BindingSource
    Friend WithEvents dsOtherExpenses As dsOtherExpenses
    Friend WithEvents dtDeliveryNoteBindingSource As BindingSource
    Friend WithEvents dsFreight As dsFreight
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtLetterUserBindingSource As BindingSource
    Friend WithEvents dsReports As dsReports
    Friend WithEvents btnNote As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents DtCompanyDetailsBindingSource1 As BindingSource
    Friend WithEvents DtLetterUserBindingSource1 As BindingSource
    Friend WithEvents DtDeliveryNoteBindingSource1 As BindingSource
    Friend WithEvents DthouseBOLBindingSource1 As BindingSource
    Friend WithEvents DsPayRollStuff As dsPayRollStuff
    Friend WithEvents DsPayRollStuffBindingSource As BindingSource
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtDeliveryNoteBindingSource2 As BindingSource
    Friend WithEvents DsSolutionReport As dsSolutionReport
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblClientEmail As Label
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
