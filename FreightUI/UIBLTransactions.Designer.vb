<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBLTransactions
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
        Me.KryptonDockableNavigator1 = New ComponentFactory.Krypton.Docking.KryptonDockableNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lvBLExpenses = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn134 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn127 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn128 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvInvSummary = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn18 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn19 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvInvoiceList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvInvoiceDetails = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lblClientname = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        CType(Me.KryptonDockableNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonDockableNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.lvBLExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.lvInvSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvInvoiceDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonDockableNavigator1
        '
        Me.KryptonDockableNavigator1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonDockableNavigator1.Location = New System.Drawing.Point(1, 52)
        Me.KryptonDockableNavigator1.Name = "KryptonDockableNavigator1"
        Me.KryptonDockableNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2})
        Me.KryptonDockableNavigator1.SelectedIndex = 0
        Me.KryptonDockableNavigator1.Size = New System.Drawing.Size(797, 469)
        Me.KryptonDockableNavigator1.TabIndex = 0
        Me.KryptonDockableNavigator1.Text = "KryptonDockableNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.lvBLExpenses)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(795, 442)
        Me.KryptonPage1.Text = "Expense Transactions"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "61581D87077F4C710FB2D5A9024EE30C"
        '
        'lvBLExpenses
        '
        Me.lvBLExpenses.AllColumns.Add(Me.OlvColumn1)
        Me.lvBLExpenses.AllColumns.Add(Me.OlvColumn134)
        Me.lvBLExpenses.AllColumns.Add(Me.OlvColumn127)
        Me.lvBLExpenses.AllColumns.Add(Me.OlvColumn128)
        Me.lvBLExpenses.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBLExpenses.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvBLExpenses.CellEditUseWholeCell = False
        Me.lvBLExpenses.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn134, Me.OlvColumn127, Me.OlvColumn128})
        Me.lvBLExpenses.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBLExpenses.FullRowSelect = True
        Me.lvBLExpenses.GridLines = True
        Me.lvBLExpenses.HideSelection = False
        Me.lvBLExpenses.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvBLExpenses.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvBLExpenses.Location = New System.Drawing.Point(2, 5)
        Me.lvBLExpenses.Name = "lvBLExpenses"
        Me.lvBLExpenses.Size = New System.Drawing.Size(791, 406)
        Me.lvBLExpenses.TabIndex = 132
        Me.lvBLExpenses.UseCompatibleStateImageBehavior = False
        Me.lvBLExpenses.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Currency.currencysymbol"
        Me.OlvColumn1.Text = "Curr."
        '
        'OlvColumn134
        '
        Me.OlvColumn134.AspectName = "expensedate"
        Me.OlvColumn134.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn134.Text = "Date"
        Me.OlvColumn134.Width = 100
        '
        'OlvColumn127
        '
        Me.OlvColumn127.AspectName = "ExpensesDetails"
        Me.OlvColumn127.Text = "Details"
        Me.OlvColumn127.Width = 507
        '
        'OlvColumn128
        '
        Me.OlvColumn128.AspectName = "expenseamount"
        Me.OlvColumn128.Text = "Expense Amount"
        Me.OlvColumn128.Width = 111
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPage2.Controls.Add(Me.lvInvSummary)
        Me.KryptonPage2.Controls.Add(Me.lvInvoiceList)
        Me.KryptonPage2.Controls.Add(Me.lvInvoiceDetails)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(795, 442)
        Me.KryptonPage2.Text = "Invoice Charges"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "026219CBDEA844FFEA8CE276C1880FE7"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(2, 325)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(118, 23)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 138
        Me.KryptonLabel1.Values.Text = "Total Invoices"
        '
        'lvInvSummary
        '
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn17)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn18)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn19)
        Me.lvInvSummary.CellEditUseWholeCell = False
        Me.lvInvSummary.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn17, Me.OlvColumn18, Me.OlvColumn19})
        Me.lvInvSummary.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvSummary.FullRowSelect = True
        Me.lvInvSummary.GridLines = True
        Me.lvInvSummary.HideSelection = False
        Me.lvInvSummary.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvSummary.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvSummary.Location = New System.Drawing.Point(2, 354)
        Me.lvInvSummary.Name = "lvInvSummary"
        Me.lvInvSummary.ShowGroups = False
        Me.lvInvSummary.Size = New System.Drawing.Size(555, 85)
        Me.lvInvSummary.TabIndex = 135
        Me.lvInvSummary.UseCompatibleStateImageBehavior = False
        Me.lvInvSummary.View = System.Windows.Forms.View.Details
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "Currency.currencysymbol"
        Me.OlvColumn17.Text = "Currency"
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "invoiceamount"
        Me.OlvColumn18.Text = "Total Inv. Amt"
        Me.OlvColumn18.Width = 89
        '
        'OlvColumn19
        '
        Me.OlvColumn19.AspectName = "amoundue"
        Me.OlvColumn19.Text = "Total Amount Due"
        Me.OlvColumn19.Width = 109
        '
        'lvInvoiceList
        '
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn11)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn9)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn10)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn12)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn13)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn14)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn15)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn16)
        Me.lvInvoiceList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvoiceList.CellEditUseWholeCell = False
        Me.lvInvoiceList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn11, Me.OlvColumn9, Me.OlvColumn10, Me.OlvColumn12, Me.OlvColumn13, Me.OlvColumn14, Me.OlvColumn15, Me.OlvColumn16})
        Me.lvInvoiceList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvoiceList.FullRowSelect = True
        Me.lvInvoiceList.GridLines = True
        Me.lvInvoiceList.HideSelection = False
        Me.lvInvoiceList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.Location = New System.Drawing.Point(2, 5)
        Me.lvInvoiceList.Name = "lvInvoiceList"
        Me.lvInvoiceList.Size = New System.Drawing.Size(789, 81)
        Me.lvInvoiceList.TabIndex = 134
        Me.lvInvoiceList.UseCompatibleStateImageBehavior = False
        Me.lvInvoiceList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "Currency.currencysymbol"
        Me.OlvColumn11.Text = "Currency"
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "invoicenumber"
        Me.OlvColumn9.Text = "Invoice number"
        Me.OlvColumn9.Width = 100
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "norrarix.billoflading"
        Me.OlvColumn10.Text = "BL"
        Me.OlvColumn10.Width = 152
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "invoiceamount"
        Me.OlvColumn12.Text = "Inv. Amt"
        Me.OlvColumn12.Width = 89
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "amoundue"
        Me.OlvColumn13.Text = "Amount Due"
        Me.OlvColumn13.Width = 89
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "totalamountpaid"
        Me.OlvColumn14.Text = "Amount Paid"
        Me.OlvColumn14.Width = 100
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "wht"
        Me.OlvColumn15.Text = "WHTax"
        Me.OlvColumn15.Width = 89
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "invoicedate"
        Me.OlvColumn16.AspectToStringFormat = "{0:dd . MM. yyyy}"
        Me.OlvColumn16.Text = "Inv Date"
        Me.OlvColumn16.Width = 99
        '
        'lvInvoiceDetails
        '
        Me.lvInvoiceDetails.AllColumns.Add(Me.OlvColumn6)
        Me.lvInvoiceDetails.AllColumns.Add(Me.OlvColumn2)
        Me.lvInvoiceDetails.AllColumns.Add(Me.OlvColumn3)
        Me.lvInvoiceDetails.AllColumns.Add(Me.OlvColumn4)
        Me.lvInvoiceDetails.AllColumns.Add(Me.OlvColumn5)
        Me.lvInvoiceDetails.AllColumns.Add(Me.OlvColumn7)
        Me.lvInvoiceDetails.AllColumns.Add(Me.OlvColumn8)
        Me.lvInvoiceDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvoiceDetails.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvInvoiceDetails.CellEditUseWholeCell = False
        Me.lvInvoiceDetails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn6, Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn7, Me.OlvColumn8})
        Me.lvInvoiceDetails.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvoiceDetails.FullRowSelect = True
        Me.lvInvoiceDetails.GridLines = True
        Me.lvInvoiceDetails.HideSelection = False
        Me.lvInvoiceDetails.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceDetails.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceDetails.Location = New System.Drawing.Point(0, 92)
        Me.lvInvoiceDetails.Name = "lvInvoiceDetails"
        Me.lvInvoiceDetails.ShowGroups = False
        Me.lvInvoiceDetails.Size = New System.Drawing.Size(791, 227)
        Me.lvInvoiceDetails.TabIndex = 133
        Me.lvInvoiceDetails.UseCompatibleStateImageBehavior = False
        Me.lvInvoiceDetails.View = System.Windows.Forms.View.Details
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "invoice.invoicenumber"
        Me.OlvColumn6.Text = "#"
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "Currency.currencysymbol"
        Me.OlvColumn2.Text = "Curr."
        Me.OlvColumn2.Width = 30
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "invoice.invoicedate"
        Me.OlvColumn3.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn3.Text = "Date"
        Me.OlvColumn3.Width = 90
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "mycharge.chargename"
        Me.OlvColumn4.Text = "Charges"
        Me.OlvColumn4.Width = 297
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "chargeamount"
        Me.OlvColumn5.Text = "Amount"
        Me.OlvColumn5.Width = 100
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "ChargeLevy"
        Me.OlvColumn7.Text = "Levy"
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "chargetax"
        Me.OlvColumn8.Text = "VAT"
        '
        'lblClientname
        '
        Me.lblClientname.Location = New System.Drawing.Point(4, 12)
        Me.lblClientname.Name = "lblClientname"
        Me.lblClientname.Size = New System.Drawing.Size(159, 29)
        Me.lblClientname.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientname.TabIndex = 137
        Me.lblClientname.Values.Text = "KryptonLabel1"
        '
        'UIBLTransactions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(799, 520)
        Me.Controls.Add(Me.lblClientname)
        Me.Controls.Add(Me.KryptonDockableNavigator1)
        Me.Name = "UIBLTransactions"
        Me.Text = "BL Transactions"
        CType(Me.KryptonDockableNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonDockableNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.lvBLExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        Me.KryptonPage2.PerformLayout()
        CType(Me.lvInvSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvInvoiceDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents KryptonDockableNavigator1 As ComponentFactory.Krypton.Docking.KryptonDockableNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents lvBLExpenses As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn134 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn127 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn128 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvInvoiceDetails As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvInvoiceList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn14 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvInvSummary As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn17 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn18 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn19 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lblClientname As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
