' Runs SelectAccountsReceivableAccount for one currency id and turns each row into an accountItem
' that carries its parent account, built from the same row. A failure shows a message box and
' gives Nothing. Every path closes the connection and disposes the command.
Imports MySql.Data.MySqlClient

' Account lists that FreightUI's forms call.
Partial Public Class account

    ''' <summary>
    ''' The accounts receivable items of the given currency, read like SelectAccountsPayableAccount.
    ''' </summary>
    Public Function SelectAccountsReceivable(ByVal curId As Integer) As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectAccountsReceivableAccount"
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()
                        ' The nested account receives only its category id; the category name is
                        ' left empty.
                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), "")))
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Connection is set only after connect() succeeds, so when connecting fails it is
            ' still Nothing and Close is skipped.
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached only when connect() fails or an exception was caught.
        Return Nothing
    End Function

End Class
