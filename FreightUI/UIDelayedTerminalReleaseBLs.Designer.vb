<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIDelayedTerminalReleaseBLs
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtTerminalReleaseDelayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsManagement = New FreightUI.dsManagement()
        Me.DtDutyPaidNotReleasedBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtMnifestMatchedNotReleased1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtAssessmentAppliedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.krpageAnnouncements = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.krpageDutyAdvice = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.krPageDelayaedTerminalRel = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.dtDutyPaidNotReleasedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtTerminalReleaseDelayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsManagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDutyPaidNotReleasedBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMnifestMatchedNotReleased1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtAssessmentAppliedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.krpageAnnouncements, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpageAnnouncements.SuspendLayout()
        CType(Me.krpageDutyAdvice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpageDutyAdvice.SuspendLayout()
        CType(Me.krPageDelayaedTerminalRel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageDelayaedTerminalRel.SuspendLayout()
        CType(Me.dtDutyPaidNotReleasedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtTerminalReleaseDelayBindingSource
        '
        Me.dtTerminalReleaseDelayBindingSource.DataMember = "dtTerminalReleaseDelay"
        Me.dtTerminalReleaseDelayBindingSource.DataSource = Me.dsManagement
        '
        'dsManagement
        '
        Me.dsManagement.DataSetName = "dsManagement"
        Me.dsManagement.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtDutyPaidNotReleasedBindingSource1
        '
        Me.DtDutyPaidNotReleasedBindingSource1.DataMember = "dtDutyPaidNotReleased"
        Me.DtDutyPaidNotReleasedBindingSource1.DataSource = Me.dsManagement
        '
        'dtMnifestMatchedNotReleased1BindingSource
        '
        Me.dtMnifestMatchedNotReleased1BindingSource.DataMember = "dtMnifestMatchedNotReleased1"
        Me.dtMnifestMatchedNotReleased1BindingSource.DataSource = Me.dsManagement
        '
        'dtAssessmentAppliedBindingSource
        '
        Me.dtAssessmentAppliedBindingSource.DataMember = "dtAssessmentApplied"
        Me.dtAssessmentAppliedBindingSource.DataSource = Me.dsManagement
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.dtTerminalReleaseDelayBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptTerminalReleaseDelayBLs.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(858, 394)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator1.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage3, Me.krpageAnnouncements, Me.krpageDutyAdvice, Me.krPageDelayaedTerminalRel})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(860, 421)
        Me.KryptonNavigator1.TabIndex = 24
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.ReportViewer4)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(858, 394)
        Me.KryptonPage3.Text = "2 DAYS AFTER ASSESSM, APPLIED"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "A0067B1AB58A457B0288114A97D5F046"
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "DataSet1"
        ReportDataSource2.Value = Me.dtAssessmentAppliedBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "FreightUI.rptAssessmentApplied.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(858, 394)
        Me.ReportViewer4.TabIndex = 2
        '
        'krpageAnnouncements
        '
        Me.krpageAnnouncements.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageAnnouncements.Controls.Add(Me.ReportViewer2)
        Me.krpageAnnouncements.Flags = 65534
        Me.krpageAnnouncements.LastVisibleSet = True
        Me.krpageAnnouncements.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageAnnouncements.Name = "krpageAnnouncements"
        Me.krpageAnnouncements.Size = New System.Drawing.Size(858, 394)
        Me.krpageAnnouncements.StateCommon.Page.Color1 = System.Drawing.SystemColors.Control
        Me.krpageAnnouncements.StateCommon.Tab.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krpageAnnouncements.Text = "NO DO REL. 2 DAYS AFTER DUTY"
        Me.krpageAnnouncements.TextDescription = ""
        Me.krpageAnnouncements.TextTitle = ""
        Me.krpageAnnouncements.ToolTipTitle = "Page ToolTip"
        Me.krpageAnnouncements.UniqueName = "5DE9CE6F433346C729AC74995BC5B3EB"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "DataSet1"
        ReportDataSource3.Value = Me.DtDutyPaidNotReleasedBindingSource1
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptDutyPaidNotReleased.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(858, 394)
        Me.ReportViewer2.TabIndex = 1
        '
        'krpageDutyAdvice
        '
        Me.krpageDutyAdvice.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageDutyAdvice.Controls.Add(Me.ReportViewer3)
        Me.krpageDutyAdvice.Flags = 65534
        Me.krpageDutyAdvice.LastVisibleSet = True
        Me.krpageDutyAdvice.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageDutyAdvice.Name = "krpageDutyAdvice"
        Me.krpageDutyAdvice.Size = New System.Drawing.Size(858, 394)
        Me.krpageDutyAdvice.Text = "MANIFEST FILES FOR RELEASE"
        Me.krpageDutyAdvice.ToolTipTitle = "Page ToolTip"
        Me.krpageDutyAdvice.UniqueName = "2A78F86283244F646090EE1AFCEF9B8C"
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "DataSet1"
        ReportDataSource4.Value = Me.dtMnifestMatchedNotReleased1BindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptManifestMatchedBLs.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(858, 394)
        Me.ReportViewer3.TabIndex = 1
        '
        'krPageDelayaedTerminalRel
        '
        Me.krPageDelayaedTerminalRel.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageDelayaedTerminalRel.Controls.Add(Me.ReportViewer1)
        Me.krPageDelayaedTerminalRel.Flags = 65534
        Me.krPageDelayaedTerminalRel.LastVisibleSet = True
        Me.krPageDelayaedTerminalRel.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageDelayaedTerminalRel.Name = "krPageDelayaedTerminalRel"
        Me.krPageDelayaedTerminalRel.Size = New System.Drawing.Size(858, 394)
        Me.krPageDelayaedTerminalRel.Text = "DELAYED TERMINAL REL. BLs"
        Me.krPageDelayaedTerminalRel.ToolTipTitle = "Page ToolTip"
        Me.krPageDelayaedTerminalRel.UniqueName = "CB95309B7DE24BA993932AF9EFB00D8C"
        '
        'dtDutyPaidNotReleasedBindingSource
        '
        Me.dtDutyPaidNotReleasedBindingSource.DataMember = "dtDutyPaidNotReleased"
        Me.dtDutyPaidNotReleasedBindingSource.DataSource = Me.dsManagement
        '
        'UIDelayedTerminalReleaseBLs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 421)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Name = "UIDelayedTerminalReleaseBLs"
        Me.Text = "Delayed Items"
        CType(Me.dtTerminalReleaseDelayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsManagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDutyPaidNotReleasedBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMnifestMatchedNotReleased1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtAssessmentAppliedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        CType(Me.krpageAnnouncements, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageAnnouncements.ResumeLayout(False)
        CType(Me.krpageDutyAdvice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageDutyAdvice.ResumeLayout(False)
        CType(Me.krPageDelayaedTerminalRel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageDelayaedTerminalRel.ResumeLayout(False)
        CType(Me.dtDutyPaidNotReleasedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtTerminalReleaseDelayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsManagement As dsManagement
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents krPageDelayaedTerminalRel As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krpageDutyAdvice As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krpageAnnouncements As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtDutyPaidNotReleasedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDutyPaidNotReleasedBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtMnifestMatchedNotReleased1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtAssessmentAppliedBindingSource As System.Windows.Forms.BindingSource
End Class
