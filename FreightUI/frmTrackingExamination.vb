' Lists records awaiting release or examination and opens a tracking window for the chosen one. On
' load, loadExam fills lvExam with one row per record from selectReleaseExam, and keeps the record
' ID and ocean master ID in trailing subitems. Clicking a row copies its bill of lading and those
' two IDs into the form fields and enables both toolbar buttons. Each button then passes the
' fields to HouseTracking with the mode "EXAM" or "DEL", so the buttons act on whichever row was
' clicked last.
Imports LansaVex
Public Class frmTrackingExamination
    ''' <summary>
    ''' Set only by lvExam_Click, from subitem 10 (the ocean master ID), and holds 0 until a row is
    ''' clicked.
    ''' </summary>
    Dim omid As Integer
    Dim bol As String
    ''' <summary>
    ''' Set from subitem 9, the record ID.
    ''' </summary>
    Dim ohid As Integer

    Private Sub tsReleaseExam_Click(sender As Object, e As EventArgs) Handles tsReleaseExam.Click
        Try
            ' Takes the same fields as the delivery button; only the mode string differs, and
            ' MainForm1 is the owner.
            Dim tracking As New HouseTracking(bol, ohid, omid, "EXAM")
            tracking.Show(MainForm1)

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub tsRelease_Click(sender As Object, e As EventArgs) Handles tsDelivery.Click
        Try
            Dim tracking As New HouseTracking(bol, ohid, omid, "DEL")
            tracking.Show(MainForm1)

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub frmTrackingExamination_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call loadExam()
    End Sub

    Private Sub loadExam()
        Try
            ' Built only to call selectReleaseExam; this method reads none of these constructor
            ' values.
            Dim oHs As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim arr As ArrayList
            Dim sRec As norrarix
            'clear the list 
            lvExam.Items.Clear()
            'get list of all awaiting release or examination 
            arr = oHs.selectReleaseExam
            ' selectReleaseExam returns Nothing on any error without a message of its own.
            If arr Is Nothing Then
                MessageBox.Show("The examination list could not be loaded.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            For Each sRec In arr

                Dim lItem As New ListViewItem(sRec.oceanmaster.billoflading)

                With lItem.SubItems

                    .Add(sRec.oceanmaster.containernumber)
                    .Add(sRec.consignee.name)
                    .Add(sRec.Exm.ShipReleaseDate.ToString("ddd, dd MMM yyyy"))
                    ' A stored date equal to 1 January 1970 counts as not entered and is shown as
                    ' "N/E"; the same check guards the exam start and end dates below.
                    If sRec.Exm.TerminalReleaseDate = "01/01/1970" Then
                        .Add("N/E")
                    Else
                        .Add(sRec.Exm.TerminalReleaseDate.ToString("ddd, dd MMM yyyy"))
                    End If
                    ' Shows "Scan" only when scan equals 1; any other value, including 0, is shown
                    ' as a physical exam.
                    If sRec.com.scan = 1 Then
                        .Add("Scan")
                    Else
                        .Add("Phy. Exam")
                    End If
                    If sRec.Exm.examStartDate = "01/01/1970" Then
                        .Add("N/E")
                    Else
                        .Add(sRec.Exm.examStartDate)
                    End If
                    If sRec.Exm.examEndDate = "01/01/1970" Then
                        .Add("N/E")
                    Else
                        .Add(sRec.Exm.examEndDate.ToString("ddd, dd MMM yyyy"))
                    End If
                    .Add(sRec.Exm.relNotes)
                    ' Subitem positions matter: the BOL is subitem 0, so this ID lands at 9 and
                    ' the ocean master ID at 10, which lvExam_Click reads back.
                    .Add(sRec.norrarixid)
                    .Add(sRec.oceanmaster.oceanmasterid)
                    .Add(CInt(sRec.com.scan))

                End With
                'add the item to the listview 
                lvExam.Items.Add(lItem)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub lvExam_Click(sender As Object, e As EventArgs) Handles lvExam.Click
        tsDelivery.Enabled = True
        tsReleaseExam.Enabled = True
        Dim lv As ListViewItem = lvExam.SelectedItems(0)
        bol = lv.Text
        ' The subitem text is converted implicitly to Integer.
        omid = lv.SubItems(10).Text
        ohid = lv.SubItems(9).Text
        lv = Nothing

    End Sub
End Class
