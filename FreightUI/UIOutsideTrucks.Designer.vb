<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIOutsideTrucks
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
        Me.chkbxShowOnDoc = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnSave = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtRegNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lvTrucks = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cboOwner = New Stimulsoft.Controls.StiComboBox()
        Me.btnDelete = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkLoadTrucks = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkCancel = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.SuspendLayout()
        '
        'chkbxShowOnDoc
        '
        Me.chkbxShowOnDoc.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxShowOnDoc.Location = New System.Drawing.Point(104, 101)
        Me.chkbxShowOnDoc.Name = "chkbxShowOnDoc"
        Me.chkbxShowOnDoc.Size = New System.Drawing.Size(57, 20)
        Me.chkbxShowOnDoc.TabIndex = 11
        Me.chkbxShowOnDoc.Text = "In Use"
        Me.chkbxShowOnDoc.Values.Text = "In Use"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(104, 136)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(104, 24)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Values.Text = "&Save"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(53, 54)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel3.TabIndex = 15
        Me.KryptonLabel3.Values.Text = "Owner:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(5, 12)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(93, 20)
        Me.KryptonLabel1.TabIndex = 13
        Me.KryptonLabel1.Values.Text = "Truck Reg. No.:"
        '
        'txtRegNo
        '
        Me.txtRegNo.Location = New System.Drawing.Point(104, 12)
        Me.txtRegNo.Name = "txtRegNo"
        Me.txtRegNo.Size = New System.Drawing.Size(244, 20)
        Me.txtRegNo.TabIndex = 8
        '
        'lvTrucks
        '
        Me.lvTrucks.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvTrucks.FullRowSelect = True
        Me.lvTrucks.GridLines = True
        Me.lvTrucks.HideSelection = False
        Me.lvTrucks.Location = New System.Drawing.Point(354, 12)
        Me.lvTrucks.Name = "lvTrucks"
        Me.lvTrucks.Size = New System.Drawing.Size(427, 463)
        Me.lvTrucks.TabIndex = 16
        Me.lvTrucks.UseCompatibleStateImageBehavior = False
        Me.lvTrucks.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Reg. Number"
        Me.ColumnHeader1.Width = 109
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Owner"
        Me.ColumnHeader2.Width = 261
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "In Use"
        Me.ColumnHeader3.Width = 48
        '
        'cboOwner
        '
        Me.cboOwner.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOwner.FormattingEnabled = True
        Me.cboOwner.Location = New System.Drawing.Point(104, 54)
        Me.cboOwner.Name = "cboOwner"
        Me.cboOwner.Size = New System.Drawing.Size(244, 21)
        Me.cboOwner.TabIndex = 123
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(244, 136)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(104, 24)
        Me.btnDelete.TabIndex = 124
        Me.btnDelete.Values.Text = "&Delete"
        '
        'lnkLoadTrucks
        '
        Me.lnkLoadTrucks.Location = New System.Drawing.Point(104, 201)
        Me.lnkLoadTrucks.Name = "lnkLoadTrucks"
        Me.lnkLoadTrucks.Size = New System.Drawing.Size(75, 20)
        Me.lnkLoadTrucks.TabIndex = 125
        Me.lnkLoadTrucks.Values.Text = "Load Trucks"
        '
        'lnkCancel
        '
        Me.lnkCancel.Location = New System.Drawing.Point(265, 201)
        Me.lnkCancel.Name = "lnkCancel"
        Me.lnkCancel.Size = New System.Drawing.Size(47, 20)
        Me.lnkCancel.TabIndex = 126
        Me.lnkCancel.Values.Text = "Cancel"
        '
        'UIOutsideTrucks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 487)
        Me.Controls.Add(Me.lnkCancel)
        Me.Controls.Add(Me.lnkLoadTrucks)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.cboOwner)
        Me.Controls.Add(Me.lvTrucks)
        Me.Controls.Add(Me.chkbxShowOnDoc)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.KryptonLabel3)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.txtRegNo)
        Me.Name = "UIOutsideTrucks"
        Me.Text = "UIOutsideTrucks"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkbxShowOnDoc As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents btnSave As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtRegNo As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents lvTrucks As System.Windows.Forms.ListView
    Friend WithEvents cboOwner As Stimulsoft.Controls.StiComboBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnDelete As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lnkLoadTrucks As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lnkCancel As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
End Class
