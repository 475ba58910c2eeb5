' Fills Stimulsoft combo boxes with selectable records: clients, client contacts, shipping agents,
' employees, norrarix house records, tasks, roles and bill-of-lading statuses. Each method builds
' a business object only to run one of its select methods and then loads the results into the
' combo. The results go in either by adding each object to Items or by assigning the whole list to
' DataSource. DisplayMember and ValueMember are then set to property names of the loaded type.
' Each method catches its own errors: some show the message, others ignore it and leave the combo
' as far as it was filled.
Imports System.CodeDom
Imports LansaVex
Imports Stimulsoft.Controls

Partial Public Class loadsticombos

    Public Sub loadAllclientsList(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim objlc As client
            Dim objclientscvAll As List(Of client)

            ' The client is built only to call selectclientList, which takes no arguments, so
            ' anything the query needs, such as the User made from myuserid, has to travel inside
            ' this instance; the empty strings and zeros are passed as they stand.
            objlc = New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid), "", Nothing, False, "", "", Date.MinValue, 0)
            objclientscvAll = objlc.selectclientList()

            ' The list and the display and value property names are handed to UpdateComboBox
            ' together, instead of being set here as the other methods do.
            UpdateComboBox(cbo, objclientscvAll, "clientcombo", "clientid")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Public Sub loadAllclientsMarketing(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim objlc As client
            Dim objclientscvAll As ArrayList

            objlc = New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid), "", Nothing, False, "", "", Date.MinValue, 0)
            ' Unbinding first lets Items be cleared and filled by hand even if an earlier call
            ' bound this combo through DataSource.
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            objclientscvAll = objlc.selectclientMarketing()

            ' Each element is cast to client as it is read; if the cast fails, the Catch shows the
            ' message and the combo keeps only the items added before that element.
            For Each n As client In objclientscvAll
                cbo.Items.Add(n)
            Next

            ' These strings must match public property names on client, so the combo shows
            ' clientcombo and returns clientid as the selected value.
            cbo.DisplayMember = "clientcombo"
            cbo.ValueMember = "clientid"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub loadclientContacts(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal clId As Integer)

        Try
            Dim contact As clientcontactperson

            ' selectcontactperson takes no argument, so the only way clId reaches the query is
            ' through the client object passed to this constructor.
            contact = New clientcontactperson(0, "", "", "", New client(clId), False)
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim objclientscv = contact.selectcontactperson()
            For Each n As clientcontactperson In objclientscv
                cbo.Items.Add(n)
            Next

            ' No message is shown on failure in this method, so a failed query leaves the combo
            ' empty without telling the user.
            cbo.DisplayMember = "contactname"
            cbo.ValueMember = "contactpersonid"

        Catch ex As Exception
        End Try

    End Sub
    Public Sub loadClientByID(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal clID As Integer)
        Try
            Dim objlc As client
            Dim objclientscv As ArrayList

            objlc = New client(0)
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            ' The id is passed straight to selectclientbyid; the client(0) instance only serves to
            ' make the call.
            objclientscv = objlc.selectclientbyid(clID)
            ' This method binds the result as DataSource, unlike the methods that add items one by
            ' one, so a later loader must set DataSource to Nothing before it can clear or add
            ' Items.
            cbo.DataSource = objclientscv

            cbo.DisplayMember = "clientcombo"
            cbo.ValueMember = "clientid"

        Catch ex As Exception
        End Try

    End Sub
    Public Sub loadClientByIDMarketing(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal clID As Integer)
        Try
            Dim objlc As client
            Dim objclientscv As ArrayList

            objlc = New client(0)
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            ' Same steps as loadClientByID, but the rows come from selectclientbyidMarketing.
            objclientscv = objlc.selectclientbyidMarketing(clID)
            cbo.DataSource = objclientscv

            cbo.DisplayMember = "clientcombo"
            cbo.ValueMember = "clientid"

        Catch ex As Exception
        End Try

    End Sub
    Public Sub loadclients4Payment(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim objlc As client
            Dim objclientscvAll As ArrayList

            objlc = New client(0)
            cbo.Items.Clear()
            ' The payment and refund loaders that follow differ only in which select method on
            ' client they call; all of them show clientcombo and return clientid.
            objclientscvAll = objlc.selectclient4payment()

            For Each n As client In objclientscvAll
                cbo.Items.Add(n)
            Next

            cbo.DisplayMember = "clientcombo"
            cbo.ValueMember = "clientid"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub loadclients4PaymentTransport(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim objlc As client
            Dim objclientscvAll As ArrayList

            objlc = New client(0)
            cbo.Items.Clear()
            objclientscvAll = objlc.selectclient4paymentTransport()

            For Each n As client In objclientscvAll
                cbo.Items.Add(n)
            Next

            cbo.DisplayMember = "clientcombo"
            cbo.ValueMember = "clientid"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub loadvendors4Payment(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim objvend As shippingagent
            Dim objvendscvAll As ArrayList

            objvend = New shippingagent()
            cbo.Items.Clear()
            objvendscvAll = objvend.selectvendors4payment()

            For Each n As shippingagent In objvendscvAll
                cbo.Items.Add(n)
            Next

            ' Vendors are shipping agents here, so the selected value is a shippingagentid, not a
            ' client id.
            cbo.DisplayMember = "name"
            cbo.ValueMember = "shippingagentid"

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loademployees4Payment(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim objemp As employee
            Dim objempscvAll As ArrayList

            objemp = New employee()
            cbo.Items.Clear()
            objempscvAll = objemp.selectemployee4payment()

            For Each n As employee In objempscvAll
                cbo.Items.Add(n)
            Next

            ' Employees use the same name display as vendors, but the value is employeeid.
            cbo.DisplayMember = "name"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub loadclients4FreightPayment(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim objlc As client
            Dim objclientscvAll As ArrayList

            objlc = New client(0)
            cbo.Items.Clear()
            objclientscvAll = objlc.selectclient4Freightpayment()

            For Each n As client In objclientscvAll
                cbo.Items.Add(n)
            Next

            cbo.DisplayMember = "clientcombo"
            cbo.ValueMember = "clientid"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub selectClientForAdminFeePayment(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim objlc As client
            Dim objclientscvAll As ArrayList

            objlc = New client(0)
            cbo.Items.Clear()
            objclientscvAll = objlc.selectClientForAdminFeePayment()

            For Each n As client In objclientscvAll
                cbo.Items.Add(n)
            Next

            cbo.DisplayMember = "clientcombo"
            cbo.ValueMember = "clientid"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub loadclients4Refund(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim objlc As client
            Dim objclientscvAll As ArrayList

            objlc = New client(0)
            cbo.Items.Clear()
            objclientscvAll = objlc.selectclient4refund()

            For Each n As client In objclientscvAll
                cbo.Items.Add(n)
            Next

            cbo.DisplayMember = "clientcombo"
            cbo.ValueMember = "clientid"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub loadclients4PkgReceived(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim obj As norrarix
            Dim objAll As ArrayList

            ' Receiving clients are listed as ocean house records, so the value is norrarixid
            ' rather than a client id.
            obj = New norrarix(0)
            cbo.Items.Clear()
            objAll = obj.selectreceivingclients()

            For Each n As norrarix In objAll
                cbo.Items.Add(n)
            Next

            cbo.DisplayMember = "housecombo"
            cbo.ValueMember = "norrarixid"

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadNorrarix(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal pMasterID As Integer)
        Try
            Dim obj As norrarix
            Dim objscvAll As ArrayList

            ' selectnorrarixs takes no argument, so pMasterID reaches it only through the
            ' OceanMaster given to this constructor; the User from myuserid travels the same way.
            obj = New norrarix(0, Nothing, "", New OceanMaster(pMasterID), "", 0, 0, "", "", New User(myuserid))
            cbo.Items.Clear()
            objscvAll = obj.selectnorrarixs()

            For Each n As norrarix In objscvAll
                cbo.Items.Add(n)
            Next

            cbo.DisplayMember = "housecombo"
            cbo.ValueMember = "norrarixid"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadNorrarixCombo(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal phseBL As String)
        Try
            Dim obj As norrarix
            Dim objscvAll As ArrayList

            obj = New norrarix(0, Nothing, "", Nothing, phseBL)
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            objscvAll = obj.selectHouseByHseLadingCombo(phseBL)
            ' With more than one record, each one is added to Items. With zero or one record, the
            ' list is bound as DataSource. For example, three houses on the same lading give three
            ' items, and a single match is bound as a one-row source. If the call returns Nothing,
            ' Count throws and the empty Catch leaves the combo cleared.
            If objscvAll.Count > 1 Then
                For Each n As norrarix In objscvAll
                    cbo.Items.Add(n)
                Next
            Else
                cbo.DataSource = objscvAll
            End If

            ' The bill of lading number is shown rather than housecombo, and the value is still
            ' the norrarixid.
            cbo.DisplayMember = "billoflading"
            cbo.ValueMember = "norrarixid"
        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadTasks(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim objlc As task
            Dim objtask As ArrayList

            objlc = New task
            cbo.Items.Clear()
            objtask = objlc.selecttask()

            For Each n As task In objtask
                cbo.Items.Add(n)
            Next

            ' Tasks show their name and return taskid.
            cbo.DisplayMember = "name"
            cbo.ValueMember = "taskid"

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadroles(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim objlc As Roles
            Dim objroles As ArrayList

            objlc = New Roles
            cbo.Items.Clear()
            objroles = objlc.selectroles()

            For Each n As Roles In objroles
                cbo.Items.Add(n)
            Next

            ' Roles show rolename and return roleid; as in the other silent loaders, errors leave
            ' the combo empty without a message.
            cbo.DisplayMember = "rolename"
            cbo.ValueMember = "roleid"

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadEmployeeNorrarixs(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal empID As Integer, ByVal pMasterID As Integer)
        Try
            Dim obj As norrarix
            Dim objscvAll As ArrayList

            ' Builds the same master-bound query as loadNorrarix, but the constructor gets only
            ' its first four arguments, so no User object is passed here.
            obj = New norrarix(0, Nothing, "", New OceanMaster(pMasterID))
            cbo.Items.Clear()
            objscvAll = obj.selectnorrarixs()

            For Each n As norrarix In objscvAll
                cbo.Items.Add(n)
            Next

            cbo.DisplayMember = "housecombo"
            cbo.ValueMember = "norrarixid"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadNewBLStatus(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim obj As trackingNewBLsReceived
            Dim objscvAll As ArrayList

            obj = New trackingNewBLsReceived()
            cbo.Items.Clear()
            objscvAll = obj.selecttrackingNewBLStatus()

            For Each n As trackingNewBLsReceived In objscvAll
                cbo.Items.Add(n)
            Next

            cbo.DisplayMember = "BLStatus"
            ' BLStatus serves as both display and value, so the selected value is the status text
            ' itself.
            cbo.ValueMember = "BLStatus"
        Catch ex As Exception

        End Try
    End Sub

End Class
