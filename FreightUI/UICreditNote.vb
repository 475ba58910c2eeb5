' Declares the designer-managed controls and the class-level state of a credit note form. Binding
' sources, a reports dataset, client, currency and account combo boxes, and an invoice list view
' are exposed as Friend WithEvents fields. The private fields hold client, currency and term
' values, along with parallel sets of debit, credit and second debit account identifiers and
' names.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports LansaVex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UICreditNote
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents, handlers in other parts of this partial class can attach to
    ''' them through Handles clauses.
    ''' </summary>
    Friend WithEvents dtWaterMarkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccountingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtContainersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports As dsReports
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtLevy As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lnkUpdateBL As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lblDescription As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblContainers As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblClientname As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cboAccountsReceivable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lvInvoiceList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cboDepositAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblInvoiceAmountDue As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

    Private chargetype As Char
    Private _arr As ArrayList
    Private omid As Integer


    Private _hseid As Integer
    Dim invdetailID As Integer
    Private whtaxPercent As Decimal
    Private ClientID As Integer
    Private accId As Short
    Private accItemId As Short

    Private mbl As String
    Private m_currentPageIndex As Integer
    ''' <summary>
    ''' Typed as IList of Stream, so any list implementation fits; like every reference field here
    ''' it is Nothing until something assigns it.
    ''' </summary>
    Private m_streams As IList(Of IO.Stream)
    Private userid As Integer
    Private clID As Integer

    ''' <summary>
    ''' Dim at class level declares a Private field; CurrencyRate, as a Decimal, starts at 0 until
    ''' assigned.
    ''' </summary>
    Dim CurrencyId As Integer
    Dim CurrencyRate As Decimal

    ''' <summary>
    ''' The debit fields mirror the credit block below field for field: ID, item ID, type, item name
    ''' and name.
    ''' </summary>
    Dim DrAccountID As Integer
    Dim DrAccountItemID As Integer
    ''' <summary>
    ''' One As clause covering several names gives each of them that type, so all three are Strings.
    ''' </summary>
    Dim DraccType, DrAccountItemName, DrAccountName As String

    Dim CrAccountID As Integer
    Dim CrAccountItemID As Integer
    Dim CraccType, CrAccountItemName, CrAccountName As String

    Dim termId As Integer
    Dim InvNum As String


    ''' <summary>
    ''' This suffixed set repeats the debit fields as a separate group with its own ID, item ID,
    ''' item name, name and type.
    ''' </summary>
    Dim DrAccountID_Dep As Integer
    Dim DrAccountItemID_Dep As Integer
    Dim DraccountItemName_Dep As String
    Dim DrAccountName_Dep As String
    Dim DraccType_Dep As String

End Class
