Partial Public Class UICommodityInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Built when the form is created, from the value of ModMain.myuserid at that moment.
    ''' </summary>
    Dim auser As LansaVex.User = New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

    Dim tottax As Single = 0
    Dim first_save As Boolean = True
    Dim act As Boolean = True
    Dim recur As Boolean = False
#Region "Constructors"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Field initializers run at the start of every constructor, before InitializeComponent,
    ''' wherever they sit in the file.
    ''' </summary>
    Dim expensesInvoiced As Boolean = False

    ''' <summary>
    ''' Opens an existing invoice: number and date are filled in and btnFinalOK stays disabled.
    ''' </summary>
    Public Sub New(ByVal projid As Integer, ByVal projDesc As String, ByVal _invid As Integer, ByVal pclient As String, ByVal invdate As Date, ByVal pinvoice As String, ByVal custid As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'ADDs any initialization after the InitializeComponent() call.
        prjID = projid
        invID = _invid
        clID = custid
        lblhouseprojectDescription.Text = projDesc

        txtInvoiceNumber.Text = pinvoice
        dtpInvoiceDate.Value = invdate
        btnFinalOK.Enabled = False
        ' The ampersand makes S the access key, so Alt+S triggers Close.
        btnExit.Text = "Clo&se"
    End Sub
    Dim invStarted As Boolean = False

    ''' <summary>
    ''' Opens a recurring invoice with btnFinalOK enabled and recur set.
    ''' </summary>
    Public Sub New(ByVal projid As Integer, ByVal projDesc As String, ByVal _invid As Integer, ByVal pclient As String, ByVal custid As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'ADDs any initialization after the InitializeComponent() call.
        prjID = projid
        invID = _invid
        clID = custid
        lblhouseprojectDescription.Text = projDesc

        btnFinalOK.Enabled = True
        btnExit.Text = "Clo&se"
        recur = True
    End Sub

    Public Sub New(ByVal projid As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'ADDs any initialization after the InitializeComponent() call.
        prjID = projid
        fill_ListviewProjectID()

    End Sub

    Public Sub New(ByVal projid As Integer, ByVal pinvID As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        'ADDs any initialization after the InitializeComponent() call.
        prjID = projid
        ' prjID and prevInvID are set before the two calls below, so both values are in place when
        ' those run.
        prevInvID = pinvID
        fill_ListviewProjectID()
        PreviousInvoiceDetails()

    End Sub
#End Region

    ''' <summary>
    ''' Shows formname as an MDI child of MainForm1. If the active child has the same Name, that
    ''' child is closed first, so only one window with that name stays open.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try
            ' Windows are matched by Name only, so the window closed here is a different instance
            ' from formname.
            If MainForm1.ActiveMdiChild.Name = formname.Name Then
                MainForm1.ActiveMdiChild.Close()
                formname.MdiParent = MainForm1
                formname.Show()
            Else
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Catch ex As Exception
            ' When MainForm1 has no active child, ActiveMdiChild is Nothing and reading its Name
            ' throws. This message check still shows the form in that case. Any other exception is
            ' swallowed and the form is not shown.
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Finally
            ' Runs on every path, so this form's layout is resumed even when the catch shows
            ' nothing.
            Me.ResumeLayout()
        End Try
    End Sub

End Class
