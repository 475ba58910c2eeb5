<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIPortCalls
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlCarNumbers = New System.Windows.Forms.Panel()
        Me.btnUpdateDischargeTonnage = New Stimulsoft.Controls.StiButton()
        Me.dgvDischarges = New System.Windows.Forms.DataGridView()
        Me.lblVoyage = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblTerminal = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpBerthDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.cboPurposeOfCall = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboPortCallStatus = New Stimulsoft.Controls.StiComboBox()
        Me.cboCallType = New Stimulsoft.Controls.StiComboBox()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.dgvPortCallPackages = New System.Windows.Forms.DataGridView()
        Me.dtpDateOfDeparture = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpStevedore = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtRemarks = New System.Windows.Forms.TextBox()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkBLDetails = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.chkbxReadyforBilling = New System.Windows.Forms.CheckBox()
        Me.dtpDateOfArrival = New System.Windows.Forms.DateTimePicker()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboVessel = New Stimulsoft.Controls.StiComboBox()
        Me.btnVessel = New System.Windows.Forms.Button()
        Me.txtCallNumber = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBLNo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.lvStevedore = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn6 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn7 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn8 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn11 = New BrightIdeasSoftware.OLVColumn()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lnkRefreshList = New System.Windows.Forms.LinkLabel()
        Me.colDescription = New ItemComboBoxColumn()
        Me.colDateDischarged = New UIProjectTask.CalendarColumn()
        Me.colTonnageDischarged = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colQuantityDischarged = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPackageID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPortCallID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colportcalldischargeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PackageDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtPackageType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TonnageDeclared = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TonnageDischarged = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TonnageDifference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDeclared = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDischarged = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDifference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtPackageID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PortcallID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlCarNumbers.SuspendLayout()
        CType(Me.dgvDischarges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPortCallPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvStevedore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlCarNumbers
        '
        Me.pnlCarNumbers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or  _
            System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.pnlCarNumbers.Controls.Add(Me.btnUpdateDischargeTonnage)
        Me.pnlCarNumbers.Controls.Add(Me.dgvDischarges)
        Me.pnlCarNumbers.Controls.Add(Me.lblVoyage)
        Me.pnlCarNumbers.Controls.Add(Me.lblTerminal)
        Me.pnlCarNumbers.Controls.Add(Me.KryptonLabel3)
        Me.pnlCarNumbers.Controls.Add(Me.KryptonLabel1)
        Me.pnlCarNumbers.Controls.Add(Me.dtpBerthDate)
        Me.pnlCarNumbers.Controls.Add(Me.Label6)
        Me.pnlCarNumbers.Controls.Add(Me.LinkLabel2)
        Me.pnlCarNumbers.Controls.Add(Me.cboPurposeOfCall)
        Me.pnlCarNumbers.Controls.Add(Me.Label4)
        Me.pnlCarNumbers.Controls.Add(Me.cboPortCallStatus)
        Me.pnlCarNumbers.Controls.Add(Me.cboCallType)
        Me.pnlCarNumbers.Controls.Add(Me.btnExit)
        Me.pnlCarNumbers.Controls.Add(Me.lblResults)
        Me.pnlCarNumbers.Controls.Add(Me.btnDelete)
        Me.pnlCarNumbers.Controls.Add(Me.btnAdd)
        Me.pnlCarNumbers.Controls.Add(Me.dgvPortCallPackages)
        Me.pnlCarNumbers.Controls.Add(Me.dtpDateOfDeparture)
        Me.pnlCarNumbers.Controls.Add(Me.Label9)
        Me.pnlCarNumbers.Controls.Add(Me.dtpStevedore)
        Me.pnlCarNumbers.Controls.Add(Me.Label7)
        Me.pnlCarNumbers.Controls.Add(Me.txtRemarks)
        Me.pnlCarNumbers.Controls.Add(Me.KryptonLabel8)
        Me.pnlCarNumbers.Controls.Add(Me.lnkBLDetails)
        Me.pnlCarNumbers.Controls.Add(Me.LinkLabel1)
        Me.pnlCarNumbers.Controls.Add(Me.chkbxReadyforBilling)
        Me.pnlCarNumbers.Controls.Add(Me.dtpDateOfArrival)
        Me.pnlCarNumbers.Controls.Add(Me.Label20)
        Me.pnlCarNumbers.Controls.Add(Me.cboVessel)
        Me.pnlCarNumbers.Controls.Add(Me.btnVessel)
        Me.pnlCarNumbers.Controls.Add(Me.txtCallNumber)
        Me.pnlCarNumbers.Controls.Add(Me.Label2)
        Me.pnlCarNumbers.Controls.Add(Me.Label5)
        Me.pnlCarNumbers.Controls.Add(Me.Label1)
        Me.pnlCarNumbers.Controls.Add(Me.txtBLNo)
        Me.pnlCarNumbers.Controls.Add(Me.Label13)
        Me.pnlCarNumbers.Controls.Add(Me.Label11)
        Me.pnlCarNumbers.Controls.Add(Me.Label3)
        Me.pnlCarNumbers.Controls.Add(Me.cboClient)
        Me.pnlCarNumbers.Location = New System.Drawing.Point(2, 125)
        Me.pnlCarNumbers.Name = "pnlCarNumbers"
        Me.pnlCarNumbers.Size = New System.Drawing.Size(1034, 455)
        Me.pnlCarNumbers.TabIndex = 7
        '
        'btnUpdateDischargeTonnage
        '
        Me.btnUpdateDischargeTonnage.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateDischargeTonnage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateDischargeTonnage.Image = Nothing
        Me.btnUpdateDischargeTonnage.ImageIndex = 1
        Me.btnUpdateDischargeTonnage.Location = New System.Drawing.Point(694, 263)
        Me.btnUpdateDischargeTonnage.Name = "btnUpdateDischargeTonnage"
        Me.btnUpdateDischargeTonnage.Size = New System.Drawing.Size(176, 38)
        Me.btnUpdateDischargeTonnage.TabIndex = 193
        Me.btnUpdateDischargeTonnage.Text = "Up&date Discharge"
        Me.btnUpdateDischargeTonnage.UseVisualStyleBackColor = True
        '
        'dgvDischarges
        '
        Me.dgvDischarges.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDischarges.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDescription, Me.colDateDischarged, Me.colTonnageDischarged, Me.colQuantityDischarged, Me.colPackageID, Me.colPortCallID, Me.colportcalldischargeID})
        Me.dgvDischarges.Location = New System.Drawing.Point(7, 263)
        Me.dgvDischarges.MultiSelect = False
        Me.dgvDischarges.Name = "dgvDischarges"
        Me.dgvDischarges.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvDischarges.Size = New System.Drawing.Size(653, 184)
        Me.dgvDischarges.TabIndex = 192
        '
        'lblVoyage
        '
        Me.lblVoyage.Location = New System.Drawing.Point(381, 129)
        Me.lblVoyage.Name = "lblVoyage"
        Me.lblVoyage.Size = New System.Drawing.Size(13, 20)
        Me.lblVoyage.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblVoyage.TabIndex = 189
        Me.lblVoyage.Values.Text = "."
        '
        'lblTerminal
        '
        Me.lblTerminal.Location = New System.Drawing.Point(380, 103)
        Me.lblTerminal.Name = "lblTerminal"
        Me.lblTerminal.Size = New System.Drawing.Size(13, 20)
        Me.lblTerminal.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTerminal.TabIndex = 189
        Me.lblTerminal.Values.Text = "."
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(308, 130)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 189
        Me.KryptonLabel3.Values.Text = "VOYAGE:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(308, 103)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel1.TabIndex = 189
        Me.KryptonLabel1.Values.Text = "TERMINAL:"
        '
        'dtpBerthDate
        '
        Me.dtpBerthDate.CustomFormat = "dd . MMM. yyyy | HH:mm"
        Me.dtpBerthDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBerthDate.Location = New System.Drawing.Point(869, 103)
        Me.dtpBerthDate.Name = "dtpBerthDate"
        Me.dtpBerthDate.Size = New System.Drawing.Size(157, 20)
        Me.dtpBerthDate.TabIndex = 188
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(866, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(132, 13)
        Me.Label6.TabIndex = 187
        Me.Label6.Text = "Date / Time Berthedl:"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(840, 246)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(111, 13)
        Me.LinkLabel2.TabIndex = 186
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Package Descriptions"
        '
        'cboPurposeOfCall
        '
        Me.cboPurposeOfCall.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPurposeOfCall.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPurposeOfCall.DisplayMember = "id"
        Me.cboPurposeOfCall.FormattingEnabled = True
        Me.cboPurposeOfCall.Location = New System.Drawing.Point(267, 27)
        Me.cboPurposeOfCall.Name = "cboPurposeOfCall"
        Me.cboPurposeOfCall.Size = New System.Drawing.Size(234, 21)
        Me.cboPurposeOfCall.TabIndex = 185
        Me.cboPurposeOfCall.ValueMember = "id"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(167, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 184
        Me.Label4.Text = "Purpose Of Call:"
        '
        'cboPortCallStatus
        '
        Me.cboPortCallStatus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPortCallStatus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPortCallStatus.DisplayMember = "id"
        Me.cboPortCallStatus.FormattingEnabled = True
        Me.cboPortCallStatus.Location = New System.Drawing.Point(693, 35)
        Me.cboPortCallStatus.Name = "cboPortCallStatus"
        Me.cboPortCallStatus.Size = New System.Drawing.Size(275, 21)
        Me.cboPortCallStatus.TabIndex = 183
        Me.cboPortCallStatus.ValueMember = "id"
        '
        'cboCallType
        '
        Me.cboCallType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCallType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCallType.DisplayMember = "id"
        Me.cboCallType.FormattingEnabled = True
        Me.cboCallType.Location = New System.Drawing.Point(693, 8)
        Me.cboCallType.Name = "cboCallType"
        Me.cboCallType.Size = New System.Drawing.Size(275, 21)
        Me.cboCallType.TabIndex = 183
        Me.cboCallType.ValueMember = "id"
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = Nothing
        Me.btnExit.ImageIndex = 8
        Me.btnExit.Location = New System.Drawing.Point(833, 210)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(86, 32)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblResults.Location = New System.Drawing.Point(3, 334)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(455, 14)
        Me.lblResults.TabIndex = 65
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = Nothing
        Me.btnDelete.ImageIndex = 1
        Me.btnDelete.Location = New System.Drawing.Point(925, 210)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(91, 32)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Image = Nothing
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.Location = New System.Drawing.Point(831, 158)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(185, 43)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&Update Call Details"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'dgvPortCallPackages
        '
        Me.dgvPortCallPackages.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPortCallPackages.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PackageDescription, Me.txtPackageType, Me.TonnageDeclared, Me.TonnageDischarged, Me.TonnageDifference, Me.QuantityDeclared, Me.QuantityDischarged, Me.QuantityDifference, Me.txtPackageID, Me.PortcallID})
        Me.dgvPortCallPackages.Location = New System.Drawing.Point(6, 158)
        Me.dgvPortCallPackages.Name = "dgvPortCallPackages"
        Me.dgvPortCallPackages.Size = New System.Drawing.Size(819, 99)
        Me.dgvPortCallPackages.TabIndex = 182
        '
        'dtpDateOfDeparture
        '
        Me.dtpDateOfDeparture.CustomFormat = "dd . MMM. yyyy | HH:mm"
        Me.dtpDateOfDeparture.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateOfDeparture.Location = New System.Drawing.Point(699, 132)
        Me.dtpDateOfDeparture.Name = "dtpDateOfDeparture"
        Me.dtpDateOfDeparture.Size = New System.Drawing.Size(148, 20)
        Me.dtpDateOfDeparture.TabIndex = 181
        Me.dtpDateOfDeparture.Value = New Date(2001, 1, 1, 11, 51, 0, 0)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(575, 132)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 13)
        Me.Label9.TabIndex = 180
        Me.Label9.Text = "Date Of Departure:"
        '
        'dtpStevedore
        '
        Me.dtpStevedore.CustomFormat = "dd . MMM. yyyy"
        Me.dtpStevedore.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStevedore.Location = New System.Drawing.Point(699, 64)
        Me.dtpStevedore.Name = "dtpStevedore"
        Me.dtpStevedore.Size = New System.Drawing.Size(109, 20)
        Me.dtpStevedore.TabIndex = 172
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(626, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 13)
        Me.Label7.TabIndex = 171
        Me.Label7.Text = "Start Date:"
        '
        'txtRemarks
        '
        Me.txtRemarks.Location = New System.Drawing.Point(70, 111)
        Me.txtRemarks.MaxLength = 300
        Me.txtRemarks.Multiline = True
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRemarks.Size = New System.Drawing.Size(232, 38)
        Me.txtRemarks.TabIndex = 169
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(2, 111)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel8.TabIndex = 170
        Me.KryptonLabel8.Values.Text = "Remarks:"
        '
        'lnkBLDetails
        '
        Me.lnkBLDetails.AutoSize = True
        Me.lnkBLDetails.Location = New System.Drawing.Point(286, 5)
        Me.lnkBLDetails.Name = "lnkBLDetails"
        Me.lnkBLDetails.Size = New System.Drawing.Size(55, 13)
        Me.lnkBLDetails.TabIndex = 126
        Me.lnkBLDetails.TabStop = True
        Me.lnkBLDetails.Text = "BL Details"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(195, 5)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(53, 13)
        Me.LinkLabel1.TabIndex = 126
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Select BL"
        '
        'chkbxReadyforBilling
        '
        Me.chkbxReadyforBilling.AutoSize = True
        Me.chkbxReadyforBilling.Location = New System.Drawing.Point(329, 333)
        Me.chkbxReadyforBilling.Name = "chkbxReadyforBilling"
        Me.chkbxReadyforBilling.Size = New System.Drawing.Size(102, 17)
        Me.chkbxReadyforBilling.TabIndex = 125
        Me.chkbxReadyforBilling.Text = "Ready for Billing"
        Me.chkbxReadyforBilling.UseVisualStyleBackColor = True
        '
        'dtpDateOfArrival
        '
        Me.dtpDateOfArrival.CustomFormat = "dd . MMM. yyyy | HH:mm"
        Me.dtpDateOfArrival.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateOfArrival.Location = New System.Drawing.Point(699, 98)
        Me.dtpDateOfArrival.Name = "dtpDateOfArrival"
        Me.dtpDateOfArrival.Size = New System.Drawing.Size(148, 20)
        Me.dtpDateOfArrival.TabIndex = 124
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(13, 78)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 13)
        Me.Label20.TabIndex = 107
        Me.Label20.Text = "Vessel:"
        '
        'cboVessel
        '
        Me.cboVessel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVessel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVessel.DisplayMember = "id"
        Me.cboVessel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVessel.FormattingEnabled = True
        Me.cboVessel.Location = New System.Drawing.Point(70, 78)
        Me.cboVessel.Name = "cboVessel"
        Me.cboVessel.Size = New System.Drawing.Size(431, 21)
        Me.cboVessel.TabIndex = 106
        Me.cboVessel.ValueMember = "id"
        '
        'btnVessel
        '
        Me.btnVessel.Location = New System.Drawing.Point(506, 78)
        Me.btnVessel.Name = "btnVessel"
        Me.btnVessel.Size = New System.Drawing.Size(30, 21)
        Me.btnVessel.TabIndex = 105
        Me.btnVessel.Text = "+"
        Me.btnVessel.UseVisualStyleBackColor = True
        '
        'txtCallNumber
        '
        Me.txtCallNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCallNumber.Location = New System.Drawing.Point(70, 28)
        Me.txtCallNumber.MaxLength = 60
        Me.txtCallNumber.Name = "txtCallNumber"
        Me.txtCallNumber.Size = New System.Drawing.Size(91, 20)
        Me.txtCallNumber.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(613, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Call Status:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Call No.:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(623, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Call Type:"
        '
        'txtBLNo
        '
        Me.txtBLNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBLNo.Location = New System.Drawing.Point(70, 3)
        Me.txtBLNo.MaxLength = 60
        Me.txtBLNo.Name = "txtBLNo"
        Me.txtBLNo.Size = New System.Drawing.Size(110, 20)
        Me.txtBLNo.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(19, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "BL No :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(17, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Client:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(557, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Date / Time Of Arrival:"
        '
        'cboClient
        '
        Me.cboClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboClient.DisplayMember = "id"
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(70, 51)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(431, 21)
        Me.cboClient.TabIndex = 2
        Me.cboClient.ValueMember = "id"
        '
        'lvStevedore
        '
        Me.lvStevedore.AllColumns.Add(Me.OlvColumn4)
        Me.lvStevedore.AllColumns.Add(Me.OlvColumn5)
        Me.lvStevedore.AllColumns.Add(Me.OlvColumn1)
        Me.lvStevedore.AllColumns.Add(Me.OlvColumn2)
        Me.lvStevedore.AllColumns.Add(Me.OlvColumn6)
        Me.lvStevedore.AllColumns.Add(Me.OlvColumn7)
        Me.lvStevedore.AllColumns.Add(Me.OlvColumn8)
        Me.lvStevedore.AllColumns.Add(Me.OlvColumn11)
        Me.lvStevedore.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvStevedore.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvStevedore.CellEditUseWholeCell = False
        Me.lvStevedore.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn8, Me.OlvColumn11})
        Me.lvStevedore.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvStevedore.FullRowSelect = True
        Me.lvStevedore.GridLines = True
        Me.lvStevedore.HideSelection = False
        Me.lvStevedore.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvStevedore.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvStevedore.Location = New System.Drawing.Point(4, 30)
        Me.lvStevedore.Name = "lvStevedore"
        Me.lvStevedore.ShowGroups = False
        Me.lvStevedore.Size = New System.Drawing.Size(1034, 92)
        Me.lvStevedore.TabIndex = 129
        Me.lvStevedore.UseCompatibleStateImageBehavior = False
        Me.lvStevedore.View = System.Windows.Forms.View.Details
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "PortCallNumber"
        Me.OlvColumn4.IsEditable = False
        Me.OlvColumn4.Text = "Call Number"
        Me.OlvColumn4.Width = 121
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "CallType"
        Me.OlvColumn5.IsEditable = False
        Me.OlvColumn5.Text = "Call Type"
        Me.OlvColumn5.Width = 116
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Norrarix.oceanmaster.billoflading"
        Me.OlvColumn1.Text = "Bill of Lading"
        Me.OlvColumn1.Width = 138
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "Norrarix.consignee.name"
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "Client"
        Me.OlvColumn2.Width = 218
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "StartDate"
        Me.OlvColumn6.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn6.IsEditable = False
        Me.OlvColumn6.Text = "Start Date"
        Me.OlvColumn6.Width = 100
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "Norrarix.oceanmaster.mastervessel.name"
        Me.OlvColumn7.Text = "Vessel"
        Me.OlvColumn7.Width = 120
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "DateOfArrival"
        Me.OlvColumn8.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn8.IsEditable = False
        Me.OlvColumn8.Text = "Date Of Arrival"
        Me.OlvColumn8.Width = 94
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "PortCallStatus"
        Me.OlvColumn11.Text = "Port Call Status"
        Me.OlvColumn11.Width = 200
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lnkRefreshList
        '
        Me.lnkRefreshList.AutoSize = True
        Me.lnkRefreshList.Location = New System.Drawing.Point(1, 9)
        Me.lnkRefreshList.Name = "lnkRefreshList"
        Me.lnkRefreshList.Size = New System.Drawing.Size(63, 13)
        Me.lnkRefreshList.TabIndex = 126
        Me.lnkRefreshList.TabStop = True
        Me.lnkRefreshList.Text = "Refresh List"
        '
        'colDescription
        '
        Me.colDescription.HeaderText = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colDescription.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.colDescription.Width = 300
        '
        'colDateDischarged
        '
        Me.colDateDischarged.HeaderText = "Date Discharged"
        Me.colDateDischarged.Name = "colDateDischarged"
        Me.colDateDischarged.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colDateDischarged.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'colTonnageDischarged
        '
        Me.colTonnageDischarged.HeaderText = "Tonnage Discharged (MT)"
        Me.colTonnageDischarged.Name = "colTonnageDischarged"
        '
        'colQuantityDischarged
        '
        Me.colQuantityDischarged.HeaderText = " Quantity Discharged"
        Me.colQuantityDischarged.Name = "colQuantityDischarged"
        '
        'colPackageID
        '
        Me.colPackageID.HeaderText = "PackageID"
        Me.colPackageID.Name = "colPackageID"
        Me.colPackageID.ReadOnly = True
        Me.colPackageID.Visible = False
        '
        'colPortCallID
        '
        Me.colPortCallID.HeaderText = "PortcallID"
        Me.colPortCallID.Name = "colPortCallID"
        Me.colPortCallID.ReadOnly = True
        Me.colPortCallID.Visible = False
        '
        'colportcalldischargeID
        '
        Me.colportcalldischargeID.HeaderText = "portcalldischargeID"
        Me.colportcalldischargeID.Name = "colportcalldischargeID"
        Me.colportcalldischargeID.ReadOnly = True
        Me.colportcalldischargeID.Visible = False
        '
        'PackageDescription
        '
        Me.PackageDescription.HeaderText = "Package Description"
        Me.PackageDescription.Name = "PackageDescription"
        Me.PackageDescription.Width = 200
        '
        'txtPackageType
        '
        Me.txtPackageType.HeaderText = "Package Type"
        Me.txtPackageType.Name = "txtPackageType"
        '
        'TonnageDeclared
        '
        Me.TonnageDeclared.HeaderText = "Tonnage Declared (MT)"
        Me.TonnageDeclared.Name = "TonnageDeclared"
        Me.TonnageDeclared.Width = 70
        '
        'TonnageDischarged
        '
        Me.TonnageDischarged.HeaderText = "Total Tonnage Discharged (MT)"
        Me.TonnageDischarged.Name = "TonnageDischarged"
        Me.TonnageDischarged.ReadOnly = True
        Me.TonnageDischarged.Width = 70
        '
        'TonnageDifference
        '
        Me.TonnageDifference.HeaderText = "Tonnage Difference (MT)"
        Me.TonnageDifference.Name = "TonnageDifference"
        '
        'QuantityDeclared
        '
        Me.QuantityDeclared.HeaderText = "Quantity Declared"
        Me.QuantityDeclared.Name = "QuantityDeclared"
        Me.QuantityDeclared.Width = 70
        '
        'QuantityDischarged
        '
        Me.QuantityDischarged.HeaderText = " Total Quantity Discharged"
        Me.QuantityDischarged.Name = "QuantityDischarged"
        Me.QuantityDischarged.ReadOnly = True
        Me.QuantityDischarged.Width = 70
        '
        'QuantityDifference
        '
        Me.QuantityDifference.HeaderText = "Quantity Difference"
        Me.QuantityDifference.Name = "QuantityDifference"
        Me.QuantityDifference.Width = 70
        '
        'txtPackageID
        '
        Me.txtPackageID.HeaderText = "PackageID"
        Me.txtPackageID.Name = "txtPackageID"
        Me.txtPackageID.Visible = False
        '
        'PortcallID
        '
        Me.PortcallID.HeaderText = "PortcallID"
        Me.PortcallID.Name = "PortcallID"
        Me.PortcallID.Visible = False
        '
        'UIPortCalls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1040, 584)
        Me.Controls.Add(Me.lvStevedore)
        Me.Controls.Add(Me.pnlCarNumbers)
        Me.Controls.Add(Me.lnkRefreshList)
        Me.Name = "UIPortCalls"
        Me.Text = "Port Call"
        Me.pnlCarNumbers.ResumeLayout(False)
        Me.pnlCarNumbers.PerformLayout()
        CType(Me.dgvDischarges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPortCallPackages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvStevedore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlCarNumbers As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboVessel As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnVessel As System.Windows.Forms.Button
    Friend WithEvents txtBLNo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpDateOfArrival As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkbxReadyforBilling As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents txtCallNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvStevedore As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents dtpStevedore As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lnkRefreshList As System.Windows.Forms.LinkLabel
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents dtpDateOfDeparture As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dgvPortCallPackages As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboPortCallStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboCallType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboPurposeOfCall As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents dtpBerthDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lnkBLDetails As System.Windows.Forms.LinkLabel
    Friend WithEvents lblVoyage As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblTerminal As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnUpdateDischargeTonnage As Stimulsoft.Controls.StiButton
    Friend WithEvents dgvDischarges As System.Windows.Forms.DataGridView
    Friend WithEvents colDescription As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend colDateDischarged As UIProjectTask.CalendarColumn
    Friend WithEvents colTonnageDischarged As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colQuantityDischarged As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPackageID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPortCallID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colportcalldischargeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PackageDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtPackageType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TonnageDeclared As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TonnageDischarged As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TonnageDifference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDeclared As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDischarged As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDifference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtPackageID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PortcallID As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
