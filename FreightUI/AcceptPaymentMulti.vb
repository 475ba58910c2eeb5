' Declares the private fields of a payment form's partial class: currency and rate values, bank
' and ledger account identifiers for the debit, credit, deposit and withholding-tax sides, running
' totals, credit-note values and client transfer identifiers, with no logic of its own.
Option Explicit On
Option Strict On

Imports MaskedTextBox
Imports LansaVex
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dictionary
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AcceptPaymentMulti
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private CurrencyId As Integer

    Private auser As User
    Private chequeFlag, creditFlag As Boolean 'If a payment for clients is to be made on account
    Private invoicetype As String
    Private HseFound As Boolean
    Private depositpayment As Decimal
    ''' <summary>
    ''' Int16 holds at most 32767, so a larger bank identifier overflows when it is converted into
    ''' these fields.
    ''' </summary>
    Private _intoBankIdCheque, _intoBankIDCash As Int16
    Private discounttotal As Decimal
    Private invoicediscount As Decimal
    Private CurRate As Decimal
    Private CurSymbol, curName As String

    Private invid, debitNId As Integer
    Private payOnAc As Boolean
    Private clid As Integer

    Private whtax As Decimal
    Private whtaxPercent As Decimal
    Private aWhtClient As Boolean
    Private oldAmtDue As Decimal
    Private AccountID As Integer
    Private crNoteDrAccountID, crNoteDrAccountItemID As Int16
    Private crNoteOldAmount As Decimal
    Private crNoteChargeID As Int16
    Private AccountName, accountItemName As String
    Private DrCurId As Integer
    ''' <summary>
    ''' These debit identifiers are Int16 while the credit identifiers below are Integer, so Option
    ''' Strict requires an explicit conversion between them, and that conversion overflows above
    ''' 32767.
    ''' </summary>
    Private DrAccountID, DrAccountItemID As Int16
    Private bankID As Int16
    Private DraccType As String
    Private pettycashBal As Decimal
    Private clientBalance As Decimal

    Private TransNumber As Int32
    Private TotalDue, TotalBalance As Decimal
    ''' <summary>
    ''' Under Option Strict, using this Object value as a Decimal needs an explicit conversion such
    ''' as CDec, and late-bound arithmetic on it will not compile.
    ''' </summary>
    Private TotalDeposits As Object 'decimal
    Private TotalAmountDue As Decimal
    Private TotalInvoiceAmount As Decimal
    Private TotalAmountPaid As Decimal
    Private TotalHouseCredits As Decimal
    Private depAmount, TotDepAmount As Decimal

    Private CrAccountID, CrAccountItemID As Integer
    Private CraccountItemName, CrAccountName, CraccType As String

    Private DrAccountID_Dep, DrAccountItemID_Dep As Integer
    Private DraccountItemName_Dep, DrAccountName_Dep As String
    Private DraccType_Dep As String

    Private DrAccountID_WHT, DrAccountItemID_WHT As Integer
    Private DraccountItemName_WHT, DrAccountName_WHT As String
    Private DraccType_WHT As String

    Private transferToClientID, transferFromClientID As Integer

    Private ToDepAmt, FromDepAmt As Decimal

    Private HouseID As Integer
    Private HseBillOfLading As String

    Private creditNoteAmt As Decimal
    Private taxTableID As Int16
    Private tottax As Decimal
    Private noteID As Integer
    Private crNoteChargeAmt, crNoteTax As Decimal
    ''' <summary>
    ''' A class-level Dim is Private, so this field and the other Dim fields are visible only inside
    ''' this class.
    ''' </summary>
    Dim hse As norrarix
    ''' <summary>
    ''' Until they are assigned, these DateTime fields hold DateTime.MinValue rather than Nothing.
    ''' </summary>
    Private da, da1, da2, todayDate As DateTime
    Dim dayClosed As Boolean
    Private _whtAmt As Decimal
    Private totalDiscount As Decimal
    Dim cb As loadsticombos
    Private InvoiceId As Integer
    Private init As String
    Dim hseBL As String

    Dim TotalCredits As Decimal
    Private localCur As String
    ''' <summary>
    ''' An ArrayList stores its items as Object, so each item must be cast when read under Option
    ''' Strict, and the field is Nothing until a list is assigned.
    ''' </summary>
    Dim hseArrLst As ArrayList
End Class
