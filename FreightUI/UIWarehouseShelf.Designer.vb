<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIWarehouseShelf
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
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.lblWarehouseCaption = New System.Windows.Forms.Label
        Me.cboWarehouse = New Stimulsoft.Controls.StiComboBox
        Me.lblShelfCodeCaption = New System.Windows.Forms.Label
        Me.txtShelfCode = New System.Windows.Forms.TextBox
        Me.lblShelfTypeCaption = New System.Windows.Forms.Label
        Me.cboShelfType = New Stimulsoft.Controls.StiComboBox
        Me.lblStatusCaption = New System.Windows.Forms.Label
        Me.cboStatus = New Stimulsoft.Controls.StiComboBox
        Me.lblQtyCaption = New System.Windows.Forms.Label
        Me.txtQty = New System.Windows.Forms.TextBox
        Me.lblChargeCaption = New System.Windows.Forms.Label
        Me.cboCharge = New Stimulsoft.Controls.StiComboBox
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
        Me.ColumnHeader1.Text = "Shelf Code"
        Me.ColumnHeader1.Width = 90
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Warehouse"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Type"
        Me.ColumnHeader3.Width = 90
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Status"
        Me.ColumnHeader4.Width = 70
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Qty"
        Me.ColumnHeader5.Width = 50
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Charge"
        Me.ColumnHeader6.Width = 90
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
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
        'lblWarehouseCaption
        '
        Me.lblWarehouseCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblWarehouseCaption.Name = "lblWarehouseCaption"
        Me.lblWarehouseCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblWarehouseCaption.Text = "Warehouse:"
        '
        'cboWarehouse
        '
        Me.cboWarehouse.Location = New System.Drawing.Point(130, 10)
        Me.cboWarehouse.Name = "cboWarehouse"
        Me.cboWarehouse.Size = New System.Drawing.Size(225, 22)
        Me.cboWarehouse.TabIndex = 0
        Me.cboWarehouse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblShelfCodeCaption
        '
        Me.lblShelfCodeCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblShelfCodeCaption.Name = "lblShelfCodeCaption"
        Me.lblShelfCodeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblShelfCodeCaption.Text = "Shelf Code:"
        '
        'txtShelfCode
        '
        Me.txtShelfCode.Location = New System.Drawing.Point(130, 40)
        Me.txtShelfCode.Name = "txtShelfCode"
        Me.txtShelfCode.Size = New System.Drawing.Size(225, 22)
        Me.txtShelfCode.TabIndex = 1
        '
        'lblShelfTypeCaption
        '
        Me.lblShelfTypeCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblShelfTypeCaption.Name = "lblShelfTypeCaption"
        Me.lblShelfTypeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblShelfTypeCaption.Text = "Shelf Type:"
        '
        'cboShelfType
        '
        Me.cboShelfType.Location = New System.Drawing.Point(130, 70)
        Me.cboShelfType.Name = "cboShelfType"
        Me.cboShelfType.Size = New System.Drawing.Size(225, 22)
        Me.cboShelfType.TabIndex = 2
        Me.cboShelfType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblStatusCaption
        '
        Me.lblStatusCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblStatusCaption.Name = "lblStatusCaption"
        Me.lblStatusCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblStatusCaption.Text = "Status:"
        '
        'cboStatus
        '
        Me.cboStatus.Location = New System.Drawing.Point(130, 100)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(225, 22)
        Me.cboStatus.TabIndex = 3
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblQtyCaption
        '
        Me.lblQtyCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblQtyCaption.Name = "lblQtyCaption"
        Me.lblQtyCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblQtyCaption.Text = "Quantity:"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(130, 130)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(225, 22)
        Me.txtQty.TabIndex = 4
        '
        'lblChargeCaption
        '
        Me.lblChargeCaption.Location = New System.Drawing.Point(6, 163)
        Me.lblChargeCaption.Name = "lblChargeCaption"
        Me.lblChargeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblChargeCaption.Text = "Charge:"
        '
        'cboCharge
        '
        Me.cboCharge.Location = New System.Drawing.Point(130, 160)
        Me.cboCharge.Name = "cboCharge"
        Me.cboCharge.Size = New System.Drawing.Size(225, 22)
        Me.cboCharge.TabIndex = 5
        Me.cboCharge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblWarehouseCaption)
        Me.pnlMain.Controls.Add(Me.cboWarehouse)
        Me.pnlMain.Controls.Add(Me.lblShelfCodeCaption)
        Me.pnlMain.Controls.Add(Me.txtShelfCode)
        Me.pnlMain.Controls.Add(Me.lblShelfTypeCaption)
        Me.pnlMain.Controls.Add(Me.cboShelfType)
        Me.pnlMain.Controls.Add(Me.lblStatusCaption)
        Me.pnlMain.Controls.Add(Me.cboStatus)
        Me.pnlMain.Controls.Add(Me.lblQtyCaption)
        Me.pnlMain.Controls.Add(Me.txtQty)
        Me.pnlMain.Controls.Add(Me.lblChargeCaption)
        Me.pnlMain.Controls.Add(Me.cboCharge)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 194)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 244)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 244)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 244)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 244)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIWarehouseShelf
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
        Me.Name = "UIWarehouseShelf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Warehouse Shelves"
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
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblWarehouseCaption As System.Windows.Forms.Label
    Friend WithEvents cboWarehouse As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblShelfCodeCaption As System.Windows.Forms.Label
    Friend WithEvents txtShelfCode As System.Windows.Forms.TextBox
    Friend WithEvents lblShelfTypeCaption As System.Windows.Forms.Label
    Friend WithEvents cboShelfType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblStatusCaption As System.Windows.Forms.Label
    Friend WithEvents cboStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblQtyCaption As System.Windows.Forms.Label
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents lblChargeCaption As System.Windows.Forms.Label
    Friend WithEvents cboCharge As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
