Imports System.Windows.Forms
Imports BrightIdeasSoftware

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UICurrentShipment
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
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblJobNumber = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblHseBLNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDateEntered = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvCurCustomers = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.pnlHouseBL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHouseBL.SuspendLayout()
        CType(Me.lvCurCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.pnlHouseBL)
        Me.KryptonPanel1.Location = New System.Drawing.Point(1, 567)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(661, 63)
        Me.KryptonPanel1.TabIndex = 84
        '
        'pnlHouseBL
        '
        Me.pnlHouseBL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHouseBL.Controls.Add(Me.KryptonLabel1)
        Me.pnlHouseBL.Controls.Add(Me.lblJobNumber)
        Me.pnlHouseBL.Controls.Add(Me.KryptonLabel5)
        Me.pnlHouseBL.Controls.Add(Me.lblHseBLNo)
        Me.pnlHouseBL.Controls.Add(Me.KryptonLabel3)
        Me.pnlHouseBL.Controls.Add(Me.lblDateEntered)
        Me.pnlHouseBL.Location = New System.Drawing.Point(3, 6)
        Me.pnlHouseBL.Name = "pnlHouseBL"
        Me.pnlHouseBL.Size = New System.Drawing.Size(655, 47)
        Me.pnlHouseBL.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.pnlHouseBL.TabIndex = 13
        Me.pnlHouseBL.Visible = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(194, 4)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(107, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 14
        Me.KryptonLabel1.Values.Text = "Job Number No.:"
        '
        'lblJobNumber
        '
        Me.lblJobNumber.Location = New System.Drawing.Point(195, 26)
        Me.lblJobNumber.Name = "lblJobNumber"
        Me.lblJobNumber.Size = New System.Drawing.Size(17, 18)
        Me.lblJobNumber.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJobNumber.TabIndex = 13
        Me.lblJobNumber.Values.Text = "d"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(338, 4)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(94, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 12
        Me.KryptonLabel5.Values.Text = "House BL No.:"
        '
        'lblHseBLNo
        '
        Me.lblHseBLNo.Location = New System.Drawing.Point(339, 25)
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
        Me.KryptonLabel3.Size = New System.Drawing.Size(109, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 12
        Me.KryptonLabel3.Values.Text = "Date BL Entered:"
        '
        'lblDateEntered
        '
        Me.lblDateEntered.Location = New System.Drawing.Point(11, 23)
        Me.lblDateEntered.Name = "lblDateEntered"
        Me.lblDateEntered.Size = New System.Drawing.Size(17, 18)
        Me.lblDateEntered.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateEntered.TabIndex = 12
        Me.lblDateEntered.Values.Text = "d"
        '
        'lvCurCustomers
        '
        Me.lvCurCustomers.AllColumns.Add(Me.OlvColumn1)
        Me.lvCurCustomers.AllColumns.Add(Me.OlvColumn2)
        Me.lvCurCustomers.AllColumns.Add(Me.OlvColumn3)
        Me.lvCurCustomers.CellEditUseWholeCell = False
        Me.lvCurCustomers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn3})
        Me.lvCurCustomers.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvCurCustomers.FullRowSelect = True
        Me.lvCurCustomers.GridLines = True
        Me.lvCurCustomers.HideSelection = False
        Me.lvCurCustomers.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvCurCustomers.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvCurCustomers.Location = New System.Drawing.Point(1, 2)
        Me.lvCurCustomers.Name = "lvCurCustomers"
        Me.lvCurCustomers.ShowGroups = False
        Me.lvCurCustomers.Size = New System.Drawing.Size(699, 559)
        Me.lvCurCustomers.TabIndex = 85
        Me.lvCurCustomers.UseCompatibleStateImageBehavior = False
        Me.lvCurCustomers.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "consignee.name"
        Me.OlvColumn1.Text = "Consignee"
        Me.OlvColumn1.Width = 279
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "oceanmaster.billoflading"
        Me.OlvColumn2.Text = "M. BL"
        Me.OlvColumn2.Width = 196
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "billoflading"
        Me.OlvColumn3.Text = "H. BL"
        Me.OlvColumn3.Width = 196
        '
        'UICurrentShipment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(712, 632)
        Me.Controls.Add(Me.lvCurCustomers)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UICurrentShipment"
        Me.Text = "Current Shipment"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.pnlHouseBL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHouseBL.ResumeLayout(False)
        Me.pnlHouseBL.PerformLayout()
        CType(Me.lvCurCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlHouseBL As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblHseBLNo As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDateEntered As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblJobNumber As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvCurCustomers As ObjectListView
    Friend WithEvents OlvColumn1 As OLVColumn
    Friend WithEvents OlvColumn2 As OLVColumn
    Friend WithEvents OlvColumn3 As OLVColumn
End Class
