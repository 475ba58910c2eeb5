' Keeps public holidays as month-and-day records in a MySQL publicholidays table and uses them to
' count chargeable leave days for an employee. Each database method assigns the shared connection
' _cn once connect() returns True, runs one command, shows any exception in a message box and
' closes that connection in its Finally block. WorkDays and WorkDaysMaternity store the end date
' and then call the Holidays or HolidaysMaternity scan. That scan walks the range one day at a
' time and loads the holiday list through selectHolidays. For a positive employee id it also
' writes or removes per-day leave rows. Those writes read Month, Day, Employee and endDate from
' the instance, so the scan sets them before each SaveLeaveDays or DeleteLeaveDays call.
Imports MySql.Data.MySqlClient
Imports System.Globalization
Public Class leavedays

    Dim _HolidayID As Integer
    Dim _Month As Integer
    Dim _name As String
    Dim _Day As Integer
    Dim _Year As Date
    ''' <summary>
    ''' Only employeeid is read from this object, by SaveLeaveDays and DeleteLeaveDays. The scans
    ''' rebuild it from the employee id with placeholder values for everything else.
    ''' </summary>
    Dim _Employee As employee
    ''' <summary>
    ''' Set by WorkDays, WorkDaysMaternity and the delete scans. Its Year goes with every leave row
    ''' in the range, so a range crossing a year boundary writes all its days under the end date's
    ''' year.
    ''' </summary>
    Dim endDate As Date
    Dim LeaveAuth As Boolean = False

    Public Property Month As Integer
        Get
            Return _Month
        End Get
        Set(ByVal value As Integer)
            Me._Month = value
        End Set
    End Property

    ''' <summary>
    ''' MonthName accepts only 1 to 12, so a default-constructed holiday with Month 0 has no name to
    ''' return.
    ''' </summary>
    Public ReadOnly Property GetMonthName As String
        Get
            Return MonthName(_Month)
        End Get
    End Property

    Public Property Day As Integer
        Get
            Return _Day
        End Get
        Set(ByVal value As Integer)
            Me._Day = value
        End Set
    End Property

    ''' <summary>
    ''' Uppercased on both set and get, so stored and compared names are always in upper case.
    ''' </summary>
    Public Property Name As String
        Get
            Return Me._name.ToUpper
        End Get
        Set(ByVal value As String)
            Me._name = value.ToUpper
        End Set
    End Property

    Public Property HolidayID As Integer
        Get
            Return Me._HolidayID
        End Get
        Set(ByVal value As Integer)
            Me._HolidayID = value
        End Set
    End Property

    Public Property Year As Date
        Get
            Return Me._Year
        End Get
        Set(ByVal value As Date)
            Me._Year = value
        End Set
    End Property

    Public Property Employee As employee
        Get
            Return _Employee
        End Get
        Set(ByVal value As employee)
            _Employee = value
        End Set
    End Property

    ''' <summary>
    ''' The defaults give an empty holiday. selectHolidays uses the full form to build one entry per
    ''' table row.
    ''' </summary>
    Public Sub New(Optional ByVal pHolidayID As Integer = 0, Optional ByVal pname As String = "", Optional ByVal pDay As Integer = 0, Optional ByVal pMonth As Integer = 0)
        Me.HolidayID = pHolidayID
        Me.Month = pMonth
        Me.Name = pname
        Me.Day = pDay
    End Sub
    ''' <summary>
    ''' Inserts through the addHoliday stored procedure using Name, Month and Day; HolidayID is not
    ''' sent. Returns True once the procedure runs, and False when connect() fails or the command
    ''' throws.
    ''' </summary>
    Public Function addHoliday() As Boolean
        Dim cmd As New MySqlCommand
        Dim UpperTitle As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addHoliday"
                    .Parameters.AddWithValue("pname", Me.Name)
                    .Parameters.AddWithValue("pMonth", Me.Month)
                    .Parameters.AddWithValue("pDay", Me.Day)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The command shares _cn, so this closes the shared connection itself before the next
            ' connect() call.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns holidays ordered by month and then day. The list is empty when the table has no
    ''' rows, and the result is Nothing when connect() fails or the query throws. The day-counting
    ''' scans read only Month and Day from each entry.
    ''' </summary>
    Public Function selectHolidays() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from publicholidays order by HolidayMonth asc,HolidayDay asc"
                    rd = .ExecuteReader
                    Dim holidayList As New ArrayList
                    Dim objholiday As leavedays
                    Do While rd.Read
                        ' Each row becomes a new leavedays, whose Name setter uppercases the
                        ' stored holiday name.
                        objholiday = New leavedays(CInt(rd.Item("HolidayID")), CStr(rd.Item("HolidayName")), CInt(rd.Item("HolidayDay")), CInt(rd.Item("HolidayMonth")))
                        holidayList.Add(objholiday)
                    Loop
                    rd.Close()
                    .Connection.Close()
                    Return holidayList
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
    ''' Updates the row identified by HolidayID through the editHoliday procedure, with the same
    ''' True/False result rules as addHoliday.
    ''' </summary>
    Public Function editHoliday() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editHoliday"
                    .Parameters.AddWithValue("pMonth", Me.Month)
                    .Parameters.AddWithValue("pName", Me.Name)
                    .Parameters.AddWithValue("pDay", Me.Day)
                    .Parameters.AddWithValue("pHolidayID", Me.HolidayID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes by HolidayID with a parameterised statement. Returns 1 after execution, and 0 on a
    ''' failed connect or an exception.
    ''' </summary>
    Public Function deleteHoliday() As Integer
        Dim mCMD As New MySqlCommand
        Try
            If connect() Then
                With mCMD
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from publicholidays where HolidayID = @HolidayID"
                    .Parameters.AddWithValue("@HolidayID", Me.HolidayID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If mCMD.Connection IsNot Nothing Then mCMD.Connection.Close()
            mCMD.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Counts the inclusive days from BegDate to pEndDate and subtracts what Holidays reports as
    ''' non-working. Example: Friday to Monday gives DateDiff 3, plus 1 is 4. Saturday and Sunday
    ''' make Holidays return 2, so the result is 2, or 1 if that Monday is a public holiday. If
    ''' pEndDate is before BegDate the scan loop never runs and the result is DateDiff + 1, which is
    ''' zero or negative.
    ''' </summary>
    Public Function WorkDays(ByVal BegDate As Date, ByVal pEndDate As Date, Optional ByVal empID As Integer = 0, Optional ByVal auth As Boolean = False, Optional ByVal LeaveType As String = "PAID ANNUAL LEAVE", Optional ByVal pLeaveID As Integer = 0) As Integer
        Me.endDate = pEndDate
        Me.LeaveAuth = auth
        ' EndDate resolves case-insensitively to the endDate field assigned above, which also
        ' supplies the year for any leave rows the scan writes.
        Dim days As Integer = DateDiff(DateInterval.Day, BegDate, EndDate) + 1 - Holidays(BegDate, EndDate, empID, LeaveType, pLeaveID)
        WorkDays = days

        Return WorkDays
    End Function
    ''' <summary>
    ''' Deducts only public holidays, so weekends count as leave days. Example: Friday to Monday
    ''' with no holidays returns 4.
    ''' </summary>
    Public Function WorkDaysMaternity(ByVal BegDate As Date, ByVal pEndDate As Date, Optional ByVal empID As Integer = 0, Optional ByVal auth As Boolean = False, Optional ByVal LeaveType As String = "PAID ANNUAL LEAVE", Optional ByVal pLeaveID As Integer = 0) As Integer
        Me.endDate = pEndDate
        Me.LeaveAuth = auth
        Dim days As Integer = DateDiff(DateInterval.Day, BegDate, EndDate) + 1 - HolidaysMaternity(BegDate, EndDate, empID, LeaveType, pLeaveID)
        Return days
    End Function

    Public Function DeleteWorkDays(ByVal BegDate As Date, ByVal EndDate As Date, Optional ByVal empID As Integer = 0) As Integer
        DeleteHolidays(BegDate, EndDate, empID)
    End Function
    Public Function DeleteWorkDaysMaternity(ByVal BegDate As Date, ByVal EndDate As Date, Optional ByVal empID As Integer = 0) As Integer
        DeleteHolidaysMaternity(BegDate, EndDate, empID)
    End Function

    ''' <summary>
    ''' Returns the number of uncharged days in the range: every Saturday and Sunday, plus each
    ''' weekday whose month and day match a holiday entry in any year. When lvEmpID is above zero it
    ''' also syncs leave rows. Each weekday is saved and then deleted again if it matches a holiday,
    ''' and each weekend day is deleted. endDate must already be set, as WorkDays does, because the
    ''' rows take their year from it.
    ''' </summary>
    Public Function Holidays(ByVal BegDate As Date, ByVal EndDate As Date, ByVal lvEmpID As Integer, ByVal vLeaveType As String, ByVal vLeaveID As Integer) As Integer
        Dim count As Integer
        Dim Publicholidays As ArrayList
        Dim i As Integer
        Dim D As Date
        Dim j As Integer
        Publicholidays = selectHolidays()
        j = DateDiff(DateInterval.Day, BegDate, EndDate)
        For i = 0 To j
            D = DateAdd(DateInterval.Day, i, BegDate)
            ' Weekday counts Sunday as day 1, so values 2 to 6 are Monday to Friday.
            If (Weekday(D) > 1) And (Weekday(D) < 7) Then
                If lvEmpID > 0 Then
                    Me.Month = D.Month
                    Me.Day = D.Day
                    Me.Employee = New employee(lvEmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                    ' Month, Day and Employee stay on the instance after this call, so a
                    ' DeleteLeaveDays in the holiday loop below removes this same date.
                    SaveLeaveDays(vLeaveType, vLeaveID)
                End If
                ' When the holiday list could not be loaded, weekdays are all treated as working
                ' days.
                If Publicholidays IsNot Nothing Then
                    For Each objHoliday As leavedays In Publicholidays
                        If DatePart("m", D) = objHoliday.Month Then
                            If DatePart("d", D) = objHoliday.Day Then
                                ' Each matching entry adds one, so two holiday rows with the same
                                ' month and day count that date twice.
                                count += 1
                                If lvEmpID > 0 Then
                                    DeleteLeaveDays()
                                End If
                            End If
                        End If
                    Next
                End If
            Else
                ' A Saturday or Sunday is never charged, and any leave row for it is removed.
                count += 1
                If lvEmpID > 0 Then
                    Me.Month = D.Month
                    Me.Day = D.Day
                    Me.Employee = New employee(lvEmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                    DeleteLeaveDays()
                End If
            End If
        Next
        Return count
    End Function


    ''' <summary>
    ''' Counts weekday public holidays plus Sundays in the inclusive range. Saturdays add nothing
    ''' and no leave rows are touched. Example: Saturday to Monday with a Monday holiday returns 2,
    ''' one for Sunday and one for Monday.
    ''' </summary>
    Public Function HolidaysAndSunday(ByVal BegDate As Date, ByVal EndDate As Date) As Integer
        Dim count As Integer
        Dim publicholidays As ArrayList
        Dim i As Integer
        Dim D As Date
        Dim j As Integer
        publicholidays = selectHolidays()
        j = DateDiff(DateInterval.Day, BegDate, EndDate)
        For i = 0 To j
            D = DateAdd(DateInterval.Day, i, BegDate)
            If (Weekday(D) > 1) And (Weekday(D) < 7) Then
                For Each objHoliday As leavedays In publicholidays
                    If DatePart("m", D) = objHoliday.Month Then
                        If DatePart("d", D) = objHoliday.Day Then
                            count += 1
                        End If
                    End If
                Next


            ElseIf WeekdayName(Weekday(D)) = "Sunday" Then
                count += 1
            End If
        Next
        Return count
    End Function

    ''' <summary>
    ''' Runs the same scan as Holidays without the weekday test. Every day in the range, weekends
    ''' included, is saved for the employee, and only dates matching a holiday are counted and then
    ''' deleted again.
    ''' </summary>
    Public Function HolidaysMaternity(ByVal BegDate As Date, ByVal EndDate As Date, ByVal lvEmpID As Integer, ByVal vLeaveType As String, ByVal vLeaveID As Integer) As Integer
        Dim count As Integer
        Dim Publicholidays As ArrayList
        Dim i As Integer
        Dim D As Date
        Dim j As Integer
        Publicholidays = selectHolidays()
        j = DateDiff(DateInterval.Day, BegDate, EndDate)
        For i = 0 To j
            D = DateAdd(DateInterval.Day, i, BegDate)
            If lvEmpID > 0 Then
                Me.Month = D.Month
                Me.Day = D.Day
                Me.Employee = New employee(lvEmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                SaveLeaveDays(vLeaveType, vLeaveID)
            End If
            For Each objHoliday As leavedays In Publicholidays
                If DatePart("m", D) = objHoliday.Month Then
                    If DatePart("d", D) = objHoliday.Day Then
                        count += 1
                        If lvEmpID > 0 Then
                            DeleteLeaveDays()
                        End If
                    End If
                End If
            Next
        Next
        Return count
    End Function


    ''' <summary>
    ''' Removes the employee's leave rows for Monday to Friday in the range and leaves weekend rows
    ''' alone. Nothing happens when lvEmpID is zero or less. endDate is assigned first because
    ''' EndDate below resolves to that field and DeleteLeaveDays takes the year from it.
    ''' </summary>
    Public Function DeleteHolidays(ByVal BegDate As Date, ByVal pEndDate As Date, ByVal lvEmpID As Integer) As Integer
        Me.endDate = pEndDate
        Dim i As Integer
        Dim D As Date
        Dim j As Integer
        j = DateDiff(DateInterval.Day, BegDate, EndDate)
        For i = 0 To j
            D = DateAdd(DateInterval.Day, i, BegDate)
            If (Weekday(D) > 1) And (Weekday(D) < 7) Then
                If lvEmpID > 0 Then
                    Me.Month = D.Month
                    Me.Day = D.Day
                    Me.Employee = New employee(lvEmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                    DeleteLeaveDays()
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Like DeleteHolidays, but it removes rows for every calendar day in the range, weekends
    ''' included, matching how HolidaysMaternity saved them.
    ''' </summary>
    Public Function DeleteHolidaysMaternity(ByVal BegDate As Date, ByVal pEndDate As Date, ByVal lvEmpID As Integer) As Integer
        Me.endDate = pEndDate
        Dim i As Integer
        Dim D As Date
        Dim j As Integer
        j = DateDiff(DateInterval.Day, BegDate, EndDate)
        For i = 0 To j
            D = DateAdd(DateInterval.Day, i, BegDate)
            If lvEmpID > 0 Then
                Me.Month = D.Month
                Me.Day = D.Day
                Me.Employee = New employee(lvEmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                DeleteLeaveDays()
            End If
        Next
    End Function

    ''' <summary>
    ''' Writes one leave row through the SaveLeaveDays procedure for the current Month, Day and
    ''' employee, with the year from endDate and the caller's leave type and leave id. Errors are
    ''' shown and then swallowed, so the scan moves on to the next day and its count is unaffected.
    ''' </summary>
    Private Sub SaveLeaveDays(ByVal LeaveType As String, ByVal mLeaveID As Integer)
        Dim mCMD As New MySqlCommand

        Try
            If connect() Then
                With mCMD
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SaveLeaveDays"
                    .Parameters.AddWithValue("pMonth", Me.Month)
                    .Parameters.AddWithValue("pYear", Me.endDate.Year)
                    .Parameters.AddWithValue("pDay", Me.Day)
                    .Parameters.AddWithValue("pEmployeeID", Me.Employee.employeeid)
                    .Parameters.AddWithValue("pLeaveType", LeaveType)
                    .Parameters.AddWithValue("pLeaveID", mLeaveID)
                    .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mCMD.Connection IsNot Nothing Then mCMD.Connection.Close()
            mCMD.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Passes only month, endDate's year, day and employee id to the DeleteLeaveDays procedure; the
    ''' leave type and leave id are not sent. Errors are shown and swallowed, as in SaveLeaveDays.
    ''' </summary>
    Private Sub DeleteLeaveDays()
        Dim mCMD As New MySqlCommand

        Try
            If connect() Then
                With mCMD
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteLeaveDays"
                    .Parameters.AddWithValue("pMonth", Me.Month)
                    .Parameters.AddWithValue("pYear", Me.endDate.Year)
                    .Parameters.AddWithValue("pDay", Me.Day)
                    .Parameters.AddWithValue("pEmployeeID", Me.Employee.employeeid)
                    .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mCMD.Connection IsNot Nothing Then mCMD.Connection.Close()
            mCMD.Dispose()
        End Try
    End Sub

End Class
