' Designer-generated partial class of a Windows Forms form that declares only private fields: a
' component container plus values for a user, currency, tax, withholding, levy and estimate
' records.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UIAddEstimateCurrencyOnly
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private auser As LansaVex.User
    Private tottax As Single
    Private first_save As Boolean
    ''' <summary>
    ''' A Char holds exactly one UTF-16 code unit, so this field can carry only a single-character
    ''' code.
    ''' </summary>
    Private chargetype As Char

    Private _arr As ArrayList
    Private curID As Integer
    Private CurrencyRate As Decimal

    Private shipperID As Integer
    Private taxTableID As Integer
    ''' <summary>
    ''' These three fields are Int16, so each holds only values from -32768 to 32767.
    ''' </summary>
    Private accId As Int16
    Private accItemId As Int16
    Private taxable As Int16

    Private _clID As Integer
    Private omid As Integer
    Private _hseID As Integer
    Private expAmount As Decimal
    Private whtax As Decimal
    Private whtaxPercent As Decimal
    Private estimateID As Integer

    Private flagSelect As Boolean
    Private estDetailID As Integer
    Private clName As String
    Private HBL As String
    Private totLevy As Double
    Private hseBL1 As String
    Private BankChargeRate As Decimal
    Private EstNotes As String
End Class
