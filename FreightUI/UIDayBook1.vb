' Builds a one-day daybook report. The date picked in dtpDate is passed as pdate to a series of
' MySQL stored procedures, and each result set is loaded into its own table of DAccounting.
' Alongside these, a company-details table goes into dsFreight and a one-row date table into
' dsOtherExpenses. The report method runs every loader in turn and then refreshes ReportViewer1;
' it runs only when the date dropdown closes or Button1 is clicked, not when the form loads. All
' loaders share the single mycon connection wrapper and the single MySqlDataAdapter1, whose
' SelectCommand each one replaces before filling, so they run strictly one after another. Each
' loader discards any exception it meets, so a failing query does not stop the remaining sections
' from loading.
Imports System.Data
Imports MySql.Data.MySqlClient
Public Class UIDayBook1
    ''' <summary>
    ''' Shared by every loader. Each one calls connect, takes _cn as its command's connection and
    ''' closes that connection in its Finally, so every loader goes through connect again rather
    ''' than reusing a connection left open by the previous one.
    ''' </summary>
    Private mycon As New LansaVex.conn

    ''' <summary>
    ''' Nothing is loaded when the form opens; the report stays blank until report runs from
    ''' dtpDate_CloseUp or Button1_Click.
    ''' </summary>
    Private Sub UIDayBook1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Loads every row of companydetails with a plain text query into dsFreight.dtCompanyDetails.
    ''' It is the only loader without a date parameter and the only one writing to dsFreight. Unlike
    ''' the stored-procedure loaders, it clears its table only after connect, so an exception thrown
    ''' by connect skips the Clear and keeps the previous rows.
    ''' </summary>
    Private Sub companydetails()
        Dim mycmd As New MySqlCommand
        Try
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                ' The adapter is shared by all loaders, so this assignment replaces whatever
                ' command the previous loader left on it; that is why report calls the loaders
                ' strictly in sequence.
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If

            ' Fill adds to whatever rows the table already holds, so clearing first keeps a second
            ' run from stacking its rows on top of the first run's.
            Me.dsFreight.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            ' mycmd.Connection is set only inside the If, so the Close is skipped when connect did
            ' not pass. Closing here also closes the shared mycon connection before the next
            ' loader starts.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
 
    End Sub

    ''' <summary>
    ''' Writes a single row into dsOtherExpenses.dtDates whose datefrom holds the picked day with
    ''' its time part removed. For example, a picker value of 14:30 on some day becomes midnight of
    ''' that same day. Because the table is cleared first, it holds exactly this one row after each
    ''' run unless the add throws.
    ''' </summary>
    Sub Dates()
        Try

            Dim dc As DataColumn = Me.dsOtherExpenses.Tables("dtDates").Columns(0)
            ' The row is created before Clear. Clear removes rows but keeps the columns, so this
            ' detached row still fits the table when it is added below.
            Dim dr As DataRow = Me.dsOtherExpenses.Tables("dtDates").NewRow
            Me.dsOtherExpenses.dtDates.Clear()
            dr.Item("datefrom") = dtpDate.Value.Date
            Me.dsOtherExpenses.dtDates.Rows.Add(dr)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Loads the petty-cash payments for the picked day from rptdaybookPettyCashPayments into
    ''' dtDayBookPettyCashPayments. Every loader below repeats this shape; only the procedure name
    ''' and the target table change.
    ''' </summary>
    Sub fillDT()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                ' Cleared before connecting, so if connect or the query throws, the swallowed
                ' exception leaves this table empty instead of still showing the previous date's
                ' rows.
                .dtDayBookPettyCashPayments.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptdaybookPettyCashPayments"
                    .CommandType = CommandType.StoredProcedure
                    ' Every loader sends this same value, so all sections built in one run cover
                    ' the same day. Dropping the time part makes two runs on the same day send
                    ' identical pdate values.
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookPettyCashPayments)

        Catch ex As Exception
        Finally
            ' Finally runs on success and after a swallowed exception alike, so the connection is
            ' closed either way before report moves on.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookPettyCashTransactions from
    ''' rptdaybookPettyCashTransactions.
    ''' </summary>
    Sub PettyCashTrans()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookPettyCashTransactions.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptdaybookPettyCashTransactions"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookPettyCashTransactions)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookCustReceipt from rptDayBookSelectCustomerReceipts.
    ''' </summary>
    Sub CustomerReceipts()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookCustReceipt.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookSelectCustomerReceipts"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookCustReceipt)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookShipperReceipt from rptDayBookSelectShipperReceipts.
    ''' </summary>
    Sub ShipperReceipts()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookShipperReceipt.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookSelectShipperReceipts"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookShipperReceipt)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookCustDiscount from rptDayBookSelectCustomerDiscounts.
    ''' </summary>
    Sub CustomerDiscounts()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookCustDiscount.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookSelectCustomerDiscounts"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookCustDiscount)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; the procedure is named for sales invoices
    ''' (rptSelectDayBookSalesInvoice), while the target table is dtDayBookInvoices.
    ''' </summary>
    Sub CustomerInvoices()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookInvoices.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptSelectDayBookSalesInvoice"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookInvoices)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookShipperInvoices from rptSelectDayBookShipperInvoice.
    ''' </summary>
    Sub ShipperInvoices()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookShipperInvoices.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptSelectDayBookShipperInvoice"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookShipperInvoices)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookBillsPayable from rptDayBookBills.
    ''' </summary>
    Sub BillsPayable()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookBillsPayable.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookBills"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookBillsPayable)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookBillsPaid from rptDayBookBillPayments.
    ''' </summary>
    Sub BillsPaid()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookBillsPaid.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookBillPayments"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookBillsPaid)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookSalaryPayments from rptDayBookSalaryPayment.
    ''' </summary>
    Sub SalariesPaid()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookSalaryPayments.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookSalaryPayment"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookSalaryPayments)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookEmployeeLoan from rptDayBookEmployeeLoan.
    ''' </summary>
    Sub EmployeeLoans()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookEmployeeLoan.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookEmployeeLoan"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookEmployeeLoan)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookEmployeeLoanRePayment from
    ''' rptDayBookEmployeeLoanRePayment.
    ''' </summary>
    Sub EmployeeLoanRepayment()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookEmployeeLoanRePayment.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookEmployeeLoanRePayment"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookEmployeeLoanRePayment)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookCustDeposits from rptDayBookSelectCustomerDeposits.
    ''' </summary>
    Sub CustomerDeposits()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookCustDeposits.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookSelectCustomerDeposits"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookCustDeposits)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; the target is dtDayBookRefundPayments, a table name that does not
    ''' mention customers.
    ''' </summary>
    Sub CustomerRefunds()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookRefundPayments.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookSelectCustomerRefunds"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookRefundPayments)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookShipperRefunds from rptDayBookSelectShipperRefunds.
    ''' </summary>
    Sub ShipperRefunds()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookShipperRefunds.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookSelectShipperRefunds"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookShipperRefunds)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; shipping-line payments come from the MasterExpense procedure and land
    ''' in dtDayBookExpensesShippingLine.
    ''' </summary>
    Sub ShippinglinePayments()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookExpensesShippingLine.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookSelectMasterExpenseShippingLine"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookExpensesShippingLine)

        Catch ex As Exception
        Finally
            ' This loader and ShippinglineRefunds also empty the parameter list before disposing.
            ' Because mycmd is created fresh on every call, the other loaders start with no
            ' leftover parameters even without this step.
            mycmd.Parameters.Clear()
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookShippinglineRefund from
    ''' rptDayBookSelectRefundShippingLine.
    ''' </summary>
    Sub ShippinglineRefunds()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookShippinglineRefund.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookSelectRefundShippingLine"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookShippinglineRefund)

        Catch ex As Exception
        Finally
            mycmd.Parameters.Clear()
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; fills dtDayBookShippingAgentRefund from
    ''' rptDayBookSelectRefundShippingAgent.
    ''' </summary>
    Sub ShippingAgentRefunds()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookShippingAgentRefund.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookSelectRefundShippingAgent"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookShippingAgentRefund)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same shape as fillDT; shipping-agent payments come from the MasterExpense procedure and land
    ''' in dtDayBookExpensesShippingAgent.
    ''' </summary>
    Sub ShippingAgentPayments()
        Dim mycmd As New MySqlCommand
        Try
            With Me.DAccounting
                .dtDayBookExpensesShippingAgent.Clear()
            End With
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptDayBookSelectMasterExpenseShippingAgent"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpDate.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDayBookExpensesShippingAgent)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the company-details and date loaders first, then the nineteen stored-procedure loaders.
    ''' Each of the nineteen writes a different table, so their order among themselves does not
    ''' change what the report shows. Each call finishes before the next starts, which the shared
    ''' MySqlDataAdapter1 and mycon require.
    ''' </summary>
    Private Sub report()
        companydetails()
        Dates()
        fillDT()
        PettyCashTrans()
        CustomerReceipts()
        CustomerInvoices()
        CustomerDeposits()
        CustomerDiscounts()
        CustomerRefunds()
        ShippinglinePayments()
        ShippingAgentPayments()
        BillsPayable()
        BillsPaid()
        SalariesPaid()
        EmployeeLoans()
        EmployeeLoanRepayment()
        ShippingAgentRefunds()
        ShippinglineRefunds()
        ShipperInvoices()
        ShipperReceipts()
        ShipperRefunds()
        ' Refreshed only after every table has been loaded, so the viewer draws the whole day in
        ' one pass rather than showing sections from different dates.
        Me.ReportViewer1.RefreshReport()
    End Sub


    ''' <summary>
    ''' CloseUp fires whenever the calendar dropdown closes, even if the same date is picked again,
    ''' so each close reruns all twenty-one loaders. A date typed into the box without opening the
    ''' dropdown does not fire it.
    ''' </summary>
    Private Sub dtpDate_CloseUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpDate.CloseUp
        report()
    End Sub

    ''' <summary>
    ''' Reruns the whole report for the current dtpDate value, which also covers a date changed
    ''' without using the dropdown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        report()
    End Sub

    ''' <summary>
    ''' Nothing happens when the viewer loads; it only shows data after RefreshReport is called in
    ''' report.
    ''' </summary>
    Private Sub ReportViewer1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
