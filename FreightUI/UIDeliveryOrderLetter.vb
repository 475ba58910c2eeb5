' Loads delivery-order letter data for one house bill and shows it in two report viewers. A master
' bill of lading is typed, picked from a dialog or passed to the constructor, and its house bills
' are listed in cboHseBL. Choosing a house sets hseid, which every loader and the print log use.
' The loaders then fill typed datasets through the shared connection and the shared
' MySqlDataAdapter1, one after another. The collector name and ID fields are either saved as a new
' internal delivery order or overwritten with the stored one, and printing from ReportViewer1 logs
' a print event with those fields.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIDeliveryOrderLetter
    ''' <summary>
    ''' Shared by every loader; each one calls connect first and closes the connection in its
    ''' Finally block.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Stays zero until a house is chosen in cboHseBL, so loaders run earlier query with 0.
    ''' </summary>
    Dim hseid As Integer
    ''' <summary>
    ''' Set by checkCustomerPayment each time a house is selected.
    ''' </summary>
    Dim AmtDue As Decimal = 0

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Lists the house bills for the given master bill as soon as the form is built.
    ''' </summary>
    Public Sub New(masterBL As String)
        InitializeComponent()
        txtHseBillofLading.Text = masterBL
        ' The form is not shown yet, so PerformClick would do nothing; the click handler is called
        ' directly.
        btnRefresh_Click(btnRefresh, EventArgs.Empty)
    End Sub
    'Declaration for delivery order
    Private Sub DeliveryNoteDetails()
        Dim cmd As New MySqlCommand
        ' Cleared before connecting so that rows from the previous house never remain, even when
        ' connect fails.
        dsFreight.dtDeliveryNote.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectDeliveryOrderLetter"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", hseid)
                End With
                ' The adapter is shared, so each loader replaces SelectCommand and they must run
                ' one at a time.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtDeliveryNote)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed even when Fill throws, and the command is always disposed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    'Disposition dept head
    Private Sub DeptHead()
        Dim cmd As New MySqlCommand
        dsFreight.dtDepartmentHead.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectDeptHead"
                    .CommandType = CommandType.StoredProcedure
                    ' The department comes from the logged-in user's department in ModMain, not
                    ' from the selected house.
                    .Parameters.AddWithValue("pDeptId", ModMain.myDeptId)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtDepartmentHead)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    'Disposition-Prepared by
    Private Sub sysUser()
        Dim cmd As New MySqlCommand
        ' Clearing and then adding one row gives the report exactly one preparer, the current
        ' user's full name.
        dsPettyCash.dtUser.Clear()
        Try
            Dim drColumn As DataColumn = dsPettyCash.Tables("dtUser").Columns(0)

            'Create new user row
            Dim drCustomer As DataRow = dsPettyCash.Tables("dtUser").NewRow()
            drCustomer("user") = myUserFullName

            'Add row to dtUser
            dsPettyCash.dtUser.Rows.Add(drCustomer)
        Catch ex As Exception
        Finally

        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            ' Cleared right before filling, so a failed fill leaves the table empty rather than
            ' stale.
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            ' Only a completely empty box is skipped; spaces reach the lookup and are trimmed
            ' there.
            If txtHseBillofLading.Text = "" Then
                Exit Sub
            End If
            selectBillLadingContainer()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub selectBillLadingContainer()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Cleared first so that a master bill with no houses leaves the combo empty.
            cboHseBL.Items.Clear()

            Dim house As New norrarix
            Dim bl As String = txtHseBillofLading.Text.Trim
            Dim houses As ArrayList = house.selectClientBillMBL(bl)

            ' The cursor is restored here because the normal restore at the end is skipped on this
            ' exit.
            If houses.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            For Each rec As norrarix In houses
                cboHseBL.Items.Add(rec)
            Next
            ' These members apply to the norrarix objects added above.
            cboHseBL.DisplayMember = "housecombo"
            cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtContainer_TextChanged(sender As Object, e As EventArgs) Handles txtHseBillofLading.TextChanged
        Try
            ' Keeps btnRefresh disabled while the box is empty, so Enter and PerformClick do
            ' nothing then.
            If txtHseBillofLading.Text.Length > 0 Then
                btnRefresh.Enabled = True
            Else
                btnRefresh.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reloads every table before redrawing, so a viewer refresh reflects the current hseid.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        DeliveryNoteDetails()
        companydetails()
        DeptHead()
        sysUser()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub txtContainer_KeyUp(sender As Object, e As KeyEventArgs) Handles txtHseBillofLading.KeyUp

        If e.KeyCode = Keys.Enter Then
            btnRefresh.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Logs the print against the current house and user, using the text boxes as they stand at
    ''' print time, which may differ from the saved recipient.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As ComponentModel.CancelEventArgs) Handles ReportViewer1.Print
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNotePrinted"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("puserid", ModMain.myuserid)
                    .Parameters.AddWithValue("pName", txtCollectorName.Text)
                    .Parameters.AddWithValue("pIDType", txtIDType.Text)
                    .Parameters.AddWithValue("pIDNumber", txtIDNumber.Text)
                    .Parameters.AddWithValue("pEventName", "DELIVERY NOTE PRINTED")
                    .ExecuteNonQuery()

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub checkCustomerPayment()
        Dim invoice As New clientinvoice
        invoice.norrarix = New norrarix(hseid)
        ' Asks for the amount due on the currently selected house.
        AmtDue = invoice.checkAmountDue
    End Sub
    Private Sub SaveRecipientDetails()
        Try
            Dim DelOrderRecipt As New internaldeliveryorder
            DelOrderRecipt.house = New norrarix(hseid)
            DelOrderRecipt.IDNumber = txtIDNumber.Text
            DelOrderRecipt.IDType = txtIDType.Text
            DelOrderRecipt.recipientName = txtCollectorName.Text
            DelOrderRecipt.user = New User(ModMain.myuserid)
            ' "Saved" appears only when the add returns True; a False result or an exception shows
            ' nothing.
            If DelOrderRecipt.addInternaldeliveryorder = True Then
                MsgBox("Saved")
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Function selectDelOrderRecipient() As internaldeliveryorder
        Try
            Dim DelOrderRecipt As New internaldeliveryorder(New norrarix(hseid))
            Return DelOrderRecipt.selectInternaldeliveryorder()
        Catch ex As Exception
            ' Any failure becomes Nothing, which the selection handler treats as no stored
            ' recipient.
            Return Nothing
        End Try
    End Function
    Private Sub cboHseBL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboHseBL.SelectedIndexChanged
        Try
            Dim recipient As internaldeliveryorder = Nothing
            ' The cast holds because selectBillLadingContainer only ever adds norrarix objects
            ' to cboHseBL. Every loader and the print log key on hseid, so it must be set first.
            hseid = CType(cboHseBL.SelectedItem, norrarix).norrarixid
            checkCustomerPayment()
            recipient = selectDelOrderRecipient()
            ' A name typed before any recipient is stored gets saved. Otherwise the stored
            ' recipient replaces whatever was typed. If selectDelOrderRecipient returns Nothing,
            ' it is treated as no stored recipient.
            If (recipient Is Nothing OrElse recipient.recipientName = "") And txtCollectorName.TextLength > 0 Then
                SaveRecipientDetails()
            ElseIf recipient IsNot Nothing Then
                txtCollectorName.Text = recipient.recipientName
                txtIDNumber.Text = recipient.IDNumber
                txtIDType.Text = recipient.IDType
            End If
            ' Reloads in the same way as a viewer refresh, then redraws both viewers.
            companydetails()
            DeliveryNoteDetails()
            DeptHead()
            sysUser()
            ReportViewer1.RefreshReport()
            ReportViewer2.RefreshReport()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click
        Try
            ' The dialog reports its choice through MasterBillOfLading. Clearing it afterwards
            ' means a later dialog closed without a choice reads as empty and exits.
            UICurrentShipment.ShowDialog()
            If MasterBillOfLading = "" Then
                Exit Sub
            End If
            txtHseBillofLading.Text = MasterBillOfLading
            MasterBillOfLading = ""
            btnRefresh.PerformClick()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub UIDeliveryOrderLetter_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only ReportViewer2 is drawn on load; ReportViewer1 is filled once a house is selected.
        ReportViewer2.RefreshReport()
    End Sub
End Class
