' Declares the expense form's controls as WithEvents fields so the Handles clauses in the form's
' other partial file can bind their events, and adds a few private fields. The handlers there read
' the selected items of these combos as typed objects, so each combo must be filled with the
' matching type.
Imports LansaVex
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMasterExpenses
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Also clicked from code: pressing Enter in txtHseBillofLading and picking a bill through
    ''' btnSelectBL both call its PerformClick.
    ''' </summary>
    Friend WithEvents btnSearchBL As System.Windows.Forms.Button
    Friend WithEvents txtHseBillofLading As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AcceptDepositToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsContainerDeposit As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlCustomerAccount As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblResultsText As System.Windows.Forms.Label
    Friend WithEvents chkbxCustomerPayment As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    ''' <summary>
    ''' Its selected item is cast to norrarix, and chkbxCustomerPayment reads the house and
    ''' consignee IDs from it.
    ''' </summary>
    Friend WithEvents cboHseBL As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnNewBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents rbEntryDate As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbETA As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
    ''' <summary>
    ''' Items are accountItem objects. Choosing one sets the credit account IDs and picks whether
    ''' pnlCheque or pnlCashInHand is shown.
    ''' </summary>
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNo As MaskedTextBox.MaskedTextBox
    ''' <summary>
    ''' Filled with bank items for the current currency. It is emptied and disabled when the
    ''' transfer account is not checking, savings or cash.
    ''' </summary>
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents btnForwarder As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtExpenseDescription As System.Windows.Forms.TextBox
    Friend WithEvents btnRecipient As System.Windows.Forms.Button
    Friend WithEvents cboRecipient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents rbAirline As System.Windows.Forms.RadioButton
    Friend WithEvents pnlRate As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblQuantity As System.Windows.Forms.Label
    ''' <summary>
    ''' Works with txtQty and txtAmount as the rate × quantity pair that the two TextChanged
    ''' handlers keep in step.
    ''' </summary>
    Friend WithEvents txtChargeRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtQty As MaskedTextBox.MaskedTextBox
    ''' <summary>
    ''' Shown together with pnlRate when curSymbol is set, and hidden when it is empty.
    ''' </summary>
    Friend WithEvents pnlExchangeRate As System.Windows.Forms.Panel
    Friend WithEvents lblExchangeRate As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblFinalCurr As System.Windows.Forms.Label
    Friend WithEvents btnSelectBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Items are freightcurrency objects that supply curID, the exchange rate and the symbol shown
    ''' in lblCurr1.
    ''' </summary>
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label

#Region "Declarations"

    Dim clientid As Integer

    'Bank account
    Dim bnkid As Integer

    'DR: account

    'CR: account

    Dim recpnt As employee


    ''' <summary>
    ''' Decimal keeps base-10 fractions exact, so rate times quantity does not pick up binary
    ''' rounding. For example, 0.1 × 3 is exactly 0.3 as Decimal, while Double gives
    ''' 0.30000000000000004.
    ''' </summary>
    Dim myCRate As Decimal
    Dim myAmount As Decimal
    Dim myQty As Decimal
    Dim MasterBL As String

#End Region

End Class
