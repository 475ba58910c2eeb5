' Lists endorsed bills of entry and lets the user open duty tracking for one of them. On load, a
' norrarix built with fixed arguments fetches the rows through selectBOEEndorsed, and each row
' becomes a list item. Selecting a row by mouse or arrow key copies its house bill of lading and
' two ids into form fields and enables tsDutyPaid. The button or Enter then opens HouseTracking
' with the stored values, so a row must be selected first.
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class frmBOEEndorsed

    Private Sub frmBOEEndorsed_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' This object's field values aren't read here; it is only used to call
            ' selectBOEEndorsed.
            Dim oh As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim idf As ArrayList
            Dim idfLine As norrarix
            idf = oh.selectBOEEndorsed
            Dim itm As ListViewItem
            If Not idf Is Nothing Then
                For Each idfLine In idf
                    ' The item text is SubItems(0), so the Adds below land at indexes 1 to 8:
                    ' house BL at 3, master id at 7 and norrarix id at 8.
                    itm = New ListViewItem(idfLine.oceanmaster.containernumber)
                    With itm.SubItems
                        .Add(idfLine.boe.boenumber)
                        ' Day and month names come from the current culture, followed by a
                        ' two-digit day and a four-digit year.
                        .Add(idfLine.boe.dateendorsed.ToString("ddd, dd MMM yyyy"))
                        .Add(idfLine.billoflading)
                        .Add(idfLine.consignee.name)
                        ' Both dates are truncated to midnight, so the gap is whole days: endorsed
                        ' three days ago shows "3".
                        .Add((Today.Date - idfLine.boe.dateendorsed.Date).Days.ToString)
                        ' Hidden values past the six visible columns. lvIDF_Click reads 3 (house
                        ' BL), 7 and 8 back by index, so their order must stay in step with it.
                        .Add(idfLine.oceanmaster.billoflading)
                        .Add(idfLine.oceanmaster.oceanmasterid)
                        .Add(idfLine.norrarixid)
                    End With
                    lvIDF.Items.Add(itm)
                Next
            Else
                ' selectBOEEndorsed returns Nothing on any error without a message of its own.
                MessageBox.Show("The endorsed list could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' These fields are shared between the selection handlers and tsDutyPaid_Click, and they stay 0
    ''' or Nothing until a row is picked.
    ''' </summary>
    Dim omid As Integer
    Dim bol As String
    Dim ohid As Integer
    Private Sub tsDutyPaid_Click(sender As Object, e As EventArgs) Handles tsDutyPaid.Click
        Try
            Dim ht As New HouseTracking(bol, ohid, omid, "DUTY")
            ht.Show(MainForm1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lvIDF_Click(sender As Object, e As EventArgs) Handles lvIDF.Click
        ' With no selection, the previously stored values and button state are kept.
        If lvIDF.SelectedItems.Count = 0 Then Exit Sub
        Dim s As ListViewItem = lvIDF.SelectedItems.Item(0)
        bol = s.SubItems(3).Text
        omid = CInt(s.SubItems(7).Text)
        ohid = CInt(s.SubItems(8).Text)
        s = Nothing
        tsDutyPaid.Enabled = True
    End Sub

    Private Sub lvIDF_KeyUp(sender As Object, e As KeyEventArgs) Handles lvIDF.KeyUp
        ' On KeyUp the selection has already moved, so rereading it picks up the new row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvIDF_Click(sender, e)
        End If
        If e.KeyCode = Keys.Enter Then
            ' PerformClick runs tsDutyPaid_Click and has no effect while the button is disabled.
            tsDutyPaid.PerformClick()
        End If
    End Sub
End Class
