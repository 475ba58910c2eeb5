' A Windows form that keeps its working state in private instance fields, each set to zero, empty
' text or False when the form is created. The constructor builds the designer controls, and
' Dispose frees the designer component container before running the base form's cleanup.
Imports System.Data.OleDb
Imports LansaVex
Imports System.Data.SqlClient

Partial Public Class UIPettyCashRequest
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim auser As New User(myuserid)

    ''' <summary>
    ''' The 0.0 literal is a Double that is converted to Decimal, which still gives exactly zero.
    ''' </summary>
    Dim totalexpenses As Decimal = 0.0
    Dim customerAcc As String = ""
    Dim customerAccItem As String = ""
    Dim cn As String = ""
    Dim transid As Integer = 0
    Dim oldamtNoted As Boolean = False
    Dim myomid As Integer = 0
    Dim ohid As Integer = 0
    Dim cust As String = ""
    Dim clientid As Integer = 0
    Dim billable As Boolean = False
    Dim transCustID As Integer = 0
    Dim shipline As String = ""
    Dim dayClosed As Boolean = False
    Dim PettyCashAccountItemID As Integer = 0
    Dim PettyCashAccountID As Integer = 0
    ''' <summary>
    ''' Int16 fields such as this one can only hold values from -32768 to 32767.
    ''' </summary>
    Dim taxable As Int16 = 0
    Dim chrgID As Int16 = 0
    Dim chargeType As String = ""
    Dim DrAccountID As Int16 = 0
    Dim DrAccountItemID As Int16 = 0
    Dim DraccType As String = ""
    Dim DraccountItemName As String = ""
    Dim DrAccountName As String = ""
    Dim CrAccountID As Int16 = 0
    Dim CrAccountItemID As Int16 = 0
    Dim CraccType As String = ""
    Dim CraccountItemName As String = ""
    Dim CrAccountName As String = ""
    Dim AccountName As String = ""
    Dim AccountItemName As String = ""
    Dim checkBankID As Int16 = 0
    Dim transNo As Integer = 0
    Dim cb As New loadsticombos
    Dim rStatus As String = ""
    Dim opExpBL As String = ""
    Dim NoOfContainers As Integer = 0
    Dim bol As String = ""
    Dim DeleteContainerFlag As Boolean = False
    Dim driverID As Integer = 0

    ''' <summary>
    ''' Field initializers run before this body, so cb and auser already exist when
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The AndAlso check skips components when it is Nothing, and component cleanup only
        ' happens on an explicit dispose, not on finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on every path so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
