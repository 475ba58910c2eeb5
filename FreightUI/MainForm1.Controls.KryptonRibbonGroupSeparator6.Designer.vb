Partial Class MainForm1
    Inherits System.Windows.Forms.Form

    Friend WithEvents KryptonRibbonGroupSeparator6 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Friend WithEvents KryptonRibbonGroup24 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents KryptonRibbonGroupTriple19 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Friend WithEvents krbtnCreateWaybill As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupSeparator7 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Friend WithEvents KryptonRibbonGroup26 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents KryptonRibbonGroupLines17 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krbtnWarehouseInventory As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupButton13 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupLines18 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krbtnWarehouseReceiptLabel As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnOutGoingLabel As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnWarehouseShelf As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnWarehousePackagesInventory As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnCustomers As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnMergeCustomers As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krgrpWarehouseInfo As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krbtnjobteam As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnJobTask As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnJobInfo As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnDashboad As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnJobIssues As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupSeparator8 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Friend WithEvents krgrpWarehouseIssues As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krbtnJobIssuesReport As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnJobTasksReport As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnViewOutGoingPackages As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupButton11 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupLines11 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krbtnEmployeeLeave As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnCompanyActivities As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnHREmployees As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnAddHolidays As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnInvoiceAge As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnBillOfLadingVersion1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnBillOfLadingVersion2 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnHrEmployeeLeaveSchedule As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnJobCurrentState As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupSeparator9 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Friend WithEvents krgrpMarketing As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Friend WithEvents KryptonRibbonGroupButton12 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupSeparator10 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Friend WithEvents KryptonRibbonGroupTriple5 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Friend WithEvents krbtnApplyForleave As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupTriple10 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple

End Class
