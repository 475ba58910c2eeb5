<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIWarehouseReceiptTag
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
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.DtWarehouseReceiptBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsWarehouse = New FreightUI.dsWarehouse()
        Me.dtWarehouseReceiptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dtpDateReceived = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DtWarehouseReceiptBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtWarehouseReceiptBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsWarehouse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtWarehouseReceiptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtWarehouseReceiptBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "dsOutGoingTag"
        ReportDataSource1.Value = Me.DtWarehouseReceiptBindingSource2
        ReportDataSource2.Name = "dsCompany"
        ReportDataSource2.Value = Me.DtCompanyDetailsBindingSource2
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptPackageReceivedTag.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 50)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(428, 481)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'DtWarehouseReceiptBindingSource1
        '
        Me.DtWarehouseReceiptBindingSource1.DataMember = "dtWarehouseReceipt"
        Me.DtWarehouseReceiptBindingSource1.DataSource = Me.dsWarehouse
        '
        'dsWarehouse
        '
        Me.dsWarehouse.DataSetName = "dsWarehouse"
        Me.dsWarehouse.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtWarehouseReceiptBindingSource
        '
        Me.dtWarehouseReceiptBindingSource.DataMember = "dtWarehouseReceipt"
        Me.dtWarehouseReceiptBindingSource.DataSource = Me.dsWarehouse
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(12, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 13)
        Me.Label13.TabIndex = 98
        Me.Label13.Text = "Date Received:"
        '
        'dtpDateReceived
        '
        Me.dtpDateReceived.Location = New System.Drawing.Point(100, 19)
        Me.dtpDateReceived.Name = "dtpDateReceived"
        Me.dtpDateReceived.Size = New System.Drawing.Size(203, 20)
        Me.dtpDateReceived.TabIndex = 97
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(328, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 99
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DtWarehouseReceiptBindingSource2
        '
        Me.DtWarehouseReceiptBindingSource2.DataMember = "dtWarehouseReceipt"
        Me.DtWarehouseReceiptBindingSource2.DataSource = Me.dsWarehouse
        '
        'DtCompanyDetailsBindingSource2
        '
        Me.DtCompanyDetailsBindingSource2.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource2.DataSource = Me.dsFreight
        '
        'UIWarehouseReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(429, 531)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.dtpDateReceived)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIWarehouseReceipt"
        Me.Text = "Warehouse Receipt"
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtWarehouseReceiptBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsWarehouse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtWarehouseReceiptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtWarehouseReceiptBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtWarehouseReceiptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsWarehouse As FreightUI.dsWarehouse
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtWarehouseReceiptBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents dtpDateReceived As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DtWarehouseReceiptBindingSource2 As BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource2 As BindingSource
End Class
