<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UISelectWarehseOutgoingPackages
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
        Me.lblHouseCaption = New System.Windows.Forms.Label
        Me.cboHouse = New Stimulsoft.Controls.StiComboBox
        Me.btnLoad = New System.Windows.Forms.Button
        Me.lblReleaseCaption = New System.Windows.Forms.Label
        Me.txtReleaseNo = New System.Windows.Forms.TextBox
        Me.lblAuthCaption = New System.Windows.Forms.Label
        Me.cboAuthorizedBy = New Stimulsoft.Controls.StiComboBox
        Me.lblCommentsCaption = New System.Windows.Forms.Label
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.lvResults = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.btnRelease = New System.Windows.Forms.Button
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
        'lblHouseCaption
        '
        Me.lblHouseCaption.Location = New System.Drawing.Point(12, 6)
        Me.lblHouseCaption.Name = "lblHouseCaption"
        Me.lblHouseCaption.Size = New System.Drawing.Size(50, 24)
        Me.lblHouseCaption.Text = "House:"
        Me.lblHouseCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboHouse
        '
        Me.cboHouse.Location = New System.Drawing.Point(68, 6)
        Me.cboHouse.Name = "cboHouse"
        Me.cboHouse.Size = New System.Drawing.Size(360, 24)
        Me.cboHouse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(434, 6)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(70, 24)
        Me.btnLoad.Text = "&Load"
        '
        'lblReleaseCaption
        '
        Me.lblReleaseCaption.Location = New System.Drawing.Point(12, 525)
        Me.lblReleaseCaption.Name = "lblReleaseCaption"
        Me.lblReleaseCaption.Size = New System.Drawing.Size(75, 24)
        Me.lblReleaseCaption.Text = "Release No:"
        Me.lblReleaseCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtReleaseNo
        '
        Me.txtReleaseNo.Location = New System.Drawing.Point(93, 525)
        Me.txtReleaseNo.Name = "txtReleaseNo"
        Me.txtReleaseNo.Size = New System.Drawing.Size(110, 24)
        '
        'lblAuthCaption
        '
        Me.lblAuthCaption.Location = New System.Drawing.Point(209, 525)
        Me.lblAuthCaption.Name = "lblAuthCaption"
        Me.lblAuthCaption.Size = New System.Drawing.Size(90, 24)
        Me.lblAuthCaption.Text = "Authorised By:"
        Me.lblAuthCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboAuthorizedBy
        '
        Me.cboAuthorizedBy.Location = New System.Drawing.Point(305, 525)
        Me.cboAuthorizedBy.Name = "cboAuthorizedBy"
        Me.cboAuthorizedBy.Size = New System.Drawing.Size(180, 24)
        Me.cboAuthorizedBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblCommentsCaption
        '
        Me.lblCommentsCaption.Location = New System.Drawing.Point(491, 525)
        Me.lblCommentsCaption.Name = "lblCommentsCaption"
        Me.lblCommentsCaption.Size = New System.Drawing.Size(70, 24)
        Me.lblCommentsCaption.Text = "Comments:"
        Me.lblCommentsCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(567, 525)
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(220, 24)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "House BL"
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Description"
        Me.ColumnHeader2.Width = 190
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Type"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Serial No."
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Pkgs"
        Me.ColumnHeader5.Width = 50
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Left"
        Me.ColumnHeader6.Width = 50
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Warehouse"
        Me.ColumnHeader7.Width = 120
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Shelf"
        Me.ColumnHeader8.Width = 80
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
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
        'btnRelease
        '
        Me.btnRelease.Location = New System.Drawing.Point(12, 560)
        Me.btnRelease.Name = "btnRelease"
        Me.btnRelease.Size = New System.Drawing.Size(85, 28)
        Me.btnRelease.Text = "&Release"
        Me.btnRelease.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(102, 560)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UISelectWarehseOutgoingPackages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 600)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblHouseCaption)
        Me.Controls.Add(Me.cboHouse)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.lblReleaseCaption)
        Me.Controls.Add(Me.txtReleaseNo)
        Me.Controls.Add(Me.lblAuthCaption)
        Me.Controls.Add(Me.cboAuthorizedBy)
        Me.Controls.Add(Me.lblCommentsCaption)
        Me.Controls.Add(Me.txtComments)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnRelease)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UISelectWarehseOutgoingPackages"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Outgoing Packages"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lblHouseCaption As System.Windows.Forms.Label
    Friend WithEvents cboHouse As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents lblReleaseCaption As System.Windows.Forms.Label
    Friend WithEvents txtReleaseNo As System.Windows.Forms.TextBox
    Friend WithEvents lblAuthCaption As System.Windows.Forms.Label
    Friend WithEvents cboAuthorizedBy As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCommentsCaption As System.Windows.Forms.Label
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnRelease As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
