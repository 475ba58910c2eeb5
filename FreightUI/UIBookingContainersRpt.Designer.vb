<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBookingContainersRpt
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
        Me.DtBookingContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsContainers = New FreightUI.dsContainers()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainersForPermitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonCommand1 = New ComponentFactory.Krypton.Toolkit.KryptonCommand()
        Me.KryptonCommand2 = New ComponentFactory.Krypton.Toolkit.KryptonCommand()
        Me.KryptonCommand3 = New ComponentFactory.Krypton.Toolkit.KryptonCommand()
        Me.KryptonCommand4 = New ComponentFactory.Krypton.Toolkit.KryptonCommand()
        Me.KryptonCommand5 = New ComponentFactory.Krypton.Toolkit.KryptonCommand()
        Me.KryptonCommand6 = New ComponentFactory.Krypton.Toolkit.KryptonCommand()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.krpgContainerList = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btnPrint = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboFDates = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpFdateto = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpFdatefrom = New System.Windows.Forms.DateTimePicker()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.DtPermitContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsContainersBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsContainersBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtBookingContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainersForPermitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.krpgContainerList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpgContainerList.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.DtPermitContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsContainersBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsContainersBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtBookingContainersBindingSource
        '
        Me.DtBookingContainersBindingSource.DataMember = "dtBookingContainers"
        Me.DtBookingContainersBindingSource.DataSource = Me.DsContainers
        '
        'DsContainers
        '
        Me.DsContainers.DataSetName = "dsContainers"
        Me.DsContainers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.DsContainers
        '
        'DtContainersForPermitBindingSource
        '
        Me.DtContainersForPermitBindingSource.DataMember = "dtContainersForPermit"
        Me.DtContainersForPermitBindingSource.DataSource = Me.DsContainers
        '
        'DtCompanyDetailsBindingSource
        '
        Me.DtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource.DataSource = Me.DsContainers
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.DtBookingContainersBindingSource
        ReportDataSource2.Name = "dsCompany"
        ReportDataSource2.Value = Me.DtCompanyDetailsBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptBookingContainers.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(5, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(812, 499)
        Me.ReportViewer1.TabIndex = 7
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'KryptonCommand1
        '
        Me.KryptonCommand1.Text = "KryptonCommand1"
        '
        'KryptonCommand2
        '
        Me.KryptonCommand2.Text = "KryptonCommand2"
        '
        'KryptonCommand3
        '
        Me.KryptonCommand3.Text = "KryptonCommand3"
        '
        'KryptonCommand4
        '
        Me.KryptonCommand4.Text = "KryptonCommand4"
        '
        'KryptonCommand5
        '
        Me.KryptonCommand5.Text = "KryptonCommand5"
        '
        'KryptonCommand6
        '
        Me.KryptonCommand6.Text = "KryptonCommand6"
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krpgContainerList, Me.KryptonPage2})
        Me.KryptonNavigator1.SelectedIndex = 1
        Me.KryptonNavigator1.Size = New System.Drawing.Size(819, 532)
        Me.KryptonNavigator1.TabIndex = 5
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'krpgContainerList
        '
        Me.krpgContainerList.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpgContainerList.Controls.Add(Me.ReportViewer1)
        Me.krpgContainerList.Flags = 65534
        Me.krpgContainerList.LastVisibleSet = True
        Me.krpgContainerList.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpgContainerList.Name = "krpgContainerList"
        Me.krpgContainerList.Size = New System.Drawing.Size(817, 505)
        Me.krpgContainerList.Text = "Booking Container List"
        Me.krpgContainerList.ToolTipTitle = "Page ToolTip"
        Me.krpgContainerList.UniqueName = "AF154922281E46A34A830D55DFCB8DB6"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Controls.Add(Me.btnPrint)
        Me.KryptonPage2.Controls.Add(Me.lblResults)
        Me.KryptonPage2.Controls.Add(Me.KryptonPanel1)
        Me.KryptonPage2.Controls.Add(Me.lvResults)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(817, 505)
        Me.KryptonPage2.Text = "Containers for Permit"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "571B6B0B97364AFFBEAB210B2EE6EDF5"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource3.Name = "dsContainer_dtContainersForPermit"
        ReportDataSource3.Value = Me.DtContainersForPermitBindingSource
        ReportDataSource4.Name = "DataSet1"
        ReportDataSource4.Value = Me.DtCompanyDetailsBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptContainersForPermit.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(279, 45)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(524, 387)
        Me.ReportViewer2.TabIndex = 10
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(2, 468)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(134, 27)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Values.Text = "&Print"
        '
        'lblResults
        '
        Me.lblResults.AutoSize = True
        Me.lblResults.Location = New System.Drawing.Point(10, 444)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(10, 13)
        Me.lblResults.TabIndex = 8
        Me.lblResults.Text = "."
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.cboFDates)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.dtpFdateto)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpFdatefrom)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(817, 37)
        Me.KryptonPanel1.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Dates:"
        '
        'cboFDates
        '
        Me.cboFDates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFDates.FormattingEnabled = True
        Me.cboFDates.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboFDates.Location = New System.Drawing.Point(54, 9)
        Me.cboFDates.Name = "cboFDates"
        Me.cboFDates.Size = New System.Drawing.Size(190, 21)
        Me.cboFDates.TabIndex = 21
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(490, 8)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 20
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'dtpFdateto
        '
        Me.dtpFdateto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFdateto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFdateto.Location = New System.Drawing.Point(552, 7)
        Me.dtpFdateto.Name = "dtpFdateto"
        Me.dtpFdateto.Size = New System.Drawing.Size(134, 20)
        Me.dtpFdateto.TabIndex = 19
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(250, 8)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel2.TabIndex = 18
        Me.KryptonLabel2.Values.Text = "Select Date:"
        '
        'dtpFdatefrom
        '
        Me.dtpFdatefrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFdatefrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFdatefrom.Location = New System.Drawing.Point(325, 8)
        Me.dtpFdatefrom.Name = "dtpFdatefrom"
        Me.dtpFdatefrom.Size = New System.Drawing.Size(154, 20)
        Me.dtpFdatefrom.TabIndex = 17
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(732, 3)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(72, 27)
        Me.btnRefresh.TabIndex = 4
        Me.btnRefresh.Values.Text = "&Refresh"
        '
        'lvResults
        '
        Me.lvResults.CheckBoxes = True
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(6, 43)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(255, 391)
        Me.lvResults.TabIndex = 0
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Booking No."
        Me.ColumnHeader1.Width = 178
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'DtPermitContainersBindingSource
        '
        Me.DtPermitContainersBindingSource.DataMember = "dtPermitContainers"
        Me.DtPermitContainersBindingSource.DataSource = Me.DsContainers
        '
        'dsContainersBindingSource
        '
        Me.dsContainersBindingSource.DataMember = "dtPermitContainers"
        Me.dsContainersBindingSource.DataSource = GetType(FreightUI.dsContainers)
        '
        'DsContainersBindingSource1
        '
        Me.DsContainersBindingSource1.DataSource = Me.DsContainers
        Me.DsContainersBindingSource1.Position = 0
        '
        'DsContainersBindingSource2
        '
        Me.DsContainersBindingSource2.DataSource = Me.DsContainers
        Me.DsContainersBindingSource2.Position = 0
        '
        'UIBookingContainersRpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(819, 532)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Name = "UIBookingContainersRpt"
        Me.Text = "Booking Containers"
        CType(Me.DtBookingContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsContainers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainersForPermitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.krpgContainerList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpgContainerList.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        Me.KryptonPage2.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.DtPermitContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsContainersBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsContainersBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsContainersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtPermitContainersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsContainers As FreightUI.dsContainers
    Friend WithEvents DsContainersBindingSource1 As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtBookingContainersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonCommand1 As ComponentFactory.Krypton.Toolkit.KryptonCommand
    Friend WithEvents KryptonCommand2 As ComponentFactory.Krypton.Toolkit.KryptonCommand
    Friend WithEvents KryptonCommand3 As ComponentFactory.Krypton.Toolkit.KryptonCommand
    Friend WithEvents KryptonCommand4 As ComponentFactory.Krypton.Toolkit.KryptonCommand
    Friend WithEvents KryptonCommand5 As ComponentFactory.Krypton.Toolkit.KryptonCommand
    Friend WithEvents KryptonCommand6 As ComponentFactory.Krypton.Toolkit.KryptonCommand
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents krpgContainerList As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboFDates As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpFdateto As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpFdatefrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnPrint As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents DtContainersForPermitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsContainersBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As System.Windows.Forms.BindingSource
End Class
