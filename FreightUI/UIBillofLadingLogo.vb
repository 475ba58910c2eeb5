' Lets the user find house bills of lading by master bill or container number, pick one, and show
' it in a report viewer, logging an event when it is printed. Both searches fill cboHseBL with
' norrarix items. Choosing one, either by selecting it or by typing a bill that matches exactly
' one record, stores its house id, container number and consignee client id in the form fields and
' then calls report. report refills the house, master and company tables on the shared connection
' and adds the typed freight and place-of-issue rows. Only after that does it refresh the viewer,
' and the print handler reads the stored house id.
Imports LansaVex
Imports Microsoft.Reporting.WinForms
Public Class UIBillofLadingLogo

    ''' <summary>
    ''' Shared by every database method here. Each one calls connect first and closes the connection
    ''' in its Finally block, so no method leaves it open for the next.
    ''' </summary>
    Dim mycon As New LansaVex.conn

    ''' <summary>
    ''' Set only by the two selection handlers and read by report and the print handler. Until a
    ''' house is chosen they hold 0, Nothing and 0.
    ''' </summary>
    Dim myclientid As Integer
    Dim mycontainer As String
    Dim myhseid As Integer

    ''' <summary>
    ''' The port lists are loaded once at form load. The text of these two combos later becomes the
    ''' freight-payable and place-of-issue rows of the report.
    ''' </summary>
    Private Sub UIBillofLading_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim comboload As New loadsticombos

        comboload.loadports(cboPlaceofIssue)

        comboload.loadports(cboFreightAt)
    End Sub
    ''' <summary>
    ''' RefreshReport has to come last, after every table the report reads has been refilled. A
    ''' refresh before the fills would render the previous house's data.
    ''' </summary>
    Private Sub report()
        Me.fillHouseDT(myhseid, mycontainer)
        Me.fillMasterDT(myclientid, mycontainer)
        Me.companydetails()
        freightAt()
        placeofIssue()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Clears dthouseBOL first, so a failed or empty fetch leaves no rows from an earlier house.
    ''' This is the only fill here that shows its error to the user; the other methods swallow
    ''' theirs.
    ''' </summary>
    Sub fillHouseDT(ByVal _hseid As Integer, _cont As String)
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsOtherExpenses.dthouseBOL.Clear()
            If Me.mycon.connect Then
                With mycmd
                    .Connection = Me.mycon._cn
                    .CommandText = "housebilloflading"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phseid", _hseid)
                    .Parameters.AddWithValue("pcontainernumber", _cont)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
                Me.MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dthouseBOL)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is assigned only after connect succeeds, so the Nothing check skips the
            ' close when no connection was made.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' The _clientid argument is not sent; only the container number goes to the procedure.
    ''' </summary>
    Sub fillfreightAt(ByVal _clientid As Integer, _cont As String)
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsOtherExpenses.dtFreightPayableAt.Clear()
            If Me.mycon.connect Then
                With mycmd
                    .Connection = Me.mycon._cn
                    .CommandText = "selectfreightpayableat"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", _cont)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtFreightPayableAt)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Writes the freight-payable-at combo text, upper-cased, as the single row of
    ''' dtFreightPayableAt. For example "port a" becomes "PORT A". The table is cleared first so
    ''' repeated reports never stack rows.
    ''' </summary>
    Sub freightAt()
        Try
            Me.dsOtherExpenses.dtFreightPayableAt.Clear()
            Dim col As DataColumn = Me.dsOtherExpenses.Tables("dtFreightPayableAt").Columns(0)
            Dim dr As DataRow = Me.dsOtherExpenses.Tables("dtFreightPayableAt").NewRow
            dr("FreightPayableAt") = cboFreightAt.Text.ToUpper
            Me.dsOtherExpenses.dtFreightPayableAt.Rows.Add(dr)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as freightAt: one upper-cased row in dtPlaceofIssue from cboPlaceofIssue,
    ''' cleared first.
    ''' </summary>
    Sub placeofIssue()
        Try
            Me.dsOtherExpenses.dtPlaceofIssue.Clear()
            Dim col As DataColumn = Me.dsOtherExpenses.Tables("dtPlaceofIssue").Columns(0)
            Dim dr As DataRow = Me.dsOtherExpenses.Tables("dtPlaceofIssue").NewRow
            dr("place") = cboPlaceofIssue.Text.ToUpper
            Me.dsOtherExpenses.dtPlaceofIssue.Rows.Add(dr)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtPlaceofIssue exactly as placeofIssue does, from cboPlaceofIssue.
    ''' </summary>
    Sub NoOfOriginals()
        Try
            Me.dsOtherExpenses.dtPlaceofIssue.Clear()
            Dim col As DataColumn = Me.dsOtherExpenses.Tables("dtPlaceofIssue").Columns(0)
            Dim dr As DataRow = Me.dsOtherExpenses.Tables("dtPlaceofIssue").NewRow
            dr("place") = cboPlaceofIssue.Text.ToUpper
            Me.dsOtherExpenses.dtPlaceofIssue.Rows.Add(dr)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' The _cont argument is not sent; the bill number comes straight from txtMasterBillofLading.
    ''' After a container search, that box has been cleared by txtContainerNumber_TextChanged, so an
    ''' empty string is sent with the client id.
    ''' </summary>
    Sub fillMasterDT(ByVal _clientid As Integer, _cont As String)
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsOtherExpenses.dtBillofLading.Clear()
            If Me.mycon.connect Then
                With mycmd
                    .Connection = Me.mycon._cn
                    .CommandText = "masterbilloflading"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pclientid", _clientid)
                    .Parameters.AddWithValue("pBillofLading", txtMasterBillofLading.Text)
                End With
                Me.MySqlDataAdapter2.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter2.Fill(Me.dsOtherExpenses.dtBillofLading)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Fills dtCompanyDetails on dsFreight, a different data set from the bill tables, with every
    ''' row of companydetails.
    ''' </summary>
    Private Sub companydetails()
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsFreight.dtCompanyDetails.Clear()
            If Me.mycon.connect Then
                With mycmd
                    .Connection = Me.mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Builds a norrarix only to call selectClientBillMBL with the trimmed master bill. An empty
    ''' result leaves the combo cleared and PictureBox1 unchanged.
    ''' </summary>
    Private Sub selectBillLadingMBL()
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.cboHseBL.Items.Clear()
            Dim myhse As norrarix = New norrarix(0, Nothing, "", Nothing, "", 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1)
            Dim mystring As String = Me.txtMasterBillofLading.Text.Trim

            Dim myhselist As ArrayList = myhse.selectClientBillMBL(mystring)
            If myhselist.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Me.PictureBox1.Visible = True
                For Each hse As norrarix In myhselist
                    Me.cboHseBL.Items.Add(hse)
                Next

            End If
            ' These names are norrarix properties. Renaming either property breaks how the combo
            ' shows items and what it returns.
            Me.cboHseBL.DisplayMember = "housecombo"
            Me.cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as selectBillLadingMBL, but it searches by the trimmed container number through
    ''' selectClientBillContainer.
    ''' </summary>
    Private Sub selectBillLadingContainer()
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.cboHseBL.Items.Clear()

            Dim myhse As norrarix = New norrarix(0, Nothing, "", Nothing, "", 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1)
            Dim mystring As String = Me.txtContainerNumber.Text.Trim

            Dim myhselist As ArrayList = myhse.selectClientBillContainer(mystring)
            If myhselist.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Me.PictureBox1.Visible = True
                For Each hse As norrarix In myhselist
                    Me.cboHseBL.Items.Add(hse)
                Next

            End If
            ' DisplayMember and ValueMember are set after the items are added. Every exit path,
            ' including the Catch, restores the default cursor.
            Me.cboHseBL.DisplayMember = "housecombo"
            Me.cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnContainerNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContainerNo.Click
        Try
            ' An empty box does nothing. Text of only spaces passes this check and is trimmed to
            ' an empty search string inside selectBillLadingContainer.
            If Me.txtContainerNumber.Text = "" Then Exit Sub
            Me.selectBillLadingContainer()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Me.txtMasterBillofLading.Text = "" Then Exit Sub
        Me.selectBillLadingMBL()
    End Sub

    Private Sub txtContainerNumber_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContainerNumber.KeyUp
        ' Enter in either search box clicks its button, so keyboard and mouse both go through the
        ' same empty-text check.
        If e.KeyCode = Keys.Enter Then
            Me.btnContainerNo.PerformClick()

        End If
    End Sub

    Private Sub txtMasterBillofLading_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMasterBillofLading.KeyUp
        If e.KeyCode = Keys.Enter Then
            Me.btnOK.PerformClick()
        End If
    End Sub

    Private Sub cboHseBL_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboHseBL.KeyUp
        Dim currentname As String = ""
        Try
            ' Searches only when the text is longer than four characters. For example "HB12" does
            ' not search and "HB123" does.
            If Me.cboHseBL.Text.Length > 4 Then
                Dim myhse As New norrarix
                Dim myhselist As ArrayList = myhse.searchnorrarixBoL(Me.cboHseBL.Text)
                ' Acts only on exactly one match. No matches or several matches leave the combo
                ' items, the fields and the report as they were.
                If myhselist.Count = 1 Then

                    Cursor.Current = Cursors.WaitCursor
                    Me.cboHseBL.Items.Clear()
                    For Each x As norrarix In myhselist

                        Me.cboHseBL.Items.Add(x)
                        ' The text is built by hand as the bill, two spaces, then the consignee
                        ' name in spaced parentheses. For example bill X1 with name Y gives "X1  (
                        ' Y )".
                        Me.cboHseBL.Text = x.billoflading & "  " & "(" & " " & x.consignee.name & " " & ")"

                        myhse = x
                        ' These fields, and myclientid below, must be set before report runs,
                        ' because report passes them to the house and master fills.
                        Me.mycontainer = myhse.oceanmaster.containernumber
                        Me.myhseid = x.norrarixid
                    Next

                    Me.cboHseBL.DisplayMember = "housecombo"
                    Me.cboHseBL.ValueMember = "norrarixid"

                    Dim myinv As New clientinvoice

                    Dim myclient As client = New client(myhse.consignee.clientid, myhse.consignee.name, "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", #12:00:00 AM#, 0)
                    myinv.client = myclient
                    myinv.norrarix = myhse
                    Me.myclientid = myclient.clientid
                    Me.report()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtMasterBillofLading_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtMasterBillofLading.TextChanged
        ' Typing in one search box clears the other, so only one search key is active. The length
        ' check ends the chain: clearing the other box fires its handler with empty text, which
        ' then does nothing.
        If txtMasterBillofLading.Text.Length > 0 Then
            txtContainerNumber.Text = ""
        End If
    End Sub

    Private Sub txtContainerNumber_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtContainerNumber.TextChanged
        If txtContainerNumber.Text.Length > 0 Then
            txtMasterBillofLading.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs when the viewer prints. It records a HOUSE BL PRINTED event for the stored house id and
    ''' user through rptDeliveryNotePrinted, sending the name and ID fields empty. Any error is
    ''' swallowed.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As Microsoft.Reporting.WinForms.ReportPrintEventArgs) Handles ReportViewer1.Print
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If Me.mycon.connect Then
                With mycmd
                    .Connection = Me.mycon._cn
                    .CommandText = "rptDeliveryNotePrinted"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", myhseid)
                    .Parameters.AddWithValue("puserid", myuserid)
                    .Parameters.AddWithValue("pName", "")
                    .Parameters.AddWithValue("pIDType", "")
                    .Parameters.AddWithValue("pIDNumber", "")
                    .Parameters.AddWithValue("pEventName", "HOUSE BL PRINTED")
                    .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    Private Sub cboHseBL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHseBL.SelectedIndexChanged
        Try

            ' Builds a norrarix from the selected item's id, consignee, container number and bill.
            ' When nothing is selected, SelectedItem is Nothing, the first member access throws,
            ' and the empty Catch ends the handler without running report.
            Dim hse1 As norrarix = New norrarix(CType(Me.cboHseBL.SelectedItem, norrarix).norrarixid, New client(CType(Me.cboHseBL.SelectedItem, norrarix).consignee.clientid, CType(Me.cboHseBL.SelectedItem, norrarix).consignee.name, "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", #12:00:00 AM#, 0), "", New OceanMaster(0, #12:00:00 AM#, "", 0, "", "", #12:00:00 AM#, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, CType(Me.cboHseBL.SelectedItem, norrarix).oceanmaster.containernumber), CType(Me.cboHseBL.SelectedItem, norrarix).billoflading, 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1)

            Me.myhseid = CType(Me.cboHseBL.SelectedItem, norrarix).norrarixid
            Dim myhse As New norrarix
            myhse = myhse.selectHouseByHseLading(hse1.billoflading)
            Dim mymaster As New OceanMaster
            mymaster = myhse.oceanmaster

            Dim myinv As New clientinvoice

            Dim myclient As client = New client(hse1.consignee.clientid, hse1.consignee.name, "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", #12:00:00 AM#, 0)
            myinv.client = myclient
            myinv.norrarix = hse1
            ' The client id and container are stored just before report, which reads them together
            ' with myhseid set above.
            myclientid = myclient.clientid
            Me.mycontainer = hse1.oceanmaster.containernumber
            Me.report()
        Catch ex As Exception
        End Try
    End Sub
End Class
