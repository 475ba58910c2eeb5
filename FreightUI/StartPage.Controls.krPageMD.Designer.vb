Partial Class StartPage
    Inherits System.Windows.Forms.Form

    Friend WithEvents krPageMD As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPanel6 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnDirDemurrageBLs As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel17 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkContainerDeposits As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel18 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkTerminalContainers As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel19 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkClearedContainers As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents krLnkOutGoingCheques As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents krpnlInvoices As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkCashReport As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents krpnlExpenses As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkPettyCashReport As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel13 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkDeptJobs As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel14 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkCheckBLStatus As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel11 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkPendingBLs As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents krbtnMDPortProcess As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel8 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkNewBLEntries As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
End Class
