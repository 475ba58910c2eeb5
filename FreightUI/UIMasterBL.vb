' Loads the report data for one BL value from MySQL into typed dataset tables and renders it in
' ReportViewer1. BL is set either by the constructor, in which case the report runs on Load, or by
' the OK button from the text box. Reports first fills the company details table and then the four
' BL-keyed tables, one stored procedure each, then refreshes the viewer. Every fill method clears
' its table, connects through mycon, runs its query through the one shared MySqlDataAdapter1, and
' closes the connection in Finally.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIMasterBL
    Dim mycon As New conn
    ''' <summary>
    ''' Empty string means no key has been given yet; every stored procedure call passes this value
    ''' as its parameter.
    ''' </summary>
    Dim BL As String = ""

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stores bol so that Load builds the report straight away instead of waiting for the OK
    ''' button.
    ''' </summary>
    Public Sub New(ByVal bol As String)
        ' This call is required by the designer. 

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.BL = bol
    End Sub

    Private Sub UIMasterBL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With the parameterless constructor BL stays empty, so the form opens without querying.
        If BL <> "" Then
            Reports()
        End If
    End Sub


    Public Sub fillBOL()
        Dim cmd As New MySqlCommand
        Try
            ' Clearing first makes a rerun with a new BL replace rows rather than append them; if
            ' connect returns False the table is left empty.
            DsOtherExpenses.dtBillofLading.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "masterbillofladingMain"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillOfLading", BL)
                End With
                ' The adapter is shared by all fill methods and its SelectCommand is swapped on
                ' each call, so the fills must run one after another.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsOtherExpenses.dtBillofLading)
            End If


        Catch ex As Exception
            ' The error is only shown, not rethrown, so Reports goes on to the next table.
            MessageBox.Show(ex.Message)

        Finally
            ' Connection stays Nothing when connect failed, hence the check before closing.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()


        End Try
    End Sub

    Public Sub fillHouseDT()
        Dim cmd As New MySqlCommand
        Try
            DsOtherExpenses.dthouseBOL.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "BillofladingClient"
                    .CommandType = CommandType.StoredProcedure
                    ' Each procedure takes its own parameter name, which must match the name the
                    ' procedure declares.
                    .Parameters.AddWithValue("pBillOfLading1", BL)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsOtherExpenses.dthouseBOL)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()


        End Try
    End Sub


    Public Sub fillTrackingDT()
        Dim cmd As New MySqlCommand
        Try
            DsReports.dtTrackingEvents.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectJobtracking"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillOfLading2", BL)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtTrackingEvents)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()


        End Try
    End Sub

    Public Sub fillContainers()
        Dim cmd As New MySqlCommand
        Try
            DsReports.dtContainers.Clear()

            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersBOL"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillOfLading", BL)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtContainers)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()


        End Try
    End Sub

    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            DsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    ' Takes no parameter, so these rows are the same for every BL.
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()


        End Try
    End Sub


    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Unlike Load, this does not skip an empty text box; the procedures then run with an empty
        ' key.
        BL = txtMasterBillofLading.Text
        Reports()
    End Sub

    Private Sub Reports()
        ' All tables are filled before RefreshReport so the viewer renders them together; a failed
        ' fill leaves its table empty in the report.
        companydetails()
        fillBOL()
        fillContainers()
        fillHouseDT()
        fillTrackingDT()
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
