Partial Class MainForm1
    Inherits System.Windows.Forms.Form

    Friend WithEvents krbtnFreightPayment As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krBtnFreightPaymentList As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krgrpFreightAccountingPayLine As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents KryptonRibbonGroupLines10 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krbtnPayLine As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krBtnPayPrincipal As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupLines25 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krBtnRecordFreight As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krFreightList As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnFreightInvoiceList As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krgrpAccounting4 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents KryptonRibbonGroupLines26 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krbtnFreightReport As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnInHouseReport As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroup25 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents KryptonRibbonGroupLines27 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krbtnFreightSetup As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnBLIncExp As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnLinePaymentList As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnOutStandingFreight As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krgrpClearing As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents krGrpImportJob As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Friend WithEvents krbtnImportClearing As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krGrpExport As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents KryptonRibbonGroupLines28 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krBtnPendingDocument As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnInformationCenter As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents kbtnOriginPayments As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnMasterBL As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnLinePayments As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupSeparator1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Friend WithEvents krgrpQtyInvoice As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krbtnQtyInvoice As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnQtyInvoiceList As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnEstimateQty As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnTSales As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnSaleExpAnalysis As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krBtnTransportRates As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnContainerDepositList As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnOpenInvoices As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnDocsReleased As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnLetterss As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krGrpSalesPettyExpenses As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents KryptonRibbonGroupTriple6 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Friend WithEvents krBtnCashRequest As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton

End Class
