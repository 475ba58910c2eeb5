' Loads the current user's SMS messages into dsReports.dtSMS and shows them in ReportViewer1. The
' form's Load event and the viewer's refresh event both run the same steps: showreport calls
' fillDT, which fills the table from a stored procedure, and then the viewer is redrawn.
Imports System.ComponentModel
Imports MySql.Data.MySqlClient

Public Class UISMSReport
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Dim mycon As New LansaVex.conn
    Dim _invoiceid As Integer = 0
    Dim _clientid As Integer
    Dim _houseid As Integer
    Private Sub UIInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        showreport()

        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub showreport()
        fillDT(_invoiceid)
    End Sub
    Sub fillDT(_invoiceid As Integer)
        Dim cmd As New MySqlCommand
        ' Clearing first stops rows from an earlier load staying next to the new ones, since Fill
        ' adds to the rows already in the table.
        dsReports.dtSMS.Clear()
        Try
            ' If connect returns False, nothing is queried and the table stays empty.
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectSMSMessages"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pUserID", ModMain.myuserid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtSMS)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        Finally
            ' This runs whether the fill worked or failed; Connection is still Nothing when
            ' connect returned False.
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()


        End Try
    End Sub

    ''' <summary>
    ''' Reloads the data before the viewer redraws, so a refresh shows the current messages.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        showreport()

        Me.ReportViewer1.RefreshReport()
    End Sub


End Class
