Imports System.IO

Imports LansaVex

Partial Public Class frmClientInvoice
    Inherits System.Windows.Forms.Form

    Dim auser As New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim tottax As Decimal = 0.0
    Dim first_save As Boolean = True
    Dim edit As Boolean = False
    Dim flagSelect As Boolean = False 'for selection handling of combobox within datagridcombo
    Dim whtax As Decimal = 0.0
    Dim OceanhseID As Integer = 0
    Dim clName As String = ""
    Dim HBL As String = ""
    Dim hseBL1 As String = ""
    Dim cntNum As String = ""
    Private Transport As String = ""
    Dim taxTableID As Integer = 0
    Dim oldAmt As Decimal = 0.0
    Private taxable As Integer = 0
    Dim expAmount As Decimal = 0.0
    Dim chargeName As String = ""
    Dim ohse As New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
    Dim InvoiceID As Integer = 0
    Dim OldInvoiceID As Integer = 0
    Dim Editing As Boolean = False
    Dim exeFolder As String = Path.GetDirectoryName(Application.ExecutablePath)
    Dim mycon As New LansaVex.conn
    Dim cb As New loadsticombos()
    Dim carNum As String = "" 'for the car number public variable to send to local incomes
    Dim accName As String = ""
    Dim clientBalance As Decimal = 0.0
    Dim totLevy As Double = 0.0
    Dim TotalInclusiveAmount As Decimal = 0.0
    Dim OldChargeID As Integer = 0
    Dim ClientContactId As Integer = 0

    ''' <summary>
    ''' Parameterless constructor used by the Windows Forms designer. It loads no BL, client or
    ''' invoice.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    '''Main constructor to create invoice from here once BL checked
    '''MasterBL is selected
    '''MBl is selected 
    '''Client is selected
    ''' </summary>
    Public Sub New(ByVal hID As Integer, ByVal cID As Integer, ByVal cName As String, ByVal msterID As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.omid = msterID
        ' Keep this order: omid is stored before the BL lookup and client selection run.
        Call selectBillLadingMBLByID()
        selectClient(hID, cID, cName)
    End Sub

    ''' <summary>
    ''' Opens an invoice already raised against a house BL. The house BL and final OK stay disabled,
    ''' so the invoice header cannot be changed here.
    ''' </summary>
    Public Sub New(hseid As Integer, hseBL As String, invid As Integer, pclient As String, invdate As Date, pinvoice As String, ByVal pClientId As Integer, Optional pEdit As Boolean = False)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        OceanhseID = hseid
        InvoiceID = invid
        ' OldInvoiceID is set only in this overload, so invoices opened through the other
        ' constructors keep it at 0.
        OldInvoiceID = invid
        ClientID = pClientId
        hseBL1 = hseBL
        txtInvoiceNumber.Text = pinvoice
        dtpInvoiceDate.Value = invdate
        btnFinalOK.Enabled = False 'once loaded from invoice then they cannt change the invoice info
        cboHseBL.Enabled = False
        clName = pclient
        ' This defaults to False when the caller omits pEdit.
        Editing = pEdit
        ' The ampersand makes Alt+S the access key for the button.
        btnExit.Text = "Clo&se"
    End Sub

    ''' <summary>
    ''' Opens an existing invoice. Only users in the Boss group get the update, delete and final
    ''' update controls; everyone else keeps the locked state set above.
    ''' </summary>
    Public Sub New(hseid As Integer, hseBL As String, invid As Integer, pclient As String, invdate As Date, pinvoice As String, cliid As Integer, _sender As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        OceanhseID = hseid
        InvoiceID = invid
        ClientID = cliid
        hseBL1 = hseBL
        txtInvoiceNumber.Text = pinvoice
        dtpInvoiceDate.Value = invdate
        btnFinalOK.Enabled = False 'once loaded from invoice then they cannt change the invoice info
        cboHseBL.Enabled = False
        btnExit.Text = "Clo&se"
        ' This is an exact string match on the group name, so any other group value leaves the
        ' invoice read-only.
        If ModMain.UserGroup = "Boss" Then
            ' The ampersand makes Alt+U the access key for both update buttons.
            btnAdd.Text = "&Update"
            btnAdd.Enabled = True
            btnFinalOK.Text = "&Update Invoice"
            btnFinalOK.Enabled = True
            btnDelete.Enabled = True
            ' This is the only place edit becomes True; the other constructors leave it False.
            edit = True
        End If
    End Sub

End Class
