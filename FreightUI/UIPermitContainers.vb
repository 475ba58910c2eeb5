' Fills the report's dataset when the form loads. Company details come from a plain query and the
' containers of one permit from a stored procedure, both through the same data adapter. The report
' viewer is refreshed only after both tables are filled.
Imports MySql.Data.MySqlClient

Public Class UIPermitContainers
    Private mycon As New LansaVex.conn
    Private permitID As Integer
    ''' <summary>
    ''' Leaves permitID at 0, so the stored procedure is called with 0.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal pID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        permitID = pID

    End Sub
    Private Sub UIPermitContainers_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        companydetails()
        ContainerList()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub ContainerList()
        Dim prcCMD As New MySqlCommand
        Try
            ' When connect returns False nothing is filled and no message appears, but loading
            ' still refreshes the report.
            If mycon.connect Then
                With prcCMD
                    .Connection = mycon._cn
                    .CommandText = "selectPermitContainersByID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pPermitID", permitID)
                End With
                MySqlDataAdapter1.SelectCommand = prcCMD
                MySqlDataAdapter1.Fill(DsContainers.dtPermitContainers)
            End If
        Catch ex As Exception
            ' Errors are shown and swallowed, so the report still refreshes with whatever rows
            ' loaded.
            MsgBox(ex.Message)
        Finally
            ' Connection is only set after a successful connect, so a failed connect skips the
            ' close.
            If prcCMD.Connection IsNot Nothing Then prcCMD.Connection.Close()
            prcCMD.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim prcCMD As New MySqlCommand
        Try
            If mycon.connect Then
                With prcCMD
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = prcCMD
                MySqlDataAdapter1.Fill(DsContainers.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If prcCMD.Connection IsNot Nothing Then prcCMD.Connection.Close()
            prcCMD.Dispose()
        End Try
    End Sub

End Class
