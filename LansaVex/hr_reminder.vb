' Represents one HR reminder record and moves it to and from a MySQL database through stored
' procedures. Each method opens the connection with connect(), uses the same _cn connection, and
' closes it in its Finally block. The write methods read this instance's state, set through the
' constructor or properties. The select methods build new hr_reminder objects from reader rows and
' return them in an ArrayList. Department and staff links are separate calls keyed on
' HrReminderID, so the reminder's ID must be known before they are used, for example from
' addActivityhr_reminder. Failures reach callers only as 0, False or Nothing, sometimes after a
' message box.
Imports MySql.Data.MySqlClient
''' <summary>
''' If the object goes through a formatter that honours this attribute, every field's type must be
''' serializable too, including fixedasset, hr_remindertype, employee and the backing fields of the
''' dept and employee auto-properties.
''' </summary>
<Serializable()>
Public Class hr_reminder

    ''' <summary>
    ''' Filled from the constructor's first argument despite that argument's name. The edit, link
    ''' and delete methods send it as the reminder ID, and it stays 0 until set.
    ''' </summary>
    Private _hr_reminderid As Integer
    Private _venue As String
    ''' <summary>
    ''' Only the write methods dereference this (Asset.assetID), so it must be set before
    ''' addActivityhr_reminder or editvenuehr_remindertype. Rows from selectAllhr_reminders,
    ''' selectAllhr_reminderAlert and selectvenuehr_remindertype leave it Nothing.
    ''' </summary>
    Private _asset As fixedasset
    Private _hr_remindertype As hr_remindertype
    ''' <summary>
    ''' When the constructor's date arguments are omitted, both dates hold the default Date value.
    ''' </summary>
    Private _NextReminderDate As Date
    Private _lastreneweddate As Date
    Private _lastrenewedby As employee
    Private _details As String
    ''' <summary>
    ''' Holds the value read from the ItemFinished or Closed column and is sent as pItemFinished on
    ''' edit; it is 0 when never set.
    ''' </summary>
    Private _itemFinished As Short

    ''' <summary>
    ''' Read only by the department link methods through FromDept.deptid, so it must be set before
    ''' calling them.
    ''' </summary>
    Public Property FromDept As dept
    ''' <summary>
    ''' Read only by the staff link methods through FromStaff.employeeid, so it must be set before
    ''' calling them.
    ''' </summary>
    Public Property FromStaff As employee

    Public Property HrReminderID() As Integer
        Get
            Return (_hr_reminderid)
        End Get
        Set(ByVal Value As Integer)
            _hr_reminderid = Value
        End Set
    End Property

    Public Property Asset() As fixedasset
        Get
            Return (_asset)
        End Get
        Set(ByVal Value As fixedasset)
            _asset = Value
        End Set
    End Property

    ''' <summary>
    ''' Uppercases on both set and get, so "hall b" is stored and returned as "HALL B". ToUpper is
    ''' called on the value, so a Nothing venue cannot be set or read; this is why the constructor
    ''' defaults to "".
    ''' </summary>
    Public Property venue() As String
        Get
            Return (_venue.ToUpper)
        End Get
        Set(ByVal Value As String)
            _venue = Value.ToUpper
        End Set
    End Property


    Public Property NextReminderDate() As Date
        Get
            Return (_NextReminderDate)
        End Get
        Set(ByVal Value As Date)
            _NextReminderDate = Value
        End Set
    End Property

    Public Property hr_remindertype() As hr_remindertype
        Get
            Return (_hr_remindertype)
        End Get
        Set(ByVal Value As hr_remindertype)
            _hr_remindertype = Value
        End Set
    End Property

    Public Property LastRenewedBy() As employee
        Get
            Return (_lastrenewedby)
        End Get
        Set(ByVal Value As employee)
            _lastrenewedby = Value
        End Set
    End Property
    Public Property LastRenewedDate() As Date
        Get
            Return (_lastreneweddate)
        End Get
        Set(ByVal Value As Date)
            _lastreneweddate = Value
        End Set
    End Property
    ''' <summary>
    ''' Follows the same uppercase rule as venue. The constructor's default of a single space keeps
    ''' the field non-Nothing when no details are given.
    ''' </summary>
    Public Property Details() As String
        Get
            Return (_details.ToUpper)
        End Get
        Set(ByVal Value As String)
            _details = Value.ToUpper
        End Set
    End Property
    Public Property ItemFinished As Short
        Get
            Return _itemFinished
        End Get
        Set(value As Short)
            _itemFinished = value
        End Set
    End Property

    ''' <summary>
    ''' Every parameter is optional, so the select methods can fill, by position, only the columns
    ''' their procedure returns; nine empty slots followed by a dept put it in pfromDept. Omitted
    ''' Integer and Short arguments become 0 and omitted objects become Nothing.
    ''' </summary>
    Sub New(Optional ByVal phr_remindertypeid As Integer = Nothing,
            Optional ByVal pvenue As String = "",
            Optional ByVal phr_remindertype As hr_remindertype = Nothing,
            Optional ByVal pNextReminderDate As Date = Nothing,
            Optional ByVal pLastRenewedDate As Date = Nothing,
            Optional ByVal pDetails As String = " ",
            Optional ByVal pLastRenewedby As employee = Nothing,
        Optional ByVal pItemFinished As Short = Nothing,
            Optional pAsset As Fixedasset = Nothing,
            Optional pfromDept As Dept = Nothing,
            Optional pfromStaff As Employee = Nothing)

        ' The first argument is the reminder's own ID, not a type ID, whatever its name says.
        _hr_reminderid = phr_remindertypeid
        ' Assigned through the property so the stored venue is uppercased; Details below is set
        ' the same way.
        venue = pvenue
        _hr_remindertype = phr_remindertype
        _NextReminderDate = pNextReminderDate
        _lastreneweddate = pLastRenewedDate
        _lastrenewedby = pLastRenewedby
        ItemFinished = pItemFinished
        Details = pDetails
        Asset = pAsset
        FromDept = pfromDept
        FromStaff = pfromStaff

    End Sub

    ''' <summary>
    ''' Inserts the reminder through addhr_reminder and returns the new ID that the procedure writes
    ''' to the pReminderID output parameter. Returns 0 when connect() fails or any step throws,
    ''' including when hr_remindertype or Asset is Nothing. ItemFinished and LastRenewedBy are not
    ''' sent.
    ''' </summary>
    Public Function addActivityhr_reminder() As Integer
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addhr_reminder"
                    .Parameters.AddWithValue("pVenue", venue)
                    .Parameters.AddWithValue("pReminderTypeID", hr_remindertype.hr_remindertypeid)
                    .Parameters.AddWithValue("pNextReminderDate", NextReminderDate)
                    .Parameters.AddWithValue("pLastRenewedDate", LastRenewedDate)
                    .Parameters.AddWithValue("pDetails", Details)
                    .Parameters.AddWithValue("pAssetID", Asset.assetID)
                    ' The output parameter is declared with a type and direction before execution
                    ' so the procedure's value can be read back after ExecuteNonQuery.
                    .Parameters.Add("pReminderID", MySqlDbType.Int32)
                    .Parameters("pReminderID").Direction = ParameterDirection.Output

                    .ExecuteNonQuery()
                    ' The Finally block still runs after this Return, closing the connection once
                    ' the output value has been read.
                    Return .Parameters("pReminderID").Value
                End With
            End If

        Catch ex As Exception
            ' Shows the error to the user, then reports failure as 0, the same value returned when
            ' connect() fails.
            MsgBox(ex.Message)
            Return 0
        Finally
            ' cmd.Connection is _cn, so each method leaves it closed, and every method here calls
            ' connect() again before using it.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return 0
    End Function
    ''' <summary>
    ''' Lists reminders for the current venue through selectlogcompanyhr_reminders, sending venue
    ''' under the parameter name pvehicleid. Rows carry ItemFinished but no asset or renewer.
    ''' </summary>
    Public Function selectvenuehr_remindertype() As ArrayList
        Dim cmd As New MySqlCommand,
        rd As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectlogcompanyhr_reminders"
                    .Parameters.AddWithValue("pvehicleid", venue)
                    rd = .ExecuteReader

                    Dim del As hr_reminder,
                        dels As New ArrayList
                    ' Each row becomes a new hr_reminder, with the reader's values converted
                    ' implicitly to the constructor's parameter types.
                    While rd.Read
                        del = New hr_reminder(rd("hr_reminderid"), rd("venue"),
                                          New hr_remindertype(rd("hr_remindertypeid"), rd("Activity"), ""),
                                          rd("NextReminderDate"), rd("ReminderDate"), rd("ReminderDetails"), Nothing, rd("ItemFinished"))
                        dels.Add(del)
                    End While
                    rd.Close()
                    ' Returns an empty list when no rows match. Nothing comes back only when
                    ' connect() fails or an exception is swallowed, so callers must handle both
                    ' cases.
                    Return dels
                End With
            End If

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing

    End Function
    ''' <summary>
    ''' Fetches the reminders that selectHRActivityRemindersByDate returns for the range d1 to d2.
    ''' Unlike the venue query, it reads the ID from HrReminderID and the type from ActivityID, and
    ''' builds a fixedasset from AssetID and Description.
    ''' </summary>
    Public Function selectHR_remindersByDate(ByVal d1 As Date, d2 As Date) As ArrayList
        Dim cmd As New MySqlCommand,
       rd As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectHRActivityRemindersByDate"
                    .Parameters.AddWithValue("pdate1", d1)
                    .Parameters.AddWithValue("pdate2", d2)
                    rd = .ExecuteReader

                    Dim del As hr_reminder,
                       dels As New ArrayList
                    While rd.Read
                        ' The Closed column lands in the eighth argument, pItemFinished, and
                        ' LastRenewedBy is left Nothing.
                        del = New hr_reminder(rd("HrReminderID"),
                                          rd("venue"),
                                          New hr_remindertype(rd("ActivityID"),
                                                              rd("Activity"),
                                                              ""),
                                          rd("NextReminderDate"),
                                          rd("ReminderDate"),
                                          rd("ReminderDetails"),
                                          Nothing,
                                          rd("Closed"),
                                          New Fixedasset(rd("AssetID"),
                                                         rd("Description"), ""))

                        dels.Add(del)
                    End While
                    rd.Close()
                    Return dels
                End With
            End If

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing

    End Function
    ''' <summary>
    ''' Keyed on this object's HrReminderID but still returns an ArrayList, so callers receive zero
    ''' or more rows. Row mapping matches selectHR_remindersByDate.
    ''' </summary>
    Function selectHRActivityRemindersByID() As ArrayList
        Dim cmd As New MySqlCommand,
      rd As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectHRActivityRemindersByID"
                    .Parameters.AddWithValue("pReminderID", HrReminderID)
                    rd = .ExecuteReader

                    Dim del As hr_reminder,
                        dels As New ArrayList
                    While rd.Read
                        del = New hr_reminder(rd("HrReminderID"),
                                          rd("venue"),
                                          New hr_remindertype(rd("ActivityID"),
                                                              rd("Activity"),
                                                              ""),
                                          rd("NextReminderDate"),
                                          rd("ReminderDate"),
                                          rd("ReminderDetails"),
                                          Nothing,
                                          rd("Closed"),
                                          New fixedasset(rd("AssetID"), rd("Description"), ""))

                        dels.Add(del)
                    End While
                    rd.Close()
                    Return dels
                End With
            End If

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Loads reminders through selectAllhr_reminders. This is the only reader here that fills
    ''' LastRenewedBy, built as an employee from the lastRenewedBy column; ItemFinished stays 0 and
    ''' Asset stays Nothing.
    ''' </summary>
    Public Function selectAllhr_reminders() As ArrayList
        Dim cmd As New MySqlCommand,
       rd As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllhr_reminders"
                    rd = .ExecuteReader

                    Dim del As hr_reminder,
                        dels As New ArrayList
                    While rd.Read
                        del = New hr_reminder(rd("hr_reminderid"), rd("venue"),
                                          New hr_remindertype(rd("hr_remindertypeid"), rd("Activity"), ""),
                                          rd("NextReminderDate"), rd("ReminderDate"), rd("ReminderDetails"),
                                          New employee(rd("lastRenewedBy")))

                        dels.Add(del)
                    End While
                    rd.Close()
                    Return dels
                End With
            End If

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing

    End Function
    ''' <summary>
    ''' Loads alert rows through selecthr_reminderAlerts using only the first six constructor
    ''' arguments. Renewer, ItemFinished, asset and links are left at their defaults.
    ''' </summary>
    Public Function selectAllhr_reminderAlert() As ArrayList
        Dim cmd As New MySqlCommand,
       rd As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecthr_reminderAlerts"
                    rd = .ExecuteReader

                    Dim del As hr_reminder,
                        dels As New ArrayList
                    While rd.Read
                        del = New hr_reminder(rd("hr_reminderid"), rd("venue"),
                                          New hr_remindertype(rd("hr_remindertypeid"), rd("Activity"), ""),
                                          rd("NextReminderDate"), rd("ReminderDate"), rd("ReminderDetails"))

                        dels.Add(del)
                    End While
                    rd.Close()
                    Return dels
                End With
            End If

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing

    End Function
    ''' <summary>
    ''' Updates the stored reminder identified by HrReminderID through edithr_reminder, including
    ''' ItemFinished and LastRenewedDate. Returns True once the procedure runs, and False with no
    ''' message when there is no connection or anything throws.
    ''' </summary>
    Public Function editvenuehr_remindertype() As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edithr_reminder"
                    .Parameters.AddWithValue("pReminderID", HrReminderID)
                    .Parameters.AddWithValue("pVenue", venue)
                    ' hr_remindertype and Asset must both be set; otherwise the dereference throws
                    ' and the method returns False.
                    .Parameters.AddWithValue("premindertypeid", hr_remindertype.hr_remindertypeid)
                    .Parameters.AddWithValue("pNextReminderDate", NextReminderDate)
                    .Parameters.AddWithValue("pAssetID", Asset.assetID)
                    .Parameters.AddWithValue("pDetails", Details)
                    .Parameters.AddWithValue("pItemFinished", ItemFinished)
                    .Parameters.AddWithValue("pLastRenewedDate", LastRenewedDate)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Links this reminder to FromDept through savehractivitydept. Returns 1 after the call; on
    ''' failure it shows the error and returns 0.
    ''' </summary>
    Function saveHRactivitydept() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "savehractivitydept"
                    .Parameters.AddWithValue("pHrReminderID", HrReminderID)
                    .Parameters.AddWithValue("pDeptID", FromDept.deptid)

                    .ExecuteNonQuery()


                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Takes the same two parameters as saveHRactivitydept but calls Edithractivitydept. Only the
    ''' reminder ID and dept ID are passed, so the procedure decides which row changes.
    ''' </summary>
    Function UpdateHRactivitydept() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Edithractivitydept"
                    .Parameters.AddWithValue("pHrReminderID", HrReminderID)
                    .Parameters.AddWithValue("pDeptID", FromDept.deptid)

                    .ExecuteNonQuery()


                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function


    ''' <summary>
    ''' Staff counterpart of UpdateHRactivitydept, passing FromStaff.employeeid as pStaffID; returns
    ''' 1 or 0 in the same way.
    ''' </summary>
    Function UpdateHRactivitystaff() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditHRactivitystaff"
                    .Parameters.AddWithValue("pHrReminderID", HrReminderID)
                    .Parameters.AddWithValue("pStaffID", FromStaff.employeeid)
                    .ExecuteNonQuery()


                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Staff counterpart of saveHRactivitydept. It needs both HrReminderID and FromStaff set, and
    ''' shows the error before returning 0.
    ''' </summary>
    Function saveHRactivitystaff() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "savehractivitystaff"
                    .Parameters.AddWithValue("pHrReminderID", HrReminderID)
                    .Parameters.AddWithValue("pStaffID", FromStaff.employeeid)

                    .ExecuteNonQuery()

                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Removes the dept link identified by the pair FromDept.deptid and HrReminderID. The error box
    ''' uses the exclamation style with an empty title.
    ''' </summary>
    Function deleteReminderDept() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteReminderDept"
                    .Parameters.AddWithValue("pDeptID", FromDept.deptid)
                    .Parameters.AddWithValue("phrreminderid", HrReminderID)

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
        Return 0
    End Function


    ''' <summary>
    ''' Removes the staff link identified by FromStaff.employeeid and HrReminderID, returning 1 on
    ''' success and 0 on failure.
    ''' </summary>
    Function deleteReminderStaff() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteReminderStaff"
                    .Parameters.AddWithValue("pStaffID", FromStaff.employeeid)
                    .Parameters.AddWithValue("phrreminderid", HrReminderID)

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
        Return 0
    End Function

    ''' <summary>
    ''' Returns the departments linked to HrReminderID, each wrapped in an otherwise empty
    ''' hr_reminder. Only the FromDept of each item is filled, and it carries just the deptID
    ''' column.
    ''' </summary>
    Function selectHRReminderDept() As ArrayList
        Dim cmd As New MySqlCommand,
        rd As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectReminderDept"
                    .Parameters.AddWithValue("pHrReminderID", HrReminderID)
                    rd = .ExecuteReader
                    Dim addel As hr_reminder, dels As New ArrayList
                    While rd.Read
                        ' Nine skipped positions put the dept in the tenth parameter, pfromDept.
                        ' Everything else takes its default, so venue is "" and Details is " ".
                        addel = New hr_reminder(, , , , ,
                                            , , , , New dept(rd("deptID"), "", Nothing))
                        dels.Add(addel)
                    End While
                    rd.Close()
                    Return dels
                End With
            End If

        Catch ex As Exception
            ' Unlike the row readers above, this method shows the error before returning Nothing.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the staff linked to HrReminderID, each wrapped in an otherwise empty hr_reminder
    ''' whose FromStaff is built from the EmployeeID column.
    ''' </summary>
    Function SelectHRReminderStaff() As ArrayList
        Dim cmd As New MySqlCommand,
        rd As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectHRReminderStaff"
                    .Parameters.AddWithValue("pHrReminderID", HrReminderID)
                    rd = .ExecuteReader
                    Dim addel As hr_reminder, dels As New ArrayList
                    While rd.Read
                        ' Ten skipped positions reach the eleventh parameter, pfromStaff.
                        addel = New hr_reminder(, , , , ,
                                            , , , , , New Employee(rd("EmployeeID")))
                        dels.Add(addel)
                    End While
                    rd.Close()
                    Return dels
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
    ''' Deletes the reminder identified by HrReminderID through deletecompanyhr_reminder, returning
    ''' 1 on success and 0 after showing the error.
    ''' </summary>
    Function deleteCompanyhr_reminder() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecompanyhr_reminder"
                    .Parameters.AddWithValue("phr_reminderid", HrReminderID)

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
        Return 0
    End Function
    ''' <summary>
    ''' Asynchronous fetch of reminders filtered by employee and department, with row mapping
    ''' matching selectHR_remindersByDate. Only ExecuteReaderAsync is awaited; the row loop reads
    ''' synchronously.
    ''' </summary>
    Public Async Function selectHR_remindersAlert(ByVal EmpID As Integer, ByVal deptID As Integer) As Task(Of ArrayList)
        Dim cmd As New MySqlCommand,
       rd As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectHRreminders"
                    .Parameters.AddWithValue("pEmployeeID", EmpID)
                    .Parameters.AddWithValue("pDeptID", deptID)
                    ' The Finally block runs only after the awaited reader and loop finish, so the
                    ' connection stays open across the await.
                    rd = Await .ExecuteReaderAsync

                    Dim del As hr_reminder,
                       dels As New ArrayList
                    While rd.Read
                        del = New hr_reminder(rd("HrReminderID"),
                                          rd("venue"),
                                          New hr_remindertype(rd("ActivityID"),
                                                              rd("Activity"),
                                                              ""),
                                          rd("NextReminderDate"),
                                          rd("ReminderDate"),
                                          rd("ReminderDetails"),
                                          Nothing,
                                          rd("Closed"),
                                          New fixedasset(rd("AssetID"),
                                                         rd("Description"), ""))

                        dels.Add(del)
                    End While
                    rd.Close()
                    Return dels
                End With
            End If

        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        ' The task yields Nothing, with no message, when connect() fails or an exception is
        ' swallowed.
        Return Nothing

    End Function
End Class
