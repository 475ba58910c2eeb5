' Holds the form's per-instance state and three constructors that set it up. Direction and vtype
' both default to "Import". Only an "Export" argument switches them and unchecks chkbxImport.
' Field initializers run before each constructor body, so these assignments override the defaults.
Imports System.Globalization
Imports LansaVex

Partial Public Class FullLoad
    Inherits System.Windows.Forms.Form

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Sets vtype. A type of "Export" also sets direction, so the two fields stay in step.
    ''' </summary>
    Public Sub New(ByVal [type] As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        vtype = [type]
        ' Any other value leaves direction at "Import" while vtype still takes the given text, so
        ' the two can differ.
        If [type] = "Export" Then
            chkbxImport.Checked = False
            direction = [type]
        End If
    End Sub

    Public Sub New(ByVal BL As String, Optional ByVal BLID As Integer = 0, Optional ByVal dxn As String = "")
        InitializeComponent()
        ' The given BL text goes into the search box before anything else is set.
        txtSearch.Text = BL
        ' An empty or any other dxn keeps both direction and vtype at "Import".
        If dxn = "Export" Then
            chkbxImport.Checked = False
            direction = dxn
            vtype = dxn
        End If
    End Sub
    Dim direction As String = "Import"

    ''' <summary>
    ''' en-US formats with user overrides turned off, so date text does not depend on the machine's
    ''' regional settings.
    ''' </summary>
    Dim pdate As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat

    Dim noHouse As Boolean = False
    Dim vtransit As Boolean = False
    Dim vtype As String = "Import"
    ''' <summary>
    ''' Built from empty values, the text "Expected" and a User created from ModMain.myuserid.
    ''' </summary>
    Dim cat As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
    Dim clientID As Integer = 0

    Dim cb As New loadsticombos
    Private _cons As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0)

    Dim [type] As String = ""
    Dim DeptID As Integer = 0
    Private _clientID As Integer = 0
    Private ConsignedToId As Integer = 0
    Private _shipLineID As Integer = 0
    Private _portID As Integer = 0
    Private _shipperID As Integer = 0
    Private _vesID As Integer = 0
    Dim JobAttrib As String = ""
    Dim hStatus As String = ""
    Dim tStatus As String = ""

End Class
