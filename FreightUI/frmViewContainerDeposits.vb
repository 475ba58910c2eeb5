' Lists container deposits in lvDeposits and deletes the deposit of a chosen ocean master. Loading
' adds one row per deposit, showing container number, forwarding agent name, amount, date paid and
' ocean master id, and keeps the deposit object in the row's Tag. Clicking a row stores its master
' id in _masterid, which btnDelete_Click uses to build the OceanMaster passed to deletedeposit.
' The list is refilled on success.
Imports LansaVex.generalBusiness
Imports System.Drawing.Printing
Public Class frmViewContainerDeposits
    ''' <summary>
    ''' This is zero until a row is clicked, and it keeps the last clicked row's id after a refill.
    ''' </summary>
    Private _masterid As Integer

    Private Sub frmViewContainerDeposits_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call fill_Listview()
    End Sub


    Private Sub fill_Listview()
        Dim i As Integer = 0
        Try

            Dim lb As New LansaVex.containerdeposit(0, 0, Nothing, Nothing, Nothing)
            ' The list is cleared before fetching, so a refill after a delete does not duplicate
            ' rows.
            Me.lvDeposits.Items.Clear()
            Dim lst As Collections.ArrayList = lb.selectcontainerdeposit
            ' selectcontainerdeposit has already shown its error when it returns Nothing.
            If lst Is Nothing Then Exit Sub
            For Each cd As LansaVex.containerdeposit In lst
                Dim item As ListViewItem = New ListViewItem(cd.master.containernumber)

                With item.SubItems
                    .Add(cd.master.forwardingagent.name)
                    .Add(CStr(cd.amountpaid))
                    .Add(CStr(cd.datepaid))
                    .Add(CStr(cd.master.oceanmasterid))
                End With
                item.Tag = cd
                lvDeposits.Items.Add(item)

            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub lvDeposits_Click(sender As System.Object, e As System.EventArgs) Handles lvDeposits.Click
        Try
            Dim mstr As ListViewItem
            mstr = lvDeposits.SelectedItems(0)

            ' Index 4 is the fifth cell, the ocean master id added last in fill_Listview. With
            ' nothing selected, SelectedItems(0) throws, so _masterid keeps its previous value.
            _masterid = CInt(mstr.SubItems(4).Text)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs)
        Try

            Dim omaster As New LansaVex.OceanMaster(_masterid, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", Nothing, Nothing, Nothing, False, Nothing, Nothing, False, Nothing, Nothing, Nothing, False, Nothing, "", 7)
            Dim cd As New LansaVex.containerdeposit(0, 0, Nothing, Nothing, Nothing)
            cd.master = omaster

            If cd.deletedeposit = True Then
                MsgBox("Deleted", MsgBoxStyle.Information)
                Call fill_Listview()
            Else
                MsgBox("Error", MsgBoxStyle.Critical, "Error")
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
