' A form that assembles data for several letter reports about one bill of lading and shows them in
' report viewers. report() drives the work: it fills company details, a date row, submission and
' unstuffing letter rows from stored procedures, the signer's title and two content rows from text
' boxes, then refreshes every viewer. The query methods share the connection holder mycon and the
' adapter MySqlDataAdapter1, and they read the fields vBL and Signed. Switching to TabPage1
' rebuilds the container-content text from the packages listed for the typed bill of lading.
Imports LansaVex

Public Class UISubmissionLetter1

#Region " Declarations "

    ''' <summary>
    ''' Each query method calls connect and only runs its command if that returns True, using _cn as
    ''' the connection, then closes it in Finally.
    ''' </summary>
    Dim mycon As New conn
    Dim hseid As Integer
    ''' <summary>
    ''' The bill of lading passed as pbillofLading to both letter procedures. It is set by the
    ''' one-argument constructor or by the refresh button.
    ''' </summary>
    Dim vBL As String
    ''' <summary>
    ''' The name passed as pname to selectemployeetitle. report() must set it before sysUser runs.
    ''' </summary>
    Dim Signed As String = ""

#End Region

#Region " Events "
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' vBL is stored but not copied into txtBillofLading, so a later refresh replaces it with
    ''' whatever the text box holds.
    ''' </summary>
    Public Sub New(ByVal BL As String)

        InitializeComponent()
        vBL = BL
    End Sub

#End Region

#Region " Subs "

    Private Sub SubmissionLetter()

        Dim cmdSubmission As New MySql.Data.MySqlClient.MySqlCommand

        ' The table is cleared before connecting, so it ends up empty rather than stale when
        ' connect returns False or the query throws.
        dsReports.dtSubmissionLetter.Clear()
        Try
            If mycon.connect Then
                With cmdSubmission
                    .Connection = mycon._cn
                    .CommandText = "LetterSubmission"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pbillofLading", vBL)

                End With
                ' The adapter is shared by every query method, so each one reassigns SelectCommand
                ' before calling Fill.
                MySqlDataAdapter1.SelectCommand = cmdSubmission
                MySqlDataAdapter1.Fill(dsReports.dtSubmissionLetter)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmdSubmission.Connection IsNot Nothing Then cmdSubmission.Connection.Close()
            cmdSubmission.Dispose()
        End Try

    End Sub
    Private Sub UnstuffingLetter()

        Dim commd As New MySql.Data.MySqlClient.MySqlCommand

        dsReports.dtUnstuffingLetter.Clear()
        Try
            If mycon.connect Then
                With commd
                    .Connection = mycon._cn
                    .CommandText = "LetterUnstuffing"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pbillofLading", vBL)

                End With
                MySqlDataAdapter1.SelectCommand = commd
                MySqlDataAdapter1.Fill(dsReports.dtUnstuffingLetter)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If commd.Connection IsNot Nothing Then commd.Connection.Close()
            commd.Dispose()
        End Try

    End Sub
    Private Sub sysUser()

        Dim Employee As New MySql.Data.MySqlClient.MySqlCommand

        dsReports.dtLetterUser.Clear()
        Try
            If mycon.connect Then
                With Employee
                    .Connection = mycon._cn
                    .CommandText = "selectemployeetitle"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pname", Signed)

                End With
                MySqlDataAdapter1.SelectCommand = Employee
                MySqlDataAdapter1.Fill(dsReports.dtLetterUser)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If Employee.Connection IsNot Nothing Then Employee.Connection.Close()
            Employee.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other query methods, this clears its table only after connect succeeds, so
    ''' earlier company rows remain when connecting fails.
    ''' </summary>
    Private Sub companydetails()
        Dim commd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If mycon.connect Then
                With commd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = commd
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If commd.Connection IsNot Nothing Then commd.Connection.Close()
            commd.Dispose()
        End Try

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' vBL is overwritten before the empty check, so an empty box still clears it even though
        ' report() is skipped.
        vBL = txtBillofLading.Text
        Try
            If txtBillofLading.Text = "" Then Exit Sub
            report()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the single row of dtDates with the picked date, with its time part dropped by
    ''' .Date. The new row is detached, so Clear does not remove it, and any exception is swallowed
    ''' without a message.
    ''' </summary>
    Public Sub Dates()
        Try
            Dim columns As DataColumn = Me.dsOtherExpenses.Tables("dtDates").Columns(0)
            Dim row As DataRow = Me.dsOtherExpenses.Tables("dtDates").NewRow
            dsOtherExpenses.dtDates.Clear()

            row("datefrom") = dtpDate.Value.Date()

            Me.dsOtherExpenses.dtDates.Rows.Add(row)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    Public Sub ContainerContents()
        Try
            ' The same single-row replacement as Dates, here holding txtContents as the contents
            ' value.
            Dim columns As DataColumn = Me.dsReports.Tables("dtContainerContents").Columns(0)
            Dim row As DataRow = Me.dsReports.Tables("dtContainerContents").NewRow
            dsReports.dtContainerContents.Clear()

            row("contents") = txtContents.Text

            Me.dsReports.dtContainerContents.Rows.Add(row)
        Catch ex As Exception
        Finally
        End Try
    End Sub
    Public Sub ContainerContents1()
        Try
            ' Copies the package text built in TabControl1_SelectedIndexChanged_1, so that tab
            ' must be visited first for the report to show it.
            Dim columns As DataColumn = Me.dsReports.Tables("dtContainerContents1").Columns(0)
            Dim row As DataRow = Me.dsReports.Tables("dtContainerContents1").NewRow
            dsReports.dtContainerContents1.Clear()

            row("contents") = txtContainerContent.Text

            Me.dsReports.dtContainerContents1.Rows.Add(row)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    Private Sub txtBillofLading_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBillofLading.TextChanged
        Try
            ' Keeps the refresh button disabled while the box is empty.
            If txtBillofLading.Text.Length > 0 Then
                btnRefresh.Enabled = True
            Else
                btnRefresh.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub report()

        companydetails()
        Dates()

        SubmissionLetter()

        ' With no employee picked, the letter is signed as myUserFullName, otherwise as the combo
        ' text.
        If cboEmployees.Text = "" Then
            Signed = myUserFullName
        Else
            Signed = cboEmployees.Text
        End If

        sysUser()
        ContainerContents()
        ContainerContents1()
        UnstuffingLetter()

        ' The viewers are refreshed only after every table is filled, so each report renders the
        ' current data.
        rptvwSubmissionLetter1.RefreshReport()
        rptvwTransfer.RefreshReport()
        rptvwSubmissionLetter2.RefreshReport()
        rpwUnstuffing.RefreshReport()
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub UISubmissionLetter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim sc As New loadsticombos
        sc.loademployees(cboEmployees)

        ReportViewer1.RefreshReport()

    End Sub

    Private Sub TabControl1_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab Is TabPage1 Then
            Dim pk As New package
            Dim arl As ArrayList

            txtContainerContent.Text = ""
            ' Each description is appended after a newline, so two packages "A" and "B" give
            ' vbNewLine & "A" & vbNewLine & "B", and the text begins with a blank line.
            arl = pk.selectpackagebyBL(txtBillofLading.Text)

            For Each pkg As package In arl
                txtContainerContent.Text = txtContainerContent.Text & vbNewLine & pkg.description

            Next
        End If
    End Sub

#End Region

End Class
