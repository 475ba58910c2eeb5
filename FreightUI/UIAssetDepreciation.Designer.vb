<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAssetDepreciation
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
        components = New System.ComponentModel.Container()
        KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        cboFixedAssetType = New Stimulsoft.Controls.StiComboBox()
        lblAssetDescription = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        txtBillCurRate = New MaskedTextBox.MaskedTextBox()
        cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Label23 = New System.Windows.Forms.Label()
        KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        dtpdepDate = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        cboYear = New Stimulsoft.Controls.StiComboBox()
        btnProcess = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        lvDepreciation = New System.Windows.Forms.ListView()
        ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        lblResults = New System.Windows.Forms.Label()
        lblSaveResults = New System.Windows.Forms.Label()
        worker = New System.Windows.Forms.Timer(components)
        CType(KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.cboFixedAssetType)
        Me.KryptonPanel1.Controls.Add(Me.lblAssetDescription)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel9)
        Me.KryptonPanel1.Controls.Add(Me.txtBillCurRate)
        Me.KryptonPanel1.Controls.Add(Me.cboCurrency)
        Me.KryptonPanel1.Controls.Add(Me.Label23)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.dtpdepDate)
        Me.KryptonPanel1.Location = New System.Drawing.Point(12, 7)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(242, 208)
        Me.KryptonPanel1.TabIndex = 0
        '
        'cboFixedAssetType
        '
        Me.cboFixedAssetType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFixedAssetType.FormattingEnabled = True
        Me.cboFixedAssetType.Location = New System.Drawing.Point(7, 99)
        Me.cboFixedAssetType.Name = "cboFixedAssetType"
        Me.cboFixedAssetType.Size = New System.Drawing.Size(226, 21)
        Me.cboFixedAssetType.TabIndex = 175
        Me.cboFixedAssetType.Visible = False
        '
        'lblAssetDescription
        '
        Me.lblAssetDescription.Location = New System.Drawing.Point(7, 73)
        Me.lblAssetDescription.Name = "lblAssetDescription"
        Me.lblAssetDescription.Size = New System.Drawing.Size(49, 20)
        Me.lblAssetDescription.TabIndex = 174
        Me.lblAssetDescription.Values.Text = "FxRate:"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(23, 161)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel9.TabIndex = 173
        Me.KryptonLabel9.Values.Text = "FxRate:"
        '
        'txtBillCurRate
        '
        Me.txtBillCurRate.Location = New System.Drawing.Point(77, 161)
        Me.txtBillCurRate.Masked = MaskedTextBox.Mask.Currency
        Me.txtBillCurRate.MaxLength = 10
        Me.txtBillCurRate.Name = "txtBillCurRate"
        Me.txtBillCurRate.Size = New System.Drawing.Size(62, 20)
        Me.txtBillCurRate.TabIndex = 172
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(77, 134)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboCurrency.TabIndex = 170
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(4, 134)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 15)
        Me.Label23.TabIndex = 171
        Me.Label23.Text = "Currency:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(103, 20)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "Accounting Year:"
        '
        'dtpdepDate
        '
        Me.dtpdepDate.CustomFormat = "MMM yyyy"
        Me.dtpdepDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpdepDate.Location = New System.Drawing.Point(3, 30)
        Me.dtpdepDate.Name = "dtpdepDate"
        Me.dtpdepDate.Size = New System.Drawing.Size(230, 21)
        Me.dtpdepDate.StateCommon.Content.Padding = New System.Windows.Forms.Padding(20, -1, -1, -1)
        Me.dtpdepDate.TabIndex = 169
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.FormattingEnabled = True
        Me.cboYear.Items.AddRange(New Object() {"VEHICLE", "VEHICLE PART", "EQUIPMENT", "SYSTEM", "FACILITY", "CASH CAPITAL"})
        Me.cboYear.Location = New System.Drawing.Point(485, 243)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(230, 21)
        Me.cboYear.TabIndex = 164
        Me.cboYear.Visible = False
        '
        'btnProcess
        '
        Me.btnProcess.Location = New System.Drawing.Point(11, 226)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(132, 38)
        Me.btnProcess.TabIndex = 165
        Me.btnProcess.Values.Text = "Depreciate"
        '
        'lvDepreciation
        '
        Me.lvDepreciation.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvDepreciation.GridLines = True
        Me.lvDepreciation.HideSelection = False
        Me.lvDepreciation.Location = New System.Drawing.Point(260, 7)
        Me.lvDepreciation.Name = "lvDepreciation"
        Me.lvDepreciation.Size = New System.Drawing.Size(455, 208)
        Me.lvDepreciation.TabIndex = 166
        Me.lvDepreciation.UseCompatibleStateImageBehavior = False
        Me.lvDepreciation.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Year"
        Me.ColumnHeader1.Width = 142
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Depreciation"
        Me.ColumnHeader2.Width = 152
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Net Book Value"
        Me.ColumnHeader3.Width = 109
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Location = New System.Drawing.Point(9, 289)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(237, 25)
        Me.lblResults.TabIndex = 168
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(15, 304)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(253, 25)
        Me.lblSaveResults.TabIndex = 167
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'UIAssetDepreciation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(727, 334)
        Me.Controls.Add(Me.cboYear)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lvDepreciation)
        Me.Controls.Add(Me.btnProcess)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIAssetDepreciation"
        Me.Text = "UIAssetDepreciation"
        CType(KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        KryptonPanel1.ResumeLayout(False)
        KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboYear As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnProcess As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lvDepreciation As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents dtpdepDate As ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtBillCurRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblAssetDescription As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboFixedAssetType As Stimulsoft.Controls.StiComboBox
End Class
