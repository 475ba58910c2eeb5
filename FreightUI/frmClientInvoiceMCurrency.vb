' Declares, for this part of the partial form class, the controls the form uses and the private
' fields it keeps between calls, with no logic of its own.
Imports LansaVex
Imports BrightIdeasSoftware
Imports MySql.Data.MySqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmClientInvoiceMCurrency
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in any part of this partial class bind to these controls'
    ''' events, and assigning a new control to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents cboAccountsReceivable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtpInvoiceDueDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cboTermsOfSale As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cboTerms As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnAddTerm As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblCurrencyRate As System.Windows.Forms.Label
    Friend WithEvents lnkDocs As System.Windows.Forms.LinkLabel
    Friend WithEvents cmuDetailsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MoveUoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboBank1 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblHseBL As System.Windows.Forms.Label
    Friend WithEvents lblClientName As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' This is the MaskedTextBox type from the MaskedTextBox namespace, not the Windows Forms
    ''' control of the same name.
    ''' </summary>
    Friend WithEvents txtBillCurRate As MaskedTextBox.MaskedTextBox

#Region "     Variable Declarations"
    ''' <summary>
    ''' tottax is a Decimal like the amount fields, so large taxable amounts keep their cents.
    ''' </summary>
    Dim tottax As Decimal
    ''' <summary>
    ''' Until it is assigned, a Char field holds Chr(0).
    ''' </summary>
    Dim chargetype As Char
    ''' <summary>
    ''' This stays Nothing until it is assigned, so any member call before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim _arr As ArrayList
    ''' <summary>
    ''' Integer fields here start at 0, so 0 cannot be told apart from an ID that was never set.
    ''' </summary>
    Dim shipperID As Integer
    Dim _clID As Integer
    Dim _hseID As Integer
    Dim whtaxPercent As Decimal
    Dim omid As Integer
    Dim DrAccountID As Integer
    Dim DrAccountItemID As Integer
    ''' <summary>
    ''' Both names on this line are Strings and stay Nothing until they are assigned.
    ''' </summary>
    Dim DraccType, DrAccountItemName As String
    Dim DrAccountName As String
    Dim termId As Integer
    Dim bankid As Integer
    Dim invDetailId As Integer

#End Region


End Class
