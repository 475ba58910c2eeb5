' Declares, for a designer-generated Windows Form, the form's data grid columns and the private
' fields that hold its working state. The columns are declared WithEvents, so methods of the class
' can handle their events with Handles clauses.
Imports System.ComponentModel
Imports MaskedTextBox
Imports System.Data.OleDb
Imports Stimulsoft.Controls
Imports System.Data.SqlClient
Imports BrightIdeasSoftware
Imports ComponentFactory.Krypton.Toolkit
Imports Spire.Barcode
Imports MySql.Data.MySqlClient
Imports LansaVex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIExpenseChequePaymentsMultiExpenses
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtStaffId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtExpenseAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cboPayeePaid As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtPayeeId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtBoL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtClientId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtOhId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtOmId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkbxCompanyCar As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cboCarNumberToUse As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtCarId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cboTruckOrigin As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtOriginId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cboTruckDestination As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtDestinationId As System.Windows.Forms.DataGridViewTextBoxColumn

    Private customerAcc As String
    Private customerAccItem As String
    ''' <summary>
    ''' Decimal keeps exact base-ten amounts with no binary rounding. The value is zero until it is
    ''' assigned.
    ''' </summary>
    Private oldamount As Decimal
    Private omid As Integer
    Private myomid As Integer
    Private expenseid As Integer
    Private billid As Integer
    ''' <summary>
    ''' A Char field starts as Chr(0), not a letter, so comparisons with a letter are false until it
    ''' is set.
    ''' </summary>
    Private vendortype As Char
    ''' <summary>
    ''' Short holds only -32768 to 32767, so assigning a larger Integer raises an overflow error.
    ''' </summary>
    Private accId As Short
    Private accItemId As Short
    ''' <summary>
    ''' This single declaration makes all three variables Date, and each starts at the minimum date
    ''' value until it is assigned.
    ''' </summary>
    Private da, da1, da2 As Date
    Private todayDate As Date
    Private recpnt As employee
    Private chequeNo As String
    Private bankCurID As Integer
End Class
