Imports LansaVex

''' <summary>
''' Logs a user in: reads the user through User.LoginUser (procedure loginuser), compares the
''' password, fills ModMain's user globals and rights, writes the login to the activity log and
''' shows MainForm1. Mainentry runs it as the first window after the licence check; MainForm1's
''' log off shows a new one.
''' </summary>
Public Class LoginForm

    Dim loggedIn As Boolean = False

    Private Sub LoginForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            checkDBInUse()
            Dim c As company = (New company).SelectCompany
            If c IsNot Nothing Then
                ModMain.CompanyName = c.name
                ModMain.myCompany = c.name
                lblCompany.Text = c.name
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        lblResults.Text = ""
        If txtUsername.Text.Trim = "" Or txtPassword.Text = "" Then
            lblResults.Text = "Enter your user name and password"
            Exit Sub
        End If
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim usr As User = (New User).LoginUser(txtUsername.Text.Trim.ToLower)
            Cursor.Current = Cursors.Default
            If usr Is Nothing OrElse usr.Password <> txtPassword.Text Then
                With (New Logger)
                    .Createdby = txtUsername.Text.Trim
                    .Activity = "FAILED LOGIN TO SYSTEM"
                    .ActivityCategory = "USRLGFAIL"
                    .CreatorId = 0
                    .HostDescription = GetIp()
                    .Log()
                End With
                MsgBox("Invalid username/password, please try again", MsgBoxStyle.Information, "Login")
                txtPassword.Clear()
                txtPassword.Focus()
                Exit Sub
            End If

            setUserDetails(usr)

            With (New Logger)
                .Createdby = myUserName
                .Activity = "LOGIN TO SYSTEM"
                .ActivityCategory = "USRLGIN"
                .CreatorId = myuserid
                .HostDescription = GetIp()
                .Log()
            End With

            loggedIn = True
            Me.Hide()
            ' The default instance is the main window that Main_authorize and the other screens
            ' address as MainForm1.
            Main_authorize()
            MainForm1.tslblUsername.Text = myUserFullName
            MainForm1.Show()
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the logged-in user's identity and rights into ModMain's globals.
    ''' </summary>
    Private Sub setUserDetails(ByVal usr As User)
        With usr
            myuserid = .userid
            myUserName = .UserName
            myPassword = .Password
            myUserFullName = .name
            UserGroup = .usergroup
            If .Employee IsNot Nothing Then
                myEmployeeID = .Employee.employeeid
                myEmail = .Employee.email
                myUserCompleteName = Trim(.Employee.Name & " " & .Employee.Middlename & " " & .Employee.LastName)
                ReleaseClerk = .Employee.ReleaseClerk
                DeliveryClerk = .Employee.DeliveryClerk
                If .Employee.Dept IsNot Nothing Then
                    myDeptId = .Employee.Dept.deptid
                    myDeptName = .Employee.Dept.name
                End If
            End If
            Consolidation = .Consolidation
            Import = .Import
            Export = .Export
            Freight = .Freight
            Transport = .Transport
            Warehousing = .Warehousing
            Hr = .Hr
            Approver = .Approver
            Authorizer = .Authorizer
            Accounts = .Accounts
            Operations = .Operations
            Payroll = .Payroll
            PettyCash = .PettyCash
            Admin = .Admin
            AccountingApprover = .AccountingApprover
            AccountingAuthorizer = .AccountingAuthorizer
            DeptHead = .DeptHead
            Marketing = .Marketing
            GM = .GM
            MD = .MD
            AsstDeptHead = .AsstDeptHead
            Stevedore = .Stevedore
            ContainerDeposits = .ContainerDeposits
            RFB = .RFB
            Document = .Document
            BLEntry = .BLEntry
            Documentation = .Documentation
            Declaration = .Declaration
            ThirdPartyTransport = .ThirdPartyTransport
            HRAuthorizer = .HRAuthorizer
            purchaseorder = .PurchaseOrder
            POApprover = .POApprover
            MgtFinanceReport = .FinanceMgtReport
            AuditTrail = .AuditTrail
            HRLimited = .HRLimited
            DeleteBL = .DeleteBL
            ModMain.AddUser = .CanAddUser
            CanAddUser = .CanAddUser
            AccountsReceivable = .AccountsReceivable
            AccountsPayable = .AccountsPayable
            ChartOfAccounts = .ChartOfAccounts
            Estimates = .Estimates
        End With
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing the login window without logging in ends the program, also for the one shown after a
    ''' log off while the main window is hidden.
    ''' </summary>
    Private Sub LoginForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If Not loggedIn And e.CloseReason = CloseReason.UserClosing Then Application.Exit()
    End Sub

End Class
