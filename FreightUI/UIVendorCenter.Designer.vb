<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIVendorCenter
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
        Me.lvVendorList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmuBLTransactions = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuEnterAnExpense = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonPanel4 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkVendorAgeReport = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblEmail = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblAccountNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPhone = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lvTransactions = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.txtSearchClient = New System.Windows.Forms.TextBox()
        CType(Me.lvVendorList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel4.SuspendLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.lvTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvVendorList
        '
        Me.lvVendorList.AllColumns.Add(Me.OlvColumn2)
        Me.lvVendorList.AllColumns.Add(Me.OlvColumn3)
        Me.lvVendorList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvVendorList.CellEditUseWholeCell = False
        Me.lvVendorList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn3})
        Me.lvVendorList.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvVendorList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvVendorList.FullRowSelect = True
        Me.lvVendorList.GridLines = True
        Me.lvVendorList.HideSelection = False
        Me.lvVendorList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvVendorList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvVendorList.Location = New System.Drawing.Point(1, 37)
        Me.lvVendorList.Name = "lvVendorList"
        Me.lvVendorList.ShowGroups = False
        Me.lvVendorList.Size = New System.Drawing.Size(246, 462)
        Me.lvVendorList.SortGroupItemsByPrimaryColumn = False
        Me.lvVendorList.TabIndex = 126
        Me.lvVendorList.UseCompatibleStateImageBehavior = False
        Me.lvVendorList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "shippingagent.name"
        Me.OlvColumn2.Text = "Name"
        Me.OlvColumn2.Width = 120
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "billbalance"
        Me.OlvColumn3.Text = "Balance"
        Me.OlvColumn3.Width = 109
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmuBLTransactions, Me.cmuEnterAnExpense})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(130, 48)
        '
        'cmuBLTransactions
        '
        Me.cmuBLTransactions.Name = "cmuBLTransactions"
        Me.cmuBLTransactions.Size = New System.Drawing.Size(129, 22)
        Me.cmuBLTransactions.Text = "Pay Bill"
        '
        'cmuEnterAnExpense
        '
        Me.cmuEnterAnExpense.Name = "cmuEnterAnExpense"
        Me.cmuEnterAnExpense.Size = New System.Drawing.Size(129, 22)
        Me.cmuEnterAnExpense.Text = "Enter a Bill"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel4)
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeader1)
        Me.KryptonPanel1.Location = New System.Drawing.Point(253, 5)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(719, 145)
        Me.KryptonPanel1.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel1.TabIndex = 127
        '
        'KryptonPanel4
        '
        Me.KryptonPanel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel4.Controls.Add(Me.lnkVendorAgeReport)
        Me.KryptonPanel4.Location = New System.Drawing.Point(531, 32)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.Size = New System.Drawing.Size(185, 109)
        Me.KryptonPanel4.TabIndex = 3
        '
        'lnkVendorAgeReport
        '
        Me.lnkVendorAgeReport.Location = New System.Drawing.Point(3, 15)
        Me.lnkVendorAgeReport.Name = "lnkVendorAgeReport"
        Me.lnkVendorAgeReport.Size = New System.Drawing.Size(127, 20)
        Me.lnkVendorAgeReport.TabIndex = 0
        Me.lnkVendorAgeReport.Values.Text = "Vendor Aging Report"
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel3.Controls.Add(Me.lblEmail)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel8)
        Me.KryptonPanel3.Controls.Add(Me.lblAccountNo)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel6)
        Me.KryptonPanel3.Controls.Add(Me.lblPhone)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel3.Controls.Add(Me.lblName)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel3.Location = New System.Drawing.Point(0, 32)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.Size = New System.Drawing.Size(525, 109)
        Me.KryptonPanel3.TabIndex = 2
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(113, 83)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(13, 20)
        Me.lblEmail.TabIndex = 6
        Me.lblEmail.Values.Text = "."
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(50, 83)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel8.TabIndex = 7
        Me.KryptonLabel8.Values.Text = "Email:"
        '
        'lblAccountNo
        '
        Me.lblAccountNo.Location = New System.Drawing.Point(113, 57)
        Me.lblAccountNo.Name = "lblAccountNo"
        Me.lblAccountNo.Size = New System.Drawing.Size(13, 20)
        Me.lblAccountNo.TabIndex = 4
        Me.lblAccountNo.Values.Text = "."
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(14, 57)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel6.TabIndex = 5
        Me.KryptonLabel6.Values.Text = "Account No:"
        '
        'lblPhone
        '
        Me.lblPhone.Location = New System.Drawing.Point(113, 31)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(13, 20)
        Me.lblPhone.TabIndex = 2
        Me.lblPhone.Values.Text = "."
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(44, 31)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(48, 20)
        Me.KryptonLabel4.TabIndex = 3
        Me.KryptonLabel4.Values.Text = "Phone:"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(113, 5)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(13, 20)
        Me.lblName.TabIndex = 1
        Me.lblName.Values.Text = "."
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(46, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel1.TabIndex = 1
        Me.KryptonLabel1.Values.Text = "Name:"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(719, 31)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = "Vendor Information"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Controls.Add(Me.KryptonNavigator1)
        Me.KryptonPanel2.Location = New System.Drawing.Point(253, 152)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(718, 356)
        Me.KryptonPanel2.TabIndex = 128
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage2})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(718, 356)
        Me.KryptonNavigator1.TabIndex = 0
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.lvTransactions)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(716, 329)
        Me.KryptonPage2.Text = "Transactions"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "ADA68DE7341648781FBCDFF23AC36AC0"
        '
        'lvTransactions
        '
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn9)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn5)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn4)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn8)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn7)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn10)
        Me.lvTransactions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTransactions.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvTransactions.CellEditUseWholeCell = False
        Me.lvTransactions.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn9, Me.OlvColumn5, Me.OlvColumn4, Me.OlvColumn8, Me.OlvColumn7, Me.OlvColumn10})
        Me.lvTransactions.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvTransactions.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvTransactions.FullRowSelect = True
        Me.lvTransactions.GridLines = True
        Me.lvTransactions.HideSelection = False
        Me.lvTransactions.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvTransactions.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvTransactions.Location = New System.Drawing.Point(3, 1)
        Me.lvTransactions.Name = "lvTransactions"
        Me.lvTransactions.Size = New System.Drawing.Size(711, 326)
        Me.lvTransactions.TabIndex = 132
        Me.lvTransactions.UseCompatibleStateImageBehavior = False
        Me.lvTransactions.View = System.Windows.Forms.View.Details
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "Currency.currencysymbol"
        Me.OlvColumn9.AspectToStringFormat = ""
        Me.OlvColumn9.IsEditable = False
        Me.OlvColumn9.Text = "Currency"
        Me.OlvColumn9.Width = 58
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "PaymentMode"
        Me.OlvColumn5.Text = "Transaction"
        Me.OlvColumn5.Width = 119
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "transDate"
        Me.OlvColumn4.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn4.Text = "Date"
        Me.OlvColumn4.Width = 100
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "transNumber"
        Me.OlvColumn8.IsEditable = False
        Me.OlvColumn8.Text = "Ref. #"
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "AccountName"
        Me.OlvColumn7.IsEditable = False
        Me.OlvColumn7.Text = "Account"
        Me.OlvColumn7.Width = 200
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "transAmount"
        Me.OlvColumn10.Text = "Amount"
        Me.OlvColumn10.Width = 150
        '
        'txtSearchClient
        '
        Me.txtSearchClient.Location = New System.Drawing.Point(1, 11)
        Me.txtSearchClient.Name = "txtSearchClient"
        Me.txtSearchClient.Size = New System.Drawing.Size(246, 20)
        Me.txtSearchClient.TabIndex = 8
        '
        'UIVendorCenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 508)
        Me.Controls.Add(Me.txtSearchClient)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvVendorList)
        Me.Name = "UIVendorCenter"
        Me.Text = "Vendor Info"
        CType(Me.lvVendorList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel4.ResumeLayout(False)
        Me.KryptonPanel4.PerformLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.lvTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lvVendorList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonPanel4 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblEmail As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblAccountNo As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblPhone As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents lvTransactions As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmuBLTransactions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmuEnterAnExpense As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtSearchClient As System.Windows.Forms.TextBox
    Friend WithEvents lnkVendorAgeReport As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
End Class
