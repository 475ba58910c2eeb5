' Builds a bill of lading report from a master bill of lading number and one chosen house entry.
' Searching a master number fills cboHseBL with matching norrarix objects. Choosing one, or typing
' a bill number with exactly one match, stores the house id and container number in form fields
' and then calls report. report refills each report DataTable from the database or from form
' controls, then refreshes the viewer. fillHouseDT reads myhseid and mycontainer, so both must be
' set before report runs; MySqlDataAdapter1 is shared by several fills, and its SelectCommand is
' replaced each time.
Imports Microsoft.Reporting.WinForms

Public Class UIBillofLadingJalritra

    ''' <summary>
    ''' Each fill method checks this connection through connect and closes it again in its Finally
    ''' block.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Dim myclientid As Integer
    ''' <summary>
    ''' Container number and house id of the current selection, set by both selection handlers just
    ''' before report is called.
    ''' </summary>
    Dim mycontainer As String
    Dim myhseid As Integer

    ''' <summary>
    ''' Fills both port combos; the text the user picks or types in them becomes the place of issue
    ''' and freight-payable-at values in the report.
    ''' </summary>
    Private Sub UIBillofLading_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sti As New loadsticombos
        sti.loadports(cboPlaceofIssue)
        sti.loadports(cboFreightAt)
    End Sub



    ''' <summary>
    ''' Each step clears its own table before adding rows, so choosing another house replaces the
    ''' report data instead of adding to it.
    ''' </summary>
    Private Sub report()

        DateofIssue()
        fillHouseDT(myhseid, mycontainer)
        fillMasterDT()
        companydetails()
        placeofIssue()
        freightAt()
        NoOfOriginals()
        Me.ReportViewer1.RefreshReport()


    End Sub

    Sub freightAt()

        Try
            ' Clearing first leaves exactly one row, holding the upper-cased combo text.
            Me.dsOtherExpenses.dtFreightPayableAt.Clear()

            Dim mycolumn As DataColumn = Me.dsOtherExpenses.Tables("dtFreightPayableAt").Columns(0)
            Dim newrow As DataRow = Me.dsOtherExpenses.Tables("dtFreightPayableAt").NewRow()

            newrow("FreightPayableAt") = Me.cboFreightAt.Text.ToUpper

            Me.dsOtherExpenses.dtFreightPayableAt.Rows.Add(newrow)
        Catch ex As Exception

        Finally

        End Try

    End Sub

    Sub placeofIssue()

        Try
            Me.dsOtherExpenses.dtPlaceofIssue.Clear()

            Dim mycolumn As DataColumn = Me.dsOtherExpenses.Tables("dtPlaceofIssue").Columns(0)
            Dim newrow As DataRow = Me.dsOtherExpenses.Tables("dtPlaceofIssue").NewRow()

            newrow("place") = Me.cboPlaceofIssue.Text.ToUpper

            Me.dsOtherExpenses.dtPlaceofIssue.Rows.Add(newrow)
        Catch ex As Exception

        Finally

        End Try

    End Sub


    Sub NoOfOriginals()

        Try
            ' Stores the NumericUpDown value as the single row of dtBLCopies.
            Me.dsReports.dtBLCopies.Clear()

            Dim mycolumn As DataColumn = Me.dsReports.Tables("dtBLCopies").Columns(0)
            Dim newrow As DataRow = Me.dsReports.Tables("dtBLCopies").NewRow()

            newrow("NoOfCopies") = Me.NumericUpDown1.Value

            Me.dsReports.dtBLCopies.Rows.Add(newrow)
        Catch ex As Exception

        Finally

        End Try

    End Sub

    Sub fillHouseDT(ByVal _hseid As Integer, ByVal _cont As String)

        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand

        Try
            ' The house table is cleared before connecting, so if a later step throws, the table
            ' stays empty rather than keeping the previous house's rows.
            Me.dsOtherExpenses.dthouseBOL.Clear()

            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "housebilloflading"
                    .CommandType = CommandType.StoredProcedure
                    ' Parameter names must match the housebilloflading stored procedure; for
                    ' example, house id 12 in the selected container is sent as phseid = 12 plus
                    ' that container's number.
                    .Parameters.AddWithValue("phseid", _hseid)
                    .Parameters.AddWithValue("pcontainernumber", _cont)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycom
            End If

            ' MySqlDataAdapter1 is also used by companydetails, so this fill depends on
            ' SelectCommand having just been set here.
            Me.MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dthouseBOL)

        Catch ex As Exception

        Finally
            ' Closing in Finally releases the connection even when Fill throws; the command is
            ' disposed afterwards.
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try

    End Sub
    Sub DateofIssue()

        Try

            Dim mycolumn As DataColumn = Me.dsReports.Tables("dtDateofIssue").Columns(0)
            ' NewRow makes a detached row, so the Clear on the next line does not remove it; after
            ' Add the table holds one row.
            Dim newrow As DataRow = Me.dsReports.Tables("dtDateofIssue").NewRow()
            Me.dsReports.dtDateofIssue.Clear()
            ' .Date drops the time, so a picker value with an afternoon time is stored as midnight
            ' of the same day.
            newrow("dateofissue") = Me.dtpDateIssue.Value.Date

            Me.dsReports.dtDateofIssue.Rows.Add(newrow)
        Catch ex As Exception

        Finally

        End Try

    End Sub

    Sub fillfreightAt(ByVal _clientid As Integer, ByVal _cont As String)

        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand

        Try
            ' The adapter is given the selectfreightpayableat procedure with only the container
            ' number; the result fills dtFreightPayableAt.
            Me.dsOtherExpenses.dthouseBOL.Clear()

            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "selectfreightpayableat"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", _cont)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycom
            End If

            Me.MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtFreightPayableAt)

        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try

    End Sub

    Sub fillMasterDT()

        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand

        Try
            Me.dsOtherExpenses.dtBillofLading.Clear()

            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    .CommandText = "masterbilloflading"
                    .CommandType = CommandType.StoredProcedure
                    ' The master number is passed untrimmed here, while selectBillLadingMBL trims
                    ' it before searching.
                    .Parameters.AddWithValue("pBillOfLading", txtMasterBillofLading.Text)
                End With
                Me.MySqlDataAdapter2.SelectCommand = mycom
            End If

            Me.MySqlDataAdapter2.Fill(Me.dsOtherExpenses.dtBillofLading)

        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try

    End Sub
    Private Sub companydetails()

        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand

        Try


            If mycon.connect Then
                With mycom
                    .Connection = mycon._cn
                    ' Plain SQL text, not a stored procedure; it fills the table with every row of
                    ' companydetails.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycom
            End If

            Me.dsFreight.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)

        Catch ex As Exception

        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills cboHseBL with the entries for the trimmed master number; an empty result returns early
    ''' with the combo cleared and PictureBox1 left as it was.
    ''' </summary>
    Private Sub selectBillLadingMBL()

        Try
            Me.Cursor = Cursors.WaitCursor
            Me.cboHseBL.Items.Clear()

            Dim myhse As New LansaVex.norrarix

            Dim mymasterbl As String
            Dim preports As System.Collections.ArrayList

            mymasterbl = Me.txtMasterBillofLading.Text.Trim

            preports = myhse.selectClientBillMBL(mymasterbl)
            If preports.Count = 0 Then
                Me.Cursor = Cursors.Default
                Return
            End If
            ' PictureBox1 is only made visible when at least one entry was found.
            PictureBox1.Visible = True

            Dim myh As LansaVex.norrarix
            For Each myh In preports
                Me.cboHseBL.Items.Add(myh)
            Next
            ' Items are norrarix objects, shown through housecombo and keyed by norrarixid.
            cboHseBL.DisplayMember = "housecombo"
            cboHseBL.ValueMember = "norrarixid"


            Me.Cursor = Cursors.Default
        Catch ex As Exception

        Finally
            ' Resetting in Finally restores the cursor even after an exception in the search.
            Me.Cursor = Cursors.Default
        End Try


    End Sub


    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' An empty box skips the search; a box holding only spaces passes this check and is
        ' searched as an empty string after Trim.
        If txtMasterBillofLading.Text = "" Then Exit Sub
        selectBillLadingMBL()
    End Sub

    Private Sub txtMasterBillofLading_KeyUp(sender As Object, e As KeyEventArgs) Handles txtMasterBillofLading.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' PerformClick routes Enter through btnOK_Click, so the empty-text check applies to
            ' both ways of searching.
            btnOK.PerformClick()
        End If
    End Sub

    Private Sub cboHseBL_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboHseBL.SelectionChangeCommitted
        Try
            Dim myhse As LansaVex.norrarix
            ' Builds a new norrarix from the selected item's id, consignee, bill of lading and
            ' container number; the other OceanMaster arguments are left out.
            myhse = New LansaVex.norrarix(CType(Me.cboHseBL.SelectedItem, LansaVex.norrarix).norrarixid,
                                                              New LansaVex.client(CType(Me.cboHseBL.SelectedItem, LansaVex.norrarix).consignee.clientid, CType(Me.cboHseBL.SelectedItem, LansaVex.norrarix).consignee.name), "",
                                                               New LansaVex.OceanMaster(, , , , , , , , , ,,,,,, , , , CType(Me.cboHseBL.SelectedItem, LansaVex.norrarix).oceanmaster.containernumber), CType(Me.cboHseBL.SelectedItem, LansaVex.norrarix).billoflading)
            ' myhseid and mycontainer (set below) are the values fillHouseDT reads when report
            ' runs.
            myhseid = CType(Me.cboHseBL.SelectedItem, LansaVex.norrarix).norrarixid
            Dim mymaster As New LansaVex.norrarix
            mymaster = mymaster.selectHouseByHseLading(myhse.billoflading)

            Dim master As New LansaVex.OceanMaster
            master = mymaster.oceanmaster

            Dim myinvoice As New LansaVex.clientinvoice
            Dim myclient As LansaVex.client
            myclient = New LansaVex.client(myhse.consignee.clientid, myhse.consignee.name)
            myinvoice.client = myclient
            myinvoice.norrarix = myhse
            myclientid = myclient.clientid

            mycontainer = myhse.oceanmaster.containernumber

            report()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Searches on every key release once the text is longer than 4 characters; only a search with
    ''' exactly one match fills the combo and runs the report, and zero or several matches leave the
    ''' combo unchanged.
    ''' </summary>
    Private Sub cboHseBL_KeyUp(sender As Object, e As KeyEventArgs) Handles cboHseBL.KeyUp
        Dim myhse As LansaVex.norrarix
        Dim invoicestats As String = ""


        Dim preport As System.Collections.ArrayList

        Try
            If Me.cboHseBL.Text.Length > 4 Then
                myhse = New LansaVex.norrarix
                preport = myhse.searchnorrarixBoL(Me.cboHseBL.Text)
                If preport.Count = 1 Then
                    Cursor.Current = Cursors.WaitCursor

                    Dim myh As LansaVex.norrarix

                    Me.cboHseBL.Items.Clear()
                    For Each myh In preport
                        Me.cboHseBL.Items.Add(myh)
                        ' Shows the match as its bill of lading followed by the consignee name in
                        ' parentheses.
                        Me.cboHseBL.Text = myh.billoflading & "  ( " & myh.consignee.name & " )"
                        myhse = myh
                        ' With exactly one match the loop runs once, so these fields take that
                        ' match's container and id before report is called.
                        mycontainer = myhse.oceanmaster.containernumber
                        myhseid = myh.norrarixid


                    Next

                    cboHseBL.DisplayMember = "housecombo"
                    cboHseBL.ValueMember = "norrarixid"

                    Dim myinvoice As New LansaVex.clientinvoice
                    Dim myclient As LansaVex.client

                    myclient = New LansaVex.client(myhse.consignee.clientid, myhse.consignee.name)
                    myinvoice.client = myclient
                    myinvoice.norrarix = myhse
                    myclientid = myclient.clientid

                    report()
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ReportViewer1_Print(sender As Object, e As ReportPrintEventArgs) Handles ReportViewer1.Print

    End Sub

    Private Sub cboHseBL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboHseBL.SelectedIndexChanged

    End Sub
End Class
