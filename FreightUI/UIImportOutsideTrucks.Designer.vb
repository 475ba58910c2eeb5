<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIImportOutsideTrucks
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
        Me.lblOwnerCaption = New System.Windows.Forms.Label
        Me.cboOwner = New Stimulsoft.Controls.StiComboBox
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.lblRegCaption = New System.Windows.Forms.Label
        Me.txtRegNos = New System.Windows.Forms.TextBox
        Me.lvResults = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.btnImport = New System.Windows.Forms.Button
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
        'lblOwnerCaption
        '
        Me.lblOwnerCaption.Location = New System.Drawing.Point(12, 6)
        Me.lblOwnerCaption.Name = "lblOwnerCaption"
        Me.lblOwnerCaption.Size = New System.Drawing.Size(50, 24)
        Me.lblOwnerCaption.Text = "Owner:"
        Me.lblOwnerCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboOwner
        '
        Me.cboOwner.Location = New System.Drawing.Point(68, 6)
        Me.cboOwner.Name = "cboOwner"
        Me.cboOwner.Size = New System.Drawing.Size(260, 24)
        Me.cboOwner.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(334, 6)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(85, 24)
        Me.btnBrowse.Text = "&Browse..."
        '
        'lblRegCaption
        '
        Me.lblRegCaption.Location = New System.Drawing.Point(12, 525)
        Me.lblRegCaption.Name = "lblRegCaption"
        Me.lblRegCaption.Size = New System.Drawing.Size(105, 24)
        Me.lblRegCaption.Text = "Registration Nos:"
        Me.lblRegCaption.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRegNos
        '
        Me.txtRegNos.Location = New System.Drawing.Point(123, 525)
        Me.txtRegNos.Name = "txtRegNos"
        Me.txtRegNos.Size = New System.Drawing.Size(600, 24)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Registration No."
        Me.ColumnHeader1.Width = 200
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Owner"
        Me.ColumnHeader2.Width = 300
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "In Use"
        Me.ColumnHeader3.Width = 80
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
        Me.lvResults.Size = New System.Drawing.Size(860, 450)
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(12, 560)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(85, 28)
        Me.btnImport.Text = "&Import"
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(102, 560)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIImportOutsideTrucks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 600)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblOwnerCaption)
        Me.Controls.Add(Me.cboOwner)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lblRegCaption)
        Me.Controls.Add(Me.txtRegNos)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UIImportOutsideTrucks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Outside Trucks"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lblOwnerCaption As System.Windows.Forms.Label
    Friend WithEvents cboOwner As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents lblRegCaption As System.Windows.Forms.Label
    Friend WithEvents txtRegNos As System.Windows.Forms.TextBox
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
