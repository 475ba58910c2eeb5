<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIMergeClients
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
        Me.lvKeep = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvMerge = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.cboAlphabets = New Stimulsoft.Controls.StiComboBox()
        Me.lvKeepClient = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        CType(Me.lvKeepClient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvKeep
        '
        Me.lvKeep.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvKeep.CheckBoxes = True
        Me.lvKeep.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader3})
        Me.lvKeep.GridLines = True
        Me.lvKeep.Location = New System.Drawing.Point(12, 451)
        Me.lvKeep.Name = "lvKeep"
        Me.lvKeep.Size = New System.Drawing.Size(289, 58)
        Me.lvKeep.TabIndex = 0
        Me.lvKeep.UseCompatibleStateImageBehavior = False
        Me.lvKeep.View = System.Windows.Forms.View.Details
        Me.lvKeep.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Client Detail to Keep"
        Me.ColumnHeader1.Width = 389
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "TIN"
        Me.ColumnHeader3.Width = 100
        '
        'lvMerge
        '
        Me.lvMerge.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvMerge.CheckBoxes = True
        Me.lvMerge.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.lvMerge.GridLines = True
        Me.lvMerge.Location = New System.Drawing.Point(528, 49)
        Me.lvMerge.Name = "lvMerge"
        Me.lvMerge.Size = New System.Drawing.Size(454, 396)
        Me.lvMerge.TabIndex = 1
        Me.lvMerge.UseCompatibleStateImageBehavior = False
        Me.lvMerge.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Client Detail to Merge & Delete"
        Me.ColumnHeader2.Width = 448
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(422, 451)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 36)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "Merge"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 12)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(44, 13)
        Me.LinkLabel1.TabIndex = 54
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Refresh"
        '
        'cboAlphabets
        '
        Me.cboAlphabets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAlphabets.FormattingEnabled = True
        Me.cboAlphabets.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.cboAlphabets.Location = New System.Drawing.Point(86, 9)
        Me.cboAlphabets.Name = "cboAlphabets"
        Me.cboAlphabets.Size = New System.Drawing.Size(62, 21)
        Me.cboAlphabets.Sorted = True
        Me.cboAlphabets.TabIndex = 108
        Me.cboAlphabets.Visible = False
        '
        'lvKeepClient
        '
        Me.lvKeepClient.AllColumns.Add(Me.OlvColumn2)
        Me.lvKeepClient.AllColumns.Add(Me.OlvColumn1)
        Me.lvKeepClient.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvKeepClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvKeepClient.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvKeepClient.CellEditUseWholeCell = False
        Me.lvKeepClient.CheckBoxes = True
        Me.lvKeepClient.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn1})
        Me.lvKeepClient.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvKeepClient.FullRowSelect = True
        Me.lvKeepClient.GridLines = True
        Me.lvKeepClient.HideSelection = False
        Me.lvKeepClient.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvKeepClient.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvKeepClient.Location = New System.Drawing.Point(12, 49)
        Me.lvKeepClient.Name = "lvKeepClient"
        Me.lvKeepClient.ShowGroups = False
        Me.lvKeepClient.Size = New System.Drawing.Size(499, 385)
        Me.lvKeepClient.TabIndex = 136
        Me.lvKeepClient.UseCellFormatEvents = True
        Me.lvKeepClient.UseCompatibleStateImageBehavior = False
        Me.lvKeepClient.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "name"
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "Client Detail to Keep"
        Me.OlvColumn2.Width = 384
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "TIN"
        Me.OlvColumn1.AspectToStringFormat = ""
        Me.OlvColumn1.Text = "TIN"
        Me.OlvColumn1.Width = 100
        '
        'UIMergeClients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 499)
        Me.Controls.Add(Me.lvKeepClient)
        Me.Controls.Add(Me.cboAlphabets)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lvMerge)
        Me.Controls.Add(Me.lvKeep)
        Me.Name = "UIMergeClients"
        Me.Text = "Merge Clients"
        CType(Me.lvKeepClient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lvKeep As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents lvMerge As ListView
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents Button1 As Button
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents cboAlphabets As Stimulsoft.Controls.StiComboBox
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents lvKeepClient As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
End Class
