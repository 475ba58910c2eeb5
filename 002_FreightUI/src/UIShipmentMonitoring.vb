Imports LansaVex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the control fields around it, this column is declared without WithEvents. No Handles
    ''' clause can name it, so any event on it has to be attached with AddHandler.
    ''' </summary>
    Friend dtpPostEntryDate As UIProjectTask.CalendarColumn
    Friend WithEvents lnkWaybill As System.Windows.Forms.LinkLabel
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents txtPONumber As System.Windows.Forms.TextBox
    Friend WithEvents OlvColumn152 As BrightIdeasSoftware.OLVColumn

    ''' <summary>
    ''' These ID fields are Integers, so each one starts at 0 rather than Nothing. Code that reads
    ''' an ID before anything has assigned it gets 0.
    ''' </summary>
    Private ImportPermitID As Integer
    Private permitNameID As Integer
    Private packageID_MDA As Integer
    Private NorrarixID_MDA As Integer
    ''' <summary>
    ''' Each page keeps its own house ID field (_MDA, _IDF, _Common, _CCVR, _BOE and so on). Setting
    ''' the ID for one page does not change the ID that another page's code reads. Visual Basic
    ''' names ignore case, so a new field spelled like one of these in different case would be a
    ''' duplicate declaration.
    ''' </summary>
    Private NorrarixID_IDF As Integer
    Private NorrarixID_Common As Integer
    ''' <summary>
    ''' Both names take the As String clause, and each is Nothing until assigned.
    ''' </summary>
    Private _clientEmail, _emailSubject As String
    ''' <summary>
    ''' ld and cb (declared further down) are both loadsticombos but are separate fields. Each stays
    ''' Nothing until assigned, and assigning one does not set the other.
    ''' </summary>
    Private ld As loadsticombos
    Private emailBody As String
    Private FlagSingleHouse As Boolean
    Private housestatus As String
    ''' <summary>
    ''' An ArrayList stores Object, so items read back from arp or arrMDA need casting, and a wrong
    ''' type fails only at run time. Both fields stay Nothing until created with New.
    ''' </summary>
    Private arp As ArrayList
    Private log As Logger
    Private arrMDA As ArrayList
    Private clientname_MDA As String
    Private ep As exportpermit
    Private norrarixID_CCVR As Integer
    Private CCVR_Petitioned As Boolean
    Private taskID_CCVR As Integer
    Private norrarixID_BOE As Integer
    Private NorrarixID_Compliance As Integer
    Private UpdateStatus As Boolean
    Private DIR As String
    ''' <summary>
    ''' This one statement declares four Boolean fields, and all of them are False until set.
    ''' </summary>
    Private shipRelease, termRelease, examEndDate, examStartDate As Boolean
    ''' <summary>
    ''' In a declaration with several names, each As clause covers the names before it. Here
    ''' NorrarixID_Exam and taskID_Exam are Integer, and BillOfLadingNo_Exam is String.
    ''' </summary>
    Private NorrarixID_Exam As Integer, taskID_Exam As Integer, BillOfLadingNo_Exam As String
    ''' <summary>
    ''' By the same rule, NorrarixID_Delivery and ClientID_Delivery are Integer, while
    ''' BillOfLadingNo_Delivery and ClientName_Delivery are String.
    ''' </summary>
    Private NorrarixID_Delivery As Integer, BillOfLadingNo_Delivery As String, ClientID_Delivery As Integer, ClientName_Delivery As String
    ''' <summary>
    ''' An unassigned Date field holds Date.MinValue, not Nothing, and the same applies to
    ''' dateDutyPaid. Code can only tell that one of these is still unset by comparing it with that
    ''' value.
    ''' </summary>
    Private deliveryDate As Date
    Private dateDutyPaid As Date
    Private UnifiedHouseID As Integer
    Private mytab As String
    Private UnifiedhseBL As String
    ''' <summary>
    ''' hseBL is typed As Object, so member calls on it are late-bound. They compile only under
    ''' Option Strict Off, and a wrong member name fails at run time rather than at build.
    ''' </summary>
    Private hseBL As Object
    Private oldQty As Integer
    ''' <summary>
    ''' All five employee IDs are Integer and stay 0 until assigned.
    ''' </summary>
    Private complEmployeeID As Integer, examEmployeeID As Integer, delEmployeeID As Integer, dutyEmployeeID As Integer, shipLineEmployeeID As Integer
    Private OceanMasterID_delivery As Integer
    ''' <summary>
    ''' mdaID, dischargePortID and dischargePortID_Exam are Integer, and dischargePortName_Exam is
    ''' String.
    ''' </summary>
    Private mdaID As Integer, dischargePortID As Integer, dischargePortID_Exam As Integer, dischargePortName_Exam As String
    Private OceanMasterID_Exam As Integer, NorrarixID_ShippingLine As Integer
    Private DemurrageCurID As Integer, ShipLineCurID As Integer
    Private _clientID As Integer
    Private OceaanMasterBL As String
    Private _Direction As String
    ''' <summary>
    ''' jbType, JType and _jobType are three distinct fields. Writing one does not update the other
    ''' two.
    ''' </summary>
    Private jbType As String
    Private ActiveTab As String
    Private norrarixBL As String
    Private oceanmasterID_All As Integer
    Private norrarixID_Track As Integer
    Private cb As loadsticombos
    Private JType As String
    Private _shipLineID As Integer
    Private TerminalID As Integer
    Private Type As String
    ''' <summary>
    ''' Like deliveryDate, CCVRDate holds Date.MinValue until it is assigned.
    ''' </summary>
    Private CCVRDate As Date
    Private NorrarixID_NewBL As Integer
    ''' <summary>
    ''' Both flags are False until set.
    ''' </summary>
    Private ComplianceDone As Boolean, DOReleaseDone As Boolean
    Private ShippingLineID As Integer
    Private _jobType As String
    Private BillOfLadingNo_Common As String
End Class
