' Fills the log book form's lookup combo boxes, sets the current week as the default date range,
' and lists log entries and their bookings in list views. On load, the form calls loaders for
' customers, vehicles, drivers, yards and other combos, then disables the main panel until Add is
' used. loadAll queries logs between two dates using a template LogBook that carries actype and
' writes each log as one row with a fixed column order. loadBookings lists the bookings for lgid
' and copies a lone booking into the numeric inputs. The many ID and type fields are form-wide
' state shared with the rest of the class.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Win32.Registry
Imports Microsoft.Win32
Imports System.Deployment
Imports System
Imports LansaVex

Partial Public Class LogBookEntry
    Inherits System.Windows.Forms.Form

    Dim clientID As Integer = 0
    Dim subclientID As Integer = 0
    ''' <summary>
    ''' Shared loader instance, reused by the activity button and loadDestinationsLocal, whereas
    ''' most other loaders create a fresh instance per call.
    ''' </summary>
    Dim ldcombos As New loadsticombos
    Dim SaveSalesExpense As Boolean = False

    Dim CrAccountItemID As Integer = 0
    Dim sCrAccountItemID As Integer = 0
    Dim eCrAccountItemID As Integer = 0
    Dim sDrAccountItemID As Integer = 0
    Dim eDrAccountItemID As Integer = 0

    Dim DrAccountID As Integer = 0
    Dim eDrAccountID As Integer = 0
    Dim sDrAccountID As Integer = 0
    Dim DrAccountItemID As Integer = 0
    Dim CrAccountID As Integer = 0
    Dim sCrAccountID As Integer = 0
    Dim eCrAccountID As Integer = 0
    Dim bnkAccountItem As Integer = 0
    Dim cashAccountItemID As Integer = 0
    Dim DrtransferID As Integer = 0
    Dim AccountName As String = ""
    Dim saleID As Integer = 0
    Dim expenseID As Integer = 0
    Dim accountItemName As String = ""
    Dim DraccountItemName As String = ""
    Dim CraccountItemName As String = ""
    Dim transferAccount As String = ""
    Dim sCraccType As String = ""
    Dim eCraccType As String = ""
    Dim gDraccType As String = ""
    Dim gCraccType As String = ""
    Dim sDraccType As String = ""
    Dim eDraccType As String = ""
    Dim accType As String = ""
    Dim checkBankID As Integer = 0
    Dim SavingsBankID As Integer = 0
    Dim saleTransNo As Integer = 0
    Dim TransNo As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Sets txtSearch before Load runs, so the form opens with the search box already filled with
    ''' the given text.
    ''' </summary>
    Public Sub New(ByVal bl As String)
        InitializeComponent()
        txtSearch.Text = bl
    End Sub

    Private Sub btnshowactivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshowactivity.Click
        ' ShowDialog blocks until the Activity dialog closes, so the reload below picks up any
        ' activities changed there.
        Activity.ShowDialog()
        ldcombos.loadactivity(Cboactivity)
    End Sub
    Private lc As New loadsticombos
    Private vehLocID As Integer = 0
    Private internalveh As Boolean = True
    Private taxTableID As Integer = 0
    Private tottax As Single = 0.0
    Private taxable As Integer = 0
    Private expAmount As Decimal = 0.0
    Private yardID As Integer = 0
    ''' <summary>
    ''' Starts at 1 rather than 0, unlike the other ID fields.
    ''' </summary>
    Private activityID As Integer = 1
    Private destID As Integer = 0
    Private OriginID As Integer = 0
    Private actype As String = ""
    Private MasterID As Integer = 0
    Private jbType As String = ""

    Private Sub loadVehicles()
        Dim ct As New loadsticombos
        ct.LoadvehicleInfo(Me.cboVehicle)

    End Sub
    Private Sub loadYards()
        Dim ct As New loadsticombos
        ct.loadYards(Me.cboYard)
    End Sub
    Private Sub loadPorts()
        Dim ct As New loadsticombos
        ct.loadports(CboOrigin)
        ct.loadports(Me.Cbodestination)
    End Sub
    ''' <summary>
    ''' The local ct is not used; both the origin and destination combos get the same car
    ''' destination list through ldcombos.
    ''' </summary>
    Private Sub loadDestinationsLocal()
        Dim ct As New loadsticombos
        ldcombos.loadCardestinations(CboOrigin)
        ldcombos.loadCardestinations(Me.Cbodestination)
    End Sub
    Private Sub loadDrivers()
        Dim ct As New loadsticombos
        ct.loadDrivers(cboDriver)
    End Sub

    Private Sub loadCarDriver()
        Dim dp As New loadsticombos
        dp.loadDrivers(cboDriver)
    End Sub

    ''' <summary>
    ''' Combos are filled first, then the date pickers take wkdate1 and wkdate2 after
    ''' GetThisWeekDates is called with them.
    ''' </summary>
    Private Sub LogBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadCustomers()
        loadVehicles()
        loadDrivers()
        Dim l As New LogBook
        lc.GetThisWeekDates(wkdate1, wkdate2)
        dtpFrom.Value = wkdate1
        dtpTo.Value = wkdate2
        lblWkNumber.Text = lc.GetWeekNumber(Now)
        loadYards()
        loadcombos()
        ' Keeps the entry fields read-only until the Add button enables them.
        pnlmain.Enabled = False
        btnAdd.Text = "&Add"
    End Sub
    Private Sub loadBookings()
        Try
            lvBookings.Items.Clear()
            ' A booking with ID 0 tied to the LogBook for lgid serves only to run the lookup; a
            ' Nothing result leaves the just-cleared list empty.
            Dim b As New booking(0, New LogBook(lgid))
            Dim list As New ArrayList
            list = b.selectbookingbylogID
            If list Is Nothing Then Exit Sub
            For Each b In list
                Dim item1 As New ListViewItem(b.NumberBooked)
                item1.SubItems.Add(b.numberReceived)
                lvBookings.Items.Add(item1)
            Next
            ' Only when exactly one booking exists are its counts copied into the numeric inputs,
            ' via implicit string-to-Decimal conversion; with zero or several bookings, the inputs
            ' keep their previous values, and non-numeric text is reported by the Catch.
            If lvBookings.Items.Count = 1 Then
                With lvBookings.Items(0)
                    nudNumberBooked.Value = .Text
                    nudNumberReceived.Value = .SubItems(1).Text
                End With
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "Bookings", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub
    Sub loadAll(ByVal date1 As Date, ByVal date2 As Date)
        Try
            lvResults.Items.Clear()
            ' Only actype is meaningful in this template; SelectLogs applies the date range passed
            ' in.
            Dim log As New LogBook(0, Nothing, Nothing, Date.MinValue, New logactivity(0, "", actype))
            Dim list As New ArrayList
            list = log.SelectLogs(date1, date2)
            For Each log In list
                ' Column indexes follow the order of the Add calls: the registration is index 0,
                ' so LogID lands at 6 and clientid at 8, and inserting a column shifts every later
                ' index.
                Dim item1 As New ListViewItem(log.companycar.VehicleReg)
                item1.SubItems.Add(log.Billoflading)
                item1.SubItems.Add(log.LogDate)
                item1.SubItems.Add(log.Customer.name)
                item1.SubItems.Add(log.Destinationlocation.destinationName)
                item1.SubItems.Add(log.LogDetails)
                item1.SubItems.Add(log.LogID)
                item1.SubItems.Add(log.Customer.name + " [ " + log.Customer.clientnumber + " ]")
                item1.SubItems.Add(log.Customer.clientid)
                item1.SubItems.Add(log.Internalvehicle)
                item1.SubItems.Add(log.companycar.VehicleReg + " | " + log.companycar.description)
                item1.SubItems.Add(log.myemployee.Name)
                item1.SubItems.Add(log.LogStatus)
                item1.SubItems.Add(log.DeliveryNote)
                item1.SubItems.Add(log.Rate)
                item1.SubItems.Add(log.Startlocation.destinationName)
                item1.SubItems.Add(log.companycar.vehicleid)
                item1.SubItems.Add(log.logactivity.logactivityname)
                item1.SubItems.Add(log.Yard.name)

                ' These trailing columns continue the same fixed order, ending with the ocean
                ' master ID and job type.
                item1.SubItems.Add(log.PackageDescription)
                item1.SubItems.Add(log.Qty)
                item1.SubItems.Add(log.Amount)
                item1.SubItems.Add(log.Tonnage)
                item1.SubItems.Add(log.myemployee.employeeid)
                item1.SubItems.Add(log.Oceanmaster.oceanmasterid)
                item1.SubItems.Add(log.Oceanmaster.JobType)
                lvResults.Items.Add(item1)
            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
