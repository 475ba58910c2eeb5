<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIMemoRpt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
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
        Me.dtIDFsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtMemoBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjectReport = New FreightUI.ProjectReport()
        Me.DtMemoStaffRecipientsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtMemoDeptRecipientsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtMemoExpenseDetailBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtMemoTableBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtMemoCommentsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtMemoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtMemoStaffRecipientsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtMemoDeptRecipientsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtMemoTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtMemoCommentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.btnApprove = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnAuthorize = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnPaid = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnComment = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtMemoComments = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lvTechnical = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lnkNewComment = New System.Windows.Forms.LinkLabel()
        Me.dtMemoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtMemoStaffRecipientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtMemoDeptRecipientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtMemoExpenseDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtMemoBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtIDFsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoStaffRecipientsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoDeptRecipientsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoExpenseDetailBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoTableBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoCommentsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoStaffRecipientsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoDeptRecipientsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoCommentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMemoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMemoStaffRecipientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMemoDeptRecipientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMemoExpenseDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMemoBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtIDFsBindingSource
        '
        Me.dtIDFsBindingSource.DataMember = "dtIDFs"
        Me.dtIDFsBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'DtMemoBindingSource2
        '
        Me.DtMemoBindingSource2.DataMember = "dtMemo"
        Me.DtMemoBindingSource2.DataSource = Me.ProjectReport
        '
        'ProjectReport
        '
        Me.ProjectReport.DataSetName = "ProjectReport"
        Me.ProjectReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtMemoStaffRecipientsBindingSource2
        '
        Me.DtMemoStaffRecipientsBindingSource2.DataMember = "dtMemoStaffRecipients"
        Me.DtMemoStaffRecipientsBindingSource2.DataSource = Me.ProjectReport
        '
        'DtMemoDeptRecipientsBindingSource2
        '
        Me.DtMemoDeptRecipientsBindingSource2.DataMember = "dtMemoDeptRecipients"
        Me.DtMemoDeptRecipientsBindingSource2.DataSource = Me.ProjectReport
        '
        'DtCurrencyBindingSource1
        '
        Me.DtCurrencyBindingSource1.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource1.DataSource = Me.dsFreight
        '
        'DtMemoTableBindingSource1
        '
        Me.DtMemoTableBindingSource1.DataMember = "dtMemoTable"
        Me.DtMemoTableBindingSource1.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtMemoCommentsBindingSource1
        '
        Me.DtMemoCommentsBindingSource1.DataMember = "dtMemoComments"
        Me.DtMemoCommentsBindingSource1.DataSource = Me.ProjectReport
        '
        'DtMemoTableBindingSource
        '
        Me.DtMemoTableBindingSource.DataMember = "dtMemoTable"
        Me.DtMemoTableBindingSource.DataSource = Me.DsReports
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsOtherExpenses_dtIDFs"
        ReportDataSource1.Value = Me.dtIDFsBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.DtCompanyDetailsBindingSource1
        ReportDataSource3.Name = "dsInvoice_dtDates"
        ReportDataSource3.Value = Me.dtDatesBindingSource
        ReportDataSource4.Name = "dtMemo"
        ReportDataSource4.Value = Me.DtMemoBindingSource3
        ReportDataSource5.Name = "dtMemoRecipients"
        ReportDataSource5.Value = Me.DtMemoStaffRecipientsBindingSource2
        ReportDataSource6.Name = "dtMemoDeptRecipients"
        ReportDataSource6.Value = Me.DtMemoDeptRecipientsBindingSource2
        ReportDataSource7.Name = "dtCurrency"
        ReportDataSource7.Value = Me.DtCurrencyBindingSource1
        ReportDataSource8.Name = "dtProjectExpenseDetails"
        ReportDataSource8.Value = Me.DtMemoExpenseDetailBindingSource1
        ReportDataSource9.Name = "dsReports_dtMemoTable"
        ReportDataSource9.Value = Me.DtMemoTableBindingSource1
        ReportDataSource10.Name = "dsMemoComments"
        ReportDataSource10.Value = Me.DtMemoCommentsBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptMemo.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, -1)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(734, 598)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'btnApprove
        '
        Me.btnApprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApprove.Location = New System.Drawing.Point(3, 3)
        Me.btnApprove.Name = "btnApprove"
        Me.btnApprove.Size = New System.Drawing.Size(96, 55)
        Me.btnApprove.TabIndex = 119
        Me.btnApprove.Values.Text = "&APPROVE"
        Me.btnApprove.Visible = False
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.btnAuthorize)
        Me.KryptonPanel1.Controls.Add(Me.btnPaid)
        Me.KryptonPanel1.Controls.Add(Me.btnApprove)
        Me.KryptonPanel1.Location = New System.Drawing.Point(740, -1)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridHeaderColumnList
        Me.KryptonPanel1.Size = New System.Drawing.Size(296, 61)
        Me.KryptonPanel1.TabIndex = 121
        '
        'btnAuthorize
        '
        Me.btnAuthorize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAuthorize.Location = New System.Drawing.Point(115, 3)
        Me.btnAuthorize.Name = "btnAuthorize"
        Me.btnAuthorize.Size = New System.Drawing.Size(96, 55)
        Me.btnAuthorize.TabIndex = 124
        Me.btnAuthorize.Values.Text = "A&UTHORIZE"
        Me.btnAuthorize.Visible = False
        '
        'btnPaid
        '
        Me.btnPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPaid.Location = New System.Drawing.Point(228, 3)
        Me.btnPaid.Name = "btnPaid"
        Me.btnPaid.Size = New System.Drawing.Size(56, 55)
        Me.btnPaid.TabIndex = 119
        Me.btnPaid.Values.Text = "&PAID"
        Me.btnPaid.Visible = False
        '
        'btnComment
        '
        Me.btnComment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnComment.Location = New System.Drawing.Point(740, 512)
        Me.btnComment.Name = "btnComment"
        Me.btnComment.Size = New System.Drawing.Size(119, 55)
        Me.btnComment.TabIndex = 123
        Me.btnComment.Values.Text = "Save Comment"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel1.Location = New System.Drawing.Point(737, 382)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(111, 20)
        Me.KryptonLabel1.TabIndex = 122
        Me.KryptonLabel1.Values.Text = "Memo Comments:"
        '
        'txtMemoComments
        '
        Me.txtMemoComments.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMemoComments.Location = New System.Drawing.Point(740, 408)
        Me.txtMemoComments.MaxLength = 200
        Me.txtMemoComments.Multiline = True
        Me.txtMemoComments.Name = "txtMemoComments"
        Me.txtMemoComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemoComments.Size = New System.Drawing.Size(293, 87)
        Me.txtMemoComments.TabIndex = 121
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
        'lvTechnical
        '
        Me.lvTechnical.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTechnical.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvTechnical.GridLines = True
        Me.lvTechnical.Location = New System.Drawing.Point(737, 118)
        Me.lvTechnical.Name = "lvTechnical"
        Me.lvTechnical.Size = New System.Drawing.Size(296, 253)
        Me.lvTechnical.TabIndex = 124
        Me.lvTechnical.UseCompatibleStateImageBehavior = False
        Me.lvTechnical.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Staff"
        Me.ColumnHeader2.Width = 103
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Comment"
        Me.ColumnHeader3.Width = 178
        '
        'lnkNewComment
        '
        Me.lnkNewComment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkNewComment.AutoSize = True
        Me.lnkNewComment.Location = New System.Drawing.Point(952, 512)
        Me.lnkNewComment.Name = "lnkNewComment"
        Me.lnkNewComment.Size = New System.Drawing.Size(76, 13)
        Me.lnkNewComment.TabIndex = 125
        Me.lnkNewComment.TabStop = True
        Me.lnkNewComment.Text = "New Comment"
        '
        'DtMemoBindingSource3
        '
        Me.DtMemoBindingSource3.DataMember = "dtMemo"
        Me.DtMemoBindingSource3.DataSource = Me.ProjectReport
        '
        'UIMemoRpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1036, 597)
        Me.Controls.Add(Me.lnkNewComment)
        Me.Controls.Add(Me.lvTechnical)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.btnComment)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.txtMemoComments)
        Me.Name = "UIMemoRpt"
        Me.Text = "Memo"
        CType(Me.dtIDFsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoStaffRecipientsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoDeptRecipientsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoExpenseDetailBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoTableBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoCommentsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoStaffRecipientsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoDeptRecipientsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoCommentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMemoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMemoStaffRecipientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMemoDeptRecipientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMemoExpenseDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMemoBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents btnApprove As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtMemoComments As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents dtIDFsBindingSource As BindingSource
    Friend WithEvents dsOtherExpenses As dsOtherExpenses
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents dsFreight As dsFreight
    Friend WithEvents dtDatesBindingSource As BindingSource
    Friend WithEvents dsInvoice As dsInvoice
    Friend WithEvents dtMemoBindingSource As BindingSource
    Friend WithEvents dtMemoStaffRecipientsBindingSource As BindingSource
    Friend WithEvents dtMemoDeptRecipientsBindingSource As BindingSource
    Friend WithEvents dtCurrencyBindingSource As BindingSource
    Friend WithEvents dtMemoExpenseDetailBindingSource As BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As BindingSource
    Friend WithEvents DtMemoBindingSource1 As BindingSource
    Friend WithEvents DtMemoStaffRecipientsBindingSource1 As BindingSource
    Friend WithEvents DtMemoDeptRecipientsBindingSource1 As BindingSource
    Friend WithEvents DtCurrencyBindingSource1 As BindingSource
    Friend WithEvents DtMemoExpenseDetailBindingSource1 As BindingSource
    Friend WithEvents btnComment As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnPaid As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAuthorize As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents DtMemoTableBindingSource As BindingSource
    Friend WithEvents DsReports As dsReports
    Friend WithEvents lvTechnical As ListView
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents lnkNewComment As LinkLabel
    Friend WithEvents DtMemoCommentsBindingSource As BindingSource
    Friend WithEvents DtMemoBindingSource2 As BindingSource
    Friend WithEvents ProjectReport As ProjectReport
    Friend WithEvents DtMemoStaffRecipientsBindingSource2 As BindingSource
    Friend WithEvents DtMemoDeptRecipientsBindingSource2 As BindingSource
    Friend WithEvents DtMemoTableBindingSource1 As BindingSource
    Friend WithEvents DtMemoCommentsBindingSource1 As BindingSource
    Friend WithEvents DtMemoBindingSource3 As BindingSource
End Class
