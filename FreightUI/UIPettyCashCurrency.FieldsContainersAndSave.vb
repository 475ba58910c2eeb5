' Records a petty cash payment from the form's inputs and links the checked containers to it.
' saveInfo checks the visible panels and the balance, then builds a pettycashtransaction with
' customer, ocean master, recipient and expense charge, plus vehicle and driver data for
' transport. It stores the id that addexpense returns in the shared transid field. saveContainers
' runs only after that id is positive, because it tags each checked container with transid.
' loadTransactionContainerList reads the containers already linked to transid and ticks the
' matching rows of lvContainers.
Imports MaskedTextBox
Imports ComponentFactory.Krypton.Toolkit
Imports LansaVex
Partial Public Class UIPettyCashCurrency
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' User record attached as expenseuser to every expense saved from this form; it is built once
    ''' per form instance from myuserid with a fixed set of flags.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Private totalexpenses As Decimal = 0
    Private cn As String = ""
    ''' <summary>
    ''' Id of the current petty cash transaction. saveInfo sets it from addexpense, and
    ''' saveContainers and loadTransactionContainerList read it, so it must be set before either of
    ''' them runs.
    ''' </summary>
    Private transid As Integer = 0
    Private oldamtNoted As Boolean = False
    Private cust As String = ""
    Private clientid As Integer = 0
    ''' <summary>
    ''' Client id used as the transport customer when the vehicle panel is visible; it stays 0
    ''' unless other code of the class sets it.
    ''' </summary>
    Private transCustID As Integer = 0
    Private shipline As String = ""
    Private dayClosed As Boolean = False
    Private PettyCashAccountItemID As Integer = 0
    Private PettyCashAccountID As Integer = 0
    Private taxable As Short = 0
    Private chrgID As Short = 0
    Private chargeType As String = ""

    ''' <summary>
    ''' Debit account and account item ids, passed unchanged to addexpense with each saved expense.
    ''' </summary>
    Private DrAccountID As Short = 0

    Private DrAccountItemID As Short = 0
    Private DraccType As String = ""
    Private DraccountItemName As String = ""
    Private DrAccountName As String = ""


    Private CrAccountID As Short = 0

    Private CrAccountItemID As Short = 0
    Private CraccType As String = ""
    Private CraccountItemName As String = ""
    Private CrAccountName As String = ""
    Private AccountName As String = ""
    Private AccountItemName As String = ""
    Private checkBankID As Short = 0
    Private transNo As Int32 = 0
    Private cb As New loadsticombos

    ''' <summary>
    ''' Yard id and container number passed to addexpense; saveInfo fills cntNumber from
    ''' cboContainer only when the yard panel is visible.
    ''' </summary>
    Private yardID As Integer = 0
    Private cntNumber As String = ""
    Private vehNumber As String = ""
    Private origN As String = ""
    Private destN As String = ""
    Private TransRef As String = ""
    Private driverID As Integer = 0
    Public Sub New()
        InitializeComponent()
    End Sub
    Private DeleteContainerFlag As Boolean = False
    ''' <summary>
    ''' Keeps the transport reference, vehicle, origin and destination given by the caller; the
    ''' parameterless constructor leaves these fields empty.
    ''' </summary>
    Public Sub New(ByVal ref As String, ByVal vehNo As String, ByVal orig As String, ByVal dest As String)
        InitializeComponent()
        vehNumber = vehNo
        origN = orig
        destN = dest
        TransRef = ref

    End Sub
    ''' <summary>
    ''' Ticks the rows of lvContainers whose container is already linked to transid and writes each
    ''' link id into column 2. An empty result changes no row. Any exception is caught and ignored,
    ''' so rows handled before the failure keep their new state.
    ''' </summary>
    Private Sub loadTransactionContainerList()
        DeleteContainerFlag = True
        Try
            Dim index As Integer = 0
            Dim i As Integer = 0
            Dim len As Integer = 0
            Dim contain As New shipmentcontainer
            Dim myPettyContainer As ArrayList
            myPettyContainer = contain.selectPettyCashContainer(transid)
            If myPettyContainer.Count > 0 Then
                DeleteContainerFlag = False
                len = lvContainers.Items.Count - 1
                i = 0
                ' Each row is compared with every linked container. For example, with row ids 5, 7
                ' and 9 in column 1 and one linked container with id 7, only the second row is
                ' checked and gets that container's TransContainerID.
                While i <= len
                    For Each item As shipmentcontainer In myPettyContainer
                        If item.shipmentcontainerid = lvContainers.Items(i).SubItems(1).Text Then
                            lvContainers.Items(i).Checked = True
                            lvContainers.Items(i).SubItems(2).Text = item.TransContainerID
                            index += 1
                        End If
                    Next

                    i += 1
                End While
            End If
            DeleteContainerFlag = True
        Catch ex As Exception

        End Try
    End Sub
    Private Sub deleteTransactionContainer()
        Dim pettycontain As New shipmentcontainer
    End Sub
    ''' <summary>
    ''' Writes one petty cash container link per checked row, each carrying transid, so saveInfo
    ''' must have set transid first.
    ''' </summary>
    Private Sub saveContainers()
        Try

            Dim contnum As New pettycashtransaction
            Dim index As Integer = 0
            Dim lvItem As ListViewItem
            ' With no checked rows the For Each does nothing, index stays 0 and equals Count, so
            ' the loop ends after one pass. With checked rows, one pass raises index to Count and
            ' the loop also ends.
            Do

                For Each lvItem In lvContainers.CheckedItems

                    With contnum
                        .pettycashtransid = transid
                        ' Reads the row by position in CheckedItems rather than through lvItem.
                        ' Column 1 must hold a numeric container id, because CInt throws on
                        ' anything else and the outer Catch then ends the save with a message.
                        .Container = New shipmentcontainer(CInt(lvContainers.CheckedItems(index).SubItems(1).Text), Nothing, "", "", Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                        ' If any add fails, the method returns at once without a message, and the
                        ' remaining checked containers are not saved.
                        If contnum.aAddPettyCashContainer = True Then

                        Else

                            Exit Sub
                        End If
                    End With
                    index += 1
                Next
            Loop Until index = lvContainers.CheckedItems.Count
        Catch ex As Exception
            MsgBox("Container could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, "Container Expense")

        End Try
    End Sub
    ''' <summary>
    ''' Validates the form, saves one payment expense through addexpense, and then links containers
    ''' and pays the bill as needed. Each failed check either exits silently or shows a message, and
    ''' no expense is saved in that case.
    ''' </summary>
    Private Sub saveInfo()
        Dim vehnumb As String = ""
        Dim drvID As Integer = 0
        Dim myemployee As New employee
        Try

            ' When the vehicle panel is shown, a missing BL, driver, destination or car number
            ' ends the save without a message. Answering Yes to the container prompt also ends it
            ' so a container can be ticked; No continues without containers.
            If pnlCarNumbers.Visible = True Then
                If txtBLNo.Text = "" Or cboDriver.Text = "" Or cboDestination.Text = "" Or CboCarNumber.Text = "" Then
                    Exit Sub
                ElseIf lvContainers.CheckedItems.Count = 0 Then
                    If MsgBox("No Container Selected. Do you want to select a container?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Container Expense") = MsgBoxResult.Yes Then
                        Exit Sub
                    End If
                End If

            End If
            ' An empty or non-numeric amount makes CDec throw here, before the empty check below,
            ' and the outer Catch ends the save with a message. An amount exactly equal to the
            ' balance is accepted.
            If CDec(lblCurrentBalance.Text) = 0 Or CDec(txtAmount.Text) > CDec(lblCurrentBalance.Text) Then
                MsgBox("No petty cash or not enough", MsgBoxStyle.Information, "Petty Cash")
                Exit Sub
            End If
            ' A missing amount, description or recipient only shows a message, and nothing is
            ' saved.
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Or cboRecipient.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
            Else
                ' With the customer account panel shown, an empty House B/L is reported in
                ' lblResultsText instead of a message box.
                If pnlCustomerAccount.Visible = True And txtHouseBL.Text = "" Then
                    lblResultsText.Text = "Please enter House B/L"
                Else
                    ' With the yard panel shown, only the first missing value among BL, container
                    ' and yard is reported before the save stops.
                    If pnlYard.Visible = True And (txtBLYard.Text = "" Or cboContainer.Text = "" Or cboYard.Text = "") Then
                        If txtBLYard.Text = "" Then
                            MsgBox("Please enter or select BL", MsgBoxStyle.Information, "BL")
                        ElseIf cboContainer.Text = "" Then
                            MsgBox("Please Select Container", MsgBoxStyle.Information, "Container")
                        ElseIf cboYard.Text = "" Then
                            MsgBox("Please select Yard", MsgBoxStyle.Information, "Yard")
                        End If
                        Exit Sub
                    End If


                    myerrors()
                    Dim exp As New pettycashtransaction
                    ' If nothing is selected in the list, SelectedItem is Nothing and reading
                    ' chargeid throws, which the outer Catch reports. The same applies to the
                    ' recipient on the next line.
                    Dim myAccItem As New charge(CType(cboExpDescription.SelectedItem, charge).chargeid, "", "", 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
                    Dim myVoucherEmployee As New employee(CType(cboRecipient.SelectedItem, employee).employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)

                    ' Id 0 marks a new transaction; addexpense supplies the real id.
                    exp.pettycashtransid = 0

                    ' Without a House B/L the ocean master id is 0; otherwise it is myomid.
                    If txtHouseBL.Text.Length = 0 Then
                        ''add ocean master
                        Dim omaster As New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                        exp.myoceanmaster = omaster
                    Else
                        ''add ocean master
                        Dim omaster As New OceanMaster(myomid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        exp.myoceanmaster = omaster
                    End If

                    ' Without a House B/L the customer id is 0 and vendorid is reset to 0;
                    ' otherwise clientid is used.
                    If txtHouseBL.Text.Length = 0 Then
                        Dim vend As New client(0, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing)
                        exp.customer = vend
                        vendorid = 0
                    Else
                        Dim vend As New client(clientid, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing)
                        exp.customer = vend
                    End If

                    ' The yard panel overrides the customer and ocean master chosen above with
                    ' clientid and myomid, whatever the House B/L holds.
                    If pnlYard.Visible = True Then
                        Dim vend As New client(clientid, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing)
                        Dim omaster As New OceanMaster(myomid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                        exp.myoceanmaster = omaster
                        exp.customer = vend
                        cntNumber = cboContainer.Text

                    End If
                    ' Every expense saved here is recorded as a payment on the credit side.
                    exp.account = "cr"
                    exp.transtype = "Payment"
                    exp.myexpensedescription = myAccItem
                    exp.recipient = myVoucherEmployee
                    ' The amount text is converted implicitly; it has already passed the CDec
                    ' balance check above.
                    exp.expenseamount = txtAmount.Text
                    exp.expensedate = dtpDate.Value.Date

                    exp.expenseuser = auser
                    exp.PVNumber = txtVoucherNo.Text
                    If pnlCarNumbers.Visible = True Then
                        If cboDriver.Text = "" Or CboCarNumber.Text = "" Then
                            myerrors()
                            Exit Sub
                        Else
                            Dim vehicle As New logcompanyvehicle(0, "", Nothing, "", "", Nothing, "", "", "", "", Nothing, "", "", 0, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, "", "", "", Nothing, False, Nothing, 1, "", Nothing)

                            ' If no employee is selected in cboDriver, the driver id falls back to
                            ' 0 and the typed driver name is still carried in the employee record.
                            Try
                                driverID = CType(cboDriver.SelectedItem, employee).employeeid

                            Catch ex As Exception
                                driverID = 0
                            End Try
                            myemployee = New employee(driverID, cboDriver.Text, "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                            ' The car number is uppercased before it goes into the vehicle record
                            ' and into addexpense.
                            vehnumb = CboCarNumber.Text.ToUpper
                            vehicle.VehicleReg = vehnumb
                            vehicle.description = "Truck"
                            If chkbxCompanytruck.Checked = True Then
                                vehicle.InternalVehicle = True
                            Else
                                vehicle.InternalVehicle = False
                            End If
                            vehicle.addcarnumber(cboDriver.Text)


                            vehicle.add_destination(cboDestination.Text)


                            ''TRANSPORT CUSTOMER
                            Dim mytranscust As New client(transCustID, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing)
                            exp.TransCustomer = mytranscust
                            exp.BillofLading = txtBLNo.Text.ToUpper
                        End If
                    Else
                        ' Without the vehicle panel the transport customer is a client with id 0.
                        Dim vend As New client(0, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing)
                        exp.TransCustomer = vend
                    End If

                    If pnlCarNumbers.Visible = True And txtBLNo.Text = "" Then
                        myerrors()
                        exp.BillofLading = "NOT ENTERED"
                    End If

                    exp.PettyCashDescription = txtPettycashDescription.Text
                    ' The returned id replaces transid. A value above 0 counts as success, and
                    ' only then are containers saved and the bill paid.
                    transid = exp.addexpense(ohid, vehnumb, myemployee, destID, vendorid, vendortype, yardID, cntNumber, DrAccountID, DrAccountItemID, origID, "", 0, 1)
                    If transid > 0 Then
                        lblSaveResults.Text = "Save Successful"
                        pnlTransferFrom.Visible = False
                        ' Containers are saved after transid holds the new id, because
                        ' saveContainers reads that field.
                        If lvContainers.CheckedItems.Count > 0 Then
                            saveContainers()
                        End If
                        If rbPayBill.Checked = True Then
                            paybill()
                        End If
                    Else
                        lblSaveResults.Text = "Save Unsuccessful"

                    End If

                    ' The worker start, form reset and panel changes below run whether the save
                    ' succeeded or not.
                    worker.Start()
                    cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    txtHouseBL.Text = ""
                    pnlCarNumbers.Visible = False
                End If

            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Petty Cash")

        End Try
    End Sub



End Class
