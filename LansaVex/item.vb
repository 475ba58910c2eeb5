' Represents one item row and moves it between its own fields and MySQL stored procedures or text
' queries. Each database method builds a MySqlCommand on the shared connection _cn only after
' connect() returns True, runs it, and closes that connection in Finally, so every call is its own
' round trip. Writers send the current property values as named parameters, so callers fill the
' properties first; readers turn each result row into a new item whose package holds only a
' packageid. Writers read package.packageid or CollectionOrderedBy.employeeid while adding
' parameters, so those objects must be set beforehand. CreateItemAdapter routes a func string to
' the same insert, select, edit and delete procedures.
Imports System
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.Collections
Imports System.Globalization
<Serializable()>
Public Class item
    Private _itemid As Integer
    Private _description As String
    Private _quantity As Integer
    Private _package As package
    Private _weight As Decimal
    Private _itemcategory As String
    Private _name As String

    ''' <summary>
    ''' Collection tracking: set from quantitycollected and lastdatecollected by the per-package
    ''' readers and sent back by editItemsCollected and editItemCollected.
    ''' </summary>
    Private _qtycollected As Integer
    Private _lastDateCollected As Date

    Private _composition As String
    Private _SAPCode As String
    Private _tariffCode As String
    ''' <summary>
    ''' Filled only by selectCommoditybypkgid from its QuantityLeft column; every other reader
    ''' leaves it at 0.
    ''' </summary>
    Private _qtyLeft As Integer

    ''' <summary>
    ''' editItemCollected reads employeeid from this, so it must be assigned before that call or the
    ''' resulting exception turns into a message box and False.
    ''' </summary>
    Private _collectionOrderedBy As employee

    ''' <summary>
    ''' Kept out of serialization; a deserialized item has this field set to Nothing, because
    ''' BinaryFormatter-style deserialization runs neither constructors nor field initializers.
    ''' </summary>
    <NonSerialized()>
    Public adapter As MySqlDataAdapter = New MySqlDataAdapter()


    Public Property Itemid() As Integer
        Get
            Return _itemid
        End Get
        Set(ByVal value As Integer)
            _itemid = value
        End Set
    End Property

    Public Property Quantity() As Integer
        Get
            Return _quantity
        End Get

        Set(ByVal value As Integer)
            _quantity = value
        End Set
    End Property


    Public Property Qtycollected() As Integer
        Get
            Return _qtycollected
        End Get

        Set(ByVal value As Integer)
            _qtycollected = value
        End Set
    End Property

    Public Property QtyLeft() As Integer
        Get
            Return _qtyLeft
        End Get

        Set(ByVal value As Integer)
            _qtyLeft = value
        End Set
    End Property


    Public Property Description() As String
        Get
            Return _description
        End Get
        Set(ByVal value As String)
            _description = value
        End Set
    End Property

    Public Property Composition() As String
        Get
            Return _composition
        End Get
        Set(ByVal value As String)
            _composition = value
        End Set
    End Property

    Public Property TariffCode() As String
        Get
            Return _tariffCode
        End Get
        Set(ByVal value As String)
            _tariffCode = value
        End Set
    End Property

    Public Property SAPCode() As String
        Get
            Return _SAPCode
        End Get
        Set(ByVal value As String)
            _SAPCode = value
        End Set
    End Property


    Public Property package() As package
        Get
            Return _package
        End Get
        Set(ByVal value As package)
            _package = value
        End Set
    End Property

    Public Property weight() As Decimal
        Get
            Return _weight
        End Get
        Set(ByVal value As Decimal)
            _weight = value
        End Set
    End Property

    Public Property itemcategory() As String
        Get
            Return _itemcategory
        End Get
        Set(ByVal value As String)
            _itemcategory = value
        End Set
    End Property

    Public Property name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property

    Public Property LastDateCollected() As Date
        Get
            Return _lastDateCollected
        End Get
        Set(ByVal value As Date)
            _lastDateCollected = value
        End Set
    End Property

    Public Property CollectionOrderedBy() As employee
        Get
            Return _collectionOrderedBy
        End Get
        Set(ByVal value As employee)
            _collectionOrderedBy = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional so readers can pass only the leading ones; searchitem passes
    ''' seven and leaves the collection fields at their defaults. Strings default to "" rather than
    ''' Nothing, which lets CreateItemAdapter call ToUpper on an item built with defaults, and a
    ''' Date of Nothing becomes Date.MinValue.
    ''' </summary>
    Sub New(Optional pitemid As Integer = 0,
            Optional pdescription As String = "",
            Optional pquantity As Integer = 0,
            Optional pitemcategory As String = "",
            Optional ppackage As package = Nothing,
            Optional pweight As Decimal = 0,
            Optional pname As String = "",
            Optional pqtycollected As Integer = 0,
            Optional pLastDateCollected As Date = Nothing,
            Optional pComposition As String = "",
            Optional pSAPCode As String = "",
            Optional pTariffCode As String = "",
            Optional pQtyLeft As Integer = 0)
        Itemid = pitemid
        Description = pdescription
        Quantity = pquantity
        Description = pdescription
        Me.package = ppackage
        weight = pweight
        ' These two write the backing fields directly; the setters hold no logic, so the effect is
        ' the same as going through the properties.
        _itemcategory = pitemcategory
        _name = pname
        Qtycollected = pqtycollected
        LastDateCollected = pLastDateCollected
        Composition = pComposition
        TariffCode = pTariffCode
        SAPCode = pSAPCode
        QtyLeft = pQtyLeft
    End Sub

    ''' <summary>
    ''' Returns True only after the additem procedure has run. It returns False when connect() fails
    ''' or any exception is raised, and in the exception case it first shows the message. Weight is
    ''' sent here, unlike in edititem.
    ''' </summary>
    Public Function additem() As Boolean
        Dim _textinfo As System.Globalization.TextInfo
        Dim _cultinfo As CultureInfo = New CultureInfo("en-US", False)
        _textinfo = _cultinfo.TextInfo
        Dim lcmd As New MySqlCommand

        Try

            If connect() Then
                With lcmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "additem"
                    .Parameters.AddWithValue("pdescription", Description)
                    .Parameters.AddWithValue("pweight", weight)
                    .Parameters.AddWithValue("pquantity", Quantity)
                    ' A null package throws at this line, before the command runs, so the Catch
                    ' shows the message and the call returns False.
                    .Parameters.AddWithValue("ppackageid", package.packageid)
                    .Parameters.AddWithValue("pitemcategory", itemcategory)
                    .Parameters.AddWithValue("pname", name)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after the Return True above, so the connection is closed before
            ' the caller sees the result.
            With lcmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns the rows of the selectItemsByPackageID procedure for this item's package as a
    ''' DataTable with invariant locale, so later formatting of its numbers and dates does not
    ''' depend on the user's culture.
    ''' </summary>
    Function GetData() As DataTable
        Dim lcmd As New MySqlCommand

        Try
            ' This local variable hides the class field named adapter, so the field is left
            ' untouched here.
            Dim adapter As MySqlDataAdapter

            Dim data As DataTable


            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemsByPackageID"
                    .Parameters.AddWithValue("ppackageid", package.packageid)

                End With

            End If

            adapter = New MySqlDataAdapter(lcmd)
            Dim builder = New MySqlCommandBuilder(adapter)
            data = New DataTable()
            data.Locale = System.Globalization.CultureInfo.InvariantCulture
            adapter.Fill(data)
            adapter.Dispose()
            Return data
        Catch myerror As MySqlException

            ' Only MySqlException is turned into Nothing; any other exception still passes to the
            ' caller once Finally has closed the connection.
            Return Nothing

        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
            lcmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Dispatches on func: "Insert" with Itemid 0 runs additem, "Select" fills upd from
    ''' selectItemsByPackageID, "Edit" or "Insert" with Itemid above 0 runs edititem, "Delete" runs
    ''' deleteitem, and any other value returns False. For example, func "Insert" with Itemid 12
    ''' updates row 12 instead of adding a new one. An exception leaves through Exit Function, which
    ''' returns False.
    ''' </summary>
    Public Function CreateItemAdapter(Optional ByRef upd As DataTable = Nothing, Optional func As String = "") As Boolean
        Dim lcmd As New MySqlCommand

        Try

            If connect() Then
                With lcmd
                    .Connection = _cn
                    ' Description, itemcategory and name are upper-cased only on this path;
                    ' additem and edititem send them as typed. The same seven parameters are
                    ' attached whichever procedure runs.
                    .Parameters.AddWithValue("pdescription", Description.ToUpper)
                    .Parameters.AddWithValue("pWeight", weight)
                    .Parameters.AddWithValue("pquantity", Quantity)
                    .Parameters.AddWithValue("ppackageid", package.packageid)
                    .Parameters.AddWithValue("pitemcategory", itemcategory.ToUpper)
                    .Parameters.AddWithValue("pname", name.ToUpper)
                    .Parameters.AddWithValue("pitemid", Itemid)
                End With
            End If
            ' An insert whose description, category and name are all empty and whose quantity is 0
            ' runs nothing; control reaches End Function with no Return, so the result is False.
            If Description = "" And itemcategory = "" And name = "" And Quantity = 0 And func = "Insert" Then

            Else

                If func = "Insert" And Itemid = 0 Then
                    lcmd.CommandType = CommandType.StoredProcedure
                    lcmd.CommandText = "additem"
                    ' The command is also stored on the shared adapter field (Insert, Select or
                    ' Update), so that adapter holds whichever command was used last.
                    adapter.InsertCommand = lcmd
                    lcmd.ExecuteNonQuery()
                    Return True
                ElseIf func = "Select" Then
                    lcmd.CommandType = CommandType.StoredProcedure
                    lcmd.CommandText = "selectItemsByPackageID"
                    adapter.SelectCommand = lcmd
                    adapter.Fill(upd)
                    Return True
                ElseIf func = "Edit" Or (func = "Insert" And Itemid > 0) Then
                    lcmd.CommandType = CommandType.StoredProcedure
                    lcmd.CommandText = "edititem"
                    adapter.UpdateCommand = lcmd
                    lcmd.ExecuteNonQuery()
                    Return True
                ElseIf func = "Delete" Then
                    lcmd.CommandType = CommandType.StoredProcedure
                    lcmd.CommandText = "deleteitem"
                    lcmd.ExecuteNonQuery()
                    Return True
                Else
                    Return False
                End If
            End If
        Catch ex As Exception
            Exit Function
        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
            lcmd.Dispose()
        End Try


    End Function


    ''' <summary>
    ''' Adds just the name through the additemnames procedure; selectitemname reads these names
    ''' back. It returns True or False with the same rules as additem.
    ''' </summary>
    Public Function additemname() As Boolean
        Dim _textinfo As System.Globalization.TextInfo
        Dim _cultinfo As CultureInfo = New CultureInfo("en-US", False)
        _textinfo = _cultinfo.TextInfo
        Dim lcmd As New MySqlCommand

        Try

            If connect() Then
                With lcmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "additemnames"
                    .Parameters.AddWithValue("pname", name)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            With lcmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With

        End Try
        Return False
    End Function

    Public Function searchitem(sql As String) As ArrayList
        Dim lcmd As New MySqlCommand

        Try

            If connect() Then
                With lcmd
                    .Connection = _cn

                    Dim wordSep As String = "", orwheresql As String = "", wheresql As String = ""
                    Dim searchstring As String
                    Dim searcharray() As String
                    Dim columnlist() As String = {"description", "Name"}
                    Dim paramIndex As Integer = 0
                    ' Extra spaces are dropped, so only a blank search gives an empty word.
                    ' Its pattern "%%" matches every row whose column is not null.
                    searcharray = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' Each word gets its own parameter index, so both columns in one group share a
                    ' parameter and groups never reuse one.
                    For Each searchstring In searcharray
                        wheresql += wordSep
                        orwheresql = ""
                        For Each kolom In columnlist
                            wheresql += orwheresql
                            wheresql += kolom & " like @search" & paramIndex
                            orwheresql = " or "
                        Next
                        .Parameters.AddWithValue("@search" & paramIndex, "%" & searchstring & "%")
                        paramIndex += 1
                        ' The first group gets no prefix; every later word closes the previous
                        ' group and opens a new one, which the outer "((" and "))" added below
                        ' then balance.
                        wordSep = ") or ("
                    Next
                    wheresql = "select * from items " & "where ((" & wheresql & "))"

                    .CommandText = wheresql
                    .CommandType = Data.CommandType.Text
                    Dim arrItem As New ArrayList
                    Dim pkg As item
                    Dim dr As MySqlDataReader = .ExecuteReader

                    Do While dr.Read
                        ' Category is left blank and the package carries only its id. A DBNull in
                        ' description or name makes CStr throw; the empty Catch then swallows it
                        ' and the method returns Nothing after the connection is closed.
                        pkg = New item(CInt(dr("itemid")), CStr(dr("description")), CInt(dr("quantity")), "", New package(CInt(dr("packageid"))), CDec(dr("weight")), CStr(dr("name")))
                        arrItem.Add(pkg)
                    Loop
                    dr.Close()
                    Return arrItem
                End With
            End If
        Catch ex As Exception
        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists items from the selectitem procedure with the same row-to-item mapping as searchitem.
    ''' It returns Nothing on connect failure or any exception, so callers must check for Nothing
    ''' before use.
    ''' </summary>
    Public Function selectitem() As ArrayList
        Dim lcmd As New MySqlCommand

        Try

            If connect() Then
                With lcmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectitem"


                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim arrItem As New ArrayList
                    Dim pkg As item

                    Do While dr.Read
                        pkg = New item(CInt(dr("itemid")), CStr(dr("description")), CInt(dr("quantity")), "", New package(CInt(dr("packageid"))), CDec(dr("weight")), CStr(dr("name")))
                        arrItem.Add(pkg)
                    Loop
                    dr.Close()
                    Return arrItem
                End With
            End If
        Catch ex As Exception
        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads itemnames, where the item column becomes name and itemid the id. Every other field
    ''' keeps its constructor default, including a Nothing package.
    ''' </summary>
    Public Function selectitemname() As ArrayList
        Dim lcmd As New MySqlCommand

        Try

            If connect() Then
                With lcmd
                    .Connection = _cn

                    .CommandType = CommandType.Text
                    .CommandText = "select itemid,item from itemnames"


                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim arrItem As New ArrayList
                    Dim pkg As item

                    Do While dr.Read
                        pkg = New item(CInt(dr("itemid")), "", 0, "", Nothing, 0, CStr(dr("item")))
                        arrItem.Add(pkg)
                    Loop
                    dr.Close()
                    Return arrItem
                End With
            End If
        Catch ex As Exception
        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row for Itemid through edititem. Weight is not sent, so the procedure cannot
    ''' change it from here. Errors are not shown: any exception simply gives False.
    ''' </summary>
    Public Function edititem() As Boolean
        Dim lcmd As New MySqlCommand

        Try
            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edititem"
                    .Parameters.AddWithValue("pitemid", Itemid)
                    .Parameters.AddWithValue("pdescription", Description)
                    .Parameters.AddWithValue("ppackageid", package.packageid)
                    .Parameters.AddWithValue("pquantity", Quantity)
                    .Parameters.AddWithValue("pitemcategory", itemcategory)
                    .Parameters.AddWithValue("pname", name)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            With lcmd
                ' Clears the parameters before disposal, so nothing is left attached to the
                ' command object.
                .Parameters.Clear()
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Sends the collected quantity and date under pcollected and pdate to EditItemsCollected.
    ''' editItemCollected below uses a different procedure and parameter names and also sends who
    ''' ordered the collection.
    ''' </summary>
    Public Function editItemsCollected() As Boolean
        Dim lcmd As New MySqlCommand

        Try
            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditItemsCollected"
                    .Parameters.AddWithValue("pitemid", Itemid)
                    .Parameters.AddWithValue("pcollected", Qtycollected)
                    .Parameters.AddWithValue("pdate", LastDateCollected)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Items Collected")
            Return False
        Finally
            With lcmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The same update as editItemsCollected but through EditItemCollected, with the extra
    ''' pOrderedByID taken from CollectionOrderedBy.
    ''' </summary>
    Public Function editItemCollected() As Boolean
        Dim lcmd As New MySqlCommand

        Try
            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditItemCollected"
                    .Parameters.AddWithValue("pitemid", Itemid)
                    .Parameters.AddWithValue("pQuantityCollected", Qtycollected)
                    .Parameters.AddWithValue("pLastdateCollected", LastDateCollected)
                    .Parameters.AddWithValue("pOrderedByID", CollectionOrderedBy.employeeid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Items Collected")
            Return False
        Finally
            With lcmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Joins items to packages for one package id. The joined result uses itemdescription and
    ''' itemname, not the description and name columns that searchitem reads.
    ''' </summary>
    Public Function selectitembypkgid(sid As Integer) As ArrayList
        Dim lcmd As New MySqlCommand
        Try

            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandText = "select * from items it, packages pkg where it.packageid = pkg.packageid and it.packageid = " & sid
                    .CommandType = CommandType.Text
                    Dim arrItem As New ArrayList
                    Dim pkg As item
                    Dim dr As MySqlDataReader = .ExecuteReader

                    Do While dr.Read
                        ' A null quantitycollected becomes 0 and a null lastdatecollected becomes
                        ' a fixed fallback date; weight is passed as Nothing, which becomes 0.
                        ' Composition, SAPCode and TariffCode have no null check, so a null in any
                        ' of them throws and the whole call returns Nothing.
                        pkg = New item(CInt(dr("itemid")), CStr(dr("itemdescription")), CInt(dr("quantity")), CStr(dr("Itemcategory")), New package(CInt(dr("packageid"))), Nothing, CStr(dr("itemname")), IIf(dr("quantitycollected") Is DBNull.Value, 0, dr("quantitycollected")), CDate(IIf(dr("lastdatecollected") Is DBNull.Value, "2009-01-01", dr("lastdatecollected"))), CStr(dr("Composition")), CStr(dr("SAPCode")), CStr(dr("TariffCode")))
                        arrItem.Add(pkg)
                    Loop
                    dr.Close()
                    Return arrItem
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the selectCommodityItemsByPackageID procedure for one package, with the same null
    ''' handling for the collection columns. It also fills QtyLeft from QuantityLeft, while name,
    ''' composition and the codes stay empty.
    ''' </summary>
    Public Function selectCommoditybypkgid(pkgID As Integer) As ArrayList
        Dim lcmd As New MySqlCommand
        Try

            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCommodityItemsByPackageID"
                    .Parameters.AddWithValue("pPackageID", pkgID)
                    Dim arrItem As New ArrayList
                    Dim pkg As item
                    Dim dr As MySqlDataReader = .ExecuteReader

                    Do While dr.Read
                        ' CInt on QuantityLeft has no null check, so a null there ends the loop in
                        ' the Catch and the whole list is lost as Nothing.
                        pkg = New item(CInt(dr("itemid")), CStr(dr("itemdescription")), CInt(dr("quantity")), CStr(dr("ItemCategory")), New package(CInt(dr("packageid"))), Nothing, "", IIf(dr("quantitycollected") Is DBNull.Value, 0, dr("quantitycollected")), CDate(IIf(dr("lastdatecollected") Is DBNull.Value, "2009-01-01", dr("lastdatecollected"))), "", "", "", CInt(dr("QuantityLeft")))
                        arrItem.Add(pkg)
                    Loop
                    dr.Close()
                    Return arrItem
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the idfnumber tracked for item id. Each row replaces the last, so with several rows
    ''' the last one read wins. No rows, a connect failure and an exception all give Nothing, so the
    ''' caller cannot tell them apart.
    ''' </summary>
    Public Function selectitemIDF(id As Integer) As trackingidf
        Dim lcmd As New MySqlCommand
        Try

            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandText = "select idfnumber from trackingidf where itemid = " & id
                    .CommandType = CommandType.Text
                    Dim arrIdf As New ArrayList

                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim idf As trackingidf = Nothing

                    Do While dr.Read
                        idf = New trackingidf(CStr(dr("idfnumber")))
                    Loop
                    dr.Close()
                    Return idf
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes by Itemid only and reports success as 1 and failure as 0, not as Boolean like the
    ''' other writers. A failure shows the exception message before returning 0.
    ''' </summary>
    Function deleteitem() As Integer
        Dim lcmd As New MySqlCommand
        Try
            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteitem"
                    .Parameters.AddWithValue("pitemid", Itemid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "")
            Return 0

        Finally
            With lcmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

        Return 0
    End Function

End Class
