' Declares the controls and private state of the addBankDeposit Windows Forms dialog. The controls
' are Krypton labels and text boxes, Stimulsoft combo boxes, masked numeric inputs, a date picker
' and an ObjectListView with three columns. Each control is a Friend WithEvents field, so methods
' of this partial class can attach to its events through Handles clauses. The private fields at
' the end are not WithEvents and serve only as values shared between the class's methods.
Imports LansaVex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class addBankDeposit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lnkPettyCashStatement As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtPettyCashDetails As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents txtPaidOnBehalf As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents txtPettyCashVoucher As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CboCrTransaction As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtTransactionDetails As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents CboDrTransaction As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnLedgerTransaction As System.Windows.Forms.Button
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' MaskedTextBox.MaskedTextBox is the type from the MaskedTextBox namespace, not
    ''' System.Windows.Forms.MaskedTextBox, and the full name keeps the two apart.
    ''' </summary>
    Friend WithEvents txtTransactionAmt As MaskedTextBox.MaskedTextBox
    Friend WithEvents dtpTransactionDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtMoreDetails As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents cboFixedAssets As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboBankBankTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCur As System.Windows.Forms.Label
    Friend WithEvents lblBankCur As System.Windows.Forms.Label
    Friend WithEvents lnkPayrollLiabilities As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkDebtorsCreditorsOpenBal As System.Windows.Forms.LinkLabel
    Friend WithEvents cboCashCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboTransactionCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The three OlvColumn fields are the columns of this list, but field order does not set their
    ''' display order.
    ''' </summary>
    Friend WithEvents lvBankList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents cboCashAccounts As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtForexRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtCashForexRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtTransForexRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblTransCurrency As System.Windows.Forms.Label

    ''' <summary>
    ''' Balance amounts are Decimal, so sums of currency values avoid the binary rounding that
    ''' Double would add.
    ''' </summary>
    Private balance As Decimal
    Private bankid As Integer
    Private type As String
    Private EmID As Integer
    Private updateType As String
    ''' <summary>
    ''' As Object, CashaccType accepts any value, and comparisons on it are resolved at run time by
    ''' the stored value's type.
    ''' </summary>
    Private CashaccType As Object
    Private bnkAccountType As String
    Private cashAccountName As String
    Private CashaccItemId As Int32
    ''' <summary>
    ''' VB names ignore case, so EmID and empID stay distinct only by spelling. Assigning a value
    ''' above 32767 to this Int16 throws an OverflowException, while the Integer EmID would accept
    ''' it.
    ''' </summary>
    Private empID As Int16
    ''' <summary>
    ''' Date fields start at Date.MinValue until assigned, so reading them first yields that value
    ''' rather than an error.
    ''' </summary>
    Private da As Date
    Private da1 As Date
    Private da2 As Date
    Private todayDate As Date
    ''' <summary>
    ''' Integer fields default to 0 until assigned.
    ''' </summary>
    Private CurrencyId As Integer
    Private pettycashBal As Decimal
    Private TransactionCurrencyId As Integer
    Private bnkAccountName As String
    Private drBankID As Integer
    Private crBankID As Integer
End Class
