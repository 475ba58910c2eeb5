' Keeps the commodity invoice form's combos, project list and grid of invoice lines. On load, the
' saved lines of a non-zero invID go into lvResults before the customer, charge, currency and tax
' combos are filled. A project list that ends with one row sets prjID and calls CreateInvoice only
' while invStarted is False. The Add button's caption drives a small state machine in which Save
' appends or merges a line and Update rewrites one. Both go through calc_tax, which leaves its
' result in the shared tottax and taxTableID fields, and then through calc_total_amounttax, which
' re-sums the grid by column index. Many steps catch and ignore exceptions, so a failure ends that
' step without any message.
Imports System.IO.MemoryStream
Imports System.IO.FileStream
Imports System.Math
Imports LansaVex
Partial Public Class UICommodityInvoice
    Inherits System.Windows.Forms.Form

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        If btnExit.Text = "&Cancel Invoice" Then
            ' Only the ID is filled in for the delete. The form resets and closes only when
            ' deleteclientinvoice returns 1; any other result leaves it open as it was.
            Dim cancelInvoice As New commodityinvoice(invID, 0, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, 0)
            If cancelInvoice.deleteclientinvoice = 1 Then
                btnExit.Text = "E&xit"
                txtInvoiceNumber.Text = ""
                btnAdd.Enabled = False
                grpbxProject.Enabled = False
                Me.btnFinalOK.Enabled = False
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The designer sets the caption after ControlBox = False; Mono had sized the window for no caption and keeps that
    ''' size, so the caption covered the bottom strip. The client size is set again once the caption exists.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        If Not IsHandleCreated Then Me.ClientSize = Me.ClientSize
    End Sub

    Private Sub ClientInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With invID at zero no saved lines are read. Otherwise the lines go into lvResults before
        ' any combo is filled.
        If invID <> 0 Then
            loadinvoicedetails()
        End If

        loadCustomers()
        loadcharges()
        loadcurrencies()
        loadTaxTables()
        chkbxRates.Checked = True
        Dim curr As New currency(0, "")
        ' A failed currency lookup is ignored, and lblCurr1 keeps whatever text it already had.
        Try
            curr = curr.selectcurrency
            lblCurr1.Text = curr.currencyname
        Catch ex As Exception

        End Try

    End Sub
    Private Sub loadTaxTables()
        Dim loadtax As New loadsticombos
        loadtax.loadTaxTables(Me.cboTaxTable)

    End Sub
    Private Sub loadCustomers()
        Try
            Dim loadcli As New loadsticombos
            loadcli.loadclients(Me.cboCustomers)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Lists every project of client clID in lvProjects, one row per project.
    ''' </summary>
    Private Sub fill_Listview3()

        Dim cntprjcounter As Integer = 0
        Dim pr As New project(0, "", "", "", "New", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", Nothing, "")
        Me.lvProjects.Items.Clear()
        Try
            Dim projectarray As ArrayList = pr.selectprojectbyClientID(clID)

            For Each p As project In projectarray

                Dim itemx As New ListViewItem(p.projectTitle.ToString)
                With itemx.SubItems
                    .Add(p.jobNumber)
                    .Add(p.myProduct.name)
                    .Add(p.customer.name)
                    .Add(p.projectStatus)
                    .Add(p.projectStartDate)
                    .Add(p.projectEndDate)
                    .Add(p.priority)
                    .Add(p.projectid)
                    .Add(p.NextBillDate)
                    .Add(p.NoOfBillPeriod)
                    .Add(p.RecurrentPeriod)
                    .Add(p.LastInvoiceDate)
                End With
                ' Each row keeps its own project in Tag. Me.Tag is overwritten on every pass, so
                ' after the loop it holds the last project listed.
                itemx.Tag = p

                Me.Tag = p
                Me.lvProjects.Items.Add(itemx)
                cntprjcounter += 1

            Next
            ' A project is chosen automatically only when exactly one is found. By the order the
            ' sub-items were added, column 8 is projectid and column 4 is projectStatus. With two
            ' or more rows nothing is chosen here.
            If lvProjects.Items.Count = 1 Then
                Dim itemx As ListViewItem = Me.lvProjects.Items(0)
                Me.prjID = itemx.SubItems(8).Text
                Me.prjStatus = itemx.SubItems(4).Text
                ' invStarted, set by CreateInvoice once the header exists, makes sure CreateInvoice
                ' runs once per form, however often the list is refilled.
                If invStarted = False Then
                    CreateInvoice()
                End If

            ElseIf lvProjects.Items.Count > 0 Then

            Else

            End If


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists only the project whose ID is in prjID. CShort throws for an ID outside the Int16
    ''' range, and the catch then leaves lvProjects empty because it was cleared first.
    ''' </summary>
    Private Sub fill_ListviewProjectID()

        Dim cntprjcounter As Integer = 0
        Dim pr As New project(0, "", "", "", "New", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", Nothing, "")
        Me.lvProjects.Items.Clear()
        Try
            Dim p As project = pr.selectProjectByID(CShort(prjID))

            Dim itemx As New ListViewItem(p.projectTitle.ToString)
            With itemx.SubItems
                .Add(p.jobNumber)
                .Add(p.myProduct.name)
                .Add(p.customer.name)
                .Add(p.projectStatus)
                .Add(p.projectStartDate)
                .Add(p.projectEndDate)
                .Add(p.priority)
                .Add(p.projectid)
                .Add(p.NextBillDate)
                .Add(p.NoOfBillPeriod)
                .Add(p.RecurrentPeriod)
                .Add(p.LastInvoiceDate)

            End With
            itemx.Tag = p

            Me.Tag = p
            Me.lvProjects.Items.Add(itemx)
            cntprjcounter += 1

            ' The list was cleared and then given one row, so this branch runs whenever the lookup
            ' succeeds. It re-reads prjID and status from the row, as fill_Listview3 does.
            If lvProjects.Items.Count = 1 Then
                Dim firstItem As ListViewItem = Me.lvProjects.Items(0)
                Me.prjID = firstItem.SubItems(8).Text
                Me.prjStatus = firstItem.SubItems(4).Text
                If invStarted = False Then

                    CreateInvoice()

                End If

            ElseIf lvProjects.Items.Count > 0 Then

            Else

            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadcurrencies()
        Dim loadcurr As New loadsticombos
        loadcurr.loadfreightcurrencies(cboCurrency)

    End Sub

    ''' <summary>
    ''' Reads the saved lines of invoice invID into lvResults and then refreshes the totals.
    ''' </summary>
    Private Sub loadinvoicedetails()
        Try
            Dim loadinvdets As New commodityinvoicedetail(0, 0, 0, 0, New commodityinvoice(invID, 0, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, 0), Nothing, 0)
            Dim invdets As ArrayList = loadinvdets.selectclientinvoicedetail
            For Each d As commodityinvoicedetail In invdets
                ' Column layout shared by every grid row: 0 name, 1 rate, 2 qty, 3 amount, 4 tax,
                ' 5 total, 6 clID, 7 prjID, 8 charge ID, 9 type, 10 tax table ID.
                ' calc_total_amounttax reads columns 3 and 4, and ItemExist reads column 8.
                Dim iv As New ListViewItem(d.mycharge.chargename)
                iv.SubItems.Add(d.mycharge.chargeRate)
                iv.SubItems.Add(d.Qty)
                iv.SubItems.Add(d.chargeamount)
                iv.SubItems.Add(d.chargetax)
                With d
                    iv.SubItems.Add(.totalCharge)
                End With
                iv.SubItems.Add(clID)
                iv.SubItems.Add(prjID)
                iv.SubItems.Add(d.mycharge.chargeid)
                iv.SubItems.Add(d.mycharge.type)
                iv.SubItems.Add(d.mycharge.taxTable.taxTableID)
                lvResults.Items.Add(iv)

            Next
            calc_total_amounttax()


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the lines of invoice prevInvID into _InvoiceArr. The grid is filled only when at least
    ''' one line comes back.
    ''' </summary>
    Private Sub PreviousInvoiceDetails()
        Dim loadinvdets As New commodityinvoicedetail(0, 0, 0, 0, Nothing, Nothing, 0)
        loadinvdets.invoice = New commodityinvoice(prevInvID, 0, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, 0)

        Me._InvoiceArr = loadinvdets.selectclientinvoicedetail

        If (Me._InvoiceArr IsNot Nothing) AndAlso Me._InvoiceArr.Count > 0 Then
            LoadPreviousInvoiceDetails()
        End If
    End Sub
    Private Sub LoadPreviousInvoiceDetails()
        Try
            For Each d As commodityinvoicedetail In Me._InvoiceArr

                ' Unlike loadinvoicedetails, the caption joins the charge name and type with "  |
                ' ". The remaining columns keep the same layout.
                Dim iv As New ListViewItem(d.mycharge.chargename & "  |  " & d.mycharge.type)
                With iv.SubItems
                    .Add(d.mycharge.chargeRate)
                    .Add(d.Qty)
                    .Add(d.chargeamount)
                    .Add(d.chargetax)
                    .Add(d.totalCharge)
                    .Add(clID)
                    .Add(prjID)
                    .Add(d.mycharge.chargeid)
                    .Add(d.mycharge.type)
                    .Add(d.mycharge.taxTable.taxTableID)

                End With

                ' Rows are appended to lvResults without clearing it, so they add to any lines
                ' already shown.
                lvResults.Items.Add(iv)
            Next
            calc_total_amounttax()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadcharges()
        Dim loadcharg As New loadsticombos
        loadcharg.loadBillCharges(Me.cboChargeDescription)
    End Sub

    ''' <summary>
    ''' Looks up a project by the trimmed job number in txtProjectNo. PictureBox1 is shown only when
    ''' a project is found.
    ''' </summary>
    Private Sub selectBillLadingContainer()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim selProject As New project(0, "", "", "", "New", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", Nothing, "")


            Dim jobNo As String = txtProjectNo.Text.Trim
            selProject = selProject.selectprojectClientByJobNumber(jobNo)
            ' When no project matches, the cursor is restored and nothing is shown.
            If selProject Is Nothing Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            PictureBox1.Visible = True

            Me.Cursor = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    Private Sub myerrors()
        ' SetError with an empty string clears the marker, so each field's error is set or cleared
        ' on every call.
        If cboChargeDescription.Text = "" Then
            ErrorProvider1.SetError(cboChargeDescription, ("Please select a charge"))
        Else
            ErrorProvider1.SetError(cboChargeDescription, (""))
        End If
        If txtAmount.Text = "" Then
            ErrorProvider1.SetError(txtAmount, ("Please enter amount"))
        Else
            ErrorProvider1.SetError(txtAmount, (""))
        End If
    End Sub
    Public Sub firstSave()
        Dim newcinv As New commodityinvoice(0, 0, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, 0)
        Dim nwproj As New project(prjID, "", "", "", "New", "", New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", Nothing, "")
        newcinv.project = nwproj
        newcinv.user = auser
    End Sub
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' The caption is the state. Add opens the charge panel for a new line and turns into Save.
        ' Edit opens it for an existing line and turns into Update. btnDelete becomes Cancel in
        ' both cases.
        Select Case btnAdd.Text
            Case "&Add"
                Me.grpbxProject.Enabled = False
                Me.pnlCharges.Enabled = True
                btnAdd.Text = "&Save"
                cboChargeDescription.Focus()

                btnDelete.Text = "&Cancel"
                Me.btnDelete.Enabled = True
                Me.lvResults.Enabled = False
                Me.txtInvoiceNumber.Enabled = False
                Me.chkbxSupplementary.Enabled = False
                first_save = False

            Case "&Edit"
                Me.pnlCharges.Enabled = True
                btnAdd.Text = "&Update"
                txtAmount.Focus()
                btnDelete.Text = "&Cancel"

                Me.lvResults.Enabled = False
            Case "&Update"
                ' Update requires a numeric amount, while Save below checks only that the amount
                ' is not empty.
                If Not IsNumeric(txtAmount.Text) Then
                    MsgBox("Please enter charge amount", , "Charge Amount")
                    Exit Sub
                End If
                updatedetail()
                btnAdd.Text = "&Add"
                btnDelete.Text = "&Delete"
                Me.lvResults.Enabled = True

                Me.txtAmount.Text = ""
                Me.pnlCharges.Enabled = False

            Case "&Save"

                If txtAmount.Text = "" Then

                    MsgBox("Please enter charge amount", , "Charge Amount")
                    Exit Sub
                End If

                ' On Save the line is appended or merged, the panel closes and btnFinalOK is
                ' enabled.
                addInvoiceDetails()

                Me.pnlCharges.Enabled = False
                btnAdd.Text = "&Add"

                Me.lvResults.Enabled = True
                Me.txtAmount.Text = ""
                Me.btnFinalOK.Enabled = True


        End Select

    End Sub
    ''' <summary>
    ''' Sums column 3 (amount) and column 4 (tax) over every row. For example, rows of 100/15 and
    ''' 50/7.5 give 150, 22.5 and a total of 172.5. A cell that CDec cannot read throws, and the
    ''' three total boxes keep their previous values.
    ''' </summary>
    Private Sub calc_total_amounttax()
        Try
            Dim toTAmount As Decimal = 0.0

            Dim totTax As Decimal = 0.0
            Dim ilist As Integer = 1

            For Each h As ListViewItem In Me.lvResults.Items
                toTAmount += CDec(h.SubItems(3).Text)
                totTax += CDec(h.SubItems(4).Text)


            Next

            txtInvoiceamount.Text = toTAmount
            txtInvoiceTax.Text = totTax
            txtTotalInvoiceAmount.Text = toTAmount + totTax

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rewrites the row whose charge ID matches lblChargeId with the amount, quantity and rate from
    ''' the panel. When no row matches, the row built here is discarded and only the totals are
    ''' recomputed.
    ''' </summary>
    Private Sub updatedetail()


        Try
            ' Sets tottax for the amount typed in, so the new row's tax and total columns can be
            ' filled.
            calc_tax(txtAmount.Text)

            Dim myobj As New ListViewItem(cboChargeDescription.Text)
            With myobj.SubItems
                .Add(txtChargeRate.Text)
                .Add(txtQty.Text)
                .Add(txtAmount.Text)
                .Add(tottax)
                .Add(CDec(txtAmount.Text) + CDec(tottax))
                .Add(clID)
                .Add(prjID)
                .Add(lblChargeId.Text)
                .Add(chargetype)
                .Add(taxTableID)
            End With
            ' ItemExist takes myobj ByRef and replaces it with the matching grid row, so the edits
            ' below change that row in place.
            If ItemExist(myobj) = True Then
                With myobj
                    .SubItems(3).Text = CDec(txtAmount.Text)
                    ' The tax is recomputed after column 3 is set, because columns 5 and 4 below
                    ' are filled from the resulting tottax.
                    calc_tax(myobj.SubItems(3).Text)
                    .SubItems(5).Text = CDec(myobj.SubItems(3).Text) + CDec(tottax)
                    .SubItems(4).Text = tottax

                    .SubItems(8).Text = lblChargeId.Text
                    .SubItems(2).Text = CDec(txtQty.Text)
                    .SubItems(1).Text = txtChargeRate.Text

                End With
            End If
            calc_total_amounttax()

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Adds the panel's charge as a new grid row. If a row with the same charge ID exists, it
    ''' offers to merge into that row instead.
    ''' </summary>
    Private Sub addInvoiceDetails()

        Try
            calc_tax(txtAmount.Text)

            Dim myobj As New ListViewItem(cboChargeDescription.Text)
            With myobj.SubItems
                .Add(txtChargeRate.Text)
                .Add(txtQty.Text)
                .Add(txtAmount.Text)
                .Add(tottax)
                .Add(CDec(txtAmount.Text) + CDec(tottax))
                .Add(clID)
                .Add(prjID)
                .Add(lblChargeId.Text)
                .Add(chargetype)
                .Add(taxTableID)
            End With

            If ItemExist(myobj) = True Then
                If MessageBox.Show(myobj.SubItems(0).Text & " Aready Exist" & vbNewLine & "Do you wish to add to it", "Item Exist", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    With myobj
                        ' On Yes, the amount and quantity are added to the existing row and the
                        ' tax is recomputed on the combined amount. For example, a row of 100 with
                        ' qty 1 plus 50 with qty 2 under a 0.15 rate becomes 150, qty 3, tax 22.5
                        ' and total 172.5. On No, nothing changes. The rate column takes the new
                        ' rate.
                        .SubItems(3).Text = CDec(txtAmount.Text) + CDec(myobj.SubItems(3).Text)
                        calc_tax(myobj.SubItems(3).Text)
                        .SubItems(2).Text = CDec(txtQty.Text) + CDec(myobj.SubItems(2).Text)
                        .SubItems(5).Text = CDec(myobj.SubItems(3).Text) + CDec(tottax)
                        .SubItems(4).Text = tottax

                        .SubItems(8).Text = lblChargeId.Text
                        .SubItems(1).Text = txtChargeRate.Text

                    End With
                End If

            Else
                ' Only a charge ID not yet in the grid is added as a new row.
                lvResults.Items.Add(myobj)
            End If
            calc_total_amounttax()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Matches on column 8 against lblChargeId, not on the caption, and returns the first match
    ''' through lstT.
    ''' </summary>
    Private Function ItemExist(ByRef lstT As ListViewItem) As Boolean
        Try
            For Each l As ListViewItem In lvResults.Items
                If l.SubItems(8).Text = lblChargeId.Text Then
                    lstT = l
                    Return True
                End If

            Next
            Return False
        Catch ex As Exception
            ' On an exception, Exit Function returns False, so the caller treats the charge as
            ' new.
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Sums amount times taxValue over every entry of the chosen tax table into tottax. The running
    ''' total is rounded to two places after each entry and held as a Single.
    ''' </summary>
    Private Sub calc_tax(ByVal amt As Decimal)
        '=====*CALCULATING TAX*=====
        Try
            tottax = 0
            ' With chkbxChangeTax ticked, the tax table combo overrides the charge's own table. If
            ' the selected combo item is Nothing, reading its ID throws and tottax stays 0.
            If chkbxChangeTax.Checked = True Then
                taxTableID = CType(cboTaxTable.SelectedItem, taxtable).taxTableID
            Else
                taxTableID = CType(cboChargeDescription.SelectedItem, charge).taxTable.taxTableID
            End If
            Dim taxTableEntital As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            taxTableEntital.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim taxTableEntryArr As ArrayList = taxTableEntital.selecttaxTableEntry
            For Each entry As taxTableEntry In taxTableEntryArr
                Dim chrg As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing), Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing)
                ' The charge is built with the taxTableID chosen above, so this test is true
                ' exactly when that ID is 0. In that case each entry contributes nothing.
                If chrg.taxTable.taxTableID = 0 Then
                    entry.taxValue = 0
                End If
                ' For example, an amount of 200 with entries of 0.15 and 0.02 gives 30 after the
                ' first entry and 34 after the second.
                tottax = CSng(Math.Round((tottax + CSng(CDec(amt) * entry.taxValue)), 2))


            Next

        Catch ex As Exception
            ' An exception after some entries leaves tottax holding the sum of the entries
            ' processed so far.
            Exit Sub
        End Try
    End Sub


End Class
