<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UISales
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
        Me.components = New System.ComponentModel.Container
        Me.lblResults = New System.Windows.Forms.Label
        Me.lblSaveResults = New System.Windows.Forms.Label
        Me.lblId = New System.Windows.Forms.Label
        Me.lblFromCaption = New System.Windows.Forms.Label
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker
        Me.lblToCaption = New System.Windows.Forms.Label
        Me.dtpTo = New System.Windows.Forms.DateTimePicker
        Me.btnLoad = New System.Windows.Forms.Button
        Me.lvResults = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.lblBillOfLadingCaption = New System.Windows.Forms.Label
        Me.txtBillOfLading = New System.Windows.Forms.TextBox
        Me.lblOriginCaption = New System.Windows.Forms.Label
        Me.cboOrigin = New Stimulsoft.Controls.StiComboBox
        Me.lblDestinationCaption = New System.Windows.Forms.Label
        Me.cboDestination = New Stimulsoft.Controls.StiComboBox
        Me.lblVehicleCaption = New System.Windows.Forms.Label
        Me.cboVehicle = New Stimulsoft.Controls.StiComboBox
        Me.lblSaleDateCaption = New System.Windows.Forms.Label
        Me.dtpSaleDate = New System.Windows.Forms.DateTimePicker
        Me.lblAmountCaption = New System.Windows.Forms.Label
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.lblPaymentModeCaption = New System.Windows.Forms.Label
        Me.cboPaymentMode = New Stimulsoft.Controls.StiComboBox
        Me.lblChequeNoCaption = New System.Windows.Forms.Label
        Me.txtChequeNo = New System.Windows.Forms.TextBox
        Me.lblBankCaption = New System.Windows.Forms.Label
        Me.cboBank = New Stimulsoft.Controls.StiComboBox
        Me.lblAccountCaption = New System.Windows.Forms.Label
        Me.cboAccount = New Stimulsoft.Controls.StiComboBox
        Me.lblDescriptionCaption = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblResults
        '
        Me.lblResults.Location = New System.Drawing.Point(12, 496)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(237, 20)
        '
        'lblSaveResults
        '
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(250, 496)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(300, 20)
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(820, 496)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(40, 20)
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'lblFromCaption
        '
        Me.lblFromCaption.Location = New System.Drawing.Point(12, 6)
        Me.lblFromCaption.Name = "lblFromCaption"
        Me.lblFromCaption.Size = New System.Drawing.Size(40, 24)
        Me.lblFromCaption.Text = "From:"
        Me.lblFromCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpFrom
        '
        Me.dtpFrom.Location = New System.Drawing.Point(58, 6)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(100, 24)
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblToCaption
        '
        Me.lblToCaption.Location = New System.Drawing.Point(164, 6)
        Me.lblToCaption.Name = "lblToCaption"
        Me.lblToCaption.Size = New System.Drawing.Size(30, 24)
        Me.lblToCaption.Text = "To:"
        Me.lblToCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpTo
        '
        Me.dtpTo.Location = New System.Drawing.Point(200, 6)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(100, 24)
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(306, 6)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(70, 24)
        Me.btnLoad.Text = "&Load"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date"
        Me.ColumnHeader1.Width = 70
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "BL"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "From"
        Me.ColumnHeader3.Width = 70
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "To"
        Me.ColumnHeader4.Width = 70
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Vehicle"
        Me.ColumnHeader5.Width = 70
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Amount"
        Me.ColumnHeader6.Width = 70
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Paid By"
        Me.ColumnHeader7.Width = 55
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 40)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(500, 450)
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'lblBillOfLadingCaption
        '
        Me.lblBillOfLadingCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblBillOfLadingCaption.Name = "lblBillOfLadingCaption"
        Me.lblBillOfLadingCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblBillOfLadingCaption.Text = "Bill Of Lading:"
        '
        'txtBillOfLading
        '
        Me.txtBillOfLading.Location = New System.Drawing.Point(130, 10)
        Me.txtBillOfLading.Name = "txtBillOfLading"
        Me.txtBillOfLading.Size = New System.Drawing.Size(225, 22)
        Me.txtBillOfLading.TabIndex = 0
        '
        'lblOriginCaption
        '
        Me.lblOriginCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblOriginCaption.Name = "lblOriginCaption"
        Me.lblOriginCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblOriginCaption.Text = "From:"
        '
        'cboOrigin
        '
        Me.cboOrigin.Location = New System.Drawing.Point(130, 40)
        Me.cboOrigin.Name = "cboOrigin"
        Me.cboOrigin.Size = New System.Drawing.Size(225, 22)
        Me.cboOrigin.TabIndex = 1
        Me.cboOrigin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblDestinationCaption
        '
        Me.lblDestinationCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblDestinationCaption.Name = "lblDestinationCaption"
        Me.lblDestinationCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDestinationCaption.Text = "To:"
        '
        'cboDestination
        '
        Me.cboDestination.Location = New System.Drawing.Point(130, 70)
        Me.cboDestination.Name = "cboDestination"
        Me.cboDestination.Size = New System.Drawing.Size(225, 22)
        Me.cboDestination.TabIndex = 2
        Me.cboDestination.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblVehicleCaption
        '
        Me.lblVehicleCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblVehicleCaption.Name = "lblVehicleCaption"
        Me.lblVehicleCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblVehicleCaption.Text = "Vehicle:"
        '
        'cboVehicle
        '
        Me.cboVehicle.Location = New System.Drawing.Point(130, 100)
        Me.cboVehicle.Name = "cboVehicle"
        Me.cboVehicle.Size = New System.Drawing.Size(225, 22)
        Me.cboVehicle.TabIndex = 3
        Me.cboVehicle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblSaleDateCaption
        '
        Me.lblSaleDateCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblSaleDateCaption.Name = "lblSaleDateCaption"
        Me.lblSaleDateCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblSaleDateCaption.Text = "Date:"
        '
        'dtpSaleDate
        '
        Me.dtpSaleDate.Location = New System.Drawing.Point(130, 130)
        Me.dtpSaleDate.Name = "dtpSaleDate"
        Me.dtpSaleDate.Size = New System.Drawing.Size(225, 22)
        Me.dtpSaleDate.TabIndex = 4
        Me.dtpSaleDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblAmountCaption
        '
        Me.lblAmountCaption.Location = New System.Drawing.Point(6, 163)
        Me.lblAmountCaption.Name = "lblAmountCaption"
        Me.lblAmountCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblAmountCaption.Text = "Amount:"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(130, 160)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(225, 22)
        Me.txtAmount.TabIndex = 5
        '
        'lblPaymentModeCaption
        '
        Me.lblPaymentModeCaption.Location = New System.Drawing.Point(6, 193)
        Me.lblPaymentModeCaption.Name = "lblPaymentModeCaption"
        Me.lblPaymentModeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblPaymentModeCaption.Text = "Payment Mode:"
        '
        'cboPaymentMode
        '
        Me.cboPaymentMode.Location = New System.Drawing.Point(130, 190)
        Me.cboPaymentMode.Name = "cboPaymentMode"
        Me.cboPaymentMode.Size = New System.Drawing.Size(225, 22)
        Me.cboPaymentMode.TabIndex = 6
        Me.cboPaymentMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblChequeNoCaption
        '
        Me.lblChequeNoCaption.Location = New System.Drawing.Point(6, 223)
        Me.lblChequeNoCaption.Name = "lblChequeNoCaption"
        Me.lblChequeNoCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblChequeNoCaption.Text = "Cheque No.:"
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(130, 220)
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(225, 22)
        Me.txtChequeNo.TabIndex = 7
        '
        'lblBankCaption
        '
        Me.lblBankCaption.Location = New System.Drawing.Point(6, 253)
        Me.lblBankCaption.Name = "lblBankCaption"
        Me.lblBankCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblBankCaption.Text = "Bank:"
        '
        'cboBank
        '
        Me.cboBank.Location = New System.Drawing.Point(130, 250)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(225, 22)
        Me.cboBank.TabIndex = 8
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblAccountCaption
        '
        Me.lblAccountCaption.Location = New System.Drawing.Point(6, 283)
        Me.lblAccountCaption.Name = "lblAccountCaption"
        Me.lblAccountCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblAccountCaption.Text = "Paid Into:"
        '
        'cboAccount
        '
        Me.cboAccount.Location = New System.Drawing.Point(130, 280)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Size = New System.Drawing.Size(225, 22)
        Me.cboAccount.TabIndex = 9
        Me.cboAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblDescriptionCaption
        '
        Me.lblDescriptionCaption.Location = New System.Drawing.Point(6, 313)
        Me.lblDescriptionCaption.Name = "lblDescriptionCaption"
        Me.lblDescriptionCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDescriptionCaption.Text = "Description:"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(130, 310)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(225, 60)
        Me.txtDescription.TabIndex = 10
        Me.txtDescription.Multiline = True
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblBillOfLadingCaption)
        Me.pnlMain.Controls.Add(Me.txtBillOfLading)
        Me.pnlMain.Controls.Add(Me.lblOriginCaption)
        Me.pnlMain.Controls.Add(Me.cboOrigin)
        Me.pnlMain.Controls.Add(Me.lblDestinationCaption)
        Me.pnlMain.Controls.Add(Me.cboDestination)
        Me.pnlMain.Controls.Add(Me.lblVehicleCaption)
        Me.pnlMain.Controls.Add(Me.cboVehicle)
        Me.pnlMain.Controls.Add(Me.lblSaleDateCaption)
        Me.pnlMain.Controls.Add(Me.dtpSaleDate)
        Me.pnlMain.Controls.Add(Me.lblAmountCaption)
        Me.pnlMain.Controls.Add(Me.txtAmount)
        Me.pnlMain.Controls.Add(Me.lblPaymentModeCaption)
        Me.pnlMain.Controls.Add(Me.cboPaymentMode)
        Me.pnlMain.Controls.Add(Me.lblChequeNoCaption)
        Me.pnlMain.Controls.Add(Me.txtChequeNo)
        Me.pnlMain.Controls.Add(Me.lblBankCaption)
        Me.pnlMain.Controls.Add(Me.cboBank)
        Me.pnlMain.Controls.Add(Me.lblAccountCaption)
        Me.pnlMain.Controls.Add(Me.cboAccount)
        Me.pnlMain.Controls.Add(Me.lblDescriptionCaption)
        Me.pnlMain.Controls.Add(Me.txtDescription)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 382)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 432)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 432)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 432)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 432)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UISales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 525)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblFromCaption)
        Me.Controls.Add(Me.dtpFrom)
        Me.Controls.Add(Me.lblToCaption)
        Me.Controls.Add(Me.dtpTo)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UISales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transport Sales"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lblFromCaption As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblToCaption As System.Windows.Forms.Label
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblBillOfLadingCaption As System.Windows.Forms.Label
    Friend WithEvents txtBillOfLading As System.Windows.Forms.TextBox
    Friend WithEvents lblOriginCaption As System.Windows.Forms.Label
    Friend WithEvents cboOrigin As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblDestinationCaption As System.Windows.Forms.Label
    Friend WithEvents cboDestination As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblVehicleCaption As System.Windows.Forms.Label
    Friend WithEvents cboVehicle As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblSaleDateCaption As System.Windows.Forms.Label
    Friend WithEvents dtpSaleDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAmountCaption As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblPaymentModeCaption As System.Windows.Forms.Label
    Friend WithEvents cboPaymentMode As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblChequeNoCaption As System.Windows.Forms.Label
    Friend WithEvents txtChequeNo As System.Windows.Forms.TextBox
    Friend WithEvents lblBankCaption As System.Windows.Forms.Label
    Friend WithEvents cboBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblAccountCaption As System.Windows.Forms.Label
    Friend WithEvents cboAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblDescriptionCaption As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
