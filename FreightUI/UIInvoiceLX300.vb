' Loads the data tables behind an invoice report from MySQL and shows them in the rptvInvoice
' report viewer. The form is built with an invoice, client and house ID. The load and
' ReportRefresh handlers call companydetails, showreport (which runs the invoice-specific loaders
' in turn), currency and taxes, then refresh the viewer. Each loader clears its target table and,
' only if mycon.connect returns True, builds a command on mycon._cn, makes it a data adapter's
' SelectCommand and fills. A loader that fails shows a message box and returns, so later loaders
' still run; printing executes a stored procedure tagged INVOICE PRINTED for the house.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Public Class UIInvoiceLX300
    ''' <summary>
    ''' Connection helper shared by every loader: each one calls connect and then uses its _cn
    ''' connection, and most Finally blocks close that same connection after their fill.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Set only by the parameterized constructor; with the parameterless constructor all three IDs
    ''' stay 0, so every query runs for ID 0.
    ''' </summary>
    Private _clientid, _invoiceid As Integer
    Private _HseID As Integer
    ''' <summary>
    ''' Second handler of MyBase.Load; it only refreshes the viewer, while UIInvoice_Load fills the
    ''' tables.
    ''' </summary>
    Private Sub UIInvoiceLX300_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rptvInvoice.RefreshReport()
    End Sub
    Sub New()
        _invoiceid = 0
        InitializeComponent()
    End Sub
    Public Sub New(ByVal invID As Integer, ByVal clID As Integer, ByVal hsID As Integer)
        _invoiceid = 0
        InitializeComponent()
        ' Assigned right after InitializeComponent, so the IDs are in place before any Load
        ' handler runs; for example New(15, 3, 7) loads invoice 15 for client 3 and house 7.
        _invoiceid = invID
        _clientid = clID
        _HseID = hsID
    End Sub
#Region "FORM EVENTS"
    ''' <summary>
    ''' This and UIInvoiceLX300_Load both handle MyBase.Load. Each loader shows its own errors;
    ''' only an exception from RefreshReport ends here and is shown to the user.
    ''' </summary>
    Private Sub UIInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The same four loads and the refresh repeat in rptvInvoice_ReportRefresh, so a data
            ' source added here also needs loading there to survive a refresh.
            companydetails()
            showreport()
            currency()
            taxes()
            rptvInvoice.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub loadclientcredits()
        Using cmd As New MySqlCommand
            Try
                Me.dsInvoice.dtcredits.Clear()
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandType = CommandType.Text
                    ' IFNULL turns an empty SUM into 0, so the table always gets one row: credits
                    ' of 50 and 25 for client 3 and house 7 give 75, and no matching credits give
                    ' 0.
                    cmd.CommandText = "SELECT IFNULL(SUM(credit),0) credit FROM clientcredits where clientid = @clientid and  houseid = @houseid"
                    cmd.Parameters.AddWithValue("@clientid", _clientid)
                    cmd.Parameters.AddWithValue("@houseid", _HseID)
                    ' MySqlDataAdapter1 is shared by most loaders, and each assignment replaces
                    ' the previous SelectCommand, which is why every loader sets it right before
                    ' its own Fill.
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Using
    End Sub
    Private Sub loadBanks()
        Using cmd As New MySqlCommand
            Try
                Me.DAccounting.dtBankName.Clear()
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandType = CommandType.StoredProcedure
                    ' selectBank gets no parameters, so the bank list does not depend on the
                    ' invoice, client or house.
                    cmd.CommandText = "selectBank"
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtBankName)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Using
    End Sub
    Public Sub showreport()
        ' dtInvoice is cleared here and again inside fillDT before it is filled.
        Me.dsFreight.dtInvoice.Clear()
        ' These loaders run one after another, each opening the connection through mycon; a
        ' failure in one shows a message and the rest continue, so the report can render with some
        ' tables empty.
        loadclientcredits()
        fillDT(_invoiceid)
        fillDTInvoicedetails(_invoiceid)
        selectInvoiceTaxes(_invoiceid)
        fillInvoiceDiscounts(_invoiceid)
        watermark()
        loadpkgDescription()
        loadBanks()
        loadTransitPort()
    End Sub
    Public Sub currency()
        Using cmd As New MySqlCommand
            Try
                Me.dsFreight.dtCurrency.Clear()
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandText = "select currencyname from currency"
                    cmd.CommandType = CommandType.Text
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' This closes mycon's shared connection, so the next loader relies on
                ' mycon.connect returning True again before it queries.
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End Using
    End Sub
    Public Sub taxes()
        Using cmd As New MySqlCommand
            Try
                Me.dsInvoice.Taxes.Clear()
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    ' Loads every row of the taxes table, not only this invoice's; the taxes of
                    ' this invoice come from selectInvoiceTaxes into dtTaxes1.
                    cmd.CommandText = "select * from taxes"
                    cmd.CommandType = CommandType.Text
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    Me.MySqlDataAdapter1.Fill(Me.dsInvoice.Taxes)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End Using
    End Sub

#End Region
#Region "METHODS"
    ''' <summary>
    ''' The parameter _invoiceid shadows the field of the same name, so the procedure gets the
    ''' argument; showreport passes the field itself.
    ''' </summary>
    Public Sub fillDT(ByVal _invoiceid As Integer)
        Using cmd As New MySqlCommand
            Try
                Me.dsFreight.dtInvoice.Clear()
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandText = "invoicebyclient"
                    cmd.CommandType = CommandType.StoredProcedure
                    ' invoicebyclient takes its invoice ID under the name pinvoiceid1, while the
                    ' other procedures here use pinvoiceid.
                    cmd.Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    ' Fill runs only when connect succeeds, so a previous loader's SelectCommand
                    ' is never used here.
                    Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtInvoice)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End Using
    End Sub
    Public Sub watermark()
        Using cmd As New MySqlCommand
            Try
                Me.dsInvoice.dtwaterMark.Clear()
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandText = "select watermark from watermark"
                    cmd.CommandType = CommandType.Text
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtwaterMark)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Fills DAccounting.dtDiscount with the result of selectTotalInvoicediscount for the given
    ''' invoice, on the shared MySqlDataAdapter1.
    ''' </summary>
    Public Sub fillInvoiceDiscounts(ByVal _invoiceid As Integer)
        Using cmd As New MySqlCommand
            Try
                Me.DAccounting.dtDiscount.Clear()
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandText = "selectTotalInvoicediscount"
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("pinvoiceid", _invoiceid)
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtDiscount)

                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End Using
    End Sub
    Public Sub fillDTInvoicedetails(ByVal pinvoiceid As Integer)
        Using cmd As New MySqlCommand
            ' Clear runs outside the Try, so an exception from it is not caught here and reaches
            ' the caller instead.
            Me.dsFreight.dtInvoiceDetails.Clear()
            Try
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandText = "invoicedetails"
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                    ' Uses MySqlDataAdapter2 instead of the shared MySqlDataAdapter1, so its
                    ' SelectCommand is set only here and in fillDTInvoiceTaxes.
                    Me.MySqlDataAdapter2.SelectCommand = cmd
                    Me.MySqlDataAdapter2.Fill(Me.dsFreight.dtInvoiceDetails)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Fills dsOtherExpenses.dtTaxes from InvoicetaxCalculations for the given invoice; showreport
    ''' loads invoice taxes through selectInvoiceTaxes instead.
    ''' </summary>
    Public Sub fillDTInvoiceTaxes(ByVal pinvoiceid As Integer)
        Using cmd As New MySqlCommand
            Try
                Me.dsOtherExpenses.dtTaxes.Clear()
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandText = "InvoicetaxCalculations"
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                    Me.MySqlDataAdapter2.SelectCommand = cmd
                    Me.MySqlDataAdapter2.Fill(Me.dsOtherExpenses.dtTaxes)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End Using
    End Sub
    Public Sub selectInvoiceTaxes(ByVal pinvoiceid As Integer)
        Using cmd As New MySqlCommand
            Try
                Me.dsInvoice.dtTaxes1.Clear()
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandText = "selectInvoiceTaxes"
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtTaxes1)
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                cmd.Parameters.Clear()
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End Using
    End Sub
    Private Sub companydetails()
        Using cmd As New MySqlCommand
            ' As in fillDTInvoicedetails, this Clear sits outside the Try, so an exception from it
            ' goes to the caller, where UIInvoice_Load's Catch shows it.
            Me.dsFreight.dtCompanyDetails.Clear()
            Try
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    ' Every row of companydetails is loaded; no company filter is applied.
                    cmd.CommandText = "select * from companydetails"
                    cmd.CommandType = CommandType.Text
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End Using
    End Sub
    Private Sub loadpkgDescription()
        Using cmd As New MySqlCommand
            Try
                Me.dsInvoice.dtPackageDescription.Clear()

                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = "selectpackagedescription"
                    ' The house ID is passed under the name pnorrarixid, which has to match the
                    ' stored procedure's parameter name exactly.
                    cmd.Parameters.AddWithValue("pnorrarixid", _HseID)
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtPackageDescription)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Only the command is disposed here; the connection is not closed, the same as in
                ' loadclientcredits, loadBanks and loadTransitPort.
                cmd.Dispose()
            End Try
        End Using
    End Sub
    Private Sub loadTransitPort()
        Using cmd As New MySqlCommand
            Try
                Me.dsFreight.dtTransitPort.Clear()
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = "selectShipTransitPort"
                    ' The transit port is looked up by house ID alone, not by invoice.
                    cmd.Parameters.AddWithValue("phouseid", _HseID)
                    Me.MySqlDataAdapter1.SelectCommand = cmd
                    Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtTransitPort)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                cmd.Dispose()
            End Try
        End Using
    End Sub
#End Region


    ''' <summary>
    ''' Empty handler; the viewer's data is loaded by the form's Load handlers and by the
    ''' ReportRefresh handler.
    ''' </summary>
    Private Sub rptvInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rptvInvoice.Load
    End Sub

    ''' <summary>
    ''' Runs the full load sequence from UIInvoice_Load again, but without a Try, so an exception
    ''' from a Clear outside a loader's Try is not caught in this handler.
    ''' </summary>
    Private Sub rptvInvoice_ReportRefresh(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles rptvInvoice.ReportRefresh
        companydetails()
        showreport()
        currency()
        ' taxes() reloads dsInvoice.Taxes, bound as dsInvoice_Taxes, on load and on refresh.
        taxes()
        rptvInvoice.RefreshReport()
    End Sub

    ''' <summary>
    ''' Runs when the viewer prints. It executes rptDeliveryNotePrinted with the current house ID,
    ''' myuserid, empty name, ID type and ID number, and the event name INVOICE PRINTED, and reads
    ''' no rows back. A failure only shows a message, since e.Cancel is never set and the print goes
    ''' ahead.
    ''' </summary>
    Private Sub rptvInvoice_Print(ByVal sender As System.Object, ByVal e As Microsoft.Reporting.WinForms.ReportPrintEventArgs) Handles rptvInvoice.Print
        Using cmd As New MySqlCommand
            Try
                If mycon.connect Then
                    cmd.Connection = mycon._cn
                    cmd.CommandText = "rptDeliveryNotePrinted"
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("phouseid", _HseID)
                    cmd.Parameters.AddWithValue("puserid", myuserid)
                    cmd.Parameters.AddWithValue("pName", "")
                    cmd.Parameters.AddWithValue("pIDType", "")
                    cmd.Parameters.AddWithValue("pIDNumber", "")
                    cmd.Parameters.AddWithValue("pEventName", "INVOICE PRINTED")
                    ' ExecuteNonQuery runs only when connect succeeds; otherwise nothing is sent
                    ' and no message is shown.
                    cmd.ExecuteNonQuery()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        End Using
    End Sub
End Class
