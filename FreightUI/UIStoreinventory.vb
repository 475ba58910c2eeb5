' Shows a list of inventory records in an object list view and lets the user narrow it by text
' search or by store location, reload it, and run an inventory metrics calculation on a background
' worker. On load the form fills the list with all inventory and then fills the store combo. It
' can also render a purchase order report to PDF from five data sets; each comes from a helper
' that opens the shared connection object, fills a DataTable for the current OrderID and closes
' the connection in Finally. The approve, query, convert and report handlers all take the order to
' act on from the same OrderID field.
Imports System.IO
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports LansaVex
Public Class UIStoreinventory

    ''' <summary>
    ''' Built from myuserid and a fixed run of boolean flags; ToolStripButton2_Click builds a User
    ''' with the same argument list when it converts an order.
    ''' </summary>
    Private auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Private Supplierid As Integer

    Private chequeFlag As Boolean
    ''' <summary>
    ''' Key for every report query and for the approve, query and convert calls; it starts at 0.
    ''' </summary>
    Private OrderID As Integer
    Private bankid As Short = 0
    Private chequeNo As String
    Private AccountName As String = ""
    Private accountItemName As String = ""
    Private CrAccountID As Short = 0
    Private CrAccountItemID As Short = 0
    Private bnkAccountItem As Short = 0
    Private CraccType As String = ""
    Private ChargeID As Integer
    ''' <summary>
    ''' ToolStripButton2_Click converts only when this equals "APPROVED" exactly; while it is
    ''' Nothing the comparison is False.
    ''' </summary>
    Private billStatus As String
    Private billDetailID As Integer
    Private TransNo As Integer = 0
    Private curID As Integer = 0
    Private localcurID As Integer = 0
    ''' <summary>
    ''' One connection object shared by all query helpers; each helper calls connect before use and
    ''' closes the connection in its Finally block.
    ''' </summary>
    Private mycon As New conn
    ''' <summary>
    ''' Only changes the wording of the conversion prompt.
    ''' </summary>
    Private convToLocal As Boolean
    ''' <summary>
    ''' Set from the store combo's selected location and passed into the store filter.
    ''' </summary>
    Private storeID As Integer

    ''' <summary>
    ''' Replaces the whole list with the result of selectinventory; the load and refresh paths both
    ''' come through here, so they show the same unfiltered list.
    ''' </summary>
    Private Sub loadInventory()
        Dim inv As New inventory
        Dim arli = inv.selectinventory()
        lvInventory.SetObjects(arli)
    End Sub
    ''' <summary>
    ''' Inventory is loaded before the store combo is filled.
    ''' </summary>
    Private Sub PaymentList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        loadInventory()
        loadStores()

    End Sub
    Private Sub cboSupplier_SelectionChangeCommitted(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadStores()
        Dim mcboload As New loadsticombos
        ' cboStore_SelectedIndexChanged casts the selected item to location, so the combo's items
        ' must be location objects.
        mcboload.loadStorelocations(cboStore)

    End Sub
    Private Sub cboSupplier_TextChanged(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnApprove_Click(sender As Object, e As EventArgs)

        Dim purchaseorders As New purchaseorder
        Try

            ' Only OK continues; Cancel or closing the box leaves the order untouched.
            If MsgBox("Please confirm Approval", MsgBoxStyle.Information + MsgBoxStyle.OkCancel, "Order Approval") = MsgBoxResult.Ok Then
                Dim appROval As Integer = 0
                purchaseorders.Billid = OrderID

                If purchaseorders.ApproveOrder = True Then
                Else
                    Exit Sub
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs)
        Try
            Dim currency As New currency
            ' selectcurrency returns a replacement instance, and its currencyid is kept as the
            ' local currency ID.
            currency = currency.selectcurrency
            localcurID = currency.currencyid
            ' When convToLocal is False, the prompt ends with a single space instead of the
            ' conversion note.
            If MsgBox("Please confirm Conversion: " & If(convToLocal = True, "Will be converted to Local Currency", " "), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, "Order to purchaseorder") = MsgBoxResult.Ok Then
                If billStatus = "APPROVED" Then
                    ' The order is rebuilt from OrderID alone, with a User made the same way as
                    ' auser; ConvertToBill runs only after OK and an APPROVED status.
                    Dim purchaseorder As New purchaseorder(OrderID, , , , , , New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False))
                    purchaseorder.ConvertToBill()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsbtnNewPurchaseOrder_Click(sender As Object, e As EventArgs)
        Dim uipo As New UIEnterPurchaseOrder
        uipo.ShowDialog()
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Releasing Up or Down passes to the click handler, so a selection changed from the keyboard
    ''' is handled like one changed with the mouse.
    ''' </summary>
    Private Sub lvpurchaseorders_KeyUp(sender As Object, e As KeyEventArgs) Handles lvInventory.KeyUp
        Try
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                lvpurchaseorders_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns the filled table when connect succeeds, and Nothing when connect fails or any step
    ''' throws; the Finally block still closes the connection after either Return.
    ''' </summary>
    Private Function companydetails() As DataTable
        Dim mycommand As New MySqlCommand
        Dim Mydt As New DataTable
        Try

            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Dim myAdapt As New MySqlDataAdapter(mycommand)
                myAdapt.Fill(Mydt)
                Return Mydt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            ' Connection is only assigned after connect succeeds, so this check is what keeps a
            ' failed connect from throwing here.
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    Function currency() As DataTable
        Dim mycommand As New MySqlCommand
        Dim Mydt As New DataTable
        Try

            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    ' Joins the order's currencyid to the currency table and renames
                    ' freightcurrency to currencyname; the value is passed as a parameter, not
                    ' joined into the SQL text.
                    .CommandText = "SELECT exchangerate,currencysymbol,freightcurrency AS currencyname FROM purchaseorders ec  INNER JOIN freightcurrencies fc ON (ec.currencyid = fc.freightcurrencyid) where  ec.OrderID = @OrderID"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("@OrderID", OrderID)
                End With
                Dim myAdapt As New MySqlDataAdapter(mycommand)
                myAdapt.Fill(Mydt)
                Return Mydt
            End If

        Catch ex As Exception
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    Function fillDT() As DataTable

        Dim mycommand As New MySqlCommand
        Dim Mydt As New DataTable
        Try

            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    ' Stored procedure called with OrderID as pOrderID; fillDTDetails and
                    ' selectOrderTaxes follow the same pattern with other procedures.
                    .CommandText = "selectPurchaseOrderByID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pOrderID", OrderID)
                End With
                Dim myAdapt As New MySqlDataAdapter(mycommand)
                myAdapt.Fill(Mydt)
                Return Mydt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    Function fillDTDetails() As DataTable

        Dim mycommand As New MySqlCommand
        Dim Mydt As New DataTable
        Try

            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "selectPurchaseOrderDetailsByID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pOrderID", OrderID)
                End With
                Dim myAdapt As New MySqlDataAdapter(mycommand)
                myAdapt.Fill(Mydt)
                Return Mydt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    Function selectOrderTaxes() As DataTable

        Dim mycommand As New MySqlCommand
        Dim Mydt As New DataTable
        Try

            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "selectOrderTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pOrderID", OrderID)
                End With
                Dim myAdapt As New MySqlDataAdapter(mycommand)
                myAdapt.Fill(Mydt)
                Return Mydt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            ' Parameters are cleared before the command is disposed.
            mycommand.Parameters.Clear()
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds the report in memory, renders it to PDF bytes, then asks where to save them;
    ''' rendering happens before the dialog, so cancelling the save still costs a full render.
    ''' </summary>
    Private Sub cmuSaveAsPDF_Click(sender As Object, e As EventArgs) Handles cmuSaveAsPDF.Click
        Try
            Dim mywarnings As Microsoft.Reporting.WinForms.Warning() = Nothing
            Dim mystreamids As String() = Nothing
            Dim mymimetype As String = Nothing
            Dim myencoding As String = Nothing
            Dim myextension As String = Nothing

            Dim MyReportViewer As New Microsoft.Reporting.WinForms.ReportViewer
            ' Each data source name has to match a dataset name defined in
            ' rptPurchaseOrderCopy.rdlc for the report to bind it.
            Dim companyDetail As New ReportDataSource("dsFreight_dtCompanyDetails", companydetails())
            Dim CurrencyData As New ReportDataSource("dsFreight_dtCurrency", currency())

            Dim ReportData As New ReportDataSource("dtProjectReport_dtPurchaseOrders", fillDT)
            Dim ReportDataDetails As New ReportDataSource("dsProject_dtOrderDetails", fillDTDetails)
            Dim TaxDS As New ReportDataSource("dsTaxes", selectOrderTaxes)
            MyReportViewer.LocalReport.DataSources.Add(ReportData)
            MyReportViewer.LocalReport.DataSources.Add(ReportDataDetails)
            MyReportViewer.LocalReport.DataSources.Add(companyDetail)
            MyReportViewer.LocalReport.DataSources.Add(CurrencyData)
            MyReportViewer.LocalReport.DataSources.Add(TaxDS)

            ' The report file is found relative to exeFolder, in its Reports subfolder.
            MyReportViewer.LocalReport.ReportPath = System.IO.Path.Combine(exeFolder, "Reports\rptPurchaseOrderCopy.rdlc")
            ' A4 page (21 x 29.7 cm) with 1 cm top and bottom margins, 1.5 cm left and no right
            ' margin.
            Dim deviceInfo As String = "<DeviceInfo><OutputFormat>PDF</OutputFormat><PageWidth>21cm</PageWidth><PageHeight>29.7cm</PageHeight><MarginTop>1cm</MarginTop><MarginLeft>1.5cm</MarginLeft><MarginRight>0cm</MarginRight><MarginBottom>1cm</MarginBottom></DeviceInfo>"
            Dim Bytes As Byte() = MyReportViewer.LocalReport.Render("PDF", deviceInfo)


            Dim FileSaver As New SaveFileDialog()
            FileSaver.Filter = "*PDF files (*.pdf)|*.pdf"
            FileSaver.FilterIndex = 2
            FileSaver.Title = "Save PDF Estimate"
            ' Suggested name is "PO-" plus the order number, for example OrderID 57 gives "PO-57".
            FileSaver.FileName = "PO" & "-" & OrderID
            FileSaver.OverwritePrompt = True
            If FileSaver.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If

            Dim stream As FileStream

            ' FileMode.Create overwrites an existing file; the dialog has already asked before
            ' overwriting.
            stream = New FileStream(FileSaver.FileName, FileMode.Create)

            stream.Write(Bytes, 0, Bytes.Length)

            stream.Close()

        Catch ex As Exception
            ' Only the chain of InnerException messages is shown, one box for each level, starting
            ' with the first inner one; the top-level message is not displayed.
            Dim inex As Exception = ex.InnerException
            Do While inex IsNot Nothing
                MsgBox(inex.Message)
                inex = inex.InnerException
            Loop
        End Try
    End Sub

    ''' <summary>
    ''' Opens a new purchase order entry form modally; nothing from the current selection is passed
    ''' to it.
    ''' </summary>
    Private Sub EditPurchaseOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditPurchaseOrderToolStripMenuItem.Click
        Dim uipo As New UIEnterPurchaseOrder
        uipo.ShowDialog()
    End Sub

    Private Sub btnApprove_Click_1(sender As Object, e As EventArgs)
        Dim purchaseorders As New purchaseorder
        Try

            If MsgBox("Please confirm Approval", MsgBoxStyle.Information + MsgBoxStyle.OkCancel, "Order Approval") = MsgBoxResult.Ok Then

                purchaseorders.Billid = OrderID

                If purchaseorders.ApproveOrder = True Then
                Else
                    Exit Sub
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnQueried_Click(sender As Object, e As EventArgs)
        Dim purchaseorders As New purchaseorder
        Try

            If MsgBox("Please confirm Rejection", MsgBoxStyle.Information + MsgBoxStyle.OkCancel, "Order Query") = MsgBoxResult.Ok Then
                ' Goes through the checked rows and stops at the first QueryOrder call that
                ' returns False.
                For Each pur As purchaseorder In lvInventory.CheckedObjects
                    purchaseorders.Billid = OrderID
                    If purchaseorders.QueryOrder = True Then
                    Else
                        Exit Sub
                    End If
                Next

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        ' Shows the form's default instance modally.
        UIReceivePurchaseOrders.ShowDialog()
    End Sub
    Private Sub lnkRequest_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
    End Sub
    Private Sub lnkRefresh_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        loadInventory()
    End Sub
    Private Sub lnkRequestDispatch_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub lnkCalculateMetrics_LinkClicked(sender As Object, e As EventArgs) Handles lnkCalculateMetrics.LinkClicked
        Try
            ' RunWorkerAsync throws InvalidOperationException while the worker is already busy,
            ' and the empty Catch swallows it, so a second click during a run does nothing.
            bgWorker.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bgWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgWorker.DoWork
        Dim inv As New inventory
        ' Runs on a thread-pool thread and passes the period box text to calculateInventoryMetrics
        ' without parsing it.
        inv.calculateInventoryMetrics(txtCalcPeriod.Text)
    End Sub

    Private Sub bgWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgWorker.RunWorkerCompleted
        ' Raised back on the UI thread and shown even when DoWork threw, because that error is
        ' carried in e.Error and not raised here.
        MsgBox("Metrics Calculation Completed")
    End Sub

    Private Async Function GetLvOrderObjects() As Task(Of String)
        ' Yields for 10 ms before reading the selection.
        Await Threading.Tasks.Task.Delay(10)
        Dim aparcel As inventory
        ' Each selected object is cast to inventory by the For Each; any other type throws, and
        ' the calling click handler swallows it.
        For Each aparcel In lvInventory.SelectedObjects
            Dim bparcel = aparcel
            bparcel = Nothing
        Next

        Return "OK"
    End Function
    Private Async Sub lvpurchaseorders_Click(sender As Object, e As EventArgs) Handles lvInventory.Click
        Try
            Await GetLvOrderObjects()
        Catch ex As Exception


        End Try

    End Sub

    Private Async Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        ' Searches only from the third character on: "ab" leaves the list as it is, "abc" replaces
        ' it with the search results.
        If txtSearch.TextLength > 2 Then
            Dim ainv As New inventory
            Dim arli = Await ainv.selectInventoryByOption(txtSearch.Text)
            lvInventory.SetObjects(arli)
        End If
    End Sub

    Private Async Sub cboStore_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStore.SelectedIndexChanged
        Try
            ' With nothing selected, SelectedItem is Nothing and reading locationid throws; the
            ' empty Catch leaves the list unchanged.
            storeID = CType(cboStore.SelectedItem, location).locationid
            ' Only the location carries the chosen store; the other arguments are fixed values,
            ' and selectInventoryByStore is called on this instance.
            Dim inv As New inventory(0, 0, 0, Nothing, Nothing, Nothing, "", 1, Nothing, Nothing, Nothing, Nothing, New location(storeID,,), Nothing)
            Dim arli = Await inv.selectInventoryByStore
            lvInventory.SetObjects(arli)
        Catch ex As Exception

        End Try
    End Sub
End Class
