<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDeliveryOrderLetter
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
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.DtDeliveryNoteBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDeclarationCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPettyCash = New FreightUI.dsPettyCash()
        Me.DtDepartmentHeadBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDeliveryNoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtIDNumber = New System.Windows.Forms.TextBox()
        Me.txtIDType = New System.Windows.Forms.ComboBox()
        Me.txtCollectorName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtHseBillofLading = New System.Windows.Forms.TextBox()
        Me.dtDepartmentHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeliveryNoteBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDeclarationCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPettyCash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDepartmentHeadBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDeliveryNoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dtDepartmentHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        Me.SuspendLayout()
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
        'DtDeliveryNoteBindingSource1
        '
        Me.DtDeliveryNoteBindingSource1.DataMember = "dtDeliveryNote"
        Me.DtDeliveryNoteBindingSource1.DataSource = Me.dsFreight
        '
        'dtDeclarationCompanyBindingSource
        '
        Me.dtDeclarationCompanyBindingSource.DataMember = "dtDeclarationCompany"
        Me.dtDeclarationCompanyBindingSource.DataSource = Me.dsFreight
        '
        'dtUserBindingSource
        '
        Me.dtUserBindingSource.DataMember = "dtUser"
        Me.dtUserBindingSource.DataSource = Me.dsPettyCash
        '
        'dsPettyCash
        '
        Me.dsPettyCash.DataSetName = "dsPettyCash"
        Me.dsPettyCash.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtDepartmentHeadBindingSource1
        '
        Me.DtDepartmentHeadBindingSource1.DataMember = "dtDepartmentHead"
        Me.DtDepartmentHeadBindingSource1.DataSource = Me.dsFreight
        '
        'dtDeliveryNoteBindingSource
        '
        Me.dtDeliveryNoteBindingSource.DataMember = "dtDeliveryNote"
        Me.dtDeliveryNoteBindingSource.DataSource = Me.dsFreight
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource1.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource2.Name = "dsFreight_dtDeliveryNote"
        ReportDataSource2.Value = Me.DtDeliveryNoteBindingSource1
        ReportDataSource3.Name = "dsFreight_dtDeclarationCompany"
        ReportDataSource3.Value = Me.dtDeclarationCompanyBindingSource
        ReportDataSource4.Name = "dsPettyCash_dtUser"
        ReportDataSource4.Value = Me.dtUserBindingSource
        ReportDataSource5.Name = "dsFreight_dtDepartmentHead"
        ReportDataSource5.Value = Me.DtDepartmentHeadBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptDeliveryOrderLetter.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(969, 417)
        Me.ReportViewer1.TabIndex = 9
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'cboHseBL
        '
        Me.cboHseBL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboHseBL.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboHseBL.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(539, 51)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(407, 21)
        Me.cboHseBL.Sorted = True
        Me.cboHseBL.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(417, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Choose Consignee:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(110, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Master BL No.:"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.btnSelectBL)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.Label4)
        Me.KryptonPanel1.Controls.Add(Me.cboHseBL)
        Me.KryptonPanel1.Controls.Add(Me.GroupBox3)
        Me.KryptonPanel1.Controls.Add(Me.txtHseBillofLading)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel1.Size = New System.Drawing.Size(971, 82)
        Me.KryptonPanel1.TabIndex = 0
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(12, 51)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(92, 24)
        Me.btnSelectBL.TabIndex = 105
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'btnRefresh
        '
        Me.btnRefresh.Enabled = False
        Me.btnRefresh.Location = New System.Drawing.Point(360, 51)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(42, 30)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.Text = "O&K"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.txtIDNumber)
        Me.GroupBox3.Controls.Add(Me.txtIDType)
        Me.GroupBox3.Controls.Add(Me.txtCollectorName)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(924, 43)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Collector"
        '
        'txtIDNumber
        '
        Me.txtIDNumber.Location = New System.Drawing.Point(652, 15)
        Me.txtIDNumber.Name = "txtIDNumber"
        Me.txtIDNumber.Size = New System.Drawing.Size(211, 20)
        Me.txtIDNumber.TabIndex = 1
        '
        'txtIDType
        '
        Me.txtIDType.FormattingEnabled = True
        Me.txtIDType.Items.AddRange(New Object() {"PASSPORT", "VOTER ID", "DRIVING LICENSE", "COMPANY ID"})
        Me.txtIDType.Location = New System.Drawing.Point(363, 15)
        Me.txtIDType.Name = "txtIDType"
        Me.txtIDType.Size = New System.Drawing.Size(210, 21)
        Me.txtIDType.TabIndex = 2
        '
        'txtCollectorName
        '
        Me.txtCollectorName.Location = New System.Drawing.Point(76, 12)
        Me.txtCollectorName.Name = "txtCollectorName"
        Me.txtCollectorName.Size = New System.Drawing.Size(210, 20)
        Me.txtCollectorName.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(581, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "ID Number:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(304, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "ID Type:"
        '
        'txtHseBillofLading
        '
        Me.txtHseBillofLading.Location = New System.Drawing.Point(207, 51)
        Me.txtHseBillofLading.Name = "txtHseBillofLading"
        Me.txtHseBillofLading.Size = New System.Drawing.Size(146, 20)
        Me.txtHseBillofLading.TabIndex = 0
        '
        'dtDepartmentHeadBindingSource
        '
        Me.dtDepartmentHeadBindingSource.DataMember = "dtDepartmentHead"
        Me.dtDepartmentHeadBindingSource.DataSource = Me.dsFreight
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 82)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(971, 444)
        Me.KryptonNavigator1.TabIndex = 10
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(969, 417)
        Me.KryptonPage1.Text = "Without House"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "0D90C051D2B2431CDFB60B4E286959B2"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(969, 417)
        Me.KryptonPage2.Text = "With House"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "0837C57DA6BA4A350F9AA7BAC39D7C2E"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource6.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource6.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource7.Name = "dsFreight_dtDeliveryNote"
        ReportDataSource7.Value = Me.dtDeliveryNoteBindingSource
        ReportDataSource8.Name = "dsFreight_dtDeclarationCompany"
        ReportDataSource8.Value = Me.dtDeclarationCompanyBindingSource
        ReportDataSource9.Name = "dsPettyCash_dtUser"
        ReportDataSource9.Value = Me.dtUserBindingSource
        ReportDataSource10.Name = "dsFreight_dtDepartmentHead"
        ReportDataSource10.Value = Me.dtDepartmentHeadBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptDeliveryOrderLetterM.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(969, 417)
        Me.ReportViewer2.TabIndex = 0
        '
        'UIDeliveryOrderLetter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(971, 526)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIDeliveryOrderLetter"
        Me.Text = "Internal Delivery Order"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeliveryNoteBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDeclarationCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPettyCash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDepartmentHeadBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDeliveryNoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dtDepartmentHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtDeliveryNoteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDeclarationCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPettyCash As FreightUI.dsPettyCash
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents cboHseBL As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnRefresh As Button
    Friend WithEvents txtHseBillofLading As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents txtIDType As ComboBox
    Friend WithEvents txtIDNumber As TextBox
    Friend WithEvents txtCollectorName As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents btnSelectBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents dtDepartmentHeadBindingSource As BindingSource
    Friend WithEvents DtDeliveryNoteBindingSource1 As BindingSource
    Friend WithEvents DtDepartmentHeadBindingSource1 As BindingSource
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
End Class
