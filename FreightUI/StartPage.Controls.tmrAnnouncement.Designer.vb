Partial Class StartPage
    Inherits System.Windows.Forms.Form

    Friend WithEvents tmrAnnouncement As System.Windows.Forms.Timer
    Friend WithEvents btnProdDashboard As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents krbtnPortActivityTracking As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents krbtnLeaveRequest As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lnkContainerDeposits As LinkLabel
    Friend WithEvents mnubtnNewInvoice As FontAwesome.Sharp.IconButton
    Friend WithEvents mnubtnBills As FontAwesome.Sharp.IconButton
    Friend WithEvents mnubtnInvoiceList As FontAwesome.Sharp.IconButton
    Friend WithEvents mnubtnCustomerCenter As FontAwesome.Sharp.IconButton
    Friend WithEvents mnubtnTrialBalance As FontAwesome.Sharp.IconButton
    Friend WithEvents pnlAccountsReceivable As Panel
    Friend WithEvents pnlAccountsPayable As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents mnubtnPayLiabilities As FontAwesome.Sharp.IconButton
    Friend WithEvents mnubtnExpenses As FontAwesome.Sharp.IconButton
End Class
