' A form for recording a transport payment against a house bill of lading and the outside and
' company trucks that carried it. btnSearch (called directly or from btnSelectBL) resolves the BL
' into a house id (ohid) and master id (omid). It then loads any stored payment, rebuilds both
' truck lists, ticks the trucks already stored, and lists the master's containers. Save or Update
' writes the payment row first and the ticked trucks after it. Unticking a truck deletes its
' stored link only while the matching Delete flag is on. The list refills switch that flag off, so
' refills never delete.
Imports System.Windows.Forms
Imports LansaVex

Public Class UITransportPaymentRequest

    ''' <summary>
    ''' BL chosen in another form, passed in through the shared NewBillofLading when this form is
    ''' activated; Nothing until a BL is chosen or searched.
    ''' </summary>
    Private hseBL As String
    Private ohid, omid As Integer
    Private payID As Integer
    ''' <summary>
    ''' Set by fillRequests and fill_Request; the shown code never reads flagUpdate or flagNew.
    ''' </summary>
    Private flagUpdate As Boolean = False
    Private flagNew As Boolean = False
    Private DeleteOutsideTruckFlag As Boolean = True
    Private DeleteInsideTruckFlag As Boolean = True
    ''' <summary>
    ''' Set by any failed step of saveInfo, UpdateInfo or the truck saves; btnSave_Click reads it
    ''' and resets it, so it holds for one click only.
    ''' </summary>
    Private flagSaveFailed As Boolean = False

    Private Sub UITransportPaymentRequest_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' NewBillofLading is cleared once read, so a value is taken only once and later
        ' activations keep the current hseBL.
        If NewBillofLading <> "" Then
            hseBL = NewBillofLading
            NewBillofLading = ""
        End If
    End Sub

    Private Sub UITransportPaymentRequest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fill_OutsideTrucks()
        fill_InsidesideTrucks()
    End Sub

    ''' <summary>
    ''' Column 0 starts as "1" and holds the trip count that saveTrucks sends; column 2 holds the
    ''' truck id that the load, save and delete code all match on.
    ''' </summary>
    Private Sub fill_OutsideTrucks()
        Try
            DeleteOutsideTruckFlag = False
            Dim totaloutside As New outsidetruck()
            lvOutsideTrucks.Items.Clear()
            Dim al As ArrayList = totaloutside.selectoutsidetruck
            For Each count As outsidetruck In al
                Dim lvitem As New ListViewItem(1)
                Dim timestamp As TimeSpan
                With lvitem
                    With .SubItems
                        .Add(count.registrationNo)
                        .Add(count.outsidetruckID)
                    End With
                    .Tag = count
                    lvOutsideTrucks.Items.Add(lvitem)
                End With
            Next
            Cursor.Current = Cursors.Default
            lblSelected.Text = lvOutsideTrucks.CheckedItems.Count
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same layout as the outside list, but this refill leaves lblNoInsideTrucks unchanged.
    ''' </summary>
    Private Sub fill_InsidesideTrucks()
        Try
            Dim totalInside As New logcompanyvehicle()
            DeleteInsideTruckFlag = False
            lvInsideTrucks.Items.Clear()
            Dim al As ArrayList = totalInside.selectCompanyTrucks
            For Each count As logcompanyvehicle In al
                Dim lvitem As New ListViewItem(1)
                Dim timestamp As TimeSpan
                With lvitem
                    With .SubItems
                        .Add(count.VehicleReg)
                        .Add(count.vehicleid)
                    End With
                    .Tag = count
                    lvInsideTrucks.Items.Add(lvitem)
                End With
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Must run after fill_OutsideTrucks, since it matches stored trucks against the rows already
    ''' in the list. For example, a stored truck with id 7 and Trip 3 ticks the row whose column 2
    ''' is "7" and writes "3" into its column 0.
    ''' </summary>
    Private Sub loadOutsideList()
        Dim x As Integer
        Dim q As Integer = 0
        Try
            Dim j As Integer = 0
            Dim outside2 As New outsidetruck()
            Dim outsidelist As ArrayList = outside2.selectBLOutsideTruck(ohid)
            If outsidelist.Count > 0 Then
                For x = 0 To lvOutsideTrucks.Items.Count - 1

                    For Each v As outsidetruck In outsidelist
                        If v.outsidetruckID = lvOutsideTrucks.Items(x).SubItems(2).Text Then
                            lvOutsideTrucks.Items(x).Checked = True
                            lvOutsideTrucks.Items(x).SubItems(0).Text = v.Trip
                            q += 1
                        End If
                    Next v
                Next
            End If
            ' q counts matches, not rows, so a truck stored twice is counted twice.
            lblSelected.Text = q
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadInsideList()
        Dim x As Integer
        Dim q As Integer = 0, p As Integer = 0
        Try
            Dim j As Integer = 0
            Dim inside2 As New logcompanyvehicle()
            Dim insidelist As ArrayList = inside2.selectBLInsideTruck(ohid)
            If insidelist.Count > 0 Then
                For x = 0 To lvInsideTrucks.Items.Count - 1
                    For Each v As logcompanyvehicle In insidelist
                        If v.vehicleid = lvInsideTrucks.Items(x).SubItems(2).Text Then
                            lvInsideTrucks.Items(x).Checked = True
                            lvInsideTrucks.Items(x).SubItems(0).Text = v.Trip
                            p += 1
                        End If
                    Next v
                Next
            End If
            lblNoInsideTrucks.Text = p
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With no stored payment the text boxes are blanked, but both date pickers keep their current
    ''' values.
    ''' </summary>
    Private Sub fillRequests()
        Try
            Dim tpr As New transportrequestpayment(0, Nothing, "", Nothing, 0, New norrarix(ohid))
            Dim x As transportrequestpayment = tpr.SelectTransportRequestPayment
            If x IsNot Nothing Then
                txtAmount.Text = x.PaymentAmount
                txtChequeNo.Text = x.ChequeNo
                txtRemarks.Text = x.Remarks
                txtThirdPartyAmount.Text = x.ThirdPartyPayment
                txtThirdPartyChequeNo.Text = x.ThirdPartyChequeNo
                payID = x.TransportPayID
                dtpDatePaid.Value = x.DatePaid
                dtpDepositDate.Value = x.DepositDate
                btnSave.Text = "&Update"
                flagUpdate = True
                btnPRINT.Enabled = True
                flagNew = False
            Else
                flagNew = True
                payID = 0
                txtAmount.Text = ""
                txtChequeNo.Text = ""
                txtRemarks.Text = ""
                txtThirdPartyAmount.Text = ""
                txtThirdPartyChequeNo.Text = ""
                btnSave.Text = "&Save"
                btnPRINT.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Looks the payment up by the BL text rather than by ohid, and fills only the third-party
    ''' amount.
    ''' </summary>
    Private Sub fillAmountPaid()
        Try
            Dim tpr As New transportrequestpayment(0, Nothing, "", Nothing, 0, New norrarix(0, Nothing, "", Nothing, txtBL.Text))
            Dim x As transportrequestpayment = tpr.SelectTransportBLPaymentAmount
            If x IsNot Nothing Then
                txtThirdPartyAmount.Text = x.ThirdPartyPayment
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unlike fillRequests, this also empties the outside truck list and changes nothing else when
    ''' no payment row comes back.
    ''' </summary>
    Private Sub fill_Request()
        Try
            Dim tpr As New transportrequestpayment(0, Nothing, "", Nothing, 0, New norrarix(ohid))
            lvOutsideTrucks.Items.Clear()
            Dim x As transportrequestpayment = tpr.SelectTransportRequestPayment
            If x.TransportPayID > 0 Then
                txtAmount.Text = x.PaymentAmount
                txtChequeNo.Text = x.ChequeNo
                txtRemarks.Text = x.Remarks
                txtThirdPartyAmount.Text = x.ThirdPartyPayment
                txtThirdPartyChequeNo.Text = x.ThirdPartyChequeNo
                payID = x.TransportPayID
                dtpDatePaid.Value = x.DatePaid
                dtpDepositDate.Value = x.DepositDate
                btnSave.Text = "&Update"
                flagUpdate = True
                btnPRINT.Enabled = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkOutsideTrucks_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOutsideTrucks.LinkClicked
        ' The refill and re-ticking below must not delete anything, so the flag is forced off for
        ' them and the caller's state is put back afterwards.
        Dim outsideFlag As Boolean = DeleteOutsideTruckFlag
        UIOutsideTrucks.ShowDialog()
        DeleteOutsideTruckFlag = False
        fill_OutsideTrucks()
        loadOutsideList()
        DeleteOutsideTruckFlag = outsideFlag
    End Sub

    Private Sub btnSelectBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectBL.Click
        Try
            UICurrentShipment.ShowDialog()
            ' If hseBL is still Nothing, .Length throws and the empty Catch ends the handler
            ' silently.
            If hseBL.Length > 0 Then
                Dim oh As New norrarix()
                oh = oh.selectHouseByHseLading(hseBL)
                txtBL.Text = hseBL
                ohid = oh.norrarixid
                ' The search reloads everything from txtBL.Text, which was just set to the chosen
                ' BL.
                btnSearch.PerformClick()
                lblShipDetails.Text = oh.billoflading & " - " & oh.consignee.name
                btnSave.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Dim oh As New norrarix()
            hseBL = txtBL.Text
            ' Clearing ohid and disabling Save first means a failed lookup leaves Save disabled. A
            ' Nothing house throws at the next line and is swallowed by the Catch.
            ohid = Nothing
            btnSave.Enabled = False
            oh = oh.selectHouseByHseLading(txtBL.Text)
            ' An unknown BL gives a house without a master: the search stops after the message.
            If oh IsNot Nothing AndAlso oh.oceanmaster Is Nothing Then MsgBox("BL not found") : Exit Sub
            omid = oh.oceanmaster.oceanmasterid
            ohid = oh.norrarixid
            lblShipDetails.Text = oh.billoflading & " - " & oh.consignee.name
            ' fillRequests runs first, so Save/Update mode and payID are settled before the truck
            ' lists are rebuilt and re-ticked.
            fillRequests()
            fill_OutsideTrucks()
            fill_InsidesideTrucks()
            loadInsideList()
            loadOutsideList()
            fill_Listview()
            btnSave.Enabled = True
            ' The delete flags are switched on last, so only user unticks from here on delete
            ' stored trucks. Save switches them off again through the list refills; the truck
            ' links put back the state they found.
            DeleteOutsideTruckFlag = True
            DeleteInsideTruckFlag = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The caption is the only record of mode: "&Update" means a payment row exists for ohid
        ' and payID holds its id.
        If btnSave.Text = "&Save" Then
            saveInfo()
        ElseIf btnSave.Text = "&Update" Then
            UpdateInfo()
            If Not flagSaveFailed Then btnSave.Text = "&Save"
        End If
        If flagSaveFailed Then
            flagSaveFailed = False
            Exit Sub
        End If
        ' Emptying txtBL runs cleaner through txtBL_TextChanged. cleaner sets ohid to 0, so the
        ' fillRequests call that follows looks up house id 0.
        txtBL.Text = ""
        fillRequests()
    End Sub

    ''' <summary>
    ''' Refilling the lists also turns both Delete flags off. The ship details label and the
    ''' container list are left as they are.
    ''' </summary>
    Private Sub cleaner()
        ohid = Nothing
        btnSave.Enabled = False
        txtAmount.Text = ""
        txtChequeNo.Text = ""
        txtThirdPartyAmount.Text = ""
        txtThirdPartyChequeNo.Text = ""
        txtRemarks.Text = ""
        fill_OutsideTrucks()
        fill_InsidesideTrucks()
        btnSave.Text = "&Save"
        btnPRINT.Enabled = False
    End Sub

    Private Sub saveInfo()
        ' This early exit does not set flagSaveFailed, so btnSave_Click still clears the form.
        If txtBL.Text = "" Or txtAmount.Text = "" Or txtChequeNo.Text = "" Then Exit Sub

        Dim tpr As New transportrequestpayment()
        Try
            tpr.norrarix = New norrarix(ohid)
            tpr.PaymentAmount = txtAmount.Text
            tpr.ChequeNo = txtChequeNo.Text
            tpr.DepositDate = dtpDepositDate.Value.Date
            ' IIf evaluates both branches; an empty box stores 0.
            tpr.ThirdPartyPayment = IIf(txtThirdPartyAmount.Text = "", 0, txtThirdPartyAmount.Text)
            tpr.ThirdPartyChequeNo = txtThirdPartyChequeNo.Text
            tpr.DatePaid = dtpDatePaid.Value.Date
            tpr.Remarks = txtRemarks.Text
            tpr.User = New User(myuserid)

            ' Trucks are written only after the payment row is added. A failed add saves no trucks;
            ' AddTransportrequestpayment has shown the error and the form is kept.
            If tpr.AddTransportrequestpayment Then
                saveTrucks()
                saveInsideTrucks()
                ' The payment is stored even when a truck failed, so switch to Update for it.
                If flagSaveFailed Then fillRequests() Else MsgBox("Saved")
            Else
                flagSaveFailed = True
            End If
        Catch ex As Exception
            flagSaveFailed = True
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses payID from the last fillRequests; the truck saves below add every ticked truck again
    ''' after the edit.
    ''' </summary>
    Private Sub UpdateInfo()
        If txtBL.Text = "" Or txtAmount.Text = "" Or txtChequeNo.Text = "" Then Exit Sub

        Dim tpr As New transportrequestpayment()
        Try
            tpr.TransportPayID = payID
            tpr.norrarix = New norrarix(ohid)
            tpr.PaymentAmount = txtAmount.Text
            tpr.ChequeNo = txtChequeNo.Text
            tpr.DepositDate = dtpDepositDate.Value.Date
            tpr.ThirdPartyPayment = IIf(txtThirdPartyAmount.Text = "", 0, txtThirdPartyAmount.Text)
            tpr.ThirdPartyChequeNo = txtThirdPartyChequeNo.Text
            tpr.DatePaid = dtpDatePaid.Value.Date
            tpr.Remarks = txtRemarks.Text
            tpr.User = New User(myuserid)

            If tpr.EditIssue Then
                saveTrucks()
                saveInsideTrucks()
                If Not flagSaveFailed Then MsgBox("Edited")
            Else
                flagSaveFailed = True
            End If
        Catch ex As Exception
            flagSaveFailed = True
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The For Each walks all ticked rows with index i, so after it i equals the ticked count and
    ''' the Do runs once. With nothing ticked, i = 0 = Count and nothing is sent. For example,
    ''' ticked rows with column 0 "2" and "1" and ids "5" and "9" send truck 5 with Trips 2, then
    ''' truck 9 with Trips 1.
    ''' </summary>
    Private Sub saveTrucks()
        Try
            Dim tpr As New transportrequestpayment()
            Dim i As Integer = 0
            Do
                For Each lvitem As ListViewItem In lvOutsideTrucks.CheckedItems
                    With tpr
                        .norrarix = New norrarix(ohid)
                        ' A non-numeric trip count makes CInt throw; the Catch marks the save
                        ' failed, and rows already sent stay stored.
                        .Trips = CInt(lvOutsideTrucks.CheckedItems(i).SubItems(0).Text)
                        If tpr.AddOutsidePaymentTrucks(lvOutsideTrucks.CheckedItems(i).SubItems(2).Text) Then
                        Else
                            ' The first refused truck stops the loop; trucks before it remain
                            ' saved.
                            flagSaveFailed = True
                            Exit Sub
                        End If
                    End With
                    i += 1
                Next
            Loop Until i = lvOutsideTrucks.CheckedItems.Count
        Catch ex As Exception
            flagSaveFailed = True
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pass as saveTrucks over the company truck list, sent through
    ''' AddOutsidePaymentInsideTrucks.
    ''' </summary>
    Private Sub saveInsideTrucks()
        Try
            Dim tpr As New transportrequestpayment()
            Dim i As Integer = 0
            Do
                For Each lvitem As ListViewItem In lvInsideTrucks.CheckedItems
                    With tpr
                        .norrarix = New norrarix(ohid)
                        .Trips = CInt(lvInsideTrucks.CheckedItems(i).SubItems(0).Text)
                        If tpr.AddOutsidePaymentInsideTrucks(lvInsideTrucks.CheckedItems(i).SubItems(2).Text) Then
                        Else
                            flagSaveFailed = True
                            Exit Sub
                        End If
                    End With
                    i += 1
                Next
            Loop Until i = lvInsideTrucks.CheckedItems.Count
        Catch ex As Exception
            flagSaveFailed = True
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Ticking only updates the count; stored links are written at save time, while unticking can
    ''' delete at once.
    ''' </summary>
    Private Sub lvOutsideTrucks_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvOutsideTrucks.ItemChecked
        Dim outsidetruck As Integer
        Dim tpr As New transportrequestpayment(0, Nothing, "", Nothing, 0, New norrarix(ohid))
        If e.Item.Checked Then
            lblSelected.Text = lvOutsideTrucks.CheckedItems.Count
            Exit Sub
        Else
            ' The flag is off after any list rebuild, so clearing or reloading the list never
            ' deletes stored trucks. Only btnSearch, or a truck link restoring its earlier state,
            ' turns it back on.
            If DeleteOutsideTruckFlag Then
                outsidetruck = e.Item.SubItems(2).Text
                ' Deletes by the truck id in column 2, for the payment built from the current
                ' ohid.
                tpr.DeletePaymentTrucks(outsidetruck)
            End If
            lblSelected.Text = lvOutsideTrucks.CheckedItems.Count
        End If

    End Sub

    ''' <summary>
    ''' Same rule as the outside list, gated by DeleteInsideTruckFlag, with any error swallowed.
    ''' </summary>
    Private Sub lvInsideTrucks_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvInsideTrucks.ItemChecked
        Try
            Dim inside As Integer
            Dim tpj As New transportrequestpayment(0, Nothing, "", Nothing, 0, New norrarix(ohid))
            If e.Item.Checked Then
                lblNoInsideTrucks.Text = lvInsideTrucks.CheckedItems.Count
                Exit Sub
            Else
                If DeleteInsideTruckFlag Then
                    inside = e.Item.SubItems(2).Text
                    tpj.DeletePaymentInsideTrucks(inside)
                End If
                lblNoInsideTrucks.Text = lvInsideTrucks.CheckedItems.Count
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPRINT.Click
        ' Opens the report non-modally for the current house id and BL text.
        Dim rpt As New UITransportPaymentRequestRpt(ohid, txtBL.Text)
        rpt.Show()
    End Sub

    Private Sub txtBL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBL.TextChanged
        ' Any way the box becomes empty, including the user deleting the text, resets the whole
        ' form through cleaner.
        If txtBL.Text = "" Then cleaner()
    End Sub

    ''' <summary>
    ''' Lists the containers of the ocean master found by the last search (omid); the label shows
    ''' how many rows were added.
    ''' </summary>
    Private Sub fill_Listview()
        Dim i As Integer = 0
        Dim s1 As New shipmentcontainer(0, Nothing, "", "", 0)
        lvContainers.Items.Clear()
        Try
            Dim al As ArrayList = s1.selectshipmentcontainer(omid)
            For Each count As shipmentcontainer In al
                Dim lvitem As New ListViewItem(count.containerNumber)
                With lvitem
                    With .SubItems
                        .Add(count.shipmentcontainerid)
                    End With
                    .Tag = count
                    ' The form's Tag ends up holding the last container listed.
                    Me.Tag = count
                    lvContainers.Items.Add(lvitem)
                    i += 1
                End With
            Next
            lblContainers.Text = i
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Same as the outside-truck link: fill_InsidesideTrucks turns the flag off for the refill,
        ' and the caller's state is restored after re-ticking.
        Dim insideFlag As Boolean = DeleteInsideTruckFlag
        AddCompanyVehicle.ShowDialog()
        fill_InsidesideTrucks()
        loadInsideList()
        DeleteInsideTruckFlag = insideFlag
    End Sub
End Class
