<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UINewDebitNote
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
        Me.lvInvoices = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnDebitNote = New System.Windows.Forms.Button()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.lblCboClientName = New System.Windows.Forms.Label()
        Me.lblTotalAmount = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkBxSelectAll = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.SuspendLayout()
        '
        'lvInvoices
        '
        Me.lvInvoices.CheckBoxes = True
        Me.lvInvoices.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader3, Me.ColumnHeader5})
        Me.lvInvoices.GridLines = True
        Me.lvInvoices.Location = New System.Drawing.Point(0, 52)
        Me.lvInvoices.Name = "lvInvoices"
        Me.lvInvoices.Size = New System.Drawing.Size(751, 217)
        Me.lvInvoices.TabIndex = 0
        Me.lvInvoices.UseCompatibleStateImageBehavior = False
        Me.lvInvoices.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Invoice Number"
        Me.ColumnHeader1.Width = 125
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "InvoiceDate"
        Me.ColumnHeader2.Width = 118
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "client"
        Me.ColumnHeader4.Width = 239
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "BL"
        Me.ColumnHeader3.Width = 136
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Inv. Amount"
        Me.ColumnHeader5.Width = 117
        '
        'btnDebitNote
        '
        Me.btnDebitNote.Location = New System.Drawing.Point(3, 285)
        Me.btnDebitNote.Name = "btnDebitNote"
        Me.btnDebitNote.Size = New System.Drawing.Size(117, 35)
        Me.btnDebitNote.TabIndex = 1
        Me.btnDebitNote.Text = "Create Debit Note"
        Me.btnDebitNote.UseVisualStyleBackColor = True
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(101, 5)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(373, 21)
        Me.cboClient.TabIndex = 11
        '
        'lblCboClientName
        '
        Me.lblCboClientName.AutoSize = True
        Me.lblCboClientName.BackColor = System.Drawing.Color.Transparent
        Me.lblCboClientName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCboClientName.Location = New System.Drawing.Point(4, 7)
        Me.lblCboClientName.Name = "lblCboClientName"
        Me.lblCboClientName.Size = New System.Drawing.Size(88, 15)
        Me.lblCboClientName.TabIndex = 10
        Me.lblCboClientName.Text = "Choose Client:"
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.AutoSize = True
        Me.lblTotalAmount.Location = New System.Drawing.Point(624, 273)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Size = New System.Drawing.Size(13, 13)
        Me.lblTotalAmount.TabIndex = 12
        Me.lblTotalAmount.Text = "0"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "dd / MM / yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(589, 6)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(154, 20)
        Me.dtpDate.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(546, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Date:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(517, 272)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Debit Note Amount:"
        '
        'chkBxSelectAll
        '
        Me.chkBxSelectAll.Location = New System.Drawing.Point(101, 32)
        Me.chkBxSelectAll.Name = "chkBxSelectAll"
        Me.chkBxSelectAll.Size = New System.Drawing.Size(69, 19)
        Me.chkBxSelectAll.TabIndex = 16
        Me.chkBxSelectAll.Text = "Select All"
        Me.chkBxSelectAll.Values.ExtraText = ""
        Me.chkBxSelectAll.Values.Image = Nothing
        Me.chkBxSelectAll.Values.Text = "Select All"
        '
        'UINewDebitNote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(755, 342)
        Me.Controls.Add(Me.chkBxSelectAll)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.lblTotalAmount)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.lblCboClientName)
        Me.Controls.Add(Me.btnDebitNote)
        Me.Controls.Add(Me.lvInvoices)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UINewDebitNote"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Create Debit Note"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvInvoices As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnDebitNote As System.Windows.Forms.Button
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCboClientName As System.Windows.Forms.Label
    Friend WithEvents lblTotalAmount As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents dtpDate As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents chkBxSelectAll As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
End Class
