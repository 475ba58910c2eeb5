Imports LansaVex
Imports Stimulsoft.Controls

' The fillCombo and fillColumn helpers, GetWeekNumber, and loaders for accounts, vessels, terminals, warehouses, export vehicles and port calls.
Partial Public Class loadsticombos

    ''' <summary>
    ''' Week of the year of the given date, counted from 1 January with Sunday as first day.
    ''' </summary>
    Public Function GetWeekNumber(ByVal d As Date) As Integer
        Return DatePart(DateInterval.WeekOfYear, d, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
    End Function

    ''' <summary>
    ''' Fills cbo with the given objects, showing the display member and returning the value member.
    ''' A Nothing list leaves the combo empty.
    ''' </summary>
    Private Sub fillCombo(ByVal cbo As StiComboBox, ByVal items As ArrayList, ByVal display As String, ByVal value As String)
        Try
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            If cbo.Text <> "" Then cbo.Text = "" ' as Windows empties the edit box with the list (Mono keeps the old text with no item behind it)
            If items Is Nothing Then Exit Sub
            For Each o As Object In items
                cbo.Items.Add(o)
            Next
            cbo.DisplayMember = display
            cbo.ValueMember = value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub fillColumn(ByVal col As DataGridViewComboBoxColumn, ByVal items As ArrayList, ByVal display As String, ByVal value As String)
        Try
            If items Is Nothing Then Exit Sub
            col.DataSource = Nothing
            col.Items.Clear()
            col.DataSource = items
            col.DisplayMember = display
            col.ValueMember = value
        Catch ex As Exception

        End Try
    End Sub

    Public Sub LoadvehicleInfo(ByVal cbo As StiComboBox)
        fillCombo(cbo, New logcompanyvehicle().selectvehicleInfo(), "VehicleReg", "vehicleid")
    End Sub

    Public Sub loadactivity(ByVal cbo As StiComboBox)
        fillCombo(cbo, New logactivity().selectlogactivity(), "logactivityname", "logactivityid")
    End Sub

    Public Sub loadcountries(ByVal cbo As StiComboBox)
        fillCombo(cbo, New country().selectcountry(), "countryname", "countryid")
    End Sub

    ''' <summary>
    ''' Every account item with its account; the screens read the items back as accountItem.
    ''' </summary>
    Public Sub loadAllAccounts(ByVal cbo As StiComboBox)
        fillCombo(cbo, New account().selectItemaccounts(), "AccountCombo", "accountid")
    End Sub

    Public Sub loadActiveAccountPeriod(ByVal cbo As StiComboBox)
        fillCombo(cbo, New accountPeriod().selectActiveAccountPeriod(), "AccountPeriodDescription", "AccountPeriodId")
    End Sub

    Public Sub loadAccountsReceivable(ByVal cbo As StiComboBox, ByVal curId As Integer)
        fillCombo(cbo, New account().SelectAccountsReceivable(curId), "AccountCombo", "accountid")
    End Sub

    Public Sub loadOtherIncomeExpensesAccount(ByVal col As DataGridViewComboBoxColumn)
        fillColumn(col, New account().SelectOtherIncomeExpensesAccount(), "AccountNameCombo", "accountid")
    End Sub

    ''' <summary>
    ''' Timing items of a bank reconciliation, those that are added ("Add") listed first: deposits
    ''' in transit are added, outstanding cheques are taken off ("Less"). The column is shared by
    ''' all rows, so every item is offered in either mode.
    ''' </summary>
    Public Sub loadReconTimingItems(ByVal col As DataGridViewComboBoxColumn, ByVal adjustMode As String)
        Try
            col.Items.Clear()
            If adjustMode = "Less" Then
                col.Items.AddRange(New Object() {"Outstanding cheque", "Deposit in transit", "Bank error"})
            Else
                col.Items.AddRange(New Object() {"Deposit in transit", "Outstanding cheque", "Bank error"})
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadAllvessels(ByVal cbo As StiComboBox)
        fillCombo(cbo, New vessel().searchvessel(""), "name", "vesselid")
    End Sub

    Public Sub loadterminals(ByVal cbo As StiComboBox)
        fillCombo(cbo, New terminal().selectterminals(), "name", "terminalid")
    End Sub

    Public Sub loadwarehouses(ByVal cbo As StiComboBox)
        fillCombo(cbo, New warehouse().selectwarehouse(), "name", "warehouseid")
    End Sub

    Public Sub loadShippers4Refund(ByVal cbo As StiComboBox)
        fillCombo(cbo, New shippingagent().selectShipper4refund(), "name", "shippingagentid")
    End Sub

    ''' <summary>
    ''' Clearing delays take the same reasons for delay as demurrage.
    ''' </summary>
    Public Sub loadDelayReasons(ByVal cbo As StiComboBox)
        loadDemurrageReasons(cbo)
    End Sub

    Public Sub loadTrackingTables(ByVal cbo As StiComboBox)
        fillCombo(cbo, New task().selectTrackingTables(), "TaskType", "TaskType")
    End Sub

    Public Sub loadExportVehNumbers(ByVal cbo As StiComboBox)
        fillCombo(cbo, New pkgReExportVehicle().selectExportVehicle(), "vehiclenumber", "vehiclenumber")
    End Sub

    Public Sub loadExportVehTypes(ByVal cbo As StiComboBox)
        fillCombo(cbo, New vehiclename().selectvehiclename(), "vehiclename", "vehiclenameid")
    End Sub

    Public Sub loadBOLExports(ByVal cbo As StiComboBox, ByVal bol As String)
        fillCombo(cbo, New pkgExport().selectpkgexportsbyBOL(bol), "ExportCombo", "exportid")
    End Sub

    Public Sub loadPortCallPurposes(ByVal cbo As StiComboBox)
        fillCombo(cbo, New portcall().selectPortCallPurposes(), "PortCallPurpose", "PortCallPurpose")
    End Sub

    Public Sub loadPortCallStatus(ByVal cbo As StiComboBox)
        fillCombo(cbo, New portcall().selectPortCallStatus(), "PortCallStatus", "PortCallStatus")
    End Sub

    Public Sub loadPortCallTypes(ByVal cbo As StiComboBox)
        fillCombo(cbo, New portcall().selectPortCallTypes(), "CallType", "CallType")
    End Sub

    ''' <summary>
    ''' The packages of the house, shown by description with the package id as value.
    ''' </summary>
    Public Sub loadPortCallPackages(ByVal col As DataGridViewComboBoxColumn, ByVal hseID As Integer)
        Dim pkg As New package(0, New norrarix(hseID))
        fillColumn(col, pkg.selectPortCallpackagebyhouseid(), "description", "packageid")
    End Sub

End Class
