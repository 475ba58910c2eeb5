<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UITransportToShipyard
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
        Me.btnLoad = New System.Windows.Forms.Button
        Me.lblShipYardCaption = New System.Windows.Forms.Label
        Me.cboShipYard = New Stimulsoft.Controls.StiComboBox
        Me.lblVehicleCaption = New System.Windows.Forms.Label
        Me.cboVehicle = New Stimulsoft.Controls.StiComboBox
        Me.lblDriverCaption = New System.Windows.Forms.Label
        Me.cboDriver = New Stimulsoft.Controls.StiComboBox
        Me.dtpJobDate = New System.Windows.Forms.DateTimePicker
        Me.lvResults = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.btnMove = New System.Windows.Forms.Button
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
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(12, 6)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(80, 24)
        Me.btnLoad.Text = "&Refresh"
        '
        'lblShipYardCaption
        '
        Me.lblShipYardCaption.Location = New System.Drawing.Point(12, 525)
        Me.lblShipYardCaption.Name = "lblShipYardCaption"
        Me.lblShipYardCaption.Size = New System.Drawing.Size(60, 24)
        Me.lblShipYardCaption.Text = "Shipyard:"
        Me.lblShipYardCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboShipYard
        '
        Me.cboShipYard.Location = New System.Drawing.Point(78, 525)
        Me.cboShipYard.Name = "cboShipYard"
        Me.cboShipYard.Size = New System.Drawing.Size(150, 24)
        Me.cboShipYard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblVehicleCaption
        '
        Me.lblVehicleCaption.Location = New System.Drawing.Point(234, 525)
        Me.lblVehicleCaption.Name = "lblVehicleCaption"
        Me.lblVehicleCaption.Size = New System.Drawing.Size(55, 24)
        Me.lblVehicleCaption.Text = "Vehicle:"
        Me.lblVehicleCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboVehicle
        '
        Me.cboVehicle.Location = New System.Drawing.Point(295, 525)
        Me.cboVehicle.Name = "cboVehicle"
        Me.cboVehicle.Size = New System.Drawing.Size(110, 24)
        Me.cboVehicle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblDriverCaption
        '
        Me.lblDriverCaption.Location = New System.Drawing.Point(411, 525)
        Me.lblDriverCaption.Name = "lblDriverCaption"
        Me.lblDriverCaption.Size = New System.Drawing.Size(50, 24)
        Me.lblDriverCaption.Text = "Driver:"
        Me.lblDriverCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboDriver
        '
        Me.cboDriver.Location = New System.Drawing.Point(467, 525)
        Me.cboDriver.Name = "cboDriver"
        Me.cboDriver.Size = New System.Drawing.Size(170, 24)
        Me.cboDriver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'dtpJobDate
        '
        Me.dtpJobDate.Location = New System.Drawing.Point(643, 525)
        Me.dtpJobDate.Name = "dtpJobDate"
        Me.dtpJobDate.Size = New System.Drawing.Size(100, 24)
        Me.dtpJobDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Container"
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Status"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "From Yard"
        Me.ColumnHeader3.Width = 140
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Client"
        Me.ColumnHeader4.Width = 200
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Booking"
        Me.ColumnHeader5.Width = 110
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Permit"
        Me.ColumnHeader6.Width = 110
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.CheckBoxes = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 40)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(860, 450)
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'btnMove
        '
        Me.btnMove.Location = New System.Drawing.Point(12, 560)
        Me.btnMove.Name = "btnMove"
        Me.btnMove.Size = New System.Drawing.Size(85, 28)
        Me.btnMove.Text = "&Move"
        Me.btnMove.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(102, 560)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UITransportToShipyard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 600)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.lblShipYardCaption)
        Me.Controls.Add(Me.cboShipYard)
        Me.Controls.Add(Me.lblVehicleCaption)
        Me.Controls.Add(Me.cboVehicle)
        Me.Controls.Add(Me.lblDriverCaption)
        Me.Controls.Add(Me.cboDriver)
        Me.Controls.Add(Me.dtpJobDate)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnMove)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UITransportToShipyard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Move Containers To Shipyard"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents lblShipYardCaption As System.Windows.Forms.Label
    Friend WithEvents cboShipYard As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblVehicleCaption As System.Windows.Forms.Label
    Friend WithEvents cboVehicle As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblDriverCaption As System.Windows.Forms.Label
    Friend WithEvents cboDriver As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpJobDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnMove As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
