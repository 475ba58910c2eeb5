' Fills four tables of dsManagement from MySQL stored procedures and redraws four report viewers
' from them. Report runs on form load and whenever ReportViewer1 is refreshed, calling the four
' fill methods one after another and then refreshing each viewer. Each fill method clears its
' table, gives the shared MySqlDataAdapter1 a new stored-procedure command on mycon's connection,
' fills, and closes that connection, so each fill relies on its own SelectCommand assignment just
' before it.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIDelayedTerminalReleaseBLs
    Dim mycon As New conn
    Dim datefrom, dateto As Date
    Dim lb As New loadsticombos
    Dim qry As String = "DateCleared"

    Private Sub UIDelayedTerminalReleaseBLs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Report()
    End Sub
    Private Sub Report()
        ' The fills run first and in sequence because they share one adapter, and the viewers
        ' refresh only after all four tables hold data.
        fillDT()
        fillDutyPaidDT()
        fillManifestMatchedDT()
        fillAssessmentDT()
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer2.RefreshReport()
        Me.ReportViewer3.RefreshReport()
        Me.ReportViewer4.RefreshReport()
    End Sub
    Sub fillDT()
        Dim oledbAdapter As MySqlCommand = New MySqlCommand

        ' Cleared first because Fill adds rows to what the table already holds, so each rerun from
        ' the refresh handler would otherwise repeat rows.
        Me.dsManagement.dtTerminalReleaseDelay.Clear()
        Try

            ' When connect returns False, the command gets no connection and the adapter keeps
            ' whatever SelectCommand it last held, which the Fill below still uses.
            If mycon.connect = True Then
                With oledbAdapter
                    .Connection = mycon._cn
                    .CommandText = "SelectTerminalReleaseDelayBLs"
                    .CommandType = CommandType.StoredProcedure
                End With

                Me.MySqlDataAdapter1.SelectCommand = oledbAdapter

            End If
            ' Any exception from here is caught and ignored, leaving the table empty or partly
            ' filled for the report.
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtTerminalReleaseDelay)
        Catch ex As Exception

        Finally
            ' Connection is set only once connect succeeded, so this check skips closing when
            ' nothing was assigned.
            If oledbAdapter.Connection IsNot Nothing Then
                oledbAdapter.Connection.Close()
            End If
            oledbAdapter.Dispose()
        End Try

    End Sub
    Sub fillManifestMatchedDT()
        Dim oledbAdapter As MySqlCommand = New MySqlCommand

        ' Same clear, connect, fill and close sequence as fillDT, feeding the manifest-matched
        ' table.
        Me.dsManagement.dtMnifestMatchedNotReleased1.Clear()
        Try

            If mycon.connect = True Then
                With oledbAdapter
                    .Connection = mycon._cn
                    .CommandText = "SelectManifestMatchedItems"
                    .CommandType = CommandType.StoredProcedure
                End With

                Me.MySqlDataAdapter1.SelectCommand = oledbAdapter

            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtMnifestMatchedNotReleased1)
        Catch ex As Exception

        Finally
            If oledbAdapter.Connection IsNot Nothing Then
                oledbAdapter.Connection.Close()
            End If
            oledbAdapter.Dispose()
        End Try

    End Sub
    Sub fillAssessmentDT()
        Dim oledbAdapter As MySqlCommand = New MySqlCommand

        ' Same sequence, feeding the assessment-applied table.
        Me.dsManagement.dtAssessmentApplied.Clear()
        Try

            If mycon.connect = True Then
                With oledbAdapter
                    .Connection = mycon._cn
                    .CommandText = "SelectAssessmentAppliedItems"
                    .CommandType = CommandType.StoredProcedure
                End With

                Me.MySqlDataAdapter1.SelectCommand = oledbAdapter

            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtAssessmentApplied)
        Catch ex As Exception

        Finally
            If oledbAdapter.Connection IsNot Nothing Then
                oledbAdapter.Connection.Close()
            End If
            oledbAdapter.Dispose()
        End Try

    End Sub
    Sub fillDutyPaidDT()
        Dim oledbAdapter As MySqlCommand = New MySqlCommand

        ' Same sequence, feeding the duty-paid table.
        Me.dsManagement.dtDutyPaidNotReleased.Clear()
        Try

            If mycon.connect = True Then
                With oledbAdapter
                    .Connection = mycon._cn
                    .CommandText = "SelectDutyPaidNotReleased"
                    .CommandType = CommandType.StoredProcedure
                End With

                Me.MySqlDataAdapter1.SelectCommand = oledbAdapter

            End If
            Me.MySqlDataAdapter1.Fill(Me.dsManagement.dtDutyPaidNotReleased)
        Catch ex As Exception

        Finally
            If oledbAdapter.Connection IsNot Nothing Then
                oledbAdapter.Connection.Close()
            End If
            oledbAdapter.Dispose()
        End Try

    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' Reruns every fill, not only the one behind ReportViewer1, so all four viewers reload
        ' together.
        Report()
    End Sub
End Class
