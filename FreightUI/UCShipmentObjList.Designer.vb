<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCShipmentObjList
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.lvMDA = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        CType(Me.lvMDA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvMDA
        '
        Me.lvMDA.AllColumns.Add(Me.OlvColumn9)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn10)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn11)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn12)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn13)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn14)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn15)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn16)
        Me.lvMDA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvMDA.CellEditUseWholeCell = False
        Me.lvMDA.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn9, Me.OlvColumn10, Me.OlvColumn11, Me.OlvColumn12, Me.OlvColumn13, Me.OlvColumn14, Me.OlvColumn15, Me.OlvColumn16})
        Me.lvMDA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvMDA.FullRowSelect = True
        Me.lvMDA.GridLines = True
        Me.lvMDA.HideSelection = False
        Me.lvMDA.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvMDA.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvMDA.Location = New System.Drawing.Point(1, 3)
        Me.lvMDA.Name = "lvMDA"
        Me.lvMDA.ShowGroups = False
        Me.lvMDA.Size = New System.Drawing.Size(1035, 376)
        Me.lvMDA.TabIndex = 128
        Me.lvMDA.UseCompatibleStateImageBehavior = False
        Me.lvMDA.View = System.Windows.Forms.View.Details
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn9.Text = "Bill of Lading"
        Me.OlvColumn9.Width = 138
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "client.name"
        Me.OlvColumn10.Text = "Client"
        Me.OlvColumn10.Width = 218
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "client.phone"
        Me.OlvColumn11.Text = "Contact No."
        Me.OlvColumn11.Width = 83
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "ClientPackage"
        Me.OlvColumn12.Text = "Package"
        Me.OlvColumn12.Width = 151
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "norrarix.oceanmaster.noofunits"
        Me.OlvColumn13.Text = "No. of Units"
        Me.OlvColumn13.Width = 116
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn14.Text = "Shipping Line"
        Me.OlvColumn14.Width = 140
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "norrarix.oceanmaster.dischargeterminal.name"
        Me.OlvColumn15.Text = "Terminal"
        Me.OlvColumn15.Width = 84
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn16.Text = "E.T.A"
        Me.OlvColumn16.Width = 94
        '
        'UCShipmentObjList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.lvMDA)
        Me.Name = "UCShipmentObjList"
        Me.Size = New System.Drawing.Size(1041, 382)
        CType(Me.lvMDA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvMDA As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn14 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn

End Class
