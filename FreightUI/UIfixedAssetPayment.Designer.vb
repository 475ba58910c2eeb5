<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIfixedAssetPayment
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
        Me.pnlBank = New System.Windows.Forms.Panel()
        Me.txtChequeNumber = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.pnlCashTransfer = New System.Windows.Forms.Panel()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtAmt = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlBank.SuspendLayout()
        Me.pnlCashTransfer.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBank
        '
        Me.pnlBank.Controls.Add(Me.txtChequeNumber)
        Me.pnlBank.Controls.Add(Me.cboCashBank)
        Me.pnlBank.Location = New System.Drawing.Point(143, 270)
        Me.pnlBank.Name = "pnlBank"
        Me.pnlBank.Size = New System.Drawing.Size(419, 38)
        Me.pnlBank.TabIndex = 167
        Me.pnlBank.Visible = False
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.Location = New System.Drawing.Point(214, 7)
        Me.txtChequeNumber.Masked = MaskedTextBox.Mask.None
        Me.txtChequeNumber.MaxLength = 100
        Me.txtChequeNumber.Name = "txtChequeNumber"
        Me.txtChequeNumber.Size = New System.Drawing.Size(155, 20)
        Me.txtChequeNumber.TabIndex = 161
        '
        'cboCashBank
        '
        Me.cboCashBank.DisplayMember = "Cash"
        Me.cboCashBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashBank.FormattingEnabled = True
        Me.cboCashBank.Location = New System.Drawing.Point(12, 6)
        Me.cboCashBank.Name = "cboCashBank"
        Me.cboCashBank.Size = New System.Drawing.Size(191, 21)
        Me.cboCashBank.TabIndex = 53
        Me.cboCashBank.Visible = False
        '
        'pnlCashTransfer
        '
        Me.pnlCashTransfer.Controls.Add(Me.cboCashTransfer)
        Me.pnlCashTransfer.Controls.Add(Me.KryptonLabel1)
        Me.pnlCashTransfer.Location = New System.Drawing.Point(12, 236)
        Me.pnlCashTransfer.Name = "pnlCashTransfer"
        Me.pnlCashTransfer.Size = New System.Drawing.Size(656, 30)
        Me.pnlCashTransfer.TabIndex = 168
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(143, 7)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(407, 21)
        Me.cboCashTransfer.TabIndex = 47
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(4, 7)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(136, 20)
        Me.KryptonLabel1.TabIndex = 52
        Me.KryptonLabel1.Values.Text = "Cash Transfer (Cr. A/C):"
        '
        'txtAmt
        '
        Me.txtAmt.Location = New System.Drawing.Point(155, 196)
        Me.txtAmt.Masked = MaskedTextBox.Mask.Amount
        Me.txtAmt.Name = "txtAmt"
        Me.txtAmt.Size = New System.Drawing.Size(120, 20)
        Me.txtAmt.TabIndex = 170
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(105, 197)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 15)
        Me.Label1.TabIndex = 169
        Me.Label1.Text = "Value:"
        '
        'UIfixedAssetPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(865, 386)
        Me.Controls.Add(Me.txtAmt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pnlBank)
        Me.Controls.Add(Me.pnlCashTransfer)
        Me.Name = "UIfixedAssetPayment"
        Me.Text = "UIfixedAssetPayment"
        Me.pnlBank.ResumeLayout(False)
        Me.pnlBank.PerformLayout()
        Me.pnlCashTransfer.ResumeLayout(False)
        Me.pnlCashTransfer.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlBank As Panel
    Friend WithEvents txtChequeNumber As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlCashTransfer As Panel
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtAmt As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As Label
End Class
