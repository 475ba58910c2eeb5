<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBillofLading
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIBillofLading))
        Me.dthouseBOLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtBillofLadingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtFreightPayableAtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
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
        CType(Me.dthouseBOLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBillofLadingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFreightPayableAtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBillOfLading.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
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
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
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
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptBillOfLading.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 66)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(859, 524)
        Me.ReportViewer1.TabIndex = 0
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
        Me.PictureBox1.Location = New System.Drawing.Point(795, 35)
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
        Me.pnlBillOfLading.Location = New System.Drawing.Point(27, 12)
        Me.pnlBillOfLading.Name = "pnlBillOfLading"
        Me.pnlBillOfLading.Size = New System.Drawing.Size(306, 52)
        Me.pnlBillOfLading.TabIndex = 77
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "Container No:"
        Me.Label4.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "BL/AWB"
        '
        'btnContainerNo
        '
        Me.btnContainerNo.Location = New System.Drawing.Point(274, 27)
        Me.btnContainerNo.Name = "btnContainerNo"
        Me.btnContainerNo.Size = New System.Drawing.Size(32, 25)
        Me.btnContainerNo.TabIndex = 76
        Me.btnContainerNo.Text = "O&K"
        Me.btnContainerNo.UseVisualStyleBackColor = True
        Me.btnContainerNo.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(274, 1)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(32, 25)
        Me.btnOK.TabIndex = 76
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtContainerNumber
        '
        Me.txtContainerNumber.Location = New System.Drawing.Point(91, 28)
        Me.txtContainerNumber.Name = "txtContainerNumber"
        Me.txtContainerNumber.Size = New System.Drawing.Size(180, 20)
        Me.txtContainerNumber.TabIndex = 71
        Me.txtContainerNumber.Visible = False
        '
        'txtMasterBillofLading
        '
        Me.txtMasterBillofLading.Location = New System.Drawing.Point(60, 2)
        Me.txtMasterBillofLading.Name = "txtMasterBillofLading"
        Me.txtMasterBillofLading.Size = New System.Drawing.Size(211, 20)
        Me.txtMasterBillofLading.TabIndex = 71
        '
        'cboHseBL
        '
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(377, 37)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(412, 21)
        Me.cboHseBL.TabIndex = 75
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(374, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(193, 15)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Enter/Select House Bill of Lading:"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.pnlBillOfLading)
        Me.KryptonPanel1.Controls.Add(Me.PictureBox1)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.cboHseBL)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelRibbonInactive
        Me.KryptonPanel1.Size = New System.Drawing.Size(859, 67)
        Me.KryptonPanel1.TabIndex = 79
        '
        'UIBillofLading
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(859, 590)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIBillofLading"
        Me.Text = "Bill of Lading"
        CType(Me.dthouseBOLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBillofLadingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFreightPayableAtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBillOfLading.ResumeLayout(False)
        Me.pnlBillOfLading.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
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
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents pnlBillOfLading As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents btnContainerNo As Button
    Friend WithEvents btnOK As Button
    Friend WithEvents txtContainerNumber As TextBox
    Friend WithEvents txtMasterBillofLading As TextBox
    Friend WithEvents cboHseBL As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents dtFreightPayableAtBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtClientBindingSource As BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
End Class
