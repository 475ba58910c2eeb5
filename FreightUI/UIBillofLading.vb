' Shows a bill of lading report built from MySQL data. The user finds house bills by master bill
' of lading or by container number, picks one in cboHseBL, and the form refills the report tables
' and refreshes ReportViewer1. The fields myhseid, mycontainer, myclientid and mbl carry the
' chosen house, container, client and master bill from the search and selection handlers into
' report(). report() runs fillHouseDT, fillMasterDT and companydetails in that order before
' refreshing. The two search boxes clear each other, so only one of them holds text at a time.
Imports LansaVex
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms

Public Class UIBillofLading
    ''' <summary>
    ''' Each query method calls connect, uses _cn only when connect returns True, and closes that
    ''' connection in its Finally block, so no connection stays open between queries.
    ''' </summary>
    Dim mycon As New conn
    Dim myclientid As Integer
    Dim mycontainer As String
    Dim myhseid As Integer
    ''' <summary>
    ''' Starts as "" and is updated by txtMasterBillofLading's TextChanged handler, so the master
    ''' search and fillMasterDT both read the latest typed value.
    ''' </summary>
    Dim mbl As String = ""
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Builds the report at once from a known master bill and house id. myclientid and mycontainer
    ''' still hold their defaults here (0 and Nothing), and those are the values passed to the
    ''' procedures.
    ''' </summary>
    Sub New(ByVal bol As String, ByVal hseid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mbl = bol
        myhseid = hseid
        report()
    End Sub
    Private Sub UIBillofLading_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Called from the constructor, from the committed combo selection and from a single-match bill
    ''' search, each time after the shared fields have been set.
    ''' </summary>
    Private Sub report()
        fillHouseDT(myhseid, mycontainer)
        fillMasterDT(myclientid, mbl)
        companydetails()
        ReportViewer1.RefreshReport()
    End Sub

    Sub fillHouseDT(_hseid As Integer, _cont As String)
        Dim cmd As New MySqlCommand
        Try
            ' Clearing first makes the table hold only this house's rows, because Fill adds to a
            ' table rather than replacing its rows.
            dsOtherExpenses.dthouseBOL.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "housebilloflading"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phseid", _hseid)
                    .Parameters.AddWithValue("pcontainernumber", _cont)
                End With
                ' MySqlDataAdapter1 is shared with companydetails and fillfreightAt, so its
                ' SelectCommand is replaced just before every Fill.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsOtherExpenses.dthouseBOL)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs whether or not the fill succeeded. The Connection check covers the case where
            ' connect returned False and no connection was ever attached.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills dtFreightPayableAt from selectfreightpayableat, passing only the container number.
    ''' _clientid is not sent, and any exception is swallowed without a message.
    ''' </summary>
    Sub fillfreightAt(_clientid As Integer, _cont As String)
        Dim cmd As New MySqlCommand
        Try
            dsOtherExpenses.dtFreightPayableAt.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectfreightpayableat"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", _cont)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsOtherExpenses.dtFreightPayableAt)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Works like fillHouseDT but uses MySqlDataAdapter2, and errors are dropped silently instead
    ''' of shown.
    ''' </summary>
    Sub fillMasterDT(_clientid As Integer, bl As String)
        Dim cmd As New MySqlCommand
        Try
            ' Cleared first so the table holds only the rows from this call.
            dsOtherExpenses.dtBillofLading.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "masterbilloflading"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pclientid", _clientid)
                    .Parameters.AddWithValue("pBillofLading", bl)
                End With
                MySqlDataAdapter2.SelectCommand = cmd
            End If
            MySqlDataAdapter2.Fill(dsOtherExpenses.dtBillofLading)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads every row of the companydetails table into dsFreight.dtCompanyDetails for the report,
    ''' clearing the old rows first.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills cboHseBL with the houses listed under mbl. An empty result leaves the combo empty and
    ''' PictureBox1 unchanged, and only a non-empty result makes PictureBox1 visible.
    ''' </summary>
    Private Sub selectBillLadingMBL()
        Try
            Me.Cursor = Cursors.WaitCursor
            cboHseBL.Items.Clear()
            Dim myhse As New norrarix
            Dim hselist As ArrayList
            hselist = myhse.selectClientBillMBL(mbl)
            If hselist.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            PictureBox1.Visible = True

            ' myhse is reused as the loop variable, so the instance created above serves only to
            ' run the query.
            For Each myhse In hselist
                cboHseBL.Items.Add(myhse)
            Next
            ' These name properties of norrarix that the combo reads for display and value.
            cboHseBL.DisplayMember = "housecombo"
            cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Same as the master search, but it looks up houses by the trimmed container number.
    ''' Exceptions leave the cursor as it was set at the start.
    ''' </summary>
    Private Sub selectBillLadingContainer()
        Try
            Me.Cursor = Cursors.WaitCursor
            cboHseBL.Items.Clear()
            Dim myhse As New norrarix
            Dim hselist As ArrayList
            Dim container As String
            container = txtContainerNumber.Text.Trim
            hselist = myhse.selectClientBillContainer(container)
            If hselist.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            PictureBox1.Visible = True

            For Each myhse In hselist
                cboHseBL.Items.Add(myhse)
            Next
            cboHseBL.DisplayMember = "housecombo"
            cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnContainerNo_Click(sender As Object, e As EventArgs) Handles btnContainerNo.Click
        Try
            ' The empty check runs on the untrimmed text, so input made only of spaces reaches the
            ' query as "" after Trim.
            If txtContainerNumber.Text = "" Then Exit Sub
            selectBillLadingContainer()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If txtMasterBillofLading.Text = "" Then Exit Sub
        selectBillLadingMBL()
    End Sub

    Private Sub txtContainerNumber_KeyUp(sender As Object, e As KeyEventArgs) Handles txtContainerNumber.KeyUp

        ' Enter goes through PerformClick, so the keyboard path gets the same empty-text check as
        ' a mouse click.
        If e.KeyCode = Keys.Enter Then
            btnContainerNo.PerformClick()
        End If
    End Sub

    Private Sub txtMasterBillofLading_KeyUp(sender As Object, e As KeyEventArgs) Handles txtMasterBillofLading.KeyUp
        ' Same Enter-to-button routing for the master bill box.
        If e.KeyCode = Keys.Enter Then
            btnOK.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' On a committed pick, builds a norrarix from the selected item that carries only its id,
    ''' consignee, bill of lading and container number. It then sets the three shared fields and
    ''' reloads the report.
    ''' </summary>
    Private Sub cboHseBL_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboHseBL.SelectionChangeCommitted
        Try
            Dim myhse As New norrarix(CType(cboHseBL.SelectedItem, norrarix).norrarixid, _
                New client(CType(cboHseBL.SelectedItem, norrarix).consignee.clientid, CType(cboHseBL.SelectedItem, norrarix).consignee.name), _
                "", _
                New OceanMaster(0, DateTime.MinValue, "", 0, "", "", DateTime.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, CType(cboHseBL.SelectedItem, norrarix).oceanmaster.containernumber), _
                CType(cboHseBL.SelectedItem, norrarix).billoflading)
            myhseid = CType(cboHseBL.SelectedItem, norrarix).norrarixid

            Dim hse As New norrarix
            hse = hse.selectHouseByHseLading(myhse.billoflading)
            Dim mym As New OceanMaster
            mym = hse.oceanmaster

            Dim myinv As New clientinvoice
            Dim myclient As New client(myhse.consignee.clientid, myhse.consignee.name)
            myinv.client = myclient
            myinv.norrarix = myhse

            ' report() reads myclientid and mycontainer, so both must be set before it is called.
            myclientid = myclient.clientid
            mycontainer = myhse.oceanmaster.containernumber
            report()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboHseBL_KeyUp(sender As Object, e As KeyEventArgs) Handles cboHseBL.KeyUp
        Dim mybl As String = ""
        Try
            ' Searches only from five characters up. For example, "ABCD" (length 4) does nothing
            ' and "ABCDE" runs searchnorrarixBoL.
            If cboHseBL.Text.Length > 4 Then

                Dim hse As New norrarix
                Dim hselist As ArrayList
                hselist = hse.searchnorrarixBoL(cboHseBL.Text)
                ' Only a single match replaces the combo contents and reloads the report. Zero or
                ' several matches leave the combo and the shared fields unchanged.
                If hselist.Count = 1 Then
                    Cursor.Current = Cursors.WaitCursor
                    cboHseBL.Items.Clear()
                    For Each myhse As norrarix In hselist
                        cboHseBL.Items.Add(myhse)
                        ' The box text becomes the bill plus the consignee, for example "BL123  (
                        ' Name )".
                        cboHseBL.Text = myhse.billoflading & "  ( " & myhse.consignee.name & " )"
                        hse = myhse
                        mycontainer = hse.oceanmaster.containernumber
                        myhseid = myhse.norrarixid
                    Next

                    cboHseBL.DisplayMember = "housecombo"
                    cboHseBL.ValueMember = "norrarixid"

                    Dim myinv As New clientinvoice
                    Dim myclient As New client(hse.consignee.clientid, hse.consignee.name)
                    myinv.client = myclient
                    myinv.norrarix = hse

                    myclientid = myclient.clientid
                    report()
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtMasterBillofLading_TextChanged(sender As Object, e As EventArgs) Handles txtMasterBillofLading.TextChanged
        ' Typing here empties the container box. That box's own TextChanged then sees length 0 and
        ' does not clear this one back, so the two handlers do not loop.
        If txtMasterBillofLading.Text.Length > 0 Then txtContainerNumber.Text = ""
        ' mbl is updated even when the text becomes empty, including when the container handler
        ' clears this box.
        mbl = txtMasterBillofLading.Text
    End Sub

    Private Sub txtContainerNumber_TextChanged(sender As Object, e As EventArgs) Handles txtContainerNumber.TextChanged
        ' Clearing the master box fires its TextChanged, which also resets mbl to "".
        If txtContainerNumber.Text.Length > 0 Then txtMasterBillofLading.Text = ""
    End Sub

    ''' <summary>
    ''' Runs when the user prints from the viewer and logs a "HOUSE BL PRINTED" event for myhseid.
    ''' Errors are shown and e.Cancel is never set, so a failed log never stops the print.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As ReportPrintEventArgs) Handles ReportViewer1.Print
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNotePrinted"
                    .CommandType = CommandType.StoredProcedure
                    ' myhseid is the id from the constructor or the last selection, and it is 0 if
                    ' neither has set it.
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
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub cboHseBL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboHseBL.SelectedIndexChanged

    End Sub
End Class
