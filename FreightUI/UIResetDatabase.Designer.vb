<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIResetDatabase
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
        Me.btnPurge = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkbxClients = New System.Windows.Forms.CheckBox()
        Me.chkbxAccounting = New System.Windows.Forms.CheckBox()
        Me.chkbxShipment = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPurge
        '
        Me.btnPurge.Location = New System.Drawing.Point(27, 252)
        Me.btnPurge.Name = "btnPurge"
        Me.btnPurge.Size = New System.Drawing.Size(117, 47)
        Me.btnPurge.StateCommon.Content.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPurge.StateNormal.Content.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPurge.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPurge.TabIndex = 10
        Me.btnPurge.Values.Text = "Reset"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkbxClients)
        Me.GroupBox1.Controls.Add(Me.chkbxAccounting)
        Me.GroupBox1.Controls.Add(Me.chkbxShipment)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(387, 106)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select data to purge"
        '
        'chkbxClients
        '
        Me.chkbxClients.AutoSize = True
        Me.chkbxClients.Location = New System.Drawing.Point(6, 77)
        Me.chkbxClients.Name = "chkbxClients"
        Me.chkbxClients.Size = New System.Drawing.Size(57, 17)
        Me.chkbxClients.TabIndex = 0
        Me.chkbxClients.Text = "Clients"
        Me.chkbxClients.UseVisualStyleBackColor = True
        '
        'chkbxAccounting
        '
        Me.chkbxAccounting.AutoSize = True
        Me.chkbxAccounting.Location = New System.Drawing.Point(6, 52)
        Me.chkbxAccounting.Name = "chkbxAccounting"
        Me.chkbxAccounting.Size = New System.Drawing.Size(106, 17)
        Me.chkbxAccounting.TabIndex = 0
        Me.chkbxAccounting.Text = "Accounting Data"
        Me.chkbxAccounting.UseVisualStyleBackColor = True
        '
        'chkbxShipment
        '
        Me.chkbxShipment.AutoSize = True
        Me.chkbxShipment.Location = New System.Drawing.Point(6, 24)
        Me.chkbxShipment.Name = "chkbxShipment"
        Me.chkbxShipment.Size = New System.Drawing.Size(100, 17)
        Me.chkbxShipment.TabIndex = 0
        Me.chkbxShipment.Text = "Shipment data. "
        Me.chkbxShipment.UseVisualStyleBackColor = True
        '
        'UIResetDatabase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(504, 377)
        Me.Controls.Add(Me.btnPurge)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UIResetDatabase"
        Me.Text = "UIResetDatabase"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnPurge As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents chkbxClients As CheckBox
    Friend WithEvents chkbxAccounting As CheckBox
    Friend WithEvents chkbxShipment As CheckBox
End Class
