' Lets the user pick clients from a list view and loads their pending bill-of-lading documentation
' rows into dsTracking.dtBOELevel for ReportViewer3. On load, the client list is filled from
' client.selectclient. The button runs fillMultiPendingDT and then refreshes the report, so the
' report shows the data just fetched. A select-all checkbox checks or unchecks every client in the
' list.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIDocumentationPendingBLs
    ''' <summary>
    ''' One command object is shared by both fill branches, so its parameters must be cleared after
    ''' each use or pClientID would be added twice.
    ''' </summary>
    Private _cm As New MySqlCommand
    Private clientID As Integer = 0
    Private dType As String

    Dim mycon As New conn


    Private Sub UTrackingIPendingBL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim lc As New loadsticombos
        Dim myclients As ArrayList
        ' Every field is an empty or zero value except the user built from ModMain.myuserid; this
        ' object serves only as the receiver for selectclient.
        Dim myclient As New client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "",
            New User(ModMain.myuserid, "", "", "", "", Nothing, "",
                True, True, True, True, True, True,
                False, False, False, False, False, False, False, False, False,
                False, False, False, False, False, False, False, False, False,
                True, True, False, True, True,
                False, False, False, False, False, False,
                False, False, False, False, False, False),
            "", 0D, False, "", "", Date.MinValue, 0D)
        With myclient
            myclients = .selectclient()
            lvListClients.SetObjects(myclients)
        End With
    End Sub
    Public Sub fillMultiPendingDT()
        ' With clients checked, the table is cleared once and then filled once per client, so rows
        ' accumulate: two checked clients give two Fill calls into the same table.
        If lvListClients.CheckedObjects.Count > 0 Then
            Try
                dsTracking.dtBOELevel.Clear()
                For Each ct As client In lvListClients.CheckedObjects
                    If mycon.connect = True Then
                        With _cm
                            .Connection = mycon._cn
                            .CommandText = "selectDocumentationPendingBLDetails"
                            .CommandType = CommandType.StoredProcedure
                            .Parameters.AddWithValue("pClientID", ct.clientid)
                        End With

                        MySqlDataAdapter1.SelectCommand = _cm
                        MySqlDataAdapter1.Fill(dsTracking.dtBOELevel)
                    End If
                    ' Clearing here lets the next iteration add a single fresh pClientID for its
                    ' client.
                    _cm.Parameters.Clear()
                Next

            Catch ex As Exception
                ' An exception ends the loop, so clients after the failing one are not loaded,
                ' though rows already filled stay in the table.
                MessageBox.Show(ex.Message)
            Finally
                _cm.Parameters.Clear()
                ' The Finally block closes the connection whether or not a Fill threw.
                If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
                _cm.Dispose()
            End Try
        Else
            Try
                dsTracking.dtBOELevel.Clear()


                If mycon.connect = True Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "selectDocumentationPendingBLDetails"
                        .CommandType = CommandType.StoredProcedure
                        ' With nothing checked, a single call is made with 0 as the client id.
                        .Parameters.AddWithValue("pClientID", 0)
                    End With

                    MySqlDataAdapter1.SelectCommand = _cm
                    MySqlDataAdapter1.Fill(dsTracking.dtBOELevel)
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                _cm.Parameters.Clear()
                If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
                _cm.Dispose()
            End Try
        End If

    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs)
    End Sub

    Private Sub lvClients_ItemChecked(sender As Object, e As ItemCheckedEventArgs)

    End Sub

    Private Sub btnSelectedPending_Click(sender As Object, e As EventArgs) Handles btnSelectedPending.Click

        fillMultiPendingDT()
        Me.ReportViewer3.RefreshReport()

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelectAll.CheckedChanged

        Try
            If chkSelectAll.Checked = True Then
                lvListClients.CheckAll()
            ElseIf chkSelectAll.Checked = False Then
                lvListClients.UncheckAll()
            End If


        Catch ex As Exception

        End Try

    End Sub
End Class
