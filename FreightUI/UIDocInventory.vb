' Shows a document inventory for one file number, entered in a text box, in a report viewer.
' Report is the single entry point: it writes a header row, loads the document rows, then
' refreshes the viewer. The refresh button, the checkbox, Enter in the text box and the viewer's
' own refresh event all call Report. The checkbox chooses which of two stored procedures loads the
' data.
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
Imports MySql.Data.MySqlClient

Public Class UIDocInventory

    ''' <summary>
    ''' Connection helper shared by both fill methods; each fill uses _cn only after connect
    ''' succeeds and closes it in Finally.
    ''' </summary>
    Dim mycon As New LansaVex.conn

    Private Sub UIDocInventory_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub


    Public Sub fillDT()
        Dim cmd As MySqlCommand = New MySqlCommand

        Try
            ' Clearing before connecting means a failed connect leaves the report empty rather
            ' than showing the previous file's rows.
            Me.DsFreight.dtFreightDoc.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectDocumentInventory"
                    .CommandType = CommandType.StoredProcedure
                    ' The file number is sent as a parameter value, not concatenated into the SQL.
                    .Parameters.AddWithValue("pFileNo", txtBoxFileNo.Text)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsFreight.dtFreightDoc)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub


    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub

    Private Sub Report()
        Try
            ' The header row is written before the data fill, so both are current when the viewer
            ' refreshes.
            BoxFileNo()
            If chkbxNotReleased.Checked Then
                fillDTNotReleased()
            Else
                fillDT()
            End If
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub BoxFileNo()
        Dim c As System.Data.DataColumn
        Dim r As System.Data.DataRow
        Try
            ' The header table holds exactly one row: it is cleared, then one row is added.
            Me.DsFreight.dtUser.Clear()
            c = Me.DsFreight.Tables("dtUser").Columns(0)
            r = Me.DsFreight.Tables("dtUser").NewRow

            If chkbxNotReleased.Checked = True Then
                ' For example, "F12" becomes "F12  - ( DOCS NOT RELEASED )".
                r("username") = txtBoxFileNo.Text + "  " + "- ( DOCS NOT RELEASED )"
            Else
                r("username") = txtBoxFileNo.Text
            End If

            Me.DsFreight.dtUser.Rows.Add(r)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub chkbxNotReleased_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxNotReleased.CheckedChanged
        Report()
    End Sub

    Public Sub fillDTNotReleased()
        Dim cmd As MySqlCommand = New MySqlCommand

        Try
            Me.DsFreight.dtFreightDoc.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    ' Identical to fillDT apart from the procedure name.
                    .CommandText = "selectDocumentInventoryNotReleased"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pFileNo", txtBoxFileNo.Text)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.DsFreight.dtFreightDoc)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    Private Sub txtBoxFileNo_KeyUp(sender As Object, e As KeyEventArgs) Handles txtBoxFileNo.KeyUp
        ' Only Enter triggers a reload, so typing does not query on every keystroke.
        If e.KeyCode = Keys.Enter Then
            Report()
        End If
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Report()
    End Sub
End Class
