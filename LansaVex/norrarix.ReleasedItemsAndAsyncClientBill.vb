' Reads rows from MySQL stored procedures and turns each row into a norrarix object, filling only
' the fields the query returns and passing fixed placeholder values for the rest. Two of the
' readers are synchronous and use connect(); the third is asynchronous and uses connectAsync().
' All three share the _cn connection, and each queries only after its connect call returns True.
' The synchronous readers silently return Nothing on any exception, while the asynchronous one
' shows a message box first.
Imports MailKit.Net.Smtp
Imports MailKit
Imports MimeKit
Imports MySql.Data.MySqlClient
Imports System
Imports System.Data
Imports System.Drawing.Text

Partial Public Class norrarix

    ''' <summary>
    ''' Runs trackingselectreleased and builds one norrarix per row. It returns Nothing when
    ''' connect() fails or anything throws, because the empty Catch falls through to the final
    ''' Return.
    ''' </summary>
    Public Function selectReleased() As ArrayList

        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "trackingselectreleased"
                    Dim itemlist As New ArrayList
                    rd = .ExecuteReader
                    Dim released As norrarix
                    While rd.Read
                        ' Only the client name, ocean master id, bill of lading, container number,
                        ' house bill and release date come from the row. The "Expected" status,
                        ' the trailing 7 and every other argument are constants.
                        released = New norrarix(rd("norrarixid"), New client(0, rd("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0),
                                                         "", New OceanMaster(rd("oceanmasterid"), Nothing, "", 0, rd("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, rd("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, Nothing, Nothing, "", 7), rd("housebilloflading"), 0D, 0D, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing,
                                                         New trackingrelease(Nothing, False, rd("releasedate"), Nothing, False, Nothing, "", False, Nothing, False, False, False, "", "", "", False, Nothing, Nothing, "", Nothing, 0D, 0D, 0D, Nothing, "", Nothing), True, Nothing, "", Nothing)
                        itemlist.Add(released)
                    End While
                    ' The reader is closed before returning. The Finally block still runs after
                    ' the Return, so the connection is closed on the success path too.
                    rd.Close()
                    Return itemlist
                End With
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        ' This line is reached only when connect() returned False or an exception was swallowed.
        Return Nothing
        End Function
    ''' <summary>
    ''' Passes houseid to selecttrackingitem as the phouseid parameter and returns the matching
    ''' items in reader order.
    ''' </summary>
    Public Function selectitem(houseid As Integer) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingitem"
                    .Parameters.AddWithValue("phouseid", houseid)
                    rd = .ExecuteReader
                    Dim itemlist As New ArrayList
                    Dim item As norrarix
                    While rd.Read
                        ' The category column is converted with CType to Boolean, so a nonzero
                        ' numeric value becomes True. A NULL description makes CStr throw, which
                        ' the empty Catch turns into a Nothing result.
                        item = New norrarix(rd("norrarixid"), Nothing, "", Nothing, "", 0D, 0D, CStr(rd("description")), "", Nothing, Nothing, False, CType(rd("category"), Boolean), "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        itemlist.Add(item)
                    End While
                    rd.Close()
                    Return itemlist
                End With
            End If
        Catch ex As Exception

        Finally
            ' Runs on every path, including after the Return inside the Try.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up client bills for a master bill of lading. It returns an empty list when
    ''' connectAsync() returns False, and Nothing after showing the message box if any step throws.
    ''' </summary>
    Public Async Function selectClientBillMBLAsync(masterBL As String) As Task(Of List(Of norrarix))
        Dim selectClientBill As New List(Of norrarix)

        Try
            If Await connectAsync() = True Then
                ' The Using block disposes the shared _cn when it ends, so the Finally check
                ' usually finds the connection already closed on the normal path.
                Using cn = _cn
                    Using cmd As New MySqlCommand

                        With cmd
                            .Connection = _cn
                            .CommandType = System.Data.CommandType.StoredProcedure
                            .CommandText = "selectclientbillMasterBL"
                            .Parameters.AddWithValue("pmasterBL", masterBL)

                            Using rd As MySqlDataReader = Await .ExecuteReaderAsync()
                                While Await rd.ReadAsync()
                                    ' Weight and volume fall back to 0 when the column is DBNull,
                                    ' so a NULL weight yields 0D. The other columns are cast
                                    ' directly with CInt or CStr, so a NULL in any of them throws
                                    ' and ends in the Catch.
                                    Dim hse As New norrarix(CInt(rd("norrarixid")),
                                     New client(CInt(rd("clientid")),
                                                CStr(rd("clientname")), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0),
                                     CStr(rd("notify")),
                                    New OceanMaster(CInt(rd("oceanmasterid")), Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, CStr(rd("containernumber")), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", CStr(rd("ContainerMix")), CInt(rd("20FT")), CInt(rd("40FT")), 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                    CStr(rd("HouseBillOfLading")),
                                    CDec(If(rd("weight") Is DBNull.Value, 0.0, rd("weight"))),
                                    CDec(If(rd("volume") Is DBNull.Value, 0.0, rd("volume"))),
                                    CStr(rd("Description")),
                                        CStr(rd("trackingstatus")),
                                        New User(CInt(rd("userid")), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                        Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing)

                                    ' Rows are added in the order the stored procedure returns
                                    ' them.
                                    selectClientBill.Add(hse)

                                End While
                            End Using
                        End With
                    End Using
                End Using
            End If
        Catch exmbl As Exception
            MsgBox(exmbl.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            ' Closes the connection only if it is still open, which covers exceptions raised
            ' before the Using block disposed it.
            If _cn IsNot Nothing AndAlso _cn.State = ConnectionState.Open Then _cn.Close()
        End Try
        ' Holds every row read, or nothing if connectAsync() returned False.
        Return selectClientBill

    End Function
End Class
