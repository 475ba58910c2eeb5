' The form keeps per-transaction state for a petty cash expense and links shipment containers to
' that transaction. loadTransactionContainerList reads the containers already linked to transid
' and ticks the matching rows in lvContainers, writing each link id into column 2. saveContainers
' writes each ticked row's container id against transid, and saveContainerNumber stores a typed
' container number instead. All three are keyed on transid. The save methods show errors in a
' message box, while the load method passes them on.
Imports FreightUI.ModMain
Imports LansaVex
Imports BrightIdeasSoftware
Imports System.Data.OleDb
Imports Spire.Barcode
Imports ComponentFactory.Krypton.Toolkit
Imports MySql.Data.MySqlClient
Imports Stimulsoft.Report

Partial Public Class frmotherexpensesMulti
    Inherits System.Windows.Forms.Form

#Region "Combos Codes"

    Private auser As New User(ModMain.myuserid)
    Private totalexpenses As Decimal = 0.0
    Private cn As String = ""
    ''' <summary>
    ''' Petty cash transaction id that every container lookup and save here is keyed on; it is 0
    ''' until set.
    ''' </summary>
    Private transid As Integer = 0
    Dim oldamtNoted As Boolean = False
    Dim cust As String = ""
    Private clientid As Integer = 0
    Private transCustID As Integer = 0
    Dim shipline As String = ""
    Dim dayClosed As Boolean = False
    Dim PettyCashAccountItemID As Integer = 0
    Dim PettyCashAccountID As Integer = 0
    Dim taxable As Short = 0
    Dim chrgID As Short = 0
    Dim chargeType As String = ""
    Dim DrAccountID As Short = 0
    Dim DrAccountItemID As Short = 0
    Dim DraccType As String = ""
    Dim DraccountItemName As String = ""
    Dim DrAccountName As String = ""
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    Dim CraccType As String = ""
    Dim CraccountItemName As String = ""
    Dim CrAccountName As String = ""
    Dim AccountName As String = ""
    Dim AccountItemName As String = ""
    Dim checkBankID As Short = 0
    Dim transNo As Integer = 0
    Dim cb As New loadsticombos
    Dim yardID As Integer = 0
    Dim cntNumber As String = ""
    Dim vehNumber As String = ""
    Dim origN As String = ""
    Dim destN As String = ""
    Dim TransRef As String = ""
    Dim driverID As Integer = 0
    ''' <summary>
    ''' Held False only while loadTransactionContainerList ticks rows, and True at all other times
    ''' once that method has run.
    ''' </summary>
    Dim DeleteContainerFlag As Boolean = False

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The parameterless overload leaves these four fields as empty strings.
    ''' </summary>
    Public Sub New(ByVal ref As String, vehNo As String, orig As String, dest As String)
        InitializeComponent()
        Me.vehNumber = vehNo
        Me.origN = orig
        Me.destN = dest
        Me.TransRef = ref
    End Sub

    ''' <summary>
    ''' Checks every list row against every linked container, so the work grows as rows times
    ''' containers. The textbox ends up holding the last container's number.
    ''' </summary>
    Private Sub loadTransactionContainerList()
        DeleteContainerFlag = True
        Dim aContainerList As ArrayList
        Dim counter As Integer = 0
        Try
            Dim i As Integer = 0
            Dim bcontainerList As New shipmentcontainer
            aContainerList = bcontainerList.selectPettyCashContainer(transid)
            If aContainerList IsNot Nothing AndAlso aContainerList.Count > 0 Then
                DeleteContainerFlag = False
                For i = 0 To lvContainers.Items.Count - 1
                    For Each aItem As shipmentcontainer In aContainerList
                        Me.txtContainerNumber.Text = aItem.containerNumber
                        ' Column 1 must hold a numeric shipment container id. A non-numeric value
                        ' throws, which stops the ticking and passes the error on.
                        If (aItem.shipmentcontainerid = CDbl(lvContainers.Items.Item(i).SubItems(1).Text)) Then
                            Me.lvContainers.Items(i).Checked = True
                            Me.lvContainers.Items(i).SubItems(2).Text = aItem.TransContainerID
                            counter += 1
                        End If
                    Next
                Next
            End If
        Finally
            ' Finally restores the flag even when the numeric conversion throws, so it never stays
            ' False.
            Me.DeleteContainerFlag = True
        End Try
    End Sub

    Private Sub deleteTransactionContainer()
        Dim aContToDelete As New shipmentcontainer
    End Sub

    ''' <summary>
    ''' The Do loop runs the For Each once, and i advances in step with it so CheckedItems(i) is the
    ''' current row. With no ticked rows, i stays 0 and the loop ends at once.
    ''' </summary>
    Private Sub saveContainers()
        Try
            Dim apetty As New pettycashtransaction
            Dim i As Integer = 0
            Do
                For Each aitem As ListViewItem In Me.lvContainers.CheckedItems
                    With apetty
                        .pettycashtransid = Me.transid
                        .Container = New shipmentcontainer(CInt(Me.lvContainers.CheckedItems(i).SubItems(1).Text))
                        If .aAddPettyCashContainer Then
                        Else
                            ' A failed add keeps the containers already saved and skips the rest
                            ' without a message.
                            Exit Sub
                        End If
                    End With
                    i = i + 1
                Next
            Loop Until i = Me.lvContainers.CheckedItems.Count
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub saveContainerNumber()
        Try
            Dim apetty As New pettycashtransaction
            Dim i As Integer = 0
            With apetty
                .pettycashtransid = Me.transid
                ' Saved with id 0 and the number upper-cased, so "ab12" is stored as "AB12".
                .Container = New shipmentcontainer(0, Nothing, Me.txtContainerNumber.Text.ToUpper)
                If .AddPettyCashContainerNumber Then
                Else
                    ' On a False result the method returns without any notice.
                    Exit Sub
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
