' Stores one received-document record (a document type, a norrarix and a date) and moves such
' records to and from MySQL, mostly through stored procedures and one SQL text query. Write
' methods read this object's own properties as parameters. Select methods build new
' housedocumentreceived objects from reader rows and return them singly or in an ArrayList. Every
' method does its work only when connect() returns True, sets the command's Connection to _cn, and
' closes that connection in Finally, so no call depends on an earlier one having left it open.
' Errors are shown with MsgBox and reported by returning False, 0 or Nothing instead of being
' rethrown.
Imports System.Globalization
Imports MySql.Data.MySqlClient
''' <summary>
''' Each instance serves two roles: it is the parameter source for its own add, edit and delete
''' calls, and it is the row type that the select methods return.
''' </summary>
<Serializable()> Public Class  housedocumentreceived
    ''' <summary>
    ''' Entries built by the name-list and select-all methods hold 0 here. Edit and delete send this
    ''' value to pick the row.
    ''' </summary>
    Private _DocumentReceivedID As Integer
    Public Property DocumentReceivedID() As Integer
        Get
            Return _DocumentReceivedID
        End Get
        Set(ByVal value As Integer)
            _DocumentReceivedID = value
        End Set
    End Property
    ''' <summary>
    ''' Save and edit send only its Housedocumenttypeid. Its name is filled only when a select reads
    ''' one.
    ''' </summary>
    Private _HouseDocument As Housedocumenttype
    Public Property HouseDocument() As Housedocumenttype
        Get
            Return _HouseDocument
        End Get
        Set(ByVal value As Housedocumenttype)
            _HouseDocument = value
        End Set
    End Property
    ''' <summary>
    ''' Supplies norrarixid for add, edit and the single-row select. The name-list and by-house
    ''' selects leave it Nothing.
    ''' </summary>
    Private _Norrarix As norrarix
    Public Property Norrarix() As norrarix
        Get
            Return _Norrarix
        End Get
        Set(ByVal value As norrarix)
            _Norrarix = value
        End Set
    End Property
    ''' <summary>
    ''' A Date optional parameter whose default is Nothing becomes Date.MinValue (1 Jan 0001 00:00)
    ''' when the caller omits it, as the name-list entries do.
    ''' </summary>
    Private _DateReceived As Date
    Public Property DateReceived() As Date
        Get
            Return _DateReceived
        End Get
        Set(ByVal value As Date)
            _DateReceived = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so callers can drop trailing ones or leave middle ones blank, as
    ''' selectDocumentByHouseID does. Fields are assigned directly, with no checks.
    ''' </summary>
    Public Sub New(
                   Optional ByVal pDocumentReceivedID As Integer = 0,
                   Optional ByVal pHouseDocument As Housedocumenttype = Nothing,
                  Optional ByVal pNorrarix As norrarix = Nothing,
                         Optional ByVal pDateReceived As Date = Nothing
                   )
        _DocumentReceivedID = pDocumentReceivedID
        _HouseDocument = pHouseDocument
        _Norrarix = pNorrarix
        _DateReceived = pDateReceived
    End Sub

    ''' <summary>
    ''' HouseDocument and Norrarix must both be set, because their IDs are read. If either is
    ''' Nothing, the exception is caught, shown in a message box, and False is returned.
    ''' </summary>
    Public Function addhousedocumentreceived(Assign As Boolean) As Boolean
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            ' When connect() is not True, no procedure runs and no message is shown.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addHouseDocumentReceived"
                    .Parameters.AddWithValue("pDocumentID", HouseDocument.Housedocumenttypeid)
                    ' pAssign comes straight from the caller. No other method in this class sends
                    ' it.
                    .Parameters.AddWithValue("pAssign", Assign)
                    .Parameters.AddWithValue("pHouseID", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pDate", DateReceived)
                    .ExecuteNonQuery()
                    cmd.Dispose()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after a Return inside Try, so the connection is closed on success
            ' and after a caught exception alike.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function
    ''' <summary>
    ''' Inserts through addhousedocumentreceivedRet and returns the DocumentReceivedID read from the
    ''' procedure's result. It returns 0 after a caught exception. HouseDocument and Norrarix must
    ''' be set. Unlike addhousedocumentreceived, it sends no pAssign and uses different parameter
    ''' names.
    ''' </summary>
    Public Function addhousedocumentreceivedRet() As Integer
        Dim cmd As New MySqlCommand
        Dim rsd As MySqlDataReader
        Dim rv As Integer
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addhousedocumentreceivedRet"
                    .Parameters.AddWithValue("pHouseDocument", HouseDocument.Housedocumenttypeid)
                    .Parameters.AddWithValue("pNorrarixid", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pDateReceived", DateReceived)
                    rsd = .ExecuteReader
                    ' If several rows come back, the last one's value is kept. With no rows, rv
                    ' stays 0, the same value the Catch returns.
                    While rsd.Read
                        ' The column value is converted to Integer implicitly, so a DBNull here
                        ' throws and is handled by the Catch.
                        rv = rsd("DocumentReceivedID")
                    End While
                    rsd.Close()
                    Return rv
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function

    ''' <summary>
    ''' Lists every document type, each wrapped in an unsaved entry with ID 0, no house, and today's
    ''' date. A caller can set Norrarix on one and save it as received.
    ''' </summary>
    Public Function selectHousedocumenttype() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rsd As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Uses SQL text rather than a procedure. Ordering by documentname makes the
                    ' list alphabetical.
                    .CommandText = "select * from housedocumenttypes order by documentname asc"
                    rsd = .ExecuteReader
                    Dim arr As New ArrayList
                    While rsd.Read
                        ' The Housedocumenttype constructor uppercases the name, so a stored
                        ' "Deed" appears as "DEED".
                        Dim housedocumentreceived As New housedocumentreceived(0,
                        New Housedocumenttype(rsd("Housedocumenttypeid"), rsd("documentname")),
                        Nothing, Now.Date)
                        arr.Add(housedocumentreceived)
                    End While
                    rsd.Close()
                    Return arr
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
    ''' Updates the row whose DocumentReceivedID matches this object. HouseDocument and Norrarix
    ''' must be set because their IDs are read.
    ''' </summary>
    Public Function edithousedocumentreceived() As Boolean
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edithousedocumentreceived"
                    ' The row is chosen by DocumentReceivedID, so this value must come from a
                    ' saved entry, such as one returned by selecthousedocumentreceived.
                    .Parameters.AddWithValue("pDocumentReceivedID", DocumentReceivedID)
                    .Parameters.AddWithValue("pHouseDocument", HouseDocument.Housedocumenttypeid)
                    .Parameters.AddWithValue("pNorrarixid", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pDateReceived", DateReceived)
                    .ExecuteNonQuery()
                    cmd.Dispose()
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
        cmd.Cancel()
    End Function

    ''' <summary>
    ''' Calls selectHouseDocuments with no parameters and wraps each HouseDocument column value in a
    ''' Housedocumenttype with id 0. Each entry therefore carries only an uppercased name, no
    ''' norrarix and a DateReceived of Date.MinValue. The result is Nothing after a caught
    ''' exception.
    ''' </summary>
    Public Function selecthousedocumentreceivedNames() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rsd As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectHouseDocuments"
                    rsd = .ExecuteReader
                    Dim arr As New ArrayList
                    While rsd.Read
                        Dim housedocumentreceived As New housedocumentreceived(0, New Housedocumenttype(0, rsd("HouseDocument")))
                        arr.Add(housedocumentreceived)
                    End While
                    rsd.Close()
                    Return arr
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
    ''' Works like selecthousedocumentreceivedNames, but sends grpNm as pGroupName so the procedure
    ''' can filter by group. Entries still carry id 0, so they serve to name documents, not to save
    ''' or edit them.
    ''' </summary>
    Public Function selecthousedocumentreceivedNamesByGroup(grpNm As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rsd As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectHouseDocumentsByGroup"
                    .Parameters.AddWithValue("pGroupName", grpNm)
                    rsd = .ExecuteReader
                    Dim arr As New ArrayList
                    While rsd.Read
                        Dim housedocumentreceived As New housedocumentreceived(0, New Housedocumenttype(0, rsd("HouseDocument")))
                        arr.Add(housedocumentreceived)
                    End While
                    rsd.Close()
                    Return arr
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
    ''' Norrarix must be set. Returns the last row the procedure yields for that house, or Nothing
    ''' when there is none.
    ''' </summary>
    Public Function selecthousedocumentreceived() As housedocumentreceived
        Dim cmd As New MySqlCommand
        Dim rsd As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecthousedocumentreceived"
                    .Parameters.AddWithValue("pNorrarixid", Norrarix.norrarixid)
                    rsd = .ExecuteReader
                    Dim housedocumentreceived As housedocumentreceived = Nothing
                    While rsd.Read
                        ' The returned entry's Norrarix is a new empty norrarix, not the one
                        ' queried. Callers that need the house must keep their own reference.
                        housedocumentreceived = _
                        New housedocumentreceived(
                            rsd("DocumentReceivedID"),
                            New Housedocumenttype(rsd("HouseDocumentTypeID"), rsd("DocumentName")),
                            New norrarix(),
                            rsd("DateReceived")
                    )
                    End While
                    rsd.Close()
                    Return housedocumentreceived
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
    ''' Fills only DocumentReceivedID and DateReceived; HouseDocument and Norrarix stay Nothing on
    ''' every returned entry.
    ''' </summary>
    Public Function selectDocumentByHouseID(vHseDocID As Integer, vHouseID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rsd As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDocumentByHouseID"
                    ' vHseDocID is sent as pClientHouseDocumentID and vHouseID as pHouseID.
                    .Parameters.AddWithValue("pClientHouseDocumentID", vHseDocID)
                    .Parameters.AddWithValue("pHouseID", vHouseID)
                    rsd = .ExecuteReader
                    Dim arrdocReceived As New ArrayList
                    While rsd.Read
                        Dim housedocumentreceived As housedocumentreceived =
                            New housedocumentreceived(
                            rsd("DocumentReceivedID"), ,
                                      ,
                            rsd("DateReceived")
                    )
                        arrdocReceived.Add(housedocumentreceived)
                    End While
                    rsd.Close()
                    Return arrdocReceived
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Clearing the parameters here runs before the connection is closed and the command
            ' disposed. No other method in this class clears its parameters.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes the row matching DocumentReceivedID. It returns 1 once ExecuteNonQuery finishes,
    ''' whether or not a row matched, because the affected count is not read. It returns 0 after a
    ''' caught exception, which is shown in an exclamation box, and also when connect() is not True,
    ''' because 0 is the Integer default.
    ''' </summary>
    Public Function deletehousedocumentreceived() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletehousedocumentreceived"
                    .Parameters.AddWithValue("pDocumentReceivedID", DocumentReceivedID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

End Class
