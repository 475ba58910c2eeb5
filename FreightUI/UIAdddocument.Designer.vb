<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAdddocument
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
        Me.lblBLCaption = New System.Windows.Forms.Label
        Me.txtBL = New System.Windows.Forms.TextBox
        Me.btnFind = New System.Windows.Forms.Button
        Me.cboHouse = New Stimulsoft.Controls.StiComboBox
        Me.lvResults = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.lblDocTypeCaption = New System.Windows.Forms.Label
        Me.cboDocType = New Stimulsoft.Controls.StiComboBox
        Me.lblDocNameCaption = New System.Windows.Forms.Label
        Me.txtDocName = New System.Windows.Forms.TextBox
        Me.lblDocNumberCaption = New System.Windows.Forms.Label
        Me.txtDocNumber = New System.Windows.Forms.TextBox
        Me.lblDocDateCaption = New System.Windows.Forms.Label
        Me.dtpDocDate = New System.Windows.Forms.DateTimePicker
        Me.lblDescriptionCaption = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.lblFileCaption = New System.Windows.Forms.Label
        Me.txtFile = New System.Windows.Forms.TextBox
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.btnBrowse = New System.Windows.Forms.Button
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
        'lblBLCaption
        '
        Me.lblBLCaption.Location = New System.Drawing.Point(12, 6)
        Me.lblBLCaption.Name = "lblBLCaption"
        Me.lblBLCaption.Size = New System.Drawing.Size(70, 24)
        Me.lblBLCaption.Text = "House BL:"
        Me.lblBLCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(88, 6)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(150, 24)
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(244, 6)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(60, 24)
        Me.btnFind.Text = "&Find"
        '
        'cboHouse
        '
        Me.cboHouse.Location = New System.Drawing.Point(310, 6)
        Me.cboHouse.Name = "cboHouse"
        Me.cboHouse.Size = New System.Drawing.Size(180, 24)
        Me.cboHouse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Document"
        Me.ColumnHeader1.Width = 140
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Type"
        Me.ColumnHeader2.Width = 90
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Number"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Date"
        Me.ColumnHeader4.Width = 75
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Description"
        Me.ColumnHeader5.Width = 100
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
        'lblDocTypeCaption
        '
        Me.lblDocTypeCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblDocTypeCaption.Name = "lblDocTypeCaption"
        Me.lblDocTypeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDocTypeCaption.Text = "Document Type:"
        '
        'cboDocType
        '
        Me.cboDocType.Location = New System.Drawing.Point(130, 10)
        Me.cboDocType.Name = "cboDocType"
        Me.cboDocType.Size = New System.Drawing.Size(225, 22)
        Me.cboDocType.TabIndex = 0
        Me.cboDocType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblDocNameCaption
        '
        Me.lblDocNameCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblDocNameCaption.Name = "lblDocNameCaption"
        Me.lblDocNameCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDocNameCaption.Text = "Document Name:"
        '
        'txtDocName
        '
        Me.txtDocName.Location = New System.Drawing.Point(130, 40)
        Me.txtDocName.Name = "txtDocName"
        Me.txtDocName.Size = New System.Drawing.Size(225, 22)
        Me.txtDocName.TabIndex = 1
        '
        'lblDocNumberCaption
        '
        Me.lblDocNumberCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblDocNumberCaption.Name = "lblDocNumberCaption"
        Me.lblDocNumberCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDocNumberCaption.Text = "Document Number:"
        '
        'txtDocNumber
        '
        Me.txtDocNumber.Location = New System.Drawing.Point(130, 70)
        Me.txtDocNumber.Name = "txtDocNumber"
        Me.txtDocNumber.Size = New System.Drawing.Size(225, 22)
        Me.txtDocNumber.TabIndex = 2
        '
        'lblDocDateCaption
        '
        Me.lblDocDateCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblDocDateCaption.Name = "lblDocDateCaption"
        Me.lblDocDateCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDocDateCaption.Text = "Document Date:"
        '
        'dtpDocDate
        '
        Me.dtpDocDate.Location = New System.Drawing.Point(130, 100)
        Me.dtpDocDate.Name = "dtpDocDate"
        Me.dtpDocDate.Size = New System.Drawing.Size(225, 22)
        Me.dtpDocDate.TabIndex = 3
        Me.dtpDocDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblDescriptionCaption
        '
        Me.lblDescriptionCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblDescriptionCaption.Name = "lblDescriptionCaption"
        Me.lblDescriptionCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDescriptionCaption.Text = "Description:"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(130, 130)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(225, 60)
        Me.txtDescription.TabIndex = 4
        Me.txtDescription.Multiline = True
        '
        'lblFileCaption
        '
        Me.lblFileCaption.Location = New System.Drawing.Point(6, 201)
        Me.lblFileCaption.Name = "lblFileCaption"
        Me.lblFileCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblFileCaption.Text = "File:"
        '
        'txtFile
        '
        Me.txtFile.Location = New System.Drawing.Point(130, 198)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(225, 22)
        Me.txtFile.TabIndex = 5
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblDocTypeCaption)
        Me.pnlMain.Controls.Add(Me.cboDocType)
        Me.pnlMain.Controls.Add(Me.lblDocNameCaption)
        Me.pnlMain.Controls.Add(Me.txtDocName)
        Me.pnlMain.Controls.Add(Me.lblDocNumberCaption)
        Me.pnlMain.Controls.Add(Me.txtDocNumber)
        Me.pnlMain.Controls.Add(Me.lblDocDateCaption)
        Me.pnlMain.Controls.Add(Me.dtpDocDate)
        Me.pnlMain.Controls.Add(Me.lblDescriptionCaption)
        Me.pnlMain.Controls.Add(Me.txtDescription)
        Me.pnlMain.Controls.Add(Me.lblFileCaption)
        Me.pnlMain.Controls.Add(Me.txtFile)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 232)
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(520, 282)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(85, 28)
        Me.btnBrowse.Text = "&Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(610, 282)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(700, 282)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(790, 282)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(520, 316)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIAdddocument
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 525)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblBLCaption)
        Me.Controls.Add(Me.txtBL)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.cboHouse)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UIAdddocument"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Document"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lblBLCaption As System.Windows.Forms.Label
    Friend WithEvents txtBL As System.Windows.Forms.TextBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents cboHouse As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblDocTypeCaption As System.Windows.Forms.Label
    Friend WithEvents cboDocType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblDocNameCaption As System.Windows.Forms.Label
    Friend WithEvents txtDocName As System.Windows.Forms.TextBox
    Friend WithEvents lblDocNumberCaption As System.Windows.Forms.Label
    Friend WithEvents txtDocNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblDocDateCaption As System.Windows.Forms.Label
    Friend WithEvents dtpDocDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDescriptionCaption As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblFileCaption As System.Windows.Forms.Label
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
