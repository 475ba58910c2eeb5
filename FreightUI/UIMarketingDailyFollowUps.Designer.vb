<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIMarketingDailyFollowUps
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
        Me.lvCampaigns = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.btnNewClient = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtProgressStatus = New System.Windows.Forms.TextBox()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        CType(Me.lvCampaigns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvCampaigns
        '
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn3)
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn1)
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn5)
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn6)
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn7)
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn4)
        Me.lvCampaigns.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvCampaigns.CellEditUseWholeCell = False
        Me.lvCampaigns.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn4})
        Me.lvCampaigns.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvCampaigns.FullRowSelect = True
        Me.lvCampaigns.GridLines = True
        Me.lvCampaigns.HideSelection = False
        Me.lvCampaigns.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvCampaigns.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvCampaigns.Location = New System.Drawing.Point(2, 70)
        Me.lvCampaigns.MultiSelect = False
        Me.lvCampaigns.Name = "lvCampaigns"
        Me.lvCampaigns.ShowItemCountOnGroups = True
        Me.lvCampaigns.Size = New System.Drawing.Size(1217, 305)
        Me.lvCampaigns.SpaceBetweenGroups = 2
        Me.lvCampaigns.TabIndex = 1
        Me.lvCampaigns.UseCompatibleStateImageBehavior = False
        Me.lvCampaigns.View = System.Windows.Forms.View.Details
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "CampaignStatus"
        Me.OlvColumn3.IsVisible = False
        Me.OlvColumn3.Text = "Status"
        Me.OlvColumn3.Width = 1
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "client.name"
        Me.OlvColumn1.Text = "Client"
        Me.OlvColumn1.Width = 230
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "user.Employee.CompleteName"
        Me.OlvColumn5.Text = "Employee"
        Me.OlvColumn5.Width = 160
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "LastFollowUpDate"
        Me.OlvColumn6.AspectToStringFormat = "{0:D}"
        Me.OlvColumn6.Text = "Last FollowUp Date"
        Me.OlvColumn6.Width = 130
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "CampaignStatusDetails"
        Me.OlvColumn7.Text = "Status Details"
        Me.OlvColumn7.Width = 400
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "ContactPerson.contactname"
        Me.OlvColumn4.Text = "Contact Name"
        Me.OlvColumn4.Width = 120
        '
        'btnNewClient
        '
        Me.btnNewClient.Location = New System.Drawing.Point(220, 43)
        Me.btnNewClient.Name = "btnNewClient"
        Me.btnNewClient.Size = New System.Drawing.Size(148, 25)
        Me.btnNewClient.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewClient.TabIndex = 23
        Me.btnNewClient.Values.Text = "New Client Details"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(62, 16)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(306, 21)
        Me.cboClient.TabIndex = 21
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(12, 12)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel2.TabIndex = 22
        Me.KryptonLabel2.Values.Text = "Client:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(394, 16)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel4.TabIndex = 24
        Me.KryptonLabel4.Values.Text = "Remarks:"
        '
        'txtProgressStatus
        '
        Me.txtProgressStatus.Location = New System.Drawing.Point(460, 12)
        Me.txtProgressStatus.MaxLength = 300
        Me.txtProgressStatus.Multiline = True
        Me.txtProgressStatus.Name = "txtProgressStatus"
        Me.txtProgressStatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProgressStatus.Size = New System.Drawing.Size(341, 52)
        Me.txtProgressStatus.TabIndex = 25
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(968, 12)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(100, 52)
        Me.btnUpdate.TabIndex = 26
        Me.btnUpdate.Text = "UPDATE"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "ddd, dd MMM yyyy : HH:mm"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(807, 26)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(155, 20)
        Me.dtpDate.TabIndex = 27
        '
        'UIMarketingDailyFollowUps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 387)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.KryptonLabel4)
        Me.Controls.Add(Me.txtProgressStatus)
        Me.Controls.Add(Me.btnNewClient)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.lvCampaigns)
        Me.Name = "UIMarketingDailyFollowUps"
        Me.Text = "UIMarketingDailyFollowUps"
        CType(Me.lvCampaigns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvCampaigns As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnNewClient As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtProgressStatus As System.Windows.Forms.TextBox
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
End Class
