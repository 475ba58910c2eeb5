' Declares the controls and per-instance state of a Windows Forms invoice screen. The WithEvents
' fields hold panels, labels, link labels, combo boxes, a list view with its column headers, a
' date picker and a numeric spinner, drawn from Windows Forms, Krypton and Stimulsoft controls.
' Because they are WithEvents, any handler on this class with a matching Handles clause is
' attached automatically when a control instance is assigned to the field. The plain fields below
' hold IDs, a currency rate and ArrayLists, which stay zero or Nothing until the form sets them.
Imports LansaVex
Imports MaskedTextBox
Imports System.Net.Mail
Imports MailKit.Net.Smtp
Imports MimeKit
Imports System.Drawing.Printing
Imports nativeSoftEncryption

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UICommodityInvoice
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls directly, not only the
    ''' form itself.
    ''' </summary>
    Friend WithEvents lnkNewBL As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlBalance As System.Windows.Forms.Panel
    Friend WithEvents lnkSetBalance As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblClientBalance As System.Windows.Forms.Label
    Friend WithEvents pnlprojectDescription As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnProjectNoOK As System.Windows.Forms.Button
    Friend WithEvents txtProjectNo As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomerName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtProjectDesc As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents lnkCreateInvoice As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents cboCustomers As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvProjects As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so code that reads it as a count of periods must convert
    ''' it to an integer type.
    ''' </summary>
    Friend WithEvents nudNoOfPeriods As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboPeriods As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chkbxRecurrentInvoice As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlBillDates As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblDueDate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblLastInvoiceDate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkClientDeposits As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents cboTerms As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnTerm As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpPayDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnTaxTable As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboTaxTable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chkbxChangeTax As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents pnlProjectExpenses As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlUsingExpenses As System.Windows.Forms.Panel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlUseExpenses As System.Windows.Forms.Panel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkShowExpenses As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents pnlQty As System.Windows.Forms.Panel
    Friend WithEvents lblStock As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    ''' <summary>
    ''' A class-level Dim is Private, and a Char field starts as Chr(0) until it is assigned.
    ''' </summary>
    Dim chargetype As Char

    ''' <summary>
    ''' ArrayList items are typed as Object, so each item read back needs a cast, and a wrong cast
    ''' fails only at run time. The field is Nothing until a New ArrayList is assigned, so calling
    ''' Add before that throws a NullReferenceException.
    ''' </summary>
    Dim _arr As ArrayList

    Private _estimateArr As ArrayList
    Private _projectArr As ArrayList
    Private _InvoiceArr As ArrayList

    Dim curID As Integer
    ''' <summary>
    ''' Decimal keeps base-10 fractions exact, so amounts multiplied by this rate avoid binary
    ''' floating-point rounding. The rate stays zero until it is set, and any amount multiplied by
    ''' it before then comes out as zero.
    ''' </summary>
    Dim CurrencyRate As Decimal
    Dim shipperID As Integer

    Dim prjID As Integer
    Dim clID As Integer
    Dim invID As Integer
    Dim prevInvID As Integer
    Dim prj As project

    'added declarations
    Dim EstimateArr As ArrayList
    ''' <summary>
    ''' Int16 holds only -32768 to 32767. With VB's default overflow checking, assigning a larger ID
    ''' such as 40000 from an Integer raises an OverflowException.
    ''' </summary>
    Dim accId As Int16
    Dim accIdPosted As Int16
    Dim accItemId As Int16
    Dim termID As Int16
    Dim taxTableID As Int16
    Dim prjStatus As String
End Class
