' Lists purchase orders in one list view, filtered by a date range or by search text, and shows
' the clicked order's detail lines in a second list view. A click copies the selected order's id,
' status and supplier id into form fields, and loadOrderDetails then queries details by that
' OrderID. Errors in refresh and search are swallowed, so the list keeps its previous contents.
Imports LansaVex
Public Class UIViewPurchaseOrders
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            Dim apurchaseorder As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
            Dim aList As ArrayList
            ' Date drops the time of day from both pickers, so the query gets whole-day bounds.
            aList = apurchaseorder.selectOrdersByDate(dtpFrom.Value.Date, dtpTo.Value.Date)
            lvPurchaseOrders.SetObjects(aList)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        Try
            ' Searching starts only at three or more characters; shorter text leaves the list as
            ' it is.
            If txtSearch.TextLength > 2 Then
                Dim apurchaseorder As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
                Dim aList As ArrayList
                aList = apurchaseorder.SelectOrdersByOption(txtSearch.Text)
                lvPurchaseOrders.SetObjects(aList)
            End If

        Catch ex As Exception

        End Try
    End Sub
    Dim Supplierid As Integer
    Private Sub loadOrderDetails()
        ' Only OrderID is filled into the nested order, so that field must already be set, as
        ' GetLvOrderObjects does before calling here.
        Dim adetail As New purchaseorderdetail(0, 0, New purchaseorder(OrderID, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing), Nothing, 0, "", "", 0, 0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")
        Dim aList As ArrayList
        aList = adetail.selectOrderdetailByOrder
        lvBillDetails.SetObjects(aList)
        ' Every loaded detail row starts checked.
        lvBillDetails.CheckAll()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

    End Sub
    Private Async Sub lvPurchaseOrders_Click(sender As Object, e As EventArgs) Handles lvPurchaseOrders.Click
        Await GetLvOrderObjects()
    End Sub
    Dim chequeFlag As Boolean
    Dim OrderID As Integer
    Dim bankid As Int16 = 0
    Dim chequeNo As String
    Dim AccountName As String = ""
    Dim accountItemName As String = ""
    Dim CrAccountID As Int16 = 0
    Dim CrAccountItemID As Int16 = 0
    Dim bnkAccountItem As Int16 = 0
    Dim CraccType As String = ""
    Dim ChargeID As Integer
    Dim billStatus As String
    Private Async Function GetLvOrderObjects() As Task(Of String)
        ' The selection is read after a 10 ms delay, once the click event has returned, rather
        ' than inside it.
        Await Threading.Tasks.Task.Delay(10)
        ' With several rows selected the last one's values win; with none, the fields keep their
        ' old values and details reload for the previous OrderID, initially 0.
        For Each aorder As purchaseorder In Me.lvPurchaseOrders.SelectedObjects
            OrderID = aorder.Billid
            billStatus = aorder.BillStatus
            Supplierid = aorder.Supplier.supplierid
        Next
        loadOrderDetails()
        Return "OK"
    End Function
    Dim billDetailID As Integer
    Dim TransNo As Integer = 0
    Dim curID As Integer = 0
    Dim localcurID As Integer = 0
    Dim mycon As New LansaVex.conn

    Dim TotalAmt As Decimal = 0
    Dim TotalQty As Integer = 0
End Class
