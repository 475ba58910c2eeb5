' Holds the constructors and per-instance state of the payment-acceptance form, which the other
' parts of the partial class read and update. Each constructor runs InitializeComponent first and
' then records what the form was opened for: a client id, a client id plus an invoice id, or a
' single string kept in hseBL. All fields start at zero, False, empty or a fixed default, so a new
' form carries no earlier payment state.
Imports LansaVex
Imports LansaVex.Diagnostic
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports System.Math
Imports System.Data.SqlClient

Partial Public Class AcceptPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Built once per form from myuserid with a fixed run of boolean arguments, not values looked
    ''' up at run time.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False,
                                  False, False, False, False, False, False, False, False,
                                  False, False, False, False, False, False, True, True,
                                  False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

    Dim creditFlag As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Only this constructor calls loadclients; the other constructors set clid, invid or hseBL
        ' and do not call it.
        loadclients()
    End Sub
    Dim invoicetype As String = ""
    Dim HseFound As Boolean = False
    Dim depositpayment As Decimal = 0
    Dim _intoBankIdCheque As Integer = 0
    Dim _intoBankIDCash As Integer = 0
    Dim discounttotal As Decimal = 0
    Dim invoicediscount As Decimal = 0
    Dim CurRate As Decimal = 1
    Dim CurSymbol As String = ""
    Dim curName As String = ""
    Dim invid As Integer = 0
    Public Sub New(pclientid As Integer, ByVal _clientname As String)
        InitializeComponent()
        clid = pclientid
        ' Runs straight after InitializeComponent, so it sees lvInvoices as that call left it; the
        ' paid label is reset to 0 only when two or more items are listed.
        If lvInvoices.Items.Count > 1 Then
            lblAmountPaid.Text = 0
        End If
    End Sub
    Public Sub New(pclientid As Integer, ByVal pInvID As Integer)
        InitializeComponent()
        clid = pclientid
        ' invid stays 0 unless this constructor is used.
        invid = pInvID
        If lvInvoices.Items.Count > 1 Then
            lblAmountPaid.Text = 0
        End If
    End Sub
    Public Sub New(ByVal pBL As String)
        InitializeComponent()
        hseBL = pBL
    End Sub
    Dim payOnAc As Boolean = False
    Dim clid As Integer = 0
    Dim aWhtClient As Boolean = False
    Dim crNoteDrAccountItemID As Integer = 0
    Dim crNoteOldAmount As Decimal = 0
    Dim AccountName As String = ""
    Dim accountItemName As String = ""
    Dim DrAccountID As Integer = 0
    Dim DrAccountItemID As Integer = 0
    Dim bankID As Integer = 0
    Dim DraccType As String = ""


    Dim TotalDue As Decimal = 0
    Dim depAmount As Decimal = 0
    Dim ToDepAmt As Decimal = 0
    Dim FromDepAmt As Decimal = 0
    Dim creditNoteAmt As Decimal = 0
    Dim taxTableID As Integer = 0
    Dim tottax As Decimal = 0
    Dim crNoteChargeAmt As Decimal = 0
    Dim crNoteTax As Decimal = 0
    ''' <summary>
    ''' Default instance created with each form, with fixed arguments that include the text PREPAID.
    ''' </summary>
    Dim hse As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, DateTime.MinValue, False, False, "",
                              Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "",
                              False, DateTime.MinValue, DateTime.MinValue, Nothing, "PREPAID", Nothing, Nothing, DateTime.MinValue,
                              "", "", "", Nothing, "", "", "", "", "", Nothing)
    Dim dayClosed As Boolean = False
    Dim _whtAmt As Decimal = 0
    Dim totalDiscount As Decimal = 0

    Dim cb As New loadsticombos
    Dim InvoiceId As Integer = 0
    Dim init As String = ""
    Dim hseBL As String = ""
    Dim TotalCredits As Decimal = 0

End Class
