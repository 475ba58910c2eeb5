<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UINewRequisition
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
        Me.lblTotalOrder = New System.Windows.Forms.Label()
        Me.gbxOrderDetails = New System.Windows.Forms.GroupBox()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboLocation = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dgvOrderDetails = New System.Windows.Forms.DataGridView()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.btnAddSupplier = New Stimulsoft.Controls.StiButton()
        Me.cboDept = New Stimulsoft.Controls.StiComboBox()
        Me.dtpTransactionDate = New System.Windows.Forms.DateTimePicker()
        Me.lblInvNo = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboRequestedBy = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.txtRegion = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lblRequestStatus = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnCancelExpense = New Stimulsoft.Controls.StiButton()
        Me.btnFinalOK = New Stimulsoft.Controls.StiButton()
        Me.lnkCharges = New System.Windows.Forms.LinkLabel()
        Me.btnRemove = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboDescription = New ItemComboBoxColumn()
        Me.txtQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtAmountInWords = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtWordsOrderNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtItemRequestDetailID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbxOrderDetails.SuspendLayout()
        CType(Me.dgvOrderDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTotalOrder
        '
        Me.lblTotalOrder.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalOrder.Location = New System.Drawing.Point(864, 249)
        Me.lblTotalOrder.Name = "lblTotalOrder"
        Me.lblTotalOrder.Size = New System.Drawing.Size(141, 22)
        Me.lblTotalOrder.TabIndex = 100
        Me.lblTotalOrder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxOrderDetails
        '
        Me.gbxOrderDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gbxOrderDetails.Controls.Add(Me.cboEmployee)
        Me.gbxOrderDetails.Controls.Add(Me.KryptonLabel2)
        Me.gbxOrderDetails.Controls.Add(Me.KryptonLabel1)
        Me.gbxOrderDetails.Controls.Add(Me.cboLocation)
        Me.gbxOrderDetails.Controls.Add(Me.KryptonLabel40)
        Me.gbxOrderDetails.Controls.Add(Me.dgvOrderDetails)
        Me.gbxOrderDetails.Controls.Add(Me.txtDescription)
        Me.gbxOrderDetails.Controls.Add(Me.lblDescription)
        Me.gbxOrderDetails.Controls.Add(Me.btnAddSupplier)
        Me.gbxOrderDetails.Controls.Add(Me.cboDept)
        Me.gbxOrderDetails.Controls.Add(Me.dtpTransactionDate)
        Me.gbxOrderDetails.Controls.Add(Me.lblInvNo)
        Me.gbxOrderDetails.Controls.Add(Me.Label8)
        Me.gbxOrderDetails.Controls.Add(Me.cboRequestedBy)
        Me.gbxOrderDetails.Controls.Add(Me.Label4)
        Me.gbxOrderDetails.Controls.Add(Me.txtInvoiceNumber)
        Me.gbxOrderDetails.Enabled = False
        Me.gbxOrderDetails.Location = New System.Drawing.Point(7, 43)
        Me.gbxOrderDetails.Name = "gbxOrderDetails"
        Me.gbxOrderDetails.Size = New System.Drawing.Size(723, 443)
        Me.gbxOrderDetails.TabIndex = 108
        Me.gbxOrderDetails.TabStop = False
        '
        'cboEmployee
        '
        Me.cboEmployee.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboEmployee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.Location = New System.Drawing.Point(85, 89)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(623, 21)
        Me.cboEmployee.Sorted = True
        Me.cboEmployee.TabIndex = 227
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(7, 90)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel2.TabIndex = 228
        Me.KryptonLabel2.Values.Text = "EMPLOYEE:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel1.Location = New System.Drawing.Point(13, 153)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel1.TabIndex = 225
        Me.KryptonLabel1.Values.Text = "LOCATION:"
        '
        'cboLocation
        '
        Me.cboLocation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLocation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLocation.FormattingEnabled = True
        Me.cboLocation.Location = New System.Drawing.Point(85, 155)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(313, 21)
        Me.cboLocation.Sorted = True
        Me.cboLocation.TabIndex = 216
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(29, 122)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel40.TabIndex = 217
        Me.KryptonLabel40.Values.Text = "DEPT:"
        '
        'dgvOrderDetails
        '
        Me.dgvOrderDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvOrderDetails.BackgroundColor = System.Drawing.Color.White
        Me.dgvOrderDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOrderDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cboDescription, Me.txtQty, Me.txtAmountInWords, Me.txtWordsOrderNo, Me.txtItemRequestDetailID})
        Me.dgvOrderDetails.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.dgvOrderDetails.Location = New System.Drawing.Point(11, 209)
        Me.dgvOrderDetails.Name = "dgvOrderDetails"
        Me.dgvOrderDetails.Size = New System.Drawing.Size(702, 222)
        Me.dgvOrderDetails.TabIndex = 132
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(510, 19)
        Me.txtDescription.MaxLength = 400
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(198, 64)
        Me.txtDescription.TabIndex = 0
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(441, 22)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(63, 13)
        Me.lblDescription.TabIndex = 31
        Me.lblDescription.Text = "Description:"
        '
        'btnAddSupplier
        '
        Me.btnAddSupplier.BackColor = System.Drawing.Color.Transparent
        Me.btnAddSupplier.Image = Nothing
        Me.btnAddSupplier.Location = New System.Drawing.Point(690, 155)
        Me.btnAddSupplier.Name = "btnAddSupplier"
        Me.btnAddSupplier.Size = New System.Drawing.Size(23, 24)
        Me.btnAddSupplier.TabIndex = 77
        Me.btnAddSupplier.Text = "+"
        Me.btnAddSupplier.UseVisualStyleBackColor = True
        Me.btnAddSupplier.Visible = False
        '
        'cboDept
        '
        Me.cboDept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDept.FormattingEnabled = True
        Me.cboDept.Location = New System.Drawing.Point(85, 122)
        Me.cboDept.Name = "cboDept"
        Me.cboDept.Size = New System.Drawing.Size(313, 21)
        Me.cboDept.TabIndex = 214
        '
        'dtpTransactionDate
        '
        Me.dtpTransactionDate.CustomFormat = "dd / MM / yyyy"
        Me.dtpTransactionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransactionDate.Location = New System.Drawing.Point(298, 34)
        Me.dtpTransactionDate.Name = "dtpTransactionDate"
        Me.dtpTransactionDate.Size = New System.Drawing.Size(109, 20)
        Me.dtpTransactionDate.TabIndex = 86
        '
        'lblInvNo
        '
        Me.lblInvNo.AutoSize = True
        Me.lblInvNo.Location = New System.Drawing.Point(7, 37)
        Me.lblInvNo.Name = "lblInvNo"
        Me.lblInvNo.Size = New System.Drawing.Size(93, 13)
        Me.lblInvNo.TabIndex = 75
        Me.lblInvNo.Text = "Request Number.:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(219, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 13)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "Request Date:"
        '
        'cboRequestedBy
        '
        Me.cboRequestedBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRequestedBy.FormattingEnabled = True
        Me.cboRequestedBy.Location = New System.Drawing.Point(604, 157)
        Me.cboRequestedBy.Name = "cboRequestedBy"
        Me.cboRequestedBy.Size = New System.Drawing.Size(77, 21)
        Me.cboRequestedBy.Sorted = True
        Me.cboRequestedBy.TabIndex = 2
        Me.cboRequestedBy.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(498, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Requested By:"
        Me.Label4.Visible = False
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(103, 34)
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(96, 20)
        Me.txtInvoiceNumber.TabIndex = 71
        '
        'txtRegion
        '
        Me.txtRegion.Location = New System.Drawing.Point(269, 11)
        Me.txtRegion.Name = "txtRegion"
        Me.txtRegion.ReadOnly = True
        Me.txtRegion.Size = New System.Drawing.Size(278, 23)
        Me.txtRegion.TabIndex = 226
        Me.txtRegion.Visible = False
        '
        'lblRequestStatus
        '
        Me.lblRequestStatus.Location = New System.Drawing.Point(508, 509)
        Me.lblRequestStatus.Name = "lblRequestStatus"
        Me.lblRequestStatus.Size = New System.Drawing.Size(13, 20)
        Me.lblRequestStatus.StateNormal.ShortText.Color1 = System.Drawing.Color.Teal
        Me.lblRequestStatus.TabIndex = 220
        Me.lblRequestStatus.Values.Text = "."
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(440, 529)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(117, 20)
        Me.KryptonLabel39.TabIndex = 215
        Me.KryptonLabel39.Values.Text = "Department to Use:"
        Me.KryptonLabel39.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(7, 11)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(174, 26)
        Me.btnAdd.TabIndex = 76
        Me.btnAdd.Text = "&New Request"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnCancelExpense
        '
        Me.btnCancelExpense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancelExpense.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelExpense.Enabled = False
        Me.btnCancelExpense.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelExpense.Image = Nothing
        Me.btnCancelExpense.ImageIndex = 3
        Me.btnCancelExpense.Location = New System.Drawing.Point(563, 491)
        Me.btnCancelExpense.Name = "btnCancelExpense"
        Me.btnCancelExpense.Size = New System.Drawing.Size(152, 47)
        Me.btnCancelExpense.TabIndex = 142
        Me.btnCancelExpense.Text = "&Cancel"
        Me.btnCancelExpense.UseVisualStyleBackColor = True
        '
        'btnFinalOK
        '
        Me.btnFinalOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFinalOK.BackColor = System.Drawing.Color.Transparent
        Me.btnFinalOK.Enabled = False
        Me.btnFinalOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinalOK.Image = Nothing
        Me.btnFinalOK.ImageIndex = 5
        Me.btnFinalOK.Location = New System.Drawing.Point(287, 490)
        Me.btnFinalOK.Name = "btnFinalOK"
        Me.btnFinalOK.Size = New System.Drawing.Size(181, 47)
        Me.btnFinalOK.TabIndex = 141
        Me.btnFinalOK.Text = "&Save Request"
        Me.btnFinalOK.UseVisualStyleBackColor = True
        '
        'lnkCharges
        '
        Me.lnkCharges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkCharges.AutoSize = True
        Me.lnkCharges.Location = New System.Drawing.Point(183, 520)
        Me.lnkCharges.Name = "lnkCharges"
        Me.lnkCharges.Size = New System.Drawing.Size(83, 13)
        Me.lnkCharges.TabIndex = 246
        Me.lnkCharges.TabStop = True
        Me.lnkCharges.Text = "Create Products"
        Me.lnkCharges.Visible = False
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.Location = New System.Drawing.Point(12, 491)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(152, 42)
        Me.btnRemove.TabIndex = 247
        Me.btnRemove.Values.Text = "REMOVE ITEM"
        '
        'cboDescription
        '
        Me.cboDescription.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cboDescription.HeaderText = "Select Item Description"
        Me.cboDescription.Name = "cboDescription"
        Me.cboDescription.Sorted = True
        Me.cboDescription.Width = 300
        '
        'txtQty
        '
        Me.txtQty.HeaderText = "Qty Required"
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Width = 80
        '
        'txtAmountInWords
        '
        Me.txtAmountInWords.HeaderText = "Qty In Words"
        Me.txtAmountInWords.Name = "txtAmountInWords"
        Me.txtAmountInWords.ReadOnly = True
        Me.txtAmountInWords.Width = 150
        '
        'txtWordsOrderNo
        '
        Me.txtWordsOrderNo.HeaderText = "Words Order No."
        Me.txtWordsOrderNo.Name = "txtWordsOrderNo"
        Me.txtWordsOrderNo.Width = 120
        '
        'txtItemRequestDetailID
        '
        Me.txtItemRequestDetailID.HeaderText = "ItemRequestDetailID"
        Me.txtItemRequestDetailID.Name = "txtItemRequestDetailID"
        Me.txtItemRequestDetailID.Visible = False
        '
        'UINewRequisition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(736, 554)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.lblRequestStatus)
        Me.Controls.Add(Me.txtRegion)
        Me.Controls.Add(Me.lnkCharges)
        Me.Controls.Add(Me.btnCancelExpense)
        Me.Controls.Add(Me.btnFinalOK)
        Me.Controls.Add(Me.gbxOrderDetails)
        Me.Controls.Add(Me.lblTotalOrder)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.KryptonLabel39)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UINewRequisition"
        Me.Text = "Requisition Form"
        Me.gbxOrderDetails.ResumeLayout(False)
        Me.gbxOrderDetails.PerformLayout()
        CType(Me.dgvOrderDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTotalOrder As System.Windows.Forms.Label
    Friend WithEvents gbxOrderDetails As System.Windows.Forms.GroupBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents btnAddSupplier As Stimulsoft.Controls.StiButton
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents dtpTransactionDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblInvNo As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboRequestedBy As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceNumber As System.Windows.Forms.TextBox
    Friend WithEvents dgvOrderDetails As System.Windows.Forms.DataGridView
    Friend WithEvents btnCancelExpense As Stimulsoft.Controls.StiButton
    Friend WithEvents btnFinalOK As Stimulsoft.Controls.StiButton
    Friend WithEvents cboLocation As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDept As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblRequestStatus As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkCharges As System.Windows.Forms.LinkLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtRegion As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents btnRemove As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDescription As DataGridViewComboBoxColumn
    Friend WithEvents txtQty As DataGridViewTextBoxColumn
    Friend WithEvents txtAmountInWords As DataGridViewTextBoxColumn
    Friend WithEvents txtWordsOrderNo As DataGridViewTextBoxColumn
    Friend WithEvents txtItemRequestDetailID As DataGridViewTextBoxColumn
End Class
