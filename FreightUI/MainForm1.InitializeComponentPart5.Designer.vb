Partial Class MainForm1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(MainForm1))
        Me.krGrpCompanyDetails.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krGrpLnCompany})
        Me.krGrpCompanyDetails.TextLine1 = "Company"
        Me.krGrpLnCompany.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnCompanyDetails, Me.krbtnEmployees, Me.krbtnUsers, Me.krbtnWarehouse, Me.krbtnCustomers, Me.krbtnMergeCustomers, Me.krbtnEmailSettings})
        Me.krbtnCompanyDetails.ImageSmall = CType(resources.GetObject("krbtnCompanyDetails.ImageSmall"), System.Drawing.Image)
        Me.krbtnCompanyDetails.TextLine1 = "Company Details..."
        Me.krbtnCompanyDetails.Visible = False
        Me.krbtnEmployees.ImageSmall = CType(resources.GetObject("krbtnEmployees.ImageSmall"), System.Drawing.Image)
        Me.krbtnEmployees.TextLine1 = "Employees"
        Me.krbtnEmployees.Visible = False
        Me.krbtnUsers.ImageSmall = CType(resources.GetObject("krbtnUsers.ImageSmall"), System.Drawing.Image)
        Me.krbtnUsers.TextLine1 = "Users..."
        Me.krbtnUsers.Visible = False
        Me.krbtnWarehouse.ImageSmall = CType(resources.GetObject("krbtnWarehouse.ImageSmall"), System.Drawing.Image)
        Me.krbtnWarehouse.TextLine1 = "Warehouse"
        Me.krbtnWarehouse.Visible = False
        Me.krbtnCustomers.ImageSmall = CType(resources.GetObject("krbtnCustomers.ImageSmall"), System.Drawing.Image)
        Me.krbtnCustomers.TextLine1 = "Customers"
        Me.krbtnCustomers.Visible = False
        Me.krbtnMergeCustomers.ImageSmall = CType(resources.GetObject("krbtnMergeCustomers.ImageSmall"), System.Drawing.Image)
        Me.krbtnMergeCustomers.TextLine1 = "Merge Customers"
        Me.krbtnMergeCustomers.Visible = False
        Me.krbtnEmailSettings.ImageSmall = CType(resources.GetObject("krbtnEmailSettings.ImageSmall"), System.Drawing.Image)
        Me.krbtnEmailSettings.TextLine1 = "Email Settings"
        Me.KryptonRibbonGroup11.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krbrnClearingSettings, Me.KryptonRibbonGroupLines12})
        Me.KryptonRibbonGroup11.TextLine1 = "Shipping & Warehousing"
        Me.krbrnClearingSettings.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnShippingline, Me.krbtnVessels, Me.krbtnPort, Me.krbtnTerminals, Me.krbtnAgents, Me.krbtnTrackingEvents, Me.krbtnYards, Me.krbtnDestination, Me.krbtnResetDatabase})
        Me.krbtnShippingline.ImageSmall = CType(resources.GetObject("krbtnShippingline.ImageSmall"), System.Drawing.Image)
        Me.krbtnShippingline.TextLine1 = "Shipping Lines..."
        Me.krbtnVessels.ImageSmall = CType(resources.GetObject("krbtnVessels.ImageSmall"), System.Drawing.Image)
        Me.krbtnVessels.TextLine1 = "Vessels..."
        Me.krbtnPort.ImageSmall = CType(resources.GetObject("krbtnPort.ImageSmall"), System.Drawing.Image)
        Me.krbtnPort.TextLine1 = "Ports..."
        Me.krbtnTerminals.ImageSmall = CType(resources.GetObject("krbtnTerminals.ImageSmall"), System.Drawing.Image)
        Me.krbtnTerminals.TextLine1 = "Terminals..."
        Me.krbtnAgents.ImageSmall = CType(resources.GetObject("krbtnAgents.ImageSmall"), System.Drawing.Image)
        Me.krbtnAgents.TextLine1 = "Agents/Agencies..."
        Me.krbtnTrackingEvents.ImageSmall = CType(resources.GetObject("krbtnTrackingEvents.ImageSmall"), System.Drawing.Image)
        Me.krbtnTrackingEvents.TextLine1 = "Tracking Events..."
        Me.krbtnYards.ImageSmall = CType(resources.GetObject("krbtnYards.ImageSmall"), System.Drawing.Image)
        Me.krbtnYards.TextLine1 = "Yards"
        Me.krbtnDestination.ImageSmall = CType(resources.GetObject("krbtnDestination.ImageSmall"), System.Drawing.Image)
        Me.krbtnDestination.TextLine1 = "Destinations"
        Me.krbtnResetDatabase.TextLine1 = "Reset Database"
        Me.krbtnResetDatabase.Visible = False
        Me.KryptonRibbonGroupLines12.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnContainerTypes, Me.krbtnPackageTypes, Me.krbtnItemCategories, Me.krbtnWarehouseShelf})
        Me.krbtnContainerTypes.ImageSmall = CType(resources.GetObject("krbtnContainerTypes.ImageSmall"), System.Drawing.Image)
        Me.krbtnContainerTypes.TextLine1 = "Container Types..."
        Me.krbtnPackageTypes.ImageSmall = CType(resources.GetObject("krbtnPackageTypes.ImageSmall"), System.Drawing.Image)
        Me.krbtnPackageTypes.TextLine1 = "Package Types..."
        Me.krbtnItemCategories.ImageSmall = CType(resources.GetObject("krbtnItemCategories.ImageSmall"), System.Drawing.Image)
        Me.krbtnItemCategories.TextLine1 = "Item Categories..."
        Me.krbtnWarehouseShelf.ImageSmall = CType(resources.GetObject("krbtnWarehouseShelf.ImageSmall"), System.Drawing.Image)
        Me.krbtnWarehouseShelf.TextLine1 = "Warehouse Shelves"
        Me.krGrpSystem.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krgrpLineVersion})
        Me.krGrpSystem.TextLine1 = "System"
        Me.krgrpLineVersion.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnCompany, Me.krbtnDatabaseDetails, Me.krbtnVersion, Me.krbtnActivate})
        Me.krbtnCompany.TextLine1 = "Company"
        Me.krbtnDatabaseDetails.TextLine1 = "Database Details"
        Me.krbtnVersion.TextLine1 = "Set Version"
        Me.krbtnActivate.TextLine1 = "Activate"
        Me.KryptonRibbonGroup14.TextLine1 = "Warehousing"
        Me.krTabAccountingSetup.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.krGrpAccountSetup, Me.KryptonRibbonGroup12})
        Me.krTabAccountingSetup.Text = "Accounting Setup"
        Me.krTabAccountingSetup.Visible = False
        Me.krGrpAccountSetup.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines14, Me.KryptonRibbonGroupLines15, Me.KryptonRibbonGroupTriple11})
        Me.KryptonRibbonGroupLines14.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnAddBank, Me.krbtnBankCashBalance})
        Me.krbtnAddBank.ImageSmall = CType(resources.GetObject("krbtnAddBank.ImageSmall"), System.Drawing.Image)
        Me.krbtnAddBank.TextLine1 = "Add / Edit Bank"
        Me.krbtnBankCashBalance.ImageSmall = CType(resources.GetObject("krbtnBankCashBalance.ImageSmall"), System.Drawing.Image)
        Me.krbtnBankCashBalance.TextLine1 = "Bank/Cash Balance & Transactions"
        Me.KryptonRibbonGroupLines15.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnTaxes, Me.krbtnCharges, Me.krbtnCurrencies, Me.krBtnTransportRates, Me.krbtnMergeCharges, Me.KryptonRibbonGroupButton19})
        Me.krbtnTaxes.ImageSmall = CType(resources.GetObject("krbtnTaxes.ImageSmall"), System.Drawing.Image)
        Me.krbtnTaxes.TextLine1 = "Taxes"
        Me.krbtnTaxes.Visible = False
        Me.krbtnCharges.ImageSmall = CType(resources.GetObject("krbtnCharges.ImageSmall"), System.Drawing.Image)
        Me.krbtnCharges.TextLine1 = "Charges"
        Me.krbtnCharges.Visible = False
        Me.krbtnCurrencies.ImageSmall = CType(resources.GetObject("krbtnCurrencies.ImageSmall"), System.Drawing.Image)
        Me.krbtnCurrencies.TextLine1 = "Currency"
        Me.krBtnTransportRates.ImageSmall = CType(resources.GetObject("krBtnTransportRates.ImageSmall"), System.Drawing.Image)
        Me.krBtnTransportRates.TextLine1 = "Transport Destination Rates"
        Me.krBtnTransportRates.Visible = False
        Me.krbtnMergeCharges.ImageSmall = CType(resources.GetObject("krbtnMergeCharges.ImageSmall"), System.Drawing.Image)
        Me.krbtnMergeCharges.TextLine1 = "Merge Charges"
        Me.krbtnMergeCharges.ToolTipTitle = "Merge Charges"
        Me.krbtnMergeCharges.Visible = False
        Me.KryptonRibbonGroupButton19.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton19.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton19.TextLine1 = "Tax Free Clients"
        Me.KryptonRibbonGroupTriple11.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnAccounts})
        Me.krbtnAccounts.ImageLarge = CType(resources.GetObject("krbtnAccounts.ImageLarge"), System.Drawing.Image)
        Me.krbtnAccounts.TextLine1 = "Accounts"
        Me.krbtnAccounts.Visible = False
        Me.KryptonRibbonGroup12.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple1, Me.KryptonRibbonGroupSeparator21, Me.KryptonRibbonGroupTriple32})
        Me.KryptonRibbonGroup12.TextLine1 = "Payroll"
        Me.KryptonRibbonGroupTriple1.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnIncomeTaxRates})
        Me.krbtnIncomeTaxRates.ImageLarge = CType(resources.GetObject("krbtnIncomeTaxRates.ImageLarge"), System.Drawing.Image)
        Me.krbtnIncomeTaxRates.TextLine1 = "Income Tax Rates"
        Me.krbtnIncomeTaxRates.Visible = False
        Me.KryptonRibbonGroupTriple32.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnPayrollOptions})
        Me.krbtnPayrollOptions.ImageLarge = CType(resources.GetObject("krbtnPayrollOptions.ImageLarge"), System.Drawing.Image)
        Me.krbtnPayrollOptions.ImageSmall = CType(resources.GetObject("krbtnPayrollOptions.ImageSmall"), System.Drawing.Image)
        Me.krbtnPayrollOptions.TextLine1 = "Payroll Options"
        Me.krbtnPayrollOptions.ToolTipBody = "Work Days, retirement age"
        Me.krbtnPayrollOptions.ToolTipTitle = "Payroll Options"
        Me.krbtnPayrollOptions.Visible = False
        Me.KryptonRibbonGroupTriple4.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.KryptonRibbonGroupButton2, Me.KryptonRibbonGroupButton3})
        Me.KryptonRibbonGroupButton2.ImageLarge = CType(resources.GetObject("KryptonRibbonGroupButton2.ImageLarge"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton2.TextLine1 = "New Invoice"
        Me.KryptonRibbonGroupButton3.ImageLarge = CType(resources.GetObject("KryptonRibbonGroupButton3.ImageLarge"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton3.TextLine1 = "List Invoices"
        '
        'tmrBlinking
        '
        Me.tmrBlinking.Interval = 1000
        '
        'MainForm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1054, 656)
        Me.Controls.Add(Me.freightRibbon)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "MainForm1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Obbevel Freight Office - Version 1.03"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.pnMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel0.ResumeLayout(False)
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanel1.ResumeLayout(False)
        Me.uiPanel1Container.ResumeLayout(False)
        CType(Me.ExplorerMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExplorerMenu.ResumeLayout(False)
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel4.ResumeLayout(False)
        Me.KryptonPanel4.PerformLayout()
        CType(Me.pnlCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCompany.ResumeLayout(False)
        Me.pnlCompanyContainer.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.freightRibbon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
