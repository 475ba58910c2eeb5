' Links a waybill to an outgoing item as a package row and adds, edits, deletes, lists and
' searches those rows in MySQL. Each method opens the shared connection _cn through connect(),
' reuses this instance's single command _cm, and closes the connection in its Finally block.
' addWaybillPackage and editWaybillPackage need Waybill and outgoingitem set first, and
' deleteWaybillPackage and editWaybillPackage need WaybillPackageID. Listing and searching return
' packages with only the id filled in. Failures show a message and return False or 0 for writes,
' while the two list methods return Nothing without a message.
Option Strict On
Imports MySql.Data.MySqlClient
Imports System.Globalization
Public Class WaybillPackage
    Dim _WaybillPackageid As Int32
    Dim _Waybill As waybill
    Dim _outgoingitem As outgoingitem
    ''' <summary>
    ''' One command object serves every call on this instance, so each method clears its parameters
    ''' and sets its own command type and text.
    ''' </summary>
    Dim _cm As New MySqlCommand
    Public Property WaybillPackageID() As Int32
        Get
            Return _WaybillPackageid
        End Get
        Set(ByVal value As Int32)
            _WaybillPackageid = value
        End Set
    End Property
    Public Property Waybill() As waybill
        Get
            Return _Waybill
        End Get
        Set(ByVal value As waybill)
            _Waybill = value
        End Set
    End Property
    Public Property outgoingitem() As outgoingitem
        Get
            Return _outgoingitem
        End Get
        Set(ByVal value As outgoingitem)
            _outgoingitem = value
        End Set
    End Property
    ''' <summary>
    ''' Omitted arguments give an id of 0 and no waybill or outgoing item.
    ''' </summary>
    Public Sub New(Optional pWaybillPackageid As Int32 = Nothing, Optional pWaybill As waybill = Nothing, Optional pOutgoingitem As outgoingitem = Nothing)
        _WaybillPackageid = pWaybillPackageid
        _Waybill = pWaybill
        _outgoingitem = pOutgoingitem
    End Sub
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '                   addWaybillPackage()
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Public Function addWaybillPackage(vItemID As Integer) As Boolean
        Try
            ' When connect() fails the function ends without a Return and yields False, the
            ' Boolean default.
            If connect() = True Then
                With _cm
                    Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addWaybillPackage"
                    .Parameters.Clear()
                    ' A missing Waybill or outgoingitem throws here, which the Catch turns into a
                    ' message and False.
                    .Parameters.AddWithValue("pWaybillID", Me.Waybill.waybillid)
                    .Parameters.AddWithValue("pOutgoingItemID", Me.outgoingitem.outgoingitemID)
                    .Parameters.AddWithValue("pItemID", vItemID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs even after Return True, so the connection is closed on success as on failure.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function

    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '                   searchvehiclename()
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Public Function searchvehiclename(ByVal sql As String) As ArrayList
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    Dim myout As String = ""
                    Dim add As String = ""
                    Dim comm As String = ""
                    Dim comm2(), splitOr() As String
                    Dim wordIndex As Integer = 0
                    ' Columns every search word is matched against; at present only Waybill.
                    comm2 = New String() {("Waybill")}
                    ' Extra spaces are dropped. Only an empty search gives an empty word, whose
                    ' pattern %% matches every non-null Waybill.
                    splitOr = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    .Parameters.Clear()
                    For Each word As String In splitOr
                        ' Joins this word's group to the previous one with ") or (", which is
                        ' empty for the first word.
                        comm += add
                        ' Resetting add keeps the first column of a group from being prefixed by "
                        ' or ".
                        add = ""
                        For Each column As String In comm2
                            comm += add
                            comm += column & " like @word" & wordIndex
                            ' Each word is wrapped in % signs, so it matches anywhere in the
                            ' column, and is passed as a parameter, not pasted into the SQL.
                            .Parameters.AddWithValue("@word" & wordIndex, "%" & word & "%")
                            ' The index runs across all words and columns, so every placeholder
                            ' name is unique.
                            wordIndex += 1
                            add = " or "
                        Next
                        add = ") or ("
                    Next
                    ' For "ab cd" this gives select * from WaybillPackages where ((Waybill like
                    ' @word0) or (Waybill like @word1)) with %ab% and %cd% bound, so a row
                    ' matching any word is returned.
                    myout = "select * from WaybillPackages where ((" & comm & "))"
                    .CommandText = myout
                    ' Must be set to Text because an earlier call on _cm may have left it as
                    ' StoredProcedure.
                    .CommandType = CommandType.Text
                    Dim WaybillPackagelist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Only the id is read; the waybill and outgoing item stay Nothing.
                        Dim WaybillPackage As New WaybillPackage(CType(dr("WaybillPackageid"), Int32), Nothing, Nothing)
                        WaybillPackagelist.Add(WaybillPackage)
                    End While
                    dr.Close()
                    Return WaybillPackagelist
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached when connect() fails or a query error was swallowed by the empty Catch; no
        ' message is shown.
        Return Nothing
    End Function
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '                   selectWaybillPackage()
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Public Function selectWaybillPackages() As ArrayList
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWaybillPackages"
                    ' Clearing removes parameters left on _cm by an earlier call, which would
                    ' otherwise be sent to this procedure.
                    .Parameters.Clear()
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim WaybillPackagelist As New ArrayList
                    While dr.Read
                        Dim WaybillPackage As New WaybillPackage(CType(dr("WaybillPackageid"), Int32), Nothing, Nothing)
                        WaybillPackagelist.Add(WaybillPackage)
                    End While
                    dr.Close()
                    Return WaybillPackagelist
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Nothing signals no connection or a swallowed error, unlike an empty list, which means no
        ' rows.
        Return Nothing
    End Function
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '                   editWaybillPackage()
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Public Function editWaybillPackage() As Boolean
        Try
            If connect() Then
                With _cm
                    Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editWaybillPackage"
                    .Parameters.Clear()
                    ' The stored id chooses the row to update; Waybill and outgoingitem supply its
                    ' new links.
                    .Parameters.AddWithValue("pWaybillPackageid", WaybillPackageID)
                    .Parameters.AddWithValue("pWaybillID", Me.Waybill.waybillid)
                    .Parameters.AddWithValue("pOutgoingitemID", Me.outgoingitem.outgoingitemID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The command may already have run when a later step fails, so False does not prove
            ' the row is unchanged.
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ' +++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '             deleteWaybillPackage ()
    ' +++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++ 
    Public Function deleteWaybillPackage() As Int32
        ' Returns 1 on success and 0 on an error; a failed connect() also gives 0, the Int32
        ' default.
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteWaybillPackage"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pWaybillPackageid", WaybillPackageID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' The message box uses an empty title, and the Finally still closes the connection.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
End Class
