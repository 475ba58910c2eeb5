<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UINonInvoiceClients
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
        Me.lvAllClients = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuAddtoList = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvNotInInvoice = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuDelete = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        CType(Me.lvAllClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuAddtoList.SuspendLayout()
        CType(Me.lvNotInInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuDelete.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvAllClients
        '
        Me.lvAllClients.AllColumns.Add(Me.OlvColumn5)
        Me.lvAllClients.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvAllClients.CellEditUseWholeCell = False
        Me.lvAllClients.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn5})
        Me.lvAllClients.ContextMenuStrip = Me.cmuAddtoList
        Me.lvAllClients.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvAllClients.FullRowSelect = True
        Me.lvAllClients.GridLines = True
        Me.lvAllClients.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvAllClients.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvAllClients.Location = New System.Drawing.Point(2, 245)
        Me.lvAllClients.Name = "lvAllClients"
        Me.lvAllClients.ShowGroups = False
        Me.lvAllClients.Size = New System.Drawing.Size(291, 441)
        Me.lvAllClients.TabIndex = 230
        Me.lvAllClients.UseCompatibleStateImageBehavior = False
        Me.lvAllClients.View = System.Windows.Forms.View.Details
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "name"
        Me.OlvColumn5.IsEditable = False
        Me.OlvColumn5.Text = "Clientname"
        Me.OlvColumn5.Width = 250
        '
        'cmuAddtoList
        '
        Me.cmuAddtoList.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuAddtoList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToListToolStripMenuItem})
        Me.cmuAddtoList.Name = "cmuAddtoList"
        Me.cmuAddtoList.Size = New System.Drawing.Size(132, 26)
        '
        'AddToListToolStripMenuItem
        '
        Me.AddToListToolStripMenuItem.Name = "AddToListToolStripMenuItem"
        Me.AddToListToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.AddToListToolStripMenuItem.Text = "Add to List"
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(249, 4)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(18, 20)
        Me.KryptonLinkLabel1.TabIndex = 231
        Me.KryptonLinkLabel1.Values.Text = "R"
        '
        'lvNotInInvoice
        '
        Me.lvNotInInvoice.AllColumns.Add(Me.OlvColumn1)
        Me.lvNotInInvoice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvNotInInvoice.CellEditUseWholeCell = False
        Me.lvNotInInvoice.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1})
        Me.lvNotInInvoice.ContextMenuStrip = Me.cmuDelete
        Me.lvNotInInvoice.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvNotInInvoice.FullRowSelect = True
        Me.lvNotInInvoice.GridLines = True
        Me.lvNotInInvoice.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvNotInInvoice.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvNotInInvoice.Location = New System.Drawing.Point(2, 45)
        Me.lvNotInInvoice.Name = "lvNotInInvoice"
        Me.lvNotInInvoice.ShowGroups = False
        Me.lvNotInInvoice.Size = New System.Drawing.Size(291, 164)
        Me.lvNotInInvoice.TabIndex = 232
        Me.lvNotInInvoice.UseCompatibleStateImageBehavior = False
        Me.lvNotInInvoice.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "name"
        Me.OlvColumn1.IsEditable = False
        Me.OlvColumn1.Text = "Clientname"
        Me.OlvColumn1.Width = 250
        '
        'cmuDelete
        '
        Me.cmuDelete.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuDelete.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.cmuDelete.Name = "ContextMenuStrip1"
        Me.cmuDelete.Size = New System.Drawing.Size(158, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem1.Text = "Delete from List"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(2, 18)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(253, 23)
        Me.KryptonLabel1.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 233
        Me.KryptonLabel1.Values.Text = "CLIENTS NOT IN INVOICE LIST"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 215)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(115, 23)
        Me.KryptonLabel2.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 234
        Me.KryptonLabel2.Values.Text = "ALL CLIENTS"
        '
        'UINonInvoiceClients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(305, 684)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.lvNotInInvoice)
        Me.Controls.Add(Me.KryptonLinkLabel1)
        Me.Controls.Add(Me.lvAllClients)
        Me.Name = "UINonInvoiceClients"
        Me.Text = "UINonInvoiceClients"
        CType(Me.lvAllClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuAddtoList.ResumeLayout(False)
        CType(Me.lvNotInInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuDelete.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvAllClients As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents cmuAddtoList As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddToListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lvNotInInvoice As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents cmuDelete As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
