Imports Stimulsoft.Report
Imports Stimulsoft.Report.Engine
Imports nativeLibrary.SoftEncryption
Imports LansaVex.User
Imports LansaVex.Authentication
Imports LansaVex.CashBook
Imports LansaVex.officevoucher
Imports System.ComponentModel
Imports LansaVex.PettyCashRecord
Imports Janus.Windows.UI.CommandBars
Imports Janus.Windows.UI.CommandBars.CommandBar
Imports Janus.Windows.UI.CommandBars.UICommands
Imports System.Resources
Imports System.Threading
Imports System.Data.OleDb
Imports System
Imports Stimulsoft.Controls
Imports BrightIdeasSoftware

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmotherexpensesMulti
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lnkAddBLContainer As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents pnlContainers As System.Windows.Forms.Panel
    Friend WithEvents txtInterchange As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents pnlInterchange As System.Windows.Forms.Panel
    Friend WithEvents txtContainerNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lvMultiExpenses As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn74 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn75 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ExpenseDescription As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column1 As ComponentFactory.Krypton.Toolkit.KryptonDataGridViewComboBoxColumn

    ''' <summary>
    ''' Every name in a Dim list with a single As clause gets that type, so both fields here are
    ''' String and start as Nothing.
    ''' </summary>
    Dim customerAcc, customerAccItem As String
    ''' <summary>
    ''' Like the total, this starts at zero and oldamtNoted starts False, so code reading them
    ''' before they are set sees no previous amount.
    ''' </summary>
    Dim oldamount As Decimal
    Dim omid As Integer
    Dim myomid As Integer
    Dim ohid As Integer
    Dim expenseid As Integer
    Dim billid As Integer
    Dim vendorid As Integer
    ''' <summary>
    ''' A Char holds exactly one character and defaults to Chr(0), not a space, until a value is
    ''' assigned.
    ''' </summary>
    Dim vendortype As Char

    ''' <summary>
    ''' All four names take the Short type, taxable included, so each holds only -32768 to 32767;
    ''' assigning an Integer such as 40000 to one raises OverflowException, since VB checks integer
    ''' overflow by default.
    ''' </summary>
    Dim accId As Short
    Dim accItemId As Short
    'debi account id
    ''' <summary>
    ''' These Date fields start at Date.MinValue, not the current date, so any comparison made
    ''' before they are assigned runs against that minimum.
    ''' </summary>
    Private da, da1, da2 As Date
    Dim todayDate As Date
    'credit account id

    'narration account

    'check banks

    'employee receiving
    Dim recpnt As LansaVex.employee

    'get the transaction number
    ''' <summary>
    ''' These IDs start at zero until assigned, so an unset ID cannot be told apart from a stored
    ''' zero.
    ''' </summary>
    Dim destID As Integer
    Dim origID As Integer

    'origin and destination names

    ''' <summary>
    ''' Short range applies here too, so a bank ID above 32767 cannot be held.
    ''' </summary>
    Private bankid As Short
    Private chequeNo As String

    ''' <summary>
    ''' Starts at zero like the other Integer fields, so an unset currency reads as zero.
    ''' </summary>
    Private CurrencyId As Integer
End Class
