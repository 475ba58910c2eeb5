<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIContainerDepositExpenses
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtContainerDepositExpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtNoOfVehBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtContainerDepositBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtReleaseChargesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnReport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtContainerNumber = New System.Windows.Forms.TextBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        CType(Me.dtContainerDepositExpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtNoOfVehBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtContainerDepositBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtReleaseChargesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtContainerDepositExpBindingSource
        '
        Me.dtContainerDepositExpBindingSource.DataMember = "dtContainerDepositExp"
        Me.dtContainerDepositExpBindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtNoOfVehBindingSource
        '
        Me.dtNoOfVehBindingSource.DataMember = "dtNoOfVeh"
        Me.dtNoOfVehBindingSource.DataSource = Me.dsFreight
        '
        'dtContainerDepositBindingSource
        '
        Me.dtContainerDepositBindingSource.DataMember = "dtContainerDeposit"
        Me.dtContainerDepositBindingSource.DataSource = Me.dsFreight
        '
        'dtReleaseChargesBindingSource
        '
        Me.dtReleaseChargesBindingSource.DataMember = "dtReleaseCharges"
        Me.dtReleaseChargesBindingSource.DataSource = Me.dsFreight
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsFreight_dtContainerDepositExp"
        ReportDataSource1.Value = Me.dtContainerDepositExpBindingSource
        ReportDataSource2.Name = "dsFreight_dtNoOfVeh"
        ReportDataSource2.Value = Me.dtNoOfVehBindingSource
        ReportDataSource3.Name = "dsFreight_dtContainerDeposit"
        ReportDataSource3.Value = Me.dtContainerDepositBindingSource
        ReportDataSource4.Name = "dsFreight_dtReleaseCharges"
        ReportDataSource4.Value = Me.dtReleaseChargesBindingSource
        ReportDataSource5.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource5.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource6.Name = "dsFreight_dtCurrency"
        ReportDataSource6.Value = Me.dtCurrencyBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptContainerDepositExpenses.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 58)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(796, 566)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.btnReport)
        Me.KryptonPanel1.Controls.Add(Me.txtContainerNumber)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel1.Size = New System.Drawing.Size(796, 52)
        Me.KryptonPanel1.TabIndex = 1
        '
        'btnReport
        '
        Me.btnReport.Enabled = False
        Me.btnReport.Location = New System.Drawing.Point(368, 7)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(188, 27)
        Me.btnReport.TabIndex = 3
        Me.btnReport.Text = "&Create Invoice"
        Me.btnReport.Values.ExtraText = ""
        Me.btnReport.Values.Image = Nothing
        Me.btnReport.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnReport.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnReport.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnReport.Values.Text = "&Create Invoice"
        '
        'txtContainerNumber
        '
        Me.txtContainerNumber.Location = New System.Drawing.Point(127, 7)
        Me.txtContainerNumber.Name = "txtContainerNumber"
        Me.txtContainerNumber.Size = New System.Drawing.Size(188, 20)
        Me.txtContainerNumber.TabIndex = 1
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(17, 9)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(106, 19)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Text = "Container Number:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Container Number:"
        '
        'UIContainerDepositExpenses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 622)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIContainerDepositExpenses"
        Me.Text = "Container Deposit Expenses"
        CType(Me.dtContainerDepositExpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtNoOfVehBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtContainerDepositBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtReleaseChargesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtContainerDepositExpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtNoOfVehBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtContainerDepositBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents txtContainerNumber As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnReport As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents dtReleaseChargesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
End Class
