<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UICreateTransportInvoice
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UICreateTransportInvoice))
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.pnlCharges = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.btnCharges = New System.Windows.Forms.Button()
        Me.cboTaxTable = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboChargeDescription = New Stimulsoft.Controls.StiComboBox()
        Me.txtQty = New MaskedTextBox.MaskedTextBox()
        Me.txtChargeRate = New MaskedTextBox.MaskedTextBox()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.btnFinalOK = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.grpbxProject = New System.Windows.Forms.GroupBox()
        Me.btnAddTerm = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cboTerms = New Stimulsoft.Controls.StiComboBox()
        Me.lvLogs1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblTotalAmount = New System.Windows.Forms.Label()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboSearchClient = New Stimulsoft.Controls.StiComboBox()
        Me.pnlprojectDescription = New System.Windows.Forms.Panel()
        Me.pnlSupplementary = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxSupplementary = New System.Windows.Forms.CheckBox()
        Me.lnkSelectSubClients = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkCreateInvoice = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.txtProjectDesc = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lblCustomerName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtProjectNo = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtInvoiceamount = New System.Windows.Forms.TextBox()
        Me.txtTotalInvoiceAmount = New System.Windows.Forms.TextBox()
        Me.txtInvoiceTax = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.txtLevy = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cboAccountsReceivable = New Stimulsoft.Controls.StiComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.pnlCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCharges.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.grpbxProject.SuspendLayout()
        Me.pnlprojectDescription.SuspendLayout()
        CType(Me.pnlSupplementary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSupplementary.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.lvResults)
        Me.UiGroupBox1.Controls.Add(Me.btnAdd)
        Me.UiGroupBox1.Controls.Add(Me.txtNotes)
        Me.UiGroupBox1.Controls.Add(Me.pnlCharges)
        Me.UiGroupBox1.Controls.Add(Me.btnDelete)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.Location = New System.Drawing.Point(4, 309)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(923, 193)
        Me.UiGroupBox1.TabIndex = 3
        Me.UiGroupBox1.Text = "Invoice Details"
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader6, Me.ColumnHeader10, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(3, 19)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(524, 153)
        Me.lvResults.TabIndex = 84
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Charge Description"
        Me.ColumnHeader1.Width = 242
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Qty"
        Me.ColumnHeader6.Width = 30
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Rate"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Charge Amount"
        Me.ColumnHeader2.Width = 102
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Levy"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Tax"
        Me.ColumnHeader4.Width = 63
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Total Amount"
        Me.ColumnHeader5.Width = 80
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(530, 147)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(70, 31)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Add.ico")
        Me.ImageList1.Images.SetKeyName(1, "Error.ico")
        Me.ImageList1.Images.SetKeyName(2, "Yes.ico")
        Me.ImageList1.Images.SetKeyName(3, "Interdit.ico")
        Me.ImageList1.Images.SetKeyName(4, "floppy.ico")
        Me.ImageList1.Images.SetKeyName(5, "save116.ico")
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(697, 145)
        Me.txtNotes.MaxLength = 500
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(177, 44)
        Me.txtNotes.TabIndex = 5
        Me.txtNotes.Text = "Notes"
        '
        'pnlCharges
        '
        Me.pnlCharges.Controls.Add(Me.txtDetails)
        Me.pnlCharges.Controls.Add(Me.cboCurrency)
        Me.pnlCharges.Controls.Add(Me.KryptonLabel7)
        Me.pnlCharges.Controls.Add(Me.Label22)
        Me.pnlCharges.Controls.Add(Me.lblQuantity)
        Me.pnlCharges.Controls.Add(Me.btnCharges)
        Me.pnlCharges.Controls.Add(Me.cboTaxTable)
        Me.pnlCharges.Controls.Add(Me.Label1)
        Me.pnlCharges.Controls.Add(Me.cboChargeDescription)
        Me.pnlCharges.Controls.Add(Me.txtQty)
        Me.pnlCharges.Controls.Add(Me.txtChargeRate)
        Me.pnlCharges.Controls.Add(Me.txtAmount)
        Me.pnlCharges.Controls.Add(Me.lblCurr1)
        Me.pnlCharges.Controls.Add(Me.Label7)
        Me.pnlCharges.Enabled = False
        Me.pnlCharges.Location = New System.Drawing.Point(530, 10)
        Me.pnlCharges.Name = "pnlCharges"
        Me.pnlCharges.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlCharges.Size = New System.Drawing.Size(381, 129)
        Me.pnlCharges.TabIndex = 1
        '
        'txtDetails
        '
        Me.txtDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDetails.Location = New System.Drawing.Point(2, 53)
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(376, 20)
        Me.txtDetails.TabIndex = 99
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(225, 3)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(82, 21)
        Me.cboCurrency.TabIndex = 98
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(122, 77)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(64, 20)
        Me.KryptonLabel7.TabIndex = 97
        Me.KryptonLabel7.Values.Text = "Tax Table:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 81)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 13)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "Rate:"
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = True
        Me.lblQuantity.BackColor = System.Drawing.Color.Transparent
        Me.lblQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantity.Location = New System.Drawing.Point(3, 107)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(92, 13)
        Me.lblQuantity.TabIndex = 72
        Me.lblQuantity.Text = "Qty / Measure:"
        '
        'btnCharges
        '
        Me.btnCharges.Location = New System.Drawing.Point(313, 2)
        Me.btnCharges.Name = "btnCharges"
        Me.btnCharges.Size = New System.Drawing.Size(23, 23)
        Me.btnCharges.TabIndex = 2
        Me.btnCharges.Text = "+"
        Me.btnCharges.UseVisualStyleBackColor = True
        '
        'cboTaxTable
        '
        Me.cboTaxTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxTable.FormattingEnabled = True
        Me.cboTaxTable.Items.AddRange(New Object() {"Income", "Expenditure", "Assets", "Liability", "Equity"})
        Me.cboTaxTable.Location = New System.Drawing.Point(184, 77)
        Me.cboTaxTable.Name = "cboTaxTable"
        Me.cboTaxTable.Size = New System.Drawing.Size(158, 21)
        Me.cboTaxTable.TabIndex = 94
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Charge Description:"
        '
        'cboChargeDescription
        '
        Me.cboChargeDescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboChargeDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboChargeDescription.DisplayMember = "ChargeId"
        Me.cboChargeDescription.FormattingEnabled = True
        Me.cboChargeDescription.Location = New System.Drawing.Point(3, 27)
        Me.cboChargeDescription.Name = "cboChargeDescription"
        Me.cboChargeDescription.Size = New System.Drawing.Size(375, 21)
        Me.cboChargeDescription.Sorted = True
        Me.cboChargeDescription.TabIndex = 1
        Me.cboChargeDescription.ValueMember = "ChargeId"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(97, 104)
        Me.txtQty.Masked = MaskedTextBox.Mask.Decimal
        Me.txtQty.MaxLength = 10
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(64, 20)
        Me.txtQty.TabIndex = 4
        Me.txtQty.Text = "1"
        '
        'txtChargeRate
        '
        Me.txtChargeRate.BackColor = System.Drawing.Color.White
        Me.txtChargeRate.Location = New System.Drawing.Point(46, 77)
        Me.txtChargeRate.Masked = MaskedTextBox.Mask.Decimal
        Me.txtChargeRate.MaxLength = 10
        Me.txtChargeRate.Name = "txtChargeRate"
        Me.txtChargeRate.Size = New System.Drawing.Size(79, 20)
        Me.txtChargeRate.TabIndex = 3
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(215, 104)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Decimal
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.ReadOnly = True
        Me.txtAmount.Size = New System.Drawing.Size(112, 20)
        Me.txtAmount.TabIndex = 5
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr1.Location = New System.Drawing.Point(329, 111)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(26, 13)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Curr"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(166, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Amount:"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageIndex = 1
        Me.btnDelete.ImageList = Me.ImageList1
        Me.btnDelete.Location = New System.Drawing.Point(607, 147)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 31)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(800, 283)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(90, 20)
        Me.KryptonLinkLabel1.TabIndex = 98
        Me.KryptonLinkLabel1.Values.Text = "New Tax Table"
        Me.KryptonLinkLabel1.Visible = False
        '
        'btnFinalOK
        '
        Me.btnFinalOK.BackColor = System.Drawing.Color.Transparent
        Me.btnFinalOK.Enabled = False
        Me.btnFinalOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinalOK.Image = CType(resources.GetObject("btnFinalOK.Image"), System.Drawing.Image)
        Me.btnFinalOK.ImageIndex = 5
        Me.btnFinalOK.ImageList = Me.ImageList1
        Me.btnFinalOK.Location = New System.Drawing.Point(625, 508)
        Me.btnFinalOK.Name = "btnFinalOK"
        Me.btnFinalOK.Size = New System.Drawing.Size(131, 31)
        Me.btnFinalOK.TabIndex = 4
        Me.btnFinalOK.Text = "&Save Invoice"
        Me.btnFinalOK.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 3
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(771, 508)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(108, 31)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.grpbxProject)
        Me.pnlMain.Location = New System.Drawing.Point(0, 34)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(892, 240)
        Me.pnlMain.TabIndex = 0
        '
        'grpbxProject
        '
        Me.grpbxProject.Controls.Add(Me.btnAddTerm)
        Me.grpbxProject.Controls.Add(Me.Label24)
        Me.grpbxProject.Controls.Add(Me.cboTerms)
        Me.grpbxProject.Controls.Add(Me.lvLogs1)
        Me.grpbxProject.Controls.Add(Me.lblTotalAmount)
        Me.grpbxProject.Controls.Add(Me.KryptonLabel6)
        Me.grpbxProject.Controls.Add(Me.Label4)
        Me.grpbxProject.Controls.Add(Me.cboSearchClient)
        Me.grpbxProject.Controls.Add(Me.pnlprojectDescription)
        Me.grpbxProject.Location = New System.Drawing.Point(4, 3)
        Me.grpbxProject.Name = "grpbxProject"
        Me.grpbxProject.Size = New System.Drawing.Size(885, 234)
        Me.grpbxProject.TabIndex = 0
        Me.grpbxProject.TabStop = False
        Me.grpbxProject.Text = "Transportation Details"
        '
        'btnAddTerm
        '
        Me.btnAddTerm.Location = New System.Drawing.Point(469, 200)
        Me.btnAddTerm.Name = "btnAddTerm"
        Me.btnAddTerm.Size = New System.Drawing.Size(20, 25)
        Me.btnAddTerm.TabIndex = 173
        Me.btnAddTerm.Values.Text = "+"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label24.Location = New System.Drawing.Point(265, 200)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 14)
        Me.Label24.TabIndex = 172
        Me.Label24.Text = "PAY TERMS:"
        '
        'cboTerms
        '
        Me.cboTerms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTerms.ForeColor = System.Drawing.Color.Red
        Me.cboTerms.FormattingEnabled = True
        Me.cboTerms.Location = New System.Drawing.Point(338, 200)
        Me.cboTerms.Name = "cboTerms"
        Me.cboTerms.Size = New System.Drawing.Size(125, 21)
        Me.cboTerms.TabIndex = 171
        '
        'lvLogs1
        '
        Me.lvLogs1.CheckBoxes = True
        Me.lvLogs1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.lvLogs1.FullRowSelect = True
        Me.lvLogs1.GridLines = True
        Me.lvLogs1.HideSelection = False
        Me.lvLogs1.Location = New System.Drawing.Point(3, 46)
        Me.lvLogs1.Name = "lvLogs1"
        Me.lvLogs1.Size = New System.Drawing.Size(882, 143)
        Me.lvLogs1.TabIndex = 169
        Me.lvLogs1.UseCompatibleStateImageBehavior = False
        Me.lvLogs1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Date"
        Me.ColumnHeader14.Width = 99
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Ref "
        Me.ColumnHeader15.Width = 82
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Waybill No"
        Me.ColumnHeader16.Width = 87
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Destination"
        Me.ColumnHeader17.Width = 107
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Customer"
        Me.ColumnHeader18.Width = 172
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Vehicle No."
        Me.ColumnHeader19.Width = 96
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "Qty"
        Me.ColumnHeader20.Width = 63
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Rate"
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Tonnage"
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Amount"
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.AutoSize = True
        Me.lblTotalAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmount.Location = New System.Drawing.Point(773, 194)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Size = New System.Drawing.Size(13, 20)
        Me.lblTotalAmount.TabIndex = 167
        Me.lblTotalAmount.Text = "."
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(1, 18)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel6.TabIndex = 165
        Me.KryptonLabel6.Values.Text = "Customer:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(677, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 16)
        Me.Label4.TabIndex = 168
        Me.Label4.Text = "Total Amount:"
        '
        'cboSearchClient
        '
        Me.cboSearchClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchClient.FormattingEnabled = True
        Me.cboSearchClient.Location = New System.Drawing.Point(67, 19)
        Me.cboSearchClient.Name = "cboSearchClient"
        Me.cboSearchClient.Size = New System.Drawing.Size(409, 21)
        Me.cboSearchClient.Sorted = True
        Me.cboSearchClient.TabIndex = 164
        '
        'pnlprojectDescription
        '
        Me.pnlprojectDescription.Controls.Add(Me.pnlSupplementary)
        Me.pnlprojectDescription.Enabled = False
        Me.pnlprojectDescription.Location = New System.Drawing.Point(502, 9)
        Me.pnlprojectDescription.Name = "pnlprojectDescription"
        Me.pnlprojectDescription.Size = New System.Drawing.Size(190, 31)
        Me.pnlprojectDescription.TabIndex = 0
        '
        'pnlSupplementary
        '
        Me.pnlSupplementary.Controls.Add(Me.chkbxSupplementary)
        Me.pnlSupplementary.Location = New System.Drawing.Point(3, 6)
        Me.pnlSupplementary.Name = "pnlSupplementary"
        Me.pnlSupplementary.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.pnlSupplementary.PanelBackStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlSupplementary.Size = New System.Drawing.Size(156, 22)
        Me.pnlSupplementary.TabIndex = 75
        '
        'chkbxSupplementary
        '
        Me.chkbxSupplementary.AutoSize = True
        Me.chkbxSupplementary.BackColor = System.Drawing.Color.Transparent
        Me.chkbxSupplementary.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxSupplementary.Location = New System.Drawing.Point(0, 1)
        Me.chkbxSupplementary.Name = "chkbxSupplementary"
        Me.chkbxSupplementary.Size = New System.Drawing.Size(135, 18)
        Me.chkbxSupplementary.TabIndex = 0
        Me.chkbxSupplementary.Text = "Supplementary Invoice"
        Me.chkbxSupplementary.UseVisualStyleBackColor = False
        '
        'lnkSelectSubClients
        '
        Me.lnkSelectSubClients.Location = New System.Drawing.Point(12, 239)
        Me.lnkSelectSubClients.Name = "lnkSelectSubClients"
        Me.lnkSelectSubClients.Size = New System.Drawing.Size(149, 20)
        Me.lnkSelectSubClients.TabIndex = 166
        Me.lnkSelectSubClients.Values.Text = "Select Invoice Sub Clients"
        Me.lnkSelectSubClients.Visible = False
        '
        'lnkCreateInvoice
        '
        Me.lnkCreateInvoice.Location = New System.Drawing.Point(164, 239)
        Me.lnkCreateInvoice.Name = "lnkCreateInvoice"
        Me.lnkCreateInvoice.Size = New System.Drawing.Size(88, 20)
        Me.lnkCreateInvoice.TabIndex = 6
        Me.lnkCreateInvoice.Values.Text = "Create Invoice"
        Me.lnkCreateInvoice.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(14, 283)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 13)
        Me.Label15.TabIndex = 78
        Me.Label15.Text = "Invoice Number:"
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(105, 283)
        Me.txtInvoiceNumber.MaxLength = 40
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(134, 20)
        Me.txtInvoiceNumber.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(301, 283)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Invoice Date:"
        '
        'dtpInvoiceDate
        '
        Me.dtpInvoiceDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDate.Location = New System.Drawing.Point(381, 283)
        Me.dtpInvoiceDate.Name = "dtpInvoiceDate"
        Me.dtpInvoiceDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpInvoiceDate.TabIndex = 3
        '
        'txtProjectDesc
        '
        Me.txtProjectDesc.Location = New System.Drawing.Point(287, 560)
        Me.txtProjectDesc.Multiline = True
        Me.txtProjectDesc.Name = "txtProjectDesc"
        Me.txtProjectDesc.ReadOnly = True
        Me.txtProjectDesc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProjectDesc.Size = New System.Drawing.Size(181, 41)
        Me.txtProjectDesc.TabIndex = 81
        '
        'lblCustomerName
        '
        Me.lblCustomerName.AutoSize = False
        Me.lblCustomerName.Location = New System.Drawing.Point(500, 584)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(285, 25)
        Me.lblCustomerName.TabIndex = 80
        Me.lblCustomerName.Values.Text = "KryptonLabel1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(600, 556)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(83, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "Project Number:"
        '
        'txtProjectNo
        '
        Me.txtProjectNo.Location = New System.Drawing.Point(687, 553)
        Me.txtProjectNo.Name = "txtProjectNo"
        Me.txtProjectNo.Size = New System.Drawing.Size(156, 20)
        Me.txtProjectNo.TabIndex = 71
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtInvoiceamount
        '
        Me.txtInvoiceamount.BackColor = System.Drawing.Color.White
        Me.txtInvoiceamount.Location = New System.Drawing.Point(55, 512)
        Me.txtInvoiceamount.Name = "txtInvoiceamount"
        Me.txtInvoiceamount.ReadOnly = True
        Me.txtInvoiceamount.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceamount.TabIndex = 89
        '
        'txtTotalInvoiceAmount
        '
        Me.txtTotalInvoiceAmount.BackColor = System.Drawing.Color.White
        Me.txtTotalInvoiceAmount.Location = New System.Drawing.Point(513, 512)
        Me.txtTotalInvoiceAmount.Name = "txtTotalInvoiceAmount"
        Me.txtTotalInvoiceAmount.ReadOnly = True
        Me.txtTotalInvoiceAmount.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalInvoiceAmount.TabIndex = 90
        Me.txtTotalInvoiceAmount.Text = "0"
        '
        'txtInvoiceTax
        '
        Me.txtInvoiceTax.BackColor = System.Drawing.Color.White
        Me.txtInvoiceTax.Location = New System.Drawing.Point(358, 512)
        Me.txtInvoiceTax.Name = "txtInvoiceTax"
        Me.txtInvoiceTax.ReadOnly = True
        Me.txtInvoiceTax.Size = New System.Drawing.Size(71, 20)
        Me.txtInvoiceTax.TabIndex = 91
        Me.txtInvoiceTax.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(327, 512)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 88
        Me.Label11.Text = "Tax:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(4, 512)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 13)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Amount:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(437, 512)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 13)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "Total Amount:"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(927, 31)
        Me.KryptonHeader1.TabIndex = 92
        Me.KryptonHeader1.Values.Description = "Create a new customer invoice"
        Me.KryptonHeader1.Values.Heading = "Customer Invoice"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'dtpPayDate
        '
        Me.dtpPayDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPayDate.Enabled = False
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayDate.Location = New System.Drawing.Point(618, 283)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpPayDate.TabIndex = 95
        '
        'txtLevy
        '
        Me.txtLevy.BackColor = System.Drawing.Color.White
        Me.txtLevy.Location = New System.Drawing.Point(228, 512)
        Me.txtLevy.Name = "txtLevy"
        Me.txtLevy.ReadOnly = True
        Me.txtLevy.Size = New System.Drawing.Size(83, 20)
        Me.txtLevy.TabIndex = 168
        Me.txtLevy.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(184, 512)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 167
        Me.Label9.Text = "Levy:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label23.Location = New System.Drawing.Point(552, 283)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 14)
        Me.Label23.TabIndex = 170
        Me.Label23.Text = "DUE DATE:"
        '
        'cboAccountsReceivable
        '
        Me.cboAccountsReceivable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccountsReceivable.ForeColor = System.Drawing.Color.Red
        Me.cboAccountsReceivable.FormattingEnabled = True
        Me.cboAccountsReceivable.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboAccountsReceivable.Location = New System.Drawing.Point(148, 538)
        Me.cboAccountsReceivable.Name = "cboAccountsReceivable"
        Me.cboAccountsReceivable.Size = New System.Drawing.Size(383, 21)
        Me.cboAccountsReceivable.TabIndex = 172
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 537)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 16)
        Me.Label2.TabIndex = 171
        Me.Label2.Text = "Account Receivable:"
        '
        'UICreateTransportInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(927, 557)
        Me.ControlBox = False
        Me.Controls.Add(Me.cboAccountsReceivable)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtLevy)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.KryptonLinkLabel1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lnkSelectSubClients)
        Me.Controls.Add(Me.dtpPayDate)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblCustomerName)
        Me.Controls.Add(Me.lnkCreateInvoice)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtInvoiceNumber)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.dtpInvoiceDate)
        Me.Controls.Add(Me.txtProjectDesc)
        Me.Controls.Add(Me.txtProjectNo)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.btnFinalOK)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.txtInvoiceamount)
        Me.Controls.Add(Me.txtTotalInvoiceAmount)
        Me.Controls.Add(Me.txtInvoiceTax)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UICreateTransportInvoice"
        Me.ShowInTaskbar = False
        Me.Text = "New Client Invoice"
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.pnlCharges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCharges.ResumeLayout(False)
        Me.pnlCharges.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.grpbxProject.ResumeLayout(False)
        Me.grpbxProject.PerformLayout()
        Me.pnlprojectDescription.ResumeLayout(False)
        CType(Me.pnlSupplementary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSupplementary.ResumeLayout(False)
        Me.pnlSupplementary.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pnlCharges As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnCharges As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboChargeDescription As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblCurr1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents btnFinalOK As Stimulsoft.Controls.StiButton
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents txtInvoiceNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents dtpInvoiceDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents grpbxProject As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtInvoiceamount As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalInvoiceAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtInvoiceTax As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents lblQuantity As System.Windows.Forms.Label
    Friend WithEvents txtQty As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtChargeRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents pnlprojectDescription As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtProjectNo As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomerName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtProjectDesc As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents lnkCreateInvoice As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents dtpPayDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboTaxTable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlSupplementary As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents chkbxSupplementary As System.Windows.Forms.CheckBox
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboSearchClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lnkSelectSubClients As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblTotalAmount As System.Windows.Forms.Label
    Friend WithEvents lvLogs1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtLevy As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDetails As System.Windows.Forms.TextBox
    Friend WithEvents btnAddTerm As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cboTerms As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cboAccountsReceivable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
End Class
