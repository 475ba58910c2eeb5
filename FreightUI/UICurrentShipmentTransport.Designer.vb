<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UICurrentShipmentTransport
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
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlHouseBL = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblHseBLNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDateEntered = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvCustomers = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.pnlHouseBL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHouseBL.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.pnlHouseBL)
        Me.KryptonPanel1.Location = New System.Drawing.Point(509, 1)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(152, 146)
        Me.KryptonPanel1.TabIndex = 84
        '
        'pnlHouseBL
        '
        Me.pnlHouseBL.Controls.Add(Me.KryptonLabel5)
        Me.pnlHouseBL.Controls.Add(Me.lblHseBLNo)
        Me.pnlHouseBL.Controls.Add(Me.KryptonLabel3)
        Me.pnlHouseBL.Controls.Add(Me.lblDateEntered)
        Me.pnlHouseBL.Location = New System.Drawing.Point(3, 6)
        Me.pnlHouseBL.Name = "pnlHouseBL"
        Me.pnlHouseBL.Size = New System.Drawing.Size(146, 100)
        Me.pnlHouseBL.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.pnlHouseBL.TabIndex = 13
        Me.pnlHouseBL.Visible = False
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(9, 51)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(97, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 12
        Me.KryptonLabel5.Values.Text = "Reference No.:"
        '
        'lblHseBLNo
        '
        Me.lblHseBLNo.Location = New System.Drawing.Point(10, 77)
        Me.lblHseBLNo.Name = "lblHseBLNo"
        Me.lblHseBLNo.Size = New System.Drawing.Size(17, 18)
        Me.lblHseBLNo.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHseBLNo.TabIndex = 12
        Me.lblHseBLNo.Values.Text = "d"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(10, 4)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(93, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 12
        Me.KryptonLabel3.Values.Text = "Date  Entered:"
        '
        'lblDateEntered
        '
        Me.lblDateEntered.Location = New System.Drawing.Point(11, 26)
        Me.lblDateEntered.Name = "lblDateEntered"
        Me.lblDateEntered.Size = New System.Drawing.Size(17, 18)
        Me.lblDateEntered.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateEntered.TabIndex = 12
        Me.lblDateEntered.Values.Text = "d"
        '
        'lvCustomers
        '
        Me.lvCustomers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader1})
        Me.lvCustomers.FullRowSelect = True
        Me.lvCustomers.GridLines = True
        Me.lvCustomers.Location = New System.Drawing.Point(1, 1)
        Me.lvCustomers.Name = "lvCustomers"
        Me.lvCustomers.Size = New System.Drawing.Size(502, 338)
        Me.lvCustomers.TabIndex = 83
        Me.lvCustomers.UseCompatibleStateImageBehavior = False
        Me.lvCustomers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Container Activity"
        Me.ColumnHeader5.Width = 233
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Reference"
        Me.ColumnHeader6.Width = 145
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Customer"
        Me.ColumnHeader1.Width = 115
        '
        'UICurrentShipmentTransport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 341)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvCustomers)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UICurrentShipmentTransport"
        Me.Text = "Current Shipment"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.pnlHouseBL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHouseBL.ResumeLayout(False)
        Me.pnlHouseBL.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlHouseBL As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblHseBLNo As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDateEntered As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvCustomers As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
End Class
