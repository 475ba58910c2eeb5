' Windows form that prints an undertaking letter for a bill of lading. On load it calls
' UpdateUndertakingReference, then reads back and shows the first reference, and fills the
' employee and warehouse combo boxes. Refresh records the typed warehouse number, then report()
' fills several dataset tables through the one shared MySqlDataAdapter1 and redraws ReportViewer2.
' Each query method opens the shared connection and closes it in Finally. On closing, the
' reference in the text box is passed back to UpdateUndertakingReference.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIUndertakingLetter

    Dim mycon As New conn
    Dim hseid As Integer
    Dim vBL As String
    ''' <summary>
    ''' Name passed to selectemployeetitle; report() must set it before calling sysUser, or the
    ''' previous signer's title is used.
    ''' </summary>
    Dim Signed As String = ""

    Sub New()

        InitializeComponent()
    End Sub

    Sub New(BL As String)

        InitializeComponent()

        ' btnRefresh_Click overwrites this with the text box value, so the passed value only lasts
        ' until the first refresh.
        vBL = BL
    End Sub

    Private Sub UIUndertakingLetter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim udr As New package
        ' The update runs before the select, so the reference shown is the one read after the
        ' update.
        udr.UpdateUndertakingReference()
        Dim references = udr.selectUndertakingReference

        txtReference.Text = references.Item(0)

        Dim lsti As New loadsticombos
        lsti.loademployees(cboEmployees)
        lsti.loadWareNumbers(cboWareHouseNo)
    End Sub
    ''' <summary>
    ''' Fills dtUndertaking for vBL. If connect fails, the table keeps its old rows because Clear is
    ''' never reached.
    ''' </summary>
    Private Sub UndertakingLetter()
        Dim mycomd As New MySqlCommand

        Try
            If mycon.connect Then

                With mycomd
                    .Connection = mycon._cn
                    .CommandText = "selectUndertakingLetter"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pbillofLading", vBL)
                End With

                MySqlDataAdapter1.SelectCommand = mycomd

                dsReports.dtUndertaking.Clear()
                MySqlDataAdapter1.Fill(dsReports.dtUndertaking)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Connection is only assigned inside the If, so when connect returned False there is
            ' nothing to close here.
            If mycomd.Connection IsNot Nothing Then mycomd.Connection.Close()
            mycomd.Dispose()
        End Try
    End Sub

    Private Sub sysUser()
        Dim mycomd As New MySqlCommand

        Try
            If mycon.connect Then

                With mycomd
                    .Connection = mycon._cn
                    .CommandText = "selectemployeetitle"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pname", Signed)
                End With

                MySqlDataAdapter1.SelectCommand = mycomd

                dsReports.dtLetterUser.Clear()
                MySqlDataAdapter1.Fill(dsReports.dtLetterUser)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If mycomd.Connection IsNot Nothing Then mycomd.Connection.Close()
            mycomd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim mycomd As New MySqlCommand

        Try
            If mycon.connect Then

                With mycomd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = mycomd

                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycomd.Connection IsNot Nothing Then mycomd.Connection.Close()
            mycomd.Dispose()
        End Try
    End Sub


    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' vBL is set before the empty check, so an empty box still clears vBL, though no report is
        ' built.
        vBL = txtBillofLading.Text
        Try
            If txtBillofLading.Text = "" Then
                Exit Sub
            Else
                Dim wh As New warehouse
                ' Upper-cased the same way as in WarehouseNumber, so the stored and printed values
                ' match.
                wh.addwarehouseNumber(cboWareHouseNo.Text.ToUpper)
            End If

            report()

            Dim ud As New loadsticombos
            ' Reloads the combo so a newly added warehouse number shows in the list.
            ud.loadWareNumbers(cboWareHouseNo)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    Sub Dates()
        Try
            Dim dtCol As DataColumn = dsOtherExpenses.Tables("dtDates").Columns(0)
            Dim dtRow As DataRow = dsOtherExpenses.Tables("dtDates").NewRow

            ' Clearing before Add keeps a single date row. Any error here is silently ignored.
            dsOtherExpenses.dtDates.Clear()
            dtRow("datefrom") = dtpDate.Value.Date
            dsOtherExpenses.dtDates.Rows.Add(dtRow)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    Sub Reference()
        Try
            Dim dtCol As DataColumn = dsReports.Tables("dtReference").Columns(0)
            Dim dtRow As DataRow = dsReports.Tables("dtReference").NewRow

            dsReports.dtReference.Clear()
            dtRow("Reference") = txtReference.Text
            dsReports.dtReference.Rows.Add(dtRow)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    Sub WarehouseNumber()
        Try
            dsReports.dtWarehouse.Clear()
            Dim dtCol As DataColumn = dsReports.Tables("dtWarehouse").Columns(0)
            Dim dtRow As DataRow = dsReports.Tables("dtWarehouse").NewRow

            ' Clear before Add leaves exactly one warehouse row for the report.
            dsReports.dtWarehouse.Clear()
            dtRow("warehousenumber") = cboWareHouseNo.Text.ToUpper
            dsReports.dtWarehouse.Rows.Add(dtRow)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub txtBillofLading_TextChanged(sender As Object, e As EventArgs) Handles txtBillofLading.TextChanged
        Try
            ' Refresh is only usable while a bill of lading is typed.
            If txtBillofLading.Text.Length > 0 Then btnRefresh.Enabled = True Else btnRefresh.Enabled = False

        Catch ex As Exception

        End Try
    End Sub
    Private Sub report()
        companydetails()
        Dates()
        UndertakingLetter()

        ' With no employee chosen the logged-in user signs. For example, an empty combo gives
        ' Signed = myUserFullName.
        If cboEmployees.Text = "" Then
            Signed = myUserFullName
        Else
            Signed = cboEmployees.Text
        End If

        sysUser()
        Reference()
        WarehouseNumber()
        ' Runs last, once every table the report reads has been filled.
        ReportViewer2.RefreshReport()
    End Sub

    Private Sub UIUndertakingLetter_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim udr As New package
        ' Passes back the text box value, which the user may have edited, rather than the value
        ' loaded at start.
        udr.UpdateUndertakingReference(txtReference.Text)
    End Sub
End Class
