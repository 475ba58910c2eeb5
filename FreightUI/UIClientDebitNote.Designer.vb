<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIClientDebitNote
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
        Dim ReportDataSource18 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource19 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtClientDebitNoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceDetail = New FreightUI.dsInvoiceDetail()
        Me.dtLetterUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboEmployees = New Stimulsoft.Controls.StiComboBox()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.lblCboClientName = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.lvDebitNotes = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtClientDebitNoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLetterUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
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
        'dtClientDebitNoteBindingSource
        '
        Me.dtClientDebitNoteBindingSource.DataMember = "dtClientDebitNote"
        Me.dtClientDebitNoteBindingSource.DataSource = Me.dsInvoiceDetail
        '
        'dsInvoiceDetail
        '
        Me.dsInvoiceDetail.DataSetName = "dsInvoiceDetail"
        Me.dsInvoiceDetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Button1)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.cboEmployees)
        Me.KryptonPanel1.Controls.Add(Me.cboClient)
        Me.KryptonPanel1.Controls.Add(Me.lblCboClientName)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(808, 47)
        Me.KryptonPanel1.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(708, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 35)
        Me.Button1.TabIndex = 89
        Me.Button1.Text = "&Note"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(414, 17)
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
        Me.cboEmployees.Location = New System.Drawing.Point(479, 14)
        Me.cboEmployees.Name = "cboEmployees"
        Me.cboEmployees.Size = New System.Drawing.Size(208, 21)
        Me.cboEmployees.TabIndex = 87
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(106, 12)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(299, 21)
        Me.cboClient.TabIndex = 9
        '
        'lblCboClientName
        '
        Me.lblCboClientName.AutoSize = True
        Me.lblCboClientName.BackColor = System.Drawing.Color.Transparent
        Me.lblCboClientName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCboClientName.Location = New System.Drawing.Point(9, 14)
        Me.lblCboClientName.Name = "lblCboClientName"
        Me.lblCboClientName.Size = New System.Drawing.Size(88, 15)
        Me.lblCboClientName.TabIndex = 8
        Me.lblCboClientName.Text = "Choose Client:"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource18.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource18.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource19.Name = "dsInvoice_dtClient"
        ReportDataSource19.Value = Me.dtClientBindingSource
        ReportDataSource20.Name = "dsInvoiceDetail_dtClientDebitNote"
        ReportDataSource20.Value = Me.dtClientDebitNoteBindingSource
        ReportDataSource21.Name = "dsReports_dtLetterUser"
        ReportDataSource21.Value = Me.dtLetterUserBindingSource
        ReportDataSource22.Name = "dsFreight_dtCurrency"
        ReportDataSource22.Value = Me.dtCurrencyBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptClientDebitNote.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 143)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(808, 324)
        Me.ReportViewer1.TabIndex = 7
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'lvDebitNotes
        '
        Me.lvDebitNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvDebitNotes.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvDebitNotes.FullRowSelect = True
        Me.lvDebitNotes.GridLines = True
        Me.lvDebitNotes.Location = New System.Drawing.Point(0, 48)
        Me.lvDebitNotes.MultiSelect = False
        Me.lvDebitNotes.Name = "lvDebitNotes"
        Me.lvDebitNotes.Size = New System.Drawing.Size(808, 92)
        Me.lvDebitNotes.TabIndex = 8
        Me.lvDebitNotes.UseCompatibleStateImageBehavior = False
        Me.lvDebitNotes.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Debit Note #"
        Me.ColumnHeader1.Width = 88
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Date"
        Me.ColumnHeader2.Width = 109
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "client"
        Me.ColumnHeader4.Width = 333
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Debit Note Amount"
        Me.ColumnHeader5.Width = 117
        '
        'UIClientDebitNote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 464)
        Me.Controls.Add(Me.lvDebitNotes)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIClientDebitNote"
        Me.Text = "Client Debit Note"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtClientDebitNoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLetterUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCboClientName As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboEmployees As Stimulsoft.Controls.StiComboBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtClientDebitNoteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoiceDetail As FreightUI.dsInvoiceDetail
    Friend WithEvents dtLetterUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lvDebitNotes As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
End Class
