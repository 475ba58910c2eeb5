' Partial form class for master expense invoices. Its constructors prepare the form either to open
' an existing invoice with its fields filled and locked, or to open on a master id, optionally
' with a charge name. The omid field holds the master id for the other methods. The refresh
' handler reloads the list by entry date or by the default query. Two overloads fill the charge
' combo.
Imports Stimulsoft.Report
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports LansaVex
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Net.Mail
Imports MailKit.Net.Smtp
Imports MimeKit
Imports MailKit.Security
Imports ComponentFactory.Krypton.Toolkit
Imports System.ComponentModel

Partial Public Class frmMasterExpenses
    Inherits System.Windows.Forms.Form

#Region "Form Level Variable Declaration"
    ''' <summary>
    ''' The user object is built from ModMain.myuserid and a long positional run of Boolean
    ''' arguments, so their order must match the User constructor.
    ''' </summary>
    Dim auser As User = New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Only the six-argument constructor sets this to False.
    ''' </summary>
    Public new_invoice As Boolean = True
    Dim expense_saved As Boolean = False
    Dim ohid As Integer = 0 'hawb charge id
    Dim clid As Integer = 0 'client account id
    Dim shipline As String = ""
    Dim shipmentType As String = ""
    ''' <summary>
    ''' Stays 0 when the parameterless constructor is used.
    ''' </summary>
    Dim omid As Integer = 0 'master id
    Dim DrAccountID As Integer = 0
    Dim DrAccountItemID As Integer = 0
    Dim DraccType As String = ""
    Dim DraccountItemName As String = ""
    Dim DrAccountName As String = ""
    Dim CrAccountID As Integer = 0
    Dim CrAccountItemID As Integer = 0
    Dim CraccType As String = ""
    Dim CraccountItemName As String = ""
    Dim CrAccountName As String = ""
    Dim AccountName As String = ""
    Dim AccountItemName As String = ""
    Dim checkBankID As Integer = 0
    Dim transNo As Integer = 0
    Dim chrgID As Integer = 0
    Dim BillofLading As String = ""

    Dim chargeName As String = "", curSymbol As String = ""
    Dim curID As Integer = 0
    Dim locCurr As String = ""
    Dim excRate As Decimal = 1
    Dim flagQtyCharge As Boolean = False 'flag if charge is quantity (per unit|e.g mile)

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The controls are filled and locked before loadexpensedetails and
    ''' selectclientbillContainernumber run, so both calls see the invoice fields and omid.
    ''' </summary>
    Public Sub New(ByVal _invoicenumber As String, ByVal _invoicedate As DateTime, ByVal _vendor As String, ByVal _vendortype As Char, ByVal _masterexpenseid As Integer, ByVal _masterid As Integer)
        InitializeComponent()
        lblInvoiceID.Text = CStr(_masterexpenseid)
        omid = _masterid
        txtInvoiceNumber.Text = _invoicenumber
        dtpInvoiceDate.Value = _invoicedate
        ' "s" selects the shipping line option; any other vendor type selects the agent option.
        If _vendortype = "s" Then
            rbShippingLine.Checked = True
        Else
            rbAgent.Checked = True
        End If
        cboVendor.Text = _vendor
        btnExit.Text = "E&xit"
        btnFinalOK.Enabled = False
        txtInvoiceNumber.ReadOnly = True
        cboVendor.Enabled = False
        new_invoice = False
        loadexpensedetails()
        selectclientbillContainernumber()
    End Sub

    Public Sub New(ByVal _masterid As Integer)
        InitializeComponent()
        omid = _masterid
        fill_Listview(_masterid)
    End Sub

    ''' <summary>
    ''' chargeName is stored before selectclientbillContainernumber runs, so that call can read it.
    ''' </summary>
    Public Sub New(ByVal _masterid As Integer, ByVal chrge As String)
        InitializeComponent()
        omid = _masterid
        fill_Listview(_masterid)
        chargeName = chrge
        selectclientbillContainernumber()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            ' When the entry date option is checked, the list is loaded by entry date; otherwise
            ' the parameterless fill_Listview runs.
            If rbEntryDate.Checked = True Then
                fill_ListviewEntryDate()
            Else
                fill_Listview()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Refresh", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub loadcharges()
        Dim jb As New loadsticombos
        jb.loadExpenseCharges(cboChargeDescription, 1) '1 is PAYABLE_ACCOUNT_ID
    End Sub

    ''' <summary>
    ''' Passes the currency symbol where the other overload passes the fixed value 1.
    ''' </summary>
    Private Sub loadcharges(ByVal cursymbol As String)
        Dim jb As New loadsticombos
        jb.loadExpenseCharges(cboChargeDescription, cursymbol)
    End Sub

End Class
