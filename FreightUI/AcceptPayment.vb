' Declares the fields of a Windows Forms dialog. These are its controls, drawn from the Krypton
' toolkit, Stimulsoft combo boxes, masked text boxes and an ObjectListView with its columns, plus
' form-level state kept between events. The state falls into parallel groups, such as three sets
' of account ID, item ID, item name, account name and type, alongside decimal totals, client IDs
' and dates. Until assigned, each field holds its type default: zero, False, Nothing or
' Date.MinValue.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Print
Imports LansaVex


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AcceptPayment
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers bind through Handles clauses and lets other code in the same
    ''' assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents cboTransferFrom As Stimulsoft.Controls.StiComboBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtWHTAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvInvSummary As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn17 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn18 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lblCurrency As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cboCreditAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblAccountDep As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnCurRate As Button
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents cboWitholdingTaxAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cboDepositAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDrForexRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtBillCurRate As MaskedTextBox.MaskedTextBox

    ''' <summary>
    ''' Class-level Dim fields are Private, so this state lives with the form instance and persists
    ''' across its event handlers.
    ''' </summary>
    Dim CurrencyId As Integer
    Dim chequeFlag As Boolean

    Dim debitNId As Integer

    ''' <summary>
    ''' One As clause types both names, so whtax and whtaxPercent are both Decimal.
    ''' </summary>
    Dim whtax, whtaxPercent As Decimal

    Dim oldAmtDue As Decimal

    Dim AccountID As Integer
    ''' <summary>
    ''' Short only holds -32768 to 32767, so narrowing a larger Integer ID into these fields raises
    ''' an OverflowException.
    ''' </summary>
    Dim crNoteDrAccountID As Short
    Dim crNoteChargeID As Short
    Dim DrCurId As Integer
    Dim pettycashBal, clientBalance As Decimal
    Dim TransNumber As Integer
    Dim TotalBalance As Decimal
    ''' <summary>
    ''' Typed Object, so it starts as Nothing and numeric use needs a conversion, unlike the Decimal
    ''' totals around it.
    ''' </summary>
    Dim TotalDeposits As Object
    Dim TotalAmountDue As Decimal
    Dim TotalInvoiceAmount, TotalAmountPaid, TotalHouseCredits As Decimal
    Dim TotDepAmount As Decimal
    ''' <summary>
    ''' The As clauses split this list: the two IDs are Integer and the item name is String.
    ''' </summary>
    Dim CrAccountID, CrAccountItemID As Integer, CraccountItemName As String
    Dim CrAccountName, CraccType As String
    Dim DrAccountID_Dep, DrAccountItemID_Dep As Integer
    Dim DraccountItemName_Dep, DrAccountName_Dep, DraccType_Dep As String
    Dim DrAccountID_WHT, DrAccountItemID_WHT As Integer
    Dim DraccountItemName_WHT, DrAccountName_WHT, DraccType_WHT As String
    Dim transferToClientID, transferFromClientID As Integer
    Dim HouseID As Integer
    Dim HseBillOfLading As String

    Dim noteID As Integer

    ''' <summary>
    ''' Date fields start at Date.MinValue, not the current date, until assigned.
    ''' </summary>
    Dim da As Date
    Dim da1 As Date
    Dim da2 As Date
    Dim todayDate As Date

    Dim localCur As String
End Class
