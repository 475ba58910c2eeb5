<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIGoodsReceipt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboConsignees = New Stimulsoft.Controls.StiComboBox
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.lblTotDel = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblTotQty = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.btnSave = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lvPackages = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.lvItems = New System.Windows.Forms.ListView
        Me.colPKGID = New System.Windows.Forms.ColumnHeader
        Me.colDescription = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.dtpCollectionDate = New System.Windows.Forms.DateTimePicker
        Me.btnNote = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.dtGoodsReceivedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtGoodsReceivedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 14)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Importer / Consignee:"
        '
        'cboConsignees
        '
        Me.cboConsignees.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConsignees.FormattingEnabled = True
        Me.cboConsignees.Location = New System.Drawing.Point(121, 6)
        Me.cboConsignees.Name = "cboConsignees"
        Me.cboConsignees.Size = New System.Drawing.Size(217, 21)
        Me.cboConsignees.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.cboConsignees, "Please change the TRACKING STATUS of the HOUSE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to select the consignee.")
        '
        'txtComments
        '
        Me.txtComments.Enabled = False
        Me.txtComments.Location = New System.Drawing.Point(121, 76)
        Me.txtComments.MaxLength = 200
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.Size = New System.Drawing.Size(217, 57)
        Me.txtComments.TabIndex = 1
        Me.txtComments.Text = "None"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblTotDel)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.lblTotQty)
        Me.KryptonPanel1.Controls.Add(Me.btnSave)
        Me.KryptonPanel1.Controls.Add(Me.lvPackages)
        Me.KryptonPanel1.Controls.Add(Me.ListBox1)
        Me.KryptonPanel1.Controls.Add(Me.lvItems)
        Me.KryptonPanel1.Controls.Add(Me.dtpCollectionDate)
        Me.KryptonPanel1.Controls.Add(Me.btnNote)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.cboConsignees)
        Me.KryptonPanel1.Controls.Add(Me.txtComments)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(730, 376)
        Me.KryptonPanel1.TabIndex = 2
        '
        'lblTotDel
        '
        Me.lblTotDel.Location = New System.Drawing.Point(455, 291)
        Me.lblTotDel.Name = "lblTotDel"
        Me.lblTotDel.Size = New System.Drawing.Size(16, 19)
        Me.lblTotDel.TabIndex = 17
        Me.lblTotDel.Text = "0"
        Me.lblTotDel.Values.ExtraText = ""
        Me.lblTotDel.Values.Image = Nothing
        Me.lblTotDel.Values.Text = "0"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(320, 291)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(38, 19)
        Me.KryptonLabel1.TabIndex = 17
        Me.KryptonLabel1.Text = "Total:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Total:"
        '
        'lblTotQty
        '
        Me.lblTotQty.Location = New System.Drawing.Point(404, 291)
        Me.lblTotQty.Name = "lblTotQty"
        Me.lblTotQty.Size = New System.Drawing.Size(16, 19)
        Me.lblTotQty.TabIndex = 17
        Me.lblTotQty.Text = "0"
        Me.lblTotQty.Values.ExtraText = ""
        Me.lblTotQty.Values.Image = Nothing
        Me.lblTotQty.Values.Text = "0"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(592, 291)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(128, 33)
        Me.btnSave.TabIndex = 16
        Me.btnSave.Text = "&Deliver"
        Me.btnSave.Values.ExtraText = ""
        Me.btnSave.Values.Image = Nothing
        Me.btnSave.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnSave.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnSave.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnSave.Values.Text = "&Deliver"
        '
        'lvPackages
        '
        Me.lvPackages.CheckBoxes = True
        Me.lvPackages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvPackages.FullRowSelect = True
        Me.lvPackages.GridLines = True
        Me.lvPackages.Location = New System.Drawing.Point(354, 6)
        Me.lvPackages.MultiSelect = False
        Me.lvPackages.Name = "lvPackages"
        Me.lvPackages.Size = New System.Drawing.Size(366, 127)
        Me.lvPackages.TabIndex = 15
        Me.lvPackages.UseCompatibleStateImageBehavior = False
        Me.lvPackages.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Pkg ID"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Description"
        Me.ColumnHeader3.Width = 295
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.White
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Items.AddRange(New Object() {"Background of Packages delivered are  coloured.", "To deliver a package check it and click the button."})
        Me.ListBox1.Location = New System.Drawing.Point(38, 291)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(251, 46)
        Me.ListBox1.TabIndex = 4
        '
        'lvItems
        '
        Me.lvItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colPKGID, Me.colDescription, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader1, Me.ColumnHeader6})
        Me.lvItems.FullRowSelect = True
        Me.lvItems.GridLines = True
        Me.lvItems.LabelEdit = True
        Me.lvItems.Location = New System.Drawing.Point(60, 139)
        Me.lvItems.Name = "lvItems"
        Me.lvItems.Size = New System.Drawing.Size(660, 147)
        Me.lvItems.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvItems.TabIndex = 14
        Me.lvItems.UseCompatibleStateImageBehavior = False
        Me.lvItems.View = System.Windows.Forms.View.Details
        '
        'colPKGID
        '
        Me.colPKGID.Text = "Q'ty to Del'vr"
        Me.colPKGID.Width = 79
        '
        'colDescription
        '
        Me.colDescription.Text = "Item"
        Me.colDescription.Width = 262
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Qty"
        Me.ColumnHeader4.Width = 50
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Q'ty Del'vrd"
        Me.ColumnHeader5.Width = 76
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Q'ty Left"
        Me.ColumnHeader1.Width = 64
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Last Date Collected"
        Me.ColumnHeader6.Width = 120
        '
        'dtpCollectionDate
        '
        Me.dtpCollectionDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCollectionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCollectionDate.Location = New System.Drawing.Point(121, 41)
        Me.dtpCollectionDate.Name = "dtpCollectionDate"
        Me.dtpCollectionDate.Size = New System.Drawing.Size(217, 20)
        Me.dtpCollectionDate.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.dtpCollectionDate, "Date on which package was collected.")
        '
        'btnNote
        '
        Me.btnNote.Enabled = False
        Me.btnNote.Location = New System.Drawing.Point(592, 330)
        Me.btnNote.Name = "btnNote"
        Me.btnNote.Size = New System.Drawing.Size(126, 33)
        Me.btnNote.StateNormal.Content.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNote.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNote.TabIndex = 12
        Me.btnNote.Text = "Print Note"
        Me.btnNote.Values.ExtraText = ""
        Me.btnNote.Values.Image = Nothing
        Me.btnNote.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnNote.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnNote.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnNote.Values.Text = "Print Note"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(55, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 14)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Comments:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(35, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 14)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Collection Date:"
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 50000
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'dtGoodsReceivedBindingSource
        '
        Me.dtGoodsReceivedBindingSource.DataMember = "dtGoodsReceived"
        Me.dtGoodsReceivedBindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dtUserBindingSource
        '
        Me.dtUserBindingSource.DataMember = "dtUser"
        Me.dtUserBindingSource.DataSource = Me.dsFreight
        '
        'UIGoodsReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(730, 390)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "UIGoodsReceipt"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Package Collection Receipt"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtGoodsReceivedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboConsignees As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnNote As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpCollectionDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lvItems As System.Windows.Forms.ListView
    Friend WithEvents colPKGID As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDescription As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents dtGoodsReceivedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents dtUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvPackages As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnSave As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblTotDel As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblTotQty As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
End Class
