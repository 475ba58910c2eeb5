<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UITrackingContainers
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
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource17 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource18 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource19 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource23 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource24 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource25 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource26 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource27 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource28 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource29 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtPendingBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsTracking = New FreightUI.dsTracking()
        Me.dtIDFFCVRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBOELevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBLJobSummaryDutyPaidForComplianceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryShippingLineReleaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryItemsAtTerminalBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBLJobSummaryItemsAtTerminalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryShippingLineReleaseBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtEmployeeOnStandByBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.krPageBOENew = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnPendingJobs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rptPendingJobs = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.krPageBOEPendCCVR = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnIDF = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rptIDFToSubmit = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.krPageBOEPendingDuty = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnBOE = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rptBOELevel = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.krPageBOEDutyCompliance = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnCompliance = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rptCompliance = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.krPageBOECombined = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.BTNcOMBINEboe = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rptCombinedBOE = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.krPageShipLine = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnExam = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rptRelExam = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.krPageExamination = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnExaminationRpt = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rptExamination = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.krPageTerminalDelivery = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnNotDelivered = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rptRelease = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.krPageShpExamTerm = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnTerminalMix = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rptTerminalMix = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dtFCVRLevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtReleaseLevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtForShippingLineReleaseBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtForShippingLineReleaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtReleaseExamBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtComplianceLevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtIDFToSubmitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtPendingBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIDFFCVRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBLJobSummaryDutyPaidForComplianceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryShippingLineReleaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryItemsAtTerminalBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBLJobSummaryItemsAtTerminalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryShippingLineReleaseBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtEmployeeOnStandByBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.krPageBOENew, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageBOENew.SuspendLayout()
        CType(Me.krPageBOEPendCCVR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageBOEPendCCVR.SuspendLayout()
        CType(Me.krPageBOEPendingDuty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageBOEPendingDuty.SuspendLayout()
        CType(Me.krPageBOEDutyCompliance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageBOEDutyCompliance.SuspendLayout()
        CType(Me.krPageBOECombined, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageBOECombined.SuspendLayout()
        CType(Me.krPageShipLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageShipLine.SuspendLayout()
        CType(Me.krPageExamination, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageExamination.SuspendLayout()
        CType(Me.krPageTerminalDelivery, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageTerminalDelivery.SuspendLayout()
        CType(Me.krPageShpExamTerm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageShpExamTerm.SuspendLayout()
        CType(Me.dtFCVRLevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtReleaseLevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtForShippingLineReleaseBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtForShippingLineReleaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtReleaseExamBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtComplianceLevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIDFToSubmitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtPendingBLBindingSource
        '
        Me.dtPendingBLBindingSource.DataMember = "dtPendingBL"
        Me.dtPendingBLBindingSource.DataSource = Me.dsTracking
        '
        'dsTracking
        '
        Me.dsTracking.DataSetName = "dsTracking"
        Me.dsTracking.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtIDFFCVRBindingSource
        '
        Me.dtIDFFCVRBindingSource.DataMember = "dtIDFFCVR"
        Me.dtIDFFCVRBindingSource.DataSource = Me.dsTracking
        '
        'dtBOELevelBindingSource
        '
        Me.dtBOELevelBindingSource.DataMember = "dtBOELevel"
        Me.dtBOELevelBindingSource.DataSource = Me.dsTracking
        '
        'dtBLJobSummaryDutyPaidForComplianceBindingSource
        '
        Me.dtBLJobSummaryDutyPaidForComplianceBindingSource.DataMember = "dtBLJobSummaryDutyPaidForCompliance"
        Me.dtBLJobSummaryDutyPaidForComplianceBindingSource.DataSource = Me.dsFreight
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
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dsReports"
        '
        'DtBLJobSummaryShippingLineReleaseBindingSource
        '
        Me.DtBLJobSummaryShippingLineReleaseBindingSource.DataMember = "dtBLJobSummaryShippingLineRelease"
        Me.DtBLJobSummaryShippingLineReleaseBindingSource.DataSource = Me.dsFreight
        '
        'DtBLJobSummaryItemsAtTerminalBindingSource1
        '
        Me.DtBLJobSummaryItemsAtTerminalBindingSource1.DataMember = "dtBLJobSummaryItemsAtTerminal"
        Me.DtBLJobSummaryItemsAtTerminalBindingSource1.DataSource = Me.dsFreight
        '
        'dtBLJobSummaryItemsAtTerminalBindingSource
        '
        Me.dtBLJobSummaryItemsAtTerminalBindingSource.DataMember = "dtBLJobSummaryItemsAtTerminal"
        Me.dtBLJobSummaryItemsAtTerminalBindingSource.DataSource = Me.dsFreight
        '
        'DtBLJobSummaryShippingLineReleaseBindingSource1
        '
        Me.DtBLJobSummaryShippingLineReleaseBindingSource1.DataMember = "dtBLJobSummaryShippingLineRelease"
        Me.DtBLJobSummaryShippingLineReleaseBindingSource1.DataSource = Me.dsFreight
        '
        'DtEmployeeOnStandByBindingSource
        '
        Me.DtEmployeeOnStandByBindingSource.DataMember = "dtEmployeeOnStandBy"
        Me.DtEmployeeOnStandByBindingSource.DataSource = Me.dsTracking
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Bar.ItemSizing = ComponentFactory.Krypton.Navigator.BarItemSizing.Individual
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.KryptonNavigator1.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridDataCellList
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krPageBOENew, Me.krPageBOEPendCCVR, Me.krPageBOEPendingDuty, Me.krPageBOEDutyCompliance, Me.krPageBOECombined, Me.krPageShipLine, Me.krPageExamination, Me.krPageTerminalDelivery, Me.krPageShpExamTerm})
        Me.KryptonNavigator1.SelectedIndex = 2
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1008, 508)
        Me.KryptonNavigator1.StateCommon.HeaderGroup.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonNavigator1.StateNormal.HeaderGroup.HeaderBar.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonNavigator1.StateNormal.HeaderGroup.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonNavigator1.TabIndex = 0
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'krPageBOENew
        '
        Me.krPageBOENew.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageBOENew.Controls.Add(Me.btnPendingJobs)
        Me.krPageBOENew.Controls.Add(Me.rptPendingJobs)
        Me.krPageBOENew.Flags = 65534
        Me.krPageBOENew.LastVisibleSet = True
        Me.krPageBOENew.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageBOENew.Name = "krPageBOENew"
        Me.krPageBOENew.Size = New System.Drawing.Size(1006, 479)
        Me.krPageBOENew.StateCommon.HeaderGroup.HeaderBar.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krPageBOENew.StateNormal.HeaderGroup.HeaderBar.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krPageBOENew.Text = "NEW FILES"
        Me.krPageBOENew.ToolTipTitle = "Page ToolTip"
        Me.krPageBOENew.UniqueName = "421D055BA731474E1CA919C1DED49B66"
        '
        'btnPendingJobs
        '
        Me.btnPendingJobs.Location = New System.Drawing.Point(677, 1)
        Me.btnPendingJobs.Name = "btnPendingJobs"
        Me.btnPendingJobs.Size = New System.Drawing.Size(186, 24)
        Me.btnPendingJobs.TabIndex = 1
        Me.btnPendingJobs.Values.Text = "Generate Report"
        '
        'rptPendingJobs
        '
        Me.rptPendingJobs.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsTracking_dtPendingBL"
        ReportDataSource1.Value = Me.dtPendingBLBindingSource
        Me.rptPendingJobs.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptPendingJobs.LocalReport.ReportEmbeddedResource = "FreightUI.rptPendingJobs.rdlc"
        Me.rptPendingJobs.Location = New System.Drawing.Point(0, 0)
        Me.rptPendingJobs.Name = "rptPendingJobs"
        Me.rptPendingJobs.Size = New System.Drawing.Size(1006, 479)
        Me.rptPendingJobs.TabIndex = 0
        '
        'krPageBOEPendCCVR
        '
        Me.krPageBOEPendCCVR.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageBOEPendCCVR.Controls.Add(Me.btnIDF)
        Me.krPageBOEPendCCVR.Controls.Add(Me.rptIDFToSubmit)
        Me.krPageBOEPendCCVR.Flags = 65534
        Me.krPageBOEPendCCVR.LastVisibleSet = True
        Me.krPageBOEPendCCVR.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageBOEPendCCVR.Name = "krPageBOEPendCCVR"
        Me.krPageBOEPendCCVR.Size = New System.Drawing.Size(1006, 479)
        Me.krPageBOEPendCCVR.Text = "FILES PENDING ASSESSMENT"
        Me.krPageBOEPendCCVR.ToolTipTitle = "Page ToolTip"
        Me.krPageBOEPendCCVR.UniqueName = "3ED4133E881540B9D1895AB325DB65EB"
        '
        'btnIDF
        '
        Me.btnIDF.Location = New System.Drawing.Point(678, 1)
        Me.btnIDF.Name = "btnIDF"
        Me.btnIDF.Size = New System.Drawing.Size(186, 24)
        Me.btnIDF.TabIndex = 3
        Me.btnIDF.Values.Text = "Generate Report"
        '
        'rptIDFToSubmit
        '
        Me.rptIDFToSubmit.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "dsTracking_dtIDFFCVR"
        ReportDataSource2.Value = Me.dtIDFFCVRBindingSource
        Me.rptIDFToSubmit.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptIDFToSubmit.LocalReport.ReportEmbeddedResource = "FreightUI.rptTrackingIDFFCVR.rdlc"
        Me.rptIDFToSubmit.Location = New System.Drawing.Point(0, 0)
        Me.rptIDFToSubmit.Name = "rptIDFToSubmit"
        Me.rptIDFToSubmit.Size = New System.Drawing.Size(1006, 479)
        Me.rptIDFToSubmit.TabIndex = 0
        '
        'krPageBOEPendingDuty
        '
        Me.krPageBOEPendingDuty.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageBOEPendingDuty.Controls.Add(Me.btnBOE)
        Me.krPageBOEPendingDuty.Controls.Add(Me.rptBOELevel)
        Me.krPageBOEPendingDuty.Flags = 65534
        Me.krPageBOEPendingDuty.LastVisibleSet = True
        Me.krPageBOEPendingDuty.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageBOEPendingDuty.Name = "krPageBOEPendingDuty"
        Me.krPageBOEPendingDuty.Size = New System.Drawing.Size(1006, 479)
        Me.krPageBOEPendingDuty.Text = "FILES PENDING  DUTY"
        Me.krPageBOEPendingDuty.ToolTipTitle = "Page ToolTip"
        Me.krPageBOEPendingDuty.UniqueName = "516F17916B5842F65C987628ACC60ED5"
        '
        'btnBOE
        '
        Me.btnBOE.Location = New System.Drawing.Point(678, 1)
        Me.btnBOE.Name = "btnBOE"
        Me.btnBOE.Size = New System.Drawing.Size(186, 24)
        Me.btnBOE.TabIndex = 3
        Me.btnBOE.Values.Text = "Generate Report"
        '
        'rptBOELevel
        '
        Me.rptBOELevel.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "dsTracking_dtBOELevel"
        ReportDataSource3.Value = Me.dtBOELevelBindingSource
        Me.rptBOELevel.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptBOELevel.LocalReport.ReportEmbeddedResource = "FreightUI.rptBOELevel.rdlc"
        Me.rptBOELevel.Location = New System.Drawing.Point(0, 0)
        Me.rptBOELevel.Name = "rptBOELevel"
        Me.rptBOELevel.Size = New System.Drawing.Size(1006, 479)
        Me.rptBOELevel.TabIndex = 0
        '
        'krPageBOEDutyCompliance
        '
        Me.krPageBOEDutyCompliance.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageBOEDutyCompliance.Controls.Add(Me.btnCompliance)
        Me.krPageBOEDutyCompliance.Controls.Add(Me.rptCompliance)
        Me.krPageBOEDutyCompliance.Flags = 65534
        Me.krPageBOEDutyCompliance.LastVisibleSet = True
        Me.krPageBOEDutyCompliance.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageBOEDutyCompliance.Name = "krPageBOEDutyCompliance"
        Me.krPageBOEDutyCompliance.Size = New System.Drawing.Size(1006, 479)
        Me.krPageBOEDutyCompliance.Text = "DUTY PAID FOR MANIFEST"
        Me.krPageBOEDutyCompliance.ToolTipTitle = "Page ToolTip"
        Me.krPageBOEDutyCompliance.UniqueName = "F69BFFB8FD02410757B12DEBA2A495D4"
        '
        'btnCompliance
        '
        Me.btnCompliance.Location = New System.Drawing.Point(679, 2)
        Me.btnCompliance.Name = "btnCompliance"
        Me.btnCompliance.Size = New System.Drawing.Size(186, 24)
        Me.btnCompliance.TabIndex = 3
        Me.btnCompliance.Values.Text = "Generate Report"
        '
        'rptCompliance
        '
        Me.rptCompliance.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "dsFreight_dtBLJobSummaryTerminal"
        ReportDataSource4.Value = Me.dtBLJobSummaryDutyPaidForComplianceBindingSource
        ReportDataSource5.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource5.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource6.Name = "dsInvoice_dtDates"
        ReportDataSource6.Value = Me.dtDatesBindingSource
        ReportDataSource7.Name = "dsTitle"
        ReportDataSource7.Value = Me.dsReportsBindingSource
        Me.rptCompliance.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptCompliance.LocalReport.DataSources.Add(ReportDataSource5)
        Me.rptCompliance.LocalReport.DataSources.Add(ReportDataSource6)
        Me.rptCompliance.LocalReport.DataSources.Add(ReportDataSource7)
        Me.rptCompliance.LocalReport.ReportEmbeddedResource = "FreightUI.rptClearingUpdateDutyPaidForCompliance.rdlc"
        Me.rptCompliance.Location = New System.Drawing.Point(0, 0)
        Me.rptCompliance.Name = "rptCompliance"
        Me.rptCompliance.Size = New System.Drawing.Size(1006, 479)
        Me.rptCompliance.TabIndex = 0
        '
        'krPageBOECombined
        '
        Me.krPageBOECombined.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageBOECombined.Controls.Add(Me.BTNcOMBINEboe)
        Me.krPageBOECombined.Controls.Add(Me.rptCombinedBOE)
        Me.krPageBOECombined.Flags = 65534
        Me.krPageBOECombined.LastVisibleSet = True
        Me.krPageBOECombined.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageBOECombined.Name = "krPageBOECombined"
        Me.krPageBOECombined.Size = New System.Drawing.Size(1006, 479)
        Me.krPageBOECombined.Text = "COMBINED BOE"
        Me.krPageBOECombined.ToolTipTitle = "Page ToolTip"
        Me.krPageBOECombined.UniqueName = "649D5F0AF32D4F96EEB49E8C25E31973"
        '
        'BTNcOMBINEboe
        '
        Me.BTNcOMBINEboe.Location = New System.Drawing.Point(645, 1)
        Me.BTNcOMBINEboe.Name = "BTNcOMBINEboe"
        Me.BTNcOMBINEboe.Size = New System.Drawing.Size(186, 24)
        Me.BTNcOMBINEboe.TabIndex = 4
        Me.BTNcOMBINEboe.Values.Text = "Generate Report"
        '
        'rptCombinedBOE
        '
        Me.rptCombinedBOE.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource8.Name = "dsTracking_dtPendingBL"
        ReportDataSource8.Value = Me.dtPendingBLBindingSource
        ReportDataSource9.Name = "dsTracking_dtIDFFCVR"
        ReportDataSource9.Value = Me.dtIDFFCVRBindingSource
        ReportDataSource10.Name = "dsTracking_dtBOELevel"
        ReportDataSource10.Value = Me.dtBOELevelBindingSource
        ReportDataSource11.Name = "dsFreight_dtDutyPaidForCompliance"
        ReportDataSource11.Value = Me.dtBLJobSummaryDutyPaidForComplianceBindingSource
        Me.rptCombinedBOE.LocalReport.DataSources.Add(ReportDataSource8)
        Me.rptCombinedBOE.LocalReport.DataSources.Add(ReportDataSource9)
        Me.rptCombinedBOE.LocalReport.DataSources.Add(ReportDataSource10)
        Me.rptCombinedBOE.LocalReport.DataSources.Add(ReportDataSource11)
        Me.rptCombinedBOE.LocalReport.ReportEmbeddedResource = "FreightUI.rptPendingBOE.rdlc"
        Me.rptCombinedBOE.Location = New System.Drawing.Point(0, 0)
        Me.rptCombinedBOE.Name = "rptCombinedBOE"
        Me.rptCombinedBOE.Size = New System.Drawing.Size(1006, 479)
        Me.rptCombinedBOE.TabIndex = 0
        '
        'krPageShipLine
        '
        Me.krPageShipLine.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageShipLine.Controls.Add(Me.btnExam)
        Me.krPageShipLine.Controls.Add(Me.rptRelExam)
        Me.krPageShipLine.Flags = 65534
        Me.krPageShipLine.LastVisibleSet = True
        Me.krPageShipLine.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageShipLine.Name = "krPageShipLine"
        Me.krPageShipLine.Size = New System.Drawing.Size(1006, 479)
        Me.krPageShipLine.Text = "SHIPPING LINE RELEASE"
        Me.krPageShipLine.ToolTipTitle = "Page ToolTip"
        Me.krPageShipLine.UniqueName = "B8FF8A36D0E647F78FB489DD84E22B41"
        '
        'btnExam
        '
        Me.btnExam.Location = New System.Drawing.Point(678, 1)
        Me.btnExam.Name = "btnExam"
        Me.btnExam.Size = New System.Drawing.Size(186, 24)
        Me.btnExam.TabIndex = 3
        Me.btnExam.Values.Text = "Generate Report"
        '
        'rptRelExam
        '
        Me.rptRelExam.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource12.Name = "dsFreight_dtBLJobSummaryShippingLineRelease"
        ReportDataSource12.Value = Me.DtBLJobSummaryShippingLineReleaseBindingSource
        ReportDataSource13.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource13.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource14.Name = "dsInvoice_dtDates"
        ReportDataSource14.Value = Me.dtDatesBindingSource
        ReportDataSource15.Name = "dsTitle"
        ReportDataSource15.Value = Me.dsReportsBindingSource
        Me.rptRelExam.LocalReport.DataSources.Add(ReportDataSource12)
        Me.rptRelExam.LocalReport.DataSources.Add(ReportDataSource13)
        Me.rptRelExam.LocalReport.DataSources.Add(ReportDataSource14)
        Me.rptRelExam.LocalReport.DataSources.Add(ReportDataSource15)
        Me.rptRelExam.LocalReport.ReportEmbeddedResource = "FreightUI.rptClearingUpdateForShippingLineRelease.rdlc"
        Me.rptRelExam.Location = New System.Drawing.Point(0, 0)
        Me.rptRelExam.Name = "rptRelExam"
        Me.rptRelExam.Size = New System.Drawing.Size(1006, 479)
        Me.rptRelExam.TabIndex = 0
        '
        'krPageExamination
        '
        Me.krPageExamination.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageExamination.Controls.Add(Me.btnExaminationRpt)
        Me.krPageExamination.Controls.Add(Me.rptExamination)
        Me.krPageExamination.Flags = 65534
        Me.krPageExamination.LastVisibleSet = True
        Me.krPageExamination.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageExamination.Name = "krPageExamination"
        Me.krPageExamination.Size = New System.Drawing.Size(1006, 479)
        Me.krPageExamination.Text = "EXAMINATION"
        Me.krPageExamination.ToolTipTitle = "Page ToolTip"
        Me.krPageExamination.UniqueName = "2969637FA9F34A8ACCBD6CF779E35D7E"
        '
        'btnExaminationRpt
        '
        Me.btnExaminationRpt.Location = New System.Drawing.Point(694, 3)
        Me.btnExaminationRpt.Name = "btnExaminationRpt"
        Me.btnExaminationRpt.Size = New System.Drawing.Size(186, 24)
        Me.btnExaminationRpt.TabIndex = 4
        Me.btnExaminationRpt.Values.Text = "Generate Report"
        '
        'rptExamination
        '
        Me.rptExamination.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource16.Name = "dsFreight_dtBLJobSummaryShippingLineRelease"
        ReportDataSource16.Value = Me.DtBLJobSummaryShippingLineReleaseBindingSource
        ReportDataSource17.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource17.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource18.Name = "dsInvoice_dtDates"
        ReportDataSource18.Value = Me.dtDatesBindingSource
        ReportDataSource19.Name = "dsTitle"
        ReportDataSource19.Value = Me.dsReportsBindingSource
        Me.rptExamination.LocalReport.DataSources.Add(ReportDataSource16)
        Me.rptExamination.LocalReport.DataSources.Add(ReportDataSource17)
        Me.rptExamination.LocalReport.DataSources.Add(ReportDataSource18)
        Me.rptExamination.LocalReport.DataSources.Add(ReportDataSource19)
        Me.rptExamination.LocalReport.ReportEmbeddedResource = "FreightUI.rptClearingUpdateForExamination.rdlc"
        Me.rptExamination.Location = New System.Drawing.Point(0, 0)
        Me.rptExamination.Name = "rptExamination"
        Me.rptExamination.Size = New System.Drawing.Size(1006, 479)
        Me.rptExamination.TabIndex = 1
        '
        'krPageTerminalDelivery
        '
        Me.krPageTerminalDelivery.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageTerminalDelivery.Controls.Add(Me.btnNotDelivered)
        Me.krPageTerminalDelivery.Controls.Add(Me.rptRelease)
        Me.krPageTerminalDelivery.Flags = 65534
        Me.krPageTerminalDelivery.LastVisibleSet = True
        Me.krPageTerminalDelivery.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageTerminalDelivery.Name = "krPageTerminalDelivery"
        Me.krPageTerminalDelivery.Size = New System.Drawing.Size(1006, 479)
        Me.krPageTerminalDelivery.Text = "TERMINAL FOR DELIVERY"
        Me.krPageTerminalDelivery.ToolTipTitle = "Page ToolTip"
        Me.krPageTerminalDelivery.UniqueName = "E152C60F688446D982AE51D67F41B740"
        '
        'btnNotDelivered
        '
        Me.btnNotDelivered.Location = New System.Drawing.Point(677, 2)
        Me.btnNotDelivered.Name = "btnNotDelivered"
        Me.btnNotDelivered.Size = New System.Drawing.Size(186, 24)
        Me.btnNotDelivered.TabIndex = 2
        Me.btnNotDelivered.Values.Text = "Generate Report"
        '
        'rptRelease
        '
        Me.rptRelease.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource20.Name = "dsFreight_dtBLJobSummaryTerminal"
        ReportDataSource20.Value = Me.DtBLJobSummaryItemsAtTerminalBindingSource1
        ReportDataSource21.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource21.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource22.Name = "dsInvoice_dtDates"
        ReportDataSource22.Value = Me.dtDatesBindingSource
        ReportDataSource23.Name = "dsTitle"
        ReportDataSource23.Value = Me.dsReportsBindingSource
        Me.rptRelease.LocalReport.DataSources.Add(ReportDataSource20)
        Me.rptRelease.LocalReport.DataSources.Add(ReportDataSource21)
        Me.rptRelease.LocalReport.DataSources.Add(ReportDataSource22)
        Me.rptRelease.LocalReport.DataSources.Add(ReportDataSource23)
        Me.rptRelease.LocalReport.ReportEmbeddedResource = "FreightUI.rptClearingUpdateItemsAtTerminal.rdlc"
        Me.rptRelease.Location = New System.Drawing.Point(0, 0)
        Me.rptRelease.Name = "rptRelease"
        Me.rptRelease.Size = New System.Drawing.Size(1006, 479)
        Me.rptRelease.TabIndex = 0
        '
        'krPageShpExamTerm
        '
        Me.krPageShpExamTerm.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageShpExamTerm.Controls.Add(Me.btnTerminalMix)
        Me.krPageShpExamTerm.Controls.Add(Me.rptTerminalMix)
        Me.krPageShpExamTerm.Flags = 65534
        Me.krPageShpExamTerm.LastVisibleSet = True
        Me.krPageShpExamTerm.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageShpExamTerm.Name = "krPageShpExamTerm"
        Me.krPageShpExamTerm.Size = New System.Drawing.Size(1006, 479)
        Me.krPageShpExamTerm.Text = "SHPLNE EXAM TEMINAL"
        Me.krPageShpExamTerm.ToolTipTitle = "Page ToolTip"
        Me.krPageShpExamTerm.UniqueName = "47CBD12FDD35455482BB67C7F59C5A7E"
        '
        'btnTerminalMix
        '
        Me.btnTerminalMix.Location = New System.Drawing.Point(679, 1)
        Me.btnTerminalMix.Name = "btnTerminalMix"
        Me.btnTerminalMix.Size = New System.Drawing.Size(186, 24)
        Me.btnTerminalMix.TabIndex = 3
        Me.btnTerminalMix.Values.Text = "Generate Report"
        '
        'rptTerminalMix
        '
        Me.rptTerminalMix.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource24.Name = "dsFreight_dtBLJobSummaryTerminal"
        ReportDataSource24.Value = Me.dtBLJobSummaryItemsAtTerminalBindingSource
        ReportDataSource25.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource25.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource26.Name = "dsInvoice_dtDates"
        ReportDataSource26.Value = Me.dtDatesBindingSource
        ReportDataSource27.Name = "dsTitle"
        ReportDataSource27.Value = Me.dsReportsBindingSource
        ReportDataSource28.Name = "dsFreight_dtShippingLineRelease"
        ReportDataSource28.Value = Me.DtBLJobSummaryShippingLineReleaseBindingSource1
        ReportDataSource29.Name = "dtStandBy"
        ReportDataSource29.Value = Me.DtEmployeeOnStandByBindingSource
        Me.rptTerminalMix.LocalReport.DataSources.Add(ReportDataSource24)
        Me.rptTerminalMix.LocalReport.DataSources.Add(ReportDataSource25)
        Me.rptTerminalMix.LocalReport.DataSources.Add(ReportDataSource26)
        Me.rptTerminalMix.LocalReport.DataSources.Add(ReportDataSource27)
        Me.rptTerminalMix.LocalReport.DataSources.Add(ReportDataSource28)
        Me.rptTerminalMix.LocalReport.DataSources.Add(ReportDataSource29)
        Me.rptTerminalMix.LocalReport.ReportEmbeddedResource = "FreightUI.rptClearingUpdateItemsAtShpLineExamTerminal.rdlc"
        Me.rptTerminalMix.Location = New System.Drawing.Point(0, 0)
        Me.rptTerminalMix.Name = "rptTerminalMix"
        Me.rptTerminalMix.Size = New System.Drawing.Size(1006, 479)
        Me.rptTerminalMix.TabIndex = 1
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dtFCVRLevelBindingSource
        '
        Me.dtFCVRLevelBindingSource.DataMember = "dtFCVRLevel"
        Me.dtFCVRLevelBindingSource.DataSource = Me.dsTracking
        '
        'dtReleaseLevelBindingSource
        '
        Me.dtReleaseLevelBindingSource.DataMember = "dtReleaseLevel"
        Me.dtReleaseLevelBindingSource.DataSource = Me.dsTracking
        '
        'DtForShippingLineReleaseBindingSource1
        '
        Me.DtForShippingLineReleaseBindingSource1.DataMember = "dtForShippingLineRelease"
        Me.DtForShippingLineReleaseBindingSource1.DataSource = Me.dsTracking
        '
        'dtForShippingLineReleaseBindingSource
        '
        Me.dtForShippingLineReleaseBindingSource.DataMember = "dtForShippingLineRelease"
        Me.dtForShippingLineReleaseBindingSource.DataSource = Me.dsTracking
        '
        'dtReleaseExamBindingSource
        '
        Me.dtReleaseExamBindingSource.DataMember = "dtReleaseExam"
        Me.dtReleaseExamBindingSource.DataSource = Me.dsTracking
        '
        'dtComplianceLevelBindingSource
        '
        Me.dtComplianceLevelBindingSource.DataMember = "dtComplianceLevel"
        Me.dtComplianceLevelBindingSource.DataSource = Me.dsTracking
        '
        'dtIDFToSubmitBindingSource
        '
        Me.dtIDFToSubmitBindingSource.DataMember = "dtIDFToSubmit"
        Me.dtIDFToSubmitBindingSource.DataSource = Me.dsTracking
        '
        'UITrackingContainers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 508)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Name = "UITrackingContainers"
        Me.Text = "Tracking Containers"
        CType(Me.dtPendingBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIDFFCVRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBLJobSummaryDutyPaidForComplianceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryShippingLineReleaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryItemsAtTerminalBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBLJobSummaryItemsAtTerminalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryShippingLineReleaseBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtEmployeeOnStandByBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.krPageBOENew, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageBOENew.ResumeLayout(False)
        CType(Me.krPageBOEPendCCVR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageBOEPendCCVR.ResumeLayout(False)
        CType(Me.krPageBOEPendingDuty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageBOEPendingDuty.ResumeLayout(False)
        CType(Me.krPageBOEDutyCompliance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageBOEDutyCompliance.ResumeLayout(False)
        CType(Me.krPageBOECombined, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageBOECombined.ResumeLayout(False)
        CType(Me.krPageShipLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageShipLine.ResumeLayout(False)
        CType(Me.krPageExamination, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageExamination.ResumeLayout(False)
        CType(Me.krPageTerminalDelivery, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageTerminalDelivery.ResumeLayout(False)
        CType(Me.krPageShpExamTerm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageShpExamTerm.ResumeLayout(False)
        CType(Me.dtFCVRLevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtReleaseLevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtForShippingLineReleaseBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtForShippingLineReleaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtReleaseExamBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtComplianceLevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIDFToSubmitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents krPageBOENew As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krPageBOEPendingDuty As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptPendingJobs As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents krPageBOEDutyCompliance As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krPageBOEPendCCVR As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krPageBOECombined As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krPageTerminalDelivery As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents dtPendingBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsTracking As FreightUI.dsTracking
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents rptIDFToSubmit As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtIDFToSubmitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptCombinedBOE As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtFCVRLevelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptBOELevel As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtBOELevelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptCompliance As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtComplianceLevelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptRelease As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtReleaseLevelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents krPageShipLine As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptRelExam As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtReleaseExamBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtIDFFCVRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnPendingJobs As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnNotDelivered As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnIDF As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnBOE As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnCompliance As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnExam As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents dtBLJobSummaryDutyPaidForComplianceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dsReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtForShippingLineReleaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtForShippingLineReleaseBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryShippingLineReleaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtBLJobSummaryItemsAtTerminalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryItemsAtTerminalBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BTNcOMBINEboe As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents krPageExamination As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents btnExaminationRpt As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents rptExamination As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents krPageShpExamTerm As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptTerminalMix As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnTerminalMix As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents DtBLJobSummaryShippingLineReleaseBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtEmployeeOnStandByBindingSource As System.Windows.Forms.BindingSource
End Class
