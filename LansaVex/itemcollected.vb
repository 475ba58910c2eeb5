''' <summary>
''' Holds one collection record (the item, quantity, composition, last collection date and ordering
''' employee) and reads and writes it through MySQL stored procedures and a few plain queries. Every
''' data method gets its connection from connect(), binds it to a fresh command and closes that
''' connection in Finally, so each call stands alone. Most writes key on item.Itemid and
''' collectedID, so those must be set first. Reads return DataTables, ArrayLists of partly filled
''' item or itemcollected objects, or a trackingidf. Some methods show errors in a message box,
''' while others swallow them and return Nothing or False.
''' </summary>
<Serializable()>
Public Class itemcollected
    Private _collectedID As Integer
    Private _item As item
    Private _qtycollected As Integer
    Private _composition As String
    Private _lastDateCollected As Date
    Private _collectionOrderedBy As employee
    ''' <summary>
    ''' NonSerialized keeps this field out of the serialized state; CreateItemAdapter stores its
    ''' insert, select and update commands here.
    ''' </summary>
    <NonSerialized()>
    Public adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
    Public Property collectedID As Integer
        Get
            Return _collectedID
        End Get
        Set(ByVal value As Integer)
            _collectedID = value
        End Set
    End Property
    Public Property Qtycollected As Integer
        Get
            Return _qtycollected
        End Get
        Set(ByVal value As Integer)
            _qtycollected = value
        End Set
    End Property


    Public Property Composition As String
        Get
            Return _composition
        End Get
        Set(ByVal value As String)
            _composition = value
        End Set
    End Property
    Public Property item As item
        Get
            Return _item
        End Get
        Set(ByVal value As item)
            _item = value
        End Set
    End Property
    Public Property LastDateCollected As Date
        Get
            Return _lastDateCollected
        End Get
        Set(ByVal value As Date)
            _lastDateCollected = value
        End Set
    End Property
    Public Property CollectionOrderedBy As employee
        Get
            Return _collectionOrderedBy
        End Get
        Set(ByVal value As employee)
            _collectionOrderedBy = value
        End Set
    End Property
    ''' <summary>
    ''' Composition is not a parameter and stays Nothing. The default date literal gives midnight of
    ''' the minimum date. Each value goes through its property, which only stores it.
    ''' </summary>
    Sub New(Optional ByVal pcollectedID As Integer = 0,
            Optional ByVal pitem As item = Nothing,
           Optional ByVal pqtycollected As Integer = 0,
           Optional pLastDateCollected As Date = #12:00:00 AM#,
           Optional pOrderedBy As employee = Nothing)

        collectedID = pcollectedID
        item = pitem
        Qtycollected = pqtycollected
        LastDateCollected = pLastDateCollected
        CollectionOrderedBy = pOrderedBy

    End Sub


    ''' <summary>
    ''' Runs additemcollected with only the item id. item must be set; otherwise the
    ''' NullReferenceException is caught and shown, and False is returned.
    ''' </summary>
    Function additem() As Boolean
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim ti As System.Globalization.TextInfo
        Dim culture As System.Globalization.CultureInfo

        ' For the default (en-US) culture, ToTitleCase() 
        '   capitalizes first letter in each word 

        culture = New System.Globalization.CultureInfo("en-US", False)
        ti = culture.TextInfo

        Try

            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "additemcollected"
                    .Parameters.AddWithValue("pitemid", item.Itemid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()


        End Try

        Return False
    End Function

    ''' <summary>
    ''' Fills a DataTable from selectItemsByitemID for the current item id, with an invariant locale
    ''' so that formatting does not depend on the machine's culture. Only MySqlException is caught,
    ''' and it returns Nothing.
    ''' </summary>
    Public Function GetData() As DataTable
        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        Try

            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemsByitemID"
                    .Parameters.AddWithValue("pitemid", item.Itemid)

                End With
            End If

            Dim da = New MySql.Data.MySqlClient.MySqlDataAdapter(command)

            Dim cb = New MySql.Data.MySqlClient.MySqlCommandBuilder(da)

            Dim DataSet = New DataTable With {.Locale = System.Globalization.CultureInfo.InvariantCulture}
            da.Fill(DataSet)
            da.Dispose()
            Return DataSet
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            Return Nothing

        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Chooses one stored procedure by func and always sends pitemid and pcollectedID; upd is
    ''' filled only for Select. Any exception is swallowed, and the function then returns its
    ''' default value of False.
    ''' </summary>
    Public Function CreateItemAdapter(Optional ByRef upd As DataTable = Nothing, Optional ByVal func As String = "") As Boolean
        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .Parameters.AddWithValue("pitemid", item.Itemid)
                    .Parameters.AddWithValue("pcollectedID", collectedID)
                End With
            End If


            ' An insert is done only for a record not yet stored, that is, one whose collectedID
            ' is 0.
            If func = "Insert" And collectedID = 0 Then
                command.CommandType = CommandType.StoredProcedure
                command.CommandText = "additem"
                adapter.InsertCommand = command
                command.ExecuteNonQuery()
                Return True
            End If

            If func = "Select" Then
                command.CommandType = CommandType.StoredProcedure
                command.CommandText = "selectItemsByitemID"
                adapter.SelectCommand = command
                ' upd must be an existing DataTable, and the fetched rows are added to it through
                ' the ByRef argument.
                adapter.Fill(upd)
                Return True

            End If


            ' And binds tighter than Or, so this reads Edit Or (Insert And collectedID > 0).
            ' Example: func Insert with collectedID 5 skips the first branch and runs edititem
            ' here; with collectedID -1 no branch matches and False is returned.
            If func = "Edit" Or func = "Insert" And collectedID > 0 Then
                command.CommandType = CommandType.StoredProcedure
                command.CommandText = "edititem"
                adapter.UpdateCommand = command
                command.ExecuteNonQuery()
                Return True
            End If

            ' Unlike the other branches, Delete does not record its command on the adapter.
            If func = "Delete" Then
                command.CommandType = CommandType.StoredProcedure
                command.CommandText = "deleteitem"
                command.ExecuteNonQuery()
                Return True
            End If
            Return False
        Catch ex As Exception
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Calls additemnames with no parameters, so nothing about this instance is sent.
    ''' </summary>
    Function additemname() As Boolean

        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim ti As System.Globalization.TextInfo
        Dim culture As System.Globalization.CultureInfo

        ' For the default (en-US) culture, ToTitleCase() 
        '   capitalizes first letter in each word 

        culture = New System.Globalization.CultureInfo("en-US", False)
        ti = culture.TextInfo

        Try

            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "additemnames"
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()


        End Try

        Return False
    End Function

    ''' <summary>
    ''' Reads collectedID and item from itemnames with plain SQL and wraps each row in an item, with
    ''' collectedID as the first argument, the item text as the seventh, and empty or zero values
    ''' elsewhere. Errors are swallowed and give Nothing.
    ''' </summary>
    Function selectitemname() As ArrayList

        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim myreader As MySql.Data.MySqlClient.MySqlDataReader
        Try

            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = System.Data.CommandType.Text
                    .CommandText = "select collectedID,item from itemnames"
                    myreader = .ExecuteReader
                    Dim itemrrs As New ArrayList
                    Dim item As item
                    While myreader.Read
                        item = New Item(myreader("collectedID"), "", 0, "", Nothing, 0D, myreader("item"), 0, Date.MinValue, "", "", "", 0)
                        itemrrs.Add(item)

                    End While
                    myreader.Close()
                    Return itemrrs
                End With
            End If

        Catch ex As Exception
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try

        Return Nothing

    End Function
    ''' <summary>
    ''' Lists the collected items for item.package.packageid. item and its package must be set, or
    ''' the resulting exception leads to Nothing.
    ''' </summary>
    Public Function SelectitemCollectedBypkgid() As ArrayList
        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandText = "selectWarehouseItemsCollected"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pPackageID", item.package.packageid)
                    Dim itemcollectedrrs As New ArrayList
                    Dim mdreader As MySql.Data.MySqlClient.MySqlDataReader

                    Dim itemcollected As itemcollected

                    mdreader = .ExecuteReader
                    While mdreader.Read


                        ' Each row builds the record with a partial item (id, description,
                        ' category) and an employee holding only employeeName and the literal ON
                        ' DUTY. The arguments follow the constructor order: collectedID, item,
                        ' quantity, date, employee.
                        itemcollected = New itemcollected(mdreader("collectedID"), New item(mdreader("itemid"), mdreader("ItemDescription"), 0,
                                                                                            mdreader("ItemCategory"),
                                                                                              Nothing, 0D, "", 0, Date.MinValue, "", "", "", 0),
                                                          mdreader("quantitycollected"), mdreader("lastdatecollected"),
                                                          New employee(0, mdreader("employeeName"), "", "", "", "", "", Nothing, Nothing,
                                                                       "", "", "", "", "", "", "", "", "",
                                                                       Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                                       Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "",
                                                                       Date.MinValue, Nothing, "", Nothing, "", False, False,
                                                                       "", "", "", "", "", False, False))

                        itemcollectedrrs.Add(itemcollected)

                    End While
                    mdreader.Close()

                    Return itemcollectedrrs
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try

        Return Nothing


    End Function

    ''' <summary>
    ''' Looks up idfnumber in trackingidf for the given collectedID; id is an Integer, so only a
    ''' number is placed in the SQL text.
    ''' </summary>
    Public Function selectcollectedIDF(ByVal id As Integer) As trackingidf
        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandText = "select idfnumber from trackingidf where collectedID = " & id
                    .CommandType = CommandType.Text
                    Dim document As trackingidf
                    Dim trackingIDFrrs As New ArrayList
                    Dim mdreader As MySql.Data.MySqlClient.MySqlDataReader
                    document = Nothing
                    mdreader = .ExecuteReader
                    ' Each row replaces document, so with several rows the last one read is
                    ' returned, and with none the result is Nothing.
                    While mdreader.Read
                        document = New trackingidf(mdreader("idfnumber"), "", Nothing, Date.MinValue, Date.MinValue, "", False, Date.MinValue, True, Date.MinValue, Date.MinValue, Nothing)

                    End While
                    mdreader.Close()

                    Return document
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Removes the row for collectedID through deleteitemcollected. Returns 1 on success, and 0 if
    ''' connect() fails or an error occurs, which is shown to the user.
    ''' </summary>
    Public Function deleteitemcollected() As Integer
        Dim command As New MySql.Data.MySqlClient.MySqlCommand


        Try
            If connect() Then

                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteitemcollected"
                    .Parameters.AddWithValue("pcollectedID", collectedID)
                    .ExecuteNonQuery()
                    Return 1

                End With
            End If

        Catch ex As Exception


            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally

            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()

        End Try

        Return 0
    End Function

End Class
