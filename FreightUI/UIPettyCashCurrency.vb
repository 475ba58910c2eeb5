Imports FreightUI.Module1
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports LansaVex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIPettyCashCurrency
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' String fields start as Nothing. In VB, Nothing = "" compares True, but calling a member such
    ''' as Length on Nothing throws NullReferenceException.
    ''' </summary>
    Dim customerAcc As String
    Dim customerAccItem As String
    Dim oldamount As Decimal
    Dim omid As Integer
    Dim myomid As Integer
    Dim ohid As Integer
    Dim expenseid As Integer
    Dim billid As Integer
    Dim vendorid As Integer
    ''' <summary>
    ''' A Char holds exactly one character. Unset, it is Chr(0), which equals neither "" nor a
    ''' space.
    ''' </summary>
    Dim vendortype As Char

    ' item, account and taxable id used for easier searchage for the item click on search
    ''' <summary>
    ''' These Short fields hold only -32,768 to 32,767, unlike the Integer ids above, so a larger
    ''' Integer id will not fit when narrowed into one.
    ''' </summary>
    Dim accId As Short
    Dim accItemId As Short

    ''' <summary>
    ''' Unset Date fields hold Date.MinValue, 1/1/0001, not today. Reading one before assignment
    ''' yields that year-one date.
    ''' </summary>
    Dim da As Date
    Dim da1 As Date
    Dim da2 As Date
    Dim todayDate As Date
    ''' <summary>
    ''' recpnt and cb start as Nothing, and any member access before assignment throws.
    ''' </summary>
    Dim recpnt As employee

    Dim destID As Integer
    Dim origID As Integer

    Dim bankid As Short
    Dim chequeNo As String

    ' flag to detect for deletion.
    ''' <summary>
    ''' Currencyid starts at 0, so code that reads it before it is assigned sees 0 rather than a
    ''' chosen currency.
    ''' </summary>
    Dim Currencyid As Integer

End Class
