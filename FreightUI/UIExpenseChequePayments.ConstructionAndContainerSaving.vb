' Holds the state and container handling for an expense cheque payment form. One constructor
' stores vehicle, origin, destination and reference text, and another presets a billable entry for
' a house bill of lading. The private fields carry the current expense transaction id, account
' details and party details for the form's other methods. loadTransactionContainerList and
' saveContainers both work on lvContainers, whose second column holds a shipment container id, and
' both need transid set first.
Imports LansaVex
Imports System.Math
Imports System.Data.SqlClient
Imports Stimulsoft.Report

Partial Public Class UIExpenseChequePayments
    Inherits System.Windows.Forms.Form

    Private auser As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Private totalexpenses As Decimal = 0.0
    Private cn As String = ""
    ''' <summary>
    ''' Id of the expense transaction whose container links are loaded and saved.
    ''' </summary>
    Private transid As Integer = 0
    Private oldamtNoted As Boolean = False
    Private ohid As Integer = 0
    Private cust As String = ""
    Private clientid As Integer = 0
    Private transCustID As Integer = 0
    Private shipline As String = ""
    Private vendorid As Integer = 0
    Private dayClosed As Boolean = False
    Private PettyCashAccountItemID As Integer = 0
    Private PettyCashAccountID As Integer = 0
    Private taxable As Short = 0
    Private chrgID As Short = 0
    Private chargeType As String = ""
    Private DrAccountID As Short = 0
    Private DrAccountItemID As Short = 0
    Private DraccType As String = ""
    Private DraccountItemName As String = ""
    Private DrAccountName As String = ""

    Private CrAccountID As Short = 0
    Private CrAccountItemID As Short = 0
    Private CraccType As String = ""
    Private CraccountItemName As String = ""
    Private CrAccountName As String = ""
    Private AccountName As String = ""
    Private AccountItemName As String = ""
    Private checkBankID As Short = 0
    Private transNo As Integer = 0
    Dim cb As New loadsticombos
    Private destID As Integer = 0
    Private origID As Integer = 0
    Private yardID As Integer = 0
    Private cntNumber As String = ""
    Private vehNumber As String = ""
    Private origN As String = ""
    Private destN As String = ""
    Private TransRef As String = ""
    Private bankid As Short = 0
    Private driverID As Integer = 0
    Private DeleteContainerFlag As Boolean = False
    Private UpdateContainerFlag As Boolean = False
    Private portCallID As Integer = 0
    Private CurrencyId As Integer = 1



    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Keeps the route and reference values in fields, and loads nothing else here.
    ''' </summary>
    Public Sub New(ByVal ref As String, ByVal vehNo As String, ByVal orig As String, ByVal dest As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        vehNumber = vehNo
        origN = orig
        destN = dest
        TransRef = ref
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Ticks the billable box, fills in the house bill number and shows the customer account panel.
    ''' </summary>
    Public Sub New(ByVal blno As String)


        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        chkbxBillable.Checked = True
        txtHouseBL.Text = blno
        pnlCustomerAccount.Visible = True

    End Sub


    Private Sub loadTransactionContainerList()
        ' DeleteContainerFlag is False only while rows are ticked from stored links, and it is set
        ' True again on normal exit and in the Catch, so an exception still leaves it True.
        DeleteContainerFlag = True
        Dim totals As Integer = 0
        Try
            Dim i As Integer = 0
            Dim Cont As New shipmentcontainer
            Dim Ctcol As ArrayList = Cont.selectExpenseContainer(transid)
            If Ctcol.Count > 0 Then
                DeleteContainerFlag = False
                ' Each row is compared with every stored link, and a match ticks the row and
                ' writes the link's TransContainerID into the third column; when there are no
                ' links, no row changes.
                For i = 0 To lvContainers.Items.Count - 1
                    For Each container As shipmentcontainer In Ctcol
                        If container.shipmentcontainerid = lvContainers.Items(i).SubItems(1).Text Then
                            lvContainers.Items(i).Checked = True
                            lvContainers.Items(i).SubItems(2).Text = container.TransContainerID
                            totals = totals + 1
                        End If
                    Next
                Next
            End If
            DeleteContainerFlag = True
        Catch ex As Exception
            DeleteContainerFlag = True
        End Try
    End Sub


    Private Sub deleteTransactionContainer()
        Dim chargeContainer As New shipmentcontainer
    End Sub

    ''' <summary>
    ''' Adds one expense-container link per ticked row, all under expense transid, reusing one
    ''' companyexpenses object. An exception is shown in a message box.
    ''' </summary>
    Private Sub saveContainers()
        Try
            Dim uexpcontainer As New companyexpenses
            Dim Ind As Integer = 0
            ' The For Each walks the checked rows once and advances Ind in step, so
            ' CheckedItems(Ind) is the current row; the Do then ends because Ind equals the
            ' checked count, and with no checked rows nothing is added.
            Do
                For Each item As ListViewItem In lvContainers.CheckedItems
                    With uexpcontainer
                        .companyexpensesid = transid
                        ' The row's second column gives the container id used to build the
                        ' container set on the shared object.
                        .Container = New shipmentcontainer(lvContainers.CheckedItems(Ind).SubItems(1).Text)
                        ' A False result leaves the sub at once, so rows after the failing one are
                        ' not saved and no message is shown.
                        If uexpcontainer.AddExpenseContainer Then

                        Else : Exit Sub
                        End If
                    End With
                    Ind += 1
                Next
            Loop Until Ind = lvContainers.CheckedItems.Count
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

 
End Class
