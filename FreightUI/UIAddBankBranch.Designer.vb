<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAddBankBranch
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
        Me.lblBankCaption = New System.Windows.Forms.Label
        Me.cboBank = New Stimulsoft.Controls.StiComboBox
        Me.lblBranchNameCaption = New System.Windows.Forms.Label
        Me.txtBranchName = New System.Windows.Forms.TextBox
        Me.lblBranchCodeCaption = New System.Windows.Forms.Label
        Me.txtBranchCode = New System.Windows.Forms.TextBox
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
        Me.ColumnHeader1.Text = "Branch"
        Me.ColumnHeader1.Width = 200
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Code"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Bank"
        Me.ColumnHeader3.Width = 180
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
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
        'lblBankCaption
        '
        Me.lblBankCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblBankCaption.Name = "lblBankCaption"
        Me.lblBankCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblBankCaption.Text = "Bank:"
        '
        'cboBank
        '
        Me.cboBank.Location = New System.Drawing.Point(130, 10)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(225, 22)
        Me.cboBank.TabIndex = 0
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblBranchNameCaption
        '
        Me.lblBranchNameCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblBranchNameCaption.Name = "lblBranchNameCaption"
        Me.lblBranchNameCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblBranchNameCaption.Text = "Branch Name:"
        '
        'txtBranchName
        '
        Me.txtBranchName.Location = New System.Drawing.Point(130, 40)
        Me.txtBranchName.Name = "txtBranchName"
        Me.txtBranchName.Size = New System.Drawing.Size(225, 22)
        Me.txtBranchName.TabIndex = 1
        '
        'lblBranchCodeCaption
        '
        Me.lblBranchCodeCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblBranchCodeCaption.Name = "lblBranchCodeCaption"
        Me.lblBranchCodeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblBranchCodeCaption.Text = "Branch Code:"
        '
        'txtBranchCode
        '
        Me.txtBranchCode.Location = New System.Drawing.Point(130, 70)
        Me.txtBranchCode.Name = "txtBranchCode"
        Me.txtBranchCode.Size = New System.Drawing.Size(225, 22)
        Me.txtBranchCode.TabIndex = 2
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblBankCaption)
        Me.pnlMain.Controls.Add(Me.cboBank)
        Me.pnlMain.Controls.Add(Me.lblBranchNameCaption)
        Me.pnlMain.Controls.Add(Me.txtBranchName)
        Me.pnlMain.Controls.Add(Me.lblBranchCodeCaption)
        Me.pnlMain.Controls.Add(Me.txtBranchCode)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 104)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 154)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 154)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 154)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 154)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIAddBankBranch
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
        Me.Name = "UIAddBankBranch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bank Branches"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblBankCaption As System.Windows.Forms.Label
    Friend WithEvents cboBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblBranchNameCaption As System.Windows.Forms.Label
    Friend WithEvents txtBranchName As System.Windows.Forms.TextBox
    Friend WithEvents lblBranchCodeCaption As System.Windows.Forms.Label
    Friend WithEvents txtBranchCode As System.Windows.Forms.TextBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
