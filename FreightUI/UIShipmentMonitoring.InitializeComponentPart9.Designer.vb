Partial Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'Label66
        '
        Me.Label66.Text = "ETA Month:"
        '
        'dtpETAMonth
        '
        Me.dtpETAMonth.CustomFormat = "MMM"
        Me.dtpETAMonth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETAMonth.Location = New System.Drawing.Point(74, 5)
        Me.dtpETAMonth.Name = "dtpETAMonth"
        Me.dtpETAMonth.Size = New System.Drawing.Size(51, 20)
        Me.dtpETAMonth.TabIndex = 12
        '
        'btnETAMonth
        '
        Me.btnETAMonth.Location = New System.Drawing.Point(130, 5)
        Me.btnETAMonth.Name = "btnETAMonth"
        Me.btnETAMonth.Size = New System.Drawing.Size(35, 23)
        Me.btnETAMonth.TabIndex = 11
        Me.btnETAMonth.Text = "OK"
        Me.btnETAMonth.UseVisualStyleBackColor = True
        '
        'lblTrackBL
        '
        Me.lblTrackBL.AutoSize = True
        Me.lblTrackBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrackBL.LinkColor = System.Drawing.Color.Green
        Me.lblTrackBL.Location = New System.Drawing.Point(679, 12)
        Me.lblTrackBL.Name = "lblTrackBL"
        Me.lblTrackBL.Size = New System.Drawing.Size(91, 13)
        Me.lblTrackBL.TabIndex = 117
        Me.lblTrackBL.TabStop = True
        Me.lblTrackBL.Text = "Track Updates"
        '
        'lnkContainers
        '
        Me.lnkContainers.AutoSize = True
        Me.lnkContainers.Location = New System.Drawing.Point(827, 11)
        Me.lnkContainers.Name = "lnkContainers"
        Me.lnkContainers.Size = New System.Drawing.Size(57, 13)
        Me.lnkContainers.TabIndex = 118
        Me.lnkContainers.TabStop = True
        Me.lnkContainers.Text = "Containers"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.lblPostEntry)
        Me.Panel12.Controls.Add(Me.txtBL)
        Me.Panel12.Controls.Add(Me.KryptonLabel40)
        Me.Panel12.Controls.Add(Me.btnCritical)
        Me.Panel12.Controls.Add(Me.lnkInfo)
        Me.Panel12.Controls.Add(Me.lnkConsigneeInfo)
        Me.Panel12.Controls.Add(Me.lnkBLInfo)
        Me.Panel12.Controls.Add(Me.lnkNewBL)
        Me.Panel12.Controls.Add(Me.lnkDelays)
        Me.Panel12.Controls.Add(Me.Panel8)
        Me.Panel12.Controls.Add(Me.btnSelectBL)
        Me.Panel12.Controls.Add(Me.lnkContainers)
        Me.Panel12.Controls.Add(Me.lblTrackBL)
        Me.Panel12.Location = New System.Drawing.Point(2, 2)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1028, 33)
        Me.Panel12.TabIndex = 119
        '
        'lblPostEntry
        '
        Me.lblPostEntry.AutoSize = True
        Me.lblPostEntry.Location = New System.Drawing.Point(778, 12)
        Me.lblPostEntry.Name = "lblPostEntry"
        Me.lblPostEntry.Size = New System.Drawing.Size(44, 13)
        Me.lblPostEntry.TabIndex = 119
        Me.lblPostEntry.TabStop = True
        Me.lblPostEntry.Text = "P. Entry"
        '
        'lnkNewConsoBL
        '
        Me.lnkNewConsoBL.Location = New System.Drawing.Point(1031, 11)
        Me.lnkNewConsoBL.Name = "lnkNewConsoBL"
        Me.lnkNewConsoBL.Size = New System.Drawing.Size(89, 20)
        Me.lnkNewConsoBL.TabIndex = 120
        Me.lnkNewConsoBL.Values.Text = "New Conso BL"
        '
        'UIShipmentMonitoring
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1117, 520)
        Me.Controls.Add(Me.lnkNewConsoBL)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.krNavShipment)
        Me.Name = "UIShipmentMonitoring"
        Me.Text = "Shipment Monitoring"
        CType(Me.krNavShipment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krNavShipment.ResumeLayout(False)
        CType(Me.krPageNewBLs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageNewBLs.ResumeLayout(False)
        CType(Me.lvNewBL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmusDocument.ResumeLayout(False)
        CType(Me.KryptonPanel9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel9.ResumeLayout(False)
        Me.KryptonPanel9.PerformLayout()
        Me.pnlNewBL.ResumeLayout(False)
        Me.pnlNewBL.PerformLayout()
        CType(Me.lvHouseDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krtabPgMDA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krtabPgMDA.ResumeLayout(False)
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        CType(Me.lvPermits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMDA.ResumeLayout(False)
        Me.pnlMDA.PerformLayout()
        Me.pnlPermit.ResumeLayout(False)
        Me.pnlPermit.PerformLayout()
        CType(Me.lvMDA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krPageNewShipment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageNewShipment.ResumeLayout(False)
        CType(Me.lvPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuIDF.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.krpageCCVR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageCCVR.ResumeLayout(False)
        CType(Me.lvCCVRPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuCCVR.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.lvFCVR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFCVRMain.ResumeLayout(False)
        Me.pnlFCVRMain.PerformLayout()
        CType(Me.grpbxPetition.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpbxPetition.Panel.ResumeLayout(False)
        Me.grpbxPetition.Panel.PerformLayout()
        CType(Me.grpbxPetition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpbxPetition.ResumeLayout(False)
        Me.pnlPetitionResolved.ResumeLayout(False)
        Me.pnlPetitionResolved.PerformLayout()
        CType(Me.krPageCCVRPetitions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageCCVRPetitions.ResumeLayout(False)
        CType(Me.lvCCVRPetitionItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuCCVRPetitions.ResumeLayout(False)
        CType(Me.KryptonPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel7.ResumeLayout(False)
        Me.KryptonPanel7.PerformLayout()
        CType(Me.lvCCVRPetition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.KryptonGroupBox1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.Panel.ResumeLayout(False)
        Me.KryptonGroupBox1.Panel.PerformLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.ResumeLayout(False)
        Me.pnlCCVRPetitionResolved.ResumeLayout(False)
        Me.pnlCCVRPetitionResolved.PerformLayout()
        CType(Me.krPageTrack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageTrack.ResumeLayout(False)
        CType(Me.lvTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel8.ResumeLayout(False)
        Me.KryptonPanel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.pnlTrackDate.ResumeLayout(False)
        Me.pnlTrackDate.PerformLayout()
        CType(Me.krPageBOE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageBOE.ResumeLayout(False)
        CType(Me.lvBOEStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuBOE_1.ResumeLayout(False)
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel4.ResumeLayout(False)
        Me.KryptonPanel4.PerformLayout()
        Me.pnlBOEMain.ResumeLayout(False)
        Me.pnlBOEMain.PerformLayout()
        CType(Me.dgvOrderDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvVehicles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuBOE.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnl.ResumeLayout(False)
        Me.pnl.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pnlDutyPaid.ResumeLayout(False)
        Me.pnlDutyPaid.PerformLayout()
        CType(Me.nudDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krPageCompliance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageCompliance.ResumeLayout(False)
        CType(Me.lvCompliancePending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuCompliance.ResumeLayout(False)
        CType(Me.pnlCompliance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCompliance.ResumeLayout(False)
        Me.pnlCompliance.PerformLayout()
        Me.pnlComplianceMain.ResumeLayout(False)
        Me.pnlComplianceMain.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlScanOrExamination.ResumeLayout(False)
        Me.pnlScanOrExamination.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlDeliveryAllowed.ResumeLayout(False)
        Me.pnlDeliveryAllowed.PerformLayout()
        CType(Me.krPageShippingLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageShippingLine.ResumeLayout(False)
        CType(Me.lvShippingLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuShippingLine.ResumeLayout(False)
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel6.ResumeLayout(False)
        Me.KryptonPanel6.PerformLayout()
        CType(Me.lvShippingLineRel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShippingLine.ResumeLayout(False)
        Me.pnlShippingLine.PerformLayout()
        CType(Me.nudFreeDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDemurrage.ResumeLayout(False)
        Me.pnlDemurrage.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.krPageExamination, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageExamination.ResumeLayout(False)
        CType(Me.lvExaminationPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuExamination.ResumeLayout(False)
        CType(Me.pnlExaminationRelease, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlExaminationRelease.ResumeLayout(False)
        Me.pnlExaminationRelease.PerformLayout()
        Me.pnlRelMain.ResumeLayout(False)
        Me.pnlRelMain.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.pnlTerminalEmployee.ResumeLayout(False)
        Me.pnlTerminalEmployee.PerformLayout()
        CType(Me.KryptonGroupBox3.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox3.Panel.ResumeLayout(False)
        Me.KryptonGroupBox3.Panel.PerformLayout()
        CType(Me.KryptonGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox3.ResumeLayout(False)
        CType(Me.krPageDelivery, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageDelivery.ResumeLayout(False)
        CType(Me.lvDeliveryPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuDelivery.ResumeLayout(False)
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel5.ResumeLayout(False)
        Me.KryptonPanel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvContainersLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvContainers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvRelease1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlReleaseMain.ResumeLayout(False)
        Me.pnlReleaseMain.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.KryptonGroupBox6.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox6.Panel.ResumeLayout(False)
        Me.KryptonGroupBox6.Panel.PerformLayout()
        CType(Me.KryptonGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox6.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
