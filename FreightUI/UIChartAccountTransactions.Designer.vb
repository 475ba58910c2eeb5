<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIChartAccountTransactions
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
        Me.lvBLExpenses = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn134 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn127 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn128 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.lblAccountname = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonDockableNavigator1 = New ComponentFactory.Krypton.Docking.KryptonDockableNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lvTransDetails = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        CType(Me.lvBLExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonDockableNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonDockableNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.lvTransDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvBLExpenses
        '
        Me.lvBLExpenses.AllColumns.Add(Me.OlvColumn1)
        Me.lvBLExpenses.AllColumns.Add(Me.OlvColumn134)
        Me.lvBLExpenses.AllColumns.Add(Me.OlvColumn127)
        Me.lvBLExpenses.AllColumns.Add(Me.OlvColumn128)
        Me.lvBLExpenses.AllColumns.Add(Me.OlvColumn2)
        Me.lvBLExpenses.AllColumns.Add(Me.OlvColumn3)
        Me.lvBLExpenses.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBLExpenses.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvBLExpenses.CellEditUseWholeCell = False
        Me.lvBLExpenses.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn134, Me.OlvColumn127, Me.OlvColumn128, Me.OlvColumn2, Me.OlvColumn3})
        Me.lvBLExpenses.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBLExpenses.FullRowSelect = True
        Me.lvBLExpenses.GridLines = True
        Me.lvBLExpenses.HideSelection = False
        Me.lvBLExpenses.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvBLExpenses.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvBLExpenses.Location = New System.Drawing.Point(3, 3)
        Me.lvBLExpenses.Name = "lvBLExpenses"
        Me.lvBLExpenses.ShowGroups = False
        Me.lvBLExpenses.Size = New System.Drawing.Size(893, 346)
        Me.lvBLExpenses.TabIndex = 133
        Me.lvBLExpenses.UseAlternatingBackColors = True
        Me.lvBLExpenses.UseCellFormatEvents = True
        Me.lvBLExpenses.UseCompatibleStateImageBehavior = False
        Me.lvBLExpenses.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "AccountDate"
        Me.OlvColumn1.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn1.Text = "Date"
        Me.OlvColumn1.Width = 100
        '
        'OlvColumn134
        '
        Me.OlvColumn134.AspectName = "AccountDescription"
        Me.OlvColumn134.AspectToStringFormat = ""
        Me.OlvColumn134.Sortable = False
        Me.OlvColumn134.Text = "Description"
        Me.OlvColumn134.Width = 250
        '
        'OlvColumn127
        '
        Me.OlvColumn127.AspectName = "JoinedAccountName"
        Me.OlvColumn127.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn127.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn127.Sortable = False
        Me.OlvColumn127.Text = "Account"
        Me.OlvColumn127.Width = 200
        '
        'OlvColumn128
        '
        Me.OlvColumn128.AspectName = "DrBalance"
        Me.OlvColumn128.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn128.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn128.IsEditable = False
        Me.OlvColumn128.Sortable = False
        Me.OlvColumn128.Text = "Dr"
        Me.OlvColumn128.Width = 100
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "CrBalance"
        Me.OlvColumn2.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn2.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Sortable = False
        Me.OlvColumn2.Text = "Cr"
        Me.OlvColumn2.Width = 100
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "accountBalance"
        Me.OlvColumn3.Text = "Balance"
        Me.OlvColumn3.Width = 100
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpTo)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.lblAccountname)
        Me.KryptonPanel1.Location = New System.Drawing.Point(1, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(893, 42)
        Me.KryptonPanel1.TabIndex = 134
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(814, 10)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(76, 23)
        Me.btnRefresh.TabIndex = 145
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(669, 10)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpTo.TabIndex = 143
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(498, 10)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(136, 20)
        Me.dtpFrom.TabIndex = 144
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(640, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 15)
        Me.Label3.TabIndex = 140
        Me.Label3.Text = "To:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(453, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 15)
        Me.Label2.TabIndex = 141
        Me.Label2.Text = "From:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(245, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(294, 10)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(142, 21)
        Me.cboDate.TabIndex = 139
        '
        'lblAccountname
        '
        Me.lblAccountname.Location = New System.Drawing.Point(1, 9)
        Me.lblAccountname.Name = "lblAccountname"
        Me.lblAccountname.Size = New System.Drawing.Size(101, 19)
        Me.lblAccountname.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccountname.TabIndex = 138
        Me.lblAccountname.Values.Text = "KryptonLabel1"
        '
        'KryptonDockableNavigator1
        '
        Me.KryptonDockableNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonDockableNavigator1.Location = New System.Drawing.Point(1, 73)
        Me.KryptonDockableNavigator1.Name = "KryptonDockableNavigator1"
        Me.KryptonDockableNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2})
        Me.KryptonDockableNavigator1.SelectedIndex = 1
        Me.KryptonDockableNavigator1.Size = New System.Drawing.Size(893, 378)
        Me.KryptonDockableNavigator1.TabIndex = 135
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
        Me.KryptonPage1.Size = New System.Drawing.Size(891, 351)
        Me.KryptonPage1.Text = "Summary"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "66764023119F4CE32CBDC27AF9BCA518"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.lvTransDetails)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(891, 351)
        Me.KryptonPage2.Text = "Details"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "C813C464BD67405D36A20F8D72EF2276"
        '
        'lvTransDetails
        '
        Me.lvTransDetails.AllColumns.Add(Me.OlvColumn4)
        Me.lvTransDetails.AllColumns.Add(Me.OlvColumn5)
        Me.lvTransDetails.AllColumns.Add(Me.OlvColumn6)
        Me.lvTransDetails.AllColumns.Add(Me.OlvColumn7)
        Me.lvTransDetails.AllColumns.Add(Me.OlvColumn8)
        Me.lvTransDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvTransDetails.CellEditUseWholeCell = False
        Me.lvTransDetails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn8})
        Me.lvTransDetails.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvTransDetails.FullRowSelect = True
        Me.lvTransDetails.GridLines = True
        Me.lvTransDetails.HideSelection = False
        Me.lvTransDetails.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvTransDetails.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvTransDetails.Location = New System.Drawing.Point(-1, 2)
        Me.lvTransDetails.Name = "lvTransDetails"
        Me.lvTransDetails.ShowGroups = False
        Me.lvTransDetails.Size = New System.Drawing.Size(893, 346)
        Me.lvTransDetails.TabIndex = 134
        Me.lvTransDetails.UseAlternatingBackColors = True
        Me.lvTransDetails.UseCellFormatEvents = True
        Me.lvTransDetails.UseCompatibleStateImageBehavior = False
        Me.lvTransDetails.View = System.Windows.Forms.View.Details
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "AccountDate"
        Me.OlvColumn4.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn4.Text = "Date"
        Me.OlvColumn4.Width = 100
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "AccountDescription"
        Me.OlvColumn5.AspectToStringFormat = ""
        Me.OlvColumn5.Sortable = False
        Me.OlvColumn5.Text = "Description"
        Me.OlvColumn5.Width = 250
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "JoinedAccountName"
        Me.OlvColumn6.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn6.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn6.Sortable = False
        Me.OlvColumn6.Text = "Account"
        Me.OlvColumn6.Width = 200
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "DrBalance"
        Me.OlvColumn7.AspectToStringFormat = "{0:N}"
        Me.OlvColumn7.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn7.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn7.IsEditable = False
        Me.OlvColumn7.Sortable = False
        Me.OlvColumn7.Text = "Dr"
        Me.OlvColumn7.Width = 100
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "CrBalance"
        Me.OlvColumn8.AspectToStringFormat = "{0:N}"
        Me.OlvColumn8.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn8.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn8.IsEditable = False
        Me.OlvColumn8.Sortable = False
        Me.OlvColumn8.Text = "Cr"
        Me.OlvColumn8.Width = 100
        '
        'UIChartAccountTransactions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(894, 450)
        Me.Controls.Add(Me.KryptonDockableNavigator1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIChartAccountTransactions"
        Me.Text = "Chart Account Transactions"
        CType(Me.lvBLExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonDockableNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonDockableNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.lvTransDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvBLExpenses As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn134 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn127 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn128 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblAccountname As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonDockableNavigator1 As ComponentFactory.Krypton.Docking.KryptonDockableNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents lvTransDetails As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
End Class
