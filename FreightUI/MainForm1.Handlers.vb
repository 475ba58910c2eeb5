Imports LansaVex

''' <summary>
''' The main window's own Load and FormClosing, the app menu's Exit and Start Page, and the ribbon
''' buttons for invoices, payments, company details, shipping lines, terminals, package types and
''' item categories.
''' </summary>
Partial Public Class MainForm1

    ''' <summary>
    ''' Shows the user, the company details and the user's reminder counts, then opens the start
    ''' page. The ribbon's visibility for the user is set by Main_authorize, which the login calls
    ''' before showing this window.
    ''' </summary>
    Private Sub MainForm1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Where the maximized state is not applied (Mono without a window manager), AutoSize has
        ' shrunk the window to its docked side panel; the main window takes the screen instead.
        If Me.AutoSize Then
            Me.AutoSize = False
            Me.Bounds = Screen.PrimaryScreen.WorkingArea
        End If
        Try
            tslblUsername.Text = myUserFullName
            Dim c As company = (New company).SelectCompany
            If c IsNot Nothing Then
                lblCompanyName.Text = c.name
                lblAddress.Text = c.address
                lblCity.Text = c.city
                lblPhone.Text = c.phone
            End If
        Catch ex As Exception
        End Try
        reminders1()
        showForm(New StartPage)
    End Sub

    ''' <summary>
    ''' Closing the main window ends the program after a confirmation and writes the exit to the
    ''' activity log. myClose is set once confirmed, so the closing that Application.Exit raises
    ''' again passes.
    ''' </summary>
    Private Sub MainForm1_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If myClose = True Then Exit Sub
        If MessageBox.Show("Are you sure you want to exit?", "Exit Freight Office", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            e.Cancel = True
            Exit Sub
        End If
        myClose = True
        Try
            With (New Logger)
                .Createdby = myUserName
                .Activity = "EXIT FROM SYSTEM"
                .ActivityCategory = "USRLGOUT"
                .CreatorId = myuserid
                .HostDescription = GetIp()
                .Log()
            End With
        Catch ex As Exception
        End Try
        For Each child As Form In Me.MdiChildren
            child.Close()
        Next
        Application.Exit()
    End Sub

    Private Sub krAppBtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krAppBtnExit.Click
        Me.Close()
    End Sub

    Private Sub krAppbtnStartpage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krAppbtnStartpage.Click
        showForm(New StartPage)
    End Sub

    Private Sub krbtnNewInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnNewInvoice.Click
        Dim frm As New frmClientInvoice
        frm.ShowDialog()
    End Sub

    Private Sub krbtnReceivePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnReceivePayment.Click
        Dim frm As New AcceptPaymentMulti
        frm.ShowDialog()
    End Sub

    Private Sub krbtnPaymentsReceived_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnPaymentsReceived.Click
        showForm(New UIPaymentList)
    End Sub

    Private Sub krbtnCompanyDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnCompanyDetails.Click
        Dim frm As New UICompany
        frm.ShowDialog()
    End Sub

    Private Sub krbtnShippingline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnShippingline.Click
        Dim frm As New AddShippingLine
        frm.ShowDialog()
    End Sub

    Private Sub krbtnTerminals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnTerminals.Click
        Dim frm As New AddTerminal("")
        frm.ShowDialog()
    End Sub

    Private Sub krbtnPackageTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnPackageTypes.Click
        Dim frm As New AddPackageType
        frm.ShowDialog()
    End Sub

    Private Sub krbtnItemCategories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnItemCategories.Click
        Dim frm As New AddItemCategory
        frm.ShowDialog()
    End Sub

End Class
