' Builds two report views for the bill of lading or container entered in txtContainer. Refresh
' first reloads the currency and company tables, then the invoice, expense and client tables keyed
' by the container text and currencyId, and then looks up a house id that keys the bank
' transaction and manifest tables. Each loader opens a connection through mycon, runs a command
' through the shared MySqlDataAdapter1 and closes the connection in Finally. The text box is
' filled from the shared NewBillofLading value when the form is activated or after the shipment
' dialog closes, and a currency choice takes effect at the next refresh.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIContainerExpensesDetails
    Dim mycon As New conn
    ''' <summary>
    ''' Set by getHouseID and read by loadBLstatementAccount and loadBLDetails, so it must be
    ''' refreshed before either runs.
    ''' </summary>
    Dim hseID As Integer
    ''' <summary>
    ''' Starts at 1 until the user picks a currency, and is passed as pCurrencyId to both the
    ''' invoice and expense procedures.
    ''' </summary>
    Dim currencyId As Integer = 1

    Private Sub UIContainerExpensesDetails_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The shared value is emptied after it is copied, so a later activation does not overwrite
        ' text the user has typed since.
        If NewBillofLading <> "" Then
            txtContainer.Text = NewBillofLading
            NewBillofLading = ""
        End If
    End Sub

    Private Sub UIContainerExpensesDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cbo As New loadsticombos
        cbo.loadCurrencies(cboCurrency)

    End Sub
    Private Sub getHouseID()
        Dim hse As New norrarix
        hse.billoflading = txtContainer.Text
        ' The result depends on the current text box value, which is why refresh calls this only
        ' after the container-keyed loads.
        hseID = hse.selecthouseidNoFreight
    End Sub

    Public Sub loadBLstatementAccount()
        Dim cmd As New MySqlCommand
        Try
            ' Cleared before connecting, so a failed connection leaves the table empty rather than
            ' holding the previous bill's rows.
            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectBLAccountTransactions"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phseID", hseID)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtBankTransactions)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is only assigned when connect succeeds; otherwise it stays Nothing and
            ' the close is skipped.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Public Sub loadBLDetails()
        Dim cmd As New MySqlCommand
        Try
            dsFreight.dtManifest.Clear()
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    ' Keyed by the same house id as the statement, so both tables describe the
                    ' same house.
                    .CommandText = "selectClearingDetailsByHseID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phseID", hseID)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtManifest)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    Public Sub currency()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn

                    ' A parameterless text query, so the currency list does not depend on the
                    ' entered container.
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With


                MySqlDataAdapter1.SelectCommand = cmd

            End If
            dsFreight.dtCurrency.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub ExpensesSummaryContainer()


        Dim cmd As New MySqlCommand
        ' Cleared before the Try, so the table is emptied even if connecting throws.
        dsInvoice.dtContainerExpenseDetails.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "selectHouseExpensesDetails"
                    .CommandType = CommandType.StoredProcedure
                    ' Keyed by the container text rather than hseID, so these rows load even when
                    ' no house id is found.
                    .Parameters.AddWithValue("pcontainer", txtContainer.Text)
                    .Parameters.AddWithValue("pCurrencyId", currencyId)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtContainerExpenseDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub InvoiceSummaryContainer()
        Dim cmd As New MySqlCommand
        dsInvoice.dtContainerInvoice.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "selectContainerInvoices"
                    .CommandType = CommandType.StoredProcedure
                    ' Uses the same currencyId as the expense details, so both tables come back in
                    ' one currency.
                    .Parameters.AddWithValue("pvar", txtContainer.Text)
                    .Parameters.AddWithValue("pCurrencyId", currencyId)

                End With


                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtContainerInvoice)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Public Sub fillExpensesClients()
        Dim cmd As New MySqlCommand


        dsInvoice.dtMasterExpenseClients.Clear()
        Try
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn

                    .CommandText = "selectmasterexpensesclients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", txtContainer.Text)
                End With


                MySqlDataAdapter1.SelectCommand = cmd

            End If
            MySqlDataAdapter1.Fill(dsInvoice.dtMasterExpenseClients)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn

                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = cmd

            End If
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub


    ''' <summary>
    ''' Groups the reference loads that do not depend on the entered container.
    ''' </summary>
    Public Sub Essentials()
        currency()
        companydetails()
    End Sub

    ''' <summary>
    ''' Loads run in a fixed order: reference tables, then container-keyed tables, then the house
    ''' lookup. For text that matches no house, hseID comes back 0 or less, so the bank transaction
    ''' and manifest tables are cleared instead of loaded.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Essentials()
        InvoiceSummaryContainer()
        ExpensesSummaryContainer()
        fillExpensesClients()

        getHouseID()
        ' A value of zero or less means no house matched the text. Bank transactions and the
        ' manifest are cleared so the second report does not keep the previous bill's rows.
        If hseID > 0 Then
            loadBLstatementAccount()
            loadBLDetails()
        Else
            dsReports.dtBankTransactions.Clear()
            dsFreight.dtManifest.Clear()


        End If

        ' Both viewers redraw only after every table above has been reloaded or cleared.
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer2.RefreshReport()

    End Sub


    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click
        ' ShowDialog blocks until the selection dialog closes, so NewBillofLading is read only
        ' after the user has chosen.
        UICurrentShipment.ShowDialog()
        ' If the dialog leaves the shared value empty, the existing text is kept.
        If NewBillofLading <> "" Then txtContainer.Text = NewBillofLading

    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        ' Relies on every combo item being a freightcurrency, as filled by loadCurrencies on load.
        ' The new id is only used at the next refresh.
        currencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
    End Sub
End Class
