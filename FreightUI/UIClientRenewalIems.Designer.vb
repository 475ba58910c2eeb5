<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIClientRenewalIems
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
        Me.lvResults = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.lblClientCaption = New System.Windows.Forms.Label
        Me.cboClient = New Stimulsoft.Controls.StiComboBox
        Me.lblItemCaption = New System.Windows.Forms.Label
        Me.cboItem = New Stimulsoft.Controls.StiComboBox
        Me.lblExpiryDateCaption = New System.Windows.Forms.Label
        Me.dtpExpiryDate = New System.Windows.Forms.DateTimePicker
        Me.lblLastRenewedCaption = New System.Windows.Forms.Label
        Me.dtpLastRenewed = New System.Windows.Forms.DateTimePicker
        Me.lblDetailsCaption = New System.Windows.Forms.Label
        Me.txtDetails = New System.Windows.Forms.TextBox
        Me.chkItemFinished = New System.Windows.Forms.CheckBox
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
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Client"
        Me.ColumnHeader1.Width = 130
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Item"
        Me.ColumnHeader2.Width = 110
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Expiry"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Last Renewed"
        Me.ColumnHeader4.Width = 85
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Details"
        Me.ColumnHeader5.Width = 90
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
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
        'lblClientCaption
        '
        Me.lblClientCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblClientCaption.Name = "lblClientCaption"
        Me.lblClientCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblClientCaption.Text = "Client:"
        '
        'cboClient
        '
        Me.cboClient.Location = New System.Drawing.Point(130, 10)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(225, 22)
        Me.cboClient.TabIndex = 0
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblItemCaption
        '
        Me.lblItemCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblItemCaption.Name = "lblItemCaption"
        Me.lblItemCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblItemCaption.Text = "Item:"
        '
        'cboItem
        '
        Me.cboItem.Location = New System.Drawing.Point(130, 40)
        Me.cboItem.Name = "cboItem"
        Me.cboItem.Size = New System.Drawing.Size(225, 22)
        Me.cboItem.TabIndex = 1
        Me.cboItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblExpiryDateCaption
        '
        Me.lblExpiryDateCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblExpiryDateCaption.Name = "lblExpiryDateCaption"
        Me.lblExpiryDateCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblExpiryDateCaption.Text = "Expiry Date:"
        '
        'dtpExpiryDate
        '
        Me.dtpExpiryDate.Location = New System.Drawing.Point(130, 70)
        Me.dtpExpiryDate.Name = "dtpExpiryDate"
        Me.dtpExpiryDate.Size = New System.Drawing.Size(225, 22)
        Me.dtpExpiryDate.TabIndex = 2
        Me.dtpExpiryDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblLastRenewedCaption
        '
        Me.lblLastRenewedCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblLastRenewedCaption.Name = "lblLastRenewedCaption"
        Me.lblLastRenewedCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblLastRenewedCaption.Text = "Last Renewed:"
        '
        'dtpLastRenewed
        '
        Me.dtpLastRenewed.Location = New System.Drawing.Point(130, 100)
        Me.dtpLastRenewed.Name = "dtpLastRenewed"
        Me.dtpLastRenewed.Size = New System.Drawing.Size(225, 22)
        Me.dtpLastRenewed.TabIndex = 3
        Me.dtpLastRenewed.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblDetailsCaption
        '
        Me.lblDetailsCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblDetailsCaption.Name = "lblDetailsCaption"
        Me.lblDetailsCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDetailsCaption.Text = "Details:"
        '
        'txtDetails
        '
        Me.txtDetails.Location = New System.Drawing.Point(130, 130)
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(225, 60)
        Me.txtDetails.TabIndex = 4
        Me.txtDetails.Multiline = True
        '
        'chkItemFinished
        '
        Me.chkItemFinished.Location = New System.Drawing.Point(130, 198)
        Me.chkItemFinished.Name = "chkItemFinished"
        Me.chkItemFinished.Size = New System.Drawing.Size(225, 22)
        Me.chkItemFinished.TabIndex = 5
        Me.chkItemFinished.Text = "Finished"
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblClientCaption)
        Me.pnlMain.Controls.Add(Me.cboClient)
        Me.pnlMain.Controls.Add(Me.lblItemCaption)
        Me.pnlMain.Controls.Add(Me.cboItem)
        Me.pnlMain.Controls.Add(Me.lblExpiryDateCaption)
        Me.pnlMain.Controls.Add(Me.dtpExpiryDate)
        Me.pnlMain.Controls.Add(Me.lblLastRenewedCaption)
        Me.pnlMain.Controls.Add(Me.dtpLastRenewed)
        Me.pnlMain.Controls.Add(Me.lblDetailsCaption)
        Me.pnlMain.Controls.Add(Me.txtDetails)
        Me.pnlMain.Controls.Add(Me.chkItemFinished)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 232)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 282)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 282)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 282)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 282)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIClientRenewalIems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 525)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UIClientRenewalIems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Renewal Items"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblClientCaption As System.Windows.Forms.Label
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblItemCaption As System.Windows.Forms.Label
    Friend WithEvents cboItem As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblExpiryDateCaption As System.Windows.Forms.Label
    Friend WithEvents dtpExpiryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblLastRenewedCaption As System.Windows.Forms.Label
    Friend WithEvents dtpLastRenewed As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDetailsCaption As System.Windows.Forms.Label
    Friend WithEvents txtDetails As System.Windows.Forms.TextBox
    Friend WithEvents chkItemFinished As System.Windows.Forms.CheckBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
