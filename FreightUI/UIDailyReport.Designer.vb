<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDailyReport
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
        Me.components = New System.ComponentModel.Container()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.txtRefund = New MaskedTextBox.MaskedTextBox()
        Me.txtAmountSpent = New MaskedTextBox.MaskedTextBox()
        Me.txtAmtGiven = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblRefund = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.txtReportDetails = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpRemDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.pnlMain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(501, 31)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Values.Description = "Day report"
        Me.KryptonHeader1.Values.Heading = "My Daily Reports"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'txtRefund
        '
        Me.txtRefund.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRefund.ForeColor = System.Drawing.Color.Red
        Me.txtRefund.Location = New System.Drawing.Point(148, 227)
        Me.txtRefund.Masked = MaskedTextBox.Mask.Currency
        Me.txtRefund.Name = "txtRefund"
        Me.txtRefund.Size = New System.Drawing.Size(82, 26)
        Me.txtRefund.TabIndex = 39
        Me.txtRefund.Text = "0"
        '
        'txtAmountSpent
        '
        Me.txtAmountSpent.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountSpent.ForeColor = System.Drawing.Color.Red
        Me.txtAmountSpent.Location = New System.Drawing.Point(349, 184)
        Me.txtAmountSpent.Masked = MaskedTextBox.Mask.Currency
        Me.txtAmountSpent.Name = "txtAmountSpent"
        Me.txtAmountSpent.Size = New System.Drawing.Size(107, 26)
        Me.txtAmountSpent.TabIndex = 40
        Me.txtAmountSpent.Text = "0"
        '
        'txtAmtGiven
        '
        Me.txtAmtGiven.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmtGiven.ForeColor = System.Drawing.Color.Red
        Me.txtAmtGiven.Location = New System.Drawing.Point(112, 184)
        Me.txtAmtGiven.Masked = MaskedTextBox.Mask.Currency
        Me.txtAmtGiven.Name = "txtAmtGiven"
        Me.txtAmtGiven.Size = New System.Drawing.Size(118, 26)
        Me.txtAmtGiven.TabIndex = 41
        Me.txtAmtGiven.Text = "0"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(6, 184)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel1.TabIndex = 42
        Me.KryptonLabel1.Values.Text = "Amount Given:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(258, 184)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel2.TabIndex = 42
        Me.KryptonLabel2.Values.Text = "Amount Spent:"
        '
        'lblRefund
        '
        Me.lblRefund.Location = New System.Drawing.Point(5, 227)
        Me.lblRefund.Name = "lblRefund"
        Me.lblRefund.Size = New System.Drawing.Size(124, 20)
        Me.lblRefund.TabIndex = 42
        Me.lblRefund.Values.Text = "Refund to employee:"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(113, 326)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(104, 38)
        Me.btnAdd.TabIndex = 43
        Me.btnAdd.Text = "&New Report"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(332, 326)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(104, 38)
        Me.btnCancel.TabIndex = 43
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.Controls.Add(Me.txtReportDetails)
        Me.pnlMain.Controls.Add(Me.KryptonLabel4)
        Me.pnlMain.Controls.Add(Me.dtpRemDate)
        Me.pnlMain.Controls.Add(Me.lblRefund)
        Me.pnlMain.Controls.Add(Me.KryptonLabel5)
        Me.pnlMain.Controls.Add(Me.txtRefund)
        Me.pnlMain.Controls.Add(Me.KryptonLabel2)
        Me.pnlMain.Controls.Add(Me.txtAmountSpent)
        Me.pnlMain.Controls.Add(Me.KryptonLabel1)
        Me.pnlMain.Controls.Add(Me.txtAmtGiven)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(12, 49)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(479, 271)
        Me.pnlMain.TabIndex = 44
        '
        'txtReportDetails
        '
        Me.txtReportDetails.Location = New System.Drawing.Point(112, 52)
        Me.txtReportDetails.MaxLength = 200
        Me.txtReportDetails.Multiline = True
        Me.txtReportDetails.Name = "txtReportDetails"
        Me.txtReportDetails.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.txtReportDetails.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtReportDetails.Size = New System.Drawing.Size(351, 112)
        Me.txtReportDetails.StateCommon.Content.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReportDetails.StateNormal.Content.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReportDetails.TabIndex = 1
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(18, 52)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(90, 20)
        Me.KryptonLabel4.TabIndex = 0
        Me.KryptonLabel4.Values.Text = "Report Details:"
        '
        'dtpRemDate
        '
        Me.dtpRemDate.Location = New System.Drawing.Point(112, 15)
        Me.dtpRemDate.Name = "dtpRemDate"
        Me.dtpRemDate.Size = New System.Drawing.Size(217, 20)
        Me.dtpRemDate.TabIndex = 3
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(28, 15)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel5.TabIndex = 4
        Me.KryptonLabel5.Values.Text = "Report Date:"
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(2, 368)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(250, 19)
        Me.lblSaveResults.TabIndex = 72
        '
        'Worker
        '
        Me.Worker.Interval = 2500
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'UIDailyReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(501, 393)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIDailyReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daily Report"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents txtRefund As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtAmountSpent As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtAmtGiven As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblRefund As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents txtReportDetails As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpRemDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents Worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
