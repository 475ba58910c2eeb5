' Declares the controls, menus, timers and private working fields that make up StartPage, a
' Windows Forms Form declared Partial so its members may be spread over several declarations. Most
' controls are Public WithEvents fields: Handles clauses can bind to their events, and any code
' holding a StartPage reference can reach them. The FontAwesome.Sharp icon buttons and several
' menu items are Friend instead, so they are visible only inside this assembly. The closing Dim
' fields are Private per-instance state that every method of the form shares; each starts at its
' type's default until code assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StartPage
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Janus ExplorerBar and the three ExplorerBarContainerControl fields are separate
    ''' controls. Renaming one of them breaks every Handles clause and every reference that names
    ''' it.
    ''' </summary>
    Public WithEvents ExplorerBar1 As Janus.Windows.ExplorerBar.ExplorerBar
    Public WithEvents ExplorerBarContainerControl1 As Janus.Windows.ExplorerBar.ExplorerBarContainerControl
    Public WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Public WithEvents ExplorerBarContainerControl2 As Janus.Windows.ExplorerBar.ExplorerBarContainerControl
    Public WithEvents ExplorerBarContainerControl3 As Janus.Windows.ExplorerBar.ExplorerBarContainerControl
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents lblNewReminder As System.Windows.Forms.Label
    ''' <summary>
    ''' The form declares two KryptonNavigator fields, krNavNotifier and KryptonNavigator1, and
    ''' three KryptonPage fields. Neither the field names nor their order show which navigator holds
    ''' which page.
    ''' </summary>
    Public WithEvents krNavNotifier As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Public WithEvents krpageShipment As ComponentFactory.Krypton.Navigator.KryptonPage
    Public WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the thread that runs the form's message loop, so
    ''' a Tick handler can change controls directly without Invoke. It ticks only while Enabled is
    ''' True and its owner is still pumping messages.
    ''' </summary>
    Public WithEvents tmrBlinking As System.Windows.Forms.Timer
    ''' <summary>
    ''' The ToolStripMenuItem fields after this ContextMenuStrip are declared as their own fields.
    ''' Declaration order does not show which menu each item belongs to.
    ''' </summary>
    Public WithEvents cmuAssignments As System.Windows.Forms.ContextMenuStrip
    Public WithEvents cmuTaskDetails As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents tsTaskCompleted As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox5, TextBox6 and the later numbered TextBox and Label fields are known only by their
    ''' numbers. A number says nothing about where the control sits on screen or what it shows.
    ''' </summary>
    Public WithEvents TextBox5 As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents TextBox6 As System.Windows.Forms.TextBox
    Public WithEvents TrackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents TextBox10 As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents TextBox11 As System.Windows.Forms.TextBox
    Public WithEvents TextBox16 As System.Windows.Forms.TextBox
    Public WithEvents TextBox17 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Both link types raise LinkClicked, but this one is a plain WinForms LinkLabel while
    ''' lnkEditAlert and lnkNewAlert are Krypton link labels. Handlers for the two kinds are written
    ''' against different types.
    ''' </summary>
    Public WithEvents lnkHRReminderRefresh As System.Windows.Forms.LinkLabel
    Public WithEvents lnkEditAlert As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Public WithEvents lnkNewAlert As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    ''' <summary>
    ''' The column headers used with this ListView are numbered 9, 10 and 35. The numbers do not
    ''' follow column position, so columns must be found through the ListView's Columns collection.
    ''' </summary>
    Public WithEvents lvStickerAlert As System.Windows.Forms.ListView
    Public WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Public WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Public WithEvents ColumnHeader35 As System.Windows.Forms.ColumnHeader
    Public WithEvents btnPortActivities As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents krPageHRLeave As ComponentFactory.Krypton.Navigator.KryptonPage
    ''' <summary>
    ''' The ObjectListView's OLVColumn fields are numbered 12–15, 17, 19 and 20. As with the
    ''' ListView columns, the numbers say nothing about display order.
    ''' </summary>
    Public WithEvents lvEmployeesResuming As BrightIdeasSoftware.ObjectListView
    Public WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Public WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Public WithEvents OlvColumn14 As BrightIdeasSoftware.OLVColumn
    Public WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents TextBox18 As System.Windows.Forms.TextBox
    Public WithEvents TextBox19 As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents TextBox20 As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents TextBox21 As System.Windows.Forms.TextBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents lnkRefreshEmployeeLeave As System.Windows.Forms.LinkLabel
    Public WithEvents OlvColumn17 As BrightIdeasSoftware.OLVColumn
    Public WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Public WithEvents lnkCurrentUpdates As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A second WinForms Timer, with the same rules as tmrBlinking. Each timer runs on its own
    ''' Interval and Enabled state, so starting or stopping one leaves the others unchanged.
    ''' </summary>
    Public WithEvents tmrAnnouncements As System.Windows.Forms.Timer
    ''' <summary>
    ''' A third KryptonPage. The KryptonGroupBox7–12 fields each pair with one lblExport label below
    ''' and are declared as individual fields rather than held in a collection.
    ''' </summary>
    Public WithEvents krPageExportSummary As ComponentFactory.Krypton.Navigator.KryptonPage
    Public WithEvents KryptonGroupBox7 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Public WithEvents lnkRefreshExport As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Public WithEvents lblExportShipped As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonGroupBox8 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Public WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents lblExportShipside As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonGroupBox9 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Public WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonLabel24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents lblExportAwaitingShipment As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonGroupBox10 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Public WithEvents KryptonLabel28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonLabel29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents lblExportCustoms As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonGroupBox11 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Public WithEvents KryptonLabel31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonLabel32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents lblExportLoaded As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonGroupBox12 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Public WithEvents KryptonLabel34 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents KryptonLabel35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Public WithEvents lblExportEmptyContainers As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Another WinForms Timer, with the same UI-thread Tick rule as the timers above.
    ''' </summary>
    Public WithEvents tmrMarketingEstimates As System.Windows.Forms.Timer
    Public WithEvents lnkClientRenewals As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    ''' <summary>
    ''' A plain Label kept as a named field, so code can reach it directly by name.
    ''' </summary>
    Public WithEvents lblServerError As System.Windows.Forms.Label
    Public WithEvents lnkDutyDelays As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Public WithEvents KryptonLinkLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Public WithEvents KryptonLinkLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents lblDir20FTReceived As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents lblDirBLReceivedMonth As System.Windows.Forms.Label
    Public WithEvents lblDirContainersCleared As System.Windows.Forms.Label
    Public WithEvents lblDirPendingBLs As System.Windows.Forms.Label
    Public WithEvents lblDirTotalContainersAtTerminal As System.Windows.Forms.Label
    ''' <summary>
    ''' The Krypton buttons here mix the btn and krbtn prefixes. Neither prefix marks any difference
    ''' in type, since all of them are KryptonButton.
    ''' </summary>
    Public WithEvents btnDirEmployees As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents krbtnDirPortCall As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents lnkDirRefresh As System.Windows.Forms.LinkLabel
    Public WithEvents lnkDirPendingBLIDFCCVR As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Public WithEvents OlvColumn19 As BrightIdeasSoftware.OLVColumn
    Public WithEvents OlvColumn20 As BrightIdeasSoftware.OLVColumn
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents TextBox22 As System.Windows.Forms.TextBox
    Public WithEvents lblDir40FTReceived As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents lblDirPARTReceived As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents krbtnExpenseRequest As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents krbtnNewEntry As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents krbtnPendingJob As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents krbtnBLInfo As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' The Panel's own Controls collection decides which controls sit inside it. The order of these
    ''' field declarations does not.
    ''' </summary>
    Public WithEvents pnlContainerDeposit As System.Windows.Forms.Panel
    Public WithEvents btnContainerDeposit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents krbtnExportBLEntry As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents lblAWBReceived As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents lnkRefreshImportTrack As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' IconButton fields declared Friend rather than Public, so code outside this assembly cannot
    ''' reach them.
    ''' </summary>
    Friend WithEvents mnubtnDebtors As FontAwesome.Sharp.IconButton
    Friend WithEvents mnubtnPayBills As FontAwesome.Sharp.IconButton
    ''' <summary>
    ''' The short type name ContextMenuStrip resolves only while System.Windows.Forms is imported
    ''' for this file or project. Removing that import breaks this declaration and the other
    ''' short-named fields.
    ''' </summary>
    Public WithEvents cmuInvoice As ContextMenuStrip
    Friend WithEvents NormalInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuantityInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents mnubtnNewEstimate As FontAwesome.Sharp.IconButton
    Friend WithEvents mnubtnEstimateList As FontAwesome.Sharp.IconButton
    ''' <summary>
    ''' A Friend Panel, next to the Friend IconButton fields around it.
    ''' </summary>
    Friend WithEvents pnlAccountsReceivable1 As Panel
    Friend WithEvents mnubtnPaymentReceipts As FontAwesome.Sharp.IconButton
    Friend WithEvents mnubtnReceivePayment As FontAwesome.Sharp.IconButton
    Friend WithEvents mnubtnVendorCenter As FontAwesome.Sharp.IconButton
    Friend WithEvents mnubtnClientPendingInvoices As FontAwesome.Sharp.IconButton
    Public WithEvents lnkMnuQtyInvoice As LinkLabel
    Public WithEvents lnkMnuQtyEstimate As LinkLabel
    Friend WithEvents mnubtnJobProfitabilityAnalysis As FontAwesome.Sharp.IconButton
    Public WithEvents krbtnAllShipmentPending As ComponentFactory.Krypton.Toolkit.KryptonButton

    ''' <summary>
    ''' A class-level Dim is Private, so this field and the ones after it are reachable only from
    ''' inside StartPage. Integer fields start at 0 for each new form instance.
    ''' </summary>
    Dim vmasterid As Integer
    Dim adate As Date
    ''' <summary>
    ''' As String applies to every name in the list, so contNo, BoL and shpln are all String and
    ''' start as Nothing.
    ''' </summary>
    Dim contNo, BoL, shpln As String
    ''' <summary>
    ''' Both NoExpected and NoDischarged are Integer and start at 0.
    ''' </summary>
    Dim NoExpected, NoDischarged As Integer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new instance moves any Handles-bound
    ''' handlers from the old object to the new one. Assigning Nothing detaches those handlers.
    ''' </summary>
    Dim WithEvents taskbarNotifier1 As TaskBarNotifierOne
    Dim WithEvents taskbarNotifier4 As TaskBarNotifier

    ''' <summary>
    ''' These Integer IDs all start at 0. Until code assigns them, 0 cannot be told apart from a
    ''' stored value of 0.
    ''' </summary>
    Dim packageID As Integer
    Dim outgoingID As Integer
    Dim pkgItemID As Integer
    Dim waybillID As Integer
    Dim hrReminderID As Integer
    ''' <summary>
    ''' projNo is a String field and starts as Nothing until assigned.
    ''' </summary>
    Dim projNo As String
    Dim ClientID As Integer
    ''' <summary>
    ''' Purpose, contact and emp are all String because the single As clause covers the whole list.
    ''' </summary>
    Dim Purpose, contact, emp As String
    ''' <summary>
    ''' Date is a value type, so contDate and NcontDate are never Nothing. Until set, they hold
    ''' Date's default value.
    ''' </summary>
    Dim contDate, NcontDate As Date
    Dim FollowupResponse As String
    ''' <summary>
    ''' followID is an Integer that keeps its value across calls for the life of the form instance.
    ''' </summary>
    Dim followID As Integer
    Dim clName As String
    ''' <summary>
    ''' itmManifest is another private Integer, 0 until assigned.
    ''' </summary>
    Dim itmManifest As Integer
End Class
