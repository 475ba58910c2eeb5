Imports System.Data.SqlClient
Imports LansaVex
Partial Public Class frmotherexpenses
    Inherits System.Windows.Forms.Form

    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim totalexpenses As Decimal = 0
    Dim cn As String = ""
    Dim transid As Integer = 0
    Dim oldamtNoted As Boolean = False
    Dim cust As String = ""
    Dim clientid As Integer = 0
    Dim transCustID As Integer = 0
    Dim shipline As String = ""
    Dim dayClosed As Boolean = False
    Dim PettyCashAccountItemID As Integer = 0
    Dim PettyCashAccountID As Integer = 0
    Dim taxable As Int16 = 0
    Dim chrgID As Int16 = 0
    Dim chargeType As String = ""
    Dim DrAccountID As Int16 = 0
    Dim DrAccountItemID As Int16 = 0
    Dim DraccType As String = ""
    Dim DraccountItemName As String = ""
    Dim DrAccountName As String = ""
    Dim CrAccountID As Int16 = 0
    Dim CrAccountItemID As Int16 = 0
    Dim CraccType As String = ""
    Dim CraccountItemName As String = ""
    Dim CrAccountName As String = ""
    Dim AccountName As String = ""
    Dim AccountItemName As String = ""
    Dim checkBankID As Int16 = 0
    Dim transNo As Integer = 0
    Dim cb As New loadsticombos
    Dim yardID As Integer = 0
    Dim cntNumber As String = ""
    Dim vehNumber As String = ""
    Dim origN As String = ""
    Dim destN As String = ""
    Dim TransRef As String = ""
    Dim CurrencyId As Integer = 1
    Dim driverID As Integer = 0
    Dim DeleteContainerFlag As Boolean = False 'This variable is used to enable/disable the delete function of the containers
    Dim portCallID As Integer = 0 'The variable declares the portcall Id
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    'Additional signature for drayage transactions to pass additional values for consignee and Shipper
    Public Sub New(ByVal ref As String, ByVal vehNo As String, ByVal orig As String, ByVal dest As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        vehNumber = vehNo
        origN = orig
        destN = dest
        TransRef = ref
    End Sub
    'procedure to load containers to the transaction container listview
    Private Sub loadTransactionContainerList()
        Dim i As Integer = 0
        Dim f As Integer = 0
        ' Any failure, such as non-numeric text in subitem 1, ends the matching with a message and
        ' leaves the rows checked so far still checked.
        Try

            Dim shp As New shipmentcontainer(0, Nothing, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)
            Dim lst As ArrayList

            ' Rows of lvContainers must already be loaded, with the shipment container id in
            ' subitem 1 and a subitem 2 to receive the link id. Otherwise nothing gets checked.
            lst = shp.selectPettyCashContainer(transid)
            If lst IsNot Nothing AndAlso lst.Count > 0 Then
                ' This is set only when saved containers exist. With none, the flag keeps its
                ' previous value.
                DeleteContainerFlag = False
                Dim stListCount As Integer = lvContainers.Items.Count - 1
                ' Every row is compared with every saved container, so 20 rows and 3 saved
                ' containers make 60 comparisons.
                For f = 0 To stListCount
                    For Each p As shipmentcontainer In lst
                        ' This is overwritten on each pass, so the box ends up holding the last
                        ' saved container's number.
                        txtContainerNumber.Text = p.containerNumber
                        'We check for the existence of the id from the transaction list to the container list
                        If (p.shipmentcontainerid = lvContainers.Items(f).SubItems(1).Text) Then
                            lvContainers.Items(f).Checked = True 'we check the items in the listview that are present in the transaction
                            lvContainers.Items(f).SubItems(2).Text = p.TransContainerID
                            i = i + 1
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub deleteTransactionContainer()
        Dim shp As New shipmentcontainer(0, Nothing, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)

    End Sub
    Private Sub saveContainers()

        Try
            'This methods inserts the transaction id and container id into the transaction container table 
            Dim pt As New pettycashtransaction(0, Nothing, 0D, Nothing, Nothing, "", "", Date.MinValue, Nothing, Nothing, Nothing, "", "", "", "Pending", Nothing, "", Nothing, "", Nothing, "", 0, Nothing, Nothing, Nothing)
            Dim i As Integer = 0
            i = 0
            ' With no ticked rows the For Each does nothing and i stays 0, equal to the count, so
            ' the loop ends at once. Otherwise one pass covers every ticked row and i reaches the
            ' count.
            Do
                For Each itm As ListViewItem In lvContainers.CheckedItems
                    ' The same record is reused, so only the container changes between inserts,
                    ' all under the current transid.
                    With pt
                        .pettycashtransid = transid
                        ' The id is read by index i rather than from itm. Both walk CheckedItems
                        ' in the same order, and CInt needs subitem 1 to hold a whole number.
                        .Container = New shipmentcontainer(CInt(lvContainers.CheckedItems(i).SubItems(1).Text), Nothing, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)


                        ' A failed insert stops the save, but containers inserted before it stay
                        ' saved.
                        If .aAddPettyCashContainer() Then

                        Else : Exit Sub
                        End If
                    End With

                    i = i + 1
                Next
            Loop Until i = lvContainers.CheckedItems.Count
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub saveContainerNumber()
        'This methods inserts the transaction id and container id into the transaction container table 
        Try
            ' The record starts with status Pending.
            Dim pt As New pettycashtransaction(0, Nothing, 0D, Nothing, Nothing, "", "", Date.MinValue, Nothing, Nothing, Nothing, "", "", "", "Pending", Nothing, "", Nothing, "", Nothing, "", 0, Nothing, Nothing, Nothing)
            Dim i As Integer = 0

            With pt
                .pettycashtransid = transid
                ' Id 0 goes with the typed number, upper-cased, so the number is stored in
                ' capitals whatever the user typed.
                .Container = New shipmentcontainer(0, Nothing, txtContainerNumber.Text.ToUpper, "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)


                If .AddPettyCashContainerNumber() Then

                Else : Exit Sub
                End If
            End With


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
