<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UITransportVehicles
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
        Me.lblVehicleCaption = New System.Windows.Forms.Label
        Me.cboVehicle = New Stimulsoft.Controls.StiComboBox
        Me.lblDriverCaption = New System.Windows.Forms.Label
        Me.cboDriver = New Stimulsoft.Controls.StiComboBox
        Me.lblJobDateCaption = New System.Windows.Forms.Label
        Me.dtpJobDate = New System.Windows.Forms.DateTimePicker
        Me.lblDirectionCaption = New System.Windows.Forms.Label
        Me.cboDirection = New Stimulsoft.Controls.StiComboBox
        Me.lblDestinationTypeCaption = New System.Windows.Forms.Label
        Me.cboDestinationType = New Stimulsoft.Controls.StiComboBox
        Me.chkJobDone = New System.Windows.Forms.CheckBox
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
        Me.ColumnHeader1.Text = "Vehicle"
        Me.ColumnHeader1.Width = 90
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Driver"
        Me.ColumnHeader2.Width = 140
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Date"
        Me.ColumnHeader3.Width = 75
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Direction"
        Me.ColumnHeader4.Width = 60
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Yard"
        Me.ColumnHeader5.Width = 90
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Done"
        Me.ColumnHeader6.Width = 40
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
        'lblVehicleCaption
        '
        Me.lblVehicleCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblVehicleCaption.Name = "lblVehicleCaption"
        Me.lblVehicleCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblVehicleCaption.Text = "Vehicle:"
        '
        'cboVehicle
        '
        Me.cboVehicle.Location = New System.Drawing.Point(130, 10)
        Me.cboVehicle.Name = "cboVehicle"
        Me.cboVehicle.Size = New System.Drawing.Size(225, 22)
        Me.cboVehicle.TabIndex = 0
        Me.cboVehicle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblDriverCaption
        '
        Me.lblDriverCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblDriverCaption.Name = "lblDriverCaption"
        Me.lblDriverCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDriverCaption.Text = "Driver:"
        '
        'cboDriver
        '
        Me.cboDriver.Location = New System.Drawing.Point(130, 40)
        Me.cboDriver.Name = "cboDriver"
        Me.cboDriver.Size = New System.Drawing.Size(225, 22)
        Me.cboDriver.TabIndex = 1
        Me.cboDriver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblJobDateCaption
        '
        Me.lblJobDateCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblJobDateCaption.Name = "lblJobDateCaption"
        Me.lblJobDateCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblJobDateCaption.Text = "Date:"
        '
        'dtpJobDate
        '
        Me.dtpJobDate.Location = New System.Drawing.Point(130, 70)
        Me.dtpJobDate.Name = "dtpJobDate"
        Me.dtpJobDate.Size = New System.Drawing.Size(225, 22)
        Me.dtpJobDate.TabIndex = 2
        Me.dtpJobDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblDirectionCaption
        '
        Me.lblDirectionCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblDirectionCaption.Name = "lblDirectionCaption"
        Me.lblDirectionCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDirectionCaption.Text = "Direction:"
        '
        'cboDirection
        '
        Me.cboDirection.Location = New System.Drawing.Point(130, 100)
        Me.cboDirection.Name = "cboDirection"
        Me.cboDirection.Size = New System.Drawing.Size(225, 22)
        Me.cboDirection.TabIndex = 3
        Me.cboDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblDestinationTypeCaption
        '
        Me.lblDestinationTypeCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblDestinationTypeCaption.Name = "lblDestinationTypeCaption"
        Me.lblDestinationTypeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDestinationTypeCaption.Text = "Destination:"
        '
        'cboDestinationType
        '
        Me.cboDestinationType.Location = New System.Drawing.Point(130, 130)
        Me.cboDestinationType.Name = "cboDestinationType"
        Me.cboDestinationType.Size = New System.Drawing.Size(225, 22)
        Me.cboDestinationType.TabIndex = 4
        Me.cboDestinationType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'chkJobDone
        '
        Me.chkJobDone.Location = New System.Drawing.Point(130, 160)
        Me.chkJobDone.Name = "chkJobDone"
        Me.chkJobDone.Size = New System.Drawing.Size(225, 22)
        Me.chkJobDone.TabIndex = 5
        Me.chkJobDone.Text = "Job Done"
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblVehicleCaption)
        Me.pnlMain.Controls.Add(Me.cboVehicle)
        Me.pnlMain.Controls.Add(Me.lblDriverCaption)
        Me.pnlMain.Controls.Add(Me.cboDriver)
        Me.pnlMain.Controls.Add(Me.lblJobDateCaption)
        Me.pnlMain.Controls.Add(Me.dtpJobDate)
        Me.pnlMain.Controls.Add(Me.lblDirectionCaption)
        Me.pnlMain.Controls.Add(Me.cboDirection)
        Me.pnlMain.Controls.Add(Me.lblDestinationTypeCaption)
        Me.pnlMain.Controls.Add(Me.cboDestinationType)
        Me.pnlMain.Controls.Add(Me.chkJobDone)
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
        'UITransportVehicles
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
        Me.Name = "UITransportVehicles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transport Vehicles"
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
    Friend WithEvents lblVehicleCaption As System.Windows.Forms.Label
    Friend WithEvents cboVehicle As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblDriverCaption As System.Windows.Forms.Label
    Friend WithEvents cboDriver As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblJobDateCaption As System.Windows.Forms.Label
    Friend WithEvents dtpJobDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDirectionCaption As System.Windows.Forms.Label
    Friend WithEvents cboDirection As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblDestinationTypeCaption As System.Windows.Forms.Label
    Friend WithEvents cboDestinationType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkJobDone As System.Windows.Forms.CheckBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
