' Defines part of a Windows Forms window that shows two ObjectListView grids with their columns, a
' set of toolbar buttons, a drop-down with two menu items, a link label, and a text box with an OK
' button. It also keeps private fields that hold the form's own state. The constructor builds the
' controls through InitializeComponent. Dispose releases the designer's component container before
' the base form cleans up.
Imports LansaVex
Imports System.Data.SqlClient
Imports MimeKit
Imports MailKit
Imports MailKit.Net.Smtp
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
Imports System.Deployment.Application
Imports System.IO
Imports BrightIdeasSoftware

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIInvoiceList
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these controls' events, and assigning
    ''' a new instance to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents cmuPrintCheckedInvoices As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lvInvoiceList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvInvSummary As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn17 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn18 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lnkPendingInvoices As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents tsDeleteUnpaidInvoice As ToolStripButton
    Friend WithEvents tsPrintCategory As ToolStripButton
    Friend WithEvents lblSearchBL As Label
    Friend WithEvents btnOK As Button
    Friend WithEvents txtMasterBillofLading As TextBox
    Friend WithEvents tsMultiInvoice As ToolStripDropDownButton
    Friend WithEvents SimpleInvoieToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents QtyInvoiceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn

    ''' <summary>
    ''' Each new form starts with these zero or empty values; _invdate and _invoice have no
    ''' initializer, so they start as the default Date and Nothing.
    ''' </summary>
    Private _invoiceid As Integer = 0
    Private _billoflading As String = ""
    Private _housebilloflading As String = ""
    Private _client As String = ""
    Private _clientid As Integer = 0
    Private _ohseid As Integer = 0
    Private _amountpaid As Decimal = 0
    Private _invdate As Date
    Private _invoice As String
    Private _amountdue As Decimal = 0
    Private _view As Boolean = False
    Private transport As String = ""
    Private clid As Integer = 0
    Private _whtAmt As Decimal = 0
    ''' <summary>
    ''' Field initializers run before the constructor body, so this path and the conn instance exist
    ''' before InitializeComponent is called.
    ''' </summary>
    Dim exeFolder As String = Path.GetDirectoryName(Application.ExecutablePath)
    Dim mycon As New conn()
    Dim TotalDue As Decimal = 0
    Dim TotalDiscount As Decimal = 0
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)
    Dim userid As Integer
    Dim Curr As String
    Dim qtyInvoice As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first so the control fields are set before any other code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not during finalization, and the
        ' null check covers a form whose designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
