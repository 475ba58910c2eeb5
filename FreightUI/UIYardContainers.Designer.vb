<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIYardContainers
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
        Me.lblClientCaption = New System.Windows.Forms.Label
        Me.cboCustomers = New Stimulsoft.Controls.StiComboBox
        Me.btnLoad = New System.Windows.Forms.Button
        Me.lblStatusCaption = New System.Windows.Forms.Label
        Me.cboContainerStatus = New Stimulsoft.Controls.StiComboBox
        Me.lblDetailsCaption = New System.Windows.Forms.Label
        Me.txtDetails = New System.Windows.Forms.TextBox
        Me.lvResults = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.btnUpdateDetails = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnVehicles = New System.Windows.Forms.Button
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
        'lblClientCaption
        '
        Me.lblClientCaption.Location = New System.Drawing.Point(12, 6)
        Me.lblClientCaption.Name = "lblClientCaption"
        Me.lblClientCaption.Size = New System.Drawing.Size(50, 24)
        Me.lblClientCaption.Text = "Client:"
        Me.lblClientCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboCustomers
        '
        Me.cboCustomers.Location = New System.Drawing.Point(68, 6)
        Me.cboCustomers.Name = "cboCustomers"
        Me.cboCustomers.Size = New System.Drawing.Size(260, 24)
        Me.cboCustomers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(334, 6)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(80, 24)
        Me.btnLoad.Text = "&Load All"
        '
        'lblStatusCaption
        '
        Me.lblStatusCaption.Location = New System.Drawing.Point(12, 525)
        Me.lblStatusCaption.Name = "lblStatusCaption"
        Me.lblStatusCaption.Size = New System.Drawing.Size(50, 24)
        Me.lblStatusCaption.Text = "Status:"
        Me.lblStatusCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboContainerStatus
        '
        Me.cboContainerStatus.Location = New System.Drawing.Point(68, 525)
        Me.cboContainerStatus.Name = "cboContainerStatus"
        Me.cboContainerStatus.Size = New System.Drawing.Size(140, 24)
        Me.cboContainerStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblDetailsCaption
        '
        Me.lblDetailsCaption.Location = New System.Drawing.Point(214, 525)
        Me.lblDetailsCaption.Name = "lblDetailsCaption"
        Me.lblDetailsCaption.Size = New System.Drawing.Size(55, 24)
        Me.lblDetailsCaption.Text = "Details:"
        Me.lblDetailsCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDetails
        '
        Me.txtDetails.Location = New System.Drawing.Point(275, 525)
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(400, 24)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Yard"
        Me.ColumnHeader1.Width = 110
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Container"
        Me.ColumnHeader2.Width = 110
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Status"
        Me.ColumnHeader3.Width = 90
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Date In"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Expected Out"
        Me.ColumnHeader5.Width = 85
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Days Over"
        Me.ColumnHeader6.Width = 70
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Client"
        Me.ColumnHeader7.Width = 170
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Details"
        Me.ColumnHeader8.Width = 150
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 40)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(860, 450)
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'btnUpdateDetails
        '
        Me.btnUpdateDetails.Location = New System.Drawing.Point(12, 560)
        Me.btnUpdateDetails.Name = "btnUpdateDetails"
        Me.btnUpdateDetails.Size = New System.Drawing.Size(85, 28)
        Me.btnUpdateDetails.Text = "&Update"
        Me.btnUpdateDetails.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(102, 560)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Remove"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnVehicles
        '
        Me.btnVehicles.Location = New System.Drawing.Point(192, 560)
        Me.btnVehicles.Name = "btnVehicles"
        Me.btnVehicles.Size = New System.Drawing.Size(85, 28)
        Me.btnVehicles.Text = "&Vehicles"
        Me.btnVehicles.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(282, 560)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIYardContainers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 600)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblClientCaption)
        Me.Controls.Add(Me.cboCustomers)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.lblStatusCaption)
        Me.Controls.Add(Me.cboContainerStatus)
        Me.Controls.Add(Me.lblDetailsCaption)
        Me.Controls.Add(Me.txtDetails)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnUpdateDetails)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnVehicles)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UIYardContainers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yard Containers"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lblClientCaption As System.Windows.Forms.Label
    Friend WithEvents cboCustomers As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents lblStatusCaption As System.Windows.Forms.Label
    Friend WithEvents cboContainerStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblDetailsCaption As System.Windows.Forms.Label
    Friend WithEvents txtDetails As System.Windows.Forms.TextBox
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnUpdateDetails As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnVehicles As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
