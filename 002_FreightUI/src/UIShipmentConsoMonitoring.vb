Imports MySql.Data.MySqlClient
Imports BrightIdeasSoftware
Imports System.ComponentModel
Imports LansaVex
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIShipmentConsoMonitoring
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents InternalDeliveryOrderNoteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InternalDeliveryOrderLetterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cmuNewInvoice As ToolStripMenuItem
    Friend WithEvents Manifest1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HouseBLToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' Both fields on this line are Integer and start at 0 until code assigns them.
    ''' </summary>
    Private ImportPermitID, permitNameID As Integer
    ''' <summary>
    ''' Each page suffix (_MDA, _IDF, _Common, _FHS, _CL, _PickUp) keeps its own IDs. Setting one
    ''' does not update the others, so code should read the field that carries the suffix it is
    ''' working with.
    ''' </summary>
    Private packageID_MDA As Integer
    Private NorrarixID_MDA As Integer
    Private NorrarixID_IDF As Integer
    Private NorrarixID_Common As Integer
    ''' <summary>
    ''' Boolean fields start as False until set.
    ''' </summary>
    Private shipPickup As Boolean
    Private termPickup As Boolean
    Private examEndDate As Boolean
    Private examStartDate As Boolean
    Private NorrarixID_FHS As Integer
    Private NorrarixID_CL As Integer
    Private taskID_Exam As Integer
    ''' <summary>
    ''' String fields start as Nothing, not "". Calling a member such as Length on one before it is
    ''' assigned throws a NullReferenceException, while the VB = operator treats Nothing and "" as
    ''' equal.
    ''' </summary>
    Private BillOfLadingNo_FHS As String
    Private BillOfLadingNo_CL As String
    Private NorrarixID_PickUp As Integer
    Private BillOfLadingNo_PickUp As String
    Private ClientID_FHS As Integer
    Private ClientName_FHS As String
    Private ClientID_CL As Integer
    Private ClientName_CL As String
    Private ClientName_Common As String
    Private ClientID_PickUp As Integer
    Private ClientName_PickUp As String

    ''' <summary>
    ''' This stays Nothing until code creates an instance, and any member call on it before then
    ''' throws.
    ''' </summary>
    Private ld As loadsticombos

    ''' <summary>
    ''' This starts as False, so the multi-house case applies until the flag is set.
    ''' </summary>
    Private FlagSingleHouse As Boolean
    ''' <summary>
    ''' Until this logger is assigned, any logging call through it throws a NullReferenceException.
    ''' It must be set before the first code path that logs.
    ''' </summary>
    Private log As Logger

    ''' <summary>
    ''' A class-level Dim is Private. Date is a value type, so an unassigned date holds
    ''' Date.MinValue (1 January 0001) rather than Nothing, and "no date" checks must compare
    ''' against that value.
    ''' </summary>
    Dim deliveryDate As Date
    Dim dateDutyPaid As Date
    Dim UnifiedHouseID As Integer
    Dim mytab As String
    Dim UnifiedhseBL As String
    ''' <summary>
    ''' This field is typed Object, so it accepts any value. Reading members from it needs a cast or
    ''' late binding, and the value is only checked at run time.
    ''' </summary>
    Dim hseBL As Object
    Dim oldQty As Integer
    Dim complEmployeeID As Integer
    Dim FHSEmployeeID As Integer
    Dim pickUpEmployeeID As Integer
    Dim OceanMasterID_PickUp As Integer
    Dim dutyEmployeeID As Integer
    ''' <summary>
    ''' CurrID and CurrIDPickUp are separate currency IDs, both 0 until set. Changing one leaves the
    ''' other unchanged.
    ''' </summary>
    Dim CurrID As Integer
    Dim MasterBL As String
    Dim MasterBLID As Integer
    Dim CurrIDPickUp As Integer
    Dim housestatus As String

#Region "Freehand classes"

#Region "Search window"

    ''' <summary>
    ''' This starts as False and keeps its value until code changes it.
    ''' </summary>
    Private flagSearch As Boolean

#End Region

#End Region


End Class
