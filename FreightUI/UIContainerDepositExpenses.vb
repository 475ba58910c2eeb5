' The form builds a container deposit report. Typing a container number enables the report button.
' Clicking it runs six loaders in a fixed order, and each loader fills one table of the form's
' dsFreight dataset through the single MySqlDataAdapter1. ReportViewer1 is then refreshed. Every
' loader uses the same pattern: call mycon.connect, give the adapter a new SelectCommand built on
' mycon._cn, fill, then close that connection and dispose the command in Finally.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIContainerDepositExpenses
    ''' <summary>
    ''' Every loader shares this one helper. Each loader closes its connection in Finally, so the
    ''' next loader must call connect again.
    ''' </summary>
    Dim mycon As New conn
    Private Sub UIContainerDepositExpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Sub Deposit()
        Dim mycom As New MySqlCommand
        Try
            ' The table is cleared before connecting, so a failed connect or query leaves no
            ' deposit from a previously entered container.
            dsFreight.dtContainerDeposit.Clear()
            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    ' The join picks deposits whose masterid matches the oceanmasterid of the
                    ' ocean master carrying the typed container number.
                    .CommandText = "select deposit from containerdeposits cd,oceanmasters om where om.oceanmasterid = cd.masterid and om.containernumber = @containernumber"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("@containernumber", Me.txtContainerNumber.Text)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(dsFreight.dtContainerDeposit)
            End If
        Catch ex As Exception
            ' Of all the loaders, only this one shows its error to the user.
            MessageBox.Show(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Clears dtCompanyDetails before filling, as currency, below, clears dtCurrency.
    ''' </summary>
    private sub companydetails()
        Dim mycom As New MySqlCommand
        Try
            
            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycom
            End If
            ' The clear and fill run after the If block, so they run even when connect returns
            ' False.
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    end sub
    Public Sub currency()
        Dim mycom As New MySqlCommand
        ' The table is cleared outside the Try, so an exception from Clear reaches the caller
        ' instead of being caught here.
        dsFreight.dtCurrency.Clear()
        Try
            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycom
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    Public Sub ContainerItems()
        Dim mycom As New MySqlCommand
        dsFreight.dtContainerDepositExp.Clear()
        Try
            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "selectContainerDepositExpenses"
                    .CommandType = CommandType.StoredProcedure
                    ' The typed container number is passed to the stored procedure as its
                    ' pcontainernumber parameter.
                    .Parameters.AddWithValue("pcontainernumber", Me.txtContainerNumber.Text)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(dsFreight.dtContainerDepositExp)
            End If
        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Does not clear dtContainerDepositExp, so its rows are appended to those ContainerItems
    ''' loaded. For example, 3 rows from ContainerItems plus 2 from this procedure leave 5 rows in
    ''' the table.
    ''' </summary>
    Public Sub ContainerItemsAgent()
        Dim mycom As New MySqlCommand
        Try
            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "selectContainerDepositExpensesAgent"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", Me.txtContainerNumber.Text)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtContainerDepositExp)
        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    Public Sub releasecharge()
        Dim mycom As New MySqlCommand
        ' The release charge table comes from the client expenses procedure, keyed by the same
        ' container number.
        dsFreight.dtReleaseCharges.Clear()
        Try
            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "selectclientexpensesbycontainer"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", Me.txtContainerNumber.Text)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtReleaseCharges)
        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' ContainerItems must run before ContainerItemsAgent, because only the first clears their
    ''' shared table. RefreshReport comes last so the viewer reads the fully loaded tables.
    ''' </summary>
    Private Sub myReport()
        Deposit()
        currency()
        companydetails()
        ContainerItems()
        ContainerItemsAgent()
        releasecharge()
        Me.ReportViewer1.RefreshReport()
     
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            ' Any exception escaping the loaders is discarded here, so the click produces no error
            ' message.
            myReport()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtContainerNumber_TextChanged(sender As Object, e As EventArgs) Handles txtContainerNumber.TextChanged
        ' Only an empty box disables the button; a box containing just spaces still enables it.
        If txtContainerNumber.Text.Length = 0 Then
            btnReport.Enabled = False
        Else
            btnReport.Enabled = True
        End If
    End Sub

End Class
