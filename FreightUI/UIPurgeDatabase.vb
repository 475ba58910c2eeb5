' Lets the user purge stored records whose dates fall in a chosen range ending no later than three
' years before today. Two date pickers hold the range, and their CloseUp handlers keep each inside
' that limit and keep From no later than To. On the purge button, the handler checks the limit and
' that at least one category is ticked, then asks for confirmation. It then calls a Purging object
' once for each ticked category and reports each result separately.
Imports LansaVex
Public Class UIPurgeDatabase

    Private Sub UIPurgeDatabase_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call InitialDates()

    End Sub

    ''' <summary>
    ''' Both pickers start on the same day, the newest date the purge accepts, so the opening range
    ''' covers a single day.
    ''' </summary>
    Private Sub InitialDates()
        Dim initialDate As Date
        Dim initialto As Date
        initialDate = Now.Date.AddYears(-3)
        initialto = Now.Date.AddYears(-3)
        dtpFrom.Value = initialDate
        dtpTo.Value = initialto
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try

            If dtpFrom.Value > Now.Date.AddYears(-3) Then
                MsgBox("Only records over 3 years can be deleted", MsgBoxStyle.Information, "Purging Database")
                dtpFrom.Value = Now.Date.AddYears(-3)
                Exit Sub
            End If
            ' Pulls To forward so the range never ends before it starts.
            If dtpTo.Value < dtpFrom.Value Then

                dtpTo.Value = dtpFrom.Value

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            Dim defaultdate As Date
            defaultdate = Now.Date.AddYears(-3)
            If dtpTo.Value > defaultdate Then
                MsgBox("Only records over 3 years can be deleted", MsgBoxStyle.Information, "Purging Database")
                dtpTo.Value = Now.Date.AddYears(-3)
                Exit Sub
            End If
            ' Mirrors the From handler: here From is pushed back to meet To.
            If dtpTo.Value < dtpFrom.Value Then

                dtpFrom.Value = dtpTo.Value

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the checked purges in a fixed order (master, office expenses, credit payments), each
    ''' one independent of the others' outcome.
    ''' </summary>
    Private Sub btnPurge_Click(sender As Object, e As EventArgs) Handles btnPurge.Click

        ' Compares whole days, so any To date after the day three years ago is refused.
        If dtpTo.Value.Date > Now.Date.AddYears(-3) Then
            MsgBox("Cannot delete records less than 3 years", MsgBoxStyle.Information, "Cannot delete")
            Exit Sub
        End If

        Dim purge As New Purging()
        Dim fromdate As Date
        Dim toDate As Date

        fromdate = dtpFrom.Value.Date

        toDate = dtpTo.Value.Date

        ' This check comes before the wait cursor is set, so leaving early keeps the normal
        ' cursor.
        If chkbxCreditPayments.Checked = False And chkMaster.Checked = False And chkbxOfficeExpenses.Checked = False Then
            MsgBox("Please select data to purge", MsgBoxStyle.Information, "Purging")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor

        Try

            ' Answering No skips every purge without any further message.
            If MsgBox("Is this really necessary? This records will be lost and cannot be recoverd!", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then

                If chkMaster.Checked = True Then
                    'Purge master records and related tables 
                    If purge.purgemaster(fromdate, toDate) = 1 Then
                        MsgBox("Master deleted", MsgBoxStyle.Information, "Purged")
                    Else
                        MsgBox("Error", MsgBoxStyle.Information, "Purged")
                    End If
                End If


                If chkbxOfficeExpenses.Checked = True Then
                    If purge.purgeofficeexpenses(fromdate, toDate) <> 0 Then
                        MsgBox("Office expenses deleted", MsgBoxStyle.Information, "Purged")
                    Else
                        MsgBox("Error", MsgBoxStyle.Information, "Purged")
                    End If
                End If

                If chkbxCreditPayments.Checked = True Then
                    If purge.purgecreditpayments(fromdate, toDate) <> 0 Then
                        MsgBox("Client credit payments deleted", MsgBoxStyle.Information, "Purged")
                    Else
                        MsgBox("Error", MsgBoxStyle.Information, "Purged")
                    End If
                End If

            End If
        Catch ex As Exception
            ' An exception stops any purges not yet started; those already run are not reversed by
            ' this handler.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Purging")
        End Try
        ' Reached both after normal completion and after a caught exception, so the cursor is
        ' always restored.
        Cursor.Current = Cursors.Default
    End Sub
End Class
