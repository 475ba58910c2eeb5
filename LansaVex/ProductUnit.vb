' Links a product to another product item used as its unit, with a unit quantity, and stores or
' reads that link through MySQL stored procedures. Each method calls connect() first, then uses
' the shared connection _cn. Each method closes the connection when it finishes, so every later
' call relies on connect() to open it again. Product and Unit must be set before any write or
' transfer call, because their ProductItemid values become the procedure parameters.
Imports MySql.Data.MySqlClient

Public Class ProductUnit
    'pProductId,pUnitId, pUnitQty
    Public Property Product As productItem
    ''' <summary>
    ''' The product item that serves as the unit of Product; only its ProductItemid is sent to the
    ''' database.
    ''' </summary>
    Public Property Unit As productItem
    ''' <summary>
    ''' How many units belong to one Product. It is passed unchecked, so zero or negative values
    ''' reach the procedure as given.
    ''' </summary>
    Public Property UnitQty As Integer

    ''' <summary>
    ''' Reads through Product, so it throws a NullReferenceException while Product is still Nothing,
    ''' the constructor default.
    ''' </summary>
    Public ReadOnly Property ProductName As String
        Get
            Return Product.chargename
        End Get
    End Property
    Public ReadOnly Property ProductID As Integer
        Get
            Return Product.ProductItemid
        End Get
    End Property

    ''' <summary>
    ''' All arguments are optional, so SelectProductUnits and callers can build an empty instance
    ''' and fill it later.
    ''' </summary>
    Public Sub New(Optional pProduct As productItem = Nothing, Optional pUnit As productItem = Nothing, Optional pUnitQty As Integer = 0)
        Product = pProduct
        Unit = pUnit
        UnitQty = pUnitQty
    End Sub

    Public Function AddProductUnit() As Boolean
        Dim cmd As New MySqlCommand
        Try


            ' If connect() returns False, no Return runs, so the function yields the Boolean
            ' default, False.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddProductUnit"

                    'pProductId,pUnitId, pUnitQty

                    .Parameters.AddWithValue("pProductId", Product.ProductItemid)
                    .Parameters.AddWithValue("pUnitId", Unit.ProductItemid)
                    .Parameters.AddWithValue("pUnitQty", UnitQty)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' cmd.Connection is _cn here, so this closes the shared connection on success, on
            ' failure and after the early Return.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    Public Function EditProductUnit() As Boolean
        Dim cmd As New MySqlCommand
        Try


            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditProductUnit"

                    'pProductId,pUnitId, pUnitQty

                    .Parameters.AddWithValue("pProductId", Product.ProductItemid)
                    .Parameters.AddWithValue("pUnitId", Unit.ProductItemid)
                    .Parameters.AddWithValue("pUnitQty", UnitQty)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Keys only on pProductId, so whatever the procedure removes is chosen by product alone, not
    ''' by unit.
    ''' </summary>
    Public Function deleteProductUnit() As Boolean
        Dim cmd As New MySqlCommand
        Try


            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteProductUnit"

                    'pProductId

                    .Parameters.AddWithValue("pProductId", Product.ProductItemid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' Unlike the add and edit methods, this shows no message, so the caller sees only the
            ' False result.
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns a list of ProductUnit, or Nothing when connect() fails or any exception occurs.
    ''' </summary>
    Public Function SelectProductUnits() As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Dim udata As ArrayList
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectProductUnits"
                    rd = .ExecuteReader
                    udata = New ArrayList
                    While rd.Read
                        ' Each row yields two sparse productItem objects holding only an id, a
                        ' name and an inventory quantity. For example, ProductId 5, UnitId 9 and
                        ' UnitQty 12 give Product.ProductItemid 5, Unit.ProductItemid 9 and
                        ' UnitQty 12. Reader values are Objects and are converted implicitly to
                        ' the constructor's types.
                        Dim bdlist As New ProductUnit(
                            New productItem(rd.Item("ProductId"), rd.Item("ProductName"), "", Nothing, 0, Nothing, 0, Nothing, Nothing, Nothing, "", New inventory(0, 0, rd.Item("ProductQty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Nothing, 0, 0), False, Nothing, "", Nothing),
                            New productItem(rd.Item("UnitId"), rd.Item("ProductUnitName"), "", Nothing, 0, Nothing, 0, Nothing, Nothing, Nothing, "", New inventory(0, 0, rd.Item("ProductUnitQty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Nothing, 0, 0), False, Nothing, "", Nothing),
                            rd.Item("UnitQty"))

                        udata.Add(bdlist)
                    End While
                    ' The reader is closed before the Finally block closes the connection it reads
                    ' from.
                    rd.Close()
                    Return udata
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Moves trnQty of stock from Product into Unit at store strId, with the date, user and remarks
    ''' recorded by the procedure.
    ''' </summary>
    Public Function TransferItemDetail(dat As Date, trnQty As Integer, uId As Integer, strId As Integer, rmrks As String) As Boolean
        Dim cmd As New MySqlCommand
        Try

            'pTransactionDate,pTransferQty,pProductUnitId,pProductID,pStoreID,puserid, pTransactionRemarks



            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "TransferProductToUnit"

                    .Parameters.AddWithValue("pTransactionDate", dat)
                    .Parameters.AddWithValue("pTransferQty", trnQty)
                    .Parameters.AddWithValue("pProductUnitId", Unit.ProductItemid)
                    .Parameters.AddWithValue("pProductID", Product.ProductItemid)
                    .Parameters.AddWithValue("pStoreID", strId)
                    .Parameters.AddWithValue("puserid", uId)
                    .Parameters.AddWithValue("pTransactionRemarks", rmrks)


                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Parameters are cleared before the command is disposed, whether the call succeeded or
            ' failed.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

End Class
