' Shows one memo as a report and lets the signed-in user comment on it and move its status. On
' load, Report fills several typed datasets in turn through the single shared MySqlDataAdapter1,
' pointing its SelectCommand at a new command each time, and then refreshes ReportViewer1.
' memoValues reads the memo's status, amount and approval flag and decides, from UserGroup, which
' of the Approve, Authorize and Paid buttons show and what their captions say. The click handlers
' then pick an action by comparing the button's caption with those exact strings, and after a
' status change they call memoValues again to reset the buttons.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIMemoRpt
    ''' <summary>
    ''' Each fill method opens this connection through connect and closes it again in its Finally
    ''' block.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Only the second constructor sets this; the parameterless one leaves it at 0, and every memo
    ''' query is then keyed on 0.
    ''' </summary>
    Dim memoid As Integer
    ''' <summary>
    ''' prjID decides whether Report loads project expenses; prjID, vendID and the date range are
    ''' passed as that procedure's parameters.
    ''' </summary>
    Dim prjID, vendID As Integer
    Dim datefrom, dateto As Date
    Dim reqApproval As Boolean = False
    Dim memStatus As String = ""
    Dim amt As Decimal = 0.0
    ''' <summary>
    ''' Set from column 3 of the clicked comment row and used only when editing an existing comment.
    ''' </summary>
    Dim commentID As Integer = 0
    ''' <summary>
    ''' Set from column 4 of the clicked comment row and compared with myEmployeeID to decide
    ''' whether that comment may be edited.
    ''' </summary>
    Dim empID As Integer = 0
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(pMemoID As Integer)
        InitializeComponent()
        memoid = pMemoID
    End Sub

    Private Sub memoValues()
        Try
            Dim memo As New memo(memoid)

            ' The memo built from memoid is replaced by the object that Memodetails returns, so
            ' the fields below come from that object.
            memo = memo.Memodetails

            reqApproval = memo.RequestApproval
            txtMemoComments.Text = memo.MemoComments
            memStatus = memo.memostatus
            amt = memo.memoamount

            'Check if User is allowed to Approve
            If UserGroup = "Boss" And reqApproval = True Then
                btnApprove.Visible = True
                If memStatus = "APPROVED" Then
                    btnAuthorize.Visible = False
                    btnApprove.Text = "&UNAPPROVE"
                Else
                    btnApprove.Text = "&APPROVE"
                End If
            Else
                btnApprove.Visible = False
            End If

            'Check if user is allowed to pay
            If amt > 0 And UserGroup = "Accounting" And memStatus = "APPROVED" Or amt > 0 And UserGroup = "Boss" And memStatus = "APPROVED" Then
                btnPaid.Visible = True
                If memStatus = "PAID" Then
                    btnPaid.Visible = False
                End If
            Else
                btnPaid.Visible = False
            End If

            'Check if user is allowed to Authorize
            If (UserGroup = "Boss" Or UserGroup = "Operations Manager") And reqApproval = True And (memStatus = "PENDING" Or memStatus = "AUTHORIZED") Then
                btnAuthorize.Visible = True
                If memStatus = "AUTHORIZED" Then
                    btnAuthorize.Visible = True
                    btnAuthorize.Text = "UNAU&THORIZE"
                Else
                    btnAuthorize.Text = "A&UTHORIZE"
                End If
            Else
                btnAuthorize.Visible = False
            End If

        Catch ex As Exception
            ' Any failure while reading the memo hides all three action buttons, so no status
            ' change can start from stale state.
            btnApprove.Visible = False
            btnAuthorize.Visible = False
            btnPaid.Visible = False
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub UIReceipt_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' These two flags only set the starting visibility. Report calls memoValues, which then
        ' sets both buttons again from UserGroup and the memo status.
        If Approver = True Then btnApprove.Visible = True Else btnApprove.Visible = False
        If Authorizer = True Then btnAuthorize.Visible = True Else btnAuthorize.Visible = False
        loadMemoComments()

        Try
            ' An exception that escapes Report here is swallowed, so the form still opens,
            ' possibly with an empty report.
            Report()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Report()
        ' memoValues runs first so the buttons reflect the memo before the slower report queries
        ' run. Each fill below overwrites the shared adapter's SelectCommand, so they must run one
        ' after another.
        memoValues()
        fillMemoRecipients()
        companydetails()
        fillMemodetails()
        currency()
        fillMemoTable()
        ' Project expense rows load only when a project id above zero is known; otherwise
        ' dtMemoExpenseDetail keeps its prior contents.
        If prjID > 0 Then
            ProjectExpensesDetails()
        End If
        fillMemoComments()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Public Sub ProjectExpensesDetails()
        Dim _myCmd As New MySqlCommand
        ' The table is cleared before the try, so a failed query leaves it empty rather than
        ' showing rows from an earlier load.
        Me.ProjectReport.dtMemoExpenseDetail.Clear()
        Try
            If mycon.connect Then
                With _myCmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectexpensesdetailByProjectByDate"
                    .Parameters.AddWithValue("pprojectID", prjID)
                    .Parameters.AddWithValue("pDatefrom", datefrom)
                    .Parameters.AddWithValue("pDateTo", dateto)
                    .Parameters.AddWithValue("pPaidVendorID", vendID)
                End With
                ' Binding the command to the shared adapter here is what makes the Fill below run
                ' this procedure.
                Me.MySqlDataAdapter1.SelectCommand = _myCmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.ProjectReport.dtMemoExpenseDetail)
        Catch ex As Exception
        Finally
            If _myCmd.Connection IsNot Nothing Then _myCmd.Connection.Close()
            _myCmd.Dispose()
        End Try
    End Sub
    Public Sub currency()
        Dim _myCmd As New MySqlCommand
        Me.dsFreight.dtCurrency.Clear()
        Try
            If mycon.connect Then
                With _myCmd
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = _myCmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
        Catch ex As Exception
        Finally
            If _myCmd.Connection IsNot Nothing Then _myCmd.Connection.Close()
            _myCmd.Dispose()
        End Try
    End Sub
    Public Sub fillMemodetails()
        Dim _myCmd As New MySqlCommand
        Me.ProjectReport.dtMemo.Clear()
        Try
            If mycon.connect Then
                With _myCmd
                    .Connection = mycon._cn
                    .CommandText = "selectmemoByMemoID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pmemoid", memoid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = _myCmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.ProjectReport.dtMemo)
        Catch ex As Exception
        Finally
            If _myCmd.Connection IsNot Nothing Then _myCmd.Connection.Close()
            _myCmd.Dispose()
        End Try
    End Sub
    Public Sub fillMemoComments()
        Dim _myCmd As New MySqlCommand
        Me.ProjectReport.dtMemoComments.Clear()
        Try
            If mycon.connect Then
                With _myCmd
                    .Connection = mycon._cn
                    .CommandText = "loadMemoComments"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pmemoid", memoid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = _myCmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.ProjectReport.dtMemoComments)
        Catch ex As Exception
        Finally
            If _myCmd.Connection IsNot Nothing Then _myCmd.Connection.Close()
            _myCmd.Dispose()
        End Try
    End Sub
    Public Sub fillMemoTable()
        Dim _myCmd As New MySqlCommand
        Me.DsReports.dtMemoTable.Clear()
        Try
            If mycon.connect Then
                With _myCmd
                    .Connection = mycon._cn
                    .CommandText = "selectmemoTableByMemoID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pmemoid", memoid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = _myCmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DsReports.dtMemoTable)
        Catch ex As Exception
        Finally
            If _myCmd.Connection IsNot Nothing Then _myCmd.Connection.Close()
            _myCmd.Dispose()
        End Try
    End Sub
    Public Sub fillMemoRecipients()
        Dim _myCmd As New MySqlCommand
        Me.ProjectReport.dtMemoStaffRecipients.Clear()
        Try
            If mycon.connect Then
                With _myCmd
                    .Connection = mycon._cn
                    .CommandText = "selectMemoStaffRecipients"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pmemoid", memoid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = _myCmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.ProjectReport.dtMemoStaffRecipients)
        Catch ex As Exception
        Finally
            If _myCmd.Connection IsNot Nothing Then _myCmd.Connection.Close()
            _myCmd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim _myCmd As New MySqlCommand
        Try
            If mycon.connect Then
                With _myCmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = _myCmd
            End If
            ' Unlike the other fill methods, this one clears its table inside the try, after the
            ' command is set.
            Me.dsFreight.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If _myCmd.Connection IsNot Nothing Then _myCmd.Connection.Close()
            _myCmd.Dispose()
        End Try
    End Sub
    Private Sub updateComments()
        Try
            Dim mymemo As New memo(memoid)
            mymemo.MemoComments = txtMemoComments.Text
            ' The form's values are reloaded only when editmemoComments reports success; failures
            ' are swallowed silently.
            If mymemo.editmemoComments = True Then
                MsgBox("Comment Updated")
                memoValues()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ApproveMemo()
        Try
            Dim mymemo As New memo(memoid)

            ' After approving through the memo object, memoValues is called to recompute the
            ' button captions and visibility.
            mymemo.ApproveMemo()
            memoValues()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub UpdateMemoStatus(ByVal status As String)

        Try
            Dim myemp As New employee(myEmployeeID)
            ' Only the memo id, the new status and the acting employee are given real values;
            ' every other constructor argument is 0, Nothing, an empty string or Date.MinValue.
            Dim mymemo As New memo(memoid, 0, Nothing, Nothing, Nothing, Date.MinValue, "", status, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Date.MinValue, myemp)

            If mymemo.UpdateMemoStatus = True Then
                ' A change back to PENDING (un-approve or un-authorize) succeeds without any
                ' message, because only these three statuses have one.
                If status = "APPROVED" Then
                    MsgBox("Approved")
                ElseIf status = "AUTHORIZED" Then
                    MsgBox("Authorized")
                ElseIf status = "PAID" Then
                    MsgBox("Paid")
                End If
                ' Reloading sets the button captions again, so the next click on the same button
                ' performs the opposite action.
                memoValues()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnApprove_Click(sender As System.Object, e As System.EventArgs) Handles btnApprove.Click
        ' The captions, including the & mnemonic, must match the strings memoValues assigns
        ' exactly, or the click does nothing.
        If btnApprove.Text = "&APPROVE" Then
            If MsgBox("This memo will be approved.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Approve memo") = MsgBoxResult.Yes Then
                UpdateMemoStatus("APPROVED")
            End If
        ElseIf btnApprove.Text = "&UNAPPROVE" Then
            If MsgBox("This memo will be Unapproved.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Approve memo") = MsgBoxResult.Yes Then
                ' Un-approving sends the memo back to PENDING rather than to a separate status.
                UpdateMemoStatus("PENDING")
            End If
        End If
    End Sub
    Private Sub btnComment_Click(sender As System.Object, e As System.EventArgs) Handles btnComment.Click
        Dim comment As New memoComment
        comment.Comment = txtMemoComments.Text
        comment.Employee = New employee(myEmployeeID)
        comment.memo = New memo(memoid)

        ' The button caption selects the mode: lvTechnical_Click and lnkNewComment_LinkClicked
        ' switch it between adding a new comment and editing the clicked one.
        If btnComment.Text = "Save Comment" Then
            If comment.addMemoComment = True Then
                loadMemoComments()
                txtMemoComments.Text = ""
            End If
        ElseIf btnComment.Text = "Update Comment" Then
            ' commentID holds whichever comment row was clicked last, so it is only meaningful
            ' after a row has been selected.
            comment.memoCommentid = commentID
            If comment.editMemoComment = True Then
                loadMemoComments()
                ' After saving, the text box is cleared but the caption is left as it is, so a
                ' later click in Update mode edits the same commentID again.
                txtMemoComments.Text = ""
            End If
        End If
    End Sub
    Private Sub loadMemoComments()
        Try
            ' A placeholder comment that carries only the memo is used to query all comments for
            ' that memo.
            Dim comment As New memoComment(0, "", Nothing, New memo(memoid), Nothing)
            lvTechnical.Items.Clear()
            Dim comments As ArrayList = comment.SelectMemoComments

            If comments.Count > 0 Then
                For Each comment In comments
                    ' The column order here defines the indexes lvTechnical_Click reads: 0 name, 1
                    ' comment, 2 date, 3 comment id, 4 employee id.
                    Dim item As New ListViewItem(comment.Employee.Fullname)
                    item.SubItems.Add(comment.Comment)
                    item.SubItems.Add(comment.CommentDate)
                    item.SubItems.Add(comment.memoCommentid)
                    item.SubItems.Add(comment.Employee.employeeid)
                    lvTechnical.Items.Add(item)
                Next
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvTechnical_Click(sender As System.Object, e As System.EventArgs) Handles lvTechnical.Click
        ' Reads the first selected row. Column 3 gives commentID, column 1 the text and column 4
        ' the author, and the text values are converted implicitly to Integer.
        With lvTechnical.SelectedItems(0)
            commentID = .SubItems(3).Text
            txtMemoComments.Text = .SubItems(1).Text
            empID = .SubItems(4).Text
        End With
        ' Only the author's own comments can be edited. For anyone else's comment the text box is
        ' locked and the button is reset to add a new comment.
        If empID = myEmployeeID Then
            txtMemoComments.Enabled = True
            btnComment.Text = "Update Comment"
        Else
            txtMemoComments.Enabled = False
            btnComment.Text = "Save Comment"
        End If
    End Sub

    Private Sub btnPaid_Click(sender As System.Object, e As System.EventArgs) Handles btnPaid.Click
        ' Acts only when the caption is exactly "&PAID"; memoValues changes this button's
        ' visibility but never its caption.
        If btnPaid.Text = "&PAID" Then
            If MsgBox("This memo will be tagged as paid.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "MEMO PAID") = MsgBoxResult.Yes Then
                UpdateMemoStatus("PAID")
            End If
        End If
    End Sub


    Private Sub btnAuthorize_Click(sender As System.Object, e As System.EventArgs) Handles btnAuthorize.Click
        ' Authorizing and unauthorizing are the two ends of the same toggle, and unauthorizing
        ' sends the memo back to PENDING.
        If btnAuthorize.Text = "A&UTHORIZE" Then
            If MsgBox("This memo will be AUTHORIZED.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "AUTHORIZE memo") = MsgBoxResult.Yes Then
                UpdateMemoStatus("AUTHORIZED")
            End If
        ElseIf btnAuthorize.Text = "UNAU&THORIZE" Then
            If MsgBox("This memo will be UNAUTHORIZED.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "UNAUTHORIZE memo") = MsgBoxResult.Yes Then
                UpdateMemoStatus("PENDING")
            End If
        End If
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' A viewer refresh reruns the whole Report sequence, so every table is queried again and
        ' memoValues resets the buttons.
        Report()
    End Sub

    Private Sub lnkNewComment_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewComment.LinkClicked
        ' Clearing the text and enabling the box also resets the mode to adding a new comment,
        ' whatever comment was selected before.
        txtMemoComments.Text = ""
        txtMemoComments.Enabled = True
        btnComment.Text = "Save Comment"
    End Sub
End Class
