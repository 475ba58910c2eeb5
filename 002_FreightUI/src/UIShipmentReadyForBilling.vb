Imports LansaVex
Imports BrightIdeasSoftware
Imports System.Runtime.InteropServices
Imports Stimulsoft.Controls
Imports MaskedTextBox

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIShipmentReadyForBilling
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents QtyInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Integer fields start at 0, so by the field alone a 0 cannot be told apart from a value that
    ''' was never assigned.
    ''' </summary>
    Private NorrarixID_Bill As Integer
    ''' <summary>
    ''' Until assigned, each DateTime field holds DateTime.MinValue rather than no value, so an
    ''' unset date reads as a real date unless it is checked for.
    ''' </summary>
    Private ClearingDate As DateTime
    Private dateDutyPaid As DateTime
    Private UnifiedHouseID As Integer
    ''' <summary>
    ''' String fields start as Nothing. In VB, Nothing = "" compares True, but calling a method such
    ''' as Trim on Nothing throws NullReferenceException.
    ''' </summary>
    Private mytab As String
    Private UnifiedhseBL As String
    ''' <summary>
    ''' Declared As Object, so any member used on it is bound late at run time. Option Strict On
    ''' rejects such calls, and a wrong member name fails only when that line runs, not at compile
    ''' time.
    ''' </summary>
    Private hseBL As Object
    Private CurrencyID As Integer
    Private OceaanMasterBL As String
    Private housestatus As String
    Private clientID As Integer
    Private clientName As String
    Private masterID As Integer
    Private dateDelivered As DateTime
    ''' <summary>
    ''' VB names ignore case, so a field that differed from clientName only by case would not
    ''' compile. This one differs by the leading underscore, which makes _clientname and clientName
    ''' two separate fields, and writing one never changes the other.
    ''' </summary>
    Private _clientname As String
    ''' <summary>
    ''' Likewise, _clientID and clientID are distinct fields and can hold different values at the
    ''' same time.
    ''' </summary>
    Private _clientID As Integer
    Private DeliveredByID As Integer
End Class
