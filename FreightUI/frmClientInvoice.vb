' Declares the controls and private state of a Windows Forms invoice form marked as
' designer-generated. It contains no methods, so nothing shown reads or writes these fields, and
' no call order is set. Every field starts at its type's default: zero for numbers, Nothing for
' object references and strings, and ChrW(0) for the Char.
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmClientInvoice
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from anywhere in the same assembly. WithEvents means
    ''' that assigning a new instance to one of these fields moves any Handles-clause handlers to
    ''' that new instance.
    ''' </summary>
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtLevy As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lnkUpdateBL As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel

    Friend WithEvents lblDescription As ComponentFactory.Krypton.Toolkit.KryptonLabel

    Friend WithEvents lblContainers As ComponentFactory.Krypton.Toolkit.KryptonLabel

    Friend WithEvents lblClientname As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cboAccountsReceivable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpDueDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cboTerms As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnAddTerm As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cboDepositAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboAttention As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CboInvoiceType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lnkAddContact As System.Windows.Forms.LinkLabel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cboTermsOfSale As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lnkDocs As System.Windows.Forms.LinkLabel
    Friend WithEvents cmuDetailsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MoveUoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents lnkRate As System.Windows.Forms.LinkLabel
    Friend WithEvents lblRate As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level declares a Private field, the same as Private would.
    ''' </summary>
    Dim chargetype As Char
#Region "Declarations"
    ''' <summary>
    ''' An ArrayList stores Object elements, so values read from it must be cast back to their real
    ''' type. It stays Nothing until it is assigned.
    ''' </summary>
    Private _arr As ArrayList
    Private omid As Integer
    Private _hseid As Integer
    Private invdetailID As Integer
    Private whtaxPercent As Decimal
    Private ClientID As Integer
    ''' <summary>
    ''' Short holds only -32768 to 32767. Assigning an Integer value such as 40000 to accId or
    ''' accItemId throws an OverflowException.
    ''' </summary>
    Private accId As Short
    Private accItemId As Short

    Private mbl As String
    Private m_currentPageIndex As Integer
    ''' <summary>
    ''' The list stays Nothing until it is assigned, so indexing it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private m_streams As IList(Of Stream)
    Private userid As Integer

#End Region

#Region "invoice report"
    ''' <summary>
    ''' Both fields are Private because of Dim. CurrencyRate reads 0 until it is set, so any amount
    ''' multiplied by it gives 0.
    ''' </summary>
    Dim CurrencyId As Integer
    Dim CurrencyRate As Decimal
#End Region

    Private DrAccountID As Integer
    Private DrAccountItemID As Integer
    Private DraccType As String
    Private DrAccountItemName As String
    Private DrAccountName As String
    Private termId As Integer

    ''' <summary>
    ''' These five fields are separate from the DrAccount fields above, so the two sets can hold
    ''' different account values at the same time.
    ''' </summary>
    Private DrAccountID_Dep As Integer
    Private DrAccountItemID_Dep As Integer
    Private DraccountItemName_Dep As String
    Private DrAccountName_Dep As String
    Private DraccType_Dep As String

#Region "Load invoice for edit"

#End Region

End Class
