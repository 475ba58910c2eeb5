<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIGeneralLedger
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
        Me.lnkBankStatement = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.rbGeneralLedger = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbBankJournal = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.btnTransaction = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnReport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.lvLedger = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.pnlEdit = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblBankName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDate = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        Me.txtAmt = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDescription = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.txtReceiptNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnEdit = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnDelete = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnCancel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        CType(Me.KryptonPanel1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel1.SuspendLayout
        CType(Me.pnlEdit,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlEdit.SuspendLayout
        CType(Me.KryptonPanel2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel2.SuspendLayout
        Me.SuspendLayout
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lnkBankStatement)
        Me.KryptonPanel1.Controls.Add(Me.rbGeneralLedger)
        Me.KryptonPanel1.Controls.Add(Me.rbBankJournal)
        Me.KryptonPanel1.Controls.Add(Me.btnTransaction)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.btnReport)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(952, 59)
        Me.KryptonPanel1.TabIndex = 5
        '
        'lnkBankStatement
        '
        Me.lnkBankStatement.Location = New System.Drawing.Point(836, 34)
        Me.lnkBankStatement.Name = "lnkBankStatement"
        Me.lnkBankStatement.Size = New System.Drawing.Size(96, 20)
        Me.lnkBankStatement.TabIndex = 12
        Me.lnkBankStatement.Values.Text = "Bank Statement"
        '
        'rbGeneralLedger
        '
        Me.rbGeneralLedger.Location = New System.Drawing.Point(638, 34)
        Me.rbGeneralLedger.Name = "rbGeneralLedger"
        Me.rbGeneralLedger.Size = New System.Drawing.Size(105, 20)
        Me.rbGeneralLedger.TabIndex = 11
        Me.rbGeneralLedger.Values.Text = "General Ledger"
        '
        'rbBankJournal
        '
        Me.rbBankJournal.Checked = true
        Me.rbBankJournal.Location = New System.Drawing.Point(638, 4)
        Me.rbBankJournal.Name = "rbBankJournal"
        Me.rbBankJournal.Size = New System.Drawing.Size(92, 20)
        Me.rbBankJournal.TabIndex = 11
        Me.rbBankJournal.Values.Text = "Bank Journal"
        '
        'btnTransaction
        '
        Me.btnTransaction.Location = New System.Drawing.Point(836, 4)
        Me.btnTransaction.Name = "btnTransaction"
        Me.btnTransaction.Size = New System.Drawing.Size(113, 24)
        Me.btnTransaction.TabIndex = 10
        Me.btnTransaction.Values.Text = "Bank Transaction"
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = true
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(55, 25)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(179, 21)
        Me.cboDate.TabIndex = 8
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(548, 25)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(76, 27)
        Me.btnReport.TabIndex = 4
        Me.btnReport.Values.Text = "&Refresh"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(393, 4)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 3
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(244, 4)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 3
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(393, 27)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(140, 20)
        Me.dtpto.TabIndex = 2
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(245, 26)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(131, 20)
        Me.dtpfrom.TabIndex = 2
        '
        'lvLedger
        '
        Me.lvLedger.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
            Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvLedger.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lvLedger.FullRowSelect = true
        Me.lvLedger.HideSelection = false
        Me.lvLedger.Location = New System.Drawing.Point(0, 60)
        Me.lvLedger.Name = "lvLedger"
        Me.lvLedger.Size = New System.Drawing.Size(951, 352)
        Me.lvLedger.TabIndex = 6
        Me.lvLedger.UseCompatibleStateImageBehavior = false
        Me.lvLedger.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date"
        Me.ColumnHeader1.Width = 116
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Num"
        Me.ColumnHeader2.Width = 70
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Description"
        Me.ColumnHeader3.Width = 313
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Account Details"
        Me.ColumnHeader4.Width = 177
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Debit"
        Me.ColumnHeader5.Width = 112
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Credit"
        Me.ColumnHeader6.Width = 97
        '
        'pnlEdit
        '
        Me.pnlEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.pnlEdit.Controls.Add(Me.lblBankName)
        Me.pnlEdit.Controls.Add(Me.dtpDate)
        Me.pnlEdit.Controls.Add(Me.txtAmt)
        Me.pnlEdit.Controls.Add(Me.KryptonLabel6)
        Me.pnlEdit.Controls.Add(Me.KryptonLabel5)
        Me.pnlEdit.Controls.Add(Me.KryptonLabel4)
        Me.pnlEdit.Controls.Add(Me.txtDescription)
        Me.pnlEdit.Controls.Add(Me.txtReceiptNo)
        Me.pnlEdit.Controls.Add(Me.KryptonLabel1)
        Me.pnlEdit.Enabled = false
        Me.pnlEdit.Location = New System.Drawing.Point(0, 417)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.pnlEdit.Size = New System.Drawing.Size(711, 96)
        Me.pnlEdit.TabIndex = 7
        '
        'lblBankName
        '
        Me.lblBankName.Location = New System.Drawing.Point(548, 58)
        Me.lblBankName.Name = "lblBankName"
        Me.lblBankName.Size = New System.Drawing.Size(93, 18)
        Me.lblBankName.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblBankName.TabIndex = 161
        Me.lblBankName.Values.Text = "KryptonLabel7"
        Me.lblBankName.Visible = false
        '
        'dtpDate
        '
        Me.dtpDate.CalendarTodayDate = New Date(2011, 7, 30, 0, 0, 0, 0)
        Me.dtpDate.Location = New System.Drawing.Point(71, 19)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(195, 21)
        Me.dtpDate.TabIndex = 160
        '
        'txtAmt
        '
        Me.txtAmt.Location = New System.Drawing.Point(384, 58)
        Me.txtAmt.Masked = MaskedTextBox.Mask.Double
        Me.txtAmt.Name = "txtAmt"
        Me.txtAmt.Size = New System.Drawing.Size(120, 20)
        Me.txtAmt.TabIndex = 159
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(321, 59)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel6.TabIndex = 1
        Me.KryptonLabel6.Values.Text = "Amount:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(300, 19)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel5.TabIndex = 1
        Me.KryptonLabel5.Values.Text = "Description:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(3, 59)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(103, 20)
        Me.KryptonLabel4.TabIndex = 1
        Me.KryptonLabel4.Values.Text = "Cheque Number:"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(381, 19)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(315, 23)
        Me.txtDescription.TabIndex = 0
        '
        'txtReceiptNo
        '
        Me.txtReceiptNo.Location = New System.Drawing.Point(112, 58)
        Me.txtReceiptNo.Name = "txtReceiptNo"
        Me.txtReceiptNo.Size = New System.Drawing.Size(195, 23)
        Me.txtReceiptNo.TabIndex = 0
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(26, 19)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel1.TabIndex = 1
        Me.KryptonLabel1.Values.Text = "Date:"
        '
        'btnEdit
        '
        Me.btnEdit.Enabled = false
        Me.btnEdit.Location = New System.Drawing.Point(9, 3)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(120, 25)
        Me.btnEdit.TabIndex = 8
        Me.btnEdit.Values.Text = "&Edit"
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = false
        Me.btnDelete.Location = New System.Drawing.Point(9, 35)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(120, 25)
        Me.btnDelete.TabIndex = 8
        Me.btnDelete.Values.Text = "&Delete"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(10, 65)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(118, 26)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Values.Text = "&Cancel"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Controls.Add(Me.btnEdit)
        Me.KryptonPanel2.Controls.Add(Me.btnCancel)
        Me.KryptonPanel2.Controls.Add(Me.btnDelete)
        Me.KryptonPanel2.Location = New System.Drawing.Point(717, 418)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel2.Size = New System.Drawing.Size(157, 94)
        Me.KryptonPanel2.TabIndex = 10
        '
        'UIGeneralLedger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(952, 517)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.lvLedger)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIGeneralLedger"
        Me.Text = "General Ledger"
        CType(Me.KryptonPanel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel1.ResumeLayout(false)
        Me.KryptonPanel1.PerformLayout
        CType(Me.pnlEdit,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlEdit.ResumeLayout(false)
        Me.pnlEdit.PerformLayout
        CType(Me.KryptonPanel2,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel2.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnReport As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lvLedger As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnTransaction As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pnlEdit As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnEdit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnDelete As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDescription As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents txtReceiptNo As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtAmt As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpDate As ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker
    Friend WithEvents btnCancel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents rbGeneralLedger As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbBankJournal As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents lnkBankStatement As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lblBankName As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
