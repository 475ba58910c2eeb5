Partial Class StartPage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartPage))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(999, 323)
        Me.Panel2.TabIndex = 2
        Me.ToolTip2.AutoPopDelay = 9000
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.ReshowDelay = 100
        Me.tmrreminderCheck.Interval = 9000
        Me.tmrBlinking.Interval = 1000
        Me.tmrAnnouncements.Interval = 900000
        Me.tmrMarketingEstimates.Interval = 900000
        Me.tmrAnnouncement.Interval = 3000
        Me.cmuInvoice.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuInvoice.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalInvoiceToolStripMenuItem, Me.QuantityInvoiceToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripMenuItem1})
        Me.cmuInvoice.Name = "cmuInvoice"
        Me.cmuInvoice.Size = New System.Drawing.Size(182, 92)
        Me.NormalInvoiceToolStripMenuItem.Name = "NormalInvoiceToolStripMenuItem"
        Me.NormalInvoiceToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.NormalInvoiceToolStripMenuItem.Text = "Normal Invoice"
        Me.QuantityInvoiceToolStripMenuItem.Name = "QuantityInvoiceToolStripMenuItem"
        Me.QuantityInvoiceToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.QuantityInvoiceToolStripMenuItem.Text = "Quantity Invoice"
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem2.Text = "ToolStripMenuItem2"
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        '
        'krbtnAllShipmentPending
        '
        Me.krbtnAllShipmentPending.Location = New System.Drawing.Point(6, 144)
        Me.krbtnAllShipmentPending.Name = "krbtnAllShipmentPending"
        Me.krbtnAllShipmentPending.Size = New System.Drawing.Size(261, 33)
        Me.krbtnAllShipmentPending.StateCommon.Back.Color1 = System.Drawing.Color.Red
        Me.krbtnAllShipmentPending.StateCommon.Back.Color2 = System.Drawing.Color.Red
        Me.krbtnAllShipmentPending.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.krbtnAllShipmentPending.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krbtnAllShipmentPending.TabIndex = 26
        Me.krbtnAllShipmentPending.Values.Text = "ALL SHIPMENT STATUS"
        '
        'StartPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(999, 649)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "StartPage"
        Me.Text = "Dashboard"
        Me.ExplorerBarContainerControl3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.krPageHRLeave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageHRLeave.ResumeLayout(False)
        Me.krPageHRLeave.PerformLayout()
        CType(Me.lvEmployeesResuming, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krpageAnnouncements, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageAnnouncements.ResumeLayout(False)
        Me.krpageAnnouncements.PerformLayout()
        CType(Me.KryptonPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel7.ResumeLayout(False)
        Me.KryptonPanel7.PerformLayout()
        Me.pnlContainerDeposit.ResumeLayout(False)
        Me.pnlContainerDeposit.PerformLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        Me.pnlClearingCommands.ResumeLayout(False)
        Me.pnlClearingCommands.PerformLayout()
        Me.cmuAssignments.ResumeLayout(False)
        Me.cmuOutgoingItems.ResumeLayout(False)
        Me.cmuMemo.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.krNavNotifier, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krNavNotifier.ResumeLayout(False)
        CType(Me.krpageShipment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageShipment.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.krPagePortProcesses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPagePortProcesses.ResumeLayout(False)
        Me.krPagePortProcesses.PerformLayout()
        CType(Me.KryptonGroupBox6.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox6.Panel.ResumeLayout(False)
        Me.KryptonGroupBox6.Panel.PerformLayout()
        CType(Me.KryptonGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox6.ResumeLayout(False)
        CType(Me.KryptonGroupBox5.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox5.Panel.ResumeLayout(False)
        Me.KryptonGroupBox5.Panel.PerformLayout()
        CType(Me.KryptonGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox5.ResumeLayout(False)
        CType(Me.KryptonGroupBox4.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox4.Panel.ResumeLayout(False)
        Me.KryptonGroupBox4.Panel.PerformLayout()
        CType(Me.KryptonGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox4.ResumeLayout(False)
        CType(Me.KryptonGroupBox3.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox3.Panel.ResumeLayout(False)
        Me.KryptonGroupBox3.Panel.PerformLayout()
        CType(Me.KryptonGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox3.ResumeLayout(False)
        CType(Me.KryptonGroupBox2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox2.Panel.ResumeLayout(False)
        Me.KryptonGroupBox2.Panel.PerformLayout()
        CType(Me.KryptonGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox2.ResumeLayout(False)
        CType(Me.KryptonGroupBox1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.Panel.ResumeLayout(False)
        Me.KryptonGroupBox1.Panel.PerformLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.ResumeLayout(False)
        CType(Me.krpageAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageAccounting.ResumeLayout(False)
        Me.pnlAccountsReceivable1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.pnlAccountsPayable.ResumeLayout(False)
        Me.pnlAccountsReceivable.ResumeLayout(False)
        Me.pnlAccountsReceivable.PerformLayout()
        CType(Me.krPageExportSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageExportSummary.ResumeLayout(False)
        CType(Me.KryptonGroupBox7.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox7.Panel.ResumeLayout(False)
        Me.KryptonGroupBox7.Panel.PerformLayout()
        CType(Me.KryptonGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox7.ResumeLayout(False)
        CType(Me.KryptonGroupBox8.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox8.Panel.ResumeLayout(False)
        Me.KryptonGroupBox8.Panel.PerformLayout()
        CType(Me.KryptonGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox8.ResumeLayout(False)
        CType(Me.KryptonGroupBox9.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox9.Panel.ResumeLayout(False)
        Me.KryptonGroupBox9.Panel.PerformLayout()
        CType(Me.KryptonGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox9.ResumeLayout(False)
        CType(Me.KryptonGroupBox10.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox10.Panel.ResumeLayout(False)
        Me.KryptonGroupBox10.Panel.PerformLayout()
        CType(Me.KryptonGroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox10.ResumeLayout(False)
        CType(Me.KryptonGroupBox11.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox11.Panel.ResumeLayout(False)
        Me.KryptonGroupBox11.Panel.PerformLayout()
        CType(Me.KryptonGroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox11.ResumeLayout(False)
        CType(Me.KryptonGroupBox12.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox12.Panel.ResumeLayout(False)
        Me.KryptonGroupBox12.Panel.PerformLayout()
        CType(Me.KryptonGroupBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox12.ResumeLayout(False)
        CType(Me.krPageMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageMD.ResumeLayout(False)
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel6.ResumeLayout(False)
        Me.KryptonPanel6.PerformLayout()
        CType(Me.KryptonPanel17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel17.ResumeLayout(False)
        Me.KryptonPanel17.PerformLayout()
        CType(Me.KryptonPanel18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel18.ResumeLayout(False)
        Me.KryptonPanel18.PerformLayout()
        CType(Me.KryptonPanel19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel19.ResumeLayout(False)
        Me.KryptonPanel19.PerformLayout()
        CType(Me.krpnlInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpnlInvoices.ResumeLayout(False)
        Me.krpnlInvoices.PerformLayout()
        CType(Me.krpnlExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpnlExpenses.ResumeLayout(False)
        Me.krpnlExpenses.PerformLayout()
        CType(Me.KryptonPanel13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel13.ResumeLayout(False)
        Me.KryptonPanel13.PerformLayout()
        CType(Me.KryptonPanel14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel14.ResumeLayout(False)
        Me.KryptonPanel14.PerformLayout()
        CType(Me.KryptonPanel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel11.ResumeLayout(False)
        Me.KryptonPanel11.PerformLayout()
        CType(Me.KryptonPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel8.ResumeLayout(False)
        Me.KryptonPanel8.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuPackages.ResumeLayout(False)
        CType(Me.ExplorerBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExplorerBar1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.cmuInvoice.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
