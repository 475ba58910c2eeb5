' Holds the state and constructors of the master ocean shipment form; each constructor runs
' InitializeComponent before touching controls, then either sets the import checkbox and title
' from a direction or fills the search box with a bill of lading.
Imports LansaVex
Imports FontAwesome.Sharp
Imports System.Globalization
Imports System.Net.NetworkInformation
Imports MailKit
Imports MailKit.Net.Imap
Imports MailKit.Net.Pop3
Imports MailKit.Security
Imports MimeKit
Imports MySql.Data.MySqlClient
Imports Stimulsoft.Controls
Imports System.Net.Sockets

Partial Public Class AddMasterOcean
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With user overrides off, the en-US date patterns stay fixed whatever the machine's regional
    ''' settings are.
    ''' </summary>
    Dim pdate As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat
    Dim cb As New loadsticombos
    Dim shipDirection As String = ""
    Dim type As String = ""

    ''' <summary>
    ''' Starts as an empty record that carries only the current user's ID from ModMain.
    ''' </summary>
    Dim cat As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
    Dim DeptID As Integer = 0
    Dim _shipLineID As Integer = 0
    Dim _portID As Integer = 0
    Dim _shipperID As Integer = 0
    Dim _vesID As Integer = 0
    Dim hStatus As String = ""
    Dim tStatus As String = ""

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    Public Sub New(ByVal direction As String)
        InitializeComponent()

        ' The match is exact and case-sensitive, so any other text, including "import", clears the
        ' checkbox.
        If direction = "Import" Then
            chkbxImport.Checked = True
        Else
            chkbxImport.Checked = False
        End If

        Me.Text = "Master Shipment [ " + direction + " ]"
    End Sub
    ''' <summary>
    ''' A call with one string binds to the direction constructor, because VB prefers the overload
    ''' that needs no optional defaults, so pass MBLID to reach this one.
    ''' </summary>
    Public Sub New(ByVal billoflading As String, Optional MBLID As Integer = 0)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.txtSearch.Text = billoflading
    End Sub

End Class
