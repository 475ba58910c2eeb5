<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIDocInventory
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtFreightDocBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFreight = New FreightUI.dsFreight()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBoxFileNo = New System.Windows.Forms.TextBox()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkbxNotReleased = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        CType(Me.DtFreightDocBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtFreightDocBindingSource
        '
        Me.DtFreightDocBindingSource.DataMember = "dtFreightDoc"
        Me.DtFreightDocBindingSource.DataSource = Me.DsFreight
        '
        'DsFreight
        '
        Me.DsFreight.DataSetName = "dsFreight"
        Me.DsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.chkbxNotReleased)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.txtBoxFileNo)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(922, 58)
        Me.KryptonPanel1.TabIndex = 12
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(12, 16)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(106, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 11
        Me.KryptonLabel1.Values.Text = "Box File Number:"
        '
        'txtBoxFileNo
        '
        Me.txtBoxFileNo.Location = New System.Drawing.Point(124, 16)
        Me.txtBoxFileNo.Name = "txtBoxFileNo"
        Me.txtBoxFileNo.Size = New System.Drawing.Size(119, 20)
        Me.txtBoxFileNo.TabIndex = 10
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(765, 37)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(154, 20)
        Me.dtpfrom.TabIndex = 5
        Me.dtpfrom.Visible = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(690, 37)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(71, 19)
        Me.KryptonLabel2.TabIndex = 6
        Me.KryptonLabel2.Values.Text = "Select Date:"
        Me.KryptonLabel2.Visible = False
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(719, 12)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(57, 19)
        Me.KryptonLabel3.TabIndex = 9
        Me.KryptonLabel3.Values.Text = "End Date"
        Me.KryptonLabel3.Visible = False
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(275, 12)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(96, 34)
        Me.btnRefresh.TabIndex = 7
        Me.btnRefresh.Values.Text = "&Refresh"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(781, 12)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(124, 20)
        Me.dtpto.TabIndex = 8
        Me.dtpto.Visible = False
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.DtFreightDocBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.DtUserBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptDocInventory.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 58)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(922, 275)
        Me.ReportViewer1.TabIndex = 13
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtFreightDoc"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'DtUserBindingSource
        '
        Me.DtUserBindingSource.DataMember = "dtUser"
        Me.DtUserBindingSource.DataSource = Me.DsFreight
        '
        'chkbxNotReleased
        '
        Me.chkbxNotReleased.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxNotReleased.Location = New System.Drawing.Point(438, 19)
        Me.chkbxNotReleased.Name = "chkbxNotReleased"
        Me.chkbxNotReleased.Size = New System.Drawing.Size(92, 19)
        Me.chkbxNotReleased.TabIndex = 12
        Me.chkbxNotReleased.Text = "Not Released"
        Me.chkbxNotReleased.Values.Text = "Not Released"
        '
        'UIDocInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(922, 333)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIDocInventory"
        Me.Text = "Document Inventory"
        CType(Me.DtFreightDocBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtBoxFileNo As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsFreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtFreightDocBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFreight As FreightUI.dsFreight
    Friend WithEvents DtUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents chkbxNotReleased As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
End Class
