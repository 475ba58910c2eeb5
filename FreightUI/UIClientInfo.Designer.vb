Imports BrightIdeasSoftware
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIClientInfo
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
        Me.lvClientList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonPanel4 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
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
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lvNewBL = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn134 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn127 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn128 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn131 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn132 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn135 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn138 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmuBLTransactions = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuEnterAnExpense = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lvTransactions = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn9 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn8 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn6 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn10 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn7 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn11 = New BrightIdeasSoftware.OLVColumn()
        Me.cmnuTransactions = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TransactionInvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtSearchClient = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.lvClientList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.lvNewBL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.lvTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmnuTransactions.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvClientList
        '
        Me.lvClientList.AllColumns.Add(Me.OlvColumn2)
        Me.lvClientList.AllColumns.Add(Me.OlvColumn3)
        Me.lvClientList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvClientList.CellEditUseWholeCell = False
        Me.lvClientList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn3})
        Me.lvClientList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClientList.FullRowSelect = True
        Me.lvClientList.GridLines = True
        Me.lvClientList.HideSelection = False
        Me.lvClientList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClientList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClientList.Location = New System.Drawing.Point(1, 37)
        Me.lvClientList.MultiSelect = False
        Me.lvClientList.Name = "lvClientList"
        Me.lvClientList.ShowGroups = False
        Me.lvClientList.Size = New System.Drawing.Size(246, 462)
        Me.lvClientList.SortGroupItemsByPrimaryColumn = False
        Me.lvClientList.TabIndex = 126
        Me.lvClientList.UseCompatibleStateImageBehavior = False
        Me.lvClientList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "name"
        Me.OlvColumn2.Text = "Client Name"
        Me.OlvColumn2.Width = 120
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "phone"
        Me.OlvColumn3.Text = "Phone"
        Me.OlvColumn3.Width = 109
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
        Me.KryptonPanel4.Location = New System.Drawing.Point(531, 32)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.Size = New System.Drawing.Size(185, 109)
        Me.KryptonPanel4.TabIndex = 3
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
        Me.KryptonPanel3.StateCommon.Color1 = System.Drawing.Color.White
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
        Me.lblName.Size = New System.Drawing.Size(15, 19)
        Me.lblName.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.TabIndex = 1
        Me.lblName.Values.Text = "."
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(40, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(52, 19)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.KryptonHeader1.Values.Heading = "Customer Information"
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
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(718, 356)
        Me.KryptonNavigator1.TabIndex = 0
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.lvNewBL)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(716, 329)
        Me.KryptonPage1.Text = "Active Customer BLs (Not Paid Fully)"
        Me.KryptonPage1.ToolTipTitle = "Active Customer BLs (Not Paid Fully)"
        Me.KryptonPage1.UniqueName = "680CA6B4101545493AAB2E6343D721BE"
        '
        'lvNewBL
        '
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn134)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn127)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn128)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn131)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn132)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn135)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn138)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn1)
        Me.lvNewBL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvNewBL.CellEditUseWholeCell = False
        Me.lvNewBL.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn134, Me.OlvColumn127, Me.OlvColumn128, Me.OlvColumn131, Me.OlvColumn132, Me.OlvColumn135, Me.OlvColumn138, Me.OlvColumn1})
        Me.lvNewBL.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvNewBL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvNewBL.FullRowSelect = True
        Me.lvNewBL.GridLines = True
        Me.lvNewBL.HideSelection = False
        Me.lvNewBL.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvNewBL.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvNewBL.Location = New System.Drawing.Point(4, 0)
        Me.lvNewBL.Name = "lvNewBL"
        Me.lvNewBL.ShowGroups = False
        Me.lvNewBL.Size = New System.Drawing.Size(711, 326)
        Me.lvNewBL.TabIndex = 131
        Me.lvNewBL.UseCompatibleStateImageBehavior = False
        Me.lvNewBL.View = System.Windows.Forms.View.Details
        '
        'OlvColumn134
        '
        Me.OlvColumn134.AspectName = "norrarix.DateDocReceived"
        Me.OlvColumn134.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn134.Text = "Date Received"
        Me.OlvColumn134.Width = 100
        '
        'OlvColumn127
        '
        Me.OlvColumn127.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn127.Text = "Bill of Lading"
        Me.OlvColumn127.Width = 119
        '
        'OlvColumn128
        '
        Me.OlvColumn128.AspectName = "norrarix.container_status"
        Me.OlvColumn128.Text = "Job"
        Me.OlvColumn128.Width = 111
        '
        'OlvColumn131
        '
        Me.OlvColumn131.AspectName = "ClientPackage"
        Me.OlvColumn131.IsEditable = False
        Me.OlvColumn131.Text = "Package"
        Me.OlvColumn131.Width = 151
        '
        'OlvColumn132
        '
        Me.OlvColumn132.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn132.IsEditable = False
        Me.OlvColumn132.Text = "Containers"
        Me.OlvColumn132.Width = 116
        '
        'OlvColumn135
        '
        Me.OlvColumn135.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn135.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn135.IsEditable = False
        Me.OlvColumn135.Text = "E.T.A"
        Me.OlvColumn135.Width = 94
        '
        'OlvColumn138
        '
        Me.OlvColumn138.AspectName = "norrarix.NewBLDelayDays"
        Me.OlvColumn138.Text = "Days"
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn1.Text = "Status"
        Me.OlvColumn1.Width = 200
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmuBLTransactions, Me.cmuEnterAnExpense})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(261, 48)
        '
        'cmuBLTransactions
        '
        Me.cmuBLTransactions.Name = "cmuBLTransactions"
        Me.cmuBLTransactions.Size = New System.Drawing.Size(260, 22)
        Me.cmuBLTransactions.Text = "BL Transactions (Expense / Income)"
        '
        'cmuEnterAnExpense
        '
        Me.cmuEnterAnExpense.Name = "cmuEnterAnExpense"
        Me.cmuEnterAnExpense.Size = New System.Drawing.Size(260, 22)
        Me.cmuEnterAnExpense.Text = "Enter an Expense"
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
        Me.KryptonPage2.Text = "Customer Transactions"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "ADA68DE7341648781FBCDFF23AC36AC0"
        '
        'lvTransactions
        '
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn9)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn4)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn8)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn5)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn6)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn10)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn7)
        Me.lvTransactions.AllColumns.Add(Me.OlvColumn11)
        Me.lvTransactions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTransactions.CellEditUseWholeCell = False
        Me.lvTransactions.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn9, Me.OlvColumn4, Me.OlvColumn8, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn10, Me.OlvColumn7, Me.OlvColumn11})
        Me.lvTransactions.ContextMenuStrip = Me.cmnuTransactions
        Me.lvTransactions.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvTransactions.FullRowSelect = True
        Me.lvTransactions.GridLines = True
        Me.lvTransactions.HideSelection = False
        Me.lvTransactions.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvTransactions.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvTransactions.Location = New System.Drawing.Point(3, 1)
        Me.lvTransactions.Name = "lvTransactions"
        Me.lvTransactions.ShowGroups = False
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
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "datepaid"
        Me.OlvColumn4.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn4.Text = "Date"
        Me.OlvColumn4.Width = 100
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "Receiptnumber"
        Me.OlvColumn8.IsEditable = False
        Me.OlvColumn8.Text = "Ref. #"
        Me.OlvColumn8.Width = 116
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "Transype"
        Me.OlvColumn5.Text = "Transaction"
        Me.OlvColumn5.Width = 119
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "Notes"
        Me.OlvColumn6.Text = "Description"
        Me.OlvColumn6.Width = 200
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "amountpaid"
        Me.OlvColumn10.AspectToStringFormat = "{0:N}"
        Me.OlvColumn10.Text = "Amount"
        Me.OlvColumn10.Width = 100
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "House.billoflading"
        Me.OlvColumn7.IsEditable = False
        Me.OlvColumn7.Text = "BL"
        Me.OlvColumn7.Width = 151
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "userdetail.name"
        Me.OlvColumn11.Text = "Staff"
        Me.OlvColumn11.Width = 200
        '
        'cmnuTransactions
        '
        Me.cmnuTransactions.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmnuTransactions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransactionInvoicesToolStripMenuItem})
        Me.cmnuTransactions.Name = "cmnuTransactions"
        Me.cmnuTransactions.Size = New System.Drawing.Size(181, 26)
        '
        'TransactionInvoicesToolStripMenuItem
        '
        Me.TransactionInvoicesToolStripMenuItem.Name = "TransactionInvoicesToolStripMenuItem"
        Me.TransactionInvoicesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TransactionInvoicesToolStripMenuItem.Text = "Transaction Invoices"
        '
        'txtSearchClient
        '
        Me.txtSearchClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearchClient.Location = New System.Drawing.Point(88, 11)
        Me.txtSearchClient.Name = "txtSearchClient"
        Me.txtSearchClient.Size = New System.Drawing.Size(159, 20)
        Me.txtSearchClient.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 129
        Me.Label1.Text = "Search Client:"
        '
        'UIClientInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(973, 508)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSearchClient)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvClientList)
        Me.Name = "UIClientInfo"
        Me.Text = "Client Information Center"
        CType(Me.lvClientList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.lvNewBL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.lvTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmnuTransactions.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvClientList As ObjectListView
    Friend WithEvents OlvColumn2 As OLVColumn
    Friend WithEvents OlvColumn3 As OLVColumn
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
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents lvNewBL As ObjectListView
    Friend WithEvents OlvColumn127 As OLVColumn
    Friend WithEvents OlvColumn128 As OLVColumn
    Friend WithEvents OlvColumn131 As OLVColumn
    Friend WithEvents OlvColumn132 As OLVColumn
    Friend WithEvents OlvColumn135 As OLVColumn
    Friend WithEvents OlvColumn134 As OLVColumn
    Friend WithEvents OlvColumn138 As OLVColumn
    Friend WithEvents OlvColumn1 As OLVColumn
    Friend WithEvents lvTransactions As ObjectListView
    Friend WithEvents OlvColumn9 As OLVColumn
    Friend WithEvents OlvColumn4 As OLVColumn
    Friend WithEvents OlvColumn8 As OLVColumn
    Friend WithEvents OlvColumn5 As OLVColumn
    Friend WithEvents OlvColumn6 As OLVColumn
    Friend WithEvents OlvColumn10 As OLVColumn
    Friend WithEvents OlvColumn7 As OLVColumn
    Friend WithEvents OlvColumn11 As OLVColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents cmuBLTransactions As ToolStripMenuItem
    Friend WithEvents cmuEnterAnExpense As ToolStripMenuItem
    Friend WithEvents txtSearchClient As TextBox
    Friend WithEvents cmnuTransactions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TransactionInvoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
