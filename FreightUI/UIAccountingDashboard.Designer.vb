<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAccountingDashboard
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.DtUnpaidInvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsAccountingData = New FreightUI.dsAccountingData
        Me.dtTotalIncomeExpenseSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtExpensesBreakdownBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lnkRefreshUnpaidInvoice = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.dtpIncExpTo = New System.Windows.Forms.DateTimePicker
        Me.dtpIncExpFrom = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lvTotalYearlyRevenue = New BrightIdeasSoftware.ObjectListView
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn
        Me.dtpRevYrTo = New System.Windows.Forms.DateTimePicker
        Me.dtpRevYrFrom = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lvYearlyRevenue = New BrightIdeasSoftware.ObjectListView
        Me.OlvColumn12 = New BrightIdeasSoftware.OLVColumn
        Me.OlvColumn15 = New BrightIdeasSoftware.OLVColumn
        Me.OlvColumn16 = New BrightIdeasSoftware.OLVColumn
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter
        CType(Me.DtUnpaidInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsAccountingData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTotalIncomeExpenseSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtExpensesBreakdownBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.lvTotalYearlyRevenue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvYearlyRevenue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtUnpaidInvoicesBindingSource
        '
        Me.DtUnpaidInvoicesBindingSource.DataMember = "dtUnpaidInvoices"
        Me.DtUnpaidInvoicesBindingSource.DataSource = Me.dsAccountingData
        '
        'dsAccountingData
        '
        Me.dsAccountingData.DataSetName = "dsAccountingData"
        Me.dsAccountingData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtTotalIncomeExpenseSummaryBindingSource
        '
        Me.dtTotalIncomeExpenseSummaryBindingSource.DataMember = "dtTotalIncomeExpenseSummary"
        Me.dtTotalIncomeExpenseSummaryBindingSource.DataSource = Me.dsAccountingData
        '
        'dtExpensesBreakdownBindingSource
        '
        Me.dtExpensesBreakdownBindingSource.DataMember = "dtExpensesBreakdown"
        Me.dtExpensesBreakdownBindingSource.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.21459!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.78541!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 49.42529!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.57471!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(932, 522)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.DateTimePicker3)
        Me.Panel4.Controls.Add(Me.DateTimePicker4)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.ReportViewer3)
        Me.Panel4.Location = New System.Drawing.Point(3, 261)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(458, 257)
        Me.Panel4.TabIndex = 3
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CustomFormat = "ddd, dd MMM yyyy"
        Me.DateTimePicker3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(215, 6)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(132, 20)
        Me.DateTimePicker3.TabIndex = 5
        Me.DateTimePicker3.Visible = False
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.CustomFormat = "ddd, dd MMM yyyy"
        Me.DateTimePicker4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker4.Location = New System.Drawing.Point(46, 6)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(133, 20)
        Me.DateTimePicker4.TabIndex = 6
        Me.DateTimePicker4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(185, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "To:"
        Me.Label5.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 15)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "From:"
        Me.Label8.Visible = False
        '
        'ReportViewer3
        '
        ReportDataSource1.Name = "dtExpensesBreakdown"
        ReportDataSource1.Value = Me.dtExpensesBreakdownBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptIncExpBreakdown.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(3, 32)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.ShowToolBar = False
        Me.ReportViewer3.Size = New System.Drawing.Size(452, 222)
        Me.ReportViewer3.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.lnkRefreshUnpaidInvoice)
        Me.Panel3.Controls.Add(Me.ReportViewer2)
        Me.Panel3.Location = New System.Drawing.Point(470, 261)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(458, 257)
        Me.Panel3.TabIndex = 2
        '
        'lnkRefreshUnpaidInvoice
        '
        Me.lnkRefreshUnpaidInvoice.Location = New System.Drawing.Point(3, 6)
        Me.lnkRefreshUnpaidInvoice.Name = "lnkRefreshUnpaidInvoice"
        Me.lnkRefreshUnpaidInvoice.Size = New System.Drawing.Size(59, 20)
        Me.lnkRefreshUnpaidInvoice.TabIndex = 2
        Me.lnkRefreshUnpaidInvoice.Values.Text = "REFRESH"
        '
        'ReportViewer2
        '
        ReportDataSource2.Name = "dtUnpaidInvoices"
        ReportDataSource2.Value = Me.DtUnpaidInvoicesBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptUnpaidInvoices.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(3, 32)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.ShowToolBar = False
        Me.ReportViewer2.Size = New System.Drawing.Size(452, 222)
        Me.ReportViewer2.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.dtpIncExpTo)
        Me.Panel1.Controls.Add(Me.dtpIncExpFrom)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ReportViewer1)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(458, 252)
        Me.Panel1.TabIndex = 0
        '
        'dtpIncExpTo
        '
        Me.dtpIncExpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpIncExpTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpIncExpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpIncExpTo.Location = New System.Drawing.Point(215, 6)
        Me.dtpIncExpTo.Name = "dtpIncExpTo"
        Me.dtpIncExpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpIncExpTo.TabIndex = 5
        '
        'dtpIncExpFrom
        '
        Me.dtpIncExpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpIncExpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpIncExpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpIncExpFrom.Location = New System.Drawing.Point(46, 6)
        Me.dtpIncExpFrom.Name = "dtpIncExpFrom"
        Me.dtpIncExpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpIncExpFrom.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(185, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 15)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "To:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "From:"
        '
        'ReportViewer1
        '
        ReportDataSource3.Name = "DataSet1"
        ReportDataSource3.Value = Me.dtTotalIncomeExpenseSummaryBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptIncExp.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 32)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowToolBar = False
        Me.ReportViewer1.Size = New System.Drawing.Size(452, 222)
        Me.ReportViewer1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.lvTotalYearlyRevenue)
        Me.Panel2.Controls.Add(Me.dtpRevYrTo)
        Me.Panel2.Controls.Add(Me.dtpRevYrFrom)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.KryptonLabel1)
        Me.Panel2.Controls.Add(Me.lvYearlyRevenue)
        Me.Panel2.Location = New System.Drawing.Point(470, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(459, 252)
        Me.Panel2.TabIndex = 1
        '
        'lvTotalYearlyRevenue
        '
        Me.lvTotalYearlyRevenue.AllColumns.Add(Me.OlvColumn1)
        Me.lvTotalYearlyRevenue.AllColumns.Add(Me.OlvColumn3)
        Me.lvTotalYearlyRevenue.AlternateRowBackColor = System.Drawing.Color.Honeydew
        Me.lvTotalYearlyRevenue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTotalYearlyRevenue.CellEditUseWholeCell = False
        Me.lvTotalYearlyRevenue.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn3})
        Me.lvTotalYearlyRevenue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvTotalYearlyRevenue.FullRowSelect = True
        Me.lvTotalYearlyRevenue.GridLines = True
        Me.lvTotalYearlyRevenue.HideSelection = False
        Me.lvTotalYearlyRevenue.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvTotalYearlyRevenue.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvTotalYearlyRevenue.Location = New System.Drawing.Point(0, 168)
        Me.lvTotalYearlyRevenue.Name = "lvTotalYearlyRevenue"
        Me.lvTotalYearlyRevenue.ShowGroups = False
        Me.lvTotalYearlyRevenue.Size = New System.Drawing.Size(453, 81)
        Me.lvTotalYearlyRevenue.TabIndex = 134
        Me.lvTotalYearlyRevenue.UseAlternatingBackColors = True
        Me.lvTotalYearlyRevenue.UseCompatibleStateImageBehavior = False
        Me.lvTotalYearlyRevenue.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "YearCleared"
        Me.OlvColumn1.Text = "Year"
        Me.OlvColumn1.Width = 78
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "chargeRate"
        Me.OlvColumn3.AspectToStringFormat = "{0:N}"
        Me.OlvColumn3.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn3.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OlvColumn3.Text = "Total Revenue"
        Me.OlvColumn3.Width = 100
        '
        'dtpRevYrTo
        '
        Me.dtpRevYrTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpRevYrTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpRevYrTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRevYrTo.Location = New System.Drawing.Point(324, 5)
        Me.dtpRevYrTo.Name = "dtpRevYrTo"
        Me.dtpRevYrTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpRevYrTo.TabIndex = 132
        '
        'dtpRevYrFrom
        '
        Me.dtpRevYrFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpRevYrFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpRevYrFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRevYrFrom.Location = New System.Drawing.Point(155, 5)
        Me.dtpRevYrFrom.Name = "dtpRevYrFrom"
        Me.dtpRevYrFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpRevYrFrom.TabIndex = 133
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(294, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 15)
        Me.Label1.TabIndex = 130
        Me.Label1.Text = "To:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(113, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 15)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "From:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(2, 6)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(110, 18)
        Me.KryptonLabel1.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 129
        Me.KryptonLabel1.Values.Text = "Revenue By Year"
        '
        'lvYearlyRevenue
        '
        Me.lvYearlyRevenue.AllColumns.Add(Me.OlvColumn12)
        Me.lvYearlyRevenue.AllColumns.Add(Me.OlvColumn15)
        Me.lvYearlyRevenue.AllColumns.Add(Me.OlvColumn16)
        Me.lvYearlyRevenue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvYearlyRevenue.CellEditUseWholeCell = False
        Me.lvYearlyRevenue.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn12, Me.OlvColumn15, Me.OlvColumn16})
        Me.lvYearlyRevenue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvYearlyRevenue.FullRowSelect = True
        Me.lvYearlyRevenue.GridLines = True
        Me.lvYearlyRevenue.HideSelection = False
        Me.lvYearlyRevenue.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvYearlyRevenue.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvYearlyRevenue.Location = New System.Drawing.Point(3, 27)
        Me.lvYearlyRevenue.Name = "lvYearlyRevenue"
        Me.lvYearlyRevenue.Size = New System.Drawing.Size(453, 135)
        Me.lvYearlyRevenue.TabIndex = 128
        Me.lvYearlyRevenue.UseCompatibleStateImageBehavior = False
        Me.lvYearlyRevenue.View = System.Windows.Forms.View.Details
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "YearCleared"
        Me.OlvColumn12.Text = "Year"
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "chargename"
        Me.OlvColumn15.Text = "Revenue"
        Me.OlvColumn15.Width = 200
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "chargeRate"
        Me.OlvColumn16.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn16.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OlvColumn16.Text = "Amount"
        Me.OlvColumn16.Width = 100
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'UIAccountingDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(982, 585)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "UIAccountingDashboard"
        Me.Text = "Accounting Dashboard"
        CType(Me.DtUnpaidInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsAccountingData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTotalIncomeExpenseSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtExpensesBreakdownBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.lvTotalYearlyRevenue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvYearlyRevenue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtTotalIncomeExpenseSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsAccountingData As FreightUI.dsAccountingData
    Friend WithEvents dtpIncExpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpIncExpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvYearlyRevenue As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents dtpRevYrTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpRevYrFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lvTotalYearlyRevenue As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtExpensesBreakdownBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents lnkRefreshUnpaidInvoice As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents DtUnpaidInvoicesBindingSource As System.Windows.Forms.BindingSource
End Class
