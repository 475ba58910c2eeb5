' Declares the Krypton ribbon controls of the main form: report buttons, separators, line
' containers, a shipment quotation group and a transport accounting group, plus the taskbar
' notifiers. Every field is declared WithEvents, so a Handles clause elsewhere in this partial
' class that names one of them is attached when the field is assigned. It is detached when the
' field is reassigned or set to Nothing. Because the fields are Friend, other code in the same
' assembly can reach each control directly.
Imports System.Threading
Imports LansaVex
Imports MailKit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field here starts as Nothing until it is assigned, so reading a property
    ''' such as Text before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents krbtnCashFlowStatement As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnCustomerTurnover As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnClientPayments As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnMarginsTransactions As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnFixedAssetReport As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupSeparator32 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Friend WithEvents KryptonRibbonGroupSeparator33 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    ''' <summary>
    ''' A KryptonRibbonGroupLines arranges the items it holds in lines inside a ribbon group, unlike
    ''' the single buttons declared around it.
    ''' </summary>
    Friend WithEvents krgrpAirWaybillReports As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krbtnAirwaybillList As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupSeparator34 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    ''' <summary>
    ''' Generated names such as this one must be used exactly as written, and renaming the field
    ''' means updating every Handles clause or reference that names it.
    ''' </summary>
    Friend WithEvents KryptonRibbonGroupButton26 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupSeparator2 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Friend WithEvents KryptonRibbonGroupSeparator3 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Friend WithEvents KryptonRibbonGroupSeparator4 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Friend WithEvents KryptonRibbonGroupSeparator35 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Friend WithEvents krbtnLeaveCarriedForward As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnAllImportsReport As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnAllImportsByJobType As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    ''' <summary>
    ''' Declaring the group next to its buttons does not place them inside it, since membership
    ''' depends on how the items are added, not on the order of the fields.
    ''' </summary>
    Friend WithEvents krGrpShipmentQuotation As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents KryptonRibbonGroupLines1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    Friend WithEvents krbtnShipmentEstimate As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnShipmentQuotation As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnShipmentQuotationList As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnAssignedJobs As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents grpTransportAccounting As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Friend WithEvents KryptonRibbonGroupLines8 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines
    ''' <summary>
    ''' Each of these four buttons raises its own events, so a shared handler must name every button
    ''' it serves in its Handles clause.
    ''' </summary>
    Friend WithEvents btnTransportInvoice1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents btnTransportInvoiceList1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents btnReceiveTransportPayment1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents btnTransportPaymentList1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents krbtnBillsBalancesList As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Friend WithEvents KryptonRibbonGroupButton5 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    ''' <summary>
    ''' Assigning a new button to this Friend field from anywhere in the assembly moves this form's
    ''' Handles-based handlers to that new instance.
    ''' </summary>
    Friend WithEvents krbtnWaybill As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton

    ''' <summary>
    ''' All three notifiers are of type TaskBarNotifier, because in Visual Basic the As clause at
    ''' the end of a multi-name declaration applies to every name in it. Each stays Nothing and
    ''' raises no events into this form until an instance is assigned. Assigning through WithEvents
    ''' hooks that field's Handles clauses at that moment.
    ''' </summary>
    Friend WithEvents taskbarNotifier1, taskbarNotifier2, taskbarNotifier3 As TaskBarNotifier

End Class
