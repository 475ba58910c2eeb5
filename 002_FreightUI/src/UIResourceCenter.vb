Imports LansaVex
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Threading
Imports System.Deployment.Application

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIResourceCenter
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lnkCustomerSummary As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lblBoxFileNo As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lnkMoreCargo As System.Windows.Forms.LinkLabel
    Friend WithEvents btnExpected As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel9 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents lblEntry As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader49 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents lblDateReceived As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents lblJobNumber As System.Windows.Forms.Label
    Friend WithEvents tabTeam As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lvAssignment As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader57 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader53 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader56 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader58 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tsmnuEnterTrackingItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblETA As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tabPageDocuments As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents KryptonPanel10 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lvHouseDocs As System.Windows.Forms.ListView
    Friend WithEvents lnkFreshHouseTracking As System.Windows.Forms.LinkLabel
    Friend WithEvents ColumnHeader54 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblJobNNo2 As System.Windows.Forms.Label
    Friend WithEvents cboDirection As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' An ObjectListView builds its rows from model objects. Each OLVColumn takes its value from
    ''' the model rather than from subitems added by hand.
    ''' </summary>
    Friend WithEvents lvBLList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn25 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn83 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn30 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn

    ''' <summary>
    ''' Each name in this list takes the one trailing type, so _invoicetype and _cons are both
    ''' Object. A value type stored in them is boxed, and reading it back into a typed variable
    ''' needs a conversion that can fail at run time.
    ''' </summary>
    Dim _cons As Object
    ''' <summary>
    ''' This is the only Public field here. Class-level Dim fields are Private, so this is the one
    ''' value other classes can read or set directly.
    ''' </summary>
    Public NoOfHouses As Integer
    ''' <summary>
    ''' Short holds -32,768 to 32,767. Converting a larger count into it raises OverflowException
    ''' under the default integer overflow checks, so counts above 32,767 cannot be stored here.
    ''' </summary>
    Dim NoOfContainers As Short
    ''' <summary>
    ''' Integer fields start at 0 and String fields at Nothing. Reading one before it is assigned
    ''' gives that default rather than an error, but calling a method on a Nothing string throws
    ''' NullReferenceException.
    ''' </summary>
    Dim _forwarderid As Integer
    Dim searchhseid As Integer
    Dim curSymbol As String
    ''' <summary>
    ''' Decimal keeps base-10 fractions exact, so a rate such as 0.1 applied three times gives
    ''' exactly 0.3, with no binary rounding drift in amounts computed from it.
    ''' </summary>
    Dim curRate As Decimal
    Dim localCurr As String
    Dim totalMasterDiscount As Decimal
    ''' <summary>
    ''' This starts as Nothing and must be created with New before Add is called. ArrayList stores
    ''' every item as Object, so each read needs a cast to its real type.
    ''' </summary>
    Dim dbArray As ArrayList
    Dim masterID As Integer
    ''' <summary>
    ''' As in the first field line, the single As String applies to all four names.
    ''' </summary>
    Dim jbType, boxNo, jbNo, hseBL As String
    Dim housedocid As Integer
    Dim vDirection As String
End Class
