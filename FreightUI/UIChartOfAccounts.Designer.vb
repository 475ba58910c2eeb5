<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIChartOfAccounts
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
        Me.lvAccounts = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn59 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn60 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn64 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnNewAccount = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.AccountTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.lvAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvAccounts
        '
        Me.lvAccounts.AllColumns.Add(Me.OlvColumn59)
        Me.lvAccounts.AllColumns.Add(Me.OlvColumn60)
        Me.lvAccounts.AllColumns.Add(Me.OlvColumn64)
        Me.lvAccounts.AllColumns.Add(Me.OlvColumn4)
        Me.lvAccounts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAccounts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvAccounts.CellEditUseWholeCell = False
        Me.lvAccounts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn59, Me.OlvColumn60, Me.OlvColumn64, Me.OlvColumn4})
        Me.lvAccounts.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvAccounts.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvAccounts.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvAccounts.ForeColor = System.Drawing.Color.DimGray
        Me.lvAccounts.FullRowSelect = True
        Me.lvAccounts.GridLines = True
        Me.lvAccounts.HideSelection = False
        Me.lvAccounts.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvAccounts.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvAccounts.Location = New System.Drawing.Point(0, 57)
        Me.lvAccounts.MultiSelect = False
        Me.lvAccounts.Name = "lvAccounts"
        Me.lvAccounts.RowHeight = 20
        Me.lvAccounts.ShowGroups = False
        Me.lvAccounts.Size = New System.Drawing.Size(897, 442)
        Me.lvAccounts.TabIndex = 136
        Me.lvAccounts.UseCompatibleStateImageBehavior = False
        Me.lvAccounts.View = System.Windows.Forms.View.Details
        '
        'OlvColumn59
        '
        Me.OlvColumn59.AspectName = "AccountNumber"
        Me.OlvColumn59.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OlvColumn59.IsEditable = False
        Me.OlvColumn59.Text = "NUMBER"
        Me.OlvColumn59.Width = 100
        '
        'OlvColumn60
        '
        Me.OlvColumn60.AspectName = "accountName"
        Me.OlvColumn60.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OlvColumn60.IsEditable = False
        Me.OlvColumn60.Text = "NAME"
        Me.OlvColumn60.Width = 350
        '
        'OlvColumn64
        '
        Me.OlvColumn64.AspectName = "accountType"
        Me.OlvColumn64.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn64.IsEditable = False
        Me.OlvColumn64.Text = "TYPE"
        Me.OlvColumn64.Width = 150
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "accountBalance"
        Me.OlvColumn4.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OlvColumn4.HeaderTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OlvColumn4.IsEditable = False
        Me.OlvColumn4.Text = "BALANCE"
        Me.OlvColumn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OlvColumn4.Width = 100
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountTransactionsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(188, 48)
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.cboCurrency)
        Me.KryptonPanel1.Controls.Add(Me.Label21)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton2)
        Me.KryptonPanel1.Controls.Add(Me.btnNewAccount)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(897, 55)
        Me.KryptonPanel1.TabIndex = 137
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(232, 12)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboCurrency.TabIndex = 76
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(159, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 15)
        Me.Label21.TabIndex = 77
        Me.Label21.Text = "Currency:"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(12, 6)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(125, 39)
        Me.KryptonButton2.TabIndex = 1
        Me.KryptonButton2.Values.Text = "Report"
        '
        'btnNewAccount
        '
        Me.btnNewAccount.Location = New System.Drawing.Point(760, 7)
        Me.btnNewAccount.Name = "btnNewAccount"
        Me.btnNewAccount.Size = New System.Drawing.Size(125, 39)
        Me.btnNewAccount.StateNormal.Back.Color1 = System.Drawing.Color.RoyalBlue
        Me.btnNewAccount.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnNewAccount.StateNormal.Border.Rounding = 15
        Me.btnNewAccount.StateNormal.Border.Width = 1
        Me.btnNewAccount.TabIndex = 0
        Me.btnNewAccount.Values.Text = "New Account"
        '
        'AccountTransactionsToolStripMenuItem
        '
        Me.AccountTransactionsToolStripMenuItem.Name = "AccountTransactionsToolStripMenuItem"
        Me.AccountTransactionsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AccountTransactionsToolStripMenuItem.Text = "Account Transactions"
        '
        'UIChartOfAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(897, 501)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvAccounts)
        Me.Name = "UIChartOfAccounts"
        Me.Text = "Chart Of Accounts"
        CType(Me.lvAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lvAccounts As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn59 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn60 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn64 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnNewAccount As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AccountTransactionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
