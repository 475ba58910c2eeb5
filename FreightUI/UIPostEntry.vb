' Lists and records post entries for the record whose id is given to the constructor. On load, the
' grid is filled with the entries fetched for that id, and then the staff list is filled. Saving
' walks every grid row except the trailing new-row placeholder. For each row it fills one reused
' postentry object with the record id, employee, entry fields and the current user, then calls
' addpostentry. After all rows are processed, the grid is reloaded from storage.
Imports LansaVex

Public Class UIPostEntry
    ''' <summary>
    ''' Set only by the second constructor; with the parameterless one it stays 0, and both loading
    ''' and saving then use 0.
    ''' </summary>
    Dim NorrarixId As Integer
    Dim ld As New loadsticombos
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' HseId becomes the id used for loading and saving, and BLNo is only displayed.
    ''' </summary>
    Public Sub New(ByVal HseId As Integer, ByVal BLNo As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        NorrarixId = HseId
        lblBillOfLading.Text = BLNo
    End Sub

    ''' <summary>
    ''' Entries are loaded first, then the staff list is filled through ld.
    ''' </summary>
    Private Sub UIPostEntry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadPostEntries()
        ld.loadGCNETemployees(cboStaff)

    End Sub
    ''' <summary>
    ''' Rebuilds the grid from storage, adding one row per entry in the order returned.
    ''' </summary>
    Private Sub LoadPostEntries()
        Try
            Dim chk As Boolean = True
            ' This instance exists only to call selectNorraRixPostEntries; its constructor values
            ' are not used for the lookup.
            Dim pents As New postentry(0, "", Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing)
            Dim entries As ArrayList = pents.selectNorraRixPostEntries(NorrarixId)
            ' The add-rows setting is forced on here and restored only when entries were found, so
            ' with no entries it stays on.
            Dim allowRowAdded = Me.dgvOrderDetails.AllowUserToAddRows
            Me.dgvOrderDetails.AllowUserToAddRows = True
            Dim d_row As DataGridViewRow = Nothing
            Try
                ' Rows are cleared on the first pass, and any exception from clearing is swallowed
                ' so loading continues.
                For Each rw As DataGridViewRow In Me.dgvOrderDetails.Rows
                    Me.dgvOrderDetails.Rows.Clear()
                Next
            Catch ex As Exception

            End Try

            If entries IsNot Nothing AndAlso entries.Count > 0 Then

                For Each pitem As postentry In entries
                    With pitem

                        ' Values must follow the grid's column order; an entry with no Employee
                        ' throws, and the outer Catch reports it.
                        Me.dgvOrderDetails.Rows.Add(pitem.EntryNumber, pitem.postentryDate, pitem.Remarks, pitem.ReasonCode,
                                                    pitem.postentryid, pitem.Employee.employeeid)
                    End With


                Next

                Me.dgvOrderDetails.AllowUserToAddRows = allowRowAdded
            End If


        Catch ex As Exception
            MessageBox.Show("Post entries could not be loaded: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Any failure stops the loop, so rows before the failing one may already have been added.
    ''' </summary>
    Private Sub SavePostEntry()
        Try
            ' If the first row has no entry number, nothing is saved at all.
            If Me.dgvOrderDetails.Item("txtEntryNo", 0).Value = "" Then Exit Sub
            Dim pents As New postentry(0, "", Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing)
            ' The last index skips the new-row placeholder: three entries plus that row give
            ' RowCount 4, so the loop runs for h = 0 to 2; with only the placeholder, no_row is -1
            ' and the loop does not run.
            Dim no_row As Short = Me.dgvOrderDetails.RowCount - 2
            For h As Short = 0 To no_row
                ' The same object is reused for every row, and each field is reassigned per row,
                ' so no value carries over.
                With pents
                    ' Only the record id comes from the form; the other arguments are fixed
                    ' values.
                    .NorraRix = New norrarix(NorrarixId, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Nothing, False, False, "",
                                                 Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "",
                                                 False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing,
                                                 "", "", "", "", "", Nothing)
                    ' Only DBNull is mapped to 0; new rows get 0 from DefaultValuesNeeded.
                    If Me.dgvOrderDetails.Item("txtPostEntryID", h).Value Is DBNull.Value Then
                        .postentryid = 0

                    Else
                        .postentryid = Me.dgvOrderDetails.Item("txtPostEntryID", h).Value

                    End If
                    ' A row with no staff selected is saved with employee id 0.
                    If Me.dgvOrderDetails.Item("cboStaff", h).Value Is DBNull.Value Then
                        .Employee = New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "",
                                                 Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                 "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False,
                                                 "", "", "", "", "", False, False)

                    Else
                        .Employee = New employee(dgvOrderDetails.Item("cboStaff", h).Value, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "",
                                                 Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                 "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False,
                                                 "", "", "", "", "", False, False)

                    End If
                    If Me.dgvOrderDetails.Item("txtEntryNo", h).Value Is DBNull.Value Then
                        .EntryNumber = ""

                    Else

                        .EntryNumber = Me.dgvOrderDetails.Item("txtEntryNo", h).Value
                    End If
                    ' An empty date cell is saved as the literal "01-01-2001".
                    If Me.dgvOrderDetails.Item("dtpPostEntryDate", h).Value Is DBNull.Value OrElse Me.dgvOrderDetails.Item("dtpPostEntryDate", h).Value Is Nothing Then
                        .postentryDate = "01-01-2001"
                    Else
                        .postentryDate = Me.dgvOrderDetails.Item("dtpPostEntryDate", h).Value

                    End If
                    If Me.dgvOrderDetails.Item("txtReasonCode", h).Value Is DBNull.Value Then
                        .ReasonCode = ""

                    Else

                        .ReasonCode = Me.dgvOrderDetails.Item("txtReasonCode", h).Value

                    End If
                    If Me.dgvOrderDetails.Item("txtRemarks", h).Value Is DBNull.Value Then
                        .Remarks = ""

                    Else

                        .Remarks = Me.dgvOrderDetails.Item("txtRemarks", h).Value
                    End If
                    ' The entry is tagged with the logged-in user from ModMain.myuserid.
                    .userdetail = New User(ModMain.myuserid, "", "", "", "", Nothing, "",
                                           True, True, True, True, True, True,
                                           False, False, False, False, False, False,
                                           False, False, False, False, False, False,
                                           False, False, False, False, False, False,
                                           True, True, False, True, True,
                                           False, False, False, False, False, False,
                                           False, False, False, False, False, False)
                    ' A False result is not reported, and the loop moves on to the next row.
                    If .addpostentry() = True Then

                    End If
                End With
            Next
            ' Reloading shows the stored state, including ids for newly added entries.
            LoadPostEntries()
        Catch ex As Exception
            MessageBox.Show("Post entries could not be saved: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' A new row starts with id 0, so saving passes 0 as its postentryid.
    ''' </summary>
    Private Sub dgvOrderDetails_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles dgvOrderDetails.DefaultValuesNeeded
        Try
            e.Row.Cells("txtPostEntryID").Value = 0

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles btnSavePostEntry.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePostEntry.Click
        Try
            ' Errors from saving are reported by SavePostEntry.
            SavePostEntry()
        Catch ex As Exception

        End Try
    End Sub
End Class
