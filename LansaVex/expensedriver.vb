' Reads and writes driver expense records in MySQL, mostly through stored procedures, with the
' instance itself carrying the values. Each method calls connect(), builds a MySqlCommand on _cn,
' binds fields of the current instance as parameters, runs the command, and closes the connection
' in its Finally block. Read methods wrap each row in a new expensedriver that holds only one or
' two columns, and return those objects in an ArrayList. Any exception is shown in a message box,
' and the method then returns Nothing, which is False for the Boolean methods. The constructor
' never sets user, and several methods also read client or destination, so callers must assign
' those before such calls.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Instances can go through .NET binary serialization; this also needs the destination, client and
''' User objects they reference to be serializable.
''' </summary>
<Serializable()> _
Public Class expensedriver

    Public Property expensedriverId As Integer
    Public Property destination As destination
    Public Property CarNumber As String
    Public Property client As client
    Public Property totalamountpaid As String
    Public Property user As User
    Public Property expensedriverdate As Date
    Public Property Driver As String

    ''' <summary>
    ''' Every argument is optional, so New expensedriver gives id 0, empty strings, Nothing
    ''' references and the default Date. The default #12:00:00 AM# is midnight of January 1 of year
    ''' 1.
    ''' </summary>
    Public Sub New(Optional ByVal pexpensedriverId As Integer = 0, Optional ByVal pclient As client = Nothing, Optional ByVal pCarNumber As String = "", Optional ByVal pdestination As destination = Nothing, Optional ByVal pDriver As String = "", Optional ByVal pexpensedriverdate As Date = #12:00:00 AM#, Optional ByVal ptotalamountpaid As String = "", Optional ByVal pamountdue As String = "")
        expensedriverId = pexpensedriverId
        CarNumber = pCarNumber
        destination = pdestination
        Driver = pDriver
        expensedriverdate = pexpensedriverdate
        totalamountpaid = ptotalamountpaid
        client = pclient
    End Sub
    ''' <summary>
    ''' Inserts a record through addexpensedriver1 and returns a new instance that holds only the id
    ''' the procedure generated. It returns Nothing on an error or when connect() returns False.
    ''' </summary>
    Public Function addexpensedriver() As expensedriver


        Dim cmd As New MySqlCommand
        Dim tinfo As TextInfo
        Dim cinfo As New CultureInfo("en-US", False)
        tinfo = cinfo.TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addexpensedriver1"

                    .Parameters.AddWithValue("pexpensedriverdate", expensedriverdate)

                    .Parameters.AddWithValue("pamount", CarNumber)
                    ' user and client must already be assigned. If either is Nothing, a
                    ' NullReferenceException is caught here, shown, and Nothing is returned.
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pclientid", client.clientid)

                    ' The output parameter must be registered before ExecuteNonQuery so the
                    ' procedure can fill it. Its Value is read only after the call.
                    .Parameters.Add("pexpensedriverId", MySqlDbType.Int32)
                    .Parameters("pexpensedriverId").Direction = ParameterDirection.Output

                    .ExecuteNonQuery()

                    ' The output value comes back as an Object and is converted implicitly to the
                    ' Integer id argument.
                    Dim expensedriver As New expensedriver(.Parameters("pexpensedriverId").Value, Nothing, "", Nothing, "", #12:00:00 AM#)
                    Return expensedriver


                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Finally runs even after the Return inside Try. If connect() returned False,
            ' Connection was never set, so this check skips the Close.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Splits the search text into words and returns rows where any word appears in any of
    ''' the three columns.
    ''' </summary>
    Public Function searchexpensedriver(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn


                    ' cond separates word groups and cond2 separates columns within one group.
                    ' Both start empty so that the first group and the first column get no leading
                    ' operator.
                    Dim cond As String = "" 'stores the or or and condition
                    Dim cond2 As String = "" 'stores the or or and condition
                    Dim sqlstring As String = "" 'extended sql string
                    Dim column() As String = {"expensedriver", "expensedriverdestination.destinationid", "expensedriverfax"}
                    ' Extra spaces are dropped; only an empty search string produces an empty
                    ' word. It binds as "%%", which matches every row whose column is not null.
                    Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordIndex As Integer = 0
                    ' Example: the input "ab cd" builds "select * from debitDriver where
                    ' ((expensedriver like @word0 or expensedriverdestination.destinationid like
                    ' @word0 or expensedriverfax like @word0) or (expensedriver like @word1 or
                    ' ...))". @word0 is bound to "%ab%" and @word1 to "%cd%".
                    For Each word As String In words
                        sqlstring &= cond
                        cond2 = ""
                        For Each column1 As String In column
                            sqlstring &= cond2 & column1 & " like @word" & wordIndex
                            cond2 = " or "
                        Next
                        ' Each word goes to MySQL as its own parameter. Only column names and
                        ' placeholder names are concatenated into the SQL text.
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & word & "%")
                        wordIndex += 1
                        cond = ") or ("
                    Next
                    sqlstring = "select * from debitDriver where ((" & sqlstring & "))"

                    .CommandText = sqlstring
                    .CommandType = CommandType.Text
                    Dim arlist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    While dr.Read
                        ' Only the id and the car number are taken from each row.
                        Dim invoce As New expensedriver(dr("expensedriverId"), Nothing, dr("CarNumber"))
                        arlist.Add(invoce)
                    End While
                    dr.Close()
                    Return arlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the totalInvoices procedure and returns one instance per row. The houseinvoices column
    ''' goes into the id and the CarNumber column into CarNumber.
    ''' </summary>
    Public Function totalinvoice() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "totalInvoices"

                    dr = .ExecuteReader()
                    Dim arlist As New ArrayList
                    While dr.Read
                        ' Null columns become 0 here.
                        Dim expensedriver As New expensedriver(IIf(dr("houseinvoices") Is DBNull.Value, 0, dr("houseinvoices")), Nothing, IIf(dr("CarNumber") Is DBNull.Value, 0, dr("CarNumber")), Nothing, "", #12:00:00 AM#)
                        arlist.Add(expensedriver)
                    End While
                    dr.Close()

                    Return arlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Lists the open records for client.clientid, so client must be set. The invoiceId column
    ''' becomes the id of each returned instance.
    ''' </summary>
    Public Function selectopenexpensedriver() As ArrayList

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopendebitDriver"
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    dr = .ExecuteReader()
                    Dim arlist As New ArrayList
                    While dr.Read
                        Dim expensedriver As New expensedriver(dr("invoiceId"), Nothing, dr("CarNumber"), Nothing, "", #12:00:00 AM#)
                        arlist.Add(expensedriver)
                    End While
                    dr.Close()

                    Return arlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Returns one empty expensedriver per row that checkinvoice_exist yields for client.clientid
    ''' and destination.destinationID. Callers can only use the Count: 0 means no matching row.
    ''' </summary>
    Public Function checkinvoice_exist() As ArrayList

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkinvoice_exist"
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    .Parameters.AddWithValue("phseid", destination.destinationID)
                    dr = .ExecuteReader()
                    Dim arlist As New ArrayList
                    While dr.Read
                        Dim expensedriver As New expensedriver
                        arlist.Add(expensedriver)
                    End While
                    dr.Close()

                    Return arlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Runs selectpackageexpensedriver with no parameters. Each row's amount column is placed into
    ''' the CarNumber slot of the new instance.
    ''' </summary>
    Public Function selectpackageexpensedriver() As ArrayList

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageexpensedriver"

                    dr = .ExecuteReader()
                    Dim arlist As New ArrayList
                    While dr.Read
                        Dim expensedriver As New expensedriver(dr("expensedriverId"), Nothing, dr("amount"))
                        arlist.Add(expensedriver)
                    End While
                    dr.Close()

                    Return arlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Saves the id, date, Driver, CarNumber and user id through editexpensedriver1, so user must
    ''' be set. It returns True once the procedure runs; each Return Nothing yields False because
    ''' the function is Boolean.
    ''' </summary>
    Public Function editexpensedriver() As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editexpensedriver1"
                    .Parameters.AddWithValue("pexpensedriverId", expensedriverId)
                    .Parameters.AddWithValue("pexpensedriverdate", expensedriverdate)
                    .Parameters.AddWithValue("pDriver", Driver)

                    .Parameters.AddWithValue("pCarNumber", CarNumber)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates only Driver and CarNumber for the record whose id is sent as pinvoiceid. No user,
    ''' client or destination is needed.
    ''' </summary>
    Public Function Updateexpensedriver() As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Updateexpensedriver"
                    .Parameters.AddWithValue("pinvoiceid", expensedriverId)
                    .Parameters.AddWithValue("pDriver", Driver)

                    .Parameters.AddWithValue("pCarNumber", CarNumber)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function



    ''' <summary>
    ''' Overload of editexpensedriver that also sends a currency id and rate to
    ''' editexpensedriverCurrency. curRate is passed on as the String given, with no numeric
    ''' parsing.
    ''' </summary>
    Public Function editexpensedriver(ByVal curID As Integer, ByVal curRate As String) As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editexpensedriverCurrency"
                    .Parameters.AddWithValue("pexpensedriverId", expensedriverId)
                    .Parameters.AddWithValue("pexpensedriverdate", expensedriverdate)
                    .Parameters.AddWithValue("pDriver", Driver)

                    .Parameters.AddWithValue("pCarNumber", CarNumber)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pCurrencyid", curID)
                    .Parameters.AddWithValue("pcurrencyRate", curRate)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends the current id and the supp flag to addsupplementaryinvoice. The result is True on
    ''' success and False on an error or when there is no connection.
    ''' </summary>
    Public Function addSupplementaryinvoice(ByVal supp As Boolean) As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryinvoice"
                    .Parameters.AddWithValue("pinvoiceid1", expensedriverId)
                    .Parameters.AddWithValue("psupplementary", supp)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Links this record to destination.destinationID, which is sent as pinvoiceid, so destination
    ''' must be assigned first.
    ''' </summary>
    Public Function addexpensedriverInvoice() As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addexpensedriverInvoice"
                    .Parameters.AddWithValue("pinvoiceid", destination.destinationID)
                    .Parameters.AddWithValue("pexpensedriverId", expensedriverId)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns instances carrying only the expensedriverId of each row matched by the bill of
    ''' lading.
    ''' </summary>
    Public Function selectexpensedriverbybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdebitDriverbyBillofLading"
                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)
                    Dim arlist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    While dr.Read
                        Dim HS As New expensedriver(dr("expensedriverId"), Nothing, "", Nothing, "", #12:00:00 AM#)
                        arlist.Add(HS)
                    End While
                    dr.Close()
                    Return arlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The parameter order differs from the procedure's: sid is bound to pclientid and ohid to
    ''' pdestinationid. invtype is passed as a single Char.
    ''' </summary>
    Public Function selectexpensedriver(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectexpensedriver"

                    .Parameters.AddWithValue("pdestinationid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    Dim arlist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    While dr.Read
                        ' The amount column is stored in the CarNumber slot; all other fields keep
                        ' their defaults.
                        Dim HS As New expensedriver(dr("expensedriverId"), Nothing, dr("amount"), Nothing, "", #12:00:00 AM#)
                        arlist.Add(HS)
                    End While
                    dr.Close()
                    Return arlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a flat list holding five values per row, always in the order currency, symbol, rate,
    ''' invoice number, date. Row r, field k is at index r*5+k. Example: with two rows the list has
    ''' 10 items, and the second row's rate is at index 1*5+2 = 7.
    ''' </summary>
    Public Function expensedriverCurrency() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "expensedriverCurrency"
                    .Parameters.AddWithValue("pinvoiceid", expensedriverId)
                    Dim arlist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    While dr.Read
                        ' The values are added as raw Objects, so a null column is stored as
                        ' DBNull.Value rather than Nothing.
                        arlist.Add(dr("freightcurrency"))
                        arlist.Add(dr("currencysymbol"))
                        arlist.Add(dr("currencyrate"))
                        arlist.Add(dr("invoicenumber"))
                        arlist.Add(dr("expensedriverdate"))

                    End While
                    dr.Close()
                    Return arlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Calls deleteinvoicecurrency for the current id. It returns 1 when the procedure runs, and 0
    ''' after an error or when connect() returns False.
    ''' </summary>
    Public Function deleteexpensedriver() As Integer

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinvoicecurrency"
                    .Parameters.AddWithValue("pinvoiceid", expensedriverId)

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' Unlike the other methods, the error box here uses the Exclamation style with an
            ' empty title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

End Class
