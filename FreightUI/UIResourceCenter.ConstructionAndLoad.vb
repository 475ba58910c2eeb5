' Builds a window for browsing freight shipment records. The constructors fill lvBLList through
' the shared cat object, either by an ETA date or by a house ID. The Load handler then adapts
' labels, tab visibility and links to the company settings and the user's group. authorize runs
' last in Load, so its role rules decide the final state of every control it touches. Exceptions
' during currency lookup and authorization are caught and ignored, so those controls keep whatever
' state they had when the exception was raised.
Imports System.Data.DataTable
Imports System.Data.SqlClient
Imports System
Imports System.Net.Mail
Imports System.ComponentModel
Imports Microsoft.ReportingServices
Imports Microsoft.ReportingServices.RdlExpressions
Imports System.Security.Cryptography
Imports Microsoft.Reporting.WinForms
Imports BrightIdeasSoftware
Imports MySql.Data.MySqlClient
Imports ComponentFactory.Krypton.Toolkit
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports LansaVex
Partial Public Class UIResourceCenter
    Inherits System.Windows.Forms.Form

    Private _invoicetype As String = "i"
    ''' <summary>
    ''' With no arguments, only the designer layout is built and the list stays empty.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal mydate As Date)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' mydate is passed as both arguments, and the returned records become the list's contents.
        dbArray = cat.selectmasterbyetaResource(mydate, mydate)
        lvBLList.SetObjects(dbArray)
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' omID is not used here; only ohID drives the lookup and is kept in HouseID.
    ''' </summary>
    Public Sub New(ByVal omID As Integer, ByVal ohID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dbArray = cat.selectmasterbyMasterIDResource(ohID)
        HouseID = ohID
        lvBLList.SetObjects(dbArray)
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub UIResourceCenter_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The documents tab is visible only when CompDocument is true.
        If CompDocument Then
            tabPageDocuments.Visible = True
        Else
            tabPageDocuments.Visible = False
        End If

        ' Only the exact value "AIR FREIGHT" gets air wording; any other value, including an empty
        ' one, gets the ocean labels.
        If CompanyDefault = "AIR FREIGHT" Then
            lblBillNo.Text = "Airway bill:"
            lblVessel.Text = "Carrier:"
        Else
            lblBillNo.Text = "Bill of Lading:"
            lblVessel.Text = "Vessel:"
        End If
        'authorize credentials
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim curr As New currency(0, "")
            ' If the currency lookup throws, localCurr keeps its previous value and loading
            ' carries on.
            Try
                curr = curr.selectcurrency
                localCurr = curr.currencyname
            Catch ex As Exception

            End Try

            ' authorize repeats and widens this check, so its result wins; for example, a "Super
            ' User" ends up with the link visible.
            If UserGroup = "Admin" Then
                lnkMasterReset.Visible = True
            Else
                lnkMasterReset.Visible = False
            End If
            Call authorize()

            Cursor.Current = Cursors.Default
        Catch ex As Exception
        End Try

    End Sub

    Private Sub txtMasterSearch_GotFocus(sender As Object, e As EventArgs) Handles txtMasterSearch.GotFocus
        ToolTip1.SetToolTip(txtMasterSearch, "ETA, Booking Number,Bill Of Lading,SailingDate, Voyage, Seal Number, Vessel Name or ContainerNumber")
        ToolTip1.ToolTipTitle = "Search"
        ToolTip1.UseAnimation = True
    End Sub

    Dim totalDue As Decimal = 0.0
    Dim clientID As Integer = 0
    ''' <summary>
    ''' Starts at 0 and is set only by the house-ID constructor.
    ''' </summary>
    Private HouseID As New Integer
    ''' <summary>
    ''' As a field initializer, this runs before any constructor body, so cat is ready when the
    ''' constructors query it.
    ''' </summary>
    Private cat As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "",
                                   New User(myuserid, "", "", "", "", Nothing, "",
                                            True, True, True, True, True, True,
                                            False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                            True, True, False, True, True,
                                            False, False, False, False, False, False, False, False, False, False, False, False),
                                   Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

    Private cb As New loadsticombos

    Private Sub authorize()
        Try
            ' A softUse other than 1 or 2 leaves btnEditHouse as it was.
            If softUse = 2 Then
                btnEditHouse.Visible = False
            ElseIf softUse = 1 Then
                btnEditHouse.Visible = True
            End If
            ' Both "User" and "Frontdesk" lose the expense and charge tabs.
            If UserGroup = "User" Or UserGroup = "Frontdesk" Then
                tabMasterExpenses.Enabled = False
                tabClientcharges.Enabled = False
            Else
                tabMasterExpenses.Enabled = True
                tabClientcharges.Enabled = True

            End If
            ' Frontdesk hides btnEditHouse even when softUse is 1, because this runs after the
            ' softUse check; the Else branch never makes it visible again.
            If UserGroup = "Frontdesk" Then
                lnkChangeStatus.Enabled = False
                btnTrackHouse.Enabled = False
                btnEditHouse.Visible = False
            Else
                lnkChangeStatus.Enabled = True
                btnTrackHouse.Enabled = True
            End If
            If UserGroup = "Accounting" Then
            End If
            If UserGroup = "Admin" Or UserGroup = "Super User" Or UserGroup = "Boss" Then
                lnkMasterReset.Visible = True
            Else
                lnkMasterReset.Visible = False
            End If
        Catch ex As Exception
        End Try

    End Sub

End Class
