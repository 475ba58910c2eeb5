' Runs a bill-of-lading summary report. A bill number reaches txtBL by constructor, typing, or the
' selection dialog; btnOK_Click saves it in bol, resolves the house id into ohid, and calls
' report(). report() fills company details, the bill summary, tracking and, for some user groups,
' invoice amounts into the report's datasets, then refreshes the viewer. Every fill method shares
' one command object and one connection, so calls run one after another.
Imports MySql.Data.MySqlClient
Public Class UIBLSummary

    ''' <summary>
    ''' Bill confirmed by OK; fillDT and fillInvoiceDT pass it as their procedure parameter.
    ''' </summary>
    Private bol As String
    ''' <summary>
    ''' Shared by every fill method, each of which sets connection, text and type before use.
    ''' </summary>
    Private _cm As New MySqlCommand
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal bl As String)
        InitializeComponent()
        txtBL.Text = bl
        ' OK reads the bill from txtBL, looks up its house id and runs the report.
        btnOK_Click(btnOK, EventArgs.Empty)
    End Sub

    Private Sub UIBLSummary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReportViewer1.RefreshReport()
    End Sub
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Takes no parameters, so its Finally block has nothing to clear.
    ''' </summary>
    Private Sub companydetails()
        Try
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = _cm
                ' Fill appends rows, so clearing first stops repeated reports from stacking
                ' duplicate company rows.
                Me.dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' House id looked up from bol in btnOK_Click; only fillTrackingDT uses it.
    ''' </summary>
    Private ohid As Integer
    Public Sub fillDT()
        Try
            ' Cleared before connecting, so a failed connection shows an empty summary rather than
            ' a previous bill's.
            Me.dsFreight.dtBLJobSummary.Clear()
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading", bol)
                End With

                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummary)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Because _cm is reused, leaving pBillofLading here would send it along with the next
            ' procedure's parameter.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Sub
    Public Sub fillTrackingDT()
        Try
            ' Tracking is keyed by the house id rather than the bill text.
            Me.DsTracking.BLTracking.Clear()
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectnorrarixtracking"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pnorrarixid", ohid)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(Me.DsTracking.BLTracking)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Public Sub fillInvoiceDT()
        Try
            Me.dsFreight.dtBLInvoice.Clear()
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "rptBLInvoicesAmount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pHseBL", bol)
                End With

                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(Me.dsFreight.dtBLInvoice)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Private Sub report()
        companydetails()
        fillDT()
        fillTrackingDT()
        Try
            ' Only these four groups load invoice amounts; for anyone else dtBLInvoice is neither
            ' cleared nor refilled here.
            If UserGroup = "Accounts" Or UserGroup = "Accounting" Or UserGroup = "Boss" Or UserGroup = "Super User" Then
                fillInvoiceDT()
            End If


        Catch ex As Exception

        End Try
        ' Refreshing after all fills lets the viewer render the newly loaded tables.
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim mobl As New LansaVex.norrarix
        bol = txtBL.Text
        ' Tracking needs the house id, so it must be resolved before report() runs.
        ohid = mobl.selecthouseid(bol)
        report()
    End Sub

    Private Sub txtBOL_KeyUp(sender As Object, e As KeyEventArgs) Handles txtBL.KeyUp
        Try
            ' Searching starts at the fifth character typed.
            If txtBL.Text.Length > 4 Then
                Dim mybl As New LansaVex.norrarix
                Dim ar As ArrayList = mybl.searchnorrarixBoL(txtBL.Text)

                ' Only a single match auto-completes: the text becomes that bill's full number and
                ' OK is clicked; zero or several matches leave the text as typed.
                If ar.Count = 1 Then
                    Cursor.Current = Cursors.WaitCursor
                    For Each mybl1 As LansaVex.norrarix In ar

                        txtBL.Text = mybl1.billoflading
                        btnOK.PerformClick()
                    Next
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click
        Try

            UICurrentShipment.ShowDialog()
            ' The dialog returns its choice through NewBillofLading; empty means nothing chosen,
            ' and resetting it keeps a later dialog from reusing this pick.
            If NewBillofLading = "" Then Exit Sub
            txtBL.Text = NewBillofLading
            NewBillofLading = ""


            If txtBL.Text.Length > 0 Then
                Dim hl As New LansaVex.norrarix
                hl = hl.selectHouseByHseLading(txtBL.Text)
                btnOK.PerformClick()
            End If

        Catch ex As Exception

        End Try

    End Sub
End Class
