' Form that builds a delivery note report for a container number, optionally passed in by the
' caller. On load it fills the company list, copies the number into txtContainer and clicks
' refresh, which lists the matching house records in cboHseBL. Committing a house record fills
' four report tables (company details, delivery note rows, declaring company, current user) and
' then redraws ReportViewer1. hseid is set from that selection before the stored procedure reads
' it, so the order of those calls matters.
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIDeliveryNote
    Dim mycon As New conn()
    Dim hseid As Integer
    Dim blNo As String = ""
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The number is only stored here; Load copies it into the text box and then runs the refresh.
    ''' </summary>
    Public Sub New(ByVal bl As String)
        MyBase.New()
        InitializeComponent()
        blNo = bl
    End Sub

    Private Sub UIDeliveryNote_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim myl As New loadsticombos
        myl.loadagents(cboCompany)
        txtContainer.Text = blNo
        ' Setting the text first fires TextChanged, which enables btnRefresh when the text is
        ' non-empty, so this click can run. With the parameterless constructor the text is empty
        ' and the refresh handler exits at once.
        btnRefresh.PerformClick()
    End Sub

    ''' <summary>
    ''' The table is cleared before connecting, so a failed connection leaves it empty rather than
    ''' holding rows for the previous house record.
    ''' </summary>
    Private Sub DeliveryNoteDetails()
        Dim cmd As New MySqlCommand
        dsFreight.dtDeliveryNote.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNote"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", txtContainer.Text)
                    ' hseid comes from the last committed cboHseBL selection.
                    .Parameters.AddWithValue("phouseid", hseid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtDeliveryNote)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Delivery Note")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds a one-row table holding the chosen company text for the report. Clearing it first
    ''' keeps exactly one row after each call.
    ''' </summary>
    Private Sub DeclarationCompany()
        Dim cmd As New MySqlCommand
        dsFreight.dtDeclarationCompany.Clear()
        Try
            Dim dc As DataColumn = Me.dsFreight.Tables("dtDeclarationCompany").Columns(0)
            Dim dr As DataRow = Me.dsFreight.Tables("dtDeclarationCompany").NewRow
            dr.Item("company") = cboCompany.Text
            Me.dsFreight.dtDeclarationCompany.Rows.Add(dr)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Same one-row pattern for the logged-in user's full name.
    ''' </summary>
    Private Sub sysUser()
        Dim cmd As New MySqlCommand
        dsPettyCash.dtUser.Clear()
        Try
            Dim dc As DataColumn = Me.dsPettyCash.Tables("dtUser").Columns(0)
            Dim dr As DataRow = Me.dsPettyCash.Tables("dtUser").NewRow
            dr.Item("user") = myUserFullName
            Me.dsPettyCash.dtUser.Rows.Add(dr)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Reloads every row of companydetails into the report's company table, which is cleared only
    ''' after the connection succeeds.
    ''' </summary>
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
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            If txtContainer.Text = "" Then Exit Sub
            selectBillLadingContainer()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Wired to cboHseBL, not to a consignee combo. Nothing loads until a company is chosen,
    ''' because the report shows that company as the declarant.
    ''' </summary>
    Private Sub cboConsignee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboHseBL.SelectionChangeCommitted
        Try
            If cboCompany.Text = "" Then
                MsgBox("Please chose company that sent the declaration", vbInformation, "Company Name")
                Exit Sub
            End If
            ' Must run before DeliveryNoteDetails, which passes hseid as phouseid.
            hseid = DirectCast(cboHseBL.SelectedItem, norrarix).norrarixid
            companydetails()
            DeliveryNoteDetails()
            DeclarationCompany()
            sysUser()
            ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub selectBillLadingContainer()
        Try
            Me.Cursor = Cursors.WaitCursor
            cboHseBL.Items.Clear()
            ' This object is built only to call selectClientBillContainer.
            Dim myh As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "",
                                      Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0,
                                      "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing,
                                      Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim ctr As String
            ctr = txtContainer.Text.Trim
            Dim hses As ArrayList = myh.selectClientBillContainer(ctr)
            ' With no matches the combo stays empty and the display settings below are skipped.
            If hses.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                For Each mh As norrarix In hses
                    Me.cboHseBL.Items.Add(mh)
                Next
            End If
            ' The items are norrarix objects, so these name their properties for the shown text
            ' and the value.
            Me.cboHseBL.DisplayMember = "housecomboconsignee"
            Me.cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub txtContainer_TextChanged(sender As Object, e As EventArgs) Handles txtContainer.TextChanged
        Try
            ' Keeps refresh disabled while the box is empty. For example, clearing the text
            ' disables the button, and typing one character enables it.
            If Me.txtContainer.Text.Length > 0 Then
                Me.btnRefresh.Enabled = True
            Else
                Me.btnRefresh.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub

    Private Sub cboHseBL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboHseBL.SelectedIndexChanged

    End Sub
End Class
