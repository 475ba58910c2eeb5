<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIConvertor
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
        Me.cboCurrFrom = New Stimulsoft.Controls.StiComboBox()
        Me.cboCurrTo = New Stimulsoft.Controls.StiComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtTo = New MaskedTextBox.MaskedTextBox()
        Me.txtFrom = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lnkRates = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'cboCurrFrom
        '
        Me.cboCurrFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrFrom.FormattingEnabled = True
        Me.cboCurrFrom.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrFrom.Location = New System.Drawing.Point(26, 12)
        Me.cboCurrFrom.Name = "cboCurrFrom"
        Me.cboCurrFrom.Size = New System.Drawing.Size(79, 21)
        Me.cboCurrFrom.TabIndex = 5
        Me.cboCurrFrom.Visible = False
        '
        'cboCurrTo
        '
        Me.cboCurrTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrTo.FormattingEnabled = True
        Me.cboCurrTo.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrTo.Location = New System.Drawing.Point(164, 41)
        Me.cboCurrTo.Name = "cboCurrTo"
        Me.cboCurrTo.Size = New System.Drawing.Size(73, 21)
        Me.cboCurrTo.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(26, 136)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'txtTo
        '
        Me.txtTo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTo.ForeColor = System.Drawing.Color.Black
        Me.txtTo.Location = New System.Drawing.Point(164, 95)
        Me.txtTo.Masked = MaskedTextBox.Mask.Number
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(138, 21)
        Me.txtTo.TabIndex = 42
        Me.txtTo.Text = "0"
        '
        'txtFrom
        '
        Me.txtFrom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrom.ForeColor = System.Drawing.Color.Black
        Me.txtFrom.Location = New System.Drawing.Point(26, 95)
        Me.txtFrom.Masked = MaskedTextBox.Mask.Number
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(118, 21)
        Me.txtFrom.TabIndex = 43
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 13)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Select Conversion Currency:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Amount to Convert:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(161, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Conversion:"
        '
        'lnkRates
        '
        Me.lnkRates.AutoSize = True
        Me.lnkRates.Location = New System.Drawing.Point(161, 141)
        Me.lnkRates.Name = "lnkRates"
        Me.lnkRates.Size = New System.Drawing.Size(86, 13)
        Me.lnkRates.TabIndex = 45
        Me.lnkRates.TabStop = True
        Me.lnkRates.Text = "Exchange Rates"
        '
        'UIConvertor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(314, 188)
        Me.Controls.Add(Me.lnkRates)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFrom)
        Me.Controls.Add(Me.txtTo)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cboCurrTo)
        Me.Controls.Add(Me.cboCurrFrom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIConvertor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Currency Convertor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboCurrFrom As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboCurrTo As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtTo As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtFrom As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lnkRates As System.Windows.Forms.LinkLabel
End Class
