' Fills two typed datasets for a report from MySQL stored procedures: a bill-of-lading summary
' keyed by the bol string and tracking rows keyed by HouseID. Load runs fillDT, then
' fillTrackingDT, then refreshes ReportViewer1, so both tables are filled before the report
' renders. Both fill methods share the _cm command and MySqlDataAdapter1, and each clears _cm's
' parameters and closes its connection in Finally so the next call does not carry over the
' previous parameter.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Public Class UITrackingRecords
    Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' HouseID and bol set here are the only inputs to the queries; with the parameterless
    ''' constructor they stay 0 and Nothing.
    ''' </summary>
    Sub New(ByVal hseid As Integer, Optional ByVal bl As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        HouseID = hseid
        bol = bl
    End Sub

    Private _cm As New MySqlCommand
    Dim mycon As New LansaVex.conn
    Dim HouseID As Integer
    Dim bol As String
    Private Sub UITrackingRecords_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fillDT()
        fillTrackingDT()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Public Sub fillDT()
        Try
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingSummary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBillofLading", bol)
                End With

                Me.MySqlDataAdapter1.SelectCommand = _cm
                ' Clearing first keeps rows from an earlier fill from piling up with the new ones,
                ' since Fill adds rows to an existing table.
                Me.dsFreight.dtBLJobSummary.Clear()
                MySqlDataAdapter1.Fill(Me.dsFreight.dtBLJobSummary)
            End If
        Catch ex As Exception
            ' On failure the message is shown and the method returns normally, so Load still goes
            ' on to the next fill and the report refresh.
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Sub
    Public Sub fillTrackingDT()
        Try
            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectnorrarixtracking"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pnorrarixid", HouseID)
                End With

                Me.MySqlDataAdapter1.SelectCommand = _cm
                Me.dsTracking.BLTracking.Clear()
                MySqlDataAdapter1.Fill(Me.dsTracking.BLTracking)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Sub

    Private Sub fillHouseTracking()
        Try
            ' Builds a house object carrying HouseID so the tracking lookup below is tied to that
            ' house; the ArrayList it returns is bound to lvList.
            Dim tmphouse As New LansaVex.norrarix(HouseID, Nothing, String.Empty, Nothing, String.Empty, Nothing, Nothing, String.Empty, String.Empty, Nothing, Nothing, False, False, String.Empty, Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, String.Empty, Nothing, 1, 0, 0, 0, 0, String.Empty, String.Empty, String.Empty, False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, String.Empty, String.Empty, String.Empty, Nothing, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, Nothing)
            Dim tmp As New LansaVex.norrarixtracking(0, Nothing, String.Empty, String.Empty, Nothing, String.Empty, String.Empty, 1, Nothing, Nothing)
            tmp.norrarix = tmphouse
            Dim arr As ArrayList = tmp.selectnorrarixtracking
            Me.lvList.SetObjects(arr)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub lvList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvList.SelectedIndexChanged

    End Sub
End Class
