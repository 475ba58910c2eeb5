Partial Class StartPageCopy
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartPage))
        '
        'lvConsolidations
        '
        Me.lvConsolidations.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvConsolidations.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader4, Me.ColumnHeader7, Me.ColumnHeader19, Me.ColumnHeader11})
        Me.lvConsolidations.ContextMenuStrip = Me.ContextMenuStrip2
        Me.lvConsolidations.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvConsolidations.ForeColor = System.Drawing.Color.Black
        Me.lvConsolidations.FullRowSelect = True
        Me.lvConsolidations.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvConsolidations.Location = New System.Drawing.Point(142, 28)
        Me.lvConsolidations.MultiSelect = False
        Me.lvConsolidations.Name = "lvConsolidations"
        Me.lvConsolidations.Size = New System.Drawing.Size(829, 227)
        Me.lvConsolidations.SmallImageList = Me.imgTitle
        Me.lvConsolidations.TabIndex = 1
        Me.lvConsolidations.UseCompatibleStateImageBehavior = False
        Me.lvConsolidations.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Bill of Lading"
        Me.ColumnHeader1.Width = 107
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Vessel"
        Me.ColumnHeader2.Width = 170
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Voyage"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Container No"
        Me.ColumnHeader5.Width = 110
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "E.T.A / E.T.D"
        Me.ColumnHeader6.Width = 110
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Job"
        Me.ColumnHeader4.Width = 145
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Vessel Status"
        Me.ColumnHeader7.Width = 94
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Direction"
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Tracking Status"
        Me.ColumnHeader11.Width = 120
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditInResourceCentreToolStripMenuItem, Me.cmnuDischarge, Me.tsmnuMasterDoc, Me.TrackToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(202, 92)
        '
        'EditInResourceCentreToolStripMenuItem
        '
        Me.EditInResourceCentreToolStripMenuItem.Name = "EditInResourceCentreToolStripMenuItem"
        Me.EditInResourceCentreToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.EditInResourceCentreToolStripMenuItem.Text = "View in Resource Centre"
        '
        'cmnuDischarge
        '
        Me.cmnuDischarge.Name = "cmnuDischarge"
        Me.cmnuDischarge.Size = New System.Drawing.Size(201, 22)
        Me.cmnuDischarge.Text = "Discharge / Load"
        '
        'tsmnuMasterDoc
        '
        Me.tsmnuMasterDoc.Name = "tsmnuMasterDoc"
        Me.tsmnuMasterDoc.Size = New System.Drawing.Size(201, 22)
        Me.tsmnuMasterDoc.Text = "Master Document"
        '
        'TrackToolStripMenuItem
        '
        Me.TrackToolStripMenuItem.Name = "TrackToolStripMenuItem"
        Me.TrackToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.TrackToolStripMenuItem.Text = "Track"
        '
        'imgTitle
        '
        Me.imgTitle.ImageStream = CType(resources.GetObject("imgTitle.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgTitle.TransparentColor = System.Drawing.Color.Transparent
        Me.imgTitle.Images.SetKeyName(0, "127.ico")
        Me.imgTitle.Images.SetKeyName(1, "OpenFolder.png")
        Me.imgTitle.Images.SetKeyName(2, "contactper.png")
        Me.imgTitle.Images.SetKeyName(3, "129.png")
        Me.imgTitle.Images.SetKeyName(4, "1346350094_destroyer.png")
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.Purple
        Me.Label22.Location = New System.Drawing.Point(761, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(5)
        Me.Label22.Size = New System.Drawing.Size(210, 23)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Click on shipment to see consignees."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Purple
        Me.Label12.Location = New System.Drawing.Point(529, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(5)
        Me.Label12.Size = New System.Drawing.Size(210, 23)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Shipment displayed in RED's ETA is due. "
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(36, 124)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 13)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "ETA <= 7 days"
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.BackColor = System.Drawing.Color.DarkBlue
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Location = New System.Drawing.Point(14, 124)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(18, 14)
        Me.TextBox5.TabIndex = 19
        '
        'lblNo
        '
        Me.lblNo.Location = New System.Drawing.Point(339, 3)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(86, 20)
        Me.lblNo.TabIndex = 0
        Me.lblNo.Values.Text = "None entered"
        '
        'btnExpected
        '
        Me.btnExpected.Location = New System.Drawing.Point(18, 5)
        Me.btnExpected.Name = "btnExpected"
        Me.btnExpected.Size = New System.Drawing.Size(109, 25)
        Me.btnExpected.TabIndex = 16
        Me.btnExpected.Values.Text = "Check Expected"
        '
        'btnTrackOnline
        '
        Me.btnTrackOnline.Enabled = False
        Me.btnTrackOnline.Location = New System.Drawing.Point(2, 28)
        Me.btnTrackOnline.Name = "btnTrackOnline"
        Me.btnTrackOnline.Size = New System.Drawing.Size(14, 16)
        Me.btnTrackOnline.TabIndex = 15
        Me.btnTrackOnline.Text = "Track Online"
        Me.btnTrackOnline.UseVisualStyleBackColor = True
        Me.btnTrackOnline.Visible = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(136, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(192, 17)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.MidnightBlue
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "Number of expected shipment:"
        '
        'btnDischarge
        '
        Me.btnDischarge.Enabled = False
        Me.btnDischarge.Location = New System.Drawing.Point(12, 34)
        Me.btnDischarge.Name = "btnDischarge"
        Me.btnDischarge.Size = New System.Drawing.Size(115, 40)
        Me.btnDischarge.TabIndex = 10
        Me.btnDischarge.Text = "Discharged / Loaded"
        Me.btnDischarge.UseVisualStyleBackColor = True
        '
        'btnTransferred
        '
        Me.btnTransferred.Enabled = False
        Me.btnTransferred.Location = New System.Drawing.Point(12, 79)
        Me.btnTransferred.Name = "btnTransferred"
        Me.btnTransferred.Size = New System.Drawing.Size(115, 41)
        Me.btnTransferred.TabIndex = 10
        Me.btnTransferred.Text = "Transferred to Terminal"
        Me.btnTransferred.UseVisualStyleBackColor = True
        '
        'krPagePortProcesses
        '
        Me.krPagePortProcesses.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox6)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox5)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox4)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox3)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox2)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox1)
        Me.krPagePortProcesses.Flags = 65534
        Me.krPagePortProcesses.LastVisibleSet = True
        Me.krPagePortProcesses.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPagePortProcesses.Name = "krPagePortProcesses"
        Me.krPagePortProcesses.Size = New System.Drawing.Size(988, 256)
        Me.krPagePortProcesses.Text = "PORT PROCESSES"
        Me.krPagePortProcesses.ToolTipTitle = "Page ToolTip"
        Me.krPagePortProcesses.UniqueName = "5A83D1B9FCF64057F5BEED2470D82061"
        '
        'KryptonGroupBox6
        '
        Me.KryptonGroupBox6.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox6.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox6.Location = New System.Drawing.Point(473, 119)
        Me.KryptonGroupBox6.Name = "KryptonGroupBox6"
        Me.KryptonGroupBox6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox6.Panel
        '
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.lnkRefreshPortProcess)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.lblNewMonthDeliveries)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel25)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel26)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.lblNewDelivery)
        Me.KryptonGroupBox6.Size = New System.Drawing.Size(507, 94)
        Me.KryptonGroupBox6.TabIndex = 7
        Me.KryptonGroupBox6.Values.Heading = ""
        Me.KryptonGroupBox6.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'lnkRefreshPortProcess
        '
        Me.lnkRefreshPortProcess.Location = New System.Drawing.Point(445, 60)
        Me.lnkRefreshPortProcess.Name = "lnkRefreshPortProcess"
        Me.lnkRefreshPortProcess.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkRefreshPortProcess.Size = New System.Drawing.Size(51, 20)
        Me.lnkRefreshPortProcess.StateCommon.ShortText.Color1 = System.Drawing.Color.White
        Me.lnkRefreshPortProcess.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lnkRefreshPortProcess.TabIndex = 6
        Me.lnkRefreshPortProcess.Values.Text = "Refresh"
        '
        'lblNewMonthDeliveries
        '
        Me.lblNewMonthDeliveries.Location = New System.Drawing.Point(167, 68)
        Me.lblNewMonthDeliveries.Name = "lblNewMonthDeliveries"
        Me.lblNewMonthDeliveries.Size = New System.Drawing.Size(17, 17)
        Me.lblNewMonthDeliveries.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewMonthDeliveries.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewMonthDeliveries.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewMonthDeliveries.TabIndex = 5
        Me.lblNewMonthDeliveries.Values.Text = "0"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(3, 68)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(158, 17)
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel10.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 4
        Me.KryptonLabel10.Values.Text = "DELIVERIES THIS MONTH"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(371, 1)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(128, 17)
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel25.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 3
        Me.KryptonLabel25.Values.Text = "IMPORT (TERMINAL)"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel26.Location = New System.Drawing.Point(7, 39)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(304, 20)
        Me.KryptonLabel26.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel26.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel26.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.TabIndex = 1
        Me.KryptonLabel26.Values.Text = "Terminal Rel. / Preventive / Gated Out"
        '
        'lblNewDelivery
        '
        Me.lblNewDelivery.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblNewDelivery.Location = New System.Drawing.Point(7, 4)
        Me.lblNewDelivery.Name = "lblNewDelivery"
        Me.lblNewDelivery.Size = New System.Drawing.Size(75, 31)
        Me.lblNewDelivery.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewDelivery.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewDelivery.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewDelivery.TabIndex = 1
        Me.lblNewDelivery.Values.Text = "1000"
        '
        'KryptonGroupBox5
        '
        Me.KryptonGroupBox5.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox5.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox5.Location = New System.Drawing.Point(12, 119)
        Me.KryptonGroupBox5.Name = "KryptonGroupBox5"
        Me.KryptonGroupBox5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox5.Panel
        '
        Me.KryptonGroupBox5.Panel.Controls.Add(Me.KryptonLabel22)
        Me.KryptonGroupBox5.Panel.Controls.Add(Me.KryptonLabel23)
        Me.KryptonGroupBox5.Panel.Controls.Add(Me.lblNewExam)
        Me.KryptonGroupBox5.Size = New System.Drawing.Size(450, 94)
        Me.KryptonGroupBox5.TabIndex = 6
        Me.KryptonGroupBox5.Values.Heading = ""
        Me.KryptonGroupBox5.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(315, 3)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(128, 17)
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel22.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 2
        Me.KryptonLabel22.Values.Text = "IMPORT (TERMINAL)"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel23.Location = New System.Drawing.Point(5, 40)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(288, 20)
        Me.KryptonLabel23.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel23.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel23.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.TabIndex = 1
        Me.KryptonLabel23.Values.Text = "Shipping Line Release / Examination"
        '
        'lblNewExam
        '
        Me.lblNewExam.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblNewExam.Location = New System.Drawing.Point(4, 1)
        Me.lblNewExam.Name = "lblNewExam"
        Me.lblNewExam.Size = New System.Drawing.Size(121, 31)
        Me.lblNewExam.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewExam.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewExam.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewExam.TabIndex = 1
        Me.lblNewExam.Values.Text = "0000000"
        '
        'KryptonGroupBox4
        '
        Me.KryptonGroupBox4.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox4.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox4.Location = New System.Drawing.Point(706, 12)
        Me.KryptonGroupBox4.Name = "KryptonGroupBox4"
        Me.KryptonGroupBox4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox4.Panel
        '
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.KryptonLabel21)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.lblNewCompliance)
        Me.KryptonGroupBox4.Size = New System.Drawing.Size(277, 94)
        Me.KryptonGroupBox4.TabIndex = 5
        Me.KryptonGroupBox4.Values.Heading = ""
        Me.KryptonGroupBox4.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(212, 3)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(54, 16)
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel21.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 4
        Me.KryptonLabel21.Values.Text = "IMPORT"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel16.Location = New System.Drawing.Point(0, 40)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(283, 20)
        Me.KryptonLabel16.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel16.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel16.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 1
        Me.KryptonLabel16.Values.Text = "DOC. VERIFICATION / COMPLIANCE"
        '
        'lblNewCompliance
        '
        Me.lblNewCompliance.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblNewCompliance.Location = New System.Drawing.Point(3, 3)
        Me.lblNewCompliance.Name = "lblNewCompliance"
        Me.lblNewCompliance.Size = New System.Drawing.Size(121, 31)
        Me.lblNewCompliance.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewCompliance.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewCompliance.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewCompliance.TabIndex = 1
        Me.lblNewCompliance.Values.Text = "0000000"
        '
        'KryptonGroupBox3
        '
        Me.KryptonGroupBox3.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox3.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox3.Location = New System.Drawing.Point(473, 12)
        Me.KryptonGroupBox3.Name = "KryptonGroupBox3"
        Me.KryptonGroupBox3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox3.Panel
        '
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.KryptonLabel20)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.lblNewBOEDuty)
        Me.KryptonGroupBox3.Size = New System.Drawing.Size(217, 94)
        Me.KryptonGroupBox3.TabIndex = 4
        Me.KryptonGroupBox3.Values.Heading = ""
        Me.KryptonGroupBox3.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(156, 3)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(54, 16)
        Me.KryptonLabel20.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel20.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.TabIndex = 3
        Me.KryptonLabel20.Values.Text = "IMPORT"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel14.Location = New System.Drawing.Point(3, 46)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(153, 20)
        Me.KryptonLabel14.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel14.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel14.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 1
        Me.KryptonLabel14.Values.Text = "Bill of Entry / Duty"
        '
        'lblNewBOEDuty
        '
        Me.lblNewBOEDuty.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblNewBOEDuty.Location = New System.Drawing.Point(3, 3)
        Me.lblNewBOEDuty.Name = "lblNewBOEDuty"
        Me.lblNewBOEDuty.Size = New System.Drawing.Size(121, 31)
        Me.lblNewBOEDuty.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewBOEDuty.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewBOEDuty.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewBOEDuty.TabIndex = 1
        Me.lblNewBOEDuty.Values.Text = "0000000"
        '
        'KryptonGroupBox2
        '
        Me.KryptonGroupBox2.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox2.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox2.Location = New System.Drawing.Point(245, 12)
        Me.KryptonGroupBox2.Name = "KryptonGroupBox2"
        Me.KryptonGroupBox2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox2.Panel
        '
        Me.KryptonGroupBox2.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonGroupBox2.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonGroupBox2.Panel.Controls.Add(Me.lblNewCCVR)
        Me.KryptonGroupBox2.Size = New System.Drawing.Size(217, 94)
        Me.KryptonGroupBox2.TabIndex = 3
        Me.KryptonGroupBox2.Values.Heading = ""
        Me.KryptonGroupBox2.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(156, 3)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(54, 16)
        Me.KryptonLabel19.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel19.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 3
        Me.KryptonLabel19.Values.Text = "IMPORT"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel12.Location = New System.Drawing.Point(6, 46)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(51, 20)
        Me.KryptonLabel12.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel12.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel12.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.TabIndex = 1
        Me.KryptonLabel12.Values.Text = "CCVR"
        '
        'lblNewCCVR
        '
        Me.lblNewCCVR.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblNewCCVR.Location = New System.Drawing.Point(3, 3)
        Me.lblNewCCVR.Name = "lblNewCCVR"
        Me.lblNewCCVR.Size = New System.Drawing.Size(121, 31)
        Me.lblNewCCVR.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewCCVR.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewCCVR.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewCCVR.TabIndex = 1
        Me.lblNewCCVR.Values.Text = "0000000"
        '
        'KryptonGroupBox1
        '
        Me.KryptonGroupBox1.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox1.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.KryptonGroupBox1.Name = "KryptonGroupBox1"
        Me.KryptonGroupBox1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox1.Panel
        '
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.KryptonLabel18)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.lblNewIDF)
        Me.KryptonGroupBox1.Size = New System.Drawing.Size(217, 94)
        Me.KryptonGroupBox1.TabIndex = 2
        Me.KryptonGroupBox1.Values.Heading = ""
        Me.KryptonGroupBox1.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(161, 3)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(54, 16)
        Me.KryptonLabel18.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel18.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 2
        Me.KryptonLabel18.Values.Text = "IMPORT"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel11.Location = New System.Drawing.Point(5, 40)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(168, 20)
        Me.KryptonLabel11.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel11.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel11.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.TabIndex = 1
        Me.KryptonLabel11.Values.Text = "New Shipment && IDF"
        '
        'lblNewIDF
        '
        Me.lblNewIDF.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblNewIDF.Location = New System.Drawing.Point(4, 3)
        Me.lblNewIDF.Name = "lblNewIDF"
        Me.lblNewIDF.Size = New System.Drawing.Size(121, 31)
        Me.lblNewIDF.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewIDF.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewIDF.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewIDF.TabIndex = 1
        Me.lblNewIDF.Values.Text = "0000000"
        '
        'krpageWarehouse
        '
        Me.krpageWarehouse.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageWarehouse.Controls.Add(Me.lnkrefreshPackage)
        Me.krpageWarehouse.Controls.Add(Me.Label23)
        Me.krpageWarehouse.Controls.Add(Me.lvPackages)
        Me.krpageWarehouse.Flags = 65534
        Me.krpageWarehouse.LastVisibleSet = True
        Me.krpageWarehouse.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageWarehouse.Name = "krpageWarehouse"
        Me.krpageWarehouse.Size = New System.Drawing.Size(988, 256)
        Me.krpageWarehouse.Text = "Warehouse Packages"
        Me.krpageWarehouse.ToolTipTitle = "Page ToolTip"
        Me.krpageWarehouse.UniqueName = "34FE2901622344D2609C91DEA2814038"
        '
        'lnkrefreshPackage
        '
        Me.lnkrefreshPackage.AutoSize = True
        Me.lnkrefreshPackage.Location = New System.Drawing.Point(369, 12)
        Me.lnkrefreshPackage.Name = "lnkrefreshPackage"
        Me.lnkrefreshPackage.Size = New System.Drawing.Size(93, 13)
        Me.lnkrefreshPackage.TabIndex = 2
        Me.lnkrefreshPackage.TabStop = True
        Me.lnkrefreshPackage.Text = "Refresh Packages"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(317, 21)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Latest Packages Received (Last 30 Days)"
        '
        'lvPackages
        '
        Me.lvPackages.AllColumns.Add(Me.OlvColumn1)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn6)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn2)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn3)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn4)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn5)
        Me.lvPackages.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPackages.CellEditUseWholeCell = False
        Me.lvPackages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn6, Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn5})
        Me.lvPackages.ContextMenuStrip = Me.cmuPackages
        Me.lvPackages.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPackages.FullRowSelect = True
        Me.lvPackages.GridLines = True
        Me.lvPackages.HideSelection = False
        Me.lvPackages.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvPackages.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvPackages.Location = New System.Drawing.Point(3, 32)
        Me.lvPackages.Name = "lvPackages"
        Me.lvPackages.ShowGroups = False
        Me.lvPackages.Size = New System.Drawing.Size(982, 221)
        Me.lvPackages.TabIndex = 0
        Me.lvPackages.UseCompatibleStateImageBehavior = False
        Me.lvPackages.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "DateReceived"
        Me.OlvColumn1.AspectToStringFormat = "{0:D}"
        Me.OlvColumn1.Text = "Date Received"
        Me.OlvColumn1.Width = 125
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "SerialNumber"
        Me.OlvColumn6.Text = "Receipt No."
        Me.OlvColumn6.Width = 116
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "client.name"
        Me.OlvColumn2.Text = "Client Name"
        Me.OlvColumn2.Width = 207
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "description"
        Me.OlvColumn3.Text = "Description"
        Me.OlvColumn3.Width = 219
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "Shelf.ShelfCode"
        Me.OlvColumn4.Text = "Shelf"
        Me.OlvColumn4.Width = 208
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "NoOfPkgs"
        Me.OlvColumn5.Text = "No. Of Pkgs"
        Me.OlvColumn5.Width = 88
        '
        'cmuPackages
        '
        Me.cmuPackages.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuPackages.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdatePackageToolStripMenuItem})
        Me.cmuPackages.Name = "cmuPackages"
        Me.cmuPackages.Size = New System.Drawing.Size(160, 26)
        '
        'UpdatePackageToolStripMenuItem
        '
        Me.UpdatePackageToolStripMenuItem.Name = "UpdatePackageToolStripMenuItem"
        Me.UpdatePackageToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.UpdatePackageToolStripMenuItem.Text = "Update Package"
        '
        'krPageExportSummary
        '
        Me.krPageExportSummary.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox7)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox8)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox9)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox10)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox11)
        Me.krPageExportSummary.Controls.Add(Me.KryptonGroupBox12)
        Me.krPageExportSummary.Flags = 65534
        Me.krPageExportSummary.LastVisibleSet = True
        Me.krPageExportSummary.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageExportSummary.Name = "krPageExportSummary"
        Me.krPageExportSummary.Size = New System.Drawing.Size(988, 256)
        Me.krPageExportSummary.Text = "EXPORT SUMMARY"
        Me.krPageExportSummary.ToolTipTitle = "Page ToolTip"
        Me.krPageExportSummary.UniqueName = "C92CAC3E0DEF4AE3AF86706180B86DE2"
        Me.krPageExportSummary.Visible = False
        '
        'KryptonGroupBox7
        '
        Me.KryptonGroupBox7.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox7.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox7.Location = New System.Drawing.Point(470, 135)
        Me.KryptonGroupBox7.Name = "KryptonGroupBox7"
        Me.KryptonGroupBox7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox7.Panel
        '
        Me.KryptonGroupBox7.Panel.Controls.Add(Me.lnkRefreshExport)
        Me.KryptonGroupBox7.Panel.Controls.Add(Me.lblExportShipped)
        Me.KryptonGroupBox7.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonGroupBox7.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonGroupBox7.Size = New System.Drawing.Size(507, 94)
        Me.KryptonGroupBox7.TabIndex = 13
        Me.KryptonGroupBox7.Values.Heading = ""
        Me.KryptonGroupBox7.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'lnkRefreshExport
        '
        Me.lnkRefreshExport.Location = New System.Drawing.Point(445, 60)
        Me.lnkRefreshExport.Name = "lnkRefreshExport"
        Me.lnkRefreshExport.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkRefreshExport.Size = New System.Drawing.Size(51, 20)
        Me.lnkRefreshExport.StateCommon.ShortText.Color1 = System.Drawing.Color.White
        Me.lnkRefreshExport.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lnkRefreshExport.TabIndex = 6
        Me.lnkRefreshExport.Values.Text = "Refresh"
        '
        'lblExportShipped
        '
        Me.lblExportShipped.Location = New System.Drawing.Point(170, 40)
        Me.lblExportShipped.Name = "lblExportShipped"
        Me.lblExportShipped.Size = New System.Drawing.Size(17, 17)
        Me.lblExportShipped.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportShipped.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblExportShipped.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportShipped.TabIndex = 5
        Me.lblExportShipped.Values.Text = "0"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(6, 40)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(139, 17)
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel5.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 4
        Me.KryptonLabel5.Values.Text = "SHIPPED THIS MONTH"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(371, 1)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(121, 17)
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel6.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 3
        Me.KryptonLabel6.Values.Text = "EXPORT (SHIPPED)"
        '
        'KryptonGroupBox8
        '
        Me.KryptonGroupBox8.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox8.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox8.Location = New System.Drawing.Point(9, 135)
        Me.KryptonGroupBox8.Name = "KryptonGroupBox8"
        Me.KryptonGroupBox8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox8.Panel
        '
        Me.KryptonGroupBox8.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonGroupBox8.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonGroupBox8.Panel.Controls.Add(Me.lblExportShipside)
        Me.KryptonGroupBox8.Size = New System.Drawing.Size(450, 94)
        Me.KryptonGroupBox8.TabIndex = 12
        Me.KryptonGroupBox8.Values.Heading = ""
        Me.KryptonGroupBox8.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(315, 3)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(126, 17)
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel9.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 2
        Me.KryptonLabel9.Values.Text = "EXPORT (SHIPSIDE)"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel13.Location = New System.Drawing.Point(5, 40)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(180, 20)
        Me.KryptonLabel13.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel13.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel13.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.TabIndex = 1
        Me.KryptonLabel13.Values.Text = "Containers at Shipside"
        '
        'lblExportShipside
        '
        Me.lblExportShipside.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblExportShipside.Location = New System.Drawing.Point(4, 1)
        Me.lblExportShipside.Name = "lblExportShipside"
        Me.lblExportShipside.Size = New System.Drawing.Size(121, 31)
        Me.lblExportShipside.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblExportShipside.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblExportShipside.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportShipside.TabIndex = 1
        Me.lblExportShipside.Values.Text = "0000000"
        '
        'KryptonGroupBox9
        '
        Me.KryptonGroupBox9.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox9.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox9.Location = New System.Drawing.Point(703, 28)
        Me.KryptonGroupBox9.Name = "KryptonGroupBox9"
        Me.KryptonGroupBox9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox9.Panel
        '
        Me.KryptonGroupBox9.Panel.Controls.Add(Me.KryptonLabel17)
        Me.KryptonGroupBox9.Panel.Controls.Add(Me.KryptonLabel24)
        Me.KryptonGroupBox9.Panel.Controls.Add(Me.lblExportAwaitingShipment)
        Me.KryptonGroupBox9.Size = New System.Drawing.Size(277, 94)
        Me.KryptonGroupBox9.TabIndex = 11
        Me.KryptonGroupBox9.Values.Heading = ""
        Me.KryptonGroupBox9.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(143, 3)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(125, 16)
        Me.KryptonLabel17.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel17.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.TabIndex = 4
        Me.KryptonLabel17.Values.Text = "EXPORT (TERMINAL)"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel24.Location = New System.Drawing.Point(3, 46)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(154, 20)
        Me.KryptonLabel24.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel24.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel24.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.TabIndex = 1
        Me.KryptonLabel24.Values.Text = "Awaiting Shipment"
        '
        'lblExportAwaitingShipment
        '
        Me.lblExportAwaitingShipment.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblExportAwaitingShipment.Location = New System.Drawing.Point(3, 3)
        Me.lblExportAwaitingShipment.Name = "lblExportAwaitingShipment"
        Me.lblExportAwaitingShipment.Size = New System.Drawing.Size(121, 31)
        Me.lblExportAwaitingShipment.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblExportAwaitingShipment.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblExportAwaitingShipment.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportAwaitingShipment.TabIndex = 1
        Me.lblExportAwaitingShipment.Values.Text = "0000000"
        '
        'KryptonGroupBox10
        '
        Me.KryptonGroupBox10.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox10.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox10.Location = New System.Drawing.Point(470, 28)
        Me.KryptonGroupBox10.Name = "KryptonGroupBox10"
        Me.KryptonGroupBox10.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox10.Panel
        '
        Me.KryptonGroupBox10.Panel.Controls.Add(Me.KryptonLabel28)
        Me.KryptonGroupBox10.Panel.Controls.Add(Me.KryptonLabel29)
        Me.KryptonGroupBox10.Panel.Controls.Add(Me.lblExportCustoms)
        Me.KryptonGroupBox10.Size = New System.Drawing.Size(217, 94)
        Me.KryptonGroupBox10.TabIndex = 10
        Me.KryptonGroupBox10.Values.Heading = ""
        Me.KryptonGroupBox10.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(156, 3)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(57, 16)
        Me.KryptonLabel28.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel28.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.TabIndex = 3
        Me.KryptonLabel28.Values.Text = "EXPORT"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel29.Location = New System.Drawing.Point(3, 46)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(188, 20)
        Me.KryptonLabel29.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel29.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel29.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel29.TabIndex = 1
        Me.KryptonLabel29.Values.Text = "Under Customs Release"
        '
        'lblExportCustoms
        '
        Me.lblExportCustoms.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblExportCustoms.Location = New System.Drawing.Point(3, 3)
        Me.lblExportCustoms.Name = "lblExportCustoms"
        Me.lblExportCustoms.Size = New System.Drawing.Size(121, 31)
        Me.lblExportCustoms.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblExportCustoms.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblExportCustoms.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportCustoms.TabIndex = 1
        Me.lblExportCustoms.Values.Text = "0000000"
        '
        'KryptonGroupBox11
        '
        Me.KryptonGroupBox11.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox11.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox11.Location = New System.Drawing.Point(242, 28)
        Me.KryptonGroupBox11.Name = "KryptonGroupBox11"
    End Sub

End Class
