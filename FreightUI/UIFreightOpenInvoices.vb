Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Lists unpaid clearing or freight invoices under the company's details.
''' </summary>
Public Class UIFreightOpenInvoices

    Dim mycon As New LansaVex.conn
    Dim datefrom As Date
    Dim dateto As Date

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Sub New(fromdate As Date, todate As Date)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        datefrom = fromdate.Date
        ' Only the day part is kept and any time of day is dropped.
        dateto = todate.Date
    End Sub

    Private Sub UIOpenInvoices_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        report()

    End Sub

    Sub fillDT()
        Dim cmd As New MySqlCommand

        Try

            dsInvoice.dtOpenInvoices.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    'set the command text (stored procedure name or SQL statement)
                    .CommandText = "selectOpenInvoices"
                    'set the command type
                    .CommandType = CommandType.StoredProcedure
                End With
                ' The one adapter serves every query, so its SelectCommand is replaced before each
                ' Fill.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtOpenInvoices)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is set only when connect succeeded, so this check skips the close when it
            ' failed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills the same dtOpenInvoices table as fillDT, so one report layout serves both kinds of
    ''' work.
    ''' </summary>
    Sub fillDTFreight()
        Dim cmd As New MySqlCommand

        Try

            ' Clearing first keeps only freight rows, none left from a clearing load.
            dsInvoice.dtOpenInvoices.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    'set the command text (stored procedure name or SQL statement)
                    .CommandText = "selectOpenInvoicesFreight"
                    'set the command type
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsInvoice.dtOpenInvoices)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    Sub currency()

        Dim cmd As New MySqlCommand

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    'set the command text (stored procedure name or SQL statement)
                    .CommandText = "select currencyname from currency"
                    'set the command type
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    Private Sub companydetails()
        Dim cmd As New MySqlCommand

        Try
            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    'set the command text (stored procedure name or SQL statement)
                    .CommandText = "select * from companydetails"
                    'set the command type
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            'close connection
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub report()
        dsInvoice.dtOpenInvoices.Clear()
        dsInvoice.dtDates.Clear()
        companydetails()
        ' rbClearing starts checked, so the first load shows clearing invoices.
        If rbClearing.Checked = True Then
            fillDT()
        Else
            fillDTFreight()
        End If


        ' Runs after the fills so the viewer renders the reloaded tables.
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' A refresh from the viewer reads the database again instead of re-rendering the old rows.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when rbFreight is checked and when it is unchecked, so switching either
    ''' way reloads once and rbClearing needs no handler of its own.
    ''' </summary>
    Private Sub rbFreight_CheckedChanged(sender As Object, e As EventArgs) Handles rbFreight.CheckedChanged
        report()
    End Sub
End Class
