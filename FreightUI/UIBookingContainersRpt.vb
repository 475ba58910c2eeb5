' A form that shows the containers of one booking and a booking print list in two report viewers,
' and lets the user pick a date range, list bookings by loading date, check some of them and
' print. On load it fills the company details and the booking's containers into the DsContainers
' dataset, then refreshes both viewers. Refresh lists bookings for the chosen dates, and Print
' passes each checked booking to booking.SetPrintList with the flag True, reloads the print list
' into viewer 2, then makes a second pass with the flag False. Every query goes through the shared
' connection mycon and the shared adapter MySqlDataAdapter1, and the worker timer clears the
' status label after each message.
Imports LansaVex
Public Class UIBookingContainersRpt
    ''' <summary>
    ''' Shared by every query method; each of them closes this connection in its Finally block, so
    ''' each call must reconnect through connect.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Booking whose containers ContainerList loads; it stays 0 when the parameterless constructor
    ''' is used.
    ''' </summary>
    Dim BookID As Integer
    ''' <summary>
    ''' Flag passed to booking.SetPrintList; btnPrint_Click sets it to True for the first pass and
    ''' back to False for the second.
    ''' </summary>
    Dim InOut As Boolean = False

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Sub New(ByVal pID As Integer)
        InitializeComponent()
        ' Must be set before Load fires, because ContainerList reads it there.
        BookID = pID
    End Sub


    Private Sub UIPermitContainers_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Both tables are filled before the viewers refresh, so the reports render with data on
        ' first display.
        companyDetails()
        ContainerList()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub

    Private Sub LoadClientBookings()
        Try
            Dim i As Integer = 0
            Dim F1 As New LansaVex.booking
            Dim bookingsList As ArrayList
            ' Cleared first so repeated refreshes replace the rows instead of adding to them.
            lvResults.Items.Clear()

            ' Only the date part of each picker is used, so a time left in a picker value does not
            ' shift the range.
            bookingsList = F1.SelectLoadingBookingByDate(dtpFdatefrom.Value.Date, dtpFdateto.Value.Date)

            For Each B1 As LansaVex.booking In bookingsList
                Dim lvi As New ListViewItem(B1.BookingNumber)
                ' The booking id goes into column 1, which SetPrintList later parses with CInt to
                ' find each checked booking.
                lvi.SubItems.Add(CStr(B1.bookingid))
                lvi.Tag = B1
                lvResults.Items.Add(lvi)
                i += 1
            Next

            ' Picks the singular text for exactly one row, for example "1 Record Found" versus "3
            ' Records Found"; zero rows reads "0 Records Found".
            If i = 1 Then
                lblResults.Text = CStr(1) & (" Record Found")
            Else
                lblResults.Text = CStr(i) & (" Records Found")
            End If
            ' Starts the timer so that worker_Tick clears this message one interval later.
            worker.Start()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub ContainerList()
        Dim ComSelect As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect = True Then
                With ComSelect
                    .Connection = mycon._cn
                    .CommandText = "selectBookingContainersByID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBookingID", BookID)
                End With
                MySqlDataAdapter1.SelectCommand = ComSelect
                ' Fill adds rows to dtBookingContainers without clearing it first; it is called
                ' only from Load.
                MySqlDataAdapter1.Fill(DsContainers.dtBookingContainers)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If ComSelect.Connection IsNot Nothing Then ComSelect.Connection.Close()
            ComSelect.Dispose()
        End Try

    End Sub


    Private Sub cboFDates_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboFDates.SelectionChangeCommitted
        Try
            Dim start, ending As Date

            ' Each option only sets the two pickers, and LoadClientBookings reads them when
            ' Refresh is pressed; unmatched text leaves them unchanged.
            If cboFDates.Text = "Today" Then
                dtpFdatefrom.Value = Now.Date
                dtpFdateto.Value = Now.Date
            ElseIf cboFDates.Text = "This month" Then
                Dim thismonth As Integer = 1
                Dim daysinmonth As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                start = New Date(Now.Year, Now.Month, 1)
                ending = New Date(Now.Year, Now.Month, daysinmonth)
                dtpFdatefrom.Value = start
                dtpFdateto.Value = ending
            ElseIf cboFDates.Text = "This month to date" Then
                Dim thismonth As Integer = 1
                Dim daysinmonth As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                start = New Date(Now.Year, Now.Month, 1)
                ending = Date.Today
                dtpFdatefrom.Value = start
                dtpFdateto.Value = ending
            ElseIf cboFDates.Text = "Yesterday" Then
                Dim oneTick As New TimeSpan(1)
                ' Subtracting one tick from midnight gives the last instant of the previous day,
                ' and the later .Date call turns it into yesterday's date.
                start = Now.Date.Subtract(oneTick)
                dtpFdatefrom.Value = start
                dtpFdateto.Value = start
            ElseIf cboFDates.Text = "Last month" Then
                Dim thismonth As Integer = 1
                Dim cmonth As Integer = Now.Month - 1
                Dim cyear As Integer
                ' In January, Now.Month - 1 is 0, so the range becomes December of the previous
                ' year.
                If cmonth = 0 Then
                    cmonth = 12
                    cyear = Now.Year - 1
                Else
                    cyear = Now.Year
                End If
                start = New Date(cyear, cmonth, 1)
                Dim daysinmonth As Integer = DateTime.DaysInMonth(cyear, cmonth)
                ending = New Date(cyear, cmonth, daysinmonth)
                dtpFdatefrom.Value = start
                dtpFdateto.Value = ending

            ElseIf cboFDates.Text = "Next month" Then
                Dim thismonth As Integer = 1
                Dim cmonth As Integer = Now.Month + 1
                Dim cyear As Integer
                ' In December, Now.Month + 1 is 13, which wraps to January of the next year.
                If cmonth > 12 Then
                    cmonth = cmonth - 12
                    cyear = Now.Year + 1
                Else
                    cyear = Now.Year
                End If
                start = New Date(cyear, cmonth, 1)
                Dim daysinmonth As Integer = DateTime.DaysInMonth(cyear, cmonth)
                ending = New Date(cyear, cmonth, daysinmonth)
                dtpFdatefrom.Value = start
                dtpFdateto.Value = ending
            ElseIf cboFDates.Text = "Next two months" Then
                Dim thismonth As Integer = 1
                Dim cmonth As Integer = Now.Month + 2
                Dim cyear As Integer
                ' The end is the last day of the month two ahead; in November, 13 wraps to January
                ' of the next year, while the start is always the first day of next month.
                If cmonth > 12 Then
                    cmonth = cmonth - 12
                    cyear = Now.Year + 1
                Else
                    cyear = Now.Year
                End If
                start = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                Dim daysinmonth As Integer = DateTime.DaysInMonth(cyear, cmonth)
                ending = New Date(cyear, cmonth, daysinmonth)
                dtpFdatefrom.Value = start
                dtpFdateto.Value = ending

            ElseIf cboFDates.Text = "This year" Then
                start = New Date(Now.Year, 1, 1)
                ending = New Date(Now.Year, 12, 31)
                dtpFdatefrom.Value = start
                dtpFdateto.Value = ending
            ElseIf cboFDates.Text = "Last year" Then
                start = New Date(Now.Year - 1, 1, 1)
                ending = New Date(Now.Year - 1, 12, 31)
                dtpFdatefrom.Value = start
                dtpFdateto.Value = ending
            ElseIf cboFDates.Text = "This year to date" Then
                start = New Date(Now.Year, 1, 1)
                ending = Date.Today
                dtpFdatefrom.Value = start
                dtpFdateto.Value = ending

            ElseIf cboFDates.Text = "Last year to date" Then
                start = New Date(Now.Year - 1, 1, 1)
                ' Ends on the same day one year back; AddYears turns 29 February into 28 February.
                ending = Date.Today.AddYears(-1)
                dtpFdatefrom.Value = start
                dtpFdateto.Value = ending
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblResults.Text = ""
        ' Stopped on the first tick so the timer acts as a one-shot delay.
        worker.Stop()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try

            LoadClientBookings()
        Catch ex As Exception

        End Try
    End Sub

    'Print Button
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        InOut = True
        ' If the True pass fails partway, a False pass over the same checked items runs before
        ' returning, and nothing is printed.
        If Not SetPrintList() Then
            InOut = False
            SetPrintList()
            Return
        End If
        companyDetails()
        ' Runs between the two SetPrintList passes; its stored procedure takes no parameters.
        loadContainerPrintList()
        ReportViewer2.RefreshReport()
        InOut = False
        SetPrintList()
    End Sub

    Private Sub loadContainerPrintList()
        Dim ComSelect As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' Cleared so each print shows only the rows from the latest query.
            DsContainers.dtContainersForPermit.Clear()
            If mycon.connect = True Then
                With ComSelect
                    .Connection = mycon._cn
                    .CommandText = "SelectBookingContainersPrintList"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = ComSelect
                MySqlDataAdapter1.Fill(DsContainers.dtContainersForPermit)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If ComSelect.Connection IsNot Nothing Then ComSelect.Connection.Close()
            ComSelect.Dispose()
        End Try
    End Sub

    Private Sub companyDetails()
        Dim ComSelect As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' Cleared first because this runs both on load and on every print.
            DsContainers.dtCompanyDetails.Clear()
            If mycon.connect = True Then

                With ComSelect
                    .Connection = mycon._cn
                    .CommandText = "Select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = ComSelect
            End If
            ' Runs outside the connect check, so on a failed connect it uses whatever
            ' SelectCommand the adapter already holds.
            MySqlDataAdapter1.Fill(DsContainers.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If ComSelect.Connection IsNot Nothing Then ComSelect.Connection.Close()
            ComSelect.Dispose()
        End Try
    End Sub

    Private Function SetPrintList() As Boolean
        Try
            Dim book As New booking
            Dim i As Integer = 0

[Resume]:
            ' Stops at the first booking whose save fails and returns False, so later checked
            ' items are not processed; an exception also returns False.
            For Each B1 As ListViewItem In lvResults.CheckedItems
                With book
                    ' Reads the item by index i rather than through B1, so i must advance once per
                    ' item.
                    .bookingid = CInt(lvResults.CheckedItems(i).SubItems(1).Text)
                    If Not book.SetPrintList(InOut) Then
                        lblResults.Text = "Save Unsuccessful"
                        worker.Start()
                        Return False
                    Else
                        lblResults.Text = "Save Successful"
                        worker.Start()
                    End If
                End With
                i += 1
            Next

            ' Jumps back to the label and reruns the loop with i unchanged whenever the counter
            ' differs from the number of checked items.
            If i <> lvResults.CheckedItems.Count Then GoTo [Resume]

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
