Imports Janus.Windows.UI
Imports Janus.Windows.UI.Dock
Imports Janus.Windows.UI.Tab
Imports Stimulsoft.Controls
Imports LansaVex
Imports MySql.Data.MySqlClient

Partial Class UIResourceCenter
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblInvoiceID As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboDate As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnSearch1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UiTabPage5 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader34 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader35 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader36 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tabMasterExpenses As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lvMasterCharges As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader37 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader39 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader40 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader41 As System.Windows.Forms.ColumnHeader
    Friend WithEvents rbShippingline As System.Windows.Forms.RadioButton
    Friend WithEvents rbAgents As System.Windows.Forms.RadioButton
    Friend WithEvents lblBillNo As System.Windows.Forms.Label
    Friend WithEvents lblMasterBillofLading As System.Windows.Forms.Label
    Friend WithEvents btnTrackHouse As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pnlUnstuffWarehouse As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lnkChangeStatus As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents tsNoOfHouses As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblHouseAlert As System.Windows.Forms.Label
    Friend WithEvents tmrHouseAlert As System.Windows.Forms.Timer
    Friend WithEvents tmrHouseAlert2 As System.Windows.Forms.Timer
    Friend WithEvents pnlIncome As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel4 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblTotalExpenses As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblTotalUnpaidInvoices As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblProfit As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblNoOfInvoices As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblTotalIncome As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblNoOfHouses As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel5 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lnkNewExpense As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents btnRefreshTrackList As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lvMasterTracking As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader38 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader43 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlWarehouse As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnOK As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboWarehouse As StiComboBox

End Class
