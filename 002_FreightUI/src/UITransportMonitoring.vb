Imports System.Data.SqlClient
Imports Stimulsoft.Report

Imports LansaVex
Imports BrightIdeasSoftware
Imports System.ComponentModel
Imports nativeSoftEncryption
Imports MimeKit
Imports MailKit
Imports MailKit.Net.Smtp
Imports MailKit.Security
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UITransportMonitoring
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Integer IDs start at 0 until assigned. A lookup made before assignment runs with 0 instead
    ''' of failing.
    ''' </summary>
    Private ImportPermitID As Integer
    Private permitNameID As Integer
    Private packageID_MDA As Integer
    ''' <summary>
    ''' Each area keeps its own house ID in a separate field. Setting one never updates the others.
    ''' </summary>
    Private NorrarixID_MDA As Integer
    Private NorrarixID_IDF As Integer
    Private NorrarixID_Common As Integer


    ''local variables
    Dim _clientEmail As String
    ''' <summary>
    ''' Dim at class level declares Private fields, not locals. They keep their last value between
    ''' event handlers for as long as the form instance lives.
    ''' </summary>
    Dim _emailSubject As String

    ''' <summary>
    ''' Reference fields start as Nothing, so accessing a member before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Dim ld As loadsticombos
    Dim emailBody As String

    ''' <summary>
    ''' Boolean fields start as False until set.
    ''' </summary>
    Dim FlagSingleHouse As Boolean
    ''' <summary>
    ''' String fields start as Nothing. VB's = "" comparison treats Nothing as empty, but calling a
    ''' member such as Length on it throws.
    ''' </summary>
    Dim housestatus As String

    ''' <summary>
    ''' An ArrayList field starts as Nothing and stores Object items. It must be created before Add,
    ''' and each item cast back when read.
    ''' </summary>
    Dim arp As ArrayList
    Dim log As Logger

    Dim arrMDA As ArrayList
    Dim clientname_MDA As String
    Dim ep As exportpermit
    Dim norrarixID_CCVR As Integer

    Dim CCVR_Petitioned As Boolean

    ''' <summary>
    ''' Date is a value type, so these fields start at Date.MinValue, never Nothing. A date that was
    ''' never set cannot be told apart from one set to that value.
    ''' </summary>
    Dim deliveryDate As Date
    Dim dateDutyPaid As Date
    Dim UnifiedHouseID As Integer
    Dim mytab As String
    Dim UnifiedhseBL As String
    ''' <summary>
    ''' Declared without As, so this field is Object and every use of it is late-bound. Adding a
    ''' type can turn working calls into compile errors or change how values convert.
    ''' </summary>
    Dim hseBL

    Private oldQty As Integer

    Private complEmployeeID As Integer
    Private examEmployeeID As Integer
    Private delEmployeeID As Integer
    Private dutyEmployeeID As Integer
    Private shipLineEmployeeID As Integer

    Private OceanMasterID_delivery As Integer
    Private mdaID As Integer
    Private dischargePortID As Integer

    Private dischargePortID_Exam As Integer
    Private dischargePortName_Exam As String
    Private OceanMasterID_Exam As Integer
    Private NorrarixID_ShippingLine As Integer

    Private DemurrageCurID As Integer
    Private ShipLineCurID As Integer

    Private _clientID As Integer

    Private OceaanMasterBL As String
    Private _Direction As String

    Private jbType As String
    Private ActiveTab As String

    Private norrarixBL As String
    Private oceanmasterID_All As Integer


    Private norrarixID_Track As Integer
    Private NorrarixID_Delivery As Integer

End Class
