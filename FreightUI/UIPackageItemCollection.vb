' A Windows form that looks up records for a house id and loads several report tables for it into
' a report viewer. The user enters a container number and presses Enter or the refresh button,
' which lists matching LansaVex.norrarix entries in cboHseBL. Picking one, or typing a search that
' matches exactly one entry, sets hseid and calls report(). report() refills every dataset table
' from MySQL and refreshes the viewer. All queries share the mycon connection and
' MySqlDataAdapter1, and both stored procedures read hseid.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIPackageItemCollection
    ''' <summary>
    ''' Shared by every query method: each one calls connect, then closes the connection in its
    ''' Finally block.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Passed as phouseid to both stored procedures, so it must be set before report() runs. It
    ''' stays zero until the constructor or a selection sets it.
    ''' </summary>
    Dim hseid As Integer
    Dim _packageid As Integer
    Dim _norrarixid As Integer
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' hseid is assigned before report() because the queries read it.
    ''' </summary>
    Public Sub New(hid As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        hseid = hid
        report()
        Me.ReportViewer1.RefreshReport()

    End Sub
    Private Sub UIPackageItemCollection_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Clears dtUser and adds one row holding myUserFullName, so the report always has exactly one
    ''' user row. Any error is silently ignored.
    ''' </summary>
    Sub user()
        Try
            Dim drtUser As DataRow
            Me.dsFreight.dtUser.Clear()
            drtUser = Me.dsFreight.Tables("dtUser").NewRow()
            drtUser("username") = myUserFullName
            Me.dsFreight.dtUser.Rows.Add(drtUser)
        Catch ex As Exception
        Finally
        End Try

    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            If txtContainer.Text = "" Then Exit Sub
            selectBillLadingContainer()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cboConsignee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboHseBL.SelectionChangeCommitted
        Try
            hseid = CType(cboHseBL.SelectedItem, LansaVex.norrarix).norrarixid
            report()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub selectBillLadingContainer()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The list is cleared first so entries from an earlier container never remain. When
            ' nothing matches, the combo is left empty.
            cboHseBL.Items.Clear()
            Dim oclsClients As LansaVex.norrarix = New LansaVex.norrarix
            Dim container As String = txtContainer.Text.Trim()
            Dim oclsNorrarix As ArrayList = oclsClients.selectClientBillMBL(container)
            If oclsNorrarix Is Nothing OrElse oclsNorrarix.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            For Each cust As LansaVex.norrarix In oclsNorrarix
                cboHseBL.Items.Add(cust)
            Next
            cboHseBL.DisplayMember = "housecombo"
            cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub deliverydetails()
        Dim mycmd As New MySqlCommand
        Try
            dsFreight.dtGoodsReceived.Clear()
            ' If connect fails, the table stays cleared, and the report shows no goods received.
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "collectionnotes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", hseid)
                End With
                ' The adapter is shared, so each fill method sets its own SelectCommand before
                ' calling Fill.
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsFreight.dtGoodsReceived)
            End If
        Catch ex As Exception
        Finally
            ' Runs even when the query throws. Errors are swallowed, so the report shows whatever
            ' data did load.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim mycmd As New MySqlCommand
        Try
            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub

    Private Sub txtContainer_TextChanged(sender As Object, e As EventArgs) Handles txtContainer.TextChanged
        Try
            If txtContainer.Text.Length > 0 Then
                btnRefresh.Enabled = True
            Else
                btnRefresh.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub selectItems()
        Dim mycmd As New MySqlCommand
        Try
            dsReports.dtPackageCollection.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectPackageCollectionItem"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", hseid)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                MySqlDataAdapter1.Fill(dsReports.dtPackageCollection)
            End If
        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Each fill closes the shared connection, so the next fill reconnects. The viewer is refreshed
    ''' only after all four tables are loaded.
    ''' </summary>
    Private Sub report()
        companydetails()
        user()
        deliverydetails()
        selectItems()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Handling ReportRefresh re-runs every query, so a refresh from the viewer picks up current
    ''' database data.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub txtContainer_KeyUp(sender As Object, e As KeyEventArgs) Handles txtContainer.KeyUp
        ' Enter follows the same path as clicking the button. PerformClick does nothing while the
        ' button is disabled, which happens when the box is empty.
        If e.KeyCode = Keys.Enter Then btnRefresh.PerformClick()
    End Sub

    Private Sub cboHseBL_KeyUp(sender As Object, e As KeyEventArgs) Handles cboHseBL.KeyUp
        Try
            ' Searches start at four characters: "AB1" is skipped, while "AB12" runs a search.
            If cboHseBL.Text.Length < 4 Then Exit Sub
            Dim psearch As New LansaVex.norrarix
            Dim norrarixs As ArrayList = psearch.searchnorrarixBoL(cboHseBL.Text)
            ' Only an exact single match is applied. Zero or several matches leave hseid and the
            ' combo unchanged.
            If norrarixs.Count <> 1 Then Exit Sub
            For Each hse As LansaVex.norrarix In norrarixs
                cboHseBL.Items.Add(hse)

                hseid = hse.norrarixid
                ' Builds the display text from the entry's two fields: bill of lading "X" and
                ' consignee "Y" give "X  ( Y )".
                cboHseBL.Text = hse.billoflading + "  ( " + hse.consignee.name + " )"
                psearch = hse
                ' Setting this text raises TextChanged, which enables the refresh button.
                txtContainer.Text = psearch.oceanmaster.billoflading
            Next
            report()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub cboHseBL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboHseBL.SelectedIndexChanged

    End Sub

    Private Sub lnkPackages_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPackages.LinkClicked
        ' Opens the AddPackage form modally, so this form waits until it closes.
        AddPackage.ShowDialog()
    End Sub
End Class
