<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SofwareVersions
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkbxStore = New System.Windows.Forms.CheckBox()
        Me.chkbxStevedore = New System.Windows.Forms.CheckBox()
        Me.chkbxExport = New System.Windows.Forms.CheckBox()
        Me.btnUse = New System.Windows.Forms.Button()
        Me.rbClearing = New System.Windows.Forms.RadioButton()
        Me.rbConsolidation = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbAll = New System.Windows.Forms.RadioButton()
        Me.rbBasicNContainerNPayroll = New System.Windows.Forms.RadioButton()
        Me.rbBasicNFreight = New System.Windows.Forms.RadioButton()
        Me.rbBasicNPayrollNFreight = New System.Windows.Forms.RadioButton()
        Me.rbVersion = New System.Windows.Forms.Button()
        Me.rbBasic = New System.Windows.Forms.RadioButton()
        Me.rbAdvanceNPayroll = New System.Windows.Forms.RadioButton()
        Me.rbAdvance = New System.Windows.Forms.RadioButton()
        Me.rbBasicNPayroll = New System.Windows.Forms.RadioButton()
        Me.rbBasicDocManagement = New System.Windows.Forms.RadioButton()
        Me.btnMultiCompany = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbMultiNo = New System.Windows.Forms.RadioButton()
        Me.rbMultiYes = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rbWarehouseNone = New System.Windows.Forms.RadioButton()
        Me.rbWarehouseClearing = New System.Windows.Forms.RadioButton()
        Me.rbWarehouseExclusive = New System.Windows.Forms.RadioButton()
        Me.btnSetWarehouse = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.chkbxMainHr = New System.Windows.Forms.CheckBox()
        Me.chkbxMainSteveDore = New System.Windows.Forms.CheckBox()
        Me.chkbxMainConsolidation = New System.Windows.Forms.CheckBox()
        Me.chkbxMainStore = New System.Windows.Forms.CheckBox()
        Me.chkbxMainExport = New System.Windows.Forms.CheckBox()
        Me.chkbxMainPayroll = New System.Windows.Forms.CheckBox()
        Me.chkbxMainDocManagement = New System.Windows.Forms.CheckBox()
        Me.btnSoftwareVersion = New System.Windows.Forms.Button()
        Me.chkbxTransport = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkbxStore)
        Me.GroupBox1.Controls.Add(Me.chkbxStevedore)
        Me.GroupBox1.Controls.Add(Me.chkbxExport)
        Me.GroupBox1.Controls.Add(Me.btnUse)
        Me.GroupBox1.Controls.Add(Me.rbClearing)
        Me.GroupBox1.Controls.Add(Me.rbConsolidation)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(372, 106)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Company Software Use"
        '
        'chkbxStore
        '
        Me.chkbxStore.AutoSize = True
        Me.chkbxStore.Location = New System.Drawing.Point(186, 80)
        Me.chkbxStore.Name = "chkbxStore"
        Me.chkbxStore.Size = New System.Drawing.Size(51, 17)
        Me.chkbxStore.TabIndex = 6
        Me.chkbxStore.Text = "Store"
        Me.chkbxStore.UseVisualStyleBackColor = True
        '
        'chkbxStevedore
        '
        Me.chkbxStevedore.AutoSize = True
        Me.chkbxStevedore.Location = New System.Drawing.Point(92, 80)
        Me.chkbxStevedore.Name = "chkbxStevedore"
        Me.chkbxStevedore.Size = New System.Drawing.Size(75, 17)
        Me.chkbxStevedore.TabIndex = 5
        Me.chkbxStevedore.Text = "Stevedore"
        Me.chkbxStevedore.UseVisualStyleBackColor = True
        '
        'chkbxExport
        '
        Me.chkbxExport.AutoSize = True
        Me.chkbxExport.Location = New System.Drawing.Point(15, 80)
        Me.chkbxExport.Name = "chkbxExport"
        Me.chkbxExport.Size = New System.Drawing.Size(56, 17)
        Me.chkbxExport.TabIndex = 4
        Me.chkbxExport.Text = "Export"
        Me.chkbxExport.UseVisualStyleBackColor = True
        '
        'btnUse
        '
        Me.btnUse.Location = New System.Drawing.Point(280, 19)
        Me.btnUse.Name = "btnUse"
        Me.btnUse.Size = New System.Drawing.Size(86, 22)
        Me.btnUse.TabIndex = 2
        Me.btnUse.Text = "OK"
        Me.btnUse.UseVisualStyleBackColor = True
        '
        'rbClearing
        '
        Me.rbClearing.AutoSize = True
        Me.rbClearing.Location = New System.Drawing.Point(134, 22)
        Me.rbClearing.Name = "rbClearing"
        Me.rbClearing.Size = New System.Drawing.Size(63, 17)
        Me.rbClearing.TabIndex = 1
        Me.rbClearing.TabStop = True
        Me.rbClearing.Text = "Clearing"
        Me.rbClearing.UseVisualStyleBackColor = True
        '
        'rbConsolidation
        '
        Me.rbConsolidation.AutoSize = True
        Me.rbConsolidation.Location = New System.Drawing.Point(15, 19)
        Me.rbConsolidation.Name = "rbConsolidation"
        Me.rbConsolidation.Size = New System.Drawing.Size(88, 17)
        Me.rbConsolidation.TabIndex = 0
        Me.rbConsolidation.TabStop = True
        Me.rbConsolidation.Text = "Consolidation"
        Me.rbConsolidation.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbAll)
        Me.GroupBox2.Controls.Add(Me.rbBasicNContainerNPayroll)
        Me.GroupBox2.Controls.Add(Me.rbBasicNFreight)
        Me.GroupBox2.Controls.Add(Me.rbBasicNPayrollNFreight)
        Me.GroupBox2.Controls.Add(Me.rbVersion)
        Me.GroupBox2.Controls.Add(Me.rbBasic)
        Me.GroupBox2.Controls.Add(Me.rbAdvanceNPayroll)
        Me.GroupBox2.Controls.Add(Me.rbAdvance)
        Me.GroupBox2.Controls.Add(Me.rbBasicNPayroll)
        Me.GroupBox2.Controls.Add(Me.rbBasicDocManagement)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(665, 282)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Software Version"
        '
        'rbAll
        '
        Me.rbAll.AutoSize = True
        Me.rbAll.Location = New System.Drawing.Point(8, 210)
        Me.rbAll.Name = "rbAll"
        Me.rbAll.Size = New System.Drawing.Size(260, 17)
        Me.rbAll.TabIndex = 10
        Me.rbAll.TabStop = True
        Me.rbAll.Text = "Basic + Container Management + Payroll + Freight"
        Me.rbAll.UseVisualStyleBackColor = True
        '
        'rbBasicNContainerNPayroll
        '
        Me.rbBasicNContainerNPayroll.AutoSize = True
        Me.rbBasicNContainerNPayroll.Location = New System.Drawing.Point(8, 173)
        Me.rbBasicNContainerNPayroll.Name = "rbBasicNContainerNPayroll"
        Me.rbBasicNContainerNPayroll.Size = New System.Drawing.Size(216, 17)
        Me.rbBasicNContainerNPayroll.TabIndex = 9
        Me.rbBasicNContainerNPayroll.TabStop = True
        Me.rbBasicNContainerNPayroll.Text = "Basic + Container Management + Payroll"
        Me.rbBasicNContainerNPayroll.UseVisualStyleBackColor = True
        '
        'rbBasicNFreight
        '
        Me.rbBasicNFreight.AutoSize = True
        Me.rbBasicNFreight.Location = New System.Drawing.Point(8, 108)
        Me.rbBasicNFreight.Name = "rbBasicNFreight"
        Me.rbBasicNFreight.Size = New System.Drawing.Size(95, 17)
        Me.rbBasicNFreight.TabIndex = 8
        Me.rbBasicNFreight.TabStop = True
        Me.rbBasicNFreight.Text = "Basic + Freight"
        Me.rbBasicNFreight.UseVisualStyleBackColor = True
        '
        'rbBasicNPayrollNFreight
        '
        Me.rbBasicNPayrollNFreight.AutoSize = True
        Me.rbBasicNPayrollNFreight.Location = New System.Drawing.Point(8, 140)
        Me.rbBasicNPayrollNFreight.Name = "rbBasicNPayrollNFreight"
        Me.rbBasicNPayrollNFreight.Size = New System.Drawing.Size(141, 17)
        Me.rbBasicNPayrollNFreight.TabIndex = 7
        Me.rbBasicNPayrollNFreight.TabStop = True
        Me.rbBasicNPayrollNFreight.Text = "Basic  + Payroll + Freight"
        Me.rbBasicNPayrollNFreight.UseVisualStyleBackColor = True
        '
        'rbVersion
        '
        Me.rbVersion.Location = New System.Drawing.Point(6, 246)
        Me.rbVersion.Name = "rbVersion"
        Me.rbVersion.Size = New System.Drawing.Size(86, 22)
        Me.rbVersion.TabIndex = 2
        Me.rbVersion.Text = "OK"
        Me.rbVersion.UseVisualStyleBackColor = True
        '
        'rbBasic
        '
        Me.rbBasic.AutoSize = True
        Me.rbBasic.Location = New System.Drawing.Point(8, 19)
        Me.rbBasic.Name = "rbBasic"
        Me.rbBasic.Size = New System.Drawing.Size(51, 17)
        Me.rbBasic.TabIndex = 6
        Me.rbBasic.TabStop = True
        Me.rbBasic.Text = "Basic"
        Me.rbBasic.UseVisualStyleBackColor = True
        '
        'rbAdvanceNPayroll
        '
        Me.rbAdvanceNPayroll.AutoSize = True
        Me.rbAdvanceNPayroll.Location = New System.Drawing.Point(293, 251)
        Me.rbAdvanceNPayroll.Name = "rbAdvanceNPayroll"
        Me.rbAdvanceNPayroll.Size = New System.Drawing.Size(111, 17)
        Me.rbAdvanceNPayroll.TabIndex = 5
        Me.rbAdvanceNPayroll.TabStop = True
        Me.rbAdvanceNPayroll.Text = "Advance + Payroll"
        Me.rbAdvanceNPayroll.UseVisualStyleBackColor = True
        '
        'rbAdvance
        '
        Me.rbAdvance.AutoSize = True
        Me.rbAdvance.Location = New System.Drawing.Point(198, 251)
        Me.rbAdvance.Name = "rbAdvance"
        Me.rbAdvance.Size = New System.Drawing.Size(68, 17)
        Me.rbAdvance.TabIndex = 4
        Me.rbAdvance.TabStop = True
        Me.rbAdvance.Text = "Advance"
        Me.rbAdvance.UseVisualStyleBackColor = True
        '
        'rbBasicNPayroll
        '
        Me.rbBasicNPayroll.AutoSize = True
        Me.rbBasicNPayroll.Location = New System.Drawing.Point(103, 19)
        Me.rbBasicNPayroll.Name = "rbBasicNPayroll"
        Me.rbBasicNPayroll.Size = New System.Drawing.Size(94, 17)
        Me.rbBasicNPayroll.TabIndex = 2
        Me.rbBasicNPayroll.TabStop = True
        Me.rbBasicNPayroll.Text = "Basic + Payroll"
        Me.rbBasicNPayroll.UseVisualStyleBackColor = True
        '
        'rbBasicDocManagement
        '
        Me.rbBasicDocManagement.AutoSize = True
        Me.rbBasicDocManagement.Location = New System.Drawing.Point(225, 19)
        Me.rbBasicDocManagement.Name = "rbBasicDocManagement"
        Me.rbBasicDocManagement.Size = New System.Drawing.Size(177, 17)
        Me.rbBasicDocManagement.TabIndex = 1
        Me.rbBasicDocManagement.TabStop = True
        Me.rbBasicDocManagement.Text = "Basic + Document Management"
        Me.rbBasicDocManagement.UseVisualStyleBackColor = True
        '
        'btnMultiCompany
        '
        Me.btnMultiCompany.Location = New System.Drawing.Point(169, 22)
        Me.btnMultiCompany.Name = "btnMultiCompany"
        Me.btnMultiCompany.Size = New System.Drawing.Size(68, 25)
        Me.btnMultiCompany.TabIndex = 1
        Me.btnMultiCompany.Values.Text = "Set"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rbMultiNo)
        Me.GroupBox3.Controls.Add(Me.rbMultiYes)
        Me.GroupBox3.Controls.Add(Me.btnMultiCompany)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 438)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(389, 56)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "MultiCompany"
        '
        'rbMultiNo
        '
        Me.rbMultiNo.AutoSize = True
        Me.rbMultiNo.Location = New System.Drawing.Point(105, 27)
        Me.rbMultiNo.Name = "rbMultiNo"
        Me.rbMultiNo.Size = New System.Drawing.Size(39, 17)
        Me.rbMultiNo.TabIndex = 7
        Me.rbMultiNo.TabStop = True
        Me.rbMultiNo.Text = "No"
        Me.rbMultiNo.UseVisualStyleBackColor = True
        '
        'rbMultiYes
        '
        Me.rbMultiYes.AutoSize = True
        Me.rbMultiYes.Location = New System.Drawing.Point(10, 27)
        Me.rbMultiYes.Name = "rbMultiYes"
        Me.rbMultiYes.Size = New System.Drawing.Size(43, 17)
        Me.rbMultiYes.TabIndex = 6
        Me.rbMultiYes.TabStop = True
        Me.rbMultiYes.Text = "Yes"
        Me.rbMultiYes.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rbWarehouseNone)
        Me.GroupBox4.Controls.Add(Me.rbWarehouseClearing)
        Me.GroupBox4.Controls.Add(Me.rbWarehouseExclusive)
        Me.GroupBox4.Controls.Add(Me.btnSetWarehouse)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 514)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(389, 56)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Warehouse"
        '
        'rbWarehouseNone
        '
        Me.rbWarehouseNone.AutoSize = True
        Me.rbWarehouseNone.Location = New System.Drawing.Point(217, 27)
        Me.rbWarehouseNone.Name = "rbWarehouseNone"
        Me.rbWarehouseNone.Size = New System.Drawing.Size(51, 17)
        Me.rbWarehouseNone.TabIndex = 8
        Me.rbWarehouseNone.TabStop = True
        Me.rbWarehouseNone.Text = "None"
        Me.rbWarehouseNone.UseVisualStyleBackColor = True
        '
        'rbWarehouseClearing
        '
        Me.rbWarehouseClearing.AutoSize = True
        Me.rbWarehouseClearing.Location = New System.Drawing.Point(105, 27)
        Me.rbWarehouseClearing.Name = "rbWarehouseClearing"
        Me.rbWarehouseClearing.Size = New System.Drawing.Size(88, 17)
        Me.rbWarehouseClearing.TabIndex = 7
        Me.rbWarehouseClearing.TabStop = True
        Me.rbWarehouseClearing.Text = "With Clearing"
        Me.rbWarehouseClearing.UseVisualStyleBackColor = True
        '
        'rbWarehouseExclusive
        '
        Me.rbWarehouseExclusive.AutoSize = True
        Me.rbWarehouseExclusive.Location = New System.Drawing.Point(10, 27)
        Me.rbWarehouseExclusive.Name = "rbWarehouseExclusive"
        Me.rbWarehouseExclusive.Size = New System.Drawing.Size(70, 17)
        Me.rbWarehouseExclusive.TabIndex = 6
        Me.rbWarehouseExclusive.TabStop = True
        Me.rbWarehouseExclusive.Text = "Exclusive"
        Me.rbWarehouseExclusive.UseVisualStyleBackColor = True
        '
        'btnSetWarehouse
        '
        Me.btnSetWarehouse.Location = New System.Drawing.Point(304, 25)
        Me.btnSetWarehouse.Name = "btnSetWarehouse"
        Me.btnSetWarehouse.Size = New System.Drawing.Size(68, 25)
        Me.btnSetWarehouse.TabIndex = 1
        Me.btnSetWarehouse.Values.Text = "Set"
        '
        'chkbxMainHr
        '
        Me.chkbxMainHr.AutoSize = True
        Me.chkbxMainHr.Location = New System.Drawing.Point(609, 12)
        Me.chkbxMainHr.Name = "chkbxMainHr"
        Me.chkbxMainHr.Size = New System.Drawing.Size(60, 17)
        Me.chkbxMainHr.TabIndex = 9
        Me.chkbxMainHr.Text = "MainHr"
        Me.chkbxMainHr.UseVisualStyleBackColor = True
        '
        'chkbxMainSteveDore
        '
        Me.chkbxMainSteveDore.AutoSize = True
        Me.chkbxMainSteveDore.Location = New System.Drawing.Point(507, 12)
        Me.chkbxMainSteveDore.Name = "chkbxMainSteveDore"
        Me.chkbxMainSteveDore.Size = New System.Drawing.Size(100, 17)
        Me.chkbxMainSteveDore.TabIndex = 8
        Me.chkbxMainSteveDore.Text = "MainSteveDore"
        Me.chkbxMainSteveDore.UseVisualStyleBackColor = True
        '
        'chkbxMainConsolidation
        '
        Me.chkbxMainConsolidation.AutoSize = True
        Me.chkbxMainConsolidation.Location = New System.Drawing.Point(390, 12)
        Me.chkbxMainConsolidation.Name = "chkbxMainConsolidation"
        Me.chkbxMainConsolidation.Size = New System.Drawing.Size(112, 17)
        Me.chkbxMainConsolidation.TabIndex = 7
        Me.chkbxMainConsolidation.Text = "MainConsolidation"
        Me.chkbxMainConsolidation.UseVisualStyleBackColor = True
        '
        'chkbxMainStore
        '
        Me.chkbxMainStore.AutoSize = True
        Me.chkbxMainStore.Location = New System.Drawing.Point(609, 48)
        Me.chkbxMainStore.Name = "chkbxMainStore"
        Me.chkbxMainStore.Size = New System.Drawing.Size(74, 17)
        Me.chkbxMainStore.TabIndex = 12
        Me.chkbxMainStore.Text = "MainStore"
        Me.chkbxMainStore.UseVisualStyleBackColor = True
        '
        'chkbxMainExport
        '
        Me.chkbxMainExport.AutoSize = True
        Me.chkbxMainExport.Location = New System.Drawing.Point(507, 48)
        Me.chkbxMainExport.Name = "chkbxMainExport"
        Me.chkbxMainExport.Size = New System.Drawing.Size(79, 17)
        Me.chkbxMainExport.TabIndex = 11
        Me.chkbxMainExport.Text = "MainExport"
        Me.chkbxMainExport.UseVisualStyleBackColor = True
        '
        'chkbxMainPayroll
        '
        Me.chkbxMainPayroll.AutoSize = True
        Me.chkbxMainPayroll.Location = New System.Drawing.Point(390, 48)
        Me.chkbxMainPayroll.Name = "chkbxMainPayroll"
        Me.chkbxMainPayroll.Size = New System.Drawing.Size(80, 17)
        Me.chkbxMainPayroll.TabIndex = 10
        Me.chkbxMainPayroll.Text = "MainPayroll"
        Me.chkbxMainPayroll.UseVisualStyleBackColor = True
        '
        'chkbxMainDocManagement
        '
        Me.chkbxMainDocManagement.AutoSize = True
        Me.chkbxMainDocManagement.Location = New System.Drawing.Point(390, 89)
        Me.chkbxMainDocManagement.Name = "chkbxMainDocManagement"
        Me.chkbxMainDocManagement.Size = New System.Drawing.Size(131, 17)
        Me.chkbxMainDocManagement.TabIndex = 13
        Me.chkbxMainDocManagement.Text = "MainDocManagement"
        Me.chkbxMainDocManagement.UseVisualStyleBackColor = True
        '
        'btnSoftwareVersion
        '
        Me.btnSoftwareVersion.Location = New System.Drawing.Point(390, 131)
        Me.btnSoftwareVersion.Name = "btnSoftwareVersion"
        Me.btnSoftwareVersion.Size = New System.Drawing.Size(86, 22)
        Me.btnSoftwareVersion.TabIndex = 14
        Me.btnSoftwareVersion.Text = "OK"
        Me.btnSoftwareVersion.UseVisualStyleBackColor = True
        '
        'chkbxTransport
        '
        Me.chkbxTransport.AutoSize = True
        Me.chkbxTransport.Location = New System.Drawing.Point(538, 89)
        Me.chkbxTransport.Name = "chkbxTransport"
        Me.chkbxTransport.Size = New System.Drawing.Size(71, 17)
        Me.chkbxTransport.TabIndex = 15
        Me.chkbxTransport.Text = "Transport"
        Me.chkbxTransport.UseVisualStyleBackColor = True
        '
        'SofwareVersions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 592)
        Me.Controls.Add(Me.chkbxTransport)
        Me.Controls.Add(Me.btnSoftwareVersion)
        Me.Controls.Add(Me.chkbxMainDocManagement)
        Me.Controls.Add(Me.chkbxMainStore)
        Me.Controls.Add(Me.chkbxMainExport)
        Me.Controls.Add(Me.chkbxMainPayroll)
        Me.Controls.Add(Me.chkbxMainHr)
        Me.Controls.Add(Me.chkbxMainSteveDore)
        Me.Controls.Add(Me.chkbxMainConsolidation)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SofwareVersions"
        Me.Text = "SofwareVersions"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbClearing As System.Windows.Forms.RadioButton
    Friend WithEvents rbConsolidation As System.Windows.Forms.RadioButton
    Friend WithEvents rbBasic As System.Windows.Forms.RadioButton
    Friend WithEvents rbAdvanceNPayroll As System.Windows.Forms.RadioButton
    Friend WithEvents rbAdvance As System.Windows.Forms.RadioButton
    Friend WithEvents rbBasicNPayroll As System.Windows.Forms.RadioButton
    Friend WithEvents rbBasicDocManagement As System.Windows.Forms.RadioButton
    Friend WithEvents btnUse As System.Windows.Forms.Button
    Friend WithEvents rbVersion As System.Windows.Forms.Button
    Friend WithEvents btnMultiCompany As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbMultiNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbMultiYes As System.Windows.Forms.RadioButton
    Friend WithEvents rbAll As System.Windows.Forms.RadioButton
    Friend WithEvents rbBasicNContainerNPayroll As System.Windows.Forms.RadioButton
    Friend WithEvents rbBasicNFreight As System.Windows.Forms.RadioButton
    Friend WithEvents rbBasicNPayrollNFreight As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbWarehouseClearing As System.Windows.Forms.RadioButton
    Friend WithEvents rbWarehouseExclusive As System.Windows.Forms.RadioButton
    Friend WithEvents btnSetWarehouse As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents rbWarehouseNone As System.Windows.Forms.RadioButton
    Friend WithEvents chkbxExport As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxStevedore As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxStore As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxMainHr As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxMainSteveDore As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxMainConsolidation As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxMainStore As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxMainExport As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxMainPayroll As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxMainDocManagement As System.Windows.Forms.CheckBox
    Friend WithEvents btnSoftwareVersion As System.Windows.Forms.Button
    Friend WithEvents chkbxTransport As System.Windows.Forms.CheckBox
End Class
